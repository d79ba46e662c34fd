''' <summary>A1-A3: articles (frmArticulos), categories, warehouses and locations, goods entries (frmEnt_Articulos).</summary>
Public Class StockTests
    <Fact>
    Public Sub ArticleIsCreatedWithItsFirstStockRowAndImage()
        Ui.Login()
        ' Category, location, supplier and warehouse exist before the screen opens, so each combo
        ' has the value chosen below.
        Dim cat = Given.Category(), ubi = Given.Location(), supplier = Given.Supplier(), wh = Given.Warehouse()
        Dim code = Ui.Unique("")
        Dim f = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        ' The picture is chosen before the code is typed, yet the stored IMG path is named after
        ' this code. The name therefore comes from txtcod as it stands at save time.
        ChoosePicture(f)
        f.txtcod.Text = code
        ' btncb derives txtcb from txtcod. COD_BARRA, checked below, is the code right-padded with
        ' "0" to 12 characters.
        f.btncb.PerformClick()
        f.txtdes.Text = "Yerba " & code
        f.cmbtip.SelectedValue = "A"
        f.cmbCAT.SelectedValue = cat
        f.cmbUB.SelectedValue = ubi
        f.cmbPro.SelectedValue = supplier
        f.cmbal.SelectedValue = wh
        f.cmbIVA.Text = "5"
        f.txtPC.Text = "1250000"
        f.txtPV.Text = "1500000"
        ' The stock rows sit on the second tab. In this new article's grid, columns 0, 1 and 2
        ' take the warehouse id, the stock and the minimum stock.
        f.tabArticulo.SelectedIndex = 1
        Given.TypeIntoCell(f.gridet, 0, 0, wh.ToString())
        Given.TypeIntoCell(f.gridet, 0, 1, "12")
        Given.TypeIntoCell(f.gridet, 0, 2, "3")
        f.btnG.PerformClick()

        Assert.Equal("Datos Grabados Correctamente....", frmprincial.lblmsg.Text)
        Dim a = Db.Table("SELECT COD_BARRA, TIPO, ID_CAT, PRECIO_COSTO, PRECIO_VENTA, IND_IVA, PROVEEDOR, ALMACEN_DEFAULT, ESTADO, IMG FROM ARTICULO WHERE CODIGO = @p0", code).Rows(0)
        ' For example, a code of "123" would give "123000000000".
        Assert.Equal(code.PadRight(12, "0"c), a("COD_BARRA"))
        ' The IVA typed as the text "5" is stored as the number 5. The prices come back as
        ' Decimal, and a new article's ESTADO is "S".
        Assert.Equal({"A", cat, 1250000D, 1500000D, 5, supplier, wh, "S"}, {a("TIPO"), a("ID_CAT"), a("PRECIO_COSTO"), a("PRECIO_VENTA"), a("IND_IVA"), a("PROVEEDOR"), a("ALMACEN_DEFAULT"), a("ESTADO")})
        Assert.Equal("C:\imagenes\" & code & ".png", a("IMG"))
        Dim d = Db.Table("SELECT ALMACEN_ID, STOCK, STOC_MINI FROM ARTICULO_DETALLE WHERE CODIGO = @p0", code)
        ' The grid's single line becomes exactly one ARTICULO_DETALLE row, holding warehouse,
        ' stock 12 and minimum 3.
        Assert.Equal({wh, 12D, 3D}, d.Rows.Cast(Of DataRow).Single().ItemArray)
        ' The copy lands where frmImagenArt looks for it (My.Settings.imgPath).
        Assert.Single(My.Computer.FileSystem.GetFiles(PuntoDeVenta.My.Settings.imgPath, FileIO.SearchOption.SearchAllSubDirectories, code & ".*"))
        ' A successful create clears the code box, so the next save starts a new article.
        Assert.Equal("", f.txtcod.Text)
    End Sub

    <Fact>
    Public Sub ArticleIsFoundInTheBrowserAndItsPriceAndMinimumStockUpdated()
        Ui.Login()
        Dim code = Given.Article(stock:=5, price:=10000, minimum:=1)
        Dim f = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        ' The pick is set up before btnbus opens the browser, and the article is chosen by its
        ' description "Articulo " & code.
        f.nvgList.PerformClick()
        Given.PickArticle("Articulo " & code)
        f.btnbus.PerformClick()

        Assert.Equal(code, f.txtcod.Text)
        ' A found article locks its code box, so btnG now updates instead of creating.
        Assert.False(f.txtcod.Enabled)
        ' The sale price is shown with "." as the thousands separator, so 10000 reads "10.000".
        Assert.Equal("10.000", f.txtPV.Text)
        Assert.Equal(5D, f.gridet.Rows.Cast(Of DataGridViewRow).Single().Cells("STOCK").Value)
        f.cmbUB.SelectedIndex = 0 ' under Mono the combo does not show the text-typed ID_UBIC, so the location is picked again
        f.txtPV.Text = "12500"
        ' Stock stays 5 while the minimum goes from 1 to 4, as the ARTICULO_DETALLE check below
        ' shows.
        Given.TypeIntoCell(f.gridet, 0, 3, "4")
        ' A new picture chosen during an update writes the same code-named path to IMG.
        ChoosePicture(f)
        f.btnG.PerformClick()

        Assert.Equal("Datos Actualizado Correctamente....", frmprincial.lblmsg.Text)
        Assert.Equal(12500D, Db.Scalar("SELECT PRECIO_VENTA FROM ARTICULO WHERE CODIGO = @p0", code))
        Assert.Equal({5D, 4D}, Db.Table("SELECT STOCK, STOC_MINI FROM ARTICULO_DETALLE WHERE CODIGO = @p0", code).Rows(0).ItemArray)
        Assert.Equal("C:\imagenes\" & code & ".png", Db.Scalar("SELECT IMG FROM ARTICULO WHERE CODIGO = @p0", code))

        ' Browsed again and updated with no new picture, the article keeps the one it has.
        f = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        f.nvgList.PerformClick()
        Given.PickArticle("Articulo " & code)
        f.btnbus.PerformClick()
        f.cmbUB.SelectedIndex = 0
        f.txtPV.Text = "13000"
        f.btnG.PerformClick()
        ' The price changes to 13000 while IMG keeps the path from the earlier update.
        Assert.Equal({13000D, "C:\imagenes\" & code & ".png"}, Db.Table("SELECT PRECIO_VENTA, IMG FROM ARTICULO WHERE CODIGO = @p0", code).Rows(0).ItemArray)

        ' nvgNew returns the form to create mode: btnG reads "Crear", the code box is empty and
        ' enabled, and the navigator has no BindingSource.
        f.nvgNew.PerformClick()
        Assert.Equal("Crear", f.btnG.Text)
        Assert.Equal("", f.txtcod.Text)
        Assert.True(f.txtcod.Enabled)
        Assert.Null(f.navigatorArt.BindingSource)
    End Sub

    <Fact>
    Public Sub ArticleCodeTakesDigitsItsBarcodeComesFromItAndItCannotRepeat()
        Ui.Login()
        Dim existing = Given.Article()
        Dim f = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        ' txtcod refuses a letter but takes a digit, and txtcb refuses "-".
        Assert.True(KeyRefused(f.txtcod, "A"c))
        Assert.False(KeyRefused(f.txtcod, "7"c))
        Assert.True(KeyRefused(f.txtcb, "-"c))

        ' Each pair is a code and the barcode btncb derives from it. Thirteen digits are kept as
        ' they are, "123" is padded with nine zeros to 12, and fourteen digits are cut to their
        ' first 12.
        For Each c In {("7840001234567", "7840001234567"), ("123", "123000000000"), ("12345678901234", "123456789012")}
            f.txtcod.Text = c.Item1
            f.btncb.PerformClick()
            Assert.Equal(c.Item2, f.txtcb.Text)
        Next

        ' Saving under an existing code reaches the server and fails, so the stored article keeps
        ' its description "Articulo " & existing.
        f.txtcod.Text = existing
        f.txtdes.Text = "Otro"
        f.btncb.PerformClick()
        f.cmbIVA.Text = "10"
        f.txtPC.Text = "1"
        f.txtPV.Text = "2"
        f.btnG.PerformClick()
        Assert.StartsWith("Error Obtenido", Ui.LastMessage())
        Assert.Equal("Articulo " & existing, Db.Scalar("SELECT DESCRIP FROM ARTICULO WHERE CODIGO = @p0", existing))
    End Sub

    <Fact>
    Public Sub ArticleIsRefusedUntilEveryRequiredFieldIsFilled()
        Ui.Login()
        Given.Article()
        Dim f = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        Dim code = Ui.Unique("")
        ' The three combos are emptied so that every required field starts blank.
        f.cmbCAT.SelectedIndex = -1
        f.cmbUB.SelectedIndex = -1
        f.cmbPro.SelectedIndex = -1
        ' The fields come in the order the form checks them. Each press of btnG names the first
        ' field still missing and writes nothing, and only then is that field filled.
        Dim steps As New List(Of (Field As String, Fill As Action)) From {
            ("Codigo", Sub() f.txtcod.Text = code),
            ("Descripcion", Sub() f.txtdes.Text = "Articulo " & code),
            ("Cod Barra", Sub() f.btncb.PerformClick()),
            ("Categoria", Sub() f.cmbCAT.SelectedIndex = 0),
            ("Ubicacion", Sub() f.cmbUB.SelectedIndex = 0),
            ("Precio Costo", Sub() f.txtPC.Text = "100"),
            ("Precio Venta", Sub() f.txtPV.Text = "150"),
            ("IVA", Sub() f.cmbIVA.Text = "10"),
            ("Proveedor", Sub() f.cmbPro.SelectedIndex = 0)}
        For Each s In steps
            f.btnG.PerformClick()
            Assert.Equal("Campo obligatorio '" & s.Field & "'", frmprincial.lblmsg.Text)
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM ARTICULO WHERE CODIGO = @p0", code)))
            s.Fill()
        Next
        ' With all nine fields filled, the same press creates exactly one row.
        f.btnG.PerformClick()
        Assert.Equal("Datos Grabados Correctamente....", frmprincial.lblmsg.Text)
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM ARTICULO WHERE CODIGO = @p0", code)))
    End Sub

    <Fact>
    Public Sub CategoriesAreAddedRenamedAndDeletedFromAdministration()
        Ui.Login()
        Dim f = CType(Given.OpenAdmin(Function(a) a.btncat), frmCat)
        ' Add with an empty box is refused before anything is written.
        f.btnAdd.PerformClick()
        Assert.Equal("Ingrese dato para grabar", frmprincial.lblmsg.Text)

        Dim name = Ui.Unique("CAT ")
        f.txtCat.Text = name
        f.btnAdd.PerformClick()
        Assert.Equal("Grabacion Correcta", frmprincial.lblmsg.Text)
        ' The id is read back by its unique description and is used to find the grid row.
        Dim id = CInt(Db.Scalar("SELECT ID FROM CATEGORIA WHERE DESCRIP = @p0", name))
        ' Update with no row marked asks for a selection.
        f.btnUP.PerformClick()
        Assert.Equal("Seleccione uno o mas registros..", frmprincial.lblmsg.Text)

        ' Cell 0 holds the id, cell 1 the description and cell 2 the mark that selects the row for
        ' update and delete.
        Dim row = GridRow(f.gricat, id)
        row.Cells(1).Value = name & " bis"
        row.Cells(2).Value = True
        f.btnUP.PerformClick()
        Assert.Equal("Los registros seleccionados fueron actualizados..", frmprincial.lblmsg.Text)
        Assert.Equal(name & " bis", Db.Scalar("SELECT DESCRIP FROM CATEGORIA WHERE ID = @p0", id))

        ' The row is still marked after the update, so delete removes it from both the table and
        ' the grid.
        f.btndel.PerformClick()
        Assert.Equal("Los registros seleccionados fueron eliminados..", frmprincial.lblmsg.Text)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM CATEGORIA WHERE ID = @p0", id)))
        Assert.Null(GridRow(f.gricat, id))
    End Sub

    <Fact>
    Public Sub WarehousesAndLocationsAreAddedRenamedAndDeletedFromAdministration()
        Ui.Login()
        Dim f = CType(Given.OpenAdmin(Function(a) a.btnalm), frmAlm_Ubi)
        ' Adding a location with an empty box is refused just as a category is.
        f.btnAddUbi.PerformClick()
        Assert.Equal("Ingrese dato para grabar", frmprincial.lblmsg.Text)

        Dim alm = Ui.Unique("ALM "), ubi = Ui.Unique("UBI ")
        f.txtalm.Text = alm
        f.btnAddAlm.PerformClick()
        f.txtubi.Text = ubi
        f.btnAddUbi.PerformClick()
        Dim almId = CInt(Db.Scalar("SELECT ID FROM ALMACEN WHERE DESCRIP = @p0", alm))
        Dim ubiId = CInt(Db.Scalar("SELECT ID FROM UBICACION WHERE DESCRIP = @p0", ubi))

        Dim row = GridRow(f.griubi, ubiId)
        row.Cells(1).Value = ubi & " bis"
        row.Cells(2).Value = True
        f.btnUpUbi.PerformClick()
        Assert.Equal("Los registros seleccionados fueron actualizados..", frmprincial.lblmsg.Text)
        Assert.Equal(ubi & " bis", Db.Scalar("SELECT DESCRIP FROM UBICACION WHERE ID = @p0", ubiId))

        ' The location row marked above does not count for warehouses, because each grid has its
        ' own marks.
        f.btnDelAlm.PerformClick()
        Assert.Equal("Seleccione uno o mas registros..", frmprincial.lblmsg.Text)
        GridRow(f.grialm, almId).Cells(2).Value = True
        f.btnDelAlm.PerformClick()
        Assert.Equal("Los registros seleccionados fueron eliminados..", frmprincial.lblmsg.Text)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM ALMACEN WHERE ID = @p0", almId)))
        ' Deleting the warehouse leaves the location in its own table.
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM UBICACION WHERE ID = @p0", ubiId)))
    End Sub

    <Fact>
    Public Sub ArticleScreenAddsCategoryLocationAndSupplierInItsDialogsAndListsThem()
        Ui.Login()
        Dim f = CType(Given.OpenStock(frmprincial.Button19), frmArticulos)
        Dim cat = Ui.Unique("CAT "), ubi = Ui.Unique("UBI "), sup = Ui.Unique("P")
        ' Each dialog handler adds one entry and closes with closep. The article screen's combos
        ' then list the new entries.
        Ui.OnDialog("frmCat", Sub(d)
                                  Dim c = CType(d, frmCat)
                                  c.txtCat.Text = cat
                                  c.btnAdd.PerformClick()
                                  c.closep.PerformClick()
                              End Sub)
        f.btnCAT.PerformClick()
        Ui.OnDialog("frmAlm_Ubi", Sub(d)
                                      Dim c = CType(d, frmAlm_Ubi)
                                      c.txtubi.Text = ubi
                                      c.btnAddUbi.PerformClick()
                                      c.closep.PerformClick()
                                  End Sub)
        f.btnUb.PerformClick()
        ' The supplier is added as a partner of type "P" through the dialog that btnP opens.
        Given.NewPartnerInDialog(sup, "Proveedor " & sup, "P")
        f.btnP.PerformClick()

        ' The failure text carries the shown messages, which tells why the category is missing.
        Assert.True(f.cmbCAT.FindStringExact(cat) >= 0, "category " & String.Join(" | ", Ui.Messages))
        Assert.True(f.cmbUB.FindStringExact(ubi) >= 0, "location")
        Assert.True(f.cmbPro.FindStringExact("Proveedor " & sup) >= 0, "supplier")
        ' Suppliers are stored in CLIENTES with TIPO "P".
        Assert.Equal("P", Db.Scalar("SELECT TIPO FROM CLIENTES WHERE ID = @p0", sup))
    End Sub

    <Fact>
    Public Sub GoodsEntryWithLinesByPickerAndCodeForAPurchaseInvoiceRaisesStockAndMinimum()
        Ui.Login()
        Dim supplier = Given.Supplier()
        ' The stamp and the purchase invoice give this supplier a reference for btnbusca to find.
        ' The invoice's own article is of TIPO "C".
        Given.SupplierStamp(supplier)
        Dim invoice = Given.PurchaseInvoice(supplier, (Given.Article(tipo:="C"), 1, 100))
        Dim wh = Given.Warehouse()
        ' Article a starts with stock 2 and b and c with 0, all in warehouse wh. The lines cost 4
        ' × 2500 + 3 × 1000 + 1 × 500 = 13,500.
        Dim a = Given.Article(stock:=2, cost:=1000, warehouseId:=wh), b = Given.Article(stock:=0, cost:=2500, warehouseId:=wh)
        Dim c = Given.Article(stock:=0, cost:=500, warehouseId:=wh)
        Dim f = CType(Given.OpenStock(frmprincial.Button18), frmEnt_Articulos)
        ' The warehouse is chosen before any line; GoodsEntryRaisesStockOnlyInItsOwnWarehouse
        ' shows that stock rises only there.
        f.cmbA.SelectedValue = wh
        Given.PickArticle("Articulo " & b)
        Ui.PressKey(f.gridDet.EditingControl, Keys.F1)
        Given.TypeIntoCell(f.gridDet, 0, 2, "4")
        Given.TypeIntoCell(f.gridDet, 1, 0, a)
        Given.TypeIntoCell(f.gridDet, 1, 2, "3")
        Given.TypeIntoCell(f.gridDet, 1, 3, "2")
        Given.PickArticle("Articulo " & c) ' a third line from F1, in a new edit
        Given.PressF1InCodeCell(f.gridDet, 2)
        ' Picking the supplier in listacliente lets btnbusca fill txtRF with that supplier's
        ' invoice.
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), supplier))
        f.btnbusca.PerformClick()
        Assert.Equal(invoice.ToString(), f.txtRF.Text)
        ' 10,000 + 3,000 + 500, shown with "." as the thousands separator.
        Assert.Equal("13.500", f.txttotal.Text)
        f.btnG.PerformClick()

        ' The new entry's id is the highest REF_ID among the lines holding article a.
        Dim id = CInt(Db.Scalar("SELECT MAX(REF_ID) FROM ENTRADA_DET WHERE COD_ARTICULO = @p0", a))
        Assert.Equal("Insertado correctamente registro Nº " & id, frmprincial.lblmsg.Text)
        Assert.Equal({invoice, "admin", wh, "A", 13500D}, Db.Table("SELECT REF_FACTURA, USR_ID, ALMACEN, ESTADO, TOTAL FROM ENTRADA_CAB WHERE ID = @p0", id).Rows(0).ItemArray)
        Dim lines = Db.Table("SELECT COD_ARTICULO, CANTIDAD, COSTO, TOTAL FROM ENTRADA_DET WHERE REF_ID = @p0 ORDER BY SECUENCIA", id).Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray).ToList()
        ' In SECUENCIA order the lines follow the order of entry: b, a, then c. Line c was given
        ' no quantity and is stored with 1.
        Assert.Equal({New Object() {b, 4D, 2500D, 10000D}, New Object() {a, 3D, 1000D, 3000D}, New Object() {c, 1D, 500D, 500D}}, lines)
        ' Stock of a is 2 + 3 = 5, and its minimum is the 2 typed in column 3.
        Assert.Equal({5D, 2D}, Db.Table("SELECT STOCK, STOC_MINI FROM ARTICULO_DETALLE WHERE CODIGO = @p0", a).Rows(0).ItemArray)
        ' Both b and c started from 0 stock.
        Assert.Equal(4D, Db.Scalar("SELECT STOCK FROM ARTICULO_DETALLE WHERE CODIGO = @p0", b))
        Assert.Equal(1D, Db.Scalar("SELECT STOCK FROM ARTICULO_DETALLE WHERE CODIGO = @p0", c))
    End Sub

    <Fact>
    Public Sub GoodsEntryIsBrowsedCommentedCancelledOnceAndNewModeClears()
        Ui.Login()
        Dim wh = Given.Warehouse()
        Dim a = Given.Article(stock:=1, warehouseId:=wh)
        ' The entry adds 2 to the starting stock of 1.
        Dim id = Given.GoodsEntry(a, 2, wh)
        Dim f = CType(Given.OpenStock(frmprincial.Button18), frmEnt_Articulos)
        f.nvgList.PerformClick()
        ' The entry just made is the last one in browse order.
        f.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(id.ToString(), f.txtnro.Text)
        Assert.Equal(a, f.gridDet.Rows.Cast(Of DataGridViewRow).Single().Cells("Codigo").Value)

        f.txtcom.Text = "revisado"
        f.btnG.PerformClick()
        Assert.Equal("Actualización correcta", frmprincial.lblmsg.Text)
        Assert.Equal("revisado", Db.Scalar("SELECT COMENTARIO FROM ENTRADA_CAB WHERE ID = @p0", id))

        f.nvgdel.PerformClick()
        Assert.Equal("El documento fue cancelado...", frmprincial.lblmsg.Text)
        Assert.Equal("D", Db.Scalar("SELECT ESTADO FROM ENTRADA_CAB WHERE ID = @p0", id))
        f.btnG.PerformClick()
        Assert.Equal("No puede actualizar un documento con estado cancelado", frmprincial.lblmsg.Text)
        f.nvgdel.PerformClick()
        Assert.Equal("El documento ya fue cancelado...", frmprincial.lblmsg.Text)
        ' Stock stays 3, the 1 it started with plus the 2 entered, after the cancellation and the
        ' second, refused one.
        Assert.Equal(3D, Db.Scalar("SELECT STOCK FROM ARTICULO_DETALLE WHERE CODIGO = @p0", a))

        f.nvgNew.PerformClick()
        Assert.Equal("Crear", f.btnG.Text)
        Assert.Equal("", f.txtnro.Text)
        ' New mode leaves one empty detail row and state "A".
        Assert.Equal(1, f.gridDet.RowCount)
        Assert.Equal("A", f.cmbest.SelectedValue)
    End Sub

    <Fact>
    Public Sub GoodsEntryRefusesAnEmptyDocumentAndCodesNotForSale()
        Ui.Login()
        Dim forPurchase = Given.Article(tipo:="C")
        Dim f = CType(Given.OpenStock(frmprincial.Button18), frmEnt_Articulos)
        ' Saving with no detail lines is refused.
        f.btnG.PerformClick()
        Assert.Equal("No puede generar un documento sin detalles..", frmprincial.lblmsg.Text)
        ' An unknown code and an article of TIPO "C" are both refused: the message is shown, the
        ' cell is emptied, and no row is added.
        For Each code In {"999999999", forPurchase}
            ' The label is cleared each time, so the message must come from this lookup.
            frmprincial.lblmsg.Text = ""
            Given.TypeIntoCell(f.gridDet, 0, 0, code)
            Assert.Equal("No se encontraron registros coincidentes", frmprincial.lblmsg.Text)
            Assert.Equal("", f.gridDet.Rows(0).Cells(0).Value)
            Assert.Equal(1, f.gridDet.RowCount)
        Next
    End Sub

    <Fact>
    Public Sub GoodsEntryRaisesStockOnlyInItsOwnWarehouse()
        Ui.Login()
        Dim home = Given.Warehouse(), other = Given.Warehouse()
        Dim a = Given.Article(stock:=5, warehouseId:=home)
        ' An entry into the other warehouse adds no stock row there and leaves home at 5.
        Given.GoodsEntry(a, 3, other)
        Assert.Equal({home, 5D}, Db.Table("SELECT ALMACEN_ID, STOCK FROM ARTICULO_DETALLE WHERE CODIGO = @p0", a).Rows.Cast(Of DataRow).Single().ItemArray)
        Given.GoodsEntry(a, 3, home)
        ' 5 + 3 in the article's own warehouse.
        Assert.Equal(8D, Db.Scalar("SELECT STOCK FROM ARTICULO_DETALLE WHERE CODIGO = @p0", a))
    End Sub

    ''' <summary>Chooses a small PNG, foto.png, as the article's picture through btnIMG's file dialog.</summary>
    Private Shared Sub ChoosePicture(f As frmArticulos)
        ' The file is written fresh in the temp folder each time, as a 4 × 4 PNG.
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "foto.png")
        Using b As New Bitmap(4, 4) : b.Save(png, Imaging.ImageFormat.Png) : End Using
        ' The answer for the file dialog is set before the click that opens it.
        Ui.AnswerFileDialog(png)
        Ui.Raise(f.btnIMG, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>The grid row whose first cell holds that id, or Nothing.</summary>
    Private Shared Function GridRow(grid As DataGridView, id As Integer) As DataGridViewRow
        ' Cell 0 is compared as text with the id. A row whose cell is empty does not match, and
        ' FirstOrDefault gives Nothing when no row matches.
        Return grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = id.ToString())
    End Function

    ''' <summary>Types one character into the box; True when its KeyPress handler refuses it.</summary>
    Private Shared Function KeyRefused(box As TextBox, ch As Char) As Boolean
        Dim e As New KeyPressEventArgs(ch)
        Ui.Raise(box, "OnKeyPress", e)
        ' The handler marks a refused key by setting Handled to True.
        Return e.Handled
    End Function
End Class
