' Drives a purchase-document screen with two modes. In create mode the user picks a supplier,
' whose stamp data fills the header, and then enters article rows in gridDet, where each line
' total and the document total are recomputed. INSERT then writes the header and every detail row
' in one transaction. In browse mode (nvgList) the grid and navigator are bound to typed dataset
' tables, and btnG updates the comment while nvgdel cancels the current document. One connection,
' _Conexion, is opened and closed around each query, and the _sqlcommand and _sqlreader fields are
' shared and reassigned by every query.
Imports System.Math
Imports System.Data.SqlClient
Public Class frmcompras
    ''' <summary>
    ''' Adapter and table are reused: valores_iniciales fills the payment-condition table with one,
    ''' then replaces _DATATABLE with a hand-built state table.
    ''' </summary>
    Dim _DATAADAPTER As SqlDataAdapter
    Dim _DATATABLE As DataTable
    Dim _sqlcommand As SqlCommand
    Dim _sqlreader As SqlDataReader
    ''' <summary>
    ''' Gates cmbcond_SelectedIndexChanged. It stays False while the combo is being bound or while
    ''' browsing, so the due date is only recomputed after valores_iniciales finishes.
    ''' </summary>
    Dim _before As Boolean = False
    ''' <summary>
    ''' Set False by BUSCA_ARTICULO while it writes cells itself, so the CellEndEdit raised when
    ''' add_row moves the current cell does not run a second article lookup.
    ''' </summary>
    Dim _habilita As Boolean = True

    ''' <summary>
    ''' Reformats the total with grouping and no decimals. Assigning Text re-enters this handler
    ''' with the already formatted string.
    ''' </summary>
    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        If txttotal.Text = "" Then
            Return
        End If

        txttotal.Text = FormatNumber(CDbl(txttotal.Text), 0)

    End Sub
    ''' <summary>
    ''' The grid always keeps one blank entry row, so RowCount &gt; 1 means at least one real line.
    ''' The button caption chooses the path: "Crear" inserts, anything else updates. PERMISO(0)
    ''' guards creation, PERMISO(1) guards updating, and "N" denies.
    ''' </summary>
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click

        If gridDet.RowCount > 1 Or btnG.Text <> "Crear" Then

            If btnG.Text = "Crear" Then
                If PERMISO(0) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                    Return
                Else
                    If control_insert() Then
                        INSERT()
                    Else
                        frmprincial.muestraMSG("E", "No se puede insertar registro con costo 0")
                    End If
                End If
            Else
                If PERMISO(1) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                    Return
                Else
                    UPDATE_DOCUMENTS()
                End If
            End If

        Else
            frmprincial.muestraMSG("E", "No puede generar un documento sin detalles..")
        End If
    End Sub
    ''' <summary>
    ''' Called after the last row receives a valid article. It locks that row's code cell, appends a
    ''' new blank entry row when the code is not empty, and starts editing its code cell. The code
    ''' is then written back to the row second from the end, which after an append is the row just
    ''' filled.
    ''' </summary>
    Private Sub add_row()

        Dim codigo As String = gridDet.Rows(gridDet.Rows.Count - 1).Cells(0).Value
        gridDet.Rows(gridDet.Rows.Count - 1).Cells(0).ReadOnly = True


        If codigo <> "" Then

            With gridDet
                .Rows.Add()
                .CurrentCell = .Rows(.Rows.Count - 1).Cells(0)
                .BeginEdit(True)
            End With

        End If
        gridDet.Rows(gridDet.Rows.Count - 2).Cells(0).Value = codigo

    End Sub
    ''' <summary>
    ''' Returns False when any row with a non-empty code has cost 0 in column 3; an empty or Nothing
    ''' cell converts to 0. The blank entry row passes because its code is empty.
    ''' </summary>
    Private Function control_insert() As Boolean

        Dim detalles As Integer = gridDet.Rows.Count - 1

        For i As Integer = 0 To detalles
            ' Grid columns: 0 code, 1 description, 2 quantity, 3 unit cost, 4 line total, 5 delete
            ' button.
            Dim costo As Double = gridDet.Rows(i).Cells(3).Value
            If costo = 0 And gridDet.Rows(i).Cells(0).Value <> "" Then
                Return False

            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Header and details share the transaction tran, so a failure on any detail row rolls back the
    ''' header as well. The connection is closed after either the commit or the rollback.
    ''' </summary>
    Private Sub INSERT()
        Dim tran As SqlTransaction = Nothing
        Try

            Dim codigo As String = gridDet.Rows(gridDet.Rows.Count - 1).Cells(0).Value
            ' Drops the trailing blank entry row so it is not saved as a detail line.
            If codigo = "" Then
                gridDet.Rows.RemoveAt(gridDet.Rows.Count - 1)
            End If

            OpenConexion()
            tran = _Conexion.BeginTransaction()
            Dim query_ins As String = "INSERT INTO COMPRAS_CAB values (@CLIENTE,@NOMBRE,NULL,SYSDATETIME(),@VENC,@COND,
                                         @USR,NULL,NULL,@TIM,@PEM,@EST,@FI,@FV
                                         ,@TOTAL,'A',0,'N','GS',@COM); SELECT SCOPE_IDENTITY()"
            _sqlcommand = New SqlCommand(query_ins, _Conexion, tran)
            _sqlcommand.Parameters.AddWithValue("@CLIENTE", txtpro.Text)
            _sqlcommand.Parameters.AddWithValue("@NOMBRE", txtNom.Text)
            _sqlcommand.Parameters.AddWithValue("@VENC", txtvenc.Text)
            _sqlcommand.Parameters.AddWithValue("@COND", cmbcond.SelectedValue.ToString)
            _sqlcommand.Parameters.AddWithValue("@USR", Usuario)
            _sqlcommand.Parameters.AddWithValue("@TIM", txttim.Text)
            _sqlcommand.Parameters.AddWithValue("@PEM", txtpem.Text)
            _sqlcommand.Parameters.AddWithValue("@EST", txtest.Text)
            _sqlcommand.Parameters.AddWithValue("@FI", txtfi.Text)
            _sqlcommand.Parameters.AddWithValue("@FV", txtfv.Text)
            ' The displayed total carries grouping separators from FormatNumber; removing "."
            ' turns "12.500" into "12500" before it is sent.
            _sqlcommand.Parameters.AddWithValue("@TOTAL", txttotal.Text.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@COM", txtcom.Text)

            ' The insert returns the new header ID.
            Dim ID_FINAL As String = _sqlcommand.ExecuteScalar().ToString

            ' Upper bound is inclusive, so every remaining row is written; SEC is the row index
            ' starting at 0.
            Dim cantidad As Integer = gridDet.Rows.Count - 1

            For i As Integer = 0 To cantidad


                Dim codigo_art As String = gridDet.Rows(i).Cells(0).Value
                Dim descrip As String = gridDet.Rows(i).Cells(1).Value
                Dim cantidad_det As String = gridDet.Rows(i).Cells(2).Value
                Dim precio As Double = gridDet.Rows(i).Cells(3).Value
                Dim total As String = gridDet.Rows(i).Cells(4).Value

                Dim query_insert_det As String = "insert into COMPRAS_DET values(@ID_FAC,@SEC,@COD,@DES,@CANT,@PRECIO,0,NULL,@TOTAL)"
                _sqlcommand = New SqlCommand(query_insert_det, _Conexion, tran)
                _sqlcommand.Parameters.AddWithValue("@ID_FAC", ID_FINAL)
                _sqlcommand.Parameters.AddWithValue("@SEC", i.ToString)
                _sqlcommand.Parameters.AddWithValue("@COD", If(codigo_art, ""))
                _sqlcommand.Parameters.AddWithValue("@DES", If(descrip, ""))
                ' Quantity may be typed with a decimal comma; "1,5" is sent as "1.5".
                _sqlcommand.Parameters.AddWithValue("@CANT", cantidad_det.Replace(",", "."))
                _sqlcommand.Parameters.AddWithValue("@PRECIO", precio.ToString)
                ' The line total gets the same separator stripping as the header total.
                _sqlcommand.Parameters.AddWithValue("@TOTAL", total.Replace(".", ""))
                _sqlcommand.ExecuteNonQuery()

            Next

            tran.Commit()

            frmprincial.muestraMSG("S", "Insertado correctamente registro Nº " & ID_FINAL)

        Catch ex As Exception
            ' Rollback only runs while the transaction still has its connection.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try

        _Conexion.Close()

    End Sub
    ''' <summary>
    ''' Changes only the comment, the updating user and the update timestamp of the header whose ID
    ''' is in txtid. Header fields and detail rows are not rewritten. A document in state "D" is
    ''' refused with False; otherwise True is returned, including after an error shown by
    ''' mensajeError.
    ''' </summary>
    Private Function UPDATE_DOCUMENTS()

        Try

            If cmbest.SelectedValue = "D" Then
                frmprincial.muestraMSG("E", "No puede actualizar un documento con estado cancelado")
                Return False
            End If

            OpenConexion()

            Dim query_up As String = "UPDATE COMPRAS_CAB SET COMENTARIO = @COM,USR_ID_UPDATE = @USR,UPDATE_FECH = SYSDATETIME()  WHERE ID = @ID"
            _sqlcommand = New SqlCommand(query_up, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@COM", txtcom.Text)
            _sqlcommand.Parameters.AddWithValue("@USR", Usuario)
            _sqlcommand.Parameters.AddWithValue("@ID", txtid.Text)

            _sqlcommand.ExecuteNonQuery()

            frmprincial.muestraMSG("S", "Actualización correcta")

        Catch ex As Exception
            mensajeError(ex)
        End Try

        _Conexion.Close()

        Return True

    End Function
    ''' <summary>
    ''' Shows or hides the six hand-defined grid columns and locks or unlocks the grid and supplier
    ''' inputs. Browse mode passes False so only the dataset-bound columns appear.
    ''' </summary>
    Private Sub habilita_column(val As Boolean)

        gridDet.Columns(0).Visible = val
        gridDet.Columns(1).Visible = val
        gridDet.Columns(2).Visible = val
        gridDet.Columns(3).Visible = val
        gridDet.Columns(4).Visible = val
        gridDet.Columns(5).Visible = val
        gridDet.Enabled = val
        txtpro.Enabled = val
        btnbusca.Enabled = val

    End Sub
    Private Sub frmcompras_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        tema()
        valores_iniciales()

    End Sub
    Private Sub tema()

        ' Settings other than "PURPLE" or "OSCURO" keep the designer colours.
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
            btnGT.BackColor = PURPLE
            btnP.BackColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        Else
            If My.Settings.tema = "OSCURO" Then
                btnG.BackColor = OSCURO_BTN
                btnGT.BackColor = OSCURO
                btnP.BackColor = OSCURO
                gridDet.HeaderBgColor = OSCURO

            End If

        End If
    End Sub
    ''' <summary>
    ''' Resets the form to an empty create-mode document. Called on load and by nvgNew_Click.
    ''' _before stays False until the payment-condition combo is bound, so binding does not trigger
    ''' the due-date query.
    ''' </summary>
    Private Sub valores_iniciales()

        Try

            OpenConexion()

            _DATAADAPTER = New SqlDataAdapter("SELECT id,descrip,plazo from condiciones_pago", _Conexion)
            _DATATABLE = New DataTable

            _DATAADAPTER.Fill(_DATATABLE)
            cmbcond.DataSource = _DATATABLE
            cmbcond.ValueMember = "id"
            cmbcond.DisplayMember = "descrip"

            _DATATABLE = New DataTable
            _DATATABLE.Columns.Add("value")
            _DATATABLE.Columns.Add("des")
            _DATATABLE.Rows.Add("A", "ABIERTO")
            _DATATABLE.Rows.Add("C", "CERRADO")
            _DATATABLE.Rows.Add("D", "CANCELADO")

            ' Row order fixes the indexes: A=0, C=1, D=2. CANCEL_DOCUMENTS relies on index 2 being
            ' "D".
            cmbest.DataSource = _DATATABLE
            cmbest.ValueMember = "value"
            cmbest.DisplayMember = "des"

            txtfc.Text = Today()
            ' Due date counts the first day as day one: plazo 30 gives today + 29 days, and plazo
            ' 1 gives today.
            txtvenc.Text = Today.AddDays(DirectCast(cmbcond.SelectedItem, DataRowView)("plazo") - 1)
            txttim.Text = ""
            txtest.Text = ""
            txtpem.Text = ""
            txtfi.Text = ""
            txtfv.Text = ""
            txtcom.Text = ""
            txtpro.Text = ""
            txtNom.Text = ""
            txtid.Text = ""
            ' Starts the total at "0", which txttotal_TextChanged formats.
            txttotal.Text = "0"

            btnbusca.Enabled = True

            _before = True

            txtpro.Focus()


        Catch ex As Exception

            mensajeError(ex)
        End Try

        _Conexion.Close()

    End Sub

    ''' <summary>
    ''' Column 5 deletes a line. The last row is the blank entry row and is never removed. The total
    ''' is recomputed afterwards even when nothing was deleted.
    ''' </summary>
    Private Sub gridDet_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellContentClick

        Try

            If e.ColumnIndex = 5 And e.RowIndex <> -1 And gridDet.RowCount - 1 Then
                If e.RowIndex <> gridDet.RowCount - 1 Then
                    gridDet.Rows.RemoveAt(e.RowIndex)
                End If
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try

        SUMA()

    End Sub
    ''' <summary>
    ''' Reacts to the edited column. An empty code on a non-last row resets that row to blanks and
    ''' zeros. A code in column 0 is looked up and fills the row. Editing quantity or cost
    ''' recomputes the line total, replacing a non-numeric quantity with 1 or a non-numeric cost
    ''' with 0 first.
    ''' </summary>
    Private Sub gridDet_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellEndEdit

        If _habilita Then

            Try
                Dim codigo As String = gridDet.Rows(e.RowIndex).Cells(0).Value
                If codigo = Nothing And e.ColumnIndex = 0 And e.RowIndex <> gridDet.RowCount - 1 Then

                    gridDet.Rows(e.RowIndex).Cells(0).Value = ""
                    gridDet.Rows(e.RowIndex).Cells(1).Value = ""
                    gridDet.Rows(e.RowIndex).Cells(2).Value = "0"
                    gridDet.Rows(e.RowIndex).Cells(3).Value = "0"
                    gridDet.Rows(e.RowIndex).Cells(4).Value = "0"

                Else
                    ' Only articles with TIPO 'C' are found. A hit sets quantity 1 and line total
                    ' equal to cost, then appends the next entry row through add_row.
                    If e.ColumnIndex = 0 And codigo <> "" Then

                        OpenConexion()

                        Dim query As String = "SELECT DESCRIP,PRECIO_COSTO FROM ARTICULO WHERE CODIGO = @CODIGO AND TIPO = 'C'"

                        _sqlcommand = New SqlCommand(query, _Conexion)
                        _sqlcommand.Parameters.AddWithValue("@CODIGO", codigo)
                        _sqlreader = _sqlcommand.ExecuteReader

                        If _sqlreader.Read Then
                            gridDet.Rows(e.RowIndex).Cells(1).Value = _sqlreader(0).ToString
                            gridDet.Rows(e.RowIndex).Cells(2).Value = "1"
                            gridDet.Rows(e.RowIndex).Cells(3).Value = _sqlreader(1).ToString
                            gridDet.Rows(e.RowIndex).Cells(4).Value = _sqlreader(1).ToString
                            add_row()
                            SUMA()
                        Else

                            frmprincial.muestraMSG("E", "No se encontraron registros coincidentes")

                            ' An unknown code clears the row the same way as an empty code, so no
                            ' stale cost remains for control_insert.
                            gridDet.Rows(e.RowIndex).Cells(0).Value = ""
                            gridDet.Rows(e.RowIndex).Cells(1).Value = ""
                            gridDet.Rows(e.RowIndex).Cells(2).Value = "0"
                            gridDet.Rows(e.RowIndex).Cells(3).Value = "0"
                            gridDet.Rows(e.RowIndex).Cells(4).Value = "0"

                        End If
                        _sqlreader.Close()
                        _Conexion.Close()

                        'END QUERY

                    ElseIf e.ColumnIndex = 2 And IsNumeric(gridDet.Rows(e.RowIndex).Cells(2).Value) Then
                        ' Line total is cost × quantity. For example, cost 2500 and quantity 3
                        ' give 7500.
                        gridDet.Rows(e.RowIndex).Cells(4).Value = gridDet.Rows(e.RowIndex).Cells(3).Value * gridDet.Rows(e.RowIndex).Cells(2).Value
                        SUMA()
                    ElseIf e.ColumnIndex = 2 And IsNumeric(gridDet.Rows(e.RowIndex).Cells(2).Value) = False Then
                        gridDet.Rows(e.RowIndex).Cells(2).Value = 1
                        gridDet.Rows(e.RowIndex).Cells(4).Value = gridDet.Rows(e.RowIndex).Cells(3).Value * gridDet.Rows(e.RowIndex).Cells(2).Value
                        SUMA()
                    ElseIf e.ColumnIndex = 3 And IsNumeric(gridDet.Rows(e.RowIndex).Cells(3).Value) Then
                        gridDet.Rows(e.RowIndex).Cells(4).Value = gridDet.Rows(e.RowIndex).Cells(3).Value * gridDet.Rows(e.RowIndex).Cells(2).Value
                        SUMA()
                    ElseIf e.ColumnIndex = 3 And IsNumeric(gridDet.Rows(e.RowIndex).Cells(3).Value) = False Then
                        gridDet.Rows(e.RowIndex).Cells(3).Value = 0
                        gridDet.Rows(e.RowIndex).Cells(4).Value = gridDet.Rows(e.RowIndex).Cells(3).Value * gridDet.Rows(e.RowIndex).Cells(2).Value
                        SUMA()

                    End If
                End If

            Catch ex As Exception
                mensajeError(ex)
                _Conexion.Close()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Adds column 4 over every row, including the blank entry row whose Nothing value converts to
    ''' 0. Lines of 7500 and 2500 give 10000, shown with grouping by FormatNumber. A non-numeric
    ''' cell makes Convert throw, and the error is reported while txttotal keeps its previous value.
    ''' </summary>
    Private Sub SUMA()

        Dim total As Double

        Try

            For i As Integer = 0 To gridDet.Rows.Count - 1
                total += Convert.ToDouble(gridDet.Rows(i).Cells(4).Value)
            Next


            txttotal.Text = FormatNumber(total, 0)


        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub
    Private Sub cmbcond_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbcond.SelectedIndexChanged
        Try
            If _before Then

                OpenConexion()


                Dim query As String = "Select PLAZO FROM CONDICIONES_PAGO WHERE ID = @ID"

                _sqlcommand = New SqlCommand(query, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@ID", cmbcond.SelectedValue.ToString)

                _sqlreader = _sqlcommand.ExecuteReader

                If _sqlreader.Read Then

                    ' Same rule as valores_iniciales: due date is today plus plazo minus one day.
                    txtvenc.Text = Today.AddDays(_sqlreader(0) - 1)

                End If
                _sqlreader.Close()
                _Conexion.Close()

            End If

        Catch ex As Exception
            _Conexion.Close()
            mensajeError(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Opens a picker limited to suppliers (TIPO 'P'). When its _CLOS flag is False, the chosen
    ''' _CODIGO is loaded as if typed and confirmed with Enter.
    ''' </summary>
    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click

        Dim listacliente As New listacliente("select ID,NOMBRE,DIRECCION,CIUDAD from CLIENTES WHERE TIPO = 'P'", "P")

        Me.AddOwnedForm(listacliente)

        listacliente.ShowDialog()

        If listacliente._CLOS = False Then

            txtpro.Text = listacliente._CODIGO
            BUSCA_PROVEEDOR()


        End If


    End Sub
    Private Sub txtcli_KeyDown(sender As Object, e As KeyEventArgs) Handles txtpro.KeyDown

        If e.KeyData = Keys.Enter Then
            BUSCA_PROVEEDOR()

        End If

    End Sub
    ''' <summary>
    ''' Confirms the supplier code and shows its name, then loads the stamp data. An unknown code
    ''' clears the field and returns focus to it.
    ''' </summary>
    Private Sub BUSCA_PROVEEDOR()

        Try
            OpenConexion()

            Dim QUERY As String = "select NOMBRE FROM CLIENTES WHERE TIPO = 'P' AND ID = @ID"

            _sqlcommand = New SqlCommand(QUERY, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@ID", txtpro.Text)
            _sqlreader = _sqlcommand.ExecuteReader

            If _sqlreader.Read Then

                txtNom.Text = _sqlreader(0)
                ' busca_timbrado reassigns the shared _sqlreader and closes the connection. The
                ' Close that follows here therefore acts on whatever reader busca_timbrado left in
                ' the field.
                busca_timbrado(txtpro.Text)
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado")
                txtpro.Text = ""
                txtpro.Focus()

            End If

            _sqlreader.Close()

        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Reads the first TIMBRADO_PROVEEDOR row for the supplier in txtpro, taking columns 2 to 6 by
    ''' position into the stamp text boxes. With a row found, it opens the first detail entry row
    ''' and locks the supplier choice. Without one, it reveals btnGT and lblGT so the stamp form can
    ''' be opened.
    ''' </summary>
    Private Sub busca_timbrado(proveedor As String)

        Try

            OpenConexion()
            Dim QUERY As String = "select * from TIMBRADO_PROVEEDOR WHERE PROVEEDOR = @PROVEEDOR"

            _sqlcommand = New SqlCommand(QUERY, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@PROVEEDOR", txtpro.Text)

            _sqlreader = _sqlcommand.ExecuteReader
            If _sqlreader.Read Then
                txttim.Text = _sqlreader(2)
                txtest.Text = _sqlreader(3)
                txtpem.Text = _sqlreader(4)
                txtfi.Text = _sqlreader(5)
                txtfv.Text = _sqlreader(6)
                With gridDet
                    .Rows.Add()
                    .CurrentCell = .Rows(.Rows.Count - 1).Cells(0)
                    .BeginEdit(True)
                End With

                txtpro.Enabled = False
                btnbusca.Enabled = False

            Else
                frmprincial.muestraMSG("E", "No existe datos de timbrado para el proveedor, antes de continuar cargar los datos en el formulario de timbrado..")
                btnGT.Visible = True
                lblGT.Visible = True

            End If
            _sqlreader.Close()


        Catch ex As Exception
            mensajeError(ex)
        End Try

        _Conexion.Close()

    End Sub
    ''' <summary>
    ''' Switches to browse mode. The navigator is bound to the header binding source, and the grid
    ''' to the relation binding source, so the details follow the current header. The caption
    ''' "Actualizar" sends btnG_Click down the update path. _before is cleared so record changes in
    ''' cmbcond do not overwrite txtvenc.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click

        Try

            habilita_column(False)
            _before = False

            navigatorFacP.BindingSource = COMPRASCABBindingSource

            COMPRAS_DETTableAdapter.Fill(DataCompras.COMPRAS_DET)
            Me.COMPRAS_CABTableAdapter.Fill(Me.DataCompras.COMPRAS_CAB)
            gridDet.DataSource = FKCOMPRASDIDFA18EBB532BindingSource
            ' Hides key and unused columns of the bound detail table; the names must match the
            ' dataset columns.
            gridDet.Columns("ID").Visible = False
            gridDet.Columns("ID_FAC").Visible = False
            gridDet.Columns("SECUENCIA").Visible = False
            gridDet.Columns("DESCUENTO").Visible = False
            gridDet.Columns("IVA").Visible = False

            btnG.Text = "Actualizar"
            nvgNew.Enabled = True
            nvgdel.Enabled = True
            nvgList.Enabled = False


            btnbusca.Enabled = False
            btnGT.Visible = False
            lblGT.Visible = False


            picfiltro.Visible = True
            txtfiltro.Text = ""
            btnbus.Visible = True
            txtfiltro.Visible = True
            lblbus.Visible = True

            lbltextA.Visible = True
            lbltextU.Visible = True
            lblfecA.Visible = True
            lblUal.Visible = True
            lblFup.Visible = True
            lblusUP.Visible = True

            btnP.Visible = False

        Catch ex As Exception

            mensajeError(ex)
        End Try


    End Sub
    ''' <summary>
    ''' Returns to create mode by unbinding the navigator and grid, restoring the manual columns and
    ''' hiding the browse-only labels and filter. valores_iniciales then clears every field.
    ''' </summary>
    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click

        navigatorFacP.BindingSource = Nothing
        gridDet.DataSource = Nothing
        btnG.Text = "Crear"
        nvgNew.Enabled = False
        nvgdel.Enabled = False
        nvgList.Enabled = True
        habilita_column(True)


        picfiltro.Visible = False
        btnbus.Visible = False
        txtfiltro.Visible = False
        lblbus.Visible = False


        lbltextA.Visible = False
        lbltextU.Visible = False
        lblfecA.Visible = False
        lblUal.Visible = False
        lblFup.Visible = False
        lblusUP.Visible = False

        btnP.Visible = True
        btnGT.Visible = False
        lblGT.Visible = False
        valores_iniciales()

    End Sub
    ''' <summary>
    ''' PERMISO(2) guards cancellation, and "N" denies.
    ''' </summary>
    Private Sub nvgdel_Click(sender As Object, e As EventArgs) Handles nvgdel.Click

        If PERMISO(2) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Return
        Else
            CANCEL_DOCUMENTS()
        End If

    End Sub
    ''' <summary>
    ''' Refuses documents already canceled ("D") or with a payment ("C"). After a Yes confirmation,
    ''' it marks the header ESTADO 'D' and CANCELADO 'Y' and records the comment and user. The combo
    ''' then moves to index 2, the "D" entry. Declining only opens and closes the connection.
    ''' </summary>
    Private Function CANCEL_DOCUMENTS()

        If cmbest.SelectedValue = "D" Then
            frmprincial.muestraMSG("E", "El documento ya fue cancelado...")
            Return False
        End If
        If cmbest.SelectedValue = "C" Then
            frmprincial.muestraMSG("E", "El documento posee pago...")
            Return False
        End If

        Try

            OpenConexion()

            Dim res_msg As Integer
            res_msg = MessageBox.Show("¿Estas seguro que desea cancelar el documento?", "Mensaje de sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If res_msg = DialogResult.Yes Then
                _sqlcommand = New SqlCommand("UPDATE COMPRAS_CAB SET ESTADO = 'D',CANCELADO = 'Y',COMENTARIO = @COM,USR_ID_UPDATE = @USR,UPDATE_FECH = SYSDATETIME()" &
                " WHERE ID = @ID", _Conexion)
                _sqlcommand.Parameters.AddWithValue("@COM", txtcom.Text)
                _sqlcommand.Parameters.AddWithValue("@USR", Usuario)
                _sqlcommand.Parameters.AddWithValue("@ID", txtid.Text)
                _sqlcommand.ExecuteNonQuery()
                cmbest.SelectedIndex = 2
                frmprincial.muestraMSG("S", "El documento fue cancelado...")
            End If


        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()

        Return True

    End Function
    ''' <summary>
    ''' Lists every purchase header newest first. The chosen ID is placed in txtfiltro and then
    ''' located in the browse binding source, which exists only in browse mode, where this button is
    ''' visible.
    ''' </summary>
    Private Sub btnbus_Click(sender As Object, e As EventArgs) Handles btnbus.Click

        Dim listacliente As New listacliente("SELECT ID Factura,CLIENTE Cliente,NOMBRE Nombre,FECHA_CREACION Fecha,FECHA_VENCIMIENTO Vencimiento,TOTAL_FACTURA Total
            FROM COMPRAS_CAB  ORDER BY FECHA_CREACION DESC,NOMBRE ", "FP")

        Me.AddOwnedForm(listacliente)

        listacliente.ShowDialog()

        If listacliente._CLOS = False Then

            txtfiltro.Text = listacliente._CODIGO
            busqueda_facturaP()

        End If

    End Sub
    Private Sub busqueda_facturaP()

        Dim position As Integer

        ' Find returns a negative position when the ID is not loaded, and the current record then
        ' stays where it was.
        position = navigatorFacP.BindingSource.Find("ID", txtfiltro.Text)

        If position >= 0 Then
            navigatorFacP.BindingSource.Position = position
        End If


    End Sub
    ''' <summary>
    ''' Opened by F1 in a grid cell. The picked article is written into the last row whatever row
    ''' was being edited, then a new entry row is appended. Only articles with TIPO 'C' fill the
    ''' row; otherwise nothing changes. _habilita is restored to True on every exit.
    ''' </summary>
    Private Sub BUSCA_ARTICULO()

        Dim listaArticulo As New listaArticulo("C")
        Me.AddOwnedForm(listaArticulo)
        listaArticulo.ShowDialog()

        If listaArticulo._CLOS = False Then

            _habilita = False

            Try
                Dim codigo As String = listaArticulo._ARticulo

                OpenConexion()

                Dim query As String = "SELECT DESCRIP,PRECIO_COSTO FROM ARTICULO WHERE CODIGO = @CODIGO and TIPO = 'C'"

                _sqlcommand = New SqlCommand(query, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@CODIGO", If(codigo, ""))
                _sqlreader = _sqlcommand.ExecuteReader

                If _sqlreader.Read Then

                    gridDet.Rows(gridDet.Rows.Count - 1).Cells(0).Value = codigo
                    gridDet.Rows(gridDet.Rows.Count - 1).Cells(1).Value = _sqlreader(0).ToString
                    gridDet.Rows(gridDet.Rows.Count - 1).Cells(2).Value = "1"
                    gridDet.Rows(gridDet.Rows.Count - 1).Cells(3).Value = _sqlreader(1).ToString
                    gridDet.Rows(gridDet.Rows.Count - 1).Cells(4).Value = _sqlreader(1).ToString

                    add_row()
                    SUMA()


                End If

            Catch ex As Exception
                mensajeError(ex)
            End Try
            If _sqlreader IsNot Nothing Then _sqlreader.Close()
            _Conexion.Close()
        End If
        _habilita = True
    End Sub
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles gridDet.EditingControlShowing

        ' Each editing control shown gets the handler once: removed first, so a reused control does
        ' not open the article list several times per F1 press.
        RemoveHandler e.Control.KeyDown, AddressOf cell_KeyDown
        AddHandler e.Control.KeyDown, AddressOf cell_KeyDown
    End Sub
    ''' <summary>
    ''' Only F1 is handled; every other key keeps its normal editing behaviour.
    ''' </summary>
    Private Sub cell_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.F1 Then
            BUSCA_ARTICULO()
        End If
    End Sub
    ''' <summary>
    ''' Opens the supplier form modally; the lookup is not rerun afterwards.
    ''' </summary>
    Private Sub btnP_Click(sender As Object, e As EventArgs) Handles btnP.Click
        Dim form_tim As New frmSocioNegocio
        form_tim.activa_close()
        form_tim.ShowDialog()

    End Sub
    ''' <summary>
    ''' Opens the stamp form modally. The user must run the supplier search again to load the new
    ''' stamp data.
    ''' </summary>
    Private Sub btnGT_Click(sender As Object, e As EventArgs) Handles btnGT.Click
        Dim form_tim As New frmTimbradoProv
        form_tim.activa_close()
        form_tim.ShowDialog()
    End Sub

End Class
