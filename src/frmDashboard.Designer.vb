<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.pnlPri = New System.Windows.Forms.Panel()
        Me.PfacC = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.Linkacobr = New System.Windows.Forms.LinkLabel()
        Me.IconButton4 = New FontAwesome.Sharp.IconButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblcobr = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PfacP = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.LinkApagar = New System.Windows.Forms.LinkLabel()
        Me.IconButton3 = New FontAwesome.Sharp.IconButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblpagos = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Pcom = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.LinkEgr = New System.Windows.Forms.LinkLabel()
        Me.IconButton1 = New FontAwesome.Sharp.IconButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbEgrDia = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Pstock = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.Linkstock = New System.Windows.Forms.LinkLabel()
        Me.IconButton2 = New FontAwesome.Sharp.IconButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblStock = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Pvent = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.LinkIng = New System.Windows.Forms.LinkLabel()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblgan = New System.Windows.Forms.Label()
        Me.lblngDia = New System.Windows.Forms.Label()
        Me.BunifuCards3 = New Bunifu.Framework.UI.BunifuCards()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Articulos = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.BunifuCards2 = New Bunifu.Framework.UI.BunifuCards()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cliente5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.BunifuCards1 = New Bunifu.Framework.UI.BunifuCards()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New Bunifu.Framework.UI.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.elipPanel = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.elipven = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.elipcom = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.elipstock = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.elipdeuda = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.elifacP = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlPri.SuspendLayout()
        Me.PfacC.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PfacP.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pcom.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pstock.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pvent.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BunifuCards3.SuspendLayout()
        CType(Me.Articulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BunifuCards2.SuspendLayout()
        CType(Me.Cliente5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BunifuCards1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlPri
        '
        Me.pnlPri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPri.BackColor = System.Drawing.SystemColors.Control
        Me.pnlPri.Controls.Add(Me.PfacC)
        Me.pnlPri.Controls.Add(Me.PfacP)
        Me.pnlPri.Controls.Add(Me.Pcom)
        Me.pnlPri.Controls.Add(Me.Pstock)
        Me.pnlPri.Controls.Add(Me.Pvent)
        Me.pnlPri.Controls.Add(Me.BunifuCards3)
        Me.pnlPri.Controls.Add(Me.BunifuCards2)
        Me.pnlPri.Controls.Add(Me.BunifuCards1)
        Me.pnlPri.Location = New System.Drawing.Point(-40, 60)
        Me.pnlPri.Name = "pnlPri"
        Me.pnlPri.Size = New System.Drawing.Size(1184, 614)
        Me.pnlPri.TabIndex = 9
        Me.pnlPri.Visible = False
        '
        'PfacC
        '
        Me.PfacC.BackgroundImage = CType(resources.GetObject("PfacC.BackgroundImage"), System.Drawing.Image)
        Me.PfacC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PfacC.Controls.Add(Me.Linkacobr)
        Me.PfacC.Controls.Add(Me.IconButton4)
        Me.PfacC.Controls.Add(Me.Label12)
        Me.PfacC.Controls.Add(Me.lblcobr)
        Me.PfacC.Controls.Add(Me.PictureBox6)
        Me.PfacC.GradientBottomLeft = System.Drawing.Color.IndianRed
        Me.PfacC.GradientBottomRight = System.Drawing.Color.Brown
        Me.PfacC.GradientTopLeft = System.Drawing.Color.IndianRed
        Me.PfacC.GradientTopRight = System.Drawing.Color.IndianRed
        Me.PfacC.Location = New System.Drawing.Point(875, 36)
        Me.PfacC.Name = "PfacC"
        Me.PfacC.Quality = 10
        Me.PfacC.Size = New System.Drawing.Size(212, 134)
        Me.PfacC.TabIndex = 10
        '
        'Linkacobr
        '
        Me.Linkacobr.AutoSize = True
        Me.Linkacobr.BackColor = System.Drawing.Color.Transparent
        Me.Linkacobr.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkacobr.Location = New System.Drawing.Point(148, 118)
        Me.Linkacobr.Name = "Linkacobr"
        Me.Linkacobr.Size = New System.Drawing.Size(57, 13)
        Me.Linkacobr.TabIndex = 117
        Me.Linkacobr.TabStop = True
        Me.Linkacobr.Text = "Ver detalle"
        '
        'IconButton4
        '
        Me.IconButton4.BackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatAppearance.BorderSize = 0
        Me.IconButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton4.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton4.ForeColor = System.Drawing.Color.White
        Me.IconButton4.IconChar = FontAwesome.Sharp.IconChar.Eye
        Me.IconButton4.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IconButton4.IconSize = 22
        Me.IconButton4.Location = New System.Drawing.Point(129, 118)
        Me.IconButton4.Name = "IconButton4"
        Me.IconButton4.Rotation = 0R
        Me.IconButton4.Size = New System.Drawing.Size(19, 17)
        Me.IconButton4.TabIndex = 116
        Me.IconButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton4.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(10, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 15)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Facturas a cobrar "
        '
        'lblcobr
        '
        Me.lblcobr.AutoSize = True
        Me.lblcobr.BackColor = System.Drawing.Color.Transparent
        Me.lblcobr.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcobr.ForeColor = System.Drawing.Color.White
        Me.lblcobr.Location = New System.Drawing.Point(6, 52)
        Me.lblcobr.Name = "lblcobr"
        Me.lblcobr.Size = New System.Drawing.Size(41, 35)
        Me.lblcobr.TabIndex = 6
        Me.lblcobr.Text = "16"
        Me.lblcobr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = Global.PuntoDeVenta.My.Resources.Resources.cobrar
        Me.PictureBox6.Location = New System.Drawing.Point(126, 14)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(79, 66)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PfacP
        '
        Me.PfacP.BackgroundImage = CType(resources.GetObject("PfacP.BackgroundImage"), System.Drawing.Image)
        Me.PfacP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PfacP.Controls.Add(Me.LinkApagar)
        Me.PfacP.Controls.Add(Me.IconButton3)
        Me.PfacP.Controls.Add(Me.Label11)
        Me.PfacP.Controls.Add(Me.lblpagos)
        Me.PfacP.Controls.Add(Me.PictureBox5)
        Me.PfacP.GradientBottomLeft = System.Drawing.Color.Olive
        Me.PfacP.GradientBottomRight = System.Drawing.Color.Gold
        Me.PfacP.GradientTopLeft = System.Drawing.Color.Olive
        Me.PfacP.GradientTopRight = System.Drawing.Color.Olive
        Me.PfacP.Location = New System.Drawing.Point(657, 36)
        Me.PfacP.Name = "PfacP"
        Me.PfacP.Quality = 10
        Me.PfacP.Size = New System.Drawing.Size(212, 134)
        Me.PfacP.TabIndex = 7
        '
        'LinkApagar
        '
        Me.LinkApagar.AutoSize = True
        Me.LinkApagar.BackColor = System.Drawing.Color.Transparent
        Me.LinkApagar.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkApagar.Location = New System.Drawing.Point(152, 118)
        Me.LinkApagar.Name = "LinkApagar"
        Me.LinkApagar.Size = New System.Drawing.Size(57, 13)
        Me.LinkApagar.TabIndex = 119
        Me.LinkApagar.TabStop = True
        Me.LinkApagar.Text = "Ver detalle"
        '
        'IconButton3
        '
        Me.IconButton3.BackColor = System.Drawing.Color.Transparent
        Me.IconButton3.FlatAppearance.BorderSize = 0
        Me.IconButton3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton3.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton3.ForeColor = System.Drawing.Color.White
        Me.IconButton3.IconChar = FontAwesome.Sharp.IconChar.Eye
        Me.IconButton3.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IconButton3.IconSize = 22
        Me.IconButton3.Location = New System.Drawing.Point(133, 118)
        Me.IconButton3.Name = "IconButton3"
        Me.IconButton3.Rotation = 0R
        Me.IconButton3.Size = New System.Drawing.Size(19, 17)
        Me.IconButton3.TabIndex = 118
        Me.IconButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton3.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(7, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 15)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Facturas a pagar"
        '
        'lblpagos
        '
        Me.lblpagos.AutoSize = True
        Me.lblpagos.BackColor = System.Drawing.Color.Transparent
        Me.lblpagos.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpagos.ForeColor = System.Drawing.Color.White
        Me.lblpagos.Location = New System.Drawing.Point(5, 52)
        Me.lblpagos.Name = "lblpagos"
        Me.lblpagos.Size = New System.Drawing.Size(41, 35)
        Me.lblpagos.TabIndex = 5
        Me.lblpagos.Text = "85"
        Me.lblpagos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = Global.PuntoDeVenta.My.Resources.Resources.factura_cobrar
        Me.PictureBox5.Location = New System.Drawing.Point(138, 17)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(66, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'Pcom
        '
        Me.Pcom.BackgroundImage = CType(resources.GetObject("Pcom.BackgroundImage"), System.Drawing.Image)
        Me.Pcom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pcom.Controls.Add(Me.LinkEgr)
        Me.Pcom.Controls.Add(Me.IconButton1)
        Me.Pcom.Controls.Add(Me.Label9)
        Me.Pcom.Controls.Add(Me.lbEgrDia)
        Me.Pcom.Controls.Add(Me.PictureBox3)
        Me.Pcom.GradientBottomLeft = System.Drawing.SystemColors.HotTrack
        Me.Pcom.GradientBottomRight = System.Drawing.Color.Blue
        Me.Pcom.GradientTopLeft = System.Drawing.SystemColors.HotTrack
        Me.Pcom.GradientTopRight = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Pcom.Location = New System.Drawing.Point(223, 36)
        Me.Pcom.Name = "Pcom"
        Me.Pcom.Quality = 10
        Me.Pcom.Size = New System.Drawing.Size(212, 134)
        Me.Pcom.TabIndex = 8
        '
        'LinkEgr
        '
        Me.LinkEgr.AutoSize = True
        Me.LinkEgr.BackColor = System.Drawing.Color.Transparent
        Me.LinkEgr.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkEgr.Location = New System.Drawing.Point(152, 118)
        Me.LinkEgr.Name = "LinkEgr"
        Me.LinkEgr.Size = New System.Drawing.Size(57, 13)
        Me.LinkEgr.TabIndex = 117
        Me.LinkEgr.TabStop = True
        Me.LinkEgr.Text = "Ver detalle"
        '
        'IconButton1
        '
        Me.IconButton1.BackColor = System.Drawing.Color.Transparent
        Me.IconButton1.FlatAppearance.BorderSize = 0
        Me.IconButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton1.ForeColor = System.Drawing.Color.White
        Me.IconButton1.IconChar = FontAwesome.Sharp.IconChar.Eye
        Me.IconButton1.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IconButton1.IconSize = 22
        Me.IconButton1.Location = New System.Drawing.Point(133, 118)
        Me.IconButton1.Name = "IconButton1"
        Me.IconButton1.Rotation = 0R
        Me.IconButton1.Size = New System.Drawing.Size(19, 17)
        Me.IconButton1.TabIndex = 116
        Me.IconButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(7, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Pagos del Dia"
        '
        'lbEgrDia
        '
        Me.lbEgrDia.AutoSize = True
        Me.lbEgrDia.BackColor = System.Drawing.Color.Transparent
        Me.lbEgrDia.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEgrDia.ForeColor = System.Drawing.Color.White
        Me.lbEgrDia.Location = New System.Drawing.Point(4, 52)
        Me.lbEgrDia.Name = "lbEgrDia"
        Me.lbEgrDia.Size = New System.Drawing.Size(116, 35)
        Me.lbEgrDia.TabIndex = 3
        Me.lbEgrDia.Text = "5.500.000"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = Global.PuntoDeVenta.My.Resources.Resources.factura_paga
        Me.PictureBox3.Location = New System.Drawing.Point(136, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(65, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'Pstock
        '
        Me.Pstock.BackgroundImage = CType(resources.GetObject("Pstock.BackgroundImage"), System.Drawing.Image)
        Me.Pstock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pstock.Controls.Add(Me.Linkstock)
        Me.Pstock.Controls.Add(Me.IconButton2)
        Me.Pstock.Controls.Add(Me.Label10)
        Me.Pstock.Controls.Add(Me.lblStock)
        Me.Pstock.Controls.Add(Me.PictureBox4)
        Me.Pstock.GradientBottomLeft = System.Drawing.Color.Red
        Me.Pstock.GradientBottomRight = System.Drawing.Color.Firebrick
        Me.Pstock.GradientTopLeft = System.Drawing.Color.Red
        Me.Pstock.GradientTopRight = System.Drawing.Color.OrangeRed
        Me.Pstock.Location = New System.Drawing.Point(440, 36)
        Me.Pstock.Name = "Pstock"
        Me.Pstock.Quality = 10
        Me.Pstock.Size = New System.Drawing.Size(212, 134)
        Me.Pstock.TabIndex = 9
        '
        'Linkstock
        '
        Me.Linkstock.AutoSize = True
        Me.Linkstock.BackColor = System.Drawing.Color.Transparent
        Me.Linkstock.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkstock.Location = New System.Drawing.Point(153, 118)
        Me.Linkstock.Name = "Linkstock"
        Me.Linkstock.Size = New System.Drawing.Size(57, 13)
        Me.Linkstock.TabIndex = 117
        Me.Linkstock.TabStop = True
        Me.Linkstock.Text = "Ver detalle"
        '
        'IconButton2
        '
        Me.IconButton2.BackColor = System.Drawing.Color.Transparent
        Me.IconButton2.FlatAppearance.BorderSize = 0
        Me.IconButton2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton2.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton2.ForeColor = System.Drawing.Color.White
        Me.IconButton2.IconChar = FontAwesome.Sharp.IconChar.Eye
        Me.IconButton2.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IconButton2.IconSize = 22
        Me.IconButton2.Location = New System.Drawing.Point(134, 118)
        Me.IconButton2.Name = "IconButton2"
        Me.IconButton2.Rotation = 0R
        Me.IconButton2.Size = New System.Drawing.Size(19, 17)
        Me.IconButton2.TabIndex = 116
        Me.IconButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton2.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(124, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Articulos Stock minimo"
        '
        'lblStock
        '
        Me.lblStock.AutoSize = True
        Me.lblStock.BackColor = System.Drawing.Color.Transparent
        Me.lblStock.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStock.ForeColor = System.Drawing.Color.White
        Me.lblStock.Location = New System.Drawing.Point(14, 52)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(28, 35)
        Me.lblStock.TabIndex = 4
        Me.lblStock.Text = "5"
        Me.lblStock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = Global.PuntoDeVenta.My.Resources.Resources.stockdown
        Me.PictureBox4.Location = New System.Drawing.Point(122, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(75, 59)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'Pvent
        '
        Me.Pvent.BackgroundImage = CType(resources.GetObject("Pvent.BackgroundImage"), System.Drawing.Image)
        Me.Pvent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pvent.Controls.Add(Me.LinkIng)
        Me.Pvent.Controls.Add(Me.btnbusca)
        Me.Pvent.Controls.Add(Me.PictureBox2)
        Me.Pvent.Controls.Add(Me.Label2)
        Me.Pvent.Controls.Add(Me.Label8)
        Me.Pvent.Controls.Add(Me.lblgan)
        Me.Pvent.Controls.Add(Me.lblngDia)
        Me.Pvent.GradientBottomLeft = System.Drawing.Color.ForestGreen
        Me.Pvent.GradientBottomRight = System.Drawing.Color.SeaGreen
        Me.Pvent.GradientTopLeft = System.Drawing.Color.LawnGreen
        Me.Pvent.GradientTopRight = System.Drawing.Color.SeaGreen
        Me.Pvent.Location = New System.Drawing.Point(7, 36)
        Me.Pvent.Name = "Pvent"
        Me.Pvent.Quality = 10
        Me.Pvent.Size = New System.Drawing.Size(212, 134)
        Me.Pvent.TabIndex = 6
        '
        'LinkIng
        '
        Me.LinkIng.AutoSize = True
        Me.LinkIng.BackColor = System.Drawing.Color.Transparent
        Me.LinkIng.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkIng.Location = New System.Drawing.Point(152, 118)
        Me.LinkIng.Name = "LinkIng"
        Me.LinkIng.Size = New System.Drawing.Size(57, 13)
        Me.LinkIng.TabIndex = 115
        Me.LinkIng.TabStop = True
        Me.LinkIng.Text = "Ver detalle"
        '
        'btnbusca
        '
        Me.btnbusca.BackColor = System.Drawing.Color.Transparent
        Me.btnbusca.FlatAppearance.BorderSize = 0
        Me.btnbusca.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnbusca.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnbusca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbusca.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbusca.ForeColor = System.Drawing.Color.White
        Me.btnbusca.IconChar = FontAwesome.Sharp.IconChar.Eye
        Me.btnbusca.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnbusca.IconSize = 22
        Me.btnbusca.Location = New System.Drawing.Point(133, 118)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(19, 17)
        Me.btnbusca.TabIndex = 114
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = Global.PuntoDeVenta.My.Resources.Resources.ventas
        Me.PictureBox2.Location = New System.Drawing.Point(138, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(68, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Ganancia"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Ventas del Dia"
        '
        'lblgan
        '
        Me.lblgan.AutoSize = True
        Me.lblgan.BackColor = System.Drawing.Color.Transparent
        Me.lblgan.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgan.ForeColor = System.Drawing.Color.Blue
        Me.lblgan.Location = New System.Drawing.Point(2, 96)
        Me.lblgan.Name = "lblgan"
        Me.lblgan.Size = New System.Drawing.Size(129, 35)
        Me.lblgan.TabIndex = 117
        Me.lblgan.Text = "10.500.000"
        '
        'lblngDia
        '
        Me.lblngDia.AutoSize = True
        Me.lblngDia.BackColor = System.Drawing.Color.Transparent
        Me.lblngDia.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblngDia.ForeColor = System.Drawing.Color.White
        Me.lblngDia.Location = New System.Drawing.Point(3, 31)
        Me.lblngDia.Name = "lblngDia"
        Me.lblngDia.Size = New System.Drawing.Size(129, 35)
        Me.lblngDia.TabIndex = 2
        Me.lblngDia.Text = "10.500.000"
        '
        'BunifuCards3
        '
        Me.BunifuCards3.BackColor = System.Drawing.Color.White
        Me.BunifuCards3.BorderRadius = 5
        Me.BunifuCards3.BottomSahddow = True
        Me.BunifuCards3.color = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.BunifuCards3.Controls.Add(Me.Label15)
        Me.BunifuCards3.Controls.Add(Me.Articulos)
        Me.BunifuCards3.LeftSahddow = False
        Me.BunifuCards3.Location = New System.Drawing.Point(822, 201)
        Me.BunifuCards3.Name = "BunifuCards3"
        Me.BunifuCards3.RightSahddow = True
        Me.BunifuCards3.ShadowDepth = 20
        Me.BunifuCards3.Size = New System.Drawing.Size(271, 366)
        Me.BunifuCards3.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(20, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(139, 15)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "5 Articulos mas Vendidos"
        '
        'Articulos
        '
        Me.Articulos.BorderSkin.PageColor = System.Drawing.Color.Bisque
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineWidth = 0
        ChartArea1.AxisY.LabelStyle.Enabled = False
        ChartArea1.AxisY.LineWidth = 0
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea1.Name = "ChartArea1"
        Me.Articulos.ChartAreas.Add(ChartArea1)
        Me.Articulos.Location = New System.Drawing.Point(3, 29)
        Me.Articulos.Name = "Articulos"
        Me.Articulos.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalRight
        Series1.BackSecondaryColor = System.Drawing.Color.LightSteelBlue
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.IsValueShownAsLabel = True
        Series1.MarkerBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series1.MarkerSize = 10
        Series1.Name = "Articulos"
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series1.YValuesPerPoint = 4
        Me.Articulos.Series.Add(Series1)
        Me.Articulos.Size = New System.Drawing.Size(265, 330)
        Me.Articulos.TabIndex = 2
        Me.Articulos.Text = "Articulos"
        '
        'BunifuCards2
        '
        Me.BunifuCards2.BackColor = System.Drawing.Color.White
        Me.BunifuCards2.BorderRadius = 5
        Me.BunifuCards2.BottomSahddow = True
        Me.BunifuCards2.color = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.BunifuCards2.Controls.Add(Me.Label14)
        Me.BunifuCards2.Controls.Add(Me.Cliente5)
        Me.BunifuCards2.LeftSahddow = False
        Me.BunifuCards2.Location = New System.Drawing.Point(534, 201)
        Me.BunifuCards2.Name = "BunifuCards2"
        Me.BunifuCards2.RightSahddow = True
        Me.BunifuCards2.ShadowDepth = 20
        Me.BunifuCards2.Size = New System.Drawing.Size(282, 366)
        Me.BunifuCards2.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 15)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Mejores 5 Clientes"
        '
        'Cliente5
        '
        Me.Cliente5.BorderSkin.PageColor = System.Drawing.Color.Bisque
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MajorGrid.LineWidth = 0
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.LabelStyle.Format = """"""
        ChartArea2.AxisY.LineWidth = 0
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.Name = "ChartArea1"
        Me.Cliente5.ChartAreas.Add(ChartArea2)
        Me.Cliente5.Location = New System.Drawing.Point(2, 29)
        Me.Cliente5.Name = "Cliente5"
        Series2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalRight
        Series2.BackSecondaryColor = System.Drawing.Color.LightSteelBlue
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
        Series2.MarkerBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series2.Name = "Clientes"
        Series2.YValuesPerPoint = 4
        Me.Cliente5.Series.Add(Series2)
        Me.Cliente5.Size = New System.Drawing.Size(273, 330)
        Me.Cliente5.TabIndex = 2
        Me.Cliente5.Text = "Cliente5"
        '
        'BunifuCards1
        '
        Me.BunifuCards1.BackColor = System.Drawing.Color.White
        Me.BunifuCards1.BorderRadius = 5
        Me.BunifuCards1.BottomSahddow = True
        Me.BunifuCards1.color = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.BunifuCards1.Controls.Add(Me.Label5)
        Me.BunifuCards1.Controls.Add(Me.Panel2)
        Me.BunifuCards1.Controls.Add(Me.Label3)
        Me.BunifuCards1.Controls.Add(Me.Panel1)
        Me.BunifuCards1.Controls.Add(Me.Chart1)
        Me.BunifuCards1.Controls.Add(Me.Label4)
        Me.BunifuCards1.Controls.Add(Me.Panel3)
        Me.BunifuCards1.Controls.Add(Me.Label13)
        Me.BunifuCards1.LeftSahddow = False
        Me.BunifuCards1.Location = New System.Drawing.Point(7, 201)
        Me.BunifuCards1.Name = "BunifuCards1"
        Me.BunifuCards1.RightSahddow = True
        Me.BunifuCards1.ShadowDepth = 20
        Me.BunifuCards1.Size = New System.Drawing.Size(521, 366)
        Me.BunifuCards1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(302, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Ingresos"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Location = New System.Drawing.Point(278, 11)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(22, 9)
        Me.Panel2.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(376, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Egresos"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.Location = New System.Drawing.Point(352, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(22, 9)
        Me.Panel1.TabIndex = 10
        '
        'Chart1
        '
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.Bisque
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MajorGrid.LineWidth = 0
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.IsLabelAutoFit = False
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.LabelStyle.Format = "N0"
        ChartArea3.AxisY.LineColor = System.Drawing.Color.LightGray
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea3)
        Me.Chart1.Location = New System.Drawing.Point(4, 48)
        Me.Chart1.Name = "Chart1"
        Series3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series3.BackSecondaryColor = System.Drawing.Color.LightSteelBlue
        Series3.ChartArea = "ChartArea1"
        Series3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Series3.Name = "ingreso"
        Series4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series4.BackSecondaryColor = System.Drawing.Color.PaleGoldenrod
        Series4.ChartArea = "ChartArea1"
        Series4.Color = System.Drawing.Color.DarkKhaki
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Series4.Name = "egreso"
        Series5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series5.BackSecondaryColor = System.Drawing.Color.MediumSeaGreen
        Series5.ChartArea = "ChartArea1"
        Series5.Color = System.Drawing.Color.SeaGreen
        Series5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Series5.Name = "ingreso Neto"
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(514, 315)
        Me.Chart1.TabIndex = 5
        Me.Chart1.Text = "Chart1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(448, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Ingreso Neto"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel3.Location = New System.Drawing.Point(424, 11)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 9)
        Me.Panel3.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 15)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Ingreso del Año"
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(17, 53)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(209, 3)
        Me.BunifuSeparator1.TabIndex = 25
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(14, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 25)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Dashboard"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'elipPanel
        '
        Me.elipPanel.ElipseRadius = 5
        Me.elipPanel.TargetControl = Me.pnlPri
        '
        'elipven
        '
        Me.elipven.ElipseRadius = 5
        Me.elipven.TargetControl = Me.Pvent
        '
        'elipcom
        '
        Me.elipcom.ElipseRadius = 5
        Me.elipcom.TargetControl = Me.Pcom
        '
        'elipstock
        '
        Me.elipstock.ElipseRadius = 5
        Me.elipstock.TargetControl = Me.Pstock
        '
        'elipdeuda
        '
        Me.elipdeuda.ElipseRadius = 5
        Me.elipdeuda.TargetControl = Me.PfacP
        '
        'elifacP
        '
        Me.elifacP.ElipseRadius = 5
        Me.elifacP.TargetControl = Me.PfacC
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.PuntoDeVenta.My.Resources.Resources.chart1
        Me.PictureBox1.Location = New System.Drawing.Point(127, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Timer2
        '
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1209, 686)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlPri)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDashboard"
        Me.Text = "frmDashboard"
        Me.pnlPri.ResumeLayout(False)
        Me.PfacC.ResumeLayout(False)
        Me.PfacC.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PfacP.ResumeLayout(False)
        Me.PfacP.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pcom.ResumeLayout(False)
        Me.Pcom.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pstock.ResumeLayout(False)
        Me.Pstock.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pvent.ResumeLayout(False)
        Me.Pvent.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BunifuCards3.ResumeLayout(False)
        Me.BunifuCards3.PerformLayout()
        CType(Me.Articulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BunifuCards2.ResumeLayout(False)
        Me.BunifuCards2.PerformLayout()
        CType(Me.Cliente5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BunifuCards1.ResumeLayout(False)
        Me.BunifuCards1.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlPri As Panel
    Friend WithEvents BunifuCards3 As Bunifu.Framework.UI.BunifuCards
    Friend WithEvents Label15 As Label
    Friend WithEvents BunifuCards2 As Bunifu.Framework.UI.BunifuCards
    Friend WithEvents Label14 As Label
    Friend WithEvents Cliente5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents BunifuCards1 As Bunifu.Framework.UI.BunifuCards
    Friend WithEvents Label13 As Label
    Friend WithEvents PfacC As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents Label12 As Label
    Friend WithEvents lblcobr As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PfacP As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents Label11 As Label
    Friend WithEvents lblpagos As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Pcom As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents Label9 As Label
    Friend WithEvents lbEgrDia As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Pstock As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents Label10 As Label
    Friend WithEvents lblStock As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Pvent As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents Label8 As Label
    Friend WithEvents lblngDia As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents BunifuSeparator1 As Bunifu.Framework.UI.BunifuSeparator
    Friend WithEvents Label1 As Label
    Friend WithEvents elipPanel As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents elipven As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents elipcom As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents elipstock As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents elipdeuda As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents elifacP As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Linkacobr As LinkLabel
    Friend WithEvents IconButton4 As FontAwesome.Sharp.IconButton
    Friend WithEvents LinkApagar As LinkLabel
    Friend WithEvents IconButton3 As FontAwesome.Sharp.IconButton
    Friend WithEvents LinkEgr As LinkLabel
    Friend WithEvents IconButton1 As FontAwesome.Sharp.IconButton
    Friend WithEvents Linkstock As LinkLabel
    Friend WithEvents IconButton2 As FontAwesome.Sharp.IconButton
    Friend WithEvents LinkIng As LinkLabel
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents Label2 As Label
    Friend WithEvents lblgan As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Articulos As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Timer2 As Timer
End Class
