' On load, the form colors btnG from the saved tema setting: PURPLE or OSCURO select matching
' colors, and any other value leaves the default.
Imports CrystalDecisions.CrystalReports.Engine
Imports ns1
Public Class frmVendedor
    Private Sub frmVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
    End Sub
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO
        End If
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click

    End Sub
End Class
