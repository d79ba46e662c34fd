''' <summary>P1: customer orders (frmPedidos).</summary>
Public Class OrdersTests
    <Fact>
    Public Sub OrderOfTwoLinesIsSavedBrowsedAndCancelled()
        Ui.Login()
        ' Prices 10000 and 3000 feed the total checked after the quantity edit.
        Dim a = Given.Article(stock:=5, price:=10000), b = Given.Article(stock:=5, price:=3000)
        Dim name = Ui.Unique("Cliente ")
        Dim cli = Given.Customer(name)
        Dim f = CType(Ui.Open(Given.SalesMenu(frmprincial.Button4)), frmPedidos)
        SalesTests.Dialog(Of listacliente)("listacliente", Sub(l) Given.PickFromList(l, name))
        f.btnbusca.PerformClick()
        For Each c In {a, b}
            f.txtcod.Text = c
            Ui.PressKey(f.txtcod, Keys.Enter)
        Next
        ' Row 1, column 3 is b's quantity: 1 × 10000 + 3 × 3000 = 19000.
        Given.TypeIntoCell(f.gridDet, 1, 3, "3")
        Assert.Equal("19.000", f.lblTotal.Text)
        f.btnG.PerformClick()
        ' The order just saved is the customer's highest PEDIDO_CAB ID.
        Dim id = CInt(Db.Scalar("SELECT MAX(ID) FROM PEDIDO_CAB WHERE CLIENTE = @p0", cli))
        Assert.Equal("Nº de Pedido: " & id, Ui.LastMessage())
        Dim h = Db.Table("SELECT NOMBRE, TOTAL_FACTURA, ESTADO FROM PEDIDO_CAB WHERE ID = @p0", id).Rows(0)
        Assert.Equal({name, "19000", "A"}, h.ItemArray.Select(Function(x) x.ToString()))
        Assert.Equal(19000, CInt(Db.Scalar("SELECT SUM(SUBTOTAL) FROM PEDIDO_DET WHERE ID_FAC = @p0", id)))
        ' After saving, the screen clears its lines for the next order.
        Assert.Equal(0, f.gridDet.Rows.Count)

        f.nvgList.PerformClick()
        ' Moving to the last record in browse mode lands on the newest order.
        f.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(id.ToString(), f.txtid.Text)
        Assert.Equal(name, f.txtNom.Text)
        Assert.Equal("19.000", f.lblTotal.Text)
        Assert.Equal({a, b}, f.gridDet.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("COD_ARTICULO").Value)))

        f.txtcom.Text = "El cliente desiste"
        f.nvgdel.PerformClick()
        Assert.Equal("El documento fue cancelado...", frmprincial.lblmsg.Text)
        Assert.Equal("El cliente desiste", Db.Scalar("SELECT COMENTARIO FROM PEDIDO_CAB WHERE ID = @p0 AND ESTADO = 'D'", id))
        ' A second cancel of the same order is refused with its own message.
        f.nvgdel.PerformClick()
        Assert.Equal("El documento ya posee estado cancelado!", frmprincial.lblmsg.Text)

        ' A new order resets the customer to "X"; a single unit of a then saves as 10000, under an
        ' ID above the previous one.
        f.nvgNew.PerformClick()
        Assert.True(f.btnG.Enabled)
        Assert.Equal("X", f.txtcli.Text)
        Assert.Equal(0, f.gridDet.Rows.Count)
        f.txtcod.Text = a
        Ui.PressKey(f.txtcod, Keys.Enter)
        f.btnG.PerformClick()
        Dim another = CInt(Db.Scalar("SELECT MAX(ID) FROM PEDIDO_CAB"))
        Assert.True(another > id)
        Assert.Equal({"X", "10000", "A"}, Db.Table("SELECT CLIENTE, TOTAL_FACTURA, ESTADO FROM PEDIDO_CAB WHERE ID = @p0", another).Rows(0).ItemArray.Select(Function(x) x.ToString()))
    End Sub
End Class
