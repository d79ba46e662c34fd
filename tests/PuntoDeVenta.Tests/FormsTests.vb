''' <summary>S4: every screen opens from where the program opens it, without an error message.</summary>
Public Class FormsTests
    ''' <summary>
    ''' Walks the main menu in order and collects every failure before one assertion, so a single
    ''' run reports all broken screens.
    ''' </summary>
    <Fact>
    Public Sub MenuOpensEveryScreen()
        Dim p = Ui.Login()
        Dim fails As New List(Of String)
        ' Right after login the dashboard must already be hosted.
        Hosted(p.PanelFrm, "frmDashboard", fails)
        ' A submenu opens before its buttons can be clicked, as a user does.
        Dim clicks As New List(Of Tuple(Of Button, String)) From {
            Tuple.Create(CType(p.btnSN, Button), "frmSocioNegocio"),
            Tuple.Create(CType(p.btnrep, Button), "frmListaReport"),
            Tuple.Create(CType(p.btnAdm, Button), "frmAdmin"),
            Tuple.Create(CType(p.btnven, Button), "panelVen"),
            Tuple.Create(p.Button4, "frmPedidos"),
            Tuple.Create(p.Button16, "frmVentasFactura"),
            Tuple.Create(CType(p.btnCom, Button), "panelCom"),
            Tuple.Create(p.Button7, "frmcompras"),
            Tuple.Create(CType(p.btnpag, Button), "panelPag"),
            Tuple.Create(p.Button10, "frmpagosEfectuado"),
            Tuple.Create(p.Button11, "FrmRecibos"),
            Tuple.Create(CType(p.btnInv, Button), "panelInv"),
            Tuple.Create(p.Button19, "frmArticulos"),
            Tuple.Create(p.Button18, "frmEnt_Articulos"),
            Tuple.Create(CType(p.btndasb, Button), "frmDashboard")}
        For Each c In clicks
            Click(c.Item1, fails)
            ' Submenu buttons (names starting "panel") must leave their panel visible and enabled;
            ' every other button must host the named form in PanelFrm.
            If c.Item2.StartsWith("panel") Then
                ' Controls.Find searches child controls too; indexing (0) throws if the panel is
                ' not found.
                Dim submenu = p.Controls.Find(c.Item2, True)(0)
                If Not (submenu.Visible AndAlso submenu.Enabled) Then fails.Add(c.Item2 & " stays closed")
            Else
                Hosted(p.PanelFrm, c.Item2, fails)
            End If
        Next
        ' The sales screen (Button3) needs an invoice series to load.
        Ui.Messages.Clear()
        ' Messages were cleared just before, so only those raised while opening the sales screen
        ' count.
        Given.SalesScreen()
        Hosted(p.PanelFrm, "frmVentasC", fails)
        If Ui.Messages.Count > 0 Then fails.Add("Button3: " & String.Join(" | ", Ui.Messages))
        Assert.True(fails.Count = 0, String.Join(vbLf, fails))
    End Sub

    <Fact>
    Public Sub AdministrationOpensEveryScreen()
        Dim p = Ui.Login()
        Dim adm = CType(Ui.Open(p.btnAdm), frmAdmin)
        Ui.Pump(300) ' its timer brings the button panel into view
        Dim fails As New List(Of String)
        For Each c In {Tuple.Create(adm.btnTimE, "frmTimEmpresa"), Tuple.Create(adm.btncond, "frmCondiciones"),
                       Tuple.Create(adm.btnalm, "frmAlm_Ubi"), Tuple.Create(adm.btncat, "frmCat"),
                       Tuple.Create(adm.btntimp, "frmTimbradoProv"), Tuple.Create(adm.btnUser, "frmUser"),
                       Tuple.Create(adm.btnvend, "frmVendedor"), Tuple.Create(adm.btnDI, "frmDatosImpr"),
                       Tuple.Create(adm.btnMI, "frmMigracion"), Tuple.Create(adm.btnGCB, "frmCodBarras")}
            ' Each frmAdmin button must host its screen in pnlP without an exception or a message
            ' box.
            Click(c.Item1, fails)
            Hosted(adm.pnlP, c.Item2, fails)
        Next
        Assert.True(fails.Count = 0, String.Join(vbLf, fails))
    End Sub

    <Fact>
    Public Sub ReportListOpensEveryDialog()
        Dim p = Ui.Login()
        Dim rep = CType(Ui.Open(p.btnrep), frmListaReport)
        Ui.Pump(800) ' the button panel slides in
        Dim fails As New List(Of String)
        ' Two buttons share frmParamCliProv and four share frmResumenMov; each click is checked
        ' with a fresh handler of its own.
        For Each c In {Tuple.Create(rep.Button1, "frmreimpresion"), Tuple.Create(rep.btnTimE, "frmTicket"),
                       Tuple.Create(rep.Button4, "frmParamArt"), Tuple.Create(rep.Button3, "frmParamCliProv"),
                       Tuple.Create(rep.Button2, "frmParamCliProv"), Tuple.Create(rep.btnResum, "frmResumenMov"),
                       Tuple.Create(rep.btnVP, "frmResumenMov"), Tuple.Create(rep.btnCP, "frmResumenMov"),
                       Tuple.Create(rep.btnAV, "frmResumenMov")}
            ' The handler records whether the dialog was visible, then closes it so the click can
            ' return.
            Dim shown = False
            Ui.OnDialog(c.Item2, Sub(d)
                                     shown = d.Visible
                                     d.Close()
                                 End Sub)
            Click(c.Item1, fails)
            If Not shown Then fails.Add(c.Item1.Name & ": " & c.Item2 & " not shown")
        Next
        Assert.True(fails.Count = 0, String.Join(vbLf, fails))
    End Sub

    ''' <summary>Clicks the button; an exception or a message box is a failure.</summary>
    Private Shared Sub Click(b As Button, fails As List(Of String))
        ' Cleared so that only messages raised by this click count.
        Ui.Messages.Clear()
        Try
            b.PerformClick()
            ' Pump processes what the click queued before the messages are checked.
            Ui.Pump()
        Catch ex As Exception
            fails.Add(b.Name & ": " & ex.ToString())
        End Try
        If Ui.Messages.Count > 0 Then fails.Add(b.Name & ": " & String.Join(" | ", Ui.Messages))
    End Sub

    ''' <summary>The panel hosts that form, shown.</summary>
    Private Shared Sub Hosted(panel As Control, name As String, fails As List(Of String))
        ' An empty panel, or a first child that is not a Form, gives Nothing.
        Dim f = If(panel.Controls.Count = 0, Nothing, TryCast(panel.Controls(0), Form))
        ' Fails when the first child is missing, is another form, or is hidden.
        If f Is Nothing OrElse f.Name <> name OrElse Not f.Visible Then
            fails.Add(name & " not hosted (" & If(f Is Nothing, "nothing", f.Name & " Visible=" & f.Visible) & ")")
        End If
    End Sub
End Class
