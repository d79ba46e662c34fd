''' <summary>Today's cash box and sales, entered through frmVentasC and the dialogs it opens.</summary>
Partial Public Class Given
    ''' <summary>The sales screen (frmVentasC) opened from the menu (Ventas → Button3); makes a series first when there is none.</summary>
    Public Shared Function SalesScreen() As frmVentasC
        If frmprincial Is Nothing Then Ui.Login()
        If CInt(Db.Scalar("SELECT COUNT(*) FROM SERIES_TIMBRADO")) = 0 Then Series()
        Return CType(Ui.Open(SalesMenu(frmprincial.Button3)), frmVentasC)
    End Function

    ''' <summary>Opens the Ventas submenu when it is closed and returns the button, ready to click.</summary>
    Public Shared Function SalesMenu(button As Button) As Button
        If frmprincial Is Nothing Then Ui.Login()
        If Not button.Visible Then
            If frmprincial.panelVen.Enabled Then frmprincial.btnven.PerformClick() : Ui.Pump()
            frmprincial.btnven.PerformClick()
            Ui.Pump(300)
        End If
        Return button
    End Function

    ''' <summary>Today's cash box of the user, opened through frmVentasC → frmcaja with that amount (a box already open today is kept); returns its ID_CAJA.</summary>
    Public Shared Function CashBox(Optional amount As String = "100000") As String
        Dim f = SalesScreen()
        If f.txtcaj.Text <> "" Then Return f.txtcaj.Text
        CloseCashBox(f) ' a box left open on an earlier day
        OpenBoxInDialog(amount)
        f.btncaj.PerformClick()
        Return CStr(Check(If(f.txtcaj.Text = "", Nothing, f.txtcaj.Text), "cash box"))
    End Function

    ''' <summary>Answers the next frmcaja (a screen's btncaj) by opening the box with that amount, then closes it.</summary>
    Public Shared Sub OpenBoxInDialog(amount As String)
        Ui.OnDialog("frmcaja", Sub(d)
                                   Dim c = CType(d, frmcaja)
                                   c.txtm.Text = amount
                                   c.btnopen.PerformClick()
                                   c.closep.PerformClick()
                               End Sub)
    End Sub

    ''' <summary>Closes the user's open cash box, if any, through frmVentasC → frmcaja ("Cerrar Caja"), closing the daily report it shows; returns its ID_CAJA or "".</summary>
    Public Shared Function CloseCashBox(Optional f As frmVentasC = Nothing) As String
        If f Is Nothing Then f = SalesScreen()
        Dim box = ""
        Ui.OnDialog("frmcaja", Sub(d)
                                   Dim c = CType(d, frmcaja)
                                   box = c.txtcaj.Text
                                   If c.btnopen.Text = "Cerrar Caja" Then
                                       Ui.OnDialog("frmReportes_A4", Sub(r) r.Close())
                                       ' Posted, so the report dialog opens in frmcaja's own loop.
                                       c.BeginInvoke(New Action(Sub() c.btnopen.PerformClick()))
                                   Else
                                       c.closep.PerformClick()
                                   End If
                               End Sub)
        f.btncaj.PerformClick()
        Return box
    End Function

    ''' <summary>A cash sale to that customer ("X" = SIN NOMBRE) of one unit of each article, paid all in cash through frmMP without printing; needs today's box (opens one); returns VENTA_CAB.ID.</summary>
    Public Shared Function CashSale(customer As String, ParamArray articles() As String) As Integer
        CashBox()
        Dim f = SaleLines(customer, 1, articles)
        PayInCash(f.lblTotal.Text)
        Return Saved(f)
    End Function

    ''' <summary>Answers the next frmMP by paying that amount all in cash (Button1, no printing).</summary>
    Public Shared Sub PayInCash(amount As String)
        Ui.OnDialog("frmMP", Sub(d)
                                 Dim mp = CType(d, frmMP)
                                 mp.txtefe.Text = amount
                                 Ui.ReleaseKey(mp.txtefe)
                                 mp.Button1.PerformClick()
                             End Sub)
    End Sub

    ''' <summary>A credit sale to that customer under that condition (not 1) of one unit of each article, not printed; returns VENTA_CAB.ID.</summary>
    Public Shared Function CreditSale(customer As String, condition As Integer, ParamArray articles() As String) As Integer
        Dim f = SaleLines(customer, condition, articles)
        Ui.Answers.Enqueue(DialogResult.No) ' "¿Desea imprimir el documento?"
        Return Saved(f)
    End Function

    ''' <summary>An order (frmPedidos, from the menu) for that customer, picked with listacliente, under that condition, of one unit of each article; returns PEDIDO_CAB.ID.</summary>
    Public Shared Function Order(customer As String, condition As Integer, ParamArray articles() As String) As Integer
        Dim f = CType(Ui.Open(SalesMenu(frmprincial.Button4)), frmPedidos)
        Ui.OnDialog("listacliente", Sub(d) PickFromList(CType(d, listacliente), customer))
        f.btnbusca.PerformClick()
        f.cmbcond.SelectedValue = condition
        For Each a In articles
            f.txtcod.Text = a
            Ui.PressKey(f.txtcod, Keys.Enter)
        Next
        f.btnG.PerformClick() ' answers "Nº de Pedido: n"
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM PEDIDO_CAB WHERE CLIENTE = @p0", customer), "order"))
    End Function

    ''' <summary>The sales screen with the customer (by code + Enter), the condition and one line per article code (by code + Enter).</summary>
    Public Shared Function SaleLines(customer As String, condition As Integer, ParamArray articles() As String) As frmVentasC
        Dim f = SalesScreen()
        f.txtcli.Text = customer
        Ui.PressKey(f.txtcli, Keys.Enter)
        f.cmbcond.SelectedValue = condition
        For Each a In articles
            f.txtcod.Text = a
            Ui.PressKey(f.txtcod, Keys.Enter)
        Next
        If f.gridDet.Rows.Count <> articles.Length Then Check(Nothing, "sale lines")
        Return f
    End Function

    ''' <summary>Clicks the ticket button and returns the id of the sale it saved.</summary>
    Private Shared Function Saved(f As frmVentasC) As Integer
        Dim before = Db.Scalar("SELECT MAX(ID) FROM VENTA_CAB")
        f.btntick.PerformClick()
        Dim id = Check(Db.Scalar("SELECT MAX(ID) FROM VENTA_CAB WHERE USR_ID = @p0", Usuario), "sale")
        If Not IsDBNull(before) AndAlso CInt(id) <= CInt(before) Then Check(Nothing, "sale")
        Return CInt(id)
    End Function
End Class
