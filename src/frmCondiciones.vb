Imports System.Data.SqlClient

''' <summary>
''' Keeps the payment conditions (CONDICIONES_PAGO: ID, DESCRIP, PLAZO) in one grid. New rows come
''' from two text boxes. Delete and update act on the rows whose box in cell 3 is checked. Every
''' operation opens the shared connection and closes it afterwards, whether or not it failed.
''' </summary>
Public Class frmCondiciones
    Private sqladapter As SqlDataAdapter
    Private _datatable As DataTable
    Private _sqlcommand As SqlCommand
    Private Sub frmCondiciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
        muestra_detalle()
    End Sub
    ''' <summary>
    ''' Only the add and update buttons are recoloured; btndel keeps its designer colour. Themes
    ''' other than PURPLE and OSCURO change nothing.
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

    ''' <summary>
    ''' Both fields are checked before INSERT runs, so it is never reached with either box empty. Or
    ''' evaluates both sides, which is harmless here.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If txtdes.Text = "" Or txtplazo.Text = "" Then
            frmprincial.muestraMSG("E", "Ingrese descripcion y plazo para grabar")
            Return
        End If
        INSERT()
    End Sub
    Private Sub INSERT()
        Try
            Dim sql As String = "insert into CONDICIONES_PAGO (DESCRIP, PLAZO) values(@descrip, @plazo)"
            OpenConexion()
            _sqlcommand = New SqlCommand(sql, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@descrip", txtdes.Text)
            ' The term travels as the string typed; keys in txtplazo go through NUMEROS.
            _sqlcommand.Parameters.AddWithValue("@plazo", txtplazo.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Grabacion Correcta")
            ' muestra_detalle closes the connection when it ends, so the Close after the Try finds
            ' it closed. The boxes are cleared only after a successful insert.
            muestra_detalle()
            txtdes.Text = ""
            txtplazo.Text = ""
            txtdes.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' The grid is cleared first, so a failed read leaves it empty. The fourth value, False, is the
    ''' unchecked box that btndel and btnUP read as cell 3.
    ''' </summary>
    Private Sub muestra_detalle()
        Try
            gricondi.Rows.Clear()
            OpenConexion()
            sqladapter = New SqlDataAdapter("SELECT ID, DESCRIP, PLAZO from CONDICIONES_PAGO", _Conexion)
            _datatable = New DataTable
            sqladapter.Fill(_datatable)
            For i As Integer = 0 To _datatable.Rows.Count - 1
                gricondi.Rows.Add(_datatable.Rows(i)(0).ToString, _datatable.Rows(i)(1).ToString, _datatable.Rows(i)(2).ToString, False)
            Next
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Each checked row is deleted by its own command, with no transaction. For example, with rows
    ''' 2 and 3 of three checked, two DELETEs run, x ends at 2, and the grid is reloaded. A failure
    ''' partway keeps the earlier deletes and skips the reload.
    ''' </summary>
    Private Sub btndel_Click(sender As Object, e As EventArgs) Handles btndel.Click
        Dim x As Integer
        Try
            OpenConexion()
            For i As Integer = 0 To gricondi.RowCount - 1
                ' Cell 3 is the "#" checkbox column; only checked rows are acted on.
                If gricondi.Rows(i).Cells(3).Value = True Then
                    _sqlcommand = New SqlCommand("delete from CONDICIONES_PAGO WHERE ID = @id", _Conexion)
                    _sqlcommand.Parameters.AddWithValue("@id", Convert.ToString(gricondi.Rows(i).Cells(0).Value))
                    _sqlcommand.ExecuteNonQuery()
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

    ''' <summary>
    ''' Writes DESCRIP and PLAZO back exactly as edited in cells 1 and 2. The grid is not reloaded,
    ''' since it already shows those values. An exception partway leaves the rows already updated
    ''' changed.
    ''' </summary>
    Private Sub btnUP_Click(sender As Object, e As EventArgs) Handles btnUP.Click
        Dim x As Integer
        Try
            OpenConexion()
            For i As Integer = 0 To gricondi.RowCount - 1
                If gricondi.Rows(i).Cells(3).Value = True Then
                    _sqlcommand = New SqlCommand("update CONDICIONES_PAGO set DESCRIP = @descrip, PLAZO = @plazo WHERE ID = @id", _Conexion)
                    _sqlcommand.Parameters.AddWithValue("@descrip", Convert.ToString(gricondi.Rows(i).Cells(1).Value))
                    _sqlcommand.Parameters.AddWithValue("@plazo", Convert.ToString(gricondi.Rows(i).Cells(2).Value))
                    _sqlcommand.Parameters.AddWithValue("@id", Convert.ToString(gricondi.Rows(i).Cells(0).Value))
                    _sqlcommand.ExecuteNonQuery()
                    x = x + 1
                End If
            Next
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

    ''' <summary>
    ''' Key filtering for the term box is left to the shared NUMEROS routine, which receives the
    ''' event arguments.
    ''' </summary>
    Private Sub txtplazo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtplazo.KeyPress
        NUMEROS(e)
    End Sub
End Class
