''' <summary>
''' Passes the ticket number typed in txtnum to a new frmReporte, whose constructor does the
''' printing. Any exception it raises goes to mensajeError instead of escaping the click. The form
''' stays open afterwards, so another number can be entered.
''' </summary>
Public Class frmTicket
    Private Sub btnopen_Click(sender As Object, e As EventArgs) Handles btnopen.Click
        ' frmReporte prints from its constructor and itself refuses an empty number.
        Try
            Dim frm As New frmReporte(txtnum.Text)
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub

    Private Sub frmTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnopen.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnopen.BackColor = OSCURO
        End If
        txtnum.Focus()
    End Sub
End Class
