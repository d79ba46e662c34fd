' A reports menu form where each button opens another form modally, waits for it to close, and
' then discards it. Several buttons share one form and differ only in the code string passed to
' its constructor. The constructor applies a color theme chosen by a saved setting. On load, a
' side panel slides into place.
Imports Transitions
Public Class frmListaReport

    ''' <summary>
    ''' TEMA changes panelV, panelI and the buttons, and these exist only after InitializeComponent
    ''' has created them, so calling TEMA earlier would throw a NullReferenceException.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()


        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Call TEMA() 'tema de formulario

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Any exception from opening the reprint window is shown to the user in a message box,
        ' unlike the other buttons.
        Try

            Dim frm As New frmreimpresion

            ' ShowDialog blocks this handler and the menu until the reprint form is closed.
            frm.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub btnTimE_Click(sender As Object, e As EventArgs) Handles btnTimE.Click

        ' Every click builds a new instance, so nothing entered in an earlier opening carries
        ' over.
        Dim frm As New frmTicket
        frm.ShowDialog()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim frm As New frmParamArt
        frm.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The same frmParamCliProv form is opened here with "C" and from Button2 with "P", so any
        ' difference between the two openings comes only from that argument.
        Dim frm As New frmParamCliProv("C")
        frm.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim frm As New frmParamCliProv("P")
        frm.ShowDialog()

    End Sub

    Private Sub btnResum_Click(sender As Object, e As EventArgs) Handles btnResum.Click
        ' frmResumenMov is shared by four buttons, each passing its own code: "RMC" here, then
        ' "VP", "CP" and "AV" in the handlers below.
        Dim frm As New frmResumenMov("RMC")
        frm.ShowDialog()
    End Sub

    Private Sub btnVP_Click(sender As Object, e As EventArgs) Handles btnVP.Click
        Dim frm As New frmResumenMov("VP")
        frm.ShowDialog()
    End Sub

    Private Sub btnCP_Click(sender As Object, e As EventArgs) Handles btnCP.Click

        Dim frm As New frmResumenMov("CP")
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Only "PURPLE" and "OSCURO" are checked. Any other value of My.Settings.tema, including an
    ''' empty one, leaves the designer colors as they are. Both branches restyle the same two panels
    ''' and nine buttons, so a new button must be added to each branch.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            'MORADO
            Me.panelV.GradientBottomLeft = System.Drawing.Color.FromArgb(224, 224, 224)
            Me.panelV.GradientBottomRight = System.Drawing.Color.Purple
            Me.panelV.GradientTopLeft = System.Drawing.Color.FromArgb(99, 29, 155)
            Me.panelV.GradientTopRight = System.Drawing.Color.FromArgb(99, 29, 155)
            Me.panelI.GradientBottomLeft = System.Drawing.Color.FromArgb(224, 224, 224)
            Me.panelI.GradientBottomRight = System.Drawing.Color.Purple
            Me.panelI.GradientTopLeft = System.Drawing.Color.FromArgb(99, 29, 155)
            Me.panelI.GradientTopRight = System.Drawing.Color.FromArgb(99, 29, 155)

            btnTimE.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            ' The hover color is each channel of the pressed color raised slightly (99,69,155
            ' becomes 109,79,170), so hovering looks a little lighter than pressing.
            btnTimE.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            Button1.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            Button1.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            btnResum.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            btnResum.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            Button3.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            Button3.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            Button2.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            Button2.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            btnVP.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            btnVP.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            btnCP.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            btnCP.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            Button4.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            Button4.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)
            btnAV.FlatAppearance.MouseDownBackColor = Color.FromArgb(99, 69, 155)
            btnAV.FlatAppearance.MouseOverBackColor = Color.FromArgb(109, 79, 170)

        ElseIf My.Settings.tema = "OSCURO" Then
            'OSCURO

            Me.panelV.GradientBottomLeft = System.Drawing.Color.Black
            Me.panelV.GradientBottomRight = OSCURO
            Me.panelV.GradientTopLeft = OSCURO
            Me.panelV.GradientTopRight = System.Drawing.Color.Gray
            Me.panelI.GradientBottomLeft = System.Drawing.Color.Black
            Me.panelI.GradientBottomRight = OSCURO
            Me.panelI.GradientTopLeft = OSCURO
            Me.panelI.GradientTopRight = System.Drawing.Color.Gray

            ' In this theme, pressing shows plain gray and hovering reuses the same OSCURO color
            ' as the panel gradients.
            btnTimE.FlatAppearance.MouseDownBackColor = Color.Gray
            btnTimE.FlatAppearance.MouseOverBackColor = OSCURO
            Button1.FlatAppearance.MouseDownBackColor = Color.Gray
            Button1.FlatAppearance.MouseOverBackColor = OSCURO
            btnResum.FlatAppearance.MouseDownBackColor = Color.Gray
            btnResum.FlatAppearance.MouseOverBackColor = OSCURO
            Button3.FlatAppearance.MouseDownBackColor = Color.Gray
            Button3.FlatAppearance.MouseOverBackColor = OSCURO
            Button2.FlatAppearance.MouseDownBackColor = Color.Gray
            Button2.FlatAppearance.MouseOverBackColor = OSCURO
            btnVP.FlatAppearance.MouseDownBackColor = Color.Gray
            btnVP.FlatAppearance.MouseOverBackColor = OSCURO
            btnCP.FlatAppearance.MouseDownBackColor = Color.Gray
            btnCP.FlatAppearance.MouseOverBackColor = OSCURO
            Button4.FlatAppearance.MouseDownBackColor = Color.Gray
            Button4.FlatAppearance.MouseOverBackColor = OSCURO
            btnAV.FlatAppearance.MouseDownBackColor = Color.Gray
            btnAV.FlatAppearance.MouseOverBackColor = OSCURO

        End If

    End Sub

    Private Sub frmListaReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The TransitionType_Linear argument is the duration in milliseconds, so the slide lasts
        ' 700 ms at constant speed.
        Dim trans As Transition = New Transition(New TransitionType_Linear(700))

        ' Panel1 is forced off-screen first, so the animation always starts from -40 whatever the
        ' designer position is. It then moves 55 pixels to reach Left = 15.
        Panel1.Left = -40
        trans.add(Panel1, "Left", 15)
        trans.run()

    End Sub

    Private Sub btnAV_Click(sender As Object, e As EventArgs) Handles btnAV.Click
        ' This is the fourth caller of the shared summary form and passes the "AV" code.
        Dim frm As New frmResumenMov("AV")
        frm.ShowDialog()
    End Sub

End Class
