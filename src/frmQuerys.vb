' Runs the SQL text passed to the constructor and shows the returned rows in a grid colored by the
' saved theme.
Imports System.Data.SqlClient
Public Class frmQuerys
    Dim _sqldataadapter As SqlDataAdapter
    Dim _datatable As DataTable
    Sub New(query As String) 'CONSTRUCTOR DEL FORMULARIO

        InitializeComponent()
        TEMA()
        ' This runs after InitializeComponent because it sets gridDet.DataSource.
        resultado(query)

    End Sub
    Private Sub resultado(query As String)
        Try
            OpenConexion()
            _sqldataadapter = New SqlDataAdapter(query, _Conexion)
            _datatable = New DataTable
            _sqldataadapter.Fill(_datatable)
            Me.gridDet.DataSource = _datatable
        Catch ex As Exception
            mensajeError(ex)

        End Try
        ' The connection closes even when the query fails.
        _Conexion.Close()
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub
    Private Sub TEMA()
        ' Any other theme value keeps the designer colors.
        If My.Settings.tema = "PURPLE" Then

            BunifuSeparator1.LineColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then

            BunifuSeparator1.LineColor = OSCURO
            gridDet.HeaderBgColor = OSCURO
        End If
    End Sub
End Class
