Imports System.Data.SqlClient

''' <summary>
''' Parameters of the article list: one category or all, and all articles ("INV") or only those
''' with low stock ("INV2").
''' </summary>
Public Class frmParamArt
    Private Sub frmParamArt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnopen.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnopen.BackColor = OSCURO
        End If
        Try
            OpenConexion()
            Dim _datatable As New DataTable
            Dim _sqladapter As New SqlDataAdapter("SELECT ID, DESCRIP FROM CATEGORIA ORDER BY 2", _Conexion)
            _sqladapter.Fill(_datatable)
            ' The first entry, with no ID, stands for every category.
            Dim todas As DataRow = _datatable.NewRow()
            todas("DESCRIP") = "Todas"
            _datatable.Rows.InsertAt(todas, 0)
            cmbcat.DataSource = _datatable
            cmbcat.DisplayMember = "DESCRIP"
            cmbcat.ValueMember = "ID"
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub btnopen_Click(sender As Object, e As EventArgs) Handles btnopen.Click
        Cursor.Current = Cursors.WaitCursor
        ' An empty value means every category (frmReportes_A4 turns it into its "x" marker).
        Dim f As New frmReportes_A4(Convert.ToString(cmbcat.SelectedValue), If(chkbajo.Checked, "INV2", "INV"))
        f.carga_formulario()
        f.ShowDialog()
        f.Dispose()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub
End Class
