' A Windows Forms screen that maintains articles (ARTICULO) and their per-warehouse detail rows
' (ARTICULO_DETALLE). It works in two modes: a list mode that browses bound records and updates
' them, and a create mode that blanks the form for a new record. The caption of btnG ("Actualizar"
' or "Crear") is the shared state that btnG_Click reads to choose between actualizar and insertar,
' after control_values and the PERMISO flag allow the save. Load applies the theme and fills the
' lookup combos. A picture chosen with btnIMG is copied to C:\imagenes, named by the article code,
' only after the database write has run.
Imports System.Data.SqlClient

Public Class frmArticulos

    ''' <summary>
    ''' Reused for each lookup query. Each combo still keeps its own table, because a new DataTable
    ''' is created before every fill.
    ''' </summary>
    Private _SQLDATAADAPTER As SqlDataAdapter
    Private _DATATABLE As DataTable
    Private _sqlcommand As SqlCommand
    ''' <summary>
    ''' Holds the last four characters of the chosen picture's file name (for example "foto.jpg"
    ''' gives ".jpg"). VB string comparison treats Nothing as "", so an unset value counts as no new
    ''' picture. Both save methods reset it.
    ''' </summary>
    Private extencion As String
    ''' <summary>
    ''' Switches to list/update mode by binding the navigator, grid and price boxes to the typed
    ''' dataset.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        ' Removes the manual columns left over from create mode, so the grid shows the bound
        ' detail source's columns instead.
        gridet.Columns.Clear()
        navigatorArt.BindingSource = ARTICULOBindingSource

        ARTICULO_DETALLETableAdapter.Fill(Me.DataSetMaetroArticulo.ARTICULO_DETALLE)
        ARTICULOTableAdapter.Fill(Me.DataSetMaetroArticulo.ARTICULO)
        ' Shows the detail rows related to the current article. actualizar reads minimum stock
        ' from cell index 3 of these rows.
        gridet.DataSource = FKARTICULOCODIG24927208BindingSource
        ' The bindings are added here and cleared only in nvgNew_Click. Disabling nvgList below
        ' stops a second click from adding duplicate bindings before that happens.
        txtPC.DataBindings.Add(New Binding("text", ARTICULOBindingSource, "PRECIO_COSTO"))
        txtPV.DataBindings.Add(New Binding("text", ARTICULOBindingSource, "PRECIO_VENTA"))

        ' This caption is the mode flag that btnG_Click tests.
        btnG.Text = "Actualizar"
        nvgList.Enabled = False
        nvgNew.Enabled = True
        txtfiltro.Visible = True
        txtfiltro.Text = ""
        lblbus.Visible = True
        btnbus.Visible = True
        picfiltro.Visible = True
        btnCAT.Visible = False
        btnUb.Visible = False
        btnP.Visible = False
        btncb.Visible = False
        ' CODIGO is the key in the update's WHERE clause, so it must not be edited in this mode.
        txtcod.Enabled = False
    End Sub

    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click
        nvgNew.Enabled = False
        btnG.Text = "Crear"
        nvgList.Enabled = True
        ' Detaching the navigator and price bindings keeps typing in create mode from writing into
        ' the current bound record.
        navigatorArt.BindingSource = Nothing
        txtPC.DataBindings.Clear()
        txtPV.DataBindings.Clear()
        ' Unbinding leaves the grid with no rows, which tabArticulo_SelectedIndexChanged requires
        ' before it builds the new detail row.
        gridet.DataSource = Nothing
        btnCAT.Visible = True
        btnUb.Visible = True
        btnP.Visible = True
        btncb.Visible = True
        limpiar()
    End Sub

    Private Sub frmArticulos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tema()
        VALORES_COMBOBOX()

    End Sub

#Region "Metodos"
    ''' <summary>
    ''' Any theme setting other than "PURPLE" or "OSCURO" leaves the buttons with their designer
    ''' colors.
    ''' </summary>
    Private Sub tema()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
            btnCAT.BackColor = PURPLE
            btncb.BackColor = PURPLE
            btnUb.BackColor = PURPLE
            btnP.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
            btnCAT.BackColor = OSCURO
            btncb.BackColor = OSCURO
            btnUb.BackColor = OSCURO
            btnP.BackColor = OSCURO
        End If
    End Sub
    ''' <summary>
    ''' Fills the supplier, category, location and warehouse combos from the database, then adds a
    ''' fixed two-entry type list. DisplayMember and ValueMember are set after DataSource, so
    ''' SelectedValue returns the ID column. Any failure is reported through mensajeError.
    ''' </summary>
    Private Sub VALORES_COMBOBOX()

        Try
            OpenConexion()

            _SQLDATAADAPTER = New SqlDataAdapter("SELECT ID,NOMBRE FROM CLIENTES WHERE TIPO = 'P' order by NOMBRE", _Conexion)
            _DATATABLE = New DataTable
            _SQLDATAADAPTER.Fill(_DATATABLE)
            cmbPro.DataSource = _DATATABLE
            cmbPro.DisplayMember = "NOMBRE"
            cmbPro.ValueMember = "ID"

            ' "ORDER BY 2" sorts by the second selected column.
            _SQLDATAADAPTER = New SqlDataAdapter("SELECT * FROM CATEGORIA ORDER BY 2", _Conexion)
            _DATATABLE = New DataTable
            _SQLDATAADAPTER.Fill(_DATATABLE)
            cmbCAT.DataSource = _DATATABLE
            cmbCAT.DisplayMember = "DESCRIP"
            cmbCAT.ValueMember = "ID"

            _SQLDATAADAPTER = New SqlDataAdapter("SELECT * FROM UBICACION ORDER BY 2", _Conexion)
            _DATATABLE = New DataTable
            _SQLDATAADAPTER.Fill(_DATATABLE)
            cmbUB.DataSource = _DATATABLE
            cmbUB.DisplayMember = "DESCRIP"
            cmbUB.ValueMember = "ID"

            _SQLDATAADAPTER = New SqlDataAdapter("SELECT * FROM ALMACEN", _Conexion)
            _DATATABLE = New DataTable
            _SQLDATAADAPTER.Fill(_DATATABLE)
            cmbal.DataSource = _DATATABLE
            cmbal.DisplayMember = "DESCRIP"
            cmbal.ValueMember = "ID"

            ' Built in memory. The value column ("A" or "C") is what both save methods write to
            ' TIPO.
            _DATATABLE = New DataTable
            _DATATABLE.Columns.Add("value")
            _DATATABLE.Columns.Add("des")
            _DATATABLE.Rows.Add("A", "Articulo")
            _DATATABLE.Rows.Add("C", "Compras")
            cmbtip.DataSource = _DATATABLE
            cmbtip.ValueMember = "value"
            cmbtip.DisplayMember = "des"
            txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Sits after the Try so the connection is closed whether or not a query failed.
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Reloads one combo after its maintenance dialog closes: "P" reloads suppliers, "C" categories
    ''' and "U" locations. Any other code only opens and closes the connection.
    ''' </summary>
    Private Sub valore_por_boton(ByVal tip As String)

        Try
            OpenConexion()
            Select Case tip
                Case "P"
                    _SQLDATAADAPTER = New SqlDataAdapter("SELECT ID,NOMBRE FROM CLIENTES WHERE TIPO = 'P' ORDER BY NOMBRE", _Conexion)
                    _DATATABLE = New DataTable
                    _SQLDATAADAPTER.Fill(_DATATABLE)
                    cmbPro.DataSource = _DATATABLE
                    cmbPro.DisplayMember = "NOMBRE"
                    cmbPro.ValueMember = "ID"

                Case "C"
                    _SQLDATAADAPTER = New SqlDataAdapter("SELECT * FROM CATEGORIA ORDER BY 2", _Conexion)
                    _DATATABLE = New DataTable
                    _SQLDATAADAPTER.Fill(_DATATABLE)
                    cmbCAT.DataSource = _DATATABLE
                    cmbCAT.DisplayMember = "DESCRIP"
                    cmbCAT.ValueMember = "ID"

                Case "U"
                    _SQLDATAADAPTER = New SqlDataAdapter("SELECT * FROM UBICACION ORDER BY 2", _Conexion)
                    _DATATABLE = New DataTable
                    _SQLDATAADAPTER.Fill(_DATATABLE)
                    cmbUB.DataSource = _DATATABLE
                    cmbUB.DisplayMember = "DESCRIP"
                    cmbUB.ValueMember = "ID"

            End Select
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Both branches validate first. Creating then needs PERMISO(0) and updating needs PERMISO(1);
    ''' a value of "N" refuses the save with a message. Any other value lets it proceed.
    ''' </summary>
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        If btnG.Text = "Crear" Then
            Dim mensaje As String
            mensaje = control_values()
            ' control_values returns the string "TRUE" on success, or otherwise the message to
            ' show.
            If mensaje = "TRUE" Then
                If PERMISO(0) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                    Exit Sub
                Else
                    insertar()
                End If
            Else
                frmprincial.muestraMSG("E", mensaje)
            End If
        Else
            Dim mensaje As String
            mensaje = control_values()
            If mensaje = "TRUE" Then
                If PERMISO(1) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                    Exit Sub
                Else
                    actualizar()
                End If

            Else
                frmprincial.muestraMSG("E", mensaje)
            End If
        End If
    End Sub

    Private Sub actualizar()
        ' Called before the Try, so an error while opening the connection is not handled by this
        ' method's Catch.
        OpenConexion()
        Try
            Dim loc As String = lblLocation.Text

            ' With no newly chosen picture, loc keeps the record's current picture path.
            If extencion <> "" Then
                ' Example: code 1001 with extension ".png" gives C:\imagenes\1001.png, the same
                ' path the file is copied to below.
                loc = "C:\imagenes\" & txtcod.Text & extencion
            End If

            Dim _sql As String = "update ARTICULO set DESCRIP = @DESCRIP, COD_BARRA = @COD_BARRA,ID_CAT = @ID_CAT,ID_UBIC = @ID_UBIC,
                    PRECIO_COSTO = @PRECIO_COSTO,PRECIO_VENTA = @PRECIO_VENTA,IND_IVA = @IND_IVA,PROVEEDOR = @PROVEEDOR,
					TIPO = @TIPO,ALMACEN_DEFAULT = @ALMACEN_DEFAULT,ESTADO = @ESTADO,IMG = @IMG where CODIGO = @CODIGO"
            _sqlcommand = New SqlCommand(_sql, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@DESCRIP", txtdes.Text)
            _sqlcommand.Parameters.AddWithValue("@COD_BARRA", txtcb.Text)
            _sqlcommand.Parameters.AddWithValue("@ID_CAT", cmbCAT.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@ID_UBIC", cmbUB.SelectedValue.ToString())
            ' Removes the group separators that the KeyUp/TextChanged formatting inserted, for
            ' example "1.500" becomes "1500" where the dot is the group separator.
            _sqlcommand.Parameters.AddWithValue("@PRECIO_COSTO", txtPC.Text.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@PRECIO_VENTA", txtPV.Text.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@IND_IVA", cmbIVA.Text)
            _sqlcommand.Parameters.AddWithValue("@PROVEEDOR", cmbPro.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@TIPO", cmbtip.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@ALMACEN_DEFAULT", cmbal.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@ESTADO", cmbES.Text)
            _sqlcommand.Parameters.AddWithValue("@IMG", loc)
            _sqlcommand.Parameters.AddWithValue("@CODIGO", txtcod.Text)
            _sqlcommand.ExecuteNonQuery()

            ' Cell 3 is the bound detail table's minimum-stock column. A comma is turned into a
            ' dot before the value is sent.
            For i As Integer = 0 To gridet.RowCount - 1
                Dim _sql5 As String = "Update ARTICULO_DETALLE set STOC_MINI = @STOC_MINI where CODIGO = @CODIGO"
                _sqlcommand = New SqlCommand(_sql5, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@STOC_MINI", gridet.Rows(i).Cells(3).Value.ToString().Replace(",", "."))
                _sqlcommand.Parameters.AddWithValue("@CODIGO", txtcod.Text)
                _sqlcommand.ExecuteNonQuery()
            Next
            'end detalle
            frmprincial.muestraMSG("S", "Datos Actualizado Correctamente....")
            ' The file is copied only after both updates have run, and it overwrites any existing
            ' picture for this code.
            If extencion <> "" Then
                My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, "C:\imagenes\" & txtcod.Text & extencion, True)
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        extencion = ""
        _Conexion.Close()
    End Sub
    Private Sub insertar()
        ' The article row and its detail row are inserted in one transaction, so a failed detail
        ' insert also undoes the article insert.
        OpenConexion()
        Dim tran As SqlTransaction = Nothing
        Try
            tran = _Conexion.BeginTransaction()
            Dim loc As String = ""

            ' ImageLocation is non-empty only after btnIMG_Click or lblLocation_TextChanged sets
            ' it; limpiar blanks it.
            If picIMG.ImageLocation <> "" Then
                loc = "C:\imagenes\" & txtcod.Text & extencion
            End If

            ' The values are positional, so their order must match the table's column order. The
            ' fixed 'S' fills the twelfth column.
            Dim _sql As String = "INSERT INTO ARTICULO VALUES (@CODIGO,@COD_BARRA,@DESCRIP,@TIPO,
                                        @ID_CAT,@ID_UBIC,@PRECIO_COSTO,@PRECIO_VENTA,@IND_IVA,@PROVEEDOR,@ALMACEN_DEFAULT,'S',@IMG)"
            _sqlcommand = New SqlCommand(_sql, _Conexion, tran)
            _sqlcommand.Parameters.AddWithValue("@CODIGO", txtcod.Text)
            _sqlcommand.Parameters.AddWithValue("@COD_BARRA", txtcb.Text)
            _sqlcommand.Parameters.AddWithValue("@DESCRIP", txtdes.Text)
            ' Convert.ToString gives "" for a Nothing value instead of throwing, unlike the
            ' .ToString() calls below.
            _sqlcommand.Parameters.AddWithValue("@TIPO", Convert.ToString(cmbtip.SelectedValue))
            _sqlcommand.Parameters.AddWithValue("@ID_CAT", cmbCAT.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@ID_UBIC", cmbUB.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@PRECIO_COSTO", txtPC.Text.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@PRECIO_VENTA", txtPV.Text.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@IND_IVA", cmbIVA.Text)
            _sqlcommand.Parameters.AddWithValue("@PROVEEDOR", cmbPro.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@ALMACEN_DEFAULT", cmbal.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@IMG", loc)
            _sqlcommand.ExecuteNonQuery()
            ' In create mode the grid holds the single row built in tabArticulo_SelectedIndexChanged,
            ' and only row 0 is inserted. Its cells are warehouse, stock and minimum stock.
            If gridet.Rows.Count > 0 Then
                _sql = "INSERT INTO ARTICULO_DETALLE VALUES (@CODIGO,@ALMACEN,@STOCK,@STOC_MINI)"
                _sqlcommand = New SqlCommand(_sql, _Conexion, tran)
                _sqlcommand.Parameters.AddWithValue("@CODIGO", txtcod.Text)
                _sqlcommand.Parameters.AddWithValue("@ALMACEN", gridet.Rows(0).Cells(0).Value.ToString())
                _sqlcommand.Parameters.AddWithValue("@STOCK", gridet.Rows(0).Cells(1).Value.ToString().Replace(",", "."))
                _sqlcommand.Parameters.AddWithValue("@STOC_MINI", gridet.Rows(0).Cells(2).Value.ToString().Replace(",", "."))
                _sqlcommand.ExecuteNonQuery()
            End If
            ' Committed before the file copy and the form reset, so a failure in either of those
            ' happens after the rows are saved.
            tran.Commit()

            frmprincial.muestraMSG("S", "Datos Grabados Correctamente....")
            If picIMG.ImageLocation <> "" Then
                My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, "C:\imagenes\" & txtcod.Text & extencion, True)
            End If
            limpiar()
        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so an error raised after the
            ' commit skips the rollback. Any earlier error undoes both inserts.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        extencion = ""
        _Conexion.Close()
    End Sub
    ''VALIDAR CAMPOS      
    Private Function control_values()
        ' Checks the fields in a fixed order and returns the message for the first empty one.
        ' Combos are tested by their Text, not by SelectedValue.
        If txtcod.Text = "" Then
            Return "Campo obligatorio 'Codigo'"
        ElseIf txtdes.Text = "" Then
            Return "Campo obligatorio 'Descripcion'"
        ElseIf txtcb.Text = "" Then
            Return "Campo obligatorio 'Cod Barra'"
        ElseIf cmbCAT.Text = "" Then
            Return "Campo obligatorio 'Categoria'"
        ElseIf cmbUB.Text = "" Then
            Return "Campo obligatorio 'Ubicacion'"
        ElseIf txtPC.Text = "" Then
            Return "Campo obligatorio 'Precio Costo'"
        ElseIf txtPV.Text = "" Then
            Return "Campo obligatorio 'Precio Venta'"
        ElseIf cmbIVA.Text = "" Then
            Return "Campo obligatorio 'IVA'"
        ElseIf cmbPro.Text = "" Then
            Return "Campo obligatorio 'Proveedor'"
        Else
            Return "TRUE"
        End If
    End Function
    ''' <summary>
    ''' Resets the inputs for a new entry and hides the search controls. It is called when entering
    ''' create mode and after a successful insert.
    ''' </summary>
    Private Sub limpiar()
        picIMG.ImageLocation = ""
        picIMG.Image = My.Resources.imagen_no_disponible
        txtcod.Text = ""
        txtcb.Text = ""
        txtPV.Text = ""
        txtdes.Text = ""
        txtPC.Text = ""
        cmbIVA.Text = ""
        txtcod.Enabled = True
        txtfiltro.Visible = False
        lblbus.Visible = False
        btnbus.Visible = False
        picfiltro.Visible = False
        ' Clearing the columns also removes the rows, which lets the tab handler build a fresh
        ' detail row.
        gridet.Columns.Clear()
        txtcod.Focus()
    End Sub

    ''' <summary>
    ''' Shared by both price boxes; each keystroke goes to NUMEROS.
    ''' </summary>
    Private Sub txtPC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPC.KeyPress, txtPV.KeyPress
        NUMEROS(e)


    End Sub

    ''' <summary>
    ''' FormatNumber with 0 decimals rounds the value and adds group separators, for example 1500
    ''' becomes "1,500" or "1.500" depending on culture. The caret is moved to the end because
    ''' replacing Text resets it.
    ''' </summary>
    Private Sub txtPC_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPC.KeyUp
        'FORMATO DE COMAS

        If Not IsNumeric(txtPC.Text) Then Exit Sub
        txtPC.Text = FormatNumber(txtPC.Text, 0)
        txtPC.Select(txtPC.Text.Length, 0)
    End Sub

    Private Sub txtPV_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPV.KeyUp
        'FORMATO DE COMAS

        If Not IsNumeric(txtPV.Text) Then Exit Sub
        txtPV.Text = FormatNumber(txtPV.Text, 0)
        txtPV.Select(txtPV.Text.Length, 0)
    End Sub

    Private Sub txtPC_TextChanged(sender As Object, e As EventArgs) Handles txtPC.TextChanged
        'FORMATO DE COMAS
        If Not IsNumeric(txtPC.Text) Then Exit Sub
        ' The string is converted to Double using the current culture's rules.
        Dim numero As Double = txtPC.Text
        txtPC.Text = FormatNumber(numero, 0)
        txtPC.Select(txtPC.Text.Length, 0)
    End Sub

    Private Sub txtPV_TextChanged(sender As Object, e As EventArgs) Handles txtPV.TextChanged
        'FORMATO DE COMAS
        If Not IsNumeric(txtPV.Text) Then Exit Sub
        Dim numero As Double = txtPV.Text
        txtPV.Text = FormatNumber(numero, 0)
        txtPV.Select(txtPV.Text.Length, 0)
    End Sub

    ''' <summary>
    ''' Opens the article list modally. _CLOS being False means an article was picked, and its code
    ''' becomes the filter.
    ''' </summary>
    Private Sub btnbus_Click(sender As Object, e As EventArgs) Handles btnbus.Click
        Dim list As New listaArticulo("AR")
        Me.AddOwnedForm(list)
        list.ShowDialog()
        If Not list._CLOS Then
            txtfiltro.Text = list._ARticulo
            busqueda_articulo()
        End If

    End Sub

#Region "Metodo Filtros"
    Private Sub busqueda_articulo()
        ' Find returns -1 when no row has that CODIGO, and the current position is then left
        ' unchanged. This is only reachable in list mode, because limpiar hides btnbus.
        Dim Pos As Integer = navigatorArt.BindingSource.Find("CODIGO", txtfiltro.Text)
        If Not Pos < 0 Then
            navigatorArt.BindingSource.Position = Pos
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Opens each lookup dialog modally, then reloads only its combo so new entries appear at once.
    ''' </summary>
    Private Sub btnCAT_Click(sender As Object, e As EventArgs) Handles btnCAT.Click
        Dim Form As New frmCat
        Form.activa_close()
        Form.ShowDialog()
        valore_por_boton("C")
    End Sub

    Private Sub btnUb_Click(sender As Object, e As EventArgs) Handles btnUb.Click
        Dim Form As New frmAlm_Ubi
        Form.activa_close()
        Form.ShowDialog()
        valore_por_boton("U")
    End Sub

    Private Sub btnP_Click(sender As Object, e As EventArgs) Handles btnP.Click
        Dim Form As New frmSocioNegocio
        Form.activa_close()
        Form.ShowDialog()
        valore_por_boton("P")
    End Sub

    Private Sub btncb_Click(sender As Object, e As EventArgs) Handles btncb.Click
        ' A 13-character code is copied as is. Any other code is padded with zeros or cut to 12
        ' characters: "123" gives "123000000000", and a 14-digit code keeps its first 12.
        If txtcod.Text.Length = 13 Then
            txtcb.Text = txtcod.Text
        Else
            txtcb.Text = txtcod.Text.PadRight(12, "0"c).Substring(0, 12)
        End If


    End Sub


    Private Sub tabArticulo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabArticulo.SelectedIndexChanged

        ' Builds the manual detail grid only on the second tab, only in create mode and only when
        ' the grid is empty, so returning to the tab does not add a second row.
        If tabArticulo.SelectedIndex = 1 And btnG.Text = "Crear" And gridet.Rows.Count = 0 Then
            Dim dgtxt1 As New DataGridViewTextBoxColumn()
            dgtxt1.HeaderText = "Almacen"
            dgtxt1.Name = "Almacen"
            gridet.Columns.Add(dgtxt1)

            Dim dgtxt2 As New DataGridViewTextBoxColumn()
            dgtxt2.HeaderText = "Stock"
            dgtxt2.Name = "Stock"
            gridet.Columns.Add(dgtxt2)

            Dim dgtxt3 As New DataGridViewTextBoxColumn()
            dgtxt3.HeaderText = "Stock minimo"
            dgtxt3.Name = "Stock minimo"
            gridet.Columns.Add(dgtxt3)

            ' One row with the selected default warehouse ID and zero stock and minimum stock.
            ' insertar reads these as cells 0, 1 and 2.
            gridet.Rows.Add(cmbal.SelectedValue, 0, 0)
        End If

    End Sub

    Private Sub txtcod_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtcod.KeyPress
        NUMEROS(e)
    End Sub

    Private Sub txtcb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtcb.KeyPress
        NUMEROS(e)
    End Sub

    Private Sub btnIMG_MouseHover(sender As Object, e As EventArgs) Handles btnIMG.MouseHover
        btnIMG.IconColor = Color.DodgerBlue
    End Sub

    Private Sub btnIMG_MouseLeave(sender As Object, e As EventArgs) Handles btnIMG.MouseLeave
        btnIMG.IconColor = Color.DimGray
    End Sub

    ''' <summary>
    ''' Shows the chosen picture at once but does not copy it; the copy happens on save.
    ''' </summary>
    Private Sub btnIMG_Click(sender As Object, e As EventArgs) Handles btnIMG.Click
        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                picIMG.ImageLocation = OpenFileDialog1.FileName
                extencion = OpenFileDialog1.SafeFileName
                ' Keeps the last four characters. A file name shorter than four characters throws
                ' here, and the error is reported by mensajeError.
                extencion = extencion.Substring(extencion.Length - 4, 4)
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub


    ''' <summary>
    ''' Shows the picture at the path held in lblLocation, or the placeholder image when the path is
    ''' empty.
    ''' </summary>
    Private Sub lblLocation_TextChanged(sender As Object, e As EventArgs) Handles lblLocation.TextChanged
        If lblLocation.Text = "" Then
            picIMG.Image = My.Resources.imagen_no_disponible
        Else
            picIMG.ImageLocation = lblLocation.Text
        End If

    End Sub

End Class
