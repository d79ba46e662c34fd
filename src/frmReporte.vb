' Prints a ticket report straight to the default printer during construction, after applying the
' theme color; an empty ticket number only shows an error.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmReporte
    Sub New(FAC As String)

        ' This call is required by the designer.
        InitializeComponent()
        tema()
        If FAC = "" Then
            frmprincial.muestraMSG("E", "Numero de Ticket obligatorio")
        Else
            Cursor.Current = Cursors.WaitCursor
            ' A new PrinterSettings holds the default printer name.
            Dim Printers As New Printing.PrinterSettings
            Dim Ticket As New Ticket_Factura()
            Try
                Ticket.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
                ' Integer.Parse throws on non-numeric text; the Finally block still closes the
                ' report and resets the cursor, but the exception reaches whoever creates the
                ' form.
                Ticket.SetParameterValue("id", Integer.Parse(FAC))
                Ticket.PrintOptions.PrinterName = Printers.PrinterName
                Ticket.PrintToPrinter(1, False, 0, 0)
            Finally
                Ticket.Close()
                Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub tema()
        If My.Settings.tema = "PURPLE" Then
            separador.LineColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            separador.LineColor = OSCURO

        End If
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub
End Class
