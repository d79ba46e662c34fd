Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

''' <summary>L1: the reports of frmListaReport, opened from their dialogs with their inputs.</summary>
Public Class ReportsTests
    ''' <summary>
    ''' Opens the cash control report for the created box. An empty box number opens no report
    ''' window, so Shown returns Nothing and the message is left in lblmsg.
    ''' </summary>
    <Fact>
    Public Sub CashControlShowsTheBoxTypedAndRefusesAnEmptyOne()
        Ui.Login()
        Dim box = Given.CashBox()
        Dim lista = Reports()
        ' The viewer's lines are joined with "|": the report name first, then its parameter.
        Assert.Equal("control_ingreso_dia|caja = " & box, Shown(lista.Button1, "frmreimpresion", Sub(d) CType(d, frmreimpresion).txtcaj.Text = box))
        Assert.Null(Shown(lista.Button1, "frmreimpresion", Sub(d) CType(d, frmreimpresion).txtcaj.Text = ""))
        Assert.Equal("Ingrese Numero de Caja", frmprincial.lblmsg.Text)
    End Sub

    <Fact>
    Public Sub TicketReprintPrintsTheSaleByNumberAndRefusesAnEmptyOne()
        Ui.Login()
        Dim sale = Given.CashSale("X", Given.Article(stock:=5))
        Dim lista = Reports()
        ' The printed count is taken beforehand. The ticket does not go through frmReportes_A4, so
        ' it is seen in PrintedReports.
        Dim printed = ReportDocument.PrintedReports.Count
        Shown(lista.btnTimE, "frmTicket", Sub(d) CType(d, frmTicket).txtnum.Text = sale.ToString())
        Dim ticket = Assert.IsType(Of Ticket_Factura)(ReportDocument.PrintedReports.Last())
        ' The last printed report must be a Ticket_Factura whose "id" parameter is the sale
        ' number.
        Assert.Equal(sale, ticket.DataDefinition.ParameterFields("id").Value)
        Shown(lista.btnTimE, "frmTicket", Sub(d) CType(d, frmTicket).txtnum.Text = "")
        Assert.Equal("Numero de Ticket obligatorio", frmprincial.lblmsg.Text)
        ' Exactly one print across both attempts, so the empty number printed nothing.
        Assert.Equal(printed + 1, ReportDocument.PrintedReports.Count)
    End Sub

    <Fact>
    Public Sub ArticleListTakesTheCategoryOrAllAndTheLowStockFlag()
        Ui.Login()
        Dim cat = Given.Category()
        Dim lista = Reports()
        ' Picking a category gives CATEGORIA equal to its code, with Sbajo F.
        Assert.Equal("ListadoArticulo|CATEGORIA = " & cat & "|Sbajo = F",
                     Shown(lista.Button4, "frmParamArt", Sub(d) CType(d, frmParamArt).cmbcat.SelectedValue = cat))
        Assert.Equal("ListadoArticulo|CATEGORIA = x|Sbajo = T",
                     Shown(lista.Button4, "frmParamArt", Sub(d)
                                                             Dim f = CType(d, frmParamArt)
                                                             ' Index 0 with the low-stock box checked gives
                                                             ' CATEGORIA = x and Sbajo = T.
                                                             f.cmbcat.SelectedIndex = 0 ' "Todas"
                                                             f.chkbajo.Checked = True
                                                         End Sub))
    End Sub

    <Fact>
    Public Sub BalancesTakeThePickedCustomerOrSupplierOrAll()
        Ui.Login()
        Dim customer = Given.Customer(Ui.Unique("Saldo C "))
        Dim supplier = Given.Supplier(Ui.Unique("Saldo P "))
        Dim lista = Reports()
        Assert.Equal("saldoCliente|@CLIENTE = " & customer, Shown(lista.Button3, "frmParamCliProv", Sub(d) Pick(d, customer)))
        ' Sub(d) Return leaves the dialog as it opened, and the report then gets "@CLIENTE = y".
        Assert.Equal("saldoCliente|@CLIENTE = y", Shown(lista.Button3, "frmParamCliProv", Sub(d) Return))
        ' Button2 opens the supplier balance in the same parameter dialog.
        Assert.Equal("saldoProveedor|cliente = " & supplier, Shown(lista.Button2, "frmParamCliProv", Sub(d) Pick(d, supplier)))
    End Sub

    <Fact>
    Public Sub PeriodReportsTakeThePickedDatesAndRefuseAMissingOne()
        Ui.Login()
        Dim lista = Reports()
        ' The period runs from 30 days before today up to today.
        Dim desde = Today.AddDays(-30), hasta = Today
        Dim shows As New Dictionary(Of Button, String) From {
            {lista.btnResum, "Resumen_de_movimiento|desde = {0}|hasta = {1}"},
            {lista.btnVP, "Resumen_Venta_por_periodo|fechad = {0}|fechah = {1}"},
            {lista.btnCP, "Resumen_gastos_por_periodo|fechad = {0}|fechah = {1}"},
            {lista.btnAV, "V_articulo_por_periodo|fechad = {0}|fechah = {1}"}}
        For Each r In shows
            ' Each button opens frmResumenMov with its own report name and parameter names. The
            ' expected text takes the dates through CStr.
            Assert.Equal(String.Format(r.Value, CStr(desde), CStr(hasta)),
                         Shown(r.Key, "frmResumenMov", Sub(d) Period(CType(d, frmResumenMov), desde, hasta)))
        Next
        ' Nothing for hasta makes Period skip that box, so the report is refused and nothing
        ' opens.
        Assert.Null(Shown(lista.btnVP, "frmResumenMov", Sub(d) Period(CType(d, frmResumenMov), desde, Nothing)))
        Assert.Equal("Periodo de fecha es obligatorio", frmprincial.lblmsg.Text)
    End Sub

    ''' <summary>Opens the report list from the menu.</summary>
    Private Shared Function Reports() As frmListaReport
        Return CType(Ui.Open(frmprincial.btnrep), frmListaReport)
    End Function

    ''' <summary>
    ''' Clicks the report button, fills the parameter dialog it opens and clicks its btnopen; returns
    ''' what the report window (frmReportes_A4) shows, one line per "|", or Nothing when none opened.
    ''' </summary>
    Private Shared Function Shown(button As Button, dialog As String, fill As Action(Of Form)) As String
        ' Stays Nothing unless a frmReportes_A4 opens and its handler runs.
        Dim text As String = Nothing
        Ui.OnDialog(dialog, Sub(d)
                                ' Registered inside the parameter dialog's handler, so it is in
                                ' place before btnopen is clicked. Single() requires exactly one
                                ' viewer on the form.
                                Ui.OnDialog("frmReportes_A4", Sub(r)
                                                                  text = r.Controls.OfType(Of CrystalReportViewer)().Single().Text.Replace(Environment.NewLine, "|")
                                                                  r.Close()
                                                              End Sub)
                                ' Posted, so the dialogs it opens run in the parameter dialog's own loop.
                                d.BeginInvoke(New Action(Sub()
                                                             fill(d)
                                                             ' btnopen is looked up by name, searching nested
                                                             ' controls as well. The dialog is closed afterwards.
                                                             CType(d.Controls.Find("btnopen", True)(0), Button).PerformClick()
                                                             d.Close()
                                                         End Sub))
                            End Sub)
        button.PerformClick()
        ' Read once the button click has returned.
        Return text
    End Function

    ''' <summary>Picks a partner in frmParamCliProv's list (listacliente): types its code, clicks its row and "Seleccionar".</summary>
    Private Shared Sub Pick(d As Form, code As String)
        ' The list handler is set up before btnbusca opens listacliente.
        Ui.OnDialog("listacliente", Sub(l) Given.PickFromList(CType(l, listacliente), code, code))
        CType(d, frmParamCliProv).btnbusca.PerformClick()
    End Sub

    ''' <summary>Picks the period in frmResumenMov's calendar as a user clicks its days (Nothing leaves a box empty).</summary>
    Private Shared Sub Period(f As frmResumenMov, desde As Date?, hasta As Date?)
        ' Each button is paired with its date. Clicking the button chooses which box the following
        ' calendar pick fills.
        For Each p In {Tuple.Create(f.btndesde, desde), Tuple.Create(f.btnHasta, hasta)}
            If p.Item2 Is Nothing Then Continue For
            p.Item1.PerformClick()
            Ui.PickDate(f.calendar, p.Item2.Value)
        Next
    End Sub
End Class
