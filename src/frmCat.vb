' Lists, adds, edits and deletes rows of the CATEGORIA table through the gricat grid, whose cells
' hold the ID, the description and a selection checkbox. Loading the form applies the saved theme
' and fills the grid. Adding inserts the text box value, while the delete and update buttons act
' only on checked rows. Each database step opens the shared connection through OpenConexion and
' closes it after its Try block, even when mensajeError reported a failure.
Imports System.Data.SqlClient

Public Class frmCat
    Private sqladapter As SqlDataAdapter
    Private _datatable As DataTable
    Private _sqlcommand As SqlCommand
    Private Sub frmCat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
        muestra_detalle()
    End Sub
    ''' <summary>
    ''' Only the "PURPLE" and "OSCURO" settings change the button colours; any other value keeps the
    ''' designer colours.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnAdd.BackColor = PURPLE
            btnUP.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnAdd.BackColor = OSCURO
            btnUP.BackColor = OSCURO_BTN
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' An empty description is rejected before any connection is opened.
        If txtCat.Text = "" Then
            frmprincial.muestraMSG("E", "Ingrese dato para grabar")
            Return
        End If
        INSERT()
    End Sub
    Private Sub INSERT()
        Try
            Dim sql As String = "insert into CATEGORIA values(@descrip)"
            OpenConexion()
            _sqlcommand = New SqlCommand(sql, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@descrip", txtCat.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Grabacion Correcta")
            gricat.Rows.Clear()
            muestra_detalle()
            txtCat.Text = ""
            txtCat.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Sits after the Try block, so the connection is closed even when the insert failed.
        _Conexion.Close()
    End Sub

    Private Sub muestra_detalle()
        Try
            ' Clearing first keeps a reload from appending the same rows twice.
            gricat.Rows.Clear()
            Dim sql As String = "SELECT * from CATEGORIA"
            OpenConexion()
            sqladapter = New SqlDataAdapter(sql, _Conexion)
            _datatable = New DataTable
            sqladapter.Fill(_datatable)
            For i As Integer = 0 To _datatable.Rows.Count - 1
                ' Copies the first two columns of each table row into the ID and description
                ' cells, and the checkbox starts unchecked.
                gricat.Rows.Add(_datatable.Rows(i)(0).ToString, _datatable.Rows(i)(1).ToString, False)
            Next
            ' Locking the ID cells keeps edits from changing the key that the update and delete
            ' statements match on.
            gricat.Columns(0).ReadOnly = True
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub btndel_Click(sender As Object, e As EventArgs) Handles btndel.Click
        Dim x As Integer
        Try
            OpenConexion()
            Dim sql As String = "delete from CATEGORIA WHERE ID = @id"
            ' x counts checked rows, including ones with an empty ID that send no statement;
            ' checking two saved rows runs two deletes and leaves x at 2.
            For i As Integer = 0 To gricat.RowCount - 1
                If gricat.Rows(i).Cells(2).Value = True Then
                    If gricat.Rows(i).Cells(0).Value <> "" Then
                        _sqlcommand = New SqlCommand(sql, _Conexion)
                        _sqlcommand.Parameters.AddWithValue("@id", Convert.ToString(gricat.Rows(i).Cells(0).Value))
                        _sqlcommand.ExecuteNonQuery()
                    End If
                    x = x + 1
                End If
            Next
            If x > 0 Then
                frmprincial.muestraMSG("S", "Los registros seleccionados fueron eliminados..")
                muestra_detalle()
            Else
                frmprincial.muestraMSG("E", "Seleccione uno o mas registros..")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub btnUP_Click(sender As Object, e As EventArgs) Handles btnUP.Click
        Dim x As Integer
        Try
            OpenConexion()
            Dim n As String = "update from CATEGORIA WHERE ID = "
            For i As Integer = 0 To gricat.RowCount - 1
                If gricat.Rows(i).Cells(2).Value = True Then
                    If gricat.Rows(i).Cells(0).Value <> "" Then
                        ' Only checked rows are written, so a description edited in the grid is
                        ' saved only if its row is also checked.
                        Dim sql As String = "update CATEGORIA set DESCRIP = @descrip  WHERE ID = @id"
                        _sqlcommand = New SqlCommand((sql), _Conexion)
                        _sqlcommand.Parameters.AddWithValue("@descrip", Convert.ToString(gricat.Rows(i).Cells(1).Value))
                        _sqlcommand.Parameters.AddWithValue("@id", Convert.ToString(gricat.Rows(i).Cells(0).Value))
                        _sqlcommand.ExecuteNonQuery()
                    End If
                    x = x + 1
                End If
            Next
            ' No reload follows, since the grid already shows the edited descriptions.
            If x > 0 Then
                frmprincial.muestraMSG("S", "Los registros seleccionados fueron actualizados..")
            Else
                frmprincial.muestraMSG("E", "Seleccione uno o mas registros..")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Public so another form can show the close button, whose handler closes this form.
    ''' </summary>
    Public Sub activa_close()
        closep.Visible = True
    End Sub
End Class
