' Imports article records from a spreadsheet into the database and builds a template spreadsheet
' for that import. The import runs in two steps. btnImp loads columns A to L of the first
' worksheet into grillaData and enables btnRe. btnRe then inserts each grid row in its own
' transaction and saves any failed rows to an error workbook on the desktop. btnGe writes the
' template headers plus the existing category, location and supplier names. Every query shares the
' _SQLCOMMAND and _sqlreader fields and the _Conexion connection, which OpenConexion opens and
' each process closes at its end.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel


Public Class frmMigracion
    ''' <summary>
    ''' These Excel fields live only for one run of IMPORTAR_EXCEL, which closes the workbook, quits
    ''' Excel and clears them before returning.
    ''' </summary>
    Private excelApp As Excel.Application
    Private excelLibro As Excel.Workbook
    Private excelhoja As Excel.Worksheet
    ''' <summary>
    ''' One command and one reader are reused by every query in the class. The lookup functions
    ''' close the reader before returning so the next command can run on the same connection.
    ''' </summary>
    Private _SQLCOMMAND As SqlCommand
    Private _sqlreader As SqlDataReader

    Private Sub frmMigracion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
    End Sub
    ''' <summary>
    ''' Only btnRe's colour follows the setting. Any value other than the two checked keeps the
    ''' designer colour.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnRe.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            btnRe.BackColor = OSCURO
        End If
    End Sub

    Private Sub btnImp_Click(sender As Object, e As EventArgs) Handles btnImp.Click
        ' One of the two options must be checked before importing, although IMPORTAR_EXCEL itself
        ' never reads which one.
        If Not rdAr.Checked And Not rdCli.Checked Then
            frmprincial.muestraMSG("E", "Seleccione una opcion antes de continuar")
            Exit Sub
        End If

        IMPORTAR_EXCEL()


    End Sub
    ''' <summary>
    ''' Reads the chosen workbook into a DataTable and binds it to the grid. Nothing is written to
    ''' the database here.
    ''' </summary>
    Private Sub IMPORTAR_EXCEL()
        Try
            Dim OpenFD As OpenFileDialog = OpenFileDialog1
            If OpenFD.ShowDialog() = DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor
                Dim dt As New DataTable
                ' The column order matches sheet columns A to L, the Cells(0) to Cells(11) indexes
                ' read by btnRe_Click, and the template headers written by genera_excel.
                dt.Columns.Add("Codigo")
                dt.Columns.Add("Descripcion")
                dt.Columns.Add("Cod Barra")
                dt.Columns.Add("Categoria")
                dt.Columns.Add("Ubicacion")
                dt.Columns.Add("Precio Costo")
                dt.Columns.Add("Precio Venta")
                dt.Columns.Add("IVA")
                dt.Columns.Add("Proveedor")
                dt.Columns.Add("Deposito")
                dt.Columns.Add("Stock")
                dt.Columns.Add("Stock Minimo")

                excelApp = New Excel.Application
                excelLibro = excelApp.Workbooks.Open(OpenFD.FileName)

                excelhoja = CType(excelLibro.Worksheets(1), Excel.Worksheet)

                ' Row 1 holds the headers, so reading starts at row 2. If the used range reports
                ' 101 rows, rows 2 to 101 are read.
                Dim filas As Integer = excelhoja.UsedRange.Rows.Count

                For A As Integer = 2 To filas

                    ' An empty cell gives Nothing, which VB treats as equal to "", so rows with no
                    ' code in column A are skipped. Numeric cells arrive as their text form.
                    Dim col1 As String = CType(excelhoja.Range("A" & A.ToString).Value, String)
                    If col1 = "" Then Continue For
                    Dim col2 As String = CType(excelhoja.Range("B" & A.ToString).Value, String)
                    Dim col3 As String = CType(excelhoja.Range("C" & A.ToString).Value, String)
                    Dim col4 As String = CType(excelhoja.Range("D" & A.ToString).Value, String)
                    Dim col5 As String = CType(excelhoja.Range("E" & A.ToString).Value, String)
                    Dim col6 As String = CType(excelhoja.Range("F" & A.ToString).Value, String)
                    Dim col7 As String = CType(excelhoja.Range("G" & A.ToString).Value, String)
                    Dim col8 As String = CType(excelhoja.Range("H" & A.ToString).Value, String)
                    Dim col9 As String = CType(excelhoja.Range("I" & A.ToString).Value, String)
                    Dim col10 As String = CType(excelhoja.Range("J" & A.ToString).Value, String)
                    Dim col11 As String = CType(excelhoja.Range("K" & A.ToString).Value, String)
                    Dim col12 As String = CType(excelhoja.Range("L" & A.ToString).Value, String)

                    dt.Rows.Add(col1, col2, col3, col4, col5, col6, col7, col8, col9, col10, col11, col12)
                Next
                grillaData.DataSource = dt
                Cursor.Current = Cursors.Default
                ' The insert step only becomes available after a file has loaded without an
                ' exception.
                btnRe.Enabled = True
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Runs after success, failure or a cancelled dialog, so the Excel process opened above
        ' does not stay alive.
        If excelLibro IsNot Nothing Then excelLibro.Close()
        If excelApp IsNot Nothing Then excelApp.Quit()
        excelApp = Nothing
        excelLibro = Nothing
        excelhoja = Nothing

    End Sub

    ''' <summary>
    ''' Inserts every grid row into ARTICULO, plus ARTICULO_DETALLE when stock is positive. Rows
    ''' that fail are copied with the exception message into a new workbook, which is saved only if
    ''' at least one row failed.
    ''' </summary>
    Private Sub btnRe_Click(sender As Object, e As EventArgs) Handles btnRe.Click
        Dim archivo As String
        Dim TiempoCZ As String
        TiempoCZ = TimeOfDay.Hour.ToString & TimeOfDay.Minute.ToString & TimeOfDay.Second.ToString
        ' The time parts are not zero-padded, so 9:05:07 gives the suffix "957".
        archivo = My.Computer.FileSystem.SpecialDirectories.Desktop & "\RegistroConError_" & Date.Now.ToString("dd-MM-yyyy") & "_" & TiempoCZ & ".xlsx" 'nombre y extension del archivo 

        Dim fila As Integer = 2
        Dim exApp As New Excel.Application
        Dim exLibro As Excel.Workbook = exApp.Workbooks.Add
        Dim exHoja As Excel.Worksheet = exLibro.ActiveSheet
        ' The error workbook repeats the template headers so it can be corrected and imported
        ' again. Column 13 stays empty and column 14 holds the message.
        exApp.Cells(1, 1) = "Codigo"
        exApp.Cells(1, 2) = "Descripcion"
        exApp.Cells(1, 3) = "Cod Barra"
        exApp.Cells(1, 4) = "Categoria"
        exApp.Cells(1, 5) = "Ubicacion"
        exApp.Cells(1, 6) = "Precio Costo"
        exApp.Cells(1, 7) = "Precio Venta"
        exApp.Cells(1, 8) = "IVA"
        exApp.Cells(1, 9) = "Proveedor"
        exApp.Cells(1, 10) = "Deposito"
        exApp.Cells(1, 11) = "Stock"
        exApp.Cells(1, 12) = "Stock Minimo"
        exApp.Cells(1, 14) = "Error obtenido"

        btnRe.Enabled = False
        progressbar.Visible = True
        Label4.Visible = True

        OpenConexion()
        ' The last grid row is left out both here and in the loop below. With 50 data rows
        ' RowCount is 51, cant is 50, and the progress reaches 100 at A = 49.
        Dim cant As Integer = grillaData.RowCount - 1

        Dim COL1 As String = ""
        Dim COL2 As String = ""
        Dim COL3 As String = ""
        Dim COL4 As String = ""
        Dim COL5 As String = ""
        Dim COL6 As String = ""
        Dim COL7 As String = ""
        Dim COL8 As String = ""
        Dim COL9 As String = ""
        Dim COL10 As String = ""
        Dim COL11 As String = ""
        Dim COL12 As String = ""
        Dim _sql As String


        For A As Integer = 0 To grillaData.RowCount - 2
            Dim tran As SqlTransaction = Nothing
            ' Resetting the values ensures a row that fails early is logged with its own values,
            ' not with the previous row's.
            COL1 = "" : COL2 = "" : COL3 = "" : COL4 = "" : COL5 = "" : COL6 = "" : COL7 = "" : COL8 = "" : COL9 = "" : COL10 = "" : COL11 = "" : COL12 = ""

            Try
                COL1 = CType(grillaData.Rows(A).Cells(0).Value, String)
                COL2 = CType(grillaData.Rows(A).Cells(1).Value, String)
                COL3 = grillaData.Rows(A).Cells(2).Value.ToString
                ' A missing barcode is derived from the code. A 13-character code is used as is.
                ' Otherwise the code is padded with zeros and cut to 12 characters, so "ABC123"
                ' gives "ABC123000000" and "12345678901234" gives "123456789012".
                If COL3 = "" Then
                    If COL1.Length = 13 Then
                        COL3 = COL1
                    Else
                        COL3 = COL1.PadRight(12, "0"c).Substring(0, 12)
                    End If

                End If
                ' Each lookup returns the ID as text, or "NULL" when the name is not found or the
                ' query throws. The lookups run before BeginTransaction because their commands
                ' carry no transaction.
                COL4 = GetCategoria(Convert.ToString(grillaData.Rows(A).Cells(3).Value))
                COL5 = GetUBICACION(Convert.ToString(grillaData.Rows(A).Cells(4).Value))
                COL6 = Convert.ToString(grillaData.Rows(A).Cells(5).Value)
                COL7 = Convert.ToString(grillaData.Rows(A).Cells(6).Value)
                COL8 = Convert.ToString(grillaData.Rows(A).Cells(7).Value)
                COL9 = GetProveedor(Convert.ToString(grillaData.Rows(A).Cells(8).Value))
                COL10 = Convert.ToString(grillaData.Rows(A).Cells(9).Value)
                COL11 = Convert.ToString(grillaData.Rows(A).Cells(10).Value)
                COL12 = Convert.ToString(grillaData.Rows(A).Cells(11).Value)


                _sql = "INSERT INTO ARTICULO VALUES (@codigo,@codbarra,@descripcion,'A',
                                        @categoria,@ubicacion,@costo,@venta,@iva,@proveedor,@deposito,'S','')"
                ' Each row gets its own transaction, so a failing row never undoes rows already
                ' committed.
                tran = _Conexion.BeginTransaction()
                _SQLCOMMAND = New SqlCommand(_sql, _Conexion, tran)
                _SQLCOMMAND.Parameters.AddWithValue("@codigo", COL1)
                _SQLCOMMAND.Parameters.AddWithValue("@codbarra", COL3)
                _SQLCOMMAND.Parameters.AddWithValue("@descripcion", COL2)
                ' Category, location and supplier turn the "NULL" marker into DBNull.
                _SQLCOMMAND.Parameters.AddWithValue("@categoria", If(COL4 = "NULL", CObj(DBNull.Value), COL4))
                _SQLCOMMAND.Parameters.AddWithValue("@ubicacion", If(COL5 = "NULL", CObj(DBNull.Value), COL5))
                ' Dots are removed from prices, so "1.250" becomes "1250". Stock values below
                ' instead turn a comma into a dot, so "2,5" becomes "2.5".
                _SQLCOMMAND.Parameters.AddWithValue("@costo", COL6.Replace(".", ""))
                _SQLCOMMAND.Parameters.AddWithValue("@venta", COL7.Replace(".", ""))
                _SQLCOMMAND.Parameters.AddWithValue("@iva", COL8)
                _SQLCOMMAND.Parameters.AddWithValue("@proveedor", If(COL9 = "NULL", CObj(DBNull.Value), COL9))
                _SQLCOMMAND.Parameters.AddWithValue("@deposito", COL10)
                _SQLCOMMAND.ExecuteNonQuery()

                ' This runs after the ARTICULO insert, in the same transaction, so a failure here
                ' undoes the article insert and the row is written to the error sheet.
                If Double.Parse(grillaData.Rows(A).Cells(10).Value.ToString) > 0 Then
                    ' Reached only when column K parses as a number above zero. An empty or
                    ' non-numeric stock makes Double.Parse throw, and the row goes to the error
                    ' sheet.
                    _sql = "INSERT INTO ARTICULO_DETALLE VALUES (@codigo,@deposito,@stock,@stockminimo)"
                    _SQLCOMMAND = New SqlCommand(_sql, _Conexion, tran)
                    _SQLCOMMAND.Parameters.AddWithValue("@codigo", COL1)
                    _SQLCOMMAND.Parameters.AddWithValue("@deposito", COL10)
                    _SQLCOMMAND.Parameters.AddWithValue("@stock", COL11.Replace(",", "."))
                    _SQLCOMMAND.Parameters.AddWithValue("@stockminimo", COL12.Replace(",", "."))
                    _SQLCOMMAND.ExecuteNonQuery()
                End If
                tran.Commit()
                ' For example, the 10th of 40 rows gives CInt(1000 / 40) = 25.
                progressbar.Value = CInt(((A + 1) * 100) / cant)
            Catch ex As Exception
                ' tran is Nothing when the failure happens before BeginTransaction. Its Connection
                ' is Nothing once it has been committed, so Rollback is called only on a
                ' transaction still open.
                If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
                exApp.Cells(fila, 1) = COL1
                exApp.Cells(fila, 2) = COL2
                exApp.Cells(fila, 3) = COL3
                ' Category, location and supplier are logged with the names from the grid, not the
                ' resolved IDs, so the file stays in the importable format.
                exApp.Cells(fila, 4) = grillaData.Rows(A).Cells(3).Value
                exApp.Cells(fila, 5) = grillaData.Rows(A).Cells(4).Value
                exApp.Cells(fila, 6) = COL6
                exApp.Cells(fila, 7) = COL7
                exApp.Cells(fila, 8) = COL8
                exApp.Cells(fila, 9) = grillaData.Rows(A).Cells(8).Value
                exApp.Cells(fila, 10) = COL10
                exApp.Cells(fila, 11) = COL11
                exApp.Cells(fila, 12) = COL12
                exApp.Cells(fila, 14) = ex.Message
                fila = fila + 1
            End Try

        Next
        ' fila still equals 2 only if no row failed, and then the workbook is closed without being
        ' saved.
        If fila > 2 Then
            'Autoajustamos el tamaño de las columnas para que se vea todo el contenido
            exHoja.Columns.AutoFit()

            exLibro.SaveAs(archivo)
            exLibro.Close()
            MessageBox.Show("Los registros con errores fueron almacenado en: " & archivo, "Sistema BRARETEC", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else
            exLibro.Close(False)
        End If
        exApp.Quit()
        MessageBox.Show("Proceso Finalizado..", "Sistema BRARETEC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        progressbar.Visible = False
        Label4.Visible = False
        ' Clearing the grid prevents the same rows from being inserted twice. btnRe stays disabled
        ' until the next import.
        grillaData.DataSource = Nothing
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Looks up a category ID by its description. A Nothing name is searched as "". Any exception
    ''' is swallowed, and the "NULL" marker is returned in its place.
    ''' </summary>
    Private Function GetCategoria(ByVal cat As String)
        'VERIFICAR QUE LA CATEGOIA EXISTA
        Try
            Dim _Sql = "SELECT ID FROM CATEGORIA WHERE DESCRIP = @descrip"
            _SQLCOMMAND = New SqlCommand(_Sql, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@descrip", If(cat, ""))
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                Dim res = _sqlreader(0).ToString()
                _sqlreader.Close()
                Return res
            End If

        Catch ex As Exception

        End Try
        ' Closes the reader on the no-match and exception paths, leaving the connection free for
        ' the next command.
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        Return "NULL"

    End Function
    ''' <summary>
    ''' Same pattern as GetCategoria, applied to the UBICACION table.
    ''' </summary>
    Private Function GetUBICACION(ByVal ubi As String)
        Try
            Dim _Sql = "SELECT ID FROM UBICACION WHERE DESCRIP = @descrip"
            _SQLCOMMAND = New SqlCommand(_Sql, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@descrip", If(ubi, ""))
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                Dim res = _sqlreader(0).ToString()
                _sqlreader.Close()
                Return res

            End If

        Catch ex As Exception

        End Try
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        Return "NULL"

    End Function

    ''' <summary>
    ''' Matches any CLIENTES row by NOMBRE without filtering on TIPO, while genera_excel lists only
    ''' rows with TIPO 'P'.
    ''' </summary>
    Private Function GetProveedor(ByVal pro As String)
        Try
            Dim _Sql = "SELECT ID FROM CLIENTES where NOMBRE = @nombre"
            _SQLCOMMAND = New SqlCommand(_Sql, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@nombre", If(pro, ""))
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                Dim res = _sqlreader(0).ToString()
                _sqlreader.Close()
                Return res
            End If

        Catch ex As Exception

        End Try
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        Return "NULL"

    End Function

    Private Sub btnGe_Click(sender As Object, e As EventArgs) Handles btnGe.Click

        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            Dim rtpath As String
            rtpath = FolderBrowserDialog1.SelectedPath
            Call genera_excel(rtpath)
        End If

    End Sub
    ''' <summary>
    ''' Builds a workbook with the 12 import headers in row 1. Columns 16 to 18 list the existing
    ''' category descriptions, location descriptions and supplier names as reference values for
    ''' filling in the sheet.
    ''' </summary>
    Private Sub genera_excel(ByVal path As String)
        Dim exApp As Excel.Application = Nothing
        Dim exLibro As Excel.Workbook = Nothing
        Try

            OpenConexion()

            Dim TiempoCZ As String
            TiempoCZ = TimeOfDay.Hour.ToString & TimeOfDay.Minute.ToString & TimeOfDay.Second.ToString
            path = path & "\Articulos_" & Date.Now.ToString("dd-MM-yyyy") & "_" & TiempoCZ & ".xlsx" 'nombre y extension del archivo 

            ' Each list is written in its own column starting at row 2, so fila is reset before
            ' each query.
            Dim _Sql = "select DESCRIP from CATEGORIA"
            Dim _Sql2 = "select DESCRIP from UBICACION"
            Dim _Sql3 = "select nombre from CLIENTES where TIPO = 'P'"

            Dim fila As Integer = 2

            exApp = New Excel.Application
            exLibro = exApp.Workbooks.Add
            Dim exHoja As Excel.Worksheet = exLibro.ActiveSheet

            exApp.Cells(1, 1) = "Codigo"
            exApp.Cells(1, 2) = "Descripcion"
            exApp.Cells(1, 3) = "Cod Barra"
            exApp.Cells(1, 4) = "Categoria"
            exApp.Cells(1, 5) = "Ubicacion"
            exApp.Cells(1, 6) = "Precio Costo"
            exApp.Cells(1, 7) = "Precio Venta"
            exApp.Cells(1, 8) = "IVA"
            exApp.Cells(1, 9) = "Proveedor"
            exApp.Cells(1, 10) = "Deposito"
            exApp.Cells(1, 11) = "Stock"
            exApp.Cells(1, 12) = "Stock Minimo"
            exApp.Cells(1, 16) = "Lista categoria"
            exApp.Cells(1, 17) = "Lista ubicacion"
            exApp.Cells(1, 18) = "Lista proveedor"

            ' Each reader is closed before the next command is created on the same connection.
            _SQLCOMMAND = New SqlCommand(_Sql, _Conexion)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            fila = 2
            While _sqlreader.Read
                exApp.Cells(fila, 16) = _sqlreader(0).ToString

                fila = fila + 1
            End While
            _sqlreader.Close()
            _SQLCOMMAND = New SqlCommand(_Sql2, _Conexion)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            fila = 2
            While _sqlreader.Read
                exApp.Cells(fila, 17) = _sqlreader(0).ToString

                fila = fila + 1
            End While
            _sqlreader.Close()
            _SQLCOMMAND = New SqlCommand(_Sql3, _Conexion)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            fila = 2
            While _sqlreader.Read
                exApp.Cells(fila, 18) = _sqlreader(0).ToString

                fila = fila + 1
            End While
            _sqlreader.Close()

            'Autoajustamos el tamaño de las columnas para que se vea todo el contenido
            exHoja.Columns.AutoFit()

            exLibro.SaveAs(path)
            exLibro.Close()
            MessageBox.Show("Archivo Generado en:" & path, "Sistema BRARETEC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            mensajeError(ex)
            ' On failure the unsaved workbook is closed without saving. Excel is quit and the
            ' connection is closed on both paths.
            If exLibro IsNot Nothing Then exLibro.Close(False)
        End Try
        If exApp IsNot Nothing Then exApp.Quit()
        _Conexion.Close()
    End Sub
End Class
