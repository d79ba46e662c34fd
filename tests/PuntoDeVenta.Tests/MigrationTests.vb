Imports MiniExcelLibs

''' <summary>M4: the article migration of frmMigracion (frmAdmin → "Migración de Datos").</summary>
Public Class MigrationTests
    ''' <summary>
    ''' Twelve column titles in template order; Row pairs its arguments with them by position, and
    ''' the template test reads them back as columns A to L.
    ''' </summary>
    Private Shared ReadOnly Header As String() = {"Codigo", "Descripcion", "Cod Barra", "Categoria", "Ubicacion", "Precio Costo",
                                                  "Precio Venta", "IVA", "Proveedor", "Deposito", "Stock", "Stock Minimo"}

    <Fact>
    Public Sub TemplateHoldsTheHeaderAndTheCategoryLocationAndSupplierLists()
        Ui.Login()
        Dim cat = Descrip("CATEGORIA", Given.Category()), ubi = Descrip("UBICACION", Given.Location())
        Dim supplier = Ui.Unique("Prov Mig ")
        Given.Supplier(supplier)
        Dim m = CType(Given.OpenAdmin(Function(a) a.btnMI), frmMigracion)
        ' A fresh, uniquely named folder makes the Articulos_*.xlsx search below match exactly one
        ' file, as Single requires.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Ui.Unique("plantilla"))).FullName
        m.FolderBrowserDialog1.SelectedPath = folder ' the folder dialog opens on it; OK takes it
        ' An empty name matches the folder dialog, and the handler clicks its OK button, which
        ' accepts the SelectedPath preset above.
        Ui.OnDialog("", Sub(d) d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()) ' Mono's dialog forms have no Name
        m.btnGe.PerformClick()

        Dim rows = Sheet(IO.Directory.GetFiles(folder, "Articulos_*.xlsx").Single())
        ' Chr(65 + c) for c = 0..11 gives the letters A to L; Sheet reads without a header row, so
        ' row 0 is the header itself.
        Assert.Equal(Header, Enumerable.Range(0, 12).Select(Function(c) CStr(rows(0)(Chr(65 + c)))))
        ' The three lists start at column P, and their values fill the rows after the header.
        Assert.Equal({"Lista categoria", "Lista ubicacion", "Lista proveedor"}, {CStr(rows(0)("P")), CStr(rows(0)("Q")), CStr(rows(0)("R"))})
        Assert.Contains(cat, rows.Skip(1).Select(Function(r) CStr(r("P"))))
        Assert.Contains(ubi, rows.Skip(1).Select(Function(r) CStr(r("Q"))))
        Assert.Contains(supplier, rows.Skip(1).Select(Function(r) CStr(r("R"))))
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ImportNeedsAnOptionThenRegistersTheGoodRowsAndWritesTheBadOneToAnErrorWorkbook()
        Ui.Login()
        Dim catId = Given.Category(), ubiId = Given.Location(), warehouse = Given.Warehouse()
        Dim supplierName = Ui.Unique("Prov Mig ")
        Dim supplier = Given.Supplier(supplierName)
        Dim cat = Descrip("CATEGORIA", catId), ubi = Descrip("UBICACION", ubiId)
        ' Distinct prefixes keep the four codes apart; code1 is reused below to make a duplicate
        ' row.
        Dim code1 = Ui.Unique("M"), code2 = Ui.Unique("N"), code3 = Ui.Unique("O"), code4 = Ui.Unique("Q")
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), code1 & ".xlsx")
        ' Five rows: two good ones, a repeat of code1, one without category, location or supplier,
        ' and one without stock; costs are written with a dot, as "1.000".
        MiniExcel.SaveAs(file, {Row(code1, "Uno", Nothing, cat, ubi, "1.000", "1.500", 10, supplierName, warehouse, 5, 1),
                                Row(code2, "Dos", "7790000000017", cat, ubi, "2.000", "2.500", 5, supplierName, warehouse, 3, 0),
                                Row(code1, "Repetido", Nothing, cat, ubi, "1", "2", 10, supplierName, warehouse, 1, 0),
                                Row(code3, "Sin datos", Nothing, Nothing, Nothing, "1", "2", 10, Nothing, warehouse, 0, 0),
                                Row(code4, "Sin stock", Nothing, cat, ubi, "1", "2", 10, supplierName, warehouse, Nothing, 0)})
        ' The Desktop folder may be missing on a test machine, and the error workbook is written
        ' there.
        IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop) ' where the error workbook goes

        Dim m = CType(Given.OpenAdmin(Function(a) a.btnMI), frmMigracion)
        ' With no radio option checked, the import is refused before any file is asked for.
        m.btnImp.PerformClick()
        Assert.Equal("Seleccione una opcion antes de continuar", frmprincial.lblmsg.Text)
        m.rdAr.Checked = True
        Ui.AnswerFileDialog(file)
        m.btnImp.PerformClick()
        ' Five rows were loaded; one is subtracted for the grid's last row, which is not data.
        Assert.Equal(5, m.grillaData.RowCount - 1)
        m.btnRe.PerformClick()

        Assert.Equal("Proceso Finalizado..", Ui.LastMessage())
        Dim arts = Db.Table("SELECT CODIGO, COD_BARRA, DESCRIP, ID_CAT, ID_UBIC, PRECIO_COSTO, PRECIO_VENTA, IND_IVA, PROVEEDOR, ALMACEN_DEFAULT " &
                            "FROM ARTICULO WHERE CODIGO IN (@p0, @p1) ORDER BY CODIGO", code1, code2)
        ' Row one left its barcode empty, so the stored barcode is code1 padded with zeros and cut
        ' to 12 characters; "1.000" and "1.500" are stored as 1000 and 1500.
        Assert.Equal({code1, (code1 & "000000000").Substring(0, 12), "Uno", catId.ToString(), ubiId.ToString(), "1000", "1500", "10", supplier, warehouse.ToString()},
                     arts.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)))
        Assert.Equal({code2, "7790000000017", "Dos"}, arts.Rows(1).ItemArray.Take(3).Select(Function(v) Convert.ToString(v)))
        ' Empty optional cells register as NULL; a row whose stock fails leaves no article behind.
        Assert.Equal({"Sin datos", "", "", ""}, Db.Table("SELECT DESCRIP, ID_CAT, ID_UBIC, PROVEEDOR FROM ARTICULO WHERE CODIGO = @p0", code3).Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)))
        ' code4 had no stock, so it leaves no article row even though its other fields were valid.
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM ARTICULO WHERE CODIGO = @p0", code4)))
        Dim stock = Db.Table("SELECT CODIGO, ALMACEN_ID, STOCK, STOC_MINI FROM ARTICULO_DETALLE WHERE CODIGO IN (@p0, @p1) ORDER BY CODIGO", code1, code2)
        ' Each stock row is joined as code, warehouse, stock and minimum, for example code1 gives
        ' 5 and 1.
        Assert.Equal({code1 & " " & warehouse & " 5 1", code2 & " " & warehouse & " 3 0"},
                     stock.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)))

        ' The error workbook's path is taken from the message text after ": ".
        Dim errors = Ui.Messages.Single(Function(t) t.StartsWith("Los registros con errores fueron almacenado en: "))
        Dim rows = Sheet(errors.Substring(errors.IndexOf(": ") + 2))
        Assert.Equal("Error obtenido", CStr(rows(0)("N")))
        ' Three rows: the header, the repeated code1 and the stockless code4; the "Sin datos" row
        ' is absent because it was registered.
        Assert.Equal(3, rows.Count)
        Assert.Equal({code1, "Repetido", cat, ubi, supplierName}, {CStr(rows(1)("A")), CStr(rows(1)("B")), CStr(rows(1)("D")), CStr(rows(1)("E")), CStr(rows(1)("I"))})
        Assert.Equal({code4, "Sin stock"}, {CStr(rows(2)("A")), CStr(rows(2)("B"))})
        ' Column N holds the error text for each bad row.
        Assert.NotEmpty(CStr(rows(1)("N")))
        IO.File.Delete(errors.Substring(errors.IndexOf(": ") + 2))
        IO.File.Delete(file)
    End Sub

    Private Shared Function Descrip(table As String, id As Integer) As String
        ' The table name is concatenated into the SQL; it is only called with fixed table names.
        Return CStr(Db.Scalar("SELECT DESCRIP FROM " & table & " WHERE ID = @p0", id))
    End Function

    ''' <summary>One data row of the import, keyed by the template's header.</summary>
    Private Shared Function Row(ParamArray values() As Object) As Dictionary(Of String, Object)
        ' Values are matched to titles by index, so fewer than twelve arguments throw, and any
        ' extras are ignored.
        Return Header.Select(Function(h, i) (h, values(i))).ToDictionary(Function(x) x.h, Function(x) x.Item2)
    End Function

    ''' <summary>The first sheet's rows, each keyed by column letter.</summary>
    Private Shared Function Sheet(path As String) As List(Of IDictionary(Of String, Object))
        ' Passing False for the header row keys each cell by its column letter.
        Return MiniExcel.Query(path, False).Cast(Of IDictionary(Of String, Object))().ToList()
    End Function
End Class
