Imports CrystalDecisions.CrystalReports.Engine

''' <summary>V1-V7: the sales screen (frmVentasC) with its payment form, cash box, pickers and reprints.</summary>
Public Class SalesTests
    ''' <summary>
    ''' Checks that the screen loads the selected series' stamp fields, lists the new condition,
    ''' shows today as the due date and shows the box just opened.
    ''' </summary>
    <Fact>
    Public Sub SalesScreenLoadsConditionsSeriesStampAndTodaysBox()
        Ui.Login()
        Dim cond = Given.Condition(15)
        Dim box = Given.CashBox()
        Dim f = Given.SalesScreen()
        Dim s = Db.Table("SELECT TIMBRADO, ESTABLECIMIENTO, P_EMISION, FEC_INICIO FROM SERIES_TIMBRADO WHERE ID = @p0", f.cmbS.SelectedValue).Rows(0)
        Assert.Equal(s(0).ToString(), f.txttim.Text)
        Assert.Equal(s(1).ToString(), f.txtest.Text)
        Assert.Equal(s(2).ToString(), f.txtpem.Text)
        ' The series start date is shown as dd-MM-yyyy.
        Assert.Equal(CDate(s(3)).ToString("dd-MM-yyyy"), f.txtfi.Text)
        Assert.Contains(CType(f.cmbcond.DataSource, DataTable).Rows.Cast(Of DataRow)(), Function(r) CInt(r("id")) = cond)
        Assert.Equal(Today, CDate(f.txtvenc.Text))
        Assert.Equal(box, f.txtcaj.Text)
    End Sub

    <Fact>
    Public Sub ArticlesAreAddedByBarcodeOrPickerShownWithImageAndRemoved()
        Ui.Login()
        ' Prices 10000 and 5000 give the 15.000 total asserted below.
        Dim a = Given.Article(stock:=2, price:=10000), b = Given.Article(stock:=2, price:=5000)
        Dim f = Given.SalesScreen()
        f.txtcod.Text = CStr(Db.Scalar("SELECT COD_BARRA FROM ARTICULO WHERE CODIGO = @p0", a)) & "7"
        Ui.PressKey(f.txtcod, Keys.Enter)
        Given.PickArticle("Articulo " & b)
        ' F1 in txtcod opens the article picker that PickArticle answered on the line above.
        Ui.PressKey(f.txtcod, Keys.F1)
        Assert.Equal({a, b}, f.gridDet.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.Equal("15.000", f.lblTotal.Text)
        ' Creates the folder named by the imgPath setting before the image column is clicked.
        My.Computer.FileSystem.CreateDirectory(PuntoDeVenta.My.MySettings.Default.imgPath) ' the machine's image folder
        Dim shown = ""
        Dialog(Of frmImagenArt)("frmImagenArt", Sub(i)
                                                    shown = i.txtdes.Text & " " & i.lblPre.Text
                                                    i.closep.PerformClick()
                                                End Sub)
        ' Column 10 on row 1 opens frmImagenArt for b, showing its description and price.
        Ui.Raise(f.gridDet, "OnCellContentClick", New DataGridViewCellEventArgs(10, 1))
        Assert.Equal("Articulo " & b & " 5.000", shown)
        ' Column 9 on row 0 removes a, so the total drops to 5.000.
        Ui.Raise(f.gridDet, "OnCellContentClick", New DataGridViewCellEventArgs(9, 0))
        Assert.Equal(1, f.gridDet.Rows.Count)
        Assert.Equal("5.000", f.lblTotal.Text)
    End Sub

    ''' <summary>
    ''' Takes a customer by code, gets a refusal for an unknown code, picks a customer from
    ''' listacliente, and creates one in the modal form opened by btnC.
    ''' </summary>
    <Fact>
    Public Sub CustomerIsTakenByCodeOrFromPickerOrCreatedInTheModalForm()
        Ui.Login()
        Dim name = Ui.Unique("Cliente ")
        Dim cli = Given.Customer(name)
        Dim f = Given.SalesScreen()
        f.txtcli.Text = cli
        Ui.PressKey(f.txtcli, Keys.Enter)
        Assert.Equal(name, f.txtNom.Text)
        f.txtcli.Text = Ui.Unique("NO")
        Ui.PressKey(f.txtcli, Keys.Enter)
        Assert.Equal("No existe el codigo ingresado", frmprincial.lblmsg.Text)
        Dialog(Of listacliente)("listacliente", Sub(l) Given.PickFromList(l, name))
        f.btnbusca.PerformClick()
        Assert.Equal(cli, f.txtcli.Text)
        Assert.Equal(name, f.txtNom.Text)
        Dim code = Ui.Unique("C")
        ' Arranged before btnC opens the partner form. The new code is then typed like any other
        ' code.
        Given.NewPartnerInDialog(code, "Nuevo " & code, "C")
        f.btnC.PerformClick()
        f.txtcli.Text = code
        Ui.PressKey(f.txtcli, Keys.Enter)
        Assert.Equal("Nuevo " & code, f.txtNom.Text)
    End Sub

    ''' <summary>
    ''' Condition 1 saves a receipt with the sale. The total is 2 × 10000 + 25000 = 45000. Paying
    ''' 30000 in cash plus 20000 by card gives 50000, so the change is 5000.
    ''' </summary>
    <Fact>
    Public Sub CashSalePaidByCashAndCardSavesReceiptLowersStockAndPrintsTicket()
        Ui.Login()
        Dim a = Given.Article(stock:=5, price:=10000), b = Given.Article(stock:=3, price:=25000)
        Dim cli = Given.Customer()
        Dim box = Given.CashBox()
        Dim f = Given.SaleLines(cli, 1, a, b)
        ' Column 3 is the quantity; setting it to 2 doubles a's line.
        Given.TypeIntoCell(f.gridDet, 0, 3, "2")
        Assert.Equal("45.000", f.lblTotal.Text)
        Dim change = ""
        Dialog(Of frmMP)("frmMP", Sub(mp)
                                      mp.txtefe.Text = "30000"
                                      Ui.ReleaseKey(mp.txtefe)
                                      mp.txttar.Text = "20000"
                                      Ui.ReleaseKey(mp.txttar)
                                      mp.txtNT.Text = "4111"
                                      mp.txtNV.Text = "777"
                                      mp.cmbTar.SelectedValue = "1"
                                      change = mp.txtvuelto.Text
                                      mp.btncoI.PerformClick()
                                  End Sub)
        ' F7 in txtcod opens frmMP, and btncoI confirms the payment there.
        Ui.PressKey(f.txtcod, Keys.F7)
        Assert.Equal("5.000", change)
        Dim id = Db.Scalar("SELECT MAX(ID) FROM VENTA_CAB WHERE CLIENTE = @p0", cli)
        Assert.Equal("Registro Nº " & id.ToString() & " insertado correctamente...", frmprincial.lblmsg.Text)
        Dim v = Db.Table("SELECT TOTAL_FACTURA, ESTADO, TOTPAGO, CONDICION_PAGO FROM VENTA_CAB WHERE ID = @p0", id).Rows(0)
        Assert.Equal({"45000", "C", "45000", "1"}, v.ItemArray.Select(Function(x) x.ToString()))
        Assert.Equal(45000, CInt(Db.Scalar("SELECT SUM(SUBTOTAL) FROM VENTA_DET WHERE ID_FAC = @p0", id)))
        ' The receipt is found through its detail line for this invoice paying 45000.
        Dim rec = Db.Scalar("SELECT ID_REC FROM RECIBOS_DET WHERE ID_FACT = @p0 AND PAGADO = 45000", id)
        Assert.Equal(box, Db.Scalar("SELECT CAJA_ID FROM RECIBOS_CAB WHERE ID = @p0 AND TOTAL = 45000", rec).ToString())
        Dim mpRow = Db.Table("SELECT EFECTIVO, TARJETA, NRO_TARJETA, NRO_VOUCHER, TIPO_TARJETA, VUELTO FROM RECIBOS_MP WHERE ID_REC = @p0", rec).Rows(0)
        Assert.Equal({"30000", "20000", "4111", "777", "1", "5000"}, mpRow.ItemArray.Select(Function(x) x.ToString()))
        ' Stock falls by the quantities sold: 5 − 2 = 3 and 3 − 1 = 2.
        Assert.Equal(3, Stock(a))
        Assert.Equal(2, Stock(b))
        Dim ticket = ReportDocument.PrintedReports.Last()
        Assert.IsType(Of Ticket_Factura)(ticket)
        Assert.Equal(CInt(id), ticket.DataDefinition.ParameterFields("id").Value)
        ' After saving, the grid is empty and the customer code goes back to "X".
        Assert.Equal(0, f.gridDet.Rows.Count)
        Assert.Equal("X", f.txtcli.Text)
    End Sub

    ''' <summary>
    ''' With the box closed, a 30-day condition still saves. The due date is today plus 29, the
    ''' state is "A", nothing is paid, no receipt line exists, and stock falls from 4 to 3.
    ''' </summary>
    <Fact>
    Public Sub CreditSaleNeedsNoBoxAndLeavesInvoiceOpenUntilItsDueDate()
        Ui.Login()
        Dim a = Given.Article(stock:=4, price:=12000)
        Dim cli = Given.Customer()
        Dim cond = Given.Condition(30)
        Given.CloseCashBox()
        Dim f = Given.SalesScreen()
        f.txtcli.Text = cli
        Ui.PressKey(f.txtcli, Keys.Enter)
        f.cmbcond.SelectedValue = cond
        Assert.Equal(Today.AddDays(29), CDate(f.txtvenc.Text))
        f.txtcod.Text = a
        Ui.PressKey(f.txtcod, Keys.Enter)
        Dim printed = ReportDocument.PrintedReports.Count
        ' No answer is queued for the print question. The last assert shows that one report was
        ' printed.
        f.btnfac.PerformClick()
        Assert.Equal("¿Desea imprimir el documento?", Ui.LastMessage())
        Dim id = Db.Scalar("SELECT MAX(ID) FROM VENTA_CAB WHERE CLIENTE = @p0", cli)
        Dim v = Db.Table("SELECT TOTAL_FACTURA, ESTADO, TOTPAGO, CONDICION_PAGO, FECHA_VENCIMIENTO FROM VENTA_CAB WHERE ID = @p0", id).Rows(0)
        Assert.Equal({"12000", "A", "0", cond.ToString()}, v.ItemArray.Take(4).Select(Function(x) x.ToString()))
        Assert.Equal(Today.AddDays(29), CDate(v(4)))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM RECIBOS_DET WHERE ID_FACT = @p0", id)))
        Assert.Equal(3, Stock(a))
        Assert.Equal(printed + 1, ReportDocument.PrintedReports.Count)
    End Sub

    ''' <summary>
    ''' Opens a box with 100000, corrects it to 150000 through frmcaja, closes it (which shows the
    ''' control report), then reprints that report by box number.
    ''' </summary>
    <Fact>
    Public Sub CashBoxIsOpenedCorrectedClosedAndItsReportReprinted()
        Ui.Login()
        Given.CloseCashBox()
        Dim box = Given.CashBox("100000")
        Assert.Equal(100000, CInt(Db.Scalar("SELECT MONTO_INI FROM APERTURA_CAJA WHERE ID_CAJA = @p0 AND ESTADO = 'A'", box)))
        Dim f = Given.SalesScreen()
        Dialog(Of frmcaja)("frmcaja", Sub(c)
                                          c.txtm.Text = "150000"
                                          ' On an open box, btnAdd stores the new opening amount
                                          ' typed in txtm.
                                          c.btnAdd.PerformClick()
                                          c.closep.PerformClick()
                                      End Sub)
        f.btncaj.PerformClick()
        Assert.Equal(150000, CInt(Db.Scalar("SELECT MONTO_INI FROM APERTURA_CAJA WHERE ID_CAJA = @p0", box)))
        Assert.Equal(box, f.txtcaj.Text)
        Dim report = ""
        Dialog(Of frmcaja)("frmcaja", Sub(c)
                                          Dialog(Of frmReportes_A4)("frmReportes_A4", Sub(r) report = Shown(r))
                                          ' Clicking btnopen on an open box closes it, setting
                                          ' state "C" and a closing time, and shows the control
                                          ' report.
                                          c.btnopen.PerformClick()
                                      End Sub)
        f.btncaj.PerformClick()
        ' This Shown joins the viewer's lines with " | ", unlike the report tests' "|".
        Assert.Equal("control_ingreso_dia | caja = " & box, report)
        Assert.Equal("C", Db.Scalar("SELECT ESTADO FROM APERTURA_CAJA WHERE ID_CAJA = @p0 AND CIERRE IS NOT NULL", box))
        Assert.Equal("", f.txtcaj.Text)
        report = ""
        Dialog(Of frmreimpresion)("frmreimpresion", Sub(r)
                                                        Dialog(Of frmReportes_A4)("frmReportes_A4", Sub(x) report = Shown(x))
                                                        r.txtcaj.Text = box
                                                        r.btnopen.PerformClick()
                                                        r.closep.PerformClick()
                                                    End Sub)
        f.btnreim.PerformClick()
        Assert.Equal("control_ingreso_dia | caja = " & box, report)
    End Sub

    ''' <summary>
    ''' Makes an order for c, a and b, then moves c to a new warehouse where it has no stock row.
    ''' Loading the order keeps a and b, so the total is 10000 + 3000 = 13000.
    ''' </summary>
    <Fact>
    Public Sub PendingOrderIsLoadedIntoASale()
        Ui.Login()
        Dim a = Given.Article(stock:=5, price:=10000), b = Given.Article(stock:=5, price:=3000), c = Given.Article(stock:=5)
        Dim cli = Given.Customer()
        Dim cond = Given.Condition(30)
        Dim order = Given.Order(cli, cond, c, a, b)
        ' c then moves to a warehouse where it has no stock row: its line is refused, the others load.
        Dim other = Given.Warehouse()
        Dim art = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        art.nvgList.PerformClick()
        Given.PickArticle("Articulo " & c)
        art.btnbus.PerformClick()
        art.cmbUB.SelectedIndex = 0
        ' cmbal is set to the new warehouse before saving the article.
        art.cmbal.SelectedValue = other
        art.btnG.PerformClick()
        Dim f = Given.SalesScreen()
        Dialog(Of frmlistaPedido)("frmlistaPedido", Sub(l)
                                                        Ui.ClickRow(l.gridDet, order.ToString())
                                                        l.btnG.PerformClick()
                                                    End Sub)
        f.btnped.PerformClick()
        Assert.Equal(order.ToString(), f.txtPed.Text)
        Assert.Equal(cli, f.txtcli.Text)
        Assert.Equal(cond, CInt(f.cmbcond.SelectedValue))
        Assert.Equal("El articulo " & c & " no posee stock suficiente...", frmprincial.lblmsg.Text)
        Assert.Equal({a, b}, f.gridDet.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.Equal("13.000", f.lblTotal.Text)
        ' A No is queued for the question that btntick raises.
        Ui.Answers.Enqueue(DialogResult.No)
        f.btntick.PerformClick()
        ' The sale is found by its order and customer, and keeps the order's condition with state
        ' "A".
        Dim v = Db.Table("SELECT TOTAL_FACTURA, CONDICION_PAGO, ESTADO FROM VENTA_CAB WHERE PEDIDO = @p0 AND CLIENTE = @p1", order, cli).Rows(0)
        Assert.Equal({"13000", cond.ToString(), "A"}, v.ItemArray.Select(Function(x) x.ToString()))
        ' txtPed is cleared once the sale is saved.
        Assert.Equal("", f.txtPed.Text)
    End Sub

    ' ---- the rules these jobs rest on ----

    <Fact>
    Public Sub SaleIsRefusedWithoutBoxOrLinesAndLinesForUnknownDuplicateOrMissingStock()
        ' Checks the refusals one at a time, each on an otherwise valid screen. The count of sales
        ' taken here shows at the end that none was saved.
        Ui.Login()
        Dim a = Given.Article(stock:=1), none = Given.Article(stock:=0)
        Given.CloseCashBox()
        Dim f = Given.SalesScreen()
        Dim sales = Db.Scalar("SELECT COUNT(*) FROM VENTA_CAB")
        f.txtcod.Text = a
        Ui.PressKey(f.txtcod, Keys.Enter)
        ' F7 asks for a cash sale while the box is closed, which is refused.
        Ui.PressKey(f.txtcod, Keys.F7)
        Assert.Equal("Para registrar una venta contado necesita tener una caja abierta...", frmprincial.lblmsg.Text)
        ' Entering a code already in the grid is refused.
        f.txtcod.Text = a
        Ui.PressKey(f.txtcod, Keys.Enter)
        Assert.Equal("El articulo " & a & " ya existe en la grilla...", frmprincial.lblmsg.Text)
        Dim unknown = Ui.Unique("NO")
        f.txtcod.Text = unknown
        Ui.PressKey(f.txtcod, Keys.Enter)
        Assert.Equal("No existe el codigo ingresado " & unknown, frmprincial.lblmsg.Text)
        f.txtcod.Text = none
        Ui.PressKey(f.txtcod, Keys.Enter)
        ' An article with stock 0 is refused, leaving only a's line in the grid.
        Assert.Equal("El articulo no posee stock disponible...", frmprincial.lblmsg.Text)
        Assert.Equal(1, f.gridDet.Rows.Count)
        Ui.Raise(f.gridDet, "OnCellContentClick", New DataGridViewCellEventArgs(9, 0))
        ' Under a 30-day condition a sale needs no box, as the credit test shows, so the refusal
        ' reached is the one for an empty grid.
        f.cmbcond.SelectedValue = Given.Condition(30)
        f.btntick.PerformClick()
        Assert.Equal("No se puede registrar un documento sin Articulos...", frmprincial.lblmsg.Text)
        Assert.Equal(sales, Db.Scalar("SELECT COUNT(*) FROM VENTA_CAB"))
    End Sub

    ''' <summary>
    ''' At price 1250000, 3 units give 3.750.000. Typing 4 is above the stock of 3 and is rolled
    ''' back. A 10 discount in column 4 then gives 3750000 × 0.9 = 3375000, which is stored as the
    ''' line subtotal.
    ''' </summary>
    <Fact>
    Public Sub QuantityAboveStockIsRolledBackAndDiscountIsTakenFromTheLineTotal()
        Ui.Login()
        Dim a = Given.Article(stock:=3, price:=1250000)
        Dim cli = Given.Customer()
        Dim f = Given.SaleLines(cli, Given.Condition(30), a)
        Given.TypeIntoCell(f.gridDet, 0, 3, "3")
        Assert.Equal("3.750.000", f.lblTotal.Text)
        Given.TypeIntoCell(f.gridDet, 0, 3, "4")
        Assert.Equal("No puede ingresar una cantidad superior al stock", frmprincial.lblmsg.Text)
        Assert.Equal(3, CInt(f.gridDet.Rows(0).Cells(3).Value))
        Assert.Equal("3.750.000", f.lblTotal.Text)
        Given.TypeIntoCell(f.gridDet, 0, 4, "10")
        Assert.Equal("3.375.000", f.lblTotal.Text)
        Ui.Answers.Enqueue(DialogResult.No)
        f.btnfac.PerformClick()
        Dim id = Db.Scalar("SELECT MAX(ID) FROM VENTA_CAB WHERE CLIENTE = @p0", cli)
        Assert.Equal(3375000, CInt(Db.Scalar("SELECT TOTAL_FACTURA FROM VENTA_CAB WHERE ID = @p0", id)))
        Dim d = Db.Table("SELECT CANTIDAD, PRECIO, DESCUENTO, SUBTOTAL FROM VENTA_DET WHERE ID_FAC = @p0", id).Rows(0)
        Assert.Equal({"3", "1250000", "10", "3375000"}, d.ItemArray.Select(Function(x) x.ToString()))
        ' The 3 units sold empty the stock.
        Assert.Equal(0, Stock(a))
    End Sub

    ''' <summary>
    ''' The total is 30000. Cash of 20000 alone leaves −10.000 and is refused. Adding 15000 by card
    ''' makes 35.000 and asks for a card number; with a number it then asks for a card type. Type
    ''' "2" is accepted and 5000 change is stored.
    ''' </summary>
    <Fact>
    Public Sub PaymentFormRefusesUnderpaymentAndIncompleteCardAndGivesChange()
        Ui.Login()
        Dim a = Given.Article(stock:=2, price:=30000)
        Dim cli = Given.Customer()
        Given.CashBox()
        Dim f = Given.SaleLines(cli, 1, a)
        Dim steps As New List(Of String)
        Dialog(Of frmMP)("frmMP", Sub(mp)
                                      mp.Button1.PerformClick()
                                      steps.Add(Ui.LastMessage())
                                      mp.txtefe.Text = "20000"
                                      Ui.ReleaseKey(mp.txtefe)
                                      mp.Button1.PerformClick()
                                      steps.Add(mp.txtvuelto.Text & " " & Ui.LastMessage())
                                      mp.txttar.Text = "15000"
                                      Ui.ReleaseKey(mp.txttar)
                                      mp.Button1.PerformClick()
                                      steps.Add(mp.txtpago.Text & " " & frmprincial.lblmsg.Text)
                                      mp.txtNT.Text = "4111"
                                      mp.txtNV.Text = "9"
                                      mp.Button1.PerformClick()
                                      steps.Add(frmprincial.lblmsg.Text)
                                      mp.cmbTar.SelectedValue = "2"
                                      mp.Button1.PerformClick()
                                  End Sub)
        f.btntick.PerformClick()
        Assert.Equal({"Ingrese Medio de pago antes de continuar..",
                      "-10.000 No puede realizar un pago menor a la deuda",
                      "35.000 Ingrese numero de tarjeta",
                      "seleccione tipo de tarjeta"}, steps)
        Dim id = Db.Scalar("SELECT MAX(ID) FROM VENTA_CAB WHERE CLIENTE = @p0", cli)
        Dim rec = Db.Scalar("SELECT ID_REC FROM RECIBOS_DET WHERE ID_FACT = @p0", id)
        Dim mpRow = Db.Table("SELECT EFECTIVO, TARJETA, TIPO_TARJETA, VUELTO FROM RECIBOS_MP WHERE ID_REC = @p0", rec).Rows(0)
        Assert.Equal({"20000", "15000", "2", "5000"}, mpRow.ItemArray.Select(Function(x) x.ToString()))
    End Sub

    ' ---- helpers ----

    Private Shared Function Stock(code As String) As Integer
        ' Reads stock from the ARTICULO_DETALLE row for the article's default warehouse.
        Return CInt(Db.Scalar("SELECT d.STOCK FROM ARTICULO a JOIN ARTICULO_DETALLE d ON d.CODIGO = a.CODIGO AND d.ALMACEN_ID = a.ALMACEN_DEFAULT WHERE a.CODIGO = @p0", code))
    End Function

    ''' <summary>Runs steps on the modal form of that name once it is open, from the form's own message loop (so the message boxes and dialogs it opens get answered), then closes it if still open.</summary>
    Friend Shared Sub Dialog(Of T As Form)(name As String, steps As Action(Of T))
        ' BeginInvoke posts the steps into the modal form's own loop, so message boxes it opens
        ' get answered. The form is only closed if the steps left it visible.
        Ui.OnDialog(name, Sub(d) d.BeginInvoke(New Action(Sub()
                                                              steps(CType(d, T))
                                                              If d.Visible Then d.Close()
                                                          End Sub)))
    End Sub

    ''' <summary>What a frmReportes_A4 shows: the report's name and its parameters, as its viewer lists them.</summary>
    Friend Shared Function Shown(r As frmReportes_A4) As String
        ' The viewer is looked up by name, searching nested controls, and its lines are joined
        ' with " | ".
        Return r.Controls.Find("ReportViewA4", True)(0).Text.Replace(Environment.NewLine, " | ")
    End Function
End Class
