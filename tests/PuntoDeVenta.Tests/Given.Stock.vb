''' <summary>Categories, warehouses, locations, articles and goods entries, entered through the program's screens.</summary>
Partial Public Class Given
    Private Shared articleCategory, articleLocation, articleWarehouse As Integer
    Private Shared articleSupplier As String

    ''' <summary>A new category saved through frmAdmin → frmCat; returns CATEGORIA.ID.</summary>
    Public Shared Function Category() As Integer
        Dim name = Ui.Unique("CAT ")
        Dim f = CType(OpenAdmin(Function(a) a.btncat), frmCat)
        f.txtCat.Text = name
        f.btnAdd.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM CATEGORIA WHERE DESCRIP = @p0", name), "category"))
    End Function

    ''' <summary>A new warehouse saved through frmAdmin → frmAlm_Ubi; returns ALMACEN.ID.</summary>
    Public Shared Function Warehouse() As Integer
        Dim name = Ui.Unique("ALM ")
        Dim f = CType(OpenAdmin(Function(a) a.btnalm), frmAlm_Ubi)
        f.txtalm.Text = name
        f.btnAddAlm.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM ALMACEN WHERE DESCRIP = @p0", name), "warehouse"))
    End Function

    ''' <summary>A new location saved through frmAdmin → frmAlm_Ubi; returns UBICACION.ID.</summary>
    Public Shared Function Location() As Integer
        Dim name = Ui.Unique("UBI ")
        Dim f = CType(OpenAdmin(Function(a) a.btnalm), frmAlm_Ubi)
        f.txtubi.Text = name
        f.btnAddUbi.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM UBICACION WHERE DESCRIP = @p0", name), "location"))
    End Function

    ''' <summary>
    ''' A new article (IVA 10, barcode from btncb, TIPO "A" for sale or "C" for purchase) saved through
    ''' frmArticulos with its first stock row in its default warehouse (one made once per run unless given);
    ''' category, location and supplier are made once per run. Returns its code (ARTICULO.CODIGO).
    ''' </summary>
    Public Shared Function Article(Optional stock As Integer = 0, Optional price As Integer = 10000,
                                   Optional cost As Integer = 6000, Optional warehouseId As Integer = 0,
                                   Optional minimum As Integer = 0, Optional tipo As String = "A") As String
        If articleCategory = 0 Then
            articleCategory = Category() : articleLocation = Location()
            articleSupplier = Supplier() : articleWarehouse = Warehouse()
        End If
        If warehouseId = 0 Then warehouseId = articleWarehouse
        Dim code = Ui.Unique("")
        Dim f = CType(OpenStock(frmprincial.Button19), frmArticulos)
        f.txtcod.Text = code
        f.txtdes.Text = "Articulo " & code
        f.btncb.PerformClick()
        f.cmbtip.SelectedValue = tipo
        f.cmbCAT.SelectedValue = articleCategory
        f.cmbUB.SelectedValue = articleLocation
        f.cmbPro.SelectedValue = articleSupplier
        f.cmbal.SelectedValue = warehouseId
        f.cmbIVA.Text = "10"
        f.txtPC.Text = cost.ToString()
        f.txtPV.Text = price.ToString()
        f.tabArticulo.SelectedIndex = 1 ' the inventory tab builds the stock row for cmbal's warehouse
        TypeIntoCell(f.gridet, 0, 0, warehouseId.ToString()) ' under Mono that cell opens for editing empty
        TypeIntoCell(f.gridet, 0, 1, stock.ToString())
        TypeIntoCell(f.gridet, 0, 2, minimum.ToString())
        f.btnG.PerformClick()
        Check(Db.Scalar("SELECT CODIGO FROM ARTICULO_DETALLE WHERE CODIGO = @p0", code), "article")
        Return code
    End Function

    ''' <summary>A goods entry of one article line (by code) saved through frmEnt_Articulos into that warehouse; returns ENTRADA_CAB.ID.</summary>
    Public Shared Function GoodsEntry(code As String, quantity As Integer, warehouseId As Integer) As Integer
        Dim f = CType(OpenStock(frmprincial.Button18), frmEnt_Articulos)
        f.cmbA.SelectedValue = warehouseId
        TypeIntoCell(f.gridDet, 0, 0, code)
        TypeIntoCell(f.gridDet, 0, 2, quantity.ToString())
        f.btnG.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(REF_ID) FROM ENTRADA_DET WHERE COD_ARTICULO = @p0", code), "goods entry"))
    End Function

    ''' <summary>Opens the Inventario submenu as a user does (a hidden button does not click), then one of its screens (Button19 articles, Button18 goods entry).</summary>
    Public Shared Function OpenStock(menuButton As Button) As Form
        If frmprincial Is Nothing Then Ui.Login()
        If Not frmprincial.panelInv.Enabled Then frmprincial.btnInv.PerformClick()
        Return Ui.Open(menuButton)
    End Function

    ''' <summary>Answers the next listaArticulo by searching that description and choosing the first match.</summary>
    Public Shared Sub PickArticle(description As String)
        Ui.OnDialog("listaArticulo", Sub(d)
                                         Dim l = CType(d, listaArticulo)
                                         l.txtbus.Text = description
                                         Ui.ReleaseKey(l.txtbus, Keys.Enter)
                                         l.btnG.PerformClick()
                                     End Sub)
    End Sub

    ''' <summary>Starts an edit of that row's code cell and presses F1 in it, as a user opens the article picker.</summary>
    Public Shared Sub PressF1InCodeCell(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        grid.BeginEdit(True)
        Ui.PressKey(grid.EditingControl, Keys.F1)
    End Sub

    ''' <summary>Types a value into a grid cell as a user does: make it current, edit, type, end the edit (CellEndEdit runs).</summary>
    Public Shared Sub TypeIntoCell(grid As DataGridView, row As Integer, col As Integer, value As String)
        grid.CurrentCell = grid.Rows(row).Cells(col)
        grid.BeginEdit(True)
        grid.EditingControl.Text = value
        grid.EndEdit()
        Ui.Pump(50)
    End Sub
End Class
