Imports System.Data.SqlClient

''' <summary>
''' Keeps the warehouses (ALMACEN) and the locations (UBICACION) the way frmCat keeps the
''' categories; both tables hold ID and DESCRIP.
''' </summary>
Public Class frmAlm_Ubi
    Private sqladapter As SqlDataAdapter
    Private _datatable As DataTable
    Private _sqlcommand As SqlCommand
    ''' <summary>
    ''' Sets the theme first, then fills each grid with its own query; every query opens the shared
    ''' connection and closes it again.
    ''' </summary>
    Private Sub frmAlm_Ubi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
        muestra_detalle("ALMACEN", grialm)
        muestra_detalle("UBICACION", griubi)
    End Sub
    ''' <summary>
    ''' Only the add and update buttons are recoloured, so the delete buttons keep their designer
    ''' colours. Under OSCURO the update buttons take OSCURO_BTN rather than OSCURO. Any other theme
    ''' value leaves every designer colour.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnAddAlm.BackColor = PURPLE
            btnUpAlm.BackColor = PURPLE
            btnAddUbi.BackColor = PURPLE
            btnUpUbi.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnAddAlm.BackColor = OSCURO
            btnUpAlm.BackColor = OSCURO_BTN
            btnAddUbi.BackColor = OSCURO
            btnUpUbi.BackColor = OSCURO_BTN
        End If
    End Sub

    ' The table names below are fixed by each button; only values travel as parameters.
    Private Sub muestra_detalle(tabla As String, grid As DataGridView)
        Try
            grid.Rows.Clear()
            OpenConexion()
            sqladapter = New SqlDataAdapter("SELECT ID, DESCRIP from " & tabla, _Conexion)
            _datatable = New DataTable
            sqladapter.Fill(_datatable)
            For i As Integer = 0 To _datatable.Rows.Count - 1
                ' The column order is ID, DESCRIP, then an unchecked "#" box. marcados relies on
                ' reading these as cells 0, 1 and 2.
                grid.Rows.Add(_datatable.Rows(i)(0).ToString, _datatable.Rows(i)(1).ToString, False)
            Next
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' ID is not supplied; only DESCRIP is inserted, so the table itself gives the ID. An empty box
    ''' is refused before any connection opens, but a box holding only spaces passes.
    ''' </summary>
    Private Sub INSERT(tabla As String, txt As TextBox, grid As DataGridView)
        If txt.Text = "" Then
            frmprincial.muestraMSG("E", "Ingrese dato para grabar")
            Return
        End If
        Try
            OpenConexion()
            _sqlcommand = New SqlCommand("insert into " & tabla & " (DESCRIP) values(@descrip)", _Conexion)
            _sqlcommand.Parameters.AddWithValue("@descrip", txt.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Grabacion Correcta")
            ' muestra_detalle closes the shared connection itself when it ends, so the Close below
            ' finds it already closed. Closing a closed SqlConnection does nothing.
            muestra_detalle(tabla, grid)
            ' The box is cleared only after a successful insert, so text that failed to save stays
            ' there to try again.
            txt.Text = ""
            txt.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Deletes (borrar True) or renames the rows whose "#" box is checked.
    ''' </summary>
    Private Sub marcados(tabla As String, grid As DataGridView, borrar As Boolean)
        Dim x As Integer
        Try
            OpenConexion()
            For i As Integer = 0 To grid.RowCount - 1
                ' Cell 2 is the "#" box that muestra_detalle fills with False.
                If grid.Rows(i).Cells(2).Value = True Then
                    If borrar Then
                        _sqlcommand = New SqlCommand("delete from " & tabla & " WHERE ID = @id", _Conexion)
                    Else
                        _sqlcommand = New SqlCommand("update " & tabla & " set DESCRIP = @descrip WHERE ID = @id", _Conexion)
                        ' The description sent is the text as edited in the grid's cell 1, not
                        ' anything read back from the table.
                        _sqlcommand.Parameters.AddWithValue("@descrip", Convert.ToString(grid.Rows(i).Cells(1).Value))
                    End If
                    _sqlcommand.Parameters.AddWithValue("@id", Convert.ToString(grid.Rows(i).Cells(0).Value))
                    _sqlcommand.ExecuteNonQuery()
                    x = x + 1
                End If
            Next
            ' When x is 0, no box was checked and no statement ran.
            If x = 0 Then
                frmprincial.muestraMSG("E", "Seleccione uno o mas registros..")
            ElseIf borrar Then
                frmprincial.muestraMSG("S", "Los registros seleccionados fueron eliminados..")
                muestra_detalle(tabla, grid)
            Else
                frmprincial.muestraMSG("S", "Los registros seleccionados fueron actualizados..")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub btnAddAlm_Click(sender As Object, e As EventArgs) Handles btnAddAlm.Click
        INSERT("ALMACEN", txtalm, grialm)
    End Sub

    Private Sub btnAddUbi_Click(sender As Object, e As EventArgs) Handles btnAddUbi.Click
        INSERT("UBICACION", txtubi, griubi)
    End Sub

    ''' <summary>
    ''' Delete and update share marcados; the Boolean argument chooses the statement.
    ''' </summary>
    Private Sub btnDelAlm_Click(sender As Object, e As EventArgs) Handles btnDelAlm.Click
        marcados("ALMACEN", grialm, True)
    End Sub

    Private Sub btnDelUbi_Click(sender As Object, e As EventArgs) Handles btnDelUbi.Click
        marcados("UBICACION", griubi, True)
    End Sub

    Private Sub btnUpAlm_Click(sender As Object, e As EventArgs) Handles btnUpAlm.Click
        marcados("ALMACEN", grialm, False)
    End Sub

    Private Sub btnUpUbi_Click(sender As Object, e As EventArgs) Handles btnUpUbi.Click
        marcados("UBICACION", griubi, False)
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Callers use this to reveal closep; the form never makes it visible on its own.
    ''' </summary>
    Public Sub activa_close()
        closep.Visible = True
    End Sub
End Class
