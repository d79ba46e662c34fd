Imports System.Data.SqlClient

''' <summary>
''' Gives every article without a barcode one made from its code, by the rule of
''' frmArticulos.btncb, and lists what it set.
''' </summary>
Public Class frmCodBarras
    Private _sqladapter As SqlDataAdapter
    Private _datatable As DataTable
    Private _sqlcommand As SqlCommand
    Private Sub frmCodBarras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO
        End If
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        Try
            gricb.Rows.Clear()
            OpenConexion()
            _sqladapter = New SqlDataAdapter("SELECT CODIGO, DESCRIP FROM ARTICULO WHERE COD_BARRA IS NULL OR COD_BARRA = ''", _Conexion)
            _datatable = New DataTable
            _sqladapter.Fill(_datatable)
            For i As Integer = 0 To _datatable.Rows.Count - 1
                Dim cod As String = _datatable.Rows(i)(0).ToString
                Dim cb As String
                ' Same rule as frmArticulos.btncb: a 13-character code is the barcode itself,
                ' any other is padded or cut to 12 characters.
                If cod.Length = 13 Then
                    cb = cod
                Else
                    cb = cod.PadRight(12, "0"c).Substring(0, 12)
                End If
                _sqlcommand = New SqlCommand("UPDATE ARTICULO SET COD_BARRA = @cb WHERE CODIGO = @cod", _Conexion)
                _sqlcommand.Parameters.AddWithValue("@cb", cb)
                _sqlcommand.Parameters.AddWithValue("@cod", cod)
                _sqlcommand.ExecuteNonQuery()
                gricb.Rows.Add(cod, _datatable.Rows(i)(1).ToString, cb)
            Next
            If _datatable.Rows.Count > 0 Then
                frmprincial.muestraMSG("S", "Codigos de barras generados: " & _datatable.Rows.Count)
            Else
                frmprincial.muestraMSG("E", "No hay articulos sin codigo de barras..")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
End Class
