<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Dim Animation4 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim Animation5 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim Animation2 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim Animation3 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim Animation1 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim Animation6 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Me.pnlInterno = New ns1.BunifuElipse(Me.components)
        Me.panelInterno = New ns1.BunifuGradientPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BunifuSeparator3 = New ns1.BunifuSeparator()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picIcon = New System.Windows.Forms.PictureBox()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.btnAdm = New FontAwesome.Sharp.IconButton()
        Me.btnrep = New FontAwesome.Sharp.IconButton()
        Me.btnInv = New FontAwesome.Sharp.IconButton()
        Me.btnpag = New FontAwesome.Sharp.IconButton()
        Me.btnSN = New FontAwesome.Sharp.IconButton()
        Me.btnCom = New FontAwesome.Sharp.IconButton()
        Me.btnven = New FontAwesome.Sharp.IconButton()
        Me.btndasb = New FontAwesome.Sharp.IconButton()
        Me.separador = New ns1.BunifuSeparator()
        Me.btnMenu = New System.Windows.Forms.PictureBox()
        Me.panelInv = New System.Windows.Forms.Panel()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.panelPag = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.panelCom = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.panelVen = New System.Windows.Forms.Panel()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Pnlndica = New System.Windows.Forms.Panel()
        Me.panelfondo = New System.Windows.Forms.Panel()
        Me.muestraPanel = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.PanelFrm = New ns1.BunifuGradientPanel()
        Me.panelmsg = New ns1.BunifuGradientPanel()
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.picError = New System.Windows.Forms.PictureBox()
        Me.picSucess = New System.Windows.Forms.PictureBox()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.BunifuGradientPanel1 = New ns1.BunifuGradientPanel()
        Me.lblnombre = New System.Windows.Forms.Label()
        Me.btnusr = New FontAwesome.Sharp.IconButton()
        Me.Minimiza = New FontAwesome.Sharp.IconButton()
        Me.closep = New FontAwesome.Sharp.IconButton()
        Me.btnnoti = New FontAwesome.Sharp.IconButton()
        Me.timermsg = New System.Windows.Forms.Timer(Me.components)
        Me.muestraSM = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.OculPanel = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.MuestraP = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.SlideSM = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.MuestraForm = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.panelInterno.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelInv.SuspendLayout()
        Me.panelPag.SuspendLayout()
        Me.panelCom.SuspendLayout()
        Me.panelVen.SuspendLayout()
        Me.panelfondo.SuspendLayout()
        Me.panelmsg.SuspendLayout()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSucess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlInterno
        '
        Me.pnlInterno.ElipseRadius = 9
        Me.pnlInterno.TargetControl = Me.panelInterno
        '
        'panelInterno
        '
        Me.panelInterno.BackColor = System.Drawing.SystemColors.HotTrack
        Me.panelInterno.BackgroundImage = CType(resources.GetObject("panelInterno.BackgroundImage"), System.Drawing.Image)
        Me.panelInterno.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelInterno.Controls.Add(Me.PictureBox1)
        Me.panelInterno.Controls.Add(Me.BunifuSeparator3)
        Me.panelInterno.Controls.Add(Me.Label3)
        Me.panelInterno.Controls.Add(Me.Label2)
        Me.panelInterno.Controls.Add(Me.picIcon)
        Me.panelInterno.Controls.Add(Me.lblT1)
        Me.panelInterno.Controls.Add(Me.lblT2)
        Me.panelInterno.Controls.Add(Me.btnAdm)
        Me.panelInterno.Controls.Add(Me.btnrep)
        Me.panelInterno.Controls.Add(Me.btnInv)
        Me.panelInterno.Controls.Add(Me.btnpag)
        Me.panelInterno.Controls.Add(Me.btnSN)
        Me.panelInterno.Controls.Add(Me.btnCom)
        Me.panelInterno.Controls.Add(Me.btnven)
        Me.panelInterno.Controls.Add(Me.btndasb)
        Me.panelInterno.Controls.Add(Me.separador)
        Me.panelInterno.Controls.Add(Me.btnMenu)
        Me.panelInterno.Controls.Add(Me.panelInv)
        Me.panelInterno.Controls.Add(Me.panelPag)
        Me.panelInterno.Controls.Add(Me.panelCom)
        Me.panelInterno.Controls.Add(Me.panelVen)
        Me.panelInterno.Controls.Add(Me.Pnlndica)
        Me.SlideSM.SetDecoration(Me.panelInterno, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelInterno, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelInterno, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelInterno, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelInterno, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.panelInterno, BunifuAnimatorNS.DecorationType.None)
        Me.panelInterno.GradientBottomLeft = System.Drawing.SystemColors.HotTrack
        Me.panelInterno.GradientBottomRight = System.Drawing.SystemColors.HotTrack
        Me.panelInterno.GradientTopLeft = System.Drawing.SystemColors.HotTrack
        Me.panelInterno.GradientTopRight = System.Drawing.SystemColors.HotTrack
        Me.panelInterno.Location = New System.Drawing.Point(0, 5)
        Me.panelInterno.Name = "panelInterno"
        Me.panelInterno.Quality = 10
        Me.panelInterno.Size = New System.Drawing.Size(237, 717)
        Me.panelInterno.TabIndex = 2
        '
        'PictureBox1
        '
        Me.SlideSM.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox1.Image = My.Resources.Resources.logo1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 658)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'BunifuSeparator3
        '
        Me.BunifuSeparator3.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.BunifuSeparator3, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.BunifuSeparator3, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.BunifuSeparator3, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.BunifuSeparator3, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.BunifuSeparator3, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.BunifuSeparator3, BunifuAnimatorNS.DecorationType.None)
        Me.BunifuSeparator3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSeparator3.LineThickness = 1
        Me.BunifuSeparator3.Location = New System.Drawing.Point(41, 663)
        Me.BunifuSeparator3.Name = "BunifuSeparator3"
        Me.BunifuSeparator3.Size = New System.Drawing.Size(10, 24)
        Me.BunifuSeparator3.TabIndex = 71
        Me.BunifuSeparator3.Transparency = 255
        Me.BunifuSeparator3.Vertical = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(48, 678)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 9)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Sistema de Negocio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Copperplate Gothic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(50, 664)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 15)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "BRARETEC"
        '
        'picIcon
        '
        Me.SlideSM.SetDecoration(Me.picIcon, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.picIcon, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.picIcon, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.picIcon, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.picIcon, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.picIcon, BunifuAnimatorNS.DecorationType.None)
        Me.picIcon.Image = My.Resources.Resources.logo1
        Me.picIcon.Location = New System.Drawing.Point(6, 1)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(48, 45)
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIcon.TabIndex = 0
        Me.picIcon.TabStop = False
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.lblT1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.lblT1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.lblT1, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.lblT1, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.lblT1, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.lblT1, BunifuAnimatorNS.DecorationType.None)
        Me.lblT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.White
        Me.lblT1.Location = New System.Drawing.Point(62, 10)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(43, 16)
        Me.lblT1.TabIndex = 18
        Me.lblT1.Text = "Empresa"
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.lblT2, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.lblT2, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.lblT2, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.lblT2, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.lblT2, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.lblT2, BunifuAnimatorNS.DecorationType.None)
        Me.lblT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.ForeColor = System.Drawing.Color.White
        Me.lblT2.Location = New System.Drawing.Point(62, 28)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(100, 16)
        Me.lblT2.TabIndex = 0
        Me.lblT2.Text = "Ejemplo S.R.L"
        '
        'btnAdm
        '
        Me.btnAdm.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnAdm, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnAdm, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnAdm, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnAdm, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnAdm, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnAdm, BunifuAnimatorNS.DecorationType.None)
        Me.btnAdm.FlatAppearance.BorderSize = 0
        Me.btnAdm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdm.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAdm.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdm.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdm.IconChar = FontAwesome.Sharp.IconChar.Tools
        Me.btnAdm.IconColor = System.Drawing.Color.Gainsboro
        Me.btnAdm.IconSize = 32
        Me.btnAdm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdm.Location = New System.Drawing.Point(8, 552)
        Me.btnAdm.Name = "btnAdm"
        Me.btnAdm.Rotation = 0R
        Me.btnAdm.Size = New System.Drawing.Size(205, 30)
        Me.btnAdm.TabIndex = 17
        Me.btnAdm.Text = " Administración"
        Me.btnAdm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdm.UseVisualStyleBackColor = False
        '
        'btnrep
        '
        Me.btnrep.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnrep, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnrep, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnrep, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnrep, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnrep, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnrep, BunifuAnimatorNS.DecorationType.None)
        Me.btnrep.FlatAppearance.BorderSize = 0
        Me.btnrep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnrep.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnrep.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrep.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnrep.IconChar = FontAwesome.Sharp.IconChar.FileAlt
        Me.btnrep.IconColor = System.Drawing.Color.Gainsboro
        Me.btnrep.IconSize = 32
        Me.btnrep.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnrep.Location = New System.Drawing.Point(8, 517)
        Me.btnrep.Name = "btnrep"
        Me.btnrep.Rotation = 0R
        Me.btnrep.Size = New System.Drawing.Size(205, 30)
        Me.btnrep.TabIndex = 16
        Me.btnrep.Text = " Reporte"
        Me.btnrep.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnrep.UseVisualStyleBackColor = False
        '
        'btnInv
        '
        Me.btnInv.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnInv, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnInv, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnInv, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnInv, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnInv, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnInv, BunifuAnimatorNS.DecorationType.None)
        Me.btnInv.FlatAppearance.BorderSize = 0
        Me.btnInv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInv.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnInv.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInv.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnInv.IconChar = FontAwesome.Sharp.IconChar.Paste
        Me.btnInv.IconColor = System.Drawing.Color.Gainsboro
        Me.btnInv.IconSize = 32
        Me.btnInv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInv.Location = New System.Drawing.Point(8, 431)
        Me.btnInv.Name = "btnInv"
        Me.btnInv.Rotation = 0R
        Me.btnInv.Size = New System.Drawing.Size(205, 30)
        Me.btnInv.TabIndex = 15
        Me.btnInv.Text = " Inventario"
        Me.btnInv.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnInv.UseVisualStyleBackColor = False
        '
        'btnpag
        '
        Me.btnpag.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnpag, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnpag, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnpag, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnpag, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnpag, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnpag, BunifuAnimatorNS.DecorationType.None)
        Me.btnpag.FlatAppearance.BorderSize = 0
        Me.btnpag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpag.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnpag.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpag.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnpag.IconChar = FontAwesome.Sharp.IconChar.HandHoldingUsd
        Me.btnpag.IconColor = System.Drawing.Color.Gainsboro
        Me.btnpag.IconSize = 32
        Me.btnpag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnpag.Location = New System.Drawing.Point(8, 315)
        Me.btnpag.Name = "btnpag"
        Me.btnpag.Rotation = 0R
        Me.btnpag.Size = New System.Drawing.Size(205, 30)
        Me.btnpag.TabIndex = 14
        Me.btnpag.Text = " Gestion de Pagos"
        Me.btnpag.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnpag.UseVisualStyleBackColor = False
        '
        'btnSN
        '
        Me.btnSN.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnSN, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnSN, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnSN, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnSN, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnSN, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnSN, BunifuAnimatorNS.DecorationType.None)
        Me.btnSN.FlatAppearance.BorderSize = 0
        Me.btnSN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSN.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSN.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSN.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSN.IconChar = FontAwesome.Sharp.IconChar.UserFriends
        Me.btnSN.IconColor = System.Drawing.Color.Gainsboro
        Me.btnSN.IconSize = 32
        Me.btnSN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSN.Location = New System.Drawing.Point(8, 280)
        Me.btnSN.Name = "btnSN"
        Me.btnSN.Rotation = 0R
        Me.btnSN.Size = New System.Drawing.Size(205, 30)
        Me.btnSN.TabIndex = 13
        Me.btnSN.Text = " Maestro de Socios"
        Me.btnSN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSN.UseVisualStyleBackColor = False
        '
        'btnCom
        '
        Me.btnCom.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnCom, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnCom, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnCom, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnCom, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnCom, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnCom, BunifuAnimatorNS.DecorationType.None)
        Me.btnCom.FlatAppearance.BorderSize = 0
        Me.btnCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCom.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCom.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCom.IconChar = FontAwesome.Sharp.IconChar.Tags
        Me.btnCom.IconColor = System.Drawing.Color.Gainsboro
        Me.btnCom.IconSize = 32
        Me.btnCom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCom.Location = New System.Drawing.Point(8, 214)
        Me.btnCom.Name = "btnCom"
        Me.btnCom.Rotation = 0R
        Me.btnCom.Size = New System.Drawing.Size(205, 30)
        Me.btnCom.TabIndex = 1
        Me.btnCom.Text = " Compras - Proveedor"
        Me.btnCom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCom.UseVisualStyleBackColor = False
        '
        'btnven
        '
        Me.btnven.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btnven, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnven, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnven, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnven, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnven, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnven, BunifuAnimatorNS.DecorationType.None)
        Me.btnven.FlatAppearance.BorderSize = 0
        Me.btnven.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnven.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnven.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnven.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnven.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnven.IconColor = System.Drawing.Color.Gainsboro
        Me.btnven.IconSize = 32
        Me.btnven.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnven.Location = New System.Drawing.Point(8, 93)
        Me.btnven.Name = "btnven"
        Me.btnven.Rotation = 0R
        Me.btnven.Size = New System.Drawing.Size(204, 30)
        Me.btnven.TabIndex = 0
        Me.btnven.Text = " Ventas - Clientes"
        Me.btnven.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnven.UseVisualStyleBackColor = False
        '
        'btndasb
        '
        Me.btndasb.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.btndasb, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btndasb, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btndasb, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btndasb, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btndasb, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btndasb, BunifuAnimatorNS.DecorationType.None)
        Me.btndasb.FlatAppearance.BorderSize = 0
        Me.btndasb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndasb.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btndasb.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndasb.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btndasb.IconChar = FontAwesome.Sharp.IconChar.ChartLine
        Me.btndasb.IconColor = System.Drawing.Color.Gainsboro
        Me.btndasb.IconSize = 32
        Me.btndasb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndasb.Location = New System.Drawing.Point(8, 57)
        Me.btndasb.Name = "btndasb"
        Me.btndasb.Rotation = 0R
        Me.btndasb.Size = New System.Drawing.Size(205, 30)
        Me.btndasb.TabIndex = 0
        Me.btndasb.Text = " Dashboard"
        Me.btndasb.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btndasb.UseVisualStyleBackColor = False
        '
        'separador
        '
        Me.separador.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.separador, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.separador, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.separador, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.separador, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.separador, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.separador, BunifuAnimatorNS.DecorationType.None)
        Me.separador.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.separador.LineThickness = 1
        Me.separador.Location = New System.Drawing.Point(6, 45)
        Me.separador.Name = "separador"
        Me.separador.Size = New System.Drawing.Size(211, 10)
        Me.separador.TabIndex = 12
        Me.separador.Transparency = 255
        Me.separador.Vertical = False
        '
        'btnMenu
        '
        Me.btnMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMenu.BackColor = System.Drawing.Color.Transparent
        Me.btnMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SlideSM.SetDecoration(Me.btnMenu, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnMenu, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnMenu, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnMenu, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnMenu, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.btnMenu, BunifuAnimatorNS.DecorationType.None)
        Me.btnMenu.Image = My.Resources.Resources.Mobile_Menu_Icon
        Me.btnMenu.Location = New System.Drawing.Point(199, 0)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(30, 24)
        Me.btnMenu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnMenu.TabIndex = 6
        Me.btnMenu.TabStop = False
        '
        'panelInv
        '
        Me.panelInv.BackColor = System.Drawing.SystemColors.HotTrack
        Me.panelInv.Controls.Add(Me.Button18)
        Me.panelInv.Controls.Add(Me.Button19)
        Me.MuestraForm.SetDecoration(Me.panelInv, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelInv, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelInv, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelInv, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.panelInv, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelInv, BunifuAnimatorNS.DecorationType.None)
        Me.panelInv.Enabled = False
        Me.panelInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelInv.Location = New System.Drawing.Point(30, 465)
        Me.panelInv.Name = "panelInv"
        Me.panelInv.Size = New System.Drawing.Size(194, 49)
        Me.panelInv.TabIndex = 10
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button18, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button18, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button18, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button18, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button18, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button18, BunifuAnimatorNS.DecorationType.None)
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(3, 25)
        Me.Button18.Name = "Button18"
        Me.Button18.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button18.Size = New System.Drawing.Size(189, 23)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "  Entrada de Mercancia"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button19, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button19, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button19, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button19, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button19, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button19, BunifuAnimatorNS.DecorationType.None)
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.Location = New System.Drawing.Point(3, -3)
        Me.Button19.Name = "Button19"
        Me.Button19.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button19.Size = New System.Drawing.Size(189, 23)
        Me.Button19.TabIndex = 0
        Me.Button19.Text = "  Maestro de Articulo"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button19.UseVisualStyleBackColor = False
        '
        'panelPag
        '
        Me.panelPag.BackColor = System.Drawing.SystemColors.HotTrack
        Me.panelPag.Controls.Add(Me.Button1)
        Me.panelPag.Controls.Add(Me.Button10)
        Me.panelPag.Controls.Add(Me.Button11)
        Me.MuestraForm.SetDecoration(Me.panelPag, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelPag, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelPag, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelPag, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.panelPag, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelPag, BunifuAnimatorNS.DecorationType.None)
        Me.panelPag.Enabled = False
        Me.panelPag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelPag.Location = New System.Drawing.Point(30, 350)
        Me.panelPag.Name = "panelPag"
        Me.panelPag.Size = New System.Drawing.Size(197, 78)
        Me.panelPag.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(3, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button1.Size = New System.Drawing.Size(191, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "  Depósitos"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button10, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button10, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button10, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button10, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button10, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button10, BunifuAnimatorNS.DecorationType.None)
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(3, 26)
        Me.Button10.Name = "Button10"
        Me.Button10.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button10.Size = New System.Drawing.Size(191, 24)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "  Pagos Efectuado"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button11, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button11, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button11, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button11, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button11, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button11, BunifuAnimatorNS.DecorationType.None)
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(3, -2)
        Me.Button11.Name = "Button11"
        Me.Button11.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button11.Size = New System.Drawing.Size(191, 24)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "  Pagos Recibidos"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button11.UseVisualStyleBackColor = False
        '
        'panelCom
        '
        Me.panelCom.BackColor = System.Drawing.SystemColors.HotTrack
        Me.panelCom.Controls.Add(Me.Button7)
        Me.MuestraForm.SetDecoration(Me.panelCom, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelCom, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelCom, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelCom, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.panelCom, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelCom, BunifuAnimatorNS.DecorationType.None)
        Me.panelCom.Enabled = False
        Me.panelCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelCom.Location = New System.Drawing.Point(30, 249)
        Me.panelCom.Name = "panelCom"
        Me.panelCom.Size = New System.Drawing.Size(197, 28)
        Me.panelCom.TabIndex = 5
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button7, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button7, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button7, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button7, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button7, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button7, BunifuAnimatorNS.DecorationType.None)
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(4, 1)
        Me.Button7.Name = "Button7"
        Me.Button7.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button7.Size = New System.Drawing.Size(194, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "  Factura Proveedor"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button7.UseVisualStyleBackColor = False
        '
        'panelVen
        '
        Me.panelVen.BackColor = System.Drawing.SystemColors.HotTrack
        Me.panelVen.Controls.Add(Me.Button16)
        Me.panelVen.Controls.Add(Me.Button4)
        Me.panelVen.Controls.Add(Me.Button3)
        Me.MuestraForm.SetDecoration(Me.panelVen, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelVen, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelVen, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelVen, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.panelVen, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelVen, BunifuAnimatorNS.DecorationType.None)
        Me.panelVen.Enabled = False
        Me.panelVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelVen.Location = New System.Drawing.Point(30, 129)
        Me.panelVen.Name = "panelVen"
        Me.panelVen.Size = New System.Drawing.Size(200, 82)
        Me.panelVen.TabIndex = 4
        Me.panelVen.Visible = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button16, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button16, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button16, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button16, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button16, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button16, BunifuAnimatorNS.DecorationType.None)
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(3, 53)
        Me.Button16.Name = "Button16"
        Me.Button16.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button16.Size = New System.Drawing.Size(195, 23)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "  Factura de Cliente"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button4, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button4, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button4, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button4, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button4, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button4, BunifuAnimatorNS.DecorationType.None)
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(3, 25)
        Me.Button4.Name = "Button4"
        Me.Button4.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button4.Size = New System.Drawing.Size(194, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "  Pedido de Cliente"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MuestraForm.SetDecoration(Me.Button3, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Button3, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Button3, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Button3, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Button3, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Button3, BunifuAnimatorNS.DecorationType.None)
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Image = My.Resources.Resources.smicon
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(3, -2)
        Me.Button3.Name = "Button3"
        Me.Button3.Padding = New System.Windows.Forms.Padding(18, 0, 0, 0)
        Me.Button3.Size = New System.Drawing.Size(194, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "  Venta Directa"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Pnlndica
        '
        Me.Pnlndica.BackColor = System.Drawing.Color.Cyan
        Me.MuestraForm.SetDecoration(Me.Pnlndica, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Pnlndica, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Pnlndica, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Pnlndica, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Pnlndica, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Pnlndica, BunifuAnimatorNS.DecorationType.None)
        Me.Pnlndica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnlndica.Location = New System.Drawing.Point(3, 57)
        Me.Pnlndica.Name = "Pnlndica"
        Me.Pnlndica.Size = New System.Drawing.Size(7, 30)
        Me.Pnlndica.TabIndex = 2
        Me.Pnlndica.Visible = False
        '
        'panelfondo
        '
        Me.panelfondo.BackColor = System.Drawing.SystemColors.HotTrack
        Me.panelfondo.Controls.Add(Me.panelInterno)
        Me.MuestraForm.SetDecoration(Me.panelfondo, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelfondo, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelfondo, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelfondo, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.panelfondo, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelfondo, BunifuAnimatorNS.DecorationType.None)
        Me.panelfondo.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelfondo.Location = New System.Drawing.Point(0, 32)
        Me.panelfondo.Name = "panelfondo"
        Me.panelfondo.Size = New System.Drawing.Size(241, 728)
        Me.panelfondo.TabIndex = 4
        '
        'muestraPanel
        '
        Me.muestraPanel.AnimationType = BunifuAnimatorNS.AnimationType.HorizSlide
        Me.muestraPanel.Cursor = Nothing
        Animation4.AnimateOnlyDifferences = True
        Animation4.BlindCoeff = CType(resources.GetObject("Animation4.BlindCoeff"), System.Drawing.PointF)
        Animation4.LeafCoeff = 0!
        Animation4.MaxTime = 1.0!
        Animation4.MinTime = 0!
        Animation4.MosaicCoeff = CType(resources.GetObject("Animation4.MosaicCoeff"), System.Drawing.PointF)
        Animation4.MosaicShift = CType(resources.GetObject("Animation4.MosaicShift"), System.Drawing.PointF)
        Animation4.MosaicSize = 0
        Animation4.Padding = New System.Windows.Forms.Padding(0)
        Animation4.RotateCoeff = 0!
        Animation4.RotateLimit = 0!
        Animation4.ScaleCoeff = CType(resources.GetObject("Animation4.ScaleCoeff"), System.Drawing.PointF)
        Animation4.SlideCoeff = CType(resources.GetObject("Animation4.SlideCoeff"), System.Drawing.PointF)
        Animation4.TimeCoeff = 0!
        Animation4.TransparencyCoeff = 0!
        Me.muestraPanel.DefaultAnimation = Animation4
        '
        'PanelFrm
        '
        Me.PanelFrm.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelFrm.BackgroundImage = CType(resources.GetObject("PanelFrm.BackgroundImage"), System.Drawing.Image)
        Me.PanelFrm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SlideSM.SetDecoration(Me.PanelFrm, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.PanelFrm, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.PanelFrm, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.PanelFrm, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.PanelFrm, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.PanelFrm, BunifuAnimatorNS.DecorationType.None)
        Me.PanelFrm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelFrm.GradientBottomLeft = System.Drawing.Color.Gainsboro
        Me.PanelFrm.GradientBottomRight = System.Drawing.Color.Gainsboro
        Me.PanelFrm.GradientTopLeft = System.Drawing.Color.Gainsboro
        Me.PanelFrm.GradientTopRight = System.Drawing.Color.Gainsboro
        Me.PanelFrm.Location = New System.Drawing.Point(241, 32)
        Me.PanelFrm.Name = "PanelFrm"
        Me.PanelFrm.Quality = 10
        Me.PanelFrm.Size = New System.Drawing.Size(705, 705)
        Me.PanelFrm.TabIndex = 8
        '
        'panelmsg
        '
        Me.panelmsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.panelmsg.BackgroundImage = CType(resources.GetObject("panelmsg.BackgroundImage"), System.Drawing.Image)
        Me.panelmsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelmsg.Controls.Add(Me.lblinfo)
        Me.panelmsg.Controls.Add(Me.picError)
        Me.panelmsg.Controls.Add(Me.picSucess)
        Me.panelmsg.Controls.Add(Me.lblmsg)
        Me.SlideSM.SetDecoration(Me.panelmsg, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.panelmsg, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.panelmsg, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.panelmsg, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.panelmsg, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.panelmsg, BunifuAnimatorNS.DecorationType.None)
        Me.panelmsg.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelmsg.GradientBottomLeft = System.Drawing.Color.White
        Me.panelmsg.GradientBottomRight = System.Drawing.Color.White
        Me.panelmsg.GradientTopLeft = System.Drawing.Color.White
        Me.panelmsg.GradientTopRight = System.Drawing.Color.White
        Me.panelmsg.Location = New System.Drawing.Point(241, 737)
        Me.panelmsg.Name = "panelmsg"
        Me.panelmsg.Quality = 10
        Me.panelmsg.Size = New System.Drawing.Size(705, 23)
        Me.panelmsg.TabIndex = 7
        '
        'lblinfo
        '
        Me.lblinfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblinfo.AutoSize = True
        Me.lblinfo.BackColor = System.Drawing.Color.White
        Me.MuestraForm.SetDecoration(Me.lblinfo, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.lblinfo, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.lblinfo, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.lblinfo, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.lblinfo, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.lblinfo, BunifuAnimatorNS.DecorationType.None)
        Me.lblinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinfo.ForeColor = System.Drawing.Color.Black
        Me.lblinfo.Location = New System.Drawing.Point(357, 5)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(347, 12)
        Me.lblinfo.TabIndex = 13
        Me.lblinfo.Text = "Desarrollado por Juan Pérez - cel: 0000 000 000 - mail: contacto@correo.example"
        '
        'picError
        '
        Me.picError.BackColor = System.Drawing.Color.Transparent
        Me.SlideSM.SetDecoration(Me.picError, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.picError, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.picError, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.picError, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.picError, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.picError, BunifuAnimatorNS.DecorationType.None)
        Me.picError.Image = CType(resources.GetObject("picError.Image"), System.Drawing.Image)
        Me.picError.Location = New System.Drawing.Point(2, 1)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(23, 20)
        Me.picError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picError.TabIndex = 12
        Me.picError.TabStop = False
        Me.picError.Visible = False
        '
        'picSucess
        '
        Me.picSucess.BackColor = System.Drawing.Color.Transparent
        Me.SlideSM.SetDecoration(Me.picSucess, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.picSucess, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.picSucess, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.picSucess, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.picSucess, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.picSucess, BunifuAnimatorNS.DecorationType.None)
        Me.picSucess.Image = CType(resources.GetObject("picSucess.Image"), System.Drawing.Image)
        Me.picSucess.Location = New System.Drawing.Point(2, 1)
        Me.picSucess.Name = "picSucess"
        Me.picSucess.Size = New System.Drawing.Size(23, 20)
        Me.picSucess.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSucess.TabIndex = 11
        Me.picSucess.TabStop = False
        Me.picSucess.Visible = False
        '
        'lblmsg
        '
        Me.lblmsg.AutoSize = True
        Me.lblmsg.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.lblmsg, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.lblmsg, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.lblmsg, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.lblmsg, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.lblmsg, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.lblmsg, BunifuAnimatorNS.DecorationType.None)
        Me.lblmsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmsg.ForeColor = System.Drawing.Color.White
        Me.lblmsg.Location = New System.Drawing.Point(33, 6)
        Me.lblmsg.Name = "lblmsg"
        Me.lblmsg.Size = New System.Drawing.Size(0, 13)
        Me.lblmsg.TabIndex = 6
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.White
        Me.BunifuGradientPanel1.BackgroundImage = CType(resources.GetObject("BunifuGradientPanel1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGradientPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuGradientPanel1.Controls.Add(Me.lblnombre)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnusr)
        Me.BunifuGradientPanel1.Controls.Add(Me.Minimiza)
        Me.BunifuGradientPanel1.Controls.Add(Me.closep)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnnoti)
        Me.SlideSM.SetDecoration(Me.BunifuGradientPanel1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.BunifuGradientPanel1, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.BunifuGradientPanel1, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.BunifuGradientPanel1, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.BunifuGradientPanel1, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraForm.SetDecoration(Me.BunifuGradientPanel1, BunifuAnimatorNS.DecorationType.None)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.White
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.White
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.White
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.White
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(946, 32)
        Me.BunifuGradientPanel1.TabIndex = 0
        '
        'lblnombre
        '
        Me.lblnombre.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.lblnombre, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.lblnombre, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.lblnombre, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.lblnombre, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.lblnombre, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.lblnombre, BunifuAnimatorNS.DecorationType.None)
        Me.lblnombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnombre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblnombre.Location = New System.Drawing.Point(36, 9)
        Me.lblnombre.Name = "lblnombre"
        Me.lblnombre.Size = New System.Drawing.Size(89, 15)
        Me.lblnombre.TabIndex = 21
        Me.lblnombre.Text = "Juan Pérez"
        Me.lblnombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnusr
        '
        Me.btnusr.BackColor = System.Drawing.Color.Transparent
        Me.btnusr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuestraForm.SetDecoration(Me.btnusr, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnusr, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnusr, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnusr, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnusr, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnusr, BunifuAnimatorNS.DecorationType.None)
        Me.btnusr.FlatAppearance.BorderSize = 0
        Me.btnusr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnusr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnusr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnusr.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnusr.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnusr.ForeColor = System.Drawing.Color.Silver
        Me.btnusr.IconChar = FontAwesome.Sharp.IconChar.UserCog
        Me.btnusr.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnusr.IconSize = 34
        Me.btnusr.Location = New System.Drawing.Point(0, 4)
        Me.btnusr.Name = "btnusr"
        Me.btnusr.Rotation = 0R
        Me.btnusr.Size = New System.Drawing.Size(36, 29)
        Me.btnusr.TabIndex = 20
        Me.btnusr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnusr.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnusr.UseVisualStyleBackColor = False
        '
        'Minimiza
        '
        Me.Minimiza.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MuestraForm.SetDecoration(Me.Minimiza, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.Minimiza, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.Minimiza, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.Minimiza, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.Minimiza, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.Minimiza, BunifuAnimatorNS.DecorationType.None)
        Me.Minimiza.FlatAppearance.BorderSize = 0
        Me.Minimiza.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Minimiza.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.Minimiza.IconChar = FontAwesome.Sharp.IconChar.MinusSquare
        Me.Minimiza.IconColor = System.Drawing.Color.Gray
        Me.Minimiza.IconSize = 28
        Me.Minimiza.Location = New System.Drawing.Point(862, 1)
        Me.Minimiza.Name = "Minimiza"
        Me.Minimiza.Rotation = 0R
        Me.Minimiza.Size = New System.Drawing.Size(40, 32)
        Me.Minimiza.TabIndex = 0
        Me.Minimiza.UseVisualStyleBackColor = True
        '
        'closep
        '
        Me.closep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MuestraForm.SetDecoration(Me.closep, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.closep, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.closep, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.closep, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.closep, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.closep, BunifuAnimatorNS.DecorationType.None)
        Me.closep.FlatAppearance.BorderSize = 0
        Me.closep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closep.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.closep.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.closep.IconColor = System.Drawing.Color.Gray
        Me.closep.IconSize = 28
        Me.closep.Location = New System.Drawing.Point(904, 1)
        Me.closep.Name = "closep"
        Me.closep.Rotation = 0R
        Me.closep.Size = New System.Drawing.Size(40, 32)
        Me.closep.TabIndex = 2
        Me.closep.UseVisualStyleBackColor = True
        '
        'btnnoti
        '
        Me.btnnoti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnnoti.BackColor = System.Drawing.Color.Transparent
        Me.MuestraForm.SetDecoration(Me.btnnoti, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me.btnnoti, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me.btnnoti, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me.btnnoti, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me.btnnoti, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me.btnnoti, BunifuAnimatorNS.DecorationType.None)
        Me.btnnoti.FlatAppearance.BorderSize = 0
        Me.btnnoti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnoti.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnnoti.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnoti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnnoti.IconChar = FontAwesome.Sharp.IconChar.Bell
        Me.btnnoti.IconColor = System.Drawing.Color.Silver
        Me.btnnoti.IconSize = 28
        Me.btnnoti.Location = New System.Drawing.Point(818, 2)
        Me.btnnoti.Name = "btnnoti"
        Me.btnnoti.Rotation = 0R
        Me.btnnoti.Size = New System.Drawing.Size(40, 32)
        Me.btnnoti.TabIndex = 12
        Me.btnnoti.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnnoti.UseVisualStyleBackColor = False
        '
        'timermsg
        '
        Me.timermsg.Interval = 7000
        '
        'muestraSM
        '
        Me.muestraSM.AnimationType = BunifuAnimatorNS.AnimationType.VertSlide
        Me.muestraSM.Cursor = Nothing
        Animation5.AnimateOnlyDifferences = True
        Animation5.BlindCoeff = CType(resources.GetObject("Animation5.BlindCoeff"), System.Drawing.PointF)
        Animation5.LeafCoeff = 0!
        Animation5.MaxTime = 1.0!
        Animation5.MinTime = 0!
        Animation5.MosaicCoeff = CType(resources.GetObject("Animation5.MosaicCoeff"), System.Drawing.PointF)
        Animation5.MosaicShift = CType(resources.GetObject("Animation5.MosaicShift"), System.Drawing.PointF)
        Animation5.MosaicSize = 0
        Animation5.Padding = New System.Windows.Forms.Padding(0)
        Animation5.RotateCoeff = 0!
        Animation5.RotateLimit = 0!
        Animation5.ScaleCoeff = CType(resources.GetObject("Animation5.ScaleCoeff"), System.Drawing.PointF)
        Animation5.SlideCoeff = CType(resources.GetObject("Animation5.SlideCoeff"), System.Drawing.PointF)
        Animation5.TimeCoeff = 0!
        Animation5.TransparencyCoeff = 0!
        Me.muestraSM.DefaultAnimation = Animation5
        '
        'OculPanel
        '
        Me.OculPanel.AnimationType = BunifuAnimatorNS.AnimationType.Particles
        Me.OculPanel.Cursor = Nothing
        Animation2.AnimateOnlyDifferences = True
        Animation2.BlindCoeff = CType(resources.GetObject("Animation2.BlindCoeff"), System.Drawing.PointF)
        Animation2.LeafCoeff = 0!
        Animation2.MaxTime = 1.0!
        Animation2.MinTime = 0!
        Animation2.MosaicCoeff = CType(resources.GetObject("Animation2.MosaicCoeff"), System.Drawing.PointF)
        Animation2.MosaicShift = CType(resources.GetObject("Animation2.MosaicShift"), System.Drawing.PointF)
        Animation2.MosaicSize = 1
        Animation2.Padding = New System.Windows.Forms.Padding(100, 50, 100, 150)
        Animation2.RotateCoeff = 0!
        Animation2.RotateLimit = 0!
        Animation2.ScaleCoeff = CType(resources.GetObject("Animation2.ScaleCoeff"), System.Drawing.PointF)
        Animation2.SlideCoeff = CType(resources.GetObject("Animation2.SlideCoeff"), System.Drawing.PointF)
        Animation2.TimeCoeff = 2.0!
        Animation2.TransparencyCoeff = 0!
        Me.OculPanel.DefaultAnimation = Animation2
        '
        'MuestraP
        '
        Me.MuestraP.AnimationType = BunifuAnimatorNS.AnimationType.HorizSlide
        Me.MuestraP.Cursor = Nothing
        Animation3.AnimateOnlyDifferences = True
        Animation3.BlindCoeff = CType(resources.GetObject("Animation3.BlindCoeff"), System.Drawing.PointF)
        Animation3.LeafCoeff = 0!
        Animation3.MaxTime = 1.0!
        Animation3.MinTime = 0!
        Animation3.MosaicCoeff = CType(resources.GetObject("Animation3.MosaicCoeff"), System.Drawing.PointF)
        Animation3.MosaicShift = CType(resources.GetObject("Animation3.MosaicShift"), System.Drawing.PointF)
        Animation3.MosaicSize = 0
        Animation3.Padding = New System.Windows.Forms.Padding(0)
        Animation3.RotateCoeff = 0!
        Animation3.RotateLimit = 0!
        Animation3.ScaleCoeff = CType(resources.GetObject("Animation3.ScaleCoeff"), System.Drawing.PointF)
        Animation3.SlideCoeff = CType(resources.GetObject("Animation3.SlideCoeff"), System.Drawing.PointF)
        Animation3.TimeCoeff = 0!
        Animation3.TransparencyCoeff = 0!
        Me.MuestraP.DefaultAnimation = Animation3
        '
        'SlideSM
        '
        Me.SlideSM.AnimationType = BunifuAnimatorNS.AnimationType.VertSlide
        Me.SlideSM.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        Me.SlideSM.DefaultAnimation = Animation1
        '
        'MuestraForm
        '
        Me.MuestraForm.AnimationType = BunifuAnimatorNS.AnimationType.Transparent
        Me.MuestraForm.Cursor = Nothing
        Animation6.AnimateOnlyDifferences = True
        Animation6.BlindCoeff = CType(resources.GetObject("Animation6.BlindCoeff"), System.Drawing.PointF)
        Animation6.LeafCoeff = 0!
        Animation6.MaxTime = 1.0!
        Animation6.MinTime = 0!
        Animation6.MosaicCoeff = CType(resources.GetObject("Animation6.MosaicCoeff"), System.Drawing.PointF)
        Animation6.MosaicShift = CType(resources.GetObject("Animation6.MosaicShift"), System.Drawing.PointF)
        Animation6.MosaicSize = 0
        Animation6.Padding = New System.Windows.Forms.Padding(0)
        Animation6.RotateCoeff = 0!
        Animation6.RotateLimit = 0!
        Animation6.ScaleCoeff = CType(resources.GetObject("Animation6.ScaleCoeff"), System.Drawing.PointF)
        Animation6.SlideCoeff = CType(resources.GetObject("Animation6.SlideCoeff"), System.Drawing.PointF)
        Animation6.TimeCoeff = 0!
        Animation6.TransparencyCoeff = 1.0!
        Me.MuestraForm.DefaultAnimation = Animation6
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 760)
        Me.Controls.Add(Me.PanelFrm)
        Me.Controls.Add(Me.panelmsg)
        Me.Controls.Add(Me.panelfondo)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.MuestraForm.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.muestraPanel.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.MuestraP.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.OculPanel.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.muestraSM.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.SlideSM.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPrincipal"
        Me.Text = "Form1"
        Me.panelInterno.ResumeLayout(False)
        Me.panelInterno.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelInv.ResumeLayout(False)
        Me.panelPag.ResumeLayout(False)
        Me.panelCom.ResumeLayout(False)
        Me.panelVen.ResumeLayout(False)
        Me.panelfondo.ResumeLayout(False)
        Me.panelmsg.ResumeLayout(False)
        Me.panelmsg.PerformLayout()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSucess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuGradientPanel1 As ns1.BunifuGradientPanel
    Friend WithEvents pnlInterno As ns1.BunifuElipse
    Friend WithEvents panelfondo As System.Windows.Forms.Panel
    Friend WithEvents panelInterno As ns1.BunifuGradientPanel
    Friend WithEvents btnMenu As System.Windows.Forms.PictureBox
    Friend WithEvents panelInv As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents panelPag As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents panelVen As System.Windows.Forms.Panel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Pnlndica As System.Windows.Forms.Panel
    Friend WithEvents muestraPanel As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents panelCom As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents separador As ns1.BunifuSeparator
    Friend WithEvents lblmsg As System.Windows.Forms.Label
    Friend WithEvents PanelFrm As ns1.BunifuGradientPanel
    Friend WithEvents picSucess As System.Windows.Forms.PictureBox
    Friend WithEvents picError As System.Windows.Forms.PictureBox
    Public WithEvents panelmsg As ns1.BunifuGradientPanel
    Friend WithEvents timermsg As System.Windows.Forms.Timer
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents btndasb As FontAwesome.Sharp.IconButton
    Friend WithEvents btnven As FontAwesome.Sharp.IconButton
    Friend WithEvents btnCom As FontAwesome.Sharp.IconButton
    Friend WithEvents btnSN As FontAwesome.Sharp.IconButton
    Friend WithEvents btnpag As FontAwesome.Sharp.IconButton
    Friend WithEvents btnInv As FontAwesome.Sharp.IconButton
    Friend WithEvents btnrep As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAdm As FontAwesome.Sharp.IconButton
    Friend WithEvents muestraSM As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents btnnoti As FontAwesome.Sharp.IconButton
    Friend WithEvents OculPanel As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents MuestraP As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents SlideSM As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents closep As FontAwesome.Sharp.IconButton
    Friend WithEvents Minimiza As FontAwesome.Sharp.IconButton
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Public WithEvents MuestraForm As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents btnusr As FontAwesome.Sharp.IconButton
    Friend WithEvents lblnombre As System.Windows.Forms.Label
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BunifuSeparator3 As ns1.BunifuSeparator
End Class
