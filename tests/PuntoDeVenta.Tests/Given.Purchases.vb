''' <summary>Purchase invoices, entered through the program's screens.</summary>
Partial Public Class Given
    ''' <summary>A purchase invoice saved through frmcompras (menu Compras → Factura Proveedor) for a supplier that has its stamp (Given.SupplierStamp), one line per (article code of TIPO C, quantity, cost); returns COMPRAS_CAB.ID.</summary>
    Public Shared Function PurchaseInvoice(supplierCode As String, ParamArray lines() As (Code As String, Quantity As Integer, Cost As Integer)) As Integer
        Dim f = OpenPurchases()
        f.txtpro.Text = supplierCode
        Ui.PressKey(f.txtpro, Keys.Enter)
        For Each l In lines
            PurchaseLine(f, l.Code, l.Quantity, l.Cost)
        Next
        f.btnG.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM COMPRAS_CAB WHERE CLIENTE = @p0", supplierCode), "purchase invoice"))
    End Function

    ''' <summary>Opens frmcompras from the menu (Compras → Factura Proveedor).</summary>
    Public Shared Function OpenPurchases() As frmcompras
        If frmprincial Is Nothing Then Ui.Login()
        Return CType(Ui.Open(SubMenu(frmprincial.Button7)), frmcompras)
    End Function

    ''' <summary>A cash payment through frmpagosEfectuado (menu Pagos) of that amount of the supplier's purchase invoice (the whole debt at most), not printed; returns PAGOS_CAB.ID.</summary>
    Public Shared Function Payment(supplierCode As String, purchaseId As Integer, amount As Integer) As Integer
        Dim f = OpenPayments()
        f.txtpro.Text = supplierCode
        Ui.PressKey(f.txtpro, Keys.Enter)
        Dim row = f.gridDet.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value.ToString() = purchaseId.ToString()).Index
        Ui.Raise(f.gridDet, "OnCellContentClick", New DataGridViewCellEventArgs(6, row)) ' ticks it
        TypeIntoCell(f.gridDet, row, 5, amount.ToString())
        PayInCash(f.txttotal.Text.Replace(".", ""))
        f.btnG.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM PAGOS_CAB WHERE CLIENTE = @p0", supplierCode), "payment"))
    End Function

    ''' <summary>Opens frmpagosEfectuado from the menu (Pagos → Pagos Efectuados).</summary>
    Public Shared Function OpenPayments() As frmpagosEfectuado
        If frmprincial Is Nothing Then Ui.Login()
        Return CType(Ui.Open(SubMenu(frmprincial.Button10)), frmpagosEfectuado)
    End Function

    ''' <summary>Opens the submenu (Compras or Pagos) holding that button when it is closed, and returns the button, ready to click.</summary>
    Public Shared Function SubMenu(button As Button) As Button
        If Not button.Visible Then
            Dim opener = If(button.Parent Is frmprincial.panelCom, frmprincial.btnCom, frmprincial.btnpag)
            If button.Parent.Enabled Then opener.PerformClick() : Ui.Pump()
            opener.PerformClick()
            Ui.Pump(300)
        End If
        Return button
    End Function

    ''' <summary>Types a line into frmcompras' entry row: the code (looked up on leaving the cell), then quantity and cost.</summary>
    Public Shared Sub PurchaseLine(f As frmcompras, code As String, quantity As Integer, cost As Integer)
        Dim row = f.gridDet.Rows.Count - 1
        TypeIntoCell(f.gridDet, row, 0, code)
        TypeIntoCell(f.gridDet, row, 2, quantity.ToString())
        TypeIntoCell(f.gridDet, row, 3, cost.ToString())
    End Sub

End Class
