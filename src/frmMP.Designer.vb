<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP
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
        Dim Animation1 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP))
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.BunifuTransition1 = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.calendar = New System.Windows.Forms.MonthCalendar()
        Me.txtvuelto = New System.Windows.Forms.TextBox()
        Me.txtpago = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IconButton1 = New FontAwesome.Sharp.IconButton()
        Me.picEf = New FontAwesome.Sharp.IconPictureBox()
        Me.pnlChe = New System.Windows.Forms.Panel()
        Me.btndateE = New FontAwesome.Sharp.IconButton()
        Me.txtNC = New System.Windows.Forms.TextBox()
        Me.btndateV = New FontAwesome.Sharp.IconButton()
        Me.txtCH = New System.Windows.Forms.TextBox()
        Me.cmbTC = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtemi = New System.Windows.Forms.TextBox()
        Me.txtvenc = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.picta = New FontAwesome.Sharp.IconPictureBox()
        Me.picC = New FontAwesome.Sharp.IconPictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlTar = New System.Windows.Forms.Panel()
        Me.txtNT = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txttar = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbTar = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.txtNV = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.pnlE = New System.Windows.Forms.Panel()
        Me.txtefe = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.lblc = New System.Windows.Forms.Label()
        Me.lblt = New System.Windows.Forms.Label()
        Me.lble = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btncoI = New System.Windows.Forms.Button()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.picEf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChe.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTar.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlE.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 7
        Me.BunifuElipse1.TargetControl = Me
        '
        'BunifuTransition1
        '
        Me.BunifuTransition1.AnimationType = BunifuAnimatorNS.AnimationType.Rotate
        Me.BunifuTransition1.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(50)
        Animation1.RotateCoeff = 1.0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 1.0!
        Me.BunifuTransition1.DefaultAnimation = Animation1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.calendar)
        Me.Panel1.Controls.Add(Me.txtvuelto)
        Me.Panel1.Controls.Add(Me.txtpago)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.IconButton1)
        Me.Panel1.Controls.Add(Me.picEf)
        Me.Panel1.Controls.Add(Me.pnlChe)
        Me.Panel1.Controls.Add(Me.picta)
        Me.Panel1.Controls.Add(Me.picC)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.pnlTar)
        Me.Panel1.Controls.Add(Me.pnlE)
        Me.Panel1.Controls.Add(Me.lblc)
        Me.Panel1.Controls.Add(Me.lblt)
        Me.Panel1.Controls.Add(Me.lble)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btncoI)
        Me.Panel1.Controls.Add(Me.lbltotal)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.BunifuTransition1.SetDecoration(Me.Panel1, BunifuAnimatorNS.DecorationType.None)
        Me.Panel1.Location = New System.Drawing.Point(8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(473, 440)
        Me.Panel1.TabIndex = 0
        '
        'calendar
        '
        Me.BunifuTransition1.SetDecoration(Me.calendar, BunifuAnimatorNS.DecorationType.None)
        Me.calendar.Location = New System.Drawing.Point(213, 218)
        Me.calendar.Name = "calendar"
        Me.calendar.TabIndex = 71
        Me.calendar.Visible = False
        '
        'txtvuelto
        '
        Me.txtvuelto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtvuelto, BunifuAnimatorNS.DecorationType.None)
        Me.txtvuelto.Enabled = False
        Me.txtvuelto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvuelto.Location = New System.Drawing.Point(145, 341)
        Me.txtvuelto.Name = "txtvuelto"
        Me.txtvuelto.Size = New System.Drawing.Size(119, 20)
        Me.txtvuelto.TabIndex = 46
        Me.txtvuelto.Text = "0"
        '
        'txtpago
        '
        Me.txtpago.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtpago, BunifuAnimatorNS.DecorationType.None)
        Me.txtpago.Enabled = False
        Me.txtpago.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpago.Location = New System.Drawing.Point(145, 307)
        Me.txtpago.Name = "txtpago"
        Me.txtpago.Size = New System.Drawing.Size(119, 20)
        Me.txtpago.TabIndex = 45
        Me.txtpago.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(22, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 30)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Vuelto:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 299)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 30)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Total Pago:"
        '
        'IconButton1
        '
        Me.BunifuTransition1.SetDecoration(Me.IconButton1, BunifuAnimatorNS.DecorationType.None)
        Me.IconButton1.FlatAppearance.BorderSize = 0
        Me.IconButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton1.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.IconButton1.IconColor = System.Drawing.Color.Gray
        Me.IconButton1.IconSize = 32
        Me.IconButton1.Location = New System.Drawing.Point(430, 2)
        Me.IconButton1.Name = "IconButton1"
        Me.IconButton1.Rotation = 0R
        Me.IconButton1.Size = New System.Drawing.Size(40, 32)
        Me.IconButton1.TabIndex = 42
        Me.IconButton1.UseVisualStyleBackColor = True
        '
        'picEf
        '
        Me.picEf.BackColor = System.Drawing.Color.White
        Me.picEf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuTransition1.SetDecoration(Me.picEf, BunifuAnimatorNS.DecorationType.None)
        Me.picEf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picEf.IconChar = FontAwesome.Sharp.IconChar.MoneyBill
        Me.picEf.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picEf.IconSize = 43
        Me.picEf.Location = New System.Drawing.Point(93, 105)
        Me.picEf.Name = "picEf"
        Me.picEf.Size = New System.Drawing.Size(59, 43)
        Me.picEf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEf.TabIndex = 41
        Me.picEf.TabStop = False
        '
        'pnlChe
        '
        Me.pnlChe.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlChe.Controls.Add(Me.btndateE)
        Me.pnlChe.Controls.Add(Me.txtNC)
        Me.pnlChe.Controls.Add(Me.btndateV)
        Me.pnlChe.Controls.Add(Me.txtCH)
        Me.pnlChe.Controls.Add(Me.cmbTC)
        Me.pnlChe.Controls.Add(Me.Label12)
        Me.pnlChe.Controls.Add(Me.txtemi)
        Me.pnlChe.Controls.Add(Me.txtvenc)
        Me.pnlChe.Controls.Add(Me.PictureBox2)
        Me.pnlChe.Controls.Add(Me.PictureBox4)
        Me.pnlChe.Controls.Add(Me.Label10)
        Me.pnlChe.Controls.Add(Me.PictureBox6)
        Me.pnlChe.Controls.Add(Me.Label6)
        Me.pnlChe.Controls.Add(Me.PictureBox5)
        Me.pnlChe.Controls.Add(Me.Label11)
        Me.pnlChe.Controls.Add(Me.PictureBox7)
        Me.pnlChe.Controls.Add(Me.Label9)
        Me.BunifuTransition1.SetDecoration(Me.pnlChe, BunifuAnimatorNS.DecorationType.None)
        Me.pnlChe.Location = New System.Drawing.Point(16, 182)
        Me.pnlChe.Name = "pnlChe"
        Me.pnlChe.Size = New System.Drawing.Size(445, 109)
        Me.pnlChe.TabIndex = 37
        Me.pnlChe.Visible = False
        '
        'btndateE
        '
        Me.btndateE.BackColor = System.Drawing.Color.White
        Me.btndateE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuTransition1.SetDecoration(Me.btndateE, BunifuAnimatorNS.DecorationType.None)
        Me.btndateE.FlatAppearance.BorderSize = 0
        Me.btndateE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndateE.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btndateE.IconChar = FontAwesome.Sharp.IconChar.Calendar
        Me.btndateE.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btndateE.IconSize = 19
        Me.btndateE.Location = New System.Drawing.Point(259, 9)
        Me.btndateE.Name = "btndateE"
        Me.btndateE.Rotation = 0R
        Me.btndateE.Size = New System.Drawing.Size(23, 18)
        Me.btndateE.TabIndex = 47
        Me.btndateE.UseVisualStyleBackColor = False
        '
        'txtNC
        '
        Me.txtNC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtNC, BunifuAnimatorNS.DecorationType.None)
        Me.txtNC.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNC.Location = New System.Drawing.Point(104, 42)
        Me.txtNC.Name = "txtNC"
        Me.txtNC.Size = New System.Drawing.Size(110, 20)
        Me.txtNC.TabIndex = 22
        '
        'btndateV
        '
        Me.btndateV.BackColor = System.Drawing.Color.White
        Me.btndateV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuTransition1.SetDecoration(Me.btndateV, BunifuAnimatorNS.DecorationType.None)
        Me.btndateV.FlatAppearance.BorderSize = 0
        Me.btndateV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndateV.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btndateV.IconChar = FontAwesome.Sharp.IconChar.Calendar
        Me.btndateV.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btndateV.IconSize = 19
        Me.btndateV.Location = New System.Drawing.Point(413, 9)
        Me.btndateV.Name = "btndateV"
        Me.btndateV.Rotation = 0R
        Me.btndateV.Size = New System.Drawing.Size(23, 18)
        Me.btndateV.TabIndex = 48
        Me.btndateV.UseVisualStyleBackColor = False
        '
        'txtCH
        '
        Me.txtCH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtCH, BunifuAnimatorNS.DecorationType.None)
        Me.txtCH.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCH.Location = New System.Drawing.Point(98, 76)
        Me.txtCH.Name = "txtCH"
        Me.txtCH.Size = New System.Drawing.Size(125, 20)
        Me.txtCH.TabIndex = 23
        '
        'cmbTC
        '
        Me.BunifuTransition1.SetDecoration(Me.cmbTC, BunifuAnimatorNS.DecorationType.None)
        Me.cmbTC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTC.FormattingEnabled = True
        Me.cmbTC.Location = New System.Drawing.Point(45, 6)
        Me.cmbTC.Name = "cmbTC"
        Me.cmbTC.Size = New System.Drawing.Size(82, 24)
        Me.cmbTC.TabIndex = 19
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label12, BunifuAnimatorNS.DecorationType.None)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(4, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Pago:"
        '
        'txtemi
        '
        Me.txtemi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtemi, BunifuAnimatorNS.DecorationType.None)
        Me.txtemi.Enabled = False
        Me.txtemi.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtemi.Location = New System.Drawing.Point(182, 8)
        Me.txtemi.Name = "txtemi"
        Me.txtemi.Size = New System.Drawing.Size(74, 20)
        Me.txtemi.TabIndex = 20
        '
        'txtvenc
        '
        Me.txtvenc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtvenc, BunifuAnimatorNS.DecorationType.None)
        Me.txtvenc.Enabled = False
        Me.txtvenc.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvenc.Location = New System.Drawing.Point(336, 8)
        Me.txtvenc.Name = "txtvenc"
        Me.txtvenc.Size = New System.Drawing.Size(73, 20)
        Me.txtvenc.TabIndex = 21
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox2, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox2.Image = My.Resources.Resources.Textb2
        Me.PictureBox2.Location = New System.Drawing.Point(93, 71)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(143, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 71
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox4, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(331, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(109, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 72
        Me.PictureBox4.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label10, BunifuAnimatorNS.DecorationType.None)
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(288, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 20)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Venc.:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox6, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox6.Image = My.Resources.Resources.Textb2
        Me.PictureBox6.Location = New System.Drawing.Point(97, 37)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 74
        Me.PictureBox6.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label6, BunifuAnimatorNS.DecorationType.None)
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(4, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 20)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Nro. Cheque:"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox5, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(178, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(109, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 73
        Me.PictureBox5.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label11, BunifuAnimatorNS.DecorationType.None)
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(133, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 20)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Emis.:"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox7, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox7.Image = My.Resources.Resources.Textb2
        Me.PictureBox7.Location = New System.Drawing.Point(43, 4)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(90, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 74
        Me.PictureBox7.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label9, BunifuAnimatorNS.DecorationType.None)
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(3, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Tipo:"
        '
        'picta
        '
        Me.picta.BackColor = System.Drawing.Color.White
        Me.picta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuTransition1.SetDecoration(Me.picta, BunifuAnimatorNS.DecorationType.None)
        Me.picta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picta.IconChar = FontAwesome.Sharp.IconChar.CreditCard
        Me.picta.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picta.IconSize = 43
        Me.picta.Location = New System.Drawing.Point(202, 105)
        Me.picta.Name = "picta"
        Me.picta.Size = New System.Drawing.Size(59, 43)
        Me.picta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picta.TabIndex = 40
        Me.picta.TabStop = False
        '
        'picC
        '
        Me.picC.BackColor = System.Drawing.Color.White
        Me.picC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuTransition1.SetDecoration(Me.picC, BunifuAnimatorNS.DecorationType.None)
        Me.picC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picC.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.picC.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picC.IconSize = 43
        Me.picC.Location = New System.Drawing.Point(313, 105)
        Me.picC.Name = "picC"
        Me.picC.Size = New System.Drawing.Size(59, 43)
        Me.picC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picC.TabIndex = 39
        Me.picC.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label1, BunifuAnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(150, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 30)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Total en Guaranies"
        '
        'pnlTar
        '
        Me.pnlTar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlTar.Controls.Add(Me.txtNT)
        Me.pnlTar.Controls.Add(Me.Label14)
        Me.pnlTar.Controls.Add(Me.txttar)
        Me.pnlTar.Controls.Add(Me.Label7)
        Me.pnlTar.Controls.Add(Me.cmbTar)
        Me.pnlTar.Controls.Add(Me.Label8)
        Me.pnlTar.Controls.Add(Me.Label13)
        Me.pnlTar.Controls.Add(Me.PictureBox8)
        Me.pnlTar.Controls.Add(Me.PictureBox11)
        Me.pnlTar.Controls.Add(Me.txtNV)
        Me.pnlTar.Controls.Add(Me.PictureBox10)
        Me.pnlTar.Controls.Add(Me.PictureBox9)
        Me.BunifuTransition1.SetDecoration(Me.pnlTar, BunifuAnimatorNS.DecorationType.None)
        Me.pnlTar.Location = New System.Drawing.Point(16, 182)
        Me.pnlTar.Name = "pnlTar"
        Me.pnlTar.Size = New System.Drawing.Size(445, 109)
        Me.pnlTar.TabIndex = 38
        Me.pnlTar.Visible = False
        '
        'txtNT
        '
        Me.txtNT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtNT, BunifuAnimatorNS.DecorationType.None)
        Me.txtNT.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNT.Location = New System.Drawing.Point(278, 9)
        Me.txtNT.Name = "txtNT"
        Me.txtNT.Size = New System.Drawing.Size(114, 20)
        Me.txtNT.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label14, BunifuAnimatorNS.DecorationType.None)
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(4, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 20)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Nro. Voucher:"
        '
        'txttar
        '
        Me.txttar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txttar, BunifuAnimatorNS.DecorationType.None)
        Me.txttar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttar.Location = New System.Drawing.Point(102, 76)
        Me.txttar.Name = "txttar"
        Me.txttar.Size = New System.Drawing.Size(121, 20)
        Me.txttar.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label7, BunifuAnimatorNS.DecorationType.None)
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(183, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 20)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Nro. Tarjeta:"
        '
        'cmbTar
        '
        Me.BunifuTransition1.SetDecoration(Me.cmbTar, BunifuAnimatorNS.DecorationType.None)
        Me.cmbTar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTar.FormattingEnabled = True
        Me.cmbTar.Location = New System.Drawing.Point(54, 7)
        Me.cmbTar.Name = "cmbTar"
        Me.cmbTar.Size = New System.Drawing.Size(115, 25)
        Me.cmbTar.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label8, BunifuAnimatorNS.DecorationType.None)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(4, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 20)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Pago:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label13, BunifuAnimatorNS.DecorationType.None)
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 20)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Tipo:"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox8, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox8.Image = My.Resources.Resources.Textb2
        Me.PictureBox8.Location = New System.Drawing.Point(48, 4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 75
        Me.PictureBox8.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox11, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox11.Image = My.Resources.Resources.Textb2
        Me.PictureBox11.Location = New System.Drawing.Point(271, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 78
        Me.PictureBox11.TabStop = False
        '
        'txtNV
        '
        Me.txtNV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtNV, BunifuAnimatorNS.DecorationType.None)
        Me.txtNV.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNV.Location = New System.Drawing.Point(109, 43)
        Me.txtNV.Name = "txtNV"
        Me.txtNV.Size = New System.Drawing.Size(114, 20)
        Me.txtNV.TabIndex = 5
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox10, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox10.Image = My.Resources.Resources.Textb2
        Me.PictureBox10.Location = New System.Drawing.Point(104, 38)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 77
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox9, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox9.Image = My.Resources.Resources.Textb2
        Me.PictureBox9.Location = New System.Drawing.Point(97, 71)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(136, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 76
        Me.PictureBox9.TabStop = False
        '
        'pnlE
        '
        Me.pnlE.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlE.Controls.Add(Me.txtefe)
        Me.pnlE.Controls.Add(Me.Label5)
        Me.pnlE.Controls.Add(Me.PictureBox12)
        Me.BunifuTransition1.SetDecoration(Me.pnlE, BunifuAnimatorNS.DecorationType.None)
        Me.pnlE.Location = New System.Drawing.Point(16, 182)
        Me.pnlE.Name = "pnlE"
        Me.pnlE.Size = New System.Drawing.Size(445, 109)
        Me.pnlE.TabIndex = 36
        Me.pnlE.Visible = False
        '
        'txtefe
        '
        Me.txtefe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BunifuTransition1.SetDecoration(Me.txtefe, BunifuAnimatorNS.DecorationType.None)
        Me.txtefe.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtefe.Location = New System.Drawing.Point(152, 47)
        Me.txtefe.Name = "txtefe"
        Me.txtefe.Size = New System.Drawing.Size(132, 20)
        Me.txtefe.TabIndex = 35
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.Label5, BunifuAnimatorNS.DecorationType.None)
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(101, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Pago:"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox12, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox12.Image = My.Resources.Resources.Textb2
        Me.PictureBox12.Location = New System.Drawing.Point(147, 42)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(143, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 72
        Me.PictureBox12.TabStop = False
        '
        'lblc
        '
        Me.lblc.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.lblc, BunifuAnimatorNS.DecorationType.None)
        Me.lblc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblc.ForeColor = System.Drawing.Color.Black
        Me.lblc.Location = New System.Drawing.Point(322, 151)
        Me.lblc.Name = "lblc"
        Me.lblc.Size = New System.Drawing.Size(48, 15)
        Me.lblc.TabIndex = 35
        Me.lblc.Text = "Cheque"
        '
        'lblt
        '
        Me.lblt.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.lblt, BunifuAnimatorNS.DecorationType.None)
        Me.lblt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblt.ForeColor = System.Drawing.Color.Black
        Me.lblt.Location = New System.Drawing.Point(165, 151)
        Me.lblt.Name = "lblt"
        Me.lblt.Size = New System.Drawing.Size(124, 15)
        Me.lblt.TabIndex = 34
        Me.lblt.Text = "Tarjeta Credito/Debito"
        '
        'lble
        '
        Me.lble.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.lble, BunifuAnimatorNS.DecorationType.None)
        Me.lble.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lble.ForeColor = System.Drawing.Color.Black
        Me.lble.Location = New System.Drawing.Point(99, 151)
        Me.lble.Name = "lble"
        Me.lble.Size = New System.Drawing.Size(49, 15)
        Me.lble.TabIndex = 33
        Me.lble.Text = "Efectivo"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BunifuTransition1.SetDecoration(Me.Button1, BunifuAnimatorNS.DecorationType.None)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.document
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(239, 380)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(201, 48)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Cobrar y solo registrar [F8]"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btncoI
        '
        Me.btncoI.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BunifuTransition1.SetDecoration(Me.btncoI, BunifuAnimatorNS.DecorationType.None)
        Me.btncoI.FlatAppearance.BorderSize = 0
        Me.btncoI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncoI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncoI.ForeColor = System.Drawing.Color.Black
        Me.btncoI.Image = My.Resources.Resources.impres1
        Me.btncoI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncoI.Location = New System.Drawing.Point(16, 380)
        Me.btncoI.Name = "btncoI"
        Me.btncoI.Size = New System.Drawing.Size(201, 48)
        Me.btncoI.TabIndex = 31
        Me.btncoI.Text = "Cobrar e Imprimir [F7]"
        Me.btncoI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btncoI.UseVisualStyleBackColor = False
        '
        'lbltotal
        '
        Me.lbltotal.AutoSize = True
        Me.BunifuTransition1.SetDecoration(Me.lbltotal, BunifuAnimatorNS.DecorationType.None)
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.ForeColor = System.Drawing.Color.Gray
        Me.lbltotal.Location = New System.Drawing.Point(158, 45)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(153, 54)
        Me.lbltotal.TabIndex = 30
        Me.lbltotal.Text = "12000"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox3, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(142, 301)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 69
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.BunifuTransition1.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(142, 335)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 7
        Me.BunifuElipse2.TargetControl = Me.Panel1
        '
        'frmMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(488, 453)
        Me.Controls.Add(Me.Panel1)
        Me.BunifuTransition1.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP"
        Me.Opacity = 0.9R
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMP"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picEf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChe.ResumeLayout(False)
        Me.pnlChe.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTar.ResumeLayout(False)
        Me.pnlTar.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlE.ResumeLayout(False)
        Me.pnlE.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents BunifuTransition1 As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents Panel1 As Panel
    Friend WithEvents IconButton1 As FontAwesome.Sharp.IconButton
    Friend WithEvents picEf As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents picta As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents picC As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents pnlTar As Panel
    Friend WithEvents txtNV As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtNT As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txttar As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents cmbTar As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents pnlChe As Panel
    Friend WithEvents txtNC As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtCH As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents cmbTC As ComboBox
    Friend WithEvents txtvenc As TextBox
    Friend WithEvents txtemi As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents pnlE As Panel
    Friend WithEvents txtefe As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents lblc As Label
    Friend WithEvents lblt As Label
    Friend WithEvents lble As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents btncoI As Button
    Friend WithEvents lbltotal As Label
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents txtvuelto As TextBox
    Friend WithEvents txtpago As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btndateE As FontAwesome.Sharp.IconButton
    Friend WithEvents btndateV As FontAwesome.Sharp.IconButton
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents calendar As MonthCalendar
End Class
