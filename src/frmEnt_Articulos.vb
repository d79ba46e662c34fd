' Records goods receipts: a header plus article lines held in gridDet, saved to ENTRADA_CAB and
' ENTRADA_DET, and later browsed, edited or cancelled. Lines come from typing a code in column 0
' or pressing F1 for a search. Each lookup fills the line, locks its code, appends a fresh input
' row and reruns suma, so the grid always ends with one blank row that the delete and save logic
' skip or drop. The caption of btnG decides whether saving inserts a new receipt or updates the
' loaded one, and nvgList and nvgNew switch between a data-bound browse mode and the unbound entry
' mode. The shared _Conexion is opened and closed around each database step.
Imports System.Data.SqlClient

Public Class frmEnt_Articulos


    ''' <summary>
    ''' Command and reader are shared by every database method; each method builds a new command
    ''' before executing.
    ''' </summary>
    Private _sqlcommand As SqlCommand
    Private _sqlreader As SqlDataReader
    Private _SQLADAPTER As SqlDataAdapter
    ''' <summary>
    ''' Reassigned in Load, first for the warehouse list and then for the state list; cmbA keeps the
    ''' first table as its data source.
    ''' </summary>
    Private _DATATABLE As DataTable
    ''' <summary>
    ''' BUSCA_ARTICULO sets this to False while it writes into the grid, so CellEndEdit events
    ''' raised meanwhile skip the lookup and the clearing.
    ''' </summary>
    Dim _habilita As Boolean = True

    ''' <summary>
    ''' Acts on the edited column. An emptied code on a non-final row zeroes that row, and a code in
    ''' column 0 is looked up and expanded into a full line. A value in column 2 recomputes the line
    ''' total. Every branch that changes a value ends with suma, so txttotal follows the grid.
    ''' </summary>
    Private Sub gridDet_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellEndEdit
        Dim code As String

        If _habilita Then
            Try

                code = Me.gridDet.Rows(e.RowIndex).Cells(0).Value

                'si el valor esta vacio se borra toda la fila
                If code = vbNullString And e.ColumnIndex = 0 And e.RowIndex <> Me.gridDet.RowCount - 1 Then

                    ' The last row is excluded so the blank input row is never rewritten; the
                    ' cleared row stays in the grid with zero values, which suma then adds as
                    ' nothing.
                    Me.gridDet.Rows(e.RowIndex).Cells(0).Value = ""
                    Me.gridDet.Rows(e.RowIndex).Cells(1).Value = ""
                    Me.gridDet.Rows(e.RowIndex).Cells(2).Value = "0"
                    Me.gridDet.Rows(e.RowIndex).Cells(3).Value = "0"
                    Me.gridDet.Rows(e.RowIndex).Cells(4).Value = "0"
                    Me.gridDet.Rows(e.RowIndex).Cells(5).Value = "0"
                    suma()
                ElseIf e.ColumnIndex = 0 And code <> "" Then

                    ' Reader columns are 0 description, 1 cost price and 2 minimum stock from the
                    ' detail row of the article's default warehouse; only type 'A' articles match.
                    ' With no such detail row the left join gives NULL, and the minimum-stock cell
                    ' ends up empty.
                    OpenConexion()
                    Dim sql As String = "SELECT a.DESCRIP,a.PRECIO_COSTO,b.STOC_MINI FROM ARTICULO a left join ARTICULO_DETALLE b on a.CODIGO = b.CODIGO and a.ALMACEN_DEFAULT = b.ALMACEN_ID " & _
                    " WHERE a.CODIGO = @codigo and a.TIPO = 'A'"
                    _sqlcommand = New SqlCommand(sql, _Conexion)
                    _sqlcommand.Parameters.AddWithValue("@codigo", code)
                    _sqlreader = _sqlcommand.ExecuteReader


                    If _sqlreader.Read Then
                        Me.gridDet.Rows(e.RowIndex).Cells(1).Value = _sqlreader(0).ToString
                        ' Quantity starts at 1, so the line total in column 5 starts equal to the
                        ' cost in column 4.
                        Me.gridDet.Rows(e.RowIndex).Cells(2).Value = "1"
                        Me.gridDet.Rows(e.RowIndex).Cells(3).Value = _sqlreader(2).ToString
                        Me.gridDet.Rows(e.RowIndex).Cells(4).Value = _sqlreader(1).ToString
                        Me.gridDet.Rows(e.RowIndex).Cells(5).Value = _sqlreader(1).ToString
                        ' Locking the code keeps a filled line from being looked up again; add_row
                        ' then appends the next input row.
                        Me.gridDet.Rows(e.RowIndex).Cells(0).ReadOnly = True

                        add_row()
                        suma()
                    Else

                        ' An unknown code resets the row, and the save loop skips rows whose code
                        ' is empty.
                        frmprincial.muestraMSG("E", "No se encontraron registros coincidentes")
                        Me.gridDet.Rows(e.RowIndex).Cells(0).Value = ""
                        Me.gridDet.Rows(e.RowIndex).Cells(1).Value = ""
                        Me.gridDet.Rows(e.RowIndex).Cells(2).Value = "0"
                        Me.gridDet.Rows(e.RowIndex).Cells(3).Value = "0"
                        Me.gridDet.Rows(e.RowIndex).Cells(4).Value = "0"
                        Me.gridDet.Rows(e.RowIndex).Cells(4).Value = "0"
                    End If

                    _sqlreader.Close()
                    _Conexion.Close()
                ElseIf e.ColumnIndex = 2 And IsNumeric(Me.gridDet.Rows(e.RowIndex).Cells(2).Value) Then

                    ' Line total is cost times quantity through late-bound conversion, e.g. cost
                    ' 250 and quantity 3 give 750.
                    Me.gridDet.Rows(e.RowIndex).Cells(5).Value = Me.gridDet.Rows(e.RowIndex).Cells(4).Value * Me.gridDet.Rows(e.RowIndex).Cells(2).Value
                    suma()
                ElseIf e.ColumnIndex = 2 And IsNumeric(Me.gridDet.Rows(e.RowIndex).Cells(2).Value) = False Then
                    ' A non-numeric quantity is reset to 1, so the line total falls back to the
                    ' unit cost.
                    Me.gridDet.Rows(e.RowIndex).Cells(2).Value = 1
                    Me.gridDet.Rows(e.RowIndex).Cells(5).Value = Me.gridDet.Rows(e.RowIndex).Cells(4).Value * Me.gridDet.Rows(e.RowIndex).Cells(2).Value
                    suma()
                End If

            Catch ex As Exception
                mensajeError(ex)
                ' Closes the shared connection when a lookup fails midway.
                _Conexion.Close()
            End Try
        End If



    End Sub

    ''' <summary>
    ''' Adds column 5 of every row, including the blank input row, whose unset value converts to 0.
    ''' The sum is shown rounded to whole units with the culture's grouping. Example: line totals
    ''' 1500 and 2500.5 give 4000.5, displayed as 4001 with a group separator.
    ''' </summary>
    Private Sub suma()
        Dim _sumatoria As Double
        Try

            For i As Integer = 0 To Me.gridDet.Rows.Count - 1

                _sumatoria = _sumatoria + Convert.ToDouble(Me.gridDet.Rows(i).Cells(5).Value)
            Next
            Me.txttotal.Text = FormatNumber(_sumatoria, 0)
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares entry mode with today's date, the current user, the warehouse IDs from ALMACEN and
    ''' a fixed state list (A is PROCESADO, D is CANCELADO). It then adds one blank grid row already
    ''' in edit mode. The connection is closed after the Try whether or not loading failed.
    ''' </summary>
    Private Sub frmEnt_Articulos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            tema()
            Dim _fat As Date
            _fat = Date.Now
            txtFC.Text = _fat.ToString("dd-MM-yyyy")
            txtusr.Text = Usuario
            OpenConexion()
            _SQLADAPTER = New SqlDataAdapter("SELECT ID FROM ALMACEN", _Conexion)
            _DATATABLE = New DataTable
            _SQLADAPTER.Fill(_DATATABLE)

            Me.cmbA.DataSource = _DATATABLE
            Me.cmbA.ValueMember = "ID"
            Me.cmbA.DisplayMember = "ID"


            _DATATABLE = New DataTable
            _DATATABLE.Columns.Add("value")
            _DATATABLE.Columns.Add("des")
            _DATATABLE.Rows.Add("A", "PROCESADO")
            _DATATABLE.Rows.Add("D", "CANCELADO")
            Me.cmbest.DataSource = _DATATABLE
            Me.cmbest.ValueMember = "value"
            Me.cmbest.DisplayMember = "des"


            With Me.gridDet
                .Rows.Add()
                .CurrentCell = .Rows(.Rows.Count - 1).Cells(0)
                .BeginEdit(True)
            End With

        Catch ex As Exception
            mensajeError(ex)

        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Applies the theme saved in My.Settings; any other value keeps the designer colors.
    ''' </summary>
    Private Sub tema()

        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
            gridDet.HeaderBgColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
            gridDet.HeaderBgColor = OSCURO
        End If

    End Sub

    ''' <summary>
    ''' RowCount &gt; 1 means at least one line besides the trailing input row, and the check
    ''' applies only in create mode. PERMISO(0) gates creating and PERMISO(1) gates updating; a
    ''' value of N denies.
    ''' </summary>
    Private Sub btnG_Click_1(sender As Object, e As EventArgs) Handles btnG.Click

        If Me.gridDet.RowCount > 1 Or btnG.Text <> "Crear" Then


            If btnG.Text = "Crear" Then
                If PERMISO(0) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                Else
                    INSERT()
                End If
            Else
                If PERMISO(1) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                Else
                    UPDATE_DOCUMENTS()
                End If
            End If
        Else

            frmprincial.muestraMSG("E", "No puede generar un documento sin detalles..")
        End If

    End Sub

    ''' <summary>
    ''' Column 6 removes a line, except the trailing input row; header clicks (RowIndex -1) are
    ''' ignored, and the total is recomputed afterwards.
    ''' </summary>
    Private Sub gridDet_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellContentClick
        Try
            If (e.ColumnIndex = 6 And e.RowIndex <> -1) Then
                If e.RowIndex <> Me.gridDet.RowCount - 1 Then Me.gridDet.Rows.RemoveAt(e.RowIndex)
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        suma()
    End Sub
    ''' <summary>
    ''' Locks the last row's code cell. If that cell holds a code, appends a row and moves editing
    ''' to its code cell; changing CurrentCell ends any edit in progress.
    ''' </summary>
    Private Sub add_row()

        Dim _sgte As String

        _sgte = Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(0).Value
        Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(0).ReadOnly = True

        If _sgte <> "" Then
            With Me.gridDet
                .Rows.Add()
                .CurrentCell = .Rows(.Rows.Count - 1).Cells(0)
                .BeginEdit(True)
            End With
        End If
        ' Writes the code back into the completed row, which is second to last after the append.
        Me.gridDet.Rows(Me.gridDet.Rows.Count - 2).Cells(0).Value = _sgte

    End Sub
    ''' <summary>
    ''' Saves a new receipt in one transaction: the header first, its identity read back, then one
    ''' ENTRADA_DET line per row that has a code. Minimum stocks are written after the commit,
    ''' outside the transaction.
    ''' </summary>
    Private Sub INSERT()
        Dim tran As SqlTransaction = Nothing
        Try
            Dim _sgte As String

            _sgte = Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(0).Value
            ' Drops the blank input row so it is not sent; empty-code rows elsewhere are skipped
            ' in the loop.
            If _sgte = "" Then
                Me.gridDet.Rows.RemoveAt(Me.gridDet.Rows.Count - 1)

            End If


            OpenConexion()
            tran = _Conexion.BeginTransaction()
            Dim sql As String = "INSERT INTO ENTRADA_CAB values (SYSDATETIME(),@ref,@usr,NULL,NULL," & _
            "@almacen,@comentario,'A','N',@total); SELECT SCOPE_IDENTITY()"


            _sqlcommand = New SqlCommand(sql, _Conexion, tran)
            _sqlcommand.Parameters.AddWithValue("@ref", txtRF.Text)
            _sqlcommand.Parameters.AddWithValue("@usr", Usuario)
            _sqlcommand.Parameters.AddWithValue("@almacen", cmbA.SelectedValue.ToString)
            _sqlcommand.Parameters.AddWithValue("@comentario", txtcom.Text)
            ' Group separators are stripped from the displayed total: with '.' as separator,
            ' '4.001' is sent as '4001'.
            _sqlcommand.Parameters.AddWithValue("@total", txttotal.Text.Replace(".", ""))
            ' The new ID is returned by the header insert itself, so the lines attach to this
            ' header.
            Dim _id As String = _sqlcommand.ExecuteScalar().ToString


            For i As Integer = 0 To Me.gridDet.Rows.Count - 1
                _sgte = Me.gridDet.Rows(i).Cells(0).Value
                If _sgte <> "" Then

                    Dim c1, c2, c3, c4 As String
                    c1 = Me.gridDet.Rows(i).Cells(1).Value
                    c2 = Me.gridDet.Rows(i).Cells(2).Value
                    c3 = Me.gridDet.Rows(i).Cells(4).Value
                    c4 = Me.gridDet.Rows(i).Cells(5).Value
                    Dim sql3 As String = "insert into ENTRADA_DET values(@id,@sec,@codigo,@descrip,@cantidad,@costo,@total)"
                    _sqlcommand = New SqlCommand(sql3, _Conexion, tran)
                    _sqlcommand.Parameters.AddWithValue("@id", _id)
                    ' The sequence is the grid index, so line numbers follow display order.
                    _sqlcommand.Parameters.AddWithValue("@sec", i)
                    _sqlcommand.Parameters.AddWithValue("@codigo", _sgte)
                    _sqlcommand.Parameters.AddWithValue("@descrip", If(c1, ""))
                    ' Comma decimals become dots for SQL Server's conversion, e.g. '2,5' becomes
                    ' '2.5'.
                    _sqlcommand.Parameters.AddWithValue("@cantidad", c2.Replace(",", "."))
                    _sqlcommand.Parameters.AddWithValue("@costo", c3.Replace(",", "."))
                    _sqlcommand.Parameters.AddWithValue("@total", c4.Replace(",", "."))
                    _sqlcommand.ExecuteNonQuery()
                End If
            Next
            tran.Commit()
            ' Runs on the still-open connection without the transaction, so its updates are not
            ' undone if something fails later.
            UPDATE_STOCK_MIN()

            frmprincial.muestraMSG("S", "Insertado correctamente registro Nº " & _id)

        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so a failure after the commit
            ' does not try to roll back.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Copies the minimum-stock cell of every grid row into ARTICULO_DETALLE. The WHERE matches the
    ''' code only, so every warehouse's detail row for that article receives the value, not just the
    ''' default-warehouse row the lookup read.
    ''' </summary>
    Private Sub UPDATE_STOCK_MIN()

        ' A failure on one row is reported and the remaining rows are still updated; the receipt
        ' is still reported as inserted.
        Try
            For index As Integer = 0 To Me.gridDet.RowCount - 1
                Try
                    Dim sql As String = "Update ARTICULO_DETALLE set STOC_MINI = @stock where CODIGO = @codigo"

                    _sqlcommand = New SqlCommand(sql, _Conexion)
                    _sqlcommand.Parameters.AddWithValue("@stock", Me.gridDet.Rows(index).Cells(3).Value.ToString.Replace(",", "."))
                    _sqlcommand.Parameters.AddWithValue("@codigo", Me.gridDet.Rows(index).Cells(0).Value.ToString)
                    _sqlcommand.ExecuteNonQuery()
                Catch ex As Exception
                    mensajeError(ex)
                End Try
            Next


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only the comment, the reference and the audit fields of the header whose ID is in txtnro are
    ''' rewritten; lines, warehouse and total stay as stored. A document in state D is refused.
    ''' </summary>
    Private Function UPDATE_DOCUMENTS()
        Try

            If cmbest.SelectedValue = "D" Then
                frmprincial.muestraMSG("E", "No puede actualizar un documento con estado cancelado")
                Return False
            End If

            OpenConexion()
            Dim sql As String = "UPDATE ENTRADA_CAB SET COMENTARIO = @comentario,REF_FACTURA =@ref,USR_UPDATE = @usr,UPDATE_DATE = SYSDATETIME()  WHERE ID = @id"
            _sqlcommand = New SqlCommand(sql, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@comentario", txtcom.Text)
            _sqlcommand.Parameters.AddWithValue("@ref", txtRF.Text)
            _sqlcommand.Parameters.AddWithValue("@usr", Usuario)
            _sqlcommand.Parameters.AddWithValue("@id", txtnro.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Actualización correcta")


        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True
    End Function

    ''' <summary>
    ''' Shows or hides the seven unbound entry columns and enables or disables the grid; browse mode
    ''' hides them while the grid shows bound detail data.
    ''' </summary>
    Private Sub habilita_column(val As Boolean)
        Me.gridDet.Columns(0).Visible = val
        Me.gridDet.Columns(1).Visible = val
        Me.gridDet.Columns(2).Visible = val
        Me.gridDet.Columns(3).Visible = val
        Me.gridDet.Columns(4).Visible = val
        Me.gridDet.Columns(5).Visible = val
        Me.gridDet.Columns(6).Visible = val
        Me.gridDet.Enabled = val

    End Sub

    ''' <summary>
    ''' Switches to browse mode. The navigator walks ENTRADA_CAB, and the grid is bound to
    ''' FKENTRADADREFI6A30C649BindingSource with its key and sequence columns hidden. The button
    ''' caption now routes saving to UPDATE_DOCUMENTS, and the reference and warehouse inputs are
    ''' locked.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        habilita_column(False)
        navigatorArt.BindingSource = ENTRADACABBindingSource
        ENTRADA_DETTableAdapter.Fill(DatasetEntradaMercancia.ENTRADA_DET)
        ENTRADA_CABTableAdapter.Fill(DatasetEntradaMercancia.ENTRADA_CAB)
        gridDet.DataSource = FKENTRADADREFI6A30C649BindingSource
        Me.gridDet.Columns("ID").Visible = False
        Me.gridDet.Columns("REF_ID").Visible = False
        Me.gridDet.Columns("Secuencia").Visible = False
        btnG.Text = "Actualizar"
        nvgNew.Enabled = True
        nvgdel.Enabled = True
        nvgList.Enabled = False
        txtRF.Enabled = False
        cmbA.Enabled = False
        lbltextA.Visible = True
        lbltextU.Visible = True
        lblfecA.Visible = True
        lblUal.Visible = True
        lblFup.Visible = True
        lblusUP.Visible = True

    End Sub

    ''' <summary>
    ''' Returns to entry mode: unbinds the navigator and grid, restores the unbound columns with a
    ''' new input row in edit, clears the header fields and resets the state to index 0 (A,
    ''' PROCESADO).
    ''' </summary>
    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click
        navigatorArt.BindingSource = Nothing
        gridDet.DataSource = Nothing
        btnG.Text = "Crear"
        nvgNew.Enabled = False
        nvgdel.Enabled = False
        nvgList.Enabled = True
        txtRF.Enabled = True

        habilita_column(True)
        With Me.gridDet
            .Rows.Add()
            .CurrentCell = .Rows(.Rows.Count - 1).Cells(0)
            .BeginEdit(True)
        End With
        Dim _fat As Date
        _fat = Date.Now
        txtFC.Text = _fat.ToString("dd-MM-yyyy")
        txtusr.Text = Usuario
        txtnro.Text = ""
        txtcom.Text = ""
        txttotal.Text = ""
        cmbA.Enabled = True
        Me.cmbest.SelectedIndex = 0
        lbltextA.Visible = False
        lbltextU.Visible = False
        lblfecA.Visible = False
        lblUal.Visible = False
        lblFup.Visible = False
        lblusUP.Visible = False
    End Sub

    ''' <summary>
    ''' PERMISO(2) gates cancellation; N denies.
    ''' </summary>
    Private Sub nvgdel_Click(sender As Object, e As EventArgs) Handles nvgdel.Click

        If PERMISO(2) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
        Else
            CANCEL_DOCUMENTS()
        End If
    End Sub
    ''' <summary>
    ''' After confirmation, sets ESTADO to D on the header in txtnro; the lines are not touched.
    ''' Selecting index 1 (CANCELADO) afterwards makes later updates and cancels refuse this
    ''' document.
    ''' </summary>
    Private Function CANCEL_DOCUMENTS()

        If cmbest.SelectedValue = "D" Then
            frmprincial.muestraMSG("E", "El documento ya fue cancelado...")
            Return False
        End If


        Try
            Dim result As Integer
            ' The connection opens before the question, and answering No still reaches the Close
            ' below.
            OpenConexion()
            result = MessageBox.Show("¿Estas seguro que desea cancelar el documento?", "Mensaje de sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If result = DialogResult.Yes Then
                _sqlcommand = New SqlCommand("UPDATE ENTRADA_CAB SET ESTADO = 'D',COMENTARIO = @comentario,USR_UPDATE = @usr,UPDATE_DATE = SYSDATETIME() WHERE ID = @id", _Conexion)
                _sqlcommand.Parameters.AddWithValue("@comentario", txtcom.Text)
                _sqlcommand.Parameters.AddWithValue("@usr", Usuario)
                _sqlcommand.Parameters.AddWithValue("@id", txtnro.Text)
                _sqlcommand.ExecuteNonQuery()
                cmbest.SelectedIndex = 1
                frmprincial.muestraMSG("S", "El documento fue cancelado...")
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True
    End Function

    ''' <summary>
    ''' Reformats text placed in txttotal as a whole number with grouping; assigning Text raises
    ''' this event again, and that pass yields the same string.
    ''' </summary>
    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        If Me.txttotal.Text <> "" Then
            Dim _Val As Double
            _Val = CType(txttotal.Text, Double)
            Me.txttotal.Text = FormatNumber(_Val, 0)
        End If
    End Sub

    ''' <summary>
    ''' Opens the article search; unless it was closed (_CLOS), fills the last grid row as a typed
    ''' code would, then appends the next input row. Here isnull makes a missing detail row show
    ''' minimum stock 0.
    ''' </summary>
    Private Sub BUSCA_ARTICULO()
        Dim buscaart As New listaArticulo("A")
        Me.AddOwnedForm(buscaart)
        buscaart.ShowDialog()
        If Not buscaart._CLOS Then
            Try
                ' Suppresses CellEndEdit while the grid is written and the current cell moves.
                _habilita = False
                Dim _codigo As String = buscaart._ARticulo

                OpenConexion()
                Dim _sql As String = "SELECT a.DESCRIP,a.PRECIO_COSTO,isnull(b.STOC_MINI,0) FROM ARTICULO a left join ARTICULO_DETALLE b on a.CODIGO = b.CODIGO and a.ALMACEN_DEFAULT = b.ALMACEN_ID" & _
                        " WHERE a.CODIGO = @codigo and a.TIPO = 'A'"
                _sqlcommand = New SqlCommand(_sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@codigo", If(_codigo, ""))
                _sqlreader = _sqlcommand.ExecuteReader
                If _sqlreader.Read Then
                    Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(1).Value = _sqlreader(0).ToString
                    Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(2).Value = "1"
                    Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(3).Value = _sqlreader(2).ToString
                    Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(4).Value = _sqlreader(1).ToString
                    Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(5).Value = _sqlreader(1).ToString
                    Me.gridDet.Rows(Me.gridDet.Rows.Count - 1).Cells(0).Value = _codigo

                    add_row()
                    suma()
                End If

            Catch ex As Exception
                mensajeError(ex)
            End Try

            If _sqlreader IsNot Nothing Then _sqlreader.Close()
            _Conexion.Close()
        End If
        ' Restored on every path, including a search closed without a choice.
        _habilita = True
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles gridDet.EditingControlShowing
        ' Each editing control shown gets the KeyDown handler once: removed first, so a reused
        ' control does not open the search once per handler.
        RemoveHandler e.Control.KeyDown, AddressOf cell_KeyDown
        AddHandler e.Control.KeyDown, AddressOf cell_KeyDown

    End Sub
    ''' <summary>
    ''' F1 in any editing cell opens the search, and the result always goes into the last row.
    ''' </summary>
    Private Sub cell_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.F1 Then
            BUSCA_ARTICULO()
        End If
    End Sub

    ''' <summary>
    ''' Picks a purchase invoice from COMPRAS_CAB, newest first; its code becomes the reference that
    ''' INSERT and UPDATE_DOCUMENTS store.
    ''' </summary>
    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click

        Dim _consulta As String = "SELECT ID Factura,CLIENTE Cliente,NOMBRE Nombre,FECHA_CREACION Fecha,FECHA_VENCIMIENTO Vencimiento,TOTAL_FACTURA Total
            FROM COMPRAS_CAB  ORDER BY FECHA_CREACION DESC,NOMBRE "
        Dim buscapedido As New listacliente(_consulta, "FP")
        Me.AddOwnedForm(buscapedido)
        buscapedido.ShowDialog()
        If Not buscapedido._CLOS Then
            txtRF.Text = buscapedido._CODIGO
        End If
    End Sub

End Class
