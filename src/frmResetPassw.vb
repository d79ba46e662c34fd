Imports System.Data.SqlClient

''' <summary>
''' The logged-in user (Usuario) sets a new password, typed twice.
''' </summary>
Public Class frmResetPassw
    Private _sqlcommand As SqlCommand
    Private Sub frmResetPassw_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnG.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnG.BackColor = OSCURO
        End If
        ' nomUsuario is only shown here; the update below matches on Usuario.
        lblusr.Text = "Usuario: " & nomUsuario
        txtpass.Focus()
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        ' Both checks run before any connection opens, so a blank or mismatched entry never
        ' reaches the table.
        If txtpass.Text = "" Or txtpass2.Text = "" Then
            frmprincial.muestraMSG("E", "Campo obligatorio 'Contraseña'")
            Return
        End If
        If txtpass.Text <> txtpass2.Text Then
            frmprincial.muestraMSG("E", "Las contraseñas no coinciden")
            Return
        End If
        Try
            OpenConexion()
            ' PWDENCRYPT runs on the server, so the new password is stored in the form frmLogin
            ' checks with PWDCOMPARE. The number of rows changed is not checked before the success
            ' message.
            _sqlcommand = New SqlCommand("update USUARIO SET PASS = PWDENCRYPT(@pass) WHERE USR_ID = @usr", _Conexion)
            _sqlcommand.Parameters.AddWithValue("@pass", txtpass.Text)
            _sqlcommand.Parameters.AddWithValue("@usr", Usuario)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Contraseña Actualizada")
            ' The form closes only on success; the connection Close below still runs after Close
            ' returns. On failure the form stays open with the typed text.
            Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub
End Class
