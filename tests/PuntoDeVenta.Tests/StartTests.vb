''' <summary>S1-S4: the start, the login and the main window.</summary>
Public Class StartTests
    <Fact>
    Public Sub WithoutLicenceTheDialogRefusesAnyKeyAndClosingEndsTheProgram()
        Ui.Reset()
        ' The refusal is read inside the handler, while the dialog is still open; after main
        ' returns, FRMLIC is no longer visible.
        Dim refusal As String = Nothing
        ' The handler for frmlicencia types a key, presses btnActivar, records lblmsg and then
        ' closes the dialog through closep. Closing through closep is the path this test checks.
        Ui.OnDialog("frmlicencia", Sub(f)
                                       Dim lic = CType(f, frmlicencia)
                                       lic.txtclave.Text = "AAAA-BBBB-CCCC-DDDD"
                                       lic.btnActivar.PerformClick()
                                       refusal = lic.lblmsg.Text
                                       lic.closep.PerformClick()
                                   End Sub)
        ' Once main returns, neither a login window nor a main window may be visible, so refusing
        ' the licence and closing the dialog ends the start.
        clsInicio.main()
        Assert.Equal("Clave de licencia no valida. Solicite una licencia al contacto indicado.", refusal)
        Assert.False(FRMLIC.Visible)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.Visible AndAlso (TypeOf f Is frmLogin OrElse TypeOf f Is frmPrincipal))
    End Sub

    <Fact>
    Public Sub LoginShowsUserNameCompanyTitlesAndDashboardAndRefusesAWrongPassword()
        Ui.Login()
        ' The printing data is saved first with unique titles, so lblT1 and lblT2 after login can
        ' only match values written by this test.
        Dim datos = CType(Given.OpenAdmin(Function(a) a.btnDI), frmDatosImpr)
        Dim t1 = Ui.Unique("Empresa "), t2 = Ui.Unique("Sucursal ")
        datos.txt1.Text = "Empresa S.A."
        datos.txt2.Text = "RUC 80000001-2"
        datos.txt3.Text = "Asuncion"
        datos.txtT1.Text = t1
        datos.txtT2.Text = t2
        datos.btnUPAL.PerformClick()

        ' A wrong password yields Nothing and keeps the login window up with its refusal message.
        Assert.Null(Ui.Login("admin", "wrong"))
        Assert.Equal("Usuario o contraseña incorrectos", mdlGral.login.lblmsg.Text)
        Assert.True(mdlGral.login.Visible)

        Dim p = Ui.Login()
        ' If the main window is missing, the failure text carries the login label and every
        ' message shown, which tells why.
        Assert.True(p IsNot Nothing AndAlso p.Visible, mdlGral.login.lblmsg.Text & " | " & String.Join(" | ", Ui.Messages))
        Assert.False(mdlGral.login.Visible)
        Assert.Equal("admin", Usuario)
        Assert.Equal("Administrador", p.lblnombre.Text)
        Assert.Equal(t1, p.lblT1.Text)
        Assert.Equal(t2, p.lblT2.Text)
        ' After login, the dashboard is the first control hosted in PanelFrm.
        Assert.IsType(Of frmDashboard)(p.PanelFrm.Controls(0))
    End Sub

    <Fact>
    Public Sub UserChangesOwnPasswordAndLogsInWithTheNewOne()
        ' The new user has password clave1 and rights on frmDashboard only. lblnombre shows
        ' "Usuario " followed by the user name.
        Dim user = Steps.NewUser("clave1", "frmDashboard")
        Dim p = Ui.Login(user, "clave1")
        Assert.Equal("Usuario " & user, p.lblnombre.Text)
        ' The handler writes the same value in both boxes and saves. The main window's lblmsg then
        ' reports the change.
        Ui.OnDialog("frmResetPassw", Sub(f)
                                         Dim r = CType(f, frmResetPassw)
                                         r.txtpass.Text = "nueva2"
                                         r.txtpass2.Text = "nueva2"
                                         r.btnG.PerformClick()
                                     End Sub)
        p.btnusr.PerformClick()
        Assert.Equal("Contraseña Actualizada", p.lblmsg.Text)

        ' After the change the old password is refused and the new one accepted, and Usuario
        ' follows the last successful login.
        Assert.Null(Ui.Login(user, "clave1"))
        Assert.NotNull(Ui.Login(user, "nueva2"))
        Assert.Equal(user, Usuario)
    End Sub

    <Fact>
    Public Sub PasswordChangeIsRefusedWhenEmptyOrNotRepeated()
        Dim user = Steps.NewUser("clave1", "frmDashboard")
        Dim p = Ui.Login(user, "clave1")
        Dim shown As New List(Of String)
        ' In one dialog, a save with both boxes empty and then a save with two different values
        ' each leave a message on the main window's label. The dialog stays visible until closep
        ' closes it.
        Ui.OnDialog("frmResetPassw", Sub(f)
                                         Dim r = CType(f, frmResetPassw)
                                         r.btnG.PerformClick()
                                         shown.Add(p.lblmsg.Text)
                                         r.txtpass.Text = "uno"
                                         r.txtpass2.Text = "dos"
                                         r.btnG.PerformClick()
                                         shown.Add(p.lblmsg.Text)
                                         shown.Add(r.Visible.ToString())
                                         r.closep.PerformClick()
                                     End Sub)
        p.btnusr.PerformClick()
        Assert.Equal({"Campo obligatorio 'Contraseña'", "Las contraseñas no coinciden", "True"}, shown)
        ' Both refused attempts leave clave1 in force.
        Assert.NotNull(Ui.Login(user, "clave1"))
    End Sub

    <Fact>
    Public Sub ScreenWithoutRightsIsRefusedWithAStatusMessage()
        ' The user may open the dashboard and articles, but not the screen behind btnSN.
        Dim user = Steps.NewUser("clave1", "frmDashboard", "frmArticulos")
        Dim p = Ui.Login(user, "clave1")
        Dim hosted = p.PanelFrm.Controls(0)
        p.btnSN.PerformClick()
        Ui.Pump()
        Assert.Equal("No posee permiso para abrir el formulario., comuniquese con su administrador..", p.lblmsg.Text)
        ' The refused screen leaves the hosted dashboard in place as the same control.
        Assert.Same(hosted, p.PanelFrm.Controls(0))
        p.btnInv.PerformClick()
        ' Through btnInv and then Button19, the permitted article screen replaces the dashboard in
        ' PanelFrm.
        p.Button19.PerformClick()
        Ui.Pump()
        Assert.IsType(Of frmArticulos)(p.PanelFrm.Controls(0))
    End Sub
End Class
