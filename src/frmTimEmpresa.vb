Imports System.Data.SqlClient
Public Class frmTimEmpresa
    ''' <summary>
    ''' Adapter, command and table are reused by the load and save paths, and both work on the
    ''' shared connection _Conexion.
    ''' </summary>
    Dim sqladapter As SqlDataAdapter
    Dim sqlcommand As SqlCommand
    Dim _datatable As DataTable

    Dim combogrilla As DataGridViewComboBoxColumn
    Dim _ARRAY As ArrayList

    ''' <summary>
    ''' V0 to V10 hold one grid row at a time, in column order from ID to num_next. btnG_Click fills
    ''' them before it calls control_campos and agregarParametros, which read these fields instead
    ''' of taking arguments.
    ''' </summary>
    Dim V0 As String
    Dim V1 As String
    Dim V2 As String
    Dim V3 As String
    Dim V4 As String
    Dim V5 As String
    Dim V6 As String
    Dim V7 As String
    Dim V8 As String
    Dim V9 As String
    Dim V10 As String

    ''' <summary>
    ''' Reads every row of series_timbrado into griTimbrado by column position, then sets widths and
    ''' read-only columns.
    ''' </summary>
    Private Sub frmTimEmpresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Dim cadena As String

            TEMA()

            ' The column order here must match the grid's column order 0 to 10. Style 103 turns
            ' both dates into dd/mm/yyyy text, so the grid holds strings, not dates.
            cadena = "SELECT ID,tipo,series,timbrado,establecimiento ""est.""," &
            "p_emision ""emis."",convert(varchar,fec_inicio,103) as fec_inicio," &
            "convert(varchar,fec_vence,103) as fec_vence,num_desde,num_hasta,num_next from series_timbrado"


            OpenConexion()

            sqladapter = New SqlDataAdapter(cadena, _Conexion)
            _datatable = New DataTable


            sqladapter.Fill(_datatable)

            ' ToString turns a DBNull cell into an empty string, so null database values show as
            ' blank cells.
            For i = 0 To _datatable.Rows.Count - 1

                V0 = _datatable.Rows.Item(i).Item(0).ToString
                V1 = _datatable.Rows.Item(i).Item(1).ToString
                V2 = _datatable.Rows.Item(i).Item(2).ToString
                V3 = _datatable.Rows.Item(i).Item(3).ToString
                V4 = _datatable.Rows.Item(i).Item(4).ToString
                V5 = _datatable.Rows.Item(i).Item(5).ToString
                V6 = _datatable.Rows.Item(i).Item(6).ToString
                V7 = _datatable.Rows.Item(i).Item(7).ToString
                V8 = _datatable.Rows.Item(i).Item(8).ToString
                V9 = _datatable.Rows.Item(i).Item(9).ToString
                V10 = _datatable.Rows.Item(i).Item(10).ToString

                griTimbrado.Rows.Add(V0, V1, V2, V3, V4, V5, V6, V7, V8, V9, V10)

            Next

            ' Column 0 holds the database ID and column 10 holds num_next; both are locked so the
            ' user cannot edit them.
            Me.griTimbrado.Columns.Item(0).Width = 40
            Me.griTimbrado.Columns.Item(0).ReadOnly = True
            Me.griTimbrado.Columns.Item(0).DefaultCellStyle.BackColor = Color.LightGray 'lightgray

            Me.griTimbrado.Columns.Item(1).Width = 60
            Me.griTimbrado.Columns.Item(2).Width = 60
            Me.griTimbrado.Columns.Item(4).Width = 40
            Me.griTimbrado.Columns.Item(5).Width = 40
            Me.griTimbrado.Columns(5).DefaultCellStyle.Format = "dd/MM/yyyy"
            Me.griTimbrado.Columns.Item(6).Width = 80
            Me.griTimbrado.Columns.Item(7).Width = 80

            Me.griTimbrado.Columns.Item(10).ReadOnly = True

            _Conexion.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Any theme other than the two named leaves the button colour unchanged.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
        End If
    End Sub

    ''' <summary>
    ''' Saves each grid row: a row with an empty ID is inserted, and a row with an ID is updated.
    ''' Rows that fail validation are reported and skipped while the loop goes on.
    ''' </summary>
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        Try

            OpenConexion()

            ' Set to "S" when any row fails validation, which suppresses the final success
            ' message.
            Dim _error As String = "N"

            ' Stops before the last grid row; with 4 rows, i runs from 0 to 2.
            For i = 0 To griTimbrado.Rows.Count - 2

                ' An empty cell yields Nothing, and in VB Nothing = "" is True, so control_campos
                ' treats it as missing.
                V0 = griTimbrado.Rows(i).Cells(0).Value
                V1 = griTimbrado.Rows(i).Cells(1).Value
                V2 = griTimbrado.Rows(i).Cells(2).Value
                V3 = griTimbrado.Rows(i).Cells(3).Value
                V4 = griTimbrado.Rows(i).Cells(4).Value
                V5 = griTimbrado.Rows(i).Cells(5).Value
                V6 = griTimbrado.Rows(i).Cells(6).Value
                V7 = griTimbrado.Rows(i).Cells(7).Value
                V8 = griTimbrado.Rows(i).Cells(8).Value
                V9 = griTimbrado.Rows(i).Cells(9).Value
                V10 = griTimbrado.Rows(i).Cells(10).Value

                ' The insert names no columns, so the value order must match the table's column
                ' order. @V8 is passed twice, so a new series starts with num_next equal to
                ' num_desde. SCOPE_IDENTITY returns the new ID.
                Dim cadena As String = "insert into series_timbrado values(@V1,@V2,@V3,@V4,@V5,@V6,@V7,@V8,@V9,@V8); SELECT SCOPE_IDENTITY()"
                ' num_next is not changed by an edit.
                Dim cadena2 As String = "UPDATE series_timbrado SET tipo = @V1,series = @V2,timbrado=@V3,establecimiento=@V4,p_emision=@V5,fec_inicio=@V6,fec_vence=@V7,num_desde=@V8 ,num_hasta= @V9 WHERE ID = @V0"
                Dim x As String

                If V0 = "" Then

                    x = control_campos()
                    If x = "TRUE" Then
                        sqlcommand = New SqlCommand(cadena, _Conexion)
                        agregarParametros(sqlcommand)
                        ' Writing the new ID back into column 0 makes a later save update this row
                        ' instead of inserting it again.
                        griTimbrado.Rows(i).Cells(0).Value = sqlcommand.ExecuteScalar().ToString
                        frmprincial.muestraMSG("S", "Registro correcto...")
                    Else
                        ' The reported line is the 0-based grid index.
                        frmprincial.muestraMSG("E", x & " Linea: " & i.ToString)
                        _error = "S"
                    End If
                Else
                    x = control_campos()
                    If x = "TRUE" Then
                        sqlcommand = New SqlCommand(cadena2, _Conexion)
                        agregarParametros(sqlcommand)
                        sqlcommand.ExecuteNonQuery()

                    Else
                        frmprincial.muestraMSG("E", x & " Linea: " & i.ToString)
                        _error = "S"
                    End If
                End If

            Next

            If _error = "N" Then
                frmprincial.muestraMSG("S", "Registro correcto...")
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try

        ' Placed after the Try block, so the connection is closed on both the success and error
        ' paths.
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' One parameter set serves both statements. If(V0, "") replaces Nothing with an empty string,
    ''' and V10 is never sent.
    ''' </summary>
    Private Sub agregarParametros(cmd As SqlCommand)
        cmd.Parameters.AddWithValue("@V0", If(V0, ""))
        cmd.Parameters.AddWithValue("@V1", V1)
        cmd.Parameters.AddWithValue("@V2", V2)
        cmd.Parameters.AddWithValue("@V3", V3)
        cmd.Parameters.AddWithValue("@V4", V4)
        cmd.Parameters.AddWithValue("@V5", V5)
        cmd.Parameters.AddWithValue("@V6", V6)
        cmd.Parameters.AddWithValue("@V7", V7)
        cmd.Parameters.AddWithValue("@V8", V8)
        cmd.Parameters.AddWithValue("@V9", V9)
    End Sub

    ''' <summary>
    ''' Checks V1 to V9 in order and returns the message for the first empty one, or the string
    ''' "TRUE" when all are filled. For example, a filled V1 with an empty V2 gives "Ingrese Serie".
    ''' </summary>
    Private Function control_campos()

        If V1 = "" Then
            Return "Ingrese Tipo de documento"
        End If

        If V2 = "" Then
            Return "Ingrese Serie"
        End If

        If V3 = "" Then
            Return "Ingrese Timbrado"
        End If

        If V4 = "" Then
            Return "Ingrese Establecimiento"
        End If

        If V5 = "" Then
            Return "Ingrese Punto de emisión"
        End If

        If V6 = "" Then
            Return "Ingrese Fecha inicio"
        End If

        If V7 = "" Then
            Return "Ingrese Fecha Vencimiento"
        End If

        If V8 = "" Then
            Return "Ingrese Numero Desde"
        End If


        If V9 = "" Then
            Return "Ingrese Numero Hasta"
        End If

        Return "TRUE"
    End Function
End Class
