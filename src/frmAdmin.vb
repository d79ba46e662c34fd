''' <summary>
''' Hosts an admin screen whose menu buttons each create a new child form and embed it in pnlP
''' through CargaFormulario, which disposes the form already there so only one is shown at a time.
''' On load, TEMA recolors the side panel, Panel1 and the ten menu buttons from the saved theme
''' setting. The first timer tick repeats TEMA, calls muestrapnl.Show with pnladm, and then stops
''' the timer, so that step runs once per load.
''' </summary>
Public Class frmAdmin

    Private Sub btnTimE_Click(ByVal sender As Object, ByVal e As EventArgs)
        CargaFormulario(New frmTimEmpresa)
    End Sub

    Private Sub CargaFormulario(ByVal formU As Form)
        ' Only the control at index 0 is removed and disposed, which releases the previous form
        ' before the new one is added. This relies on the panel holding at most one control, and
        ' it does as long as only this method adds to it.
        If pnlP.Controls.Count > 0 Then
            Dim anterior As Control = pnlP.Controls(0)
            pnlP.Controls.RemoveAt(0)
            anterior.Dispose()
        End If

        With formU
            ' A Form must have TopLevel set to False before it can be added to another control's
            ' Controls collection; otherwise Add throws.
            .TopLevel = False
            .Dock = DockStyle.Fill
            pnlP.Controls.Add(formU)
            .Tag = formU
            .Show()

        End With
    End Sub

    Private Sub frmAdmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
        ' The second TEMA call and the muestrapnl display wait for the first tick, which comes
        ' after Load has returned.
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TEMA()
        muestrapnl.Show(pnladm)
        Timer1.Stop()

    End Sub
    Private Sub TEMA()
        ' The comparison is exact and case-sensitive. Only "PURPLE" or "OSCURO" change any colors;
        ' any other value keeps the designer colors.
        If My.Settings.tema = "PURPLE" Then
            pnladm.BackColor = PURPLE
            ' All four gradient corners get the same color as BackColor, so none of them keeps an
            ' older color.
            pnladm.GradientBottomLeft = PURPLE
            pnladm.GradientBottomRight = PURPLE
            pnladm.GradientTopLeft = PURPLE
            pnladm.GradientTopRight = PURPLE

            Me.Panel1.BackColor = PURPLE

            btnalm.BackColor = PURPLE
            btncat.BackColor = PURPLE
            btncond.BackColor = PURPLE
            btnTimE.BackColor = PURPLE
            btntimp.BackColor = PURPLE
            btnUser.BackColor = PURPLE
            btnvend.BackColor = PURPLE
            btnDI.BackColor = PURPLE
            btnMI.BackColor = PURPLE
            btnGCB.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            pnladm.BackColor = OSCURO
            pnladm.GradientBottomLeft = OSCURO
            pnladm.GradientBottomRight = OSCURO
            pnladm.GradientTopLeft = OSCURO
            pnladm.GradientTopRight = OSCURO

            Me.Panel1.BackColor = OSCURO

            btnalm.BackColor = OSCURO
            btncat.BackColor = OSCURO
            btncond.BackColor = OSCURO
            btnTimE.BackColor = OSCURO
            btntimp.BackColor = OSCURO
            btnUser.BackColor = OSCURO
            btnvend.BackColor = OSCURO
            btnDI.BackColor = OSCURO
            btnMI.BackColor = OSCURO
            btnGCB.BackColor = OSCURO
        End If

    End Sub

    Private Sub btnTimE_Click_1(sender As Object, e As EventArgs) Handles btnTimE.Click
        CargaFormulario(New frmTimEmpresa)
    End Sub

    Private Sub btncond_Click(sender As Object, e As EventArgs) Handles btncond.Click
        CargaFormulario(New frmCondiciones)
    End Sub

    Private Sub btnvend_Click(sender As Object, e As EventArgs) Handles btnvend.Click
        CargaFormulario(New frmVendedor)
    End Sub

    Private Sub btncat_Click(sender As Object, e As EventArgs) Handles btncat.Click
        CargaFormulario(New frmCat)
    End Sub

    Private Sub btnalm_Click(sender As Object, e As EventArgs) Handles btnalm.Click
        CargaFormulario(New frmAlm_Ubi)
    End Sub

    Private Sub btntimp_Click(sender As Object, e As EventArgs) Handles btntimp.Click
        CargaFormulario(New frmTimbradoProv)
    End Sub

    Private Sub btnUser_Click(sender As Object, e As EventArgs) Handles btnUser.Click
        CargaFormulario(New frmUser)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnDI.Click
        CargaFormulario(New frmDatosImpr)
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles btnMI.Click
        CargaFormulario(New frmMigracion)
    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles btnGCB.Click
        CargaFormulario(New frmCodBarras)
    End Sub
End Class
