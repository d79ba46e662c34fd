' Hosts the main window: a side menu of buttons whose sub-menu panels open and close in place, and
' a content panel that shows one child form at a time. The constructor loads the dashboard; the
' Load handler then fills the screen, saves the message bar's gradient, lays out and themes the
' menu, and reads the header titles. Menu clicks mark the pressed button through ACTIVEBUTTON.
' They then either toggle a sub-menu and restack the menu with ORDEN_MENU, or open a child form
' through CargaFormulario. CargaFormulario checks PERMISOS first. muestraMSG recolors the message
' bar, and the timermsg tick restores the colors saved in Load.
Imports System.Data.SqlClient

Public Class frmPrincipal
    ''' <summary>
    ''' Takes the user value and the display name; the name is both shown in lblnombre and kept in
    ''' nomUsuario. The dashboard is loaded through the silent CargaFormulario2, so if permission is
    ''' denied the panel simply stays empty and no message is shown.
    ''' </summary>
    Public Sub New(ByVal usr As String, ByVal nomb As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Usuario = usr
        lblnombre.Text = nomb
        nomUsuario = nomb
        '' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        picIcon.ImageLocation = ".\imagenes\" + My.Settings.logo
        CargaFormulario2(New frmDashboard)
    End Sub

    Private BtnSMultimo As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Dim btnActive As FontAwesome.Sharp.IconButton
    Dim _sQLDATAREDER As SqlClient.SqlDataReader
    Dim _SQLCOMMAND As SqlClient.SqlCommand
    ''' <summary>
    ''' Starts as an empty Form instead of Nothing, so the first CargaFormulario call can call
    ''' Equals and Close on it without a null check.
    ''' </summary>
    Dim activeform As Windows.Forms.Form = New Windows.Forms.Form
    ''' <summary>
    ''' Hold the message bar's original gradient colors, captured in Load, so timermsg can put them
    ''' back after muestraMSG has painted the bar.
    ''' </summary>
    Dim left1 As Color, richt As Color, top1 As Color, down As Color
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Me
            ' Covers the primary screen's working area, so the taskbar stays visible.
            .Location = Screen.PrimaryScreen.WorkingArea.Location
            .Size = Screen.PrimaryScreen.WorkingArea.Size
        End With
        ' The colors must be saved here, before any muestraMSG call changes them, or the timer
        ' would restore the message colors instead of the originals.
        left1 = panelmsg.GradientBottomLeft
        richt = panelmsg.GradientBottomRight
        down = panelmsg.GradientTopRight
        top1 = panelmsg.GradientTopLeft
        TEMA_PRI()
        UbicaBTNMenus()
        TITULO_SOCIEDAD()
        ACTIVEBUTTON(btndasb, Color.Cyan)

    End Sub

    ''' <summary>
    ''' Reads the first row of DATOS_SOCIEDAD into the two header labels. Extra rows are ignored;
    ''' with no row, or on any error, the labels keep their designer text.
    ''' </summary>
    Private Sub TITULO_SOCIEDAD()
        Try
            OpenConexion()
            _SQLCOMMAND = New SqlClient.SqlCommand("SELECT TITULO1,TITULO2 FROM DATOS_SOCIEDAD", _Conexion)
            _sQLDATAREDER = _SQLCOMMAND.ExecuteReader

            If _sQLDATAREDER.Read Then
                lblT1.Text = _sQLDATAREDER.Item(0).ToString()
                lblT2.Text = _sQLDATAREDER.Item(1).ToString()
            End If
        Catch ex As Exception

        End Try
        ' Runs after the Try block whether it succeeded or not, so the reader and connection are
        ' released even when the query failed.
        If _sQLDATAREDER IsNot Nothing Then
            _sQLDATAREDER.Close()
        End If
        _Conexion.Close()

    End Sub

    ''' <summary>
    ''' Stacks the main menu buttons 35 pixels apart below btnven, with every sub-menu collapsed.
    ''' For example, btnven at Y=120 gives btnCom 155, btnSN 190, btnpag 225, btnInv 260, btnrep 295
    ''' and btnAdm 330.
    ''' </summary>
    Private Sub UbicaBTNMenus()
        btnCom.Location = New Point(8, btnven.Location.Y + 35)
        btnSN.Location = New Point(8, btnCom.Location.Y + 35)
        btnpag.Location = New Point(8, btnSN.Location.Y + 35)
        btnInv.Location = New Point(8, btnpag.Location.Y + 35)
        btnrep.Location = New Point(8, btnInv.Location.Y + 35)
        btnAdm.Location = New Point(8, btnrep.Location.Y + 35)
        panelVen.Visible = False
        panelCom.Visible = False
        panelPag.Visible = False
        panelInv.Visible = False

    End Sub

    ''' <summary>
    ''' Shows formU inside PanelFrm, replacing the previous form. PERMISOS gives two flags for the
    ''' form's Name; when both are "N", the user gets an error message and nothing changes.
    ''' </summary>
    Public Sub CargaFormulario(ByVal formU As Form)
        '______CARGAR PERMISOS______________
        Dim array As New ArrayList
        array = PERMISOS(formU.Name.ToString)
        If array(0) = "N" And array(1) = "N" Then
            muestraMSG("E", "No posee permiso para abrir el formulario., comuniquese con su administrador..")
            Exit Sub
        End If
        If activeform.Equals(Nothing) Then
        Else
            ' Closes the form shown before, so each call keeps at most one child form alive.
            activeform.Close()
        End If
        activeform = formU
        If PanelFrm.Controls.Count > 0 Then
            ' Removes only index 0, which relies on PanelFrm holding no more than the one child
            ' form this method adds.
            PanelFrm.Controls.RemoveAt(0)
        End If

        With formU
            ' A Form must stop being top-level before WinForms lets it be added to another
            ' control's Controls collection.
            .TopLevel = False
            .Dock = DockStyle.Fill
            PanelFrm.Controls.Add(formU)
            .Tag = formU
            .Show()
        End With
    End Sub
    ''' <summary>
    ''' Same steps as CargaFormulario, but a denied form is skipped without showing any message.
    ''' </summary>
    Public Sub CargaFormulario2(ByVal formU As Form)
        '______CARGAR PERMISOS______________
        Dim array As New ArrayList
        array = PERMISOS(formU.Name.ToString)
        If array(0) = "N" And array(1) = "N" Then
            Exit Sub
        End If
        If activeform.Equals(Nothing) Then
        Else
            activeform.Close()
        End If
        activeform = formU
        If PanelFrm.Controls.Count > 0 Then
            PanelFrm.Controls.RemoveAt(0)
        End If

        With formU
            .TopLevel = False
            .Dock = DockStyle.Fill
            PanelFrm.Controls.Add(formU)
            .Tag = formU
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Re-stacks the menu after a sub-menu toggles, treating Enabled as the "expanded" flag. Each
    ''' open panel pushes the next button down by its own height; each closed one leaves the usual
    ''' 35-pixel step. For example, with panelVen open at Y=100, btnCom goes to 185 and panelCom to
    ''' 219. If panelCom is also open, btnSN goes to 250 and btnpag to 285.
    ''' </summary>
    Private Sub ORDEN_MENU(ByVal tip As String)
        Dim panelOCULT As New Panel()
        ' "x" marks that no panel needs revealing; it is replaced only when the panel named by tip
        ' has just been enabled.
        panelOCULT.Name = "x"
        If panelVen.Enabled = True Then
            'VENTA

            btnCom.Location = New Point(8, panelVen.Location.Y + 85)
            panelCom.Location = New Point(30, btnCom.Location.Y + 34)
            If tip = "ven" Then
                panelOCULT = panelVen
            End If

        Else
            btnCom.Location = New Point(8, btnven.Location.Y + 35)
            panelCom.Location = New Point(30, btnCom.Location.Y + 34)
        End If

        If panelCom.Enabled = True Then
            btnSN.Location = New Point(8, panelCom.Location.Y + 31)
            If tip = "com" Then
                panelOCULT = panelCom
            End If
        Else
            btnSN.Location = New Point(8, btnCom.Location.Y + 35)
        End If

        btnpag.Location = New Point(8, btnSN.Location.Y + 35)
        If panelPag.Enabled = True Then
            panelPag.Location = New Point(30, btnpag.Location.Y + 34)
            btnInv.Location = New Point(8, panelPag.Location.Y + 82)
            If tip = "pag" Then
                panelOCULT = panelPag
            End If
        Else
            btnInv.Location = New Point(8, btnpag.Location.Y + 35)
        End If

        If panelInv.Enabled = True Then
            panelInv.Location = New Point(30, btnInv.Location.Y + 34)
            btnrep.Location = New Point(8, panelInv.Location.Y + 53)
            If tip = "inv" Then
                panelOCULT = panelInv
            End If
        Else
            btnrep.Location = New Point(8, btnInv.Location.Y + 35)
        End If

        btnAdm.Location = New Point(8, btnrep.Location.Y + 35)
        ' Only a sub-menu that was just opened is passed to SlideSM. Closed ones were already
        ' hidden by the click handler, and other open ones stay visible where they were moved.
        If panelOCULT.Name <> "x" Then

            SlideSM.Show(panelOCULT)
        End If

    End Sub
    Private Sub btnDas_Click(sender As Object, e As EventArgs) Handles btndasb.Click
        ACTIVEBUTTON(sender, Color.Cyan)
        CargaFormulario(New frmDashboard)

    End Sub
    Private Sub btnVen_Click(sender As Object, e As EventArgs) Handles btnven.Click
        ACTIVEBUTTON(sender, Color.Cyan)

        ' Each sub-menu button toggles its panel: opening only sets Enabled and leaves the reveal
        ' to ORDEN_MENU, while closing also hides the panel right away.
        If panelVen.Enabled = False Then
            panelVen.Enabled = True
        Else

            panelVen.Enabled = False
            panelVen.Visible = False
        End If
        ORDEN_MENU("ven")


    End Sub

    Private Sub btnCom_Click(sender As Object, e As EventArgs) Handles btnCom.Click
        ACTIVEBUTTON(sender, Color.Cyan)

        If panelCom.Enabled = False Then
            panelCom.Enabled = True
        Else
            panelCom.Enabled = False
            panelCom.Visible = False
        End If
        ORDEN_MENU("com")

    End Sub

    Private Sub btnSN_Click(sender As Object, e As EventArgs) Handles btnSN.Click
        ACTIVEBUTTON(sender, Color.Cyan)
        CargaFormulario(New frmSocioNegocio)

    End Sub

    Private Sub btnPag_Click(sender As Object, e As EventArgs) Handles btnpag.Click
        ACTIVEBUTTON(sender, Color.Cyan)

        If panelPag.Enabled = False Then
            panelPag.Enabled = True
        Else
            panelPag.Enabled = False
            panelPag.Visible = False
        End If
        ORDEN_MENU("pag")

    End Sub

    Private Sub btnInv_Click(sender As Object, e As EventArgs) Handles btnInv.Click
        ACTIVEBUTTON(sender, Color.Cyan)
        If panelInv.Enabled = False Then
            panelInv.Enabled = True
        Else
            panelInv.Enabled = False
            panelInv.Visible = False
        End If
        ORDEN_MENU("inv")

    End Sub

    Private Sub btnRep_Click(sender As Object, e As EventArgs) Handles btnrep.Click
        ACTIVEBUTTON(sender, Color.Cyan)
        CargaFormulario(New frmListaReport)

    End Sub
    Private Sub btnAdm_Click(sender As Object, e As EventArgs) Handles btnAdm.Click
        ACTIVEBUTTON(sender, Color.Cyan)
        CargaFormulario(New frmAdmin)
    End Sub


    Private Sub pintaSM(ByVal SM As Button)

    End Sub

    ''' <summary>
    ''' The handlers from here on open one child form each through CargaFormulario, so the
    ''' permission check applies to each of them.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CargaFormulario(New frmVentasC)
    End Sub

    ''' <summary>
    ''' Toggles the side menu between full (237) and compact (50) width. Any width other than 237
    ''' counts as compact and is expanded. The panel is hidden before resizing and shown again by
    ''' OculPanel or MuestraP once the sizes are set.
    ''' </summary>
    Private Sub btnMenu_Click(sender As Object, e As EventArgs) Handles btnMenu.Click
        If Me.panelInterno.Width = 237 Then
            Me.panelInterno.Visible = False
            Me.panelInterno.Width = 50
            panelfondo.Width = 55
            Me.separador.Width = 40
            picIcon.Visible = False
            OculPanel.Show(Me.panelInterno)
        Else
            Me.panelInterno.Visible = False
            Me.panelInterno.Width = 237
            panelfondo.Width = 241
            Me.separador.Width = 211
            picIcon.Visible = True
            MuestraP.Show(Me.panelInterno)
        End If
    End Sub

    ''' <summary>
    ''' A TIPO of "S" paints the bar green with the success icon; any other value paints it red with
    ''' the error icon. In both cases the timer is started, and its tick undoes the change.
    ''' </summary>
    Public Sub muestraMSG(ByVal TIPO As String, ByVal MSG As String)
        If TIPO = "S" Then
            'sucess

            lblinfo.Visible = False
            panelmsg.GradientBottomLeft = Color.SeaGreen
            panelmsg.GradientBottomRight = Color.SeaGreen
            panelmsg.GradientTopLeft = Color.SeaGreen
            panelmsg.GradientTopRight = Color.SeaGreen
            lblmsg.Text = MSG
            picError.Visible = False
            picSucess.Visible = True
            timermsg.Start()

        Else
            lblinfo.Visible = False

            panelmsg.GradientBottomLeft = Color.Firebrick
            panelmsg.GradientBottomRight = Color.Firebrick
            panelmsg.GradientTopLeft = Color.Firebrick
            panelmsg.GradientTopRight = Color.Firebrick
            lblmsg.Text = MSG
            picSucess.Visible = False
            picError.Visible = True
            timermsg.Start()
        End If

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        CargaFormulario(New frmpagosEfectuado)
    End Sub

    ''' <summary>
    ''' Fires once per message: it restores the saved gradient, clears the text and icons, shows
    ''' lblinfo again, and stops itself.
    ''' </summary>
    Private Sub timermsg_Tick_1(sender As Object, e As EventArgs) Handles timermsg.Tick
        panelmsg.GradientBottomLeft = left1
        panelmsg.GradientBottomRight = richt
        panelmsg.GradientTopLeft = top1
        panelmsg.GradientTopRight = down
        picSucess.Visible = False
        picError.Visible = False
        lblmsg.Text = ""
        lblinfo.Visible = True
        timermsg.Stop()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        CargaFormulario(New frmArticulos)
    End Sub

    ''' <summary>
    ''' Moves the Pnlndica marker to the pressed button's row and colors the marker with PAINT. The
    ''' button itself keeps its colors. BTN must be a FontAwesome IconButton, or the DirectCast
    ''' throws.
    ''' </summary>
    Private Sub ACTIVEBUTTON(ByVal BTN As Object, ByVal PAINT As Color)
        If BTN IsNot Nothing Then
            ' Resets the previous button's colors before btnActive is replaced, since afterwards
            ' the reference to it is gone.
            DISABLEBUTTON()
            btnActive = DirectCast(BTN, FontAwesome.Sharp.IconButton)

            Pnlndica.Location = New Point(0, btnActive.Location.Y)
            Pnlndica.BackColor = PAINT
            Pnlndica.Visible = True

        End If


    End Sub

    Private Sub DISABLEBUTTON()
        If btnActive IsNot Nothing Then

            btnActive.ForeColor = Color.WhiteSmoke
            btnActive.IconColor = Color.Gainsboro
        End If

    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        ' Ends the whole application, not only this form.
        Application.Exit()
    End Sub

    Private Sub Minimiza_Click(sender As Object, e As EventArgs) Handles Minimiza.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        CargaFormulario(New frmEnt_Articulos)

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        CargaFormulario(New frmVentasFactura)

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        CargaFormulario(New frmcompras)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        CargaFormulario(New FrmRecibos)
    End Sub


    ''' <summary>
    ''' Highlights the user icon while the pointer is over it; MouseLeave restores the dark gray.
    ''' </summary>
    Private Sub btnusr_MouseHover(sender As Object, e As EventArgs) Handles btnusr.MouseHover
        btnusr.IconColor = Color.DodgerBlue
    End Sub

    Private Sub btnusr_MouseLeave(sender As Object, e As EventArgs) Handles btnusr.MouseLeave
        btnusr.IconColor = Color.FromArgb(64, 64, 64)
    End Sub


    Private Sub btnusr_Click(sender As Object, e As EventArgs) Handles btnusr.Click
        Dim form As New frmResetPassw
        ' Opens modally, so the main window stays blocked until the password dialog is closed.
        form.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        CargaFormulario(New frmPedidos)
    End Sub
    ''' <summary>
    ''' Recolors the side menu, its buttons and the sub-menu panels to match the tema setting: a
    ''' fixed purple for "PURPLE", the OSCURO color for "OSCURO". Any other value keeps the designer
    ''' colors.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            panelfondo.BackColor = Color.FromArgb(99, 29, 155)
            panelInterno.BackColor = Color.FromArgb(99, 29, 155)
            panelInterno.GradientBottomLeft = Color.FromArgb(99, 29, 155)
            panelInterno.GradientBottomRight = Color.FromArgb(99, 29, 155)
            panelInterno.GradientTopLeft = Color.FromArgb(99, 29, 155)
            panelInterno.GradientTopRight = Color.FromArgb(99, 29, 155)
            btndasb.BackColor = Color.FromArgb(99, 29, 155)
            btnven.BackColor = Color.FromArgb(99, 29, 155)
            btnCom.BackColor = Color.FromArgb(99, 29, 155)
            btnSN.BackColor = Color.FromArgb(99, 29, 155)
            btnpag.BackColor = Color.FromArgb(99, 29, 155)
            btnInv.BackColor = Color.FromArgb(99, 29, 155)
            btnrep.BackColor = Color.FromArgb(99, 29, 155)
            btnAdm.BackColor = Color.FromArgb(99, 29, 155)
            panelVen.BackColor = Color.FromArgb(99, 29, 155)
            Button3.BackColor = Color.FromArgb(99, 29, 155)
            Button4.BackColor = Color.FromArgb(99, 29, 155)
            Button16.BackColor = Color.FromArgb(99, 29, 155)
            panelCom.BackColor = Color.FromArgb(99, 29, 155)
            Button7.BackColor = Color.FromArgb(99, 29, 155)
            panelPag.BackColor = Color.FromArgb(99, 29, 155)
            Button11.BackColor = Color.FromArgb(99, 29, 155)
            Button10.BackColor = Color.FromArgb(99, 29, 155)
            Button1.BackColor = Color.FromArgb(99, 29, 155)
            panelInv.BackColor = Color.FromArgb(99, 29, 155)
            Button19.BackColor = Color.FromArgb(99, 29, 155)
            Button18.BackColor = Color.FromArgb(99, 29, 155)
        ElseIf My.Settings.tema = "OSCURO" Then

            panelfondo.BackColor = OSCURO
            panelInterno.BackColor = OSCURO
            panelInterno.GradientBottomLeft = OSCURO
            panelInterno.GradientBottomRight = OSCURO
            panelInterno.GradientTopLeft = OSCURO
            panelInterno.GradientTopRight = OSCURO


            btndasb.BackColor = OSCURO
            btnven.BackColor = OSCURO
            btnCom.BackColor = OSCURO
            btnSN.BackColor = OSCURO
            btnpag.BackColor = OSCURO
            btnInv.BackColor = OSCURO
            btnrep.BackColor = OSCURO
            btnAdm.BackColor = OSCURO
            panelVen.BackColor = OSCURO
            Button3.BackColor = OSCURO
            Button4.BackColor = OSCURO
            Button16.BackColor = OSCURO
            panelCom.BackColor = OSCURO
            Button7.BackColor = OSCURO
            panelPag.BackColor = OSCURO
            Button11.BackColor = OSCURO
            Button10.BackColor = OSCURO
            Button1.BackColor = OSCURO
            panelInv.BackColor = OSCURO
            Button19.BackColor = OSCURO
            Button18.BackColor = OSCURO
        Else


        End If


    End Sub


End Class
