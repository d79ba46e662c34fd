''' <summary>
''' Lets the user choose a start and end date with one shared calendar, then opens a modal A4 report
''' window for that period. The tipo code given to the constructor picks the report key passed to
''' frmReportes_A4 (VP, CP, RMC or AV); any other code opens nothing. The campo field remembers
''' which date button was pressed last, so the calendar's selection goes into the matching text box.
''' Both dates must be filled in before a report opens.
''' </summary>
Public Class frmResumenMov
    Dim campo, tip As String
    Public Sub New(ByVal tipo As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        tip = tipo
    End Sub

    Private Sub btndesde_Click(sender As Object, e As EventArgs) Handles btndesde.Click
        campo = "D"
        calendar.Visible = True
    End Sub

    Private Sub btnHasta_Click(sender As Object, e As EventArgs) Handles btnHasta.Click
        campo = "H"
        calendar.Visible = True
    End Sub

    Private Sub calendar_DateSelected(sender As Object, e As DateRangeEventArgs) Handles calendar.DateSelected
        ' Any campo other than "D", including the unset value before either button is pressed,
        ' writes the end date.
        If campo = "D" Then
            ' The selected Date is turned into text implicitly, so its format follows the current
            ' culture.
            txtdes.Text = calendar.SelectionStart
        Else
            txthas.Text = calendar.SelectionStart
        End If
        calendar.Visible = False
    End Sub

    Private Sub btnopen_Click(sender As Object, e As EventArgs) Handles btnopen.Click
        ' Only emptiness is checked; the order of the two dates and their format are not checked
        ' here.
        If txtdes.Text = "" Or txthas.Text = "" Then
            frmprincial.muestraMSG("E", "Periodo de fecha es obligatorio")
            Exit Sub
        End If
        OPEN_REPORT()
    End Sub

    Private Sub OPEN_REPORT()
        Cursor.Current = Cursors.WaitCursor
        If tip = "VP" Then
            Dim f As New frmReportes_A4("", "VENPER")
            f.desde = txtdes.Text
            f.hasta = txthas.Text
            f.carga_formulario()
            ' ShowDialog blocks until the report window closes, so the wait cursor is reset only
            ' afterwards.
            f.ShowDialog()
            f.Dispose()
        ElseIf tip = "CP" Then
            Dim f As New frmReportes_A4("", "COMPER")
            f.desde = txtdes.Text
            f.hasta = txthas.Text
            f.carga_formulario()
            f.ShowDialog()
            f.Dispose()
        ElseIf tip = "RMC" Then
            Dim f As New frmReportes_A4("", "RESUM")
            f.desde = txtdes.Text
            f.hasta = txthas.Text
            f.carga_formulario()
            f.ShowDialog()
            f.Dispose()
        ElseIf tip = "AV" Then
            Dim f As New frmReportes_A4("", "ARTV")
            f.desde = txtdes.Text
            f.hasta = txthas.Text
            f.carga_formulario()
            f.ShowDialog()
            f.Dispose()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub

    Private Sub frmResumenMov_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
    End Sub

    Private Sub TEMA()
        ' Any theme other than PURPLE or OSCURO keeps the designer's colours.
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnopen.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnopen.BackColor = OSCURO
        End If
    End Sub
End Class
