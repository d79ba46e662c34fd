' Reprints the report for a register number typed by the user: a non-empty number opens an A4
' report form in CAJA mode as a modal dialog. Load applies the theme and focuses the input box.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmreimpresion
    Private Sub btnopen_Click(sender As Object, e As EventArgs) Handles btnopen.Click
        If txtcaj.Text <> "" Then
            IMPRESION_repote(txtcaj.Text)
        Else
            frmprincial.muestraMSG("E", "Ingrese Numero de Caja")

        End If
    End Sub
    Private Sub IMPRESION_repote(caja As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Using disposes the report form once the dialog closes; any exception from creating,
            ' loading or showing it becomes an error message.
            Using ReporteF As New frmReportes_A4(caja, "CAJA")
                ReporteF.carga_formulario()
                ReporteF.ShowDialog()
            End Using

        Catch ex As Exception
            frmprincial.muestraMSG("E", "No se pudo imprimir la caja: " & ex.Message)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub

    Private Sub frmreimpresion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tema()
        txtcaj.Focus()
    End Sub

    Private Sub tema()
        ' Any other theme value keeps the designer colors.
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnopen.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnopen.BackColor = OSCURO
        End If
    End Sub

End Class
