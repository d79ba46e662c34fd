Imports CrystalDecisions.CrystalReports.Engine

''' <summary>F1: sales invoices (frmVentasFactura).</summary>
Public Class InvoicesTests
    <Fact>
    Public Sub InvoicesAreBrowsedFoundCommentedCancelledAndReprinted()
        Ui.Login()
        Dim a = Given.Article(stock:=5, price:=8000), b = Given.Article(stock:=5, price:=4000)
        Dim cli = Given.Customer()
        Dim cash = Given.CashSale(cli, a)
        Dim credit = Given.CreditSale(cli, Given.Condition(30), a, b)
        Dim f = CType(Ui.Open(Given.SalesMenu(frmprincial.Button16)), frmVentasFactura)
        f.nvgList.PerformClick()
        Find(f, credit)
        Assert.Equal(credit.ToString(), f.txtid.Text)
        Assert.Equal(cli, f.txtcli.Text)
        ' 8000 + 4000 = 12000, shown with a dot as the thousands separator.
        Assert.Equal("12.000", f.txttotal.Text)
        Assert.Equal({a, b}, f.gridDet.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(f.CODARTICULODataGridViewTextBoxColumn.Index).Value)))

        f.txtcom.Text = "Revisada"
        f.btnG.PerformClick()
        Assert.Equal("Actualización correcta", frmprincial.lblmsg.Text)
        ' The credit sale accepts the cancel, so ESTADO becomes 'D', and the comment saved just
        ' before stays in the row with admin as USR_ID_UPDATE.
        f.nvgdel.PerformClick()
        Assert.Equal("D", f.cmbest.SelectedValue)
        Assert.Equal("Revisada", Db.Scalar("SELECT COMENTARIO FROM VENTA_CAB WHERE ID = @p0 AND ESTADO = 'D' AND USR_ID_UPDATE = 'admin'", credit))

        Find(f, cash)
        Assert.Equal(cash.ToString(), f.txtid.Text)
        ' The cash sale was paid in full through frmMP, so the cancel is refused and ESTADO stays
        ' 'C'.
        f.nvgdel.PerformClick()
        Assert.Equal("El documento ya posee un pago...", frmprincial.lblmsg.Text)
        Assert.Equal("C", Db.Scalar("SELECT ESTADO FROM VENTA_CAB WHERE ID = @p0", cash))
        f.btnreim.PerformClick()
        ' The reprint is checked through the last report in PrintedReports, whose "id" parameter
        ' must be the cash sale's ID.
        Assert.Equal(cash, ReportDocument.PrintedReports.Last().DataDefinition.ParameterFields("id").Value)
    End Sub

    ''' <summary>Finds an invoice through the search button's picker (listacliente "F").</summary>
    Private Shared Sub Find(f As frmVentasFactura, id As Integer)
        ' The handler is registered before btnbus is clicked so that it answers the picker as soon
        ' as it opens; the id is passed both as the search text and as the row to choose.
        SalesTests.Dialog(Of listacliente)("listacliente", Sub(l) Given.PickFromList(l, id.ToString(), id.ToString()))
        f.btnbus.PerformClick()
    End Sub
End Class
