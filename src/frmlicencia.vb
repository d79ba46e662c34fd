''' <summary>
''' Shown when this machine holds no licence. No key algorithm exists, so every key is refused;
''' clsInicio.main ends when this dialog closes.
''' </summary>
Public Class frmlicencia
    Private Sub frmlicencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnActivar.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnActivar.BackColor = OSCURO
        End If
    End Sub

    Private Sub btnActivar_Click(sender As Object, e As EventArgs) Handles btnActivar.Click
        lblmsg.Text = "Clave de licencia no valida. Solicite una licencia al contacto indicado."
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub
End Class
