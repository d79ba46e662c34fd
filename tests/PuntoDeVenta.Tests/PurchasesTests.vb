''' <summary>C1-C3: purchase invoices (frmcompras, with frmTimbradoProv, frmSocioNegocio, listaArticulo, listacliente).</summary>
Public Class PurchasesTests
    <Fact>
    Public Sub PurchaseInvoiceIsEnteredForASupplierWithItsStampAndSaved()
        Ui.Login()
        Dim supplier = Given.Supplier()
        Dim stamp = Given.SupplierStamp(supplier)
        ' Three purchase articles cost 1000, 250 and 500; the third is entered at 600 below.
        Dim picked = PurchaseArticle(1000), second = PurchaseArticle(250), typed = PurchaseArticle(500)
        Dim condition = Given.Condition(30)
        Dim f = Given.OpenPurchases()
        f.txtpro.Text = supplier
        Ui.PressKey(f.txtpro, Keys.Enter)
        ' The stamp from SupplierStamp loads with establishment "001" and point "001", and the
        ' supplier field locks.
        Assert.Equal({stamp.ToString(), "001", "001"}, {f.txttim.Text, f.txtest.Text, f.txtpem.Text})
        Assert.False(f.txtpro.Enabled)
        f.cmbcond.SelectedValue = condition
        ' The condition made with 30 sets the due date to today plus 29 days.
        Assert.Equal(CStr(Today.AddDays(29)), f.txtvenc.Text)

        ' Lines 1 and 2 from the F1 picker, each in an edit of its own, their quantities typed; line 3 by code with its own cost.
        For Each line As (Code As String, Row As Integer, Quantity As String) In {(picked, 0, "3"), (second, 1, "2")}
            ' A new handler is registered in each iteration before F1 is pressed, so each picker
            ' opening gets its own answer.
            Ui.OnDialog("listaArticulo", Sub(d)
                                             Ui.ClickRow(CType(d, listaArticulo).gridDet, line.Code)
                                             CType(d, listaArticulo).btnG.PerformClick()
                                         End Sub)
            Given.PressF1InCodeCell(f.gridDet, line.Row)
            ' Column 2 is the quantity; the edit ends there, so CellEndEdit runs.
            Given.TypeIntoCell(f.gridDet, line.Row, 2, line.Quantity)
        Next
        ' This line is entered by code at cost 600, which replaces the article's cost of 500.
        Given.PurchaseLine(f, typed, 2, 600)
        ' 3 × 1000 + 2 × 250 + 2 × 600 = 3000 + 500 + 1200 = 4700.
        Assert.Equal("4.700", f.txttotal.Text)
        f.btnG.PerformClick()

        Dim id = Db.Scalar("SELECT MAX(ID) FROM COMPRAS_CAB WHERE CLIENTE = @p0", supplier)
        Assert.Equal("Insertado correctamente registro Nº " & id.ToString(), frmprincial.lblmsg.Text)
        ' CONVERT style 103 yields dd/MM/yyyy; a new invoice is stored unpaid, with CANCELADO "N"
        ' and TOTPAGO 0.
        Assert.Equal({stamp.ToString(), condition.ToString(), Today.AddDays(29).ToString("dd/MM/yyyy"), "4700", "A", "N", "0", "admin"},
                     Db.Table("SELECT TIMBRADO, CONDICION_PAGO, CONVERT(VARCHAR, FECHA_VENCIMIENTO, 103), TOTAL_FACTURA, ESTADO, CANCELADO, TOTPAGO, USR_ID FROM COMPRAS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        ' Ordering by SECUENCIA gives the lines in the order they were entered, each with cost ×
        ' quantity as its subtotal.
        Assert.Equal({picked & " 3 1000 3000", second & " 2 250 500", typed & " 2 600 1200"},
                     Db.Table("SELECT COD_ARTICULO, CANTIDAD, COSTO, SUBTOTAL FROM COMPRAS_DET WHERE ID_FAC = @p0 ORDER BY SECUENCIA", id).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub NewSupplierNeedsItsStampRegisteredAndLinesNeedAKnownArticleAndACost()
        Ui.Login()
        Dim article = PurchaseArticle(800)
        Dim f = Given.OpenPurchases()
        Dim supplier = Ui.Unique("P")
        ' btnP opens frmSocioNegocio; the handler saves the new supplier with type "P" and closes
        ' the dialog, returning to the purchase screen.
        Ui.OnDialog("frmSocioNegocio", Sub(d)
                                           Dim s = CType(d, frmSocioNegocio)
                                           s.txtcod.Text = supplier
                                           s.txtnom.Text = "Proveedor nuevo"
                                           s.txtdir.Text = "Calle 2" : s.txtciu.Text = "Luque" : s.txttel.Text = "021111111"
                                           s.cmbTIP.SelectedValue = "P"
                                           s.btnG.PerformClick()
                                           s.closep.PerformClick()
                                       End Sub)
        f.btnP.PerformClick()
        f.txtpro.Text = supplier
        Ui.PressKey(f.txtpro, Keys.Enter)
        Assert.Equal("Proveedor nuevo", f.txtNom.Text)
        ' A new supplier has no stamp yet, so no lines are offered and saving is refused.
        Assert.StartsWith("No existe datos de timbrado para el proveedor", frmprincial.lblmsg.Text)
        Assert.Equal(0, f.gridDet.Rows.Count)
        f.btnG.PerformClick()
        Assert.Equal("No puede generar un documento sin detalles..", frmprincial.lblmsg.Text)

        Dim stamp = Ui.Unique("")
        ' The two picked dates span the whole current year, so the stamp is valid today.
        Ui.OnDialog("frmTimbradoProv", Sub(d)
                                           Dim t = CType(d, frmTimbradoProv)
                                           t.txtpro.Text = supplier
                                           Ui.PressKey(t.txtpro, Keys.Enter)
                                           t.txttimbrado.Text = stamp : t.txtest.Text = "002" : t.txtpe.Text = "003"
                                           t.btndateV.PerformClick()
                                           Ui.PickDate(t.calendar, New Date(Today.Year, 1, 1))
                                           t.IconButton1.PerformClick()
                                           Ui.PickDate(t.calendar, New Date(Today.Year, 12, 31))
                                           t.btnG.PerformClick()
                                           t.closep.PerformClick()
                                       End Sub)
        ' btnGT appears after the missing-stamp message; after it opens frmTimbradoProv, Enter on
        ' txtpro reloads the new stamp.
        Assert.True(f.btnGT.Visible)
        f.btnGT.PerformClick()
        Ui.PressKey(f.txtpro, Keys.Enter)
        Assert.Equal({stamp, "002", "003"}, {f.txttim.Text, f.txtest.Text, f.txtpem.Text})

        ' An unknown code is refused, and its cell is emptied.
        Given.TypeIntoCell(f.gridDet, 0, 0, Ui.Unique("NO"))
        Assert.Equal("No se encontraron registros coincidentes", frmprincial.lblmsg.Text)
        Assert.Equal("", CStr(f.gridDet.Rows(0).Cells(0).Value))

        ' A line at cost 0 passes entry but is refused on save, and no invoice is stored.
        Given.PurchaseLine(f, article, 1, 0)
        f.btnG.PerformClick()
        Assert.Equal("No se puede insertar registro con costo 0", frmprincial.lblmsg.Text)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM COMPRAS_CAB WHERE CLIENTE = @p0", supplier)))
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceIsBrowsedFoundCommentedAndCancelled()
        Ui.Login()
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        Dim a = PurchaseArticle(1000), b = PurchaseArticle(300)
        ' The first invoice has one line of 1000; the second totals 2 × 1000 + 5 × 300 = 3500.
        Dim first = Given.PurchaseInvoice(supplier, (a, 1, 1000))
        Dim id = Given.PurchaseInvoice(supplier, (a, 2, 1000), (b, 5, 300))
        Dim f = Given.OpenPurchases()
        f.nvgList.PerformClick()
        Assert.Equal("Actualizar", f.btnG.Text)

        ' Found through listacliente ("FP"): the supplier's invoices, the second one picked.
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), supplier, id.ToString()))
        f.btnbus.PerformClick()
        Assert.Equal({id.ToString(), supplier, "3.500"}, {f.txtid.Text, f.txtpro.Text, f.txttotal.Text})
        Assert.Equal({a & " 2 1000 2000", b & " 5 300 1500"},
                     f.gridDet.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", r.Cells("Codigo").Value, r.Cells("Cantidad").Value, r.Cells("Costo").Value, r.Cells("SubTotal").Value)))

        f.txtcom.Text = "Recibida completa"
        f.btnG.PerformClick()
        Assert.Equal("Actualización correcta", frmprincial.lblmsg.Text)
        ' The Yes is queued before nvgdel so it answers the cancel confirmation.
        Ui.Answers.Enqueue(DialogResult.Yes) ' "¿Estas seguro que desea cancelar el documento?"
        f.nvgdel.PerformClick()
        Assert.Equal("El documento fue cancelado...", frmprincial.lblmsg.Text)
        Assert.Equal("D", CStr(f.cmbest.SelectedValue))
        Assert.Equal({"Recibida completa", "admin", "D", "Y"},
                     Db.Table("SELECT COMENTARIO, USR_ID_UPDATE, ESTADO, CANCELADO FROM COMPRAS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        ' Cancelling the second invoice leaves the supplier's first one active.
        Assert.Equal("A", CStr(Db.Scalar("SELECT ESTADO FROM COMPRAS_CAB WHERE ID = @p0", first)))

        ' A cancelled invoice is neither cancelled again nor updated.
        f.nvgdel.PerformClick()
        Assert.Equal("El documento ya fue cancelado...", frmprincial.lblmsg.Text)
        f.btnG.PerformClick()
        Assert.Equal("No puede actualizar un documento con estado cancelado", frmprincial.lblmsg.Text)

        f.nvgNew.PerformClick()
        Assert.Equal({"Crear", "", ""}, {f.btnG.Text, f.txtid.Text, f.txtpro.Text})
        Assert.True(f.txtpro.Enabled)
        ' After the reset, the line grid has six columns.
        Assert.Equal(6, f.gridDet.Columns.Count)
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceUpdateAndCancelAreRefusedWithoutTheRights()
        ' The user is created with the frmcompras entry "YNN" and logs in after the data is
        ' prepared; the invoice is created by that user, but its update and cancel are expected to
        ' be refused.
        Dim user = Steps.NewUser("clave1", "frmcompras:YNN")
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        Dim article = PurchaseArticle(900)
        Ui.Login(user, "clave1")
        Dim id = Given.PurchaseInvoice(supplier, (article, 1, 900))
        Dim f = Given.OpenPurchases()
        f.nvgList.PerformClick()
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), supplier, id.ToString()))
        f.btnbus.PerformClick()
        Assert.Equal(id.ToString(), f.txtid.Text)
        f.txtcom.Text = "sin permiso"
        f.btnG.PerformClick()
        Assert.Equal("No posee permiso suficiente", frmprincial.lblmsg.Text)
        f.nvgdel.PerformClick()
        Assert.Equal("No posee permiso suficiente", frmprincial.lblmsg.Text)
        Assert.Equal({user, "", "A", "N"},
                     Db.Table("SELECT USR_ID, ISNULL(COMENTARIO, ''), ESTADO, CANCELADO FROM COMPRAS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
    End Sub

    ''' <summary>An article the purchase screens take (TIPO C) with that cost.</summary>
    Friend Shared Function PurchaseArticle(cost As Integer) As String
        ' TIPO "C" is the article type that the purchase screens take.
        Return Given.Article(cost:=cost, tipo:="C")
    End Function
End Class
