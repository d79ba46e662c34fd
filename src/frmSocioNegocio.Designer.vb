<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSocioNegocio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSocioNegocio))
        Me.pnlP = New System.Windows.Forms.Panel()
        Me.lblusUP = New System.Windows.Forms.Label()
        Me.CLIENTESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetClientes = New PuntoDeVenta.DataSetClientes()
        Me.lblUal = New System.Windows.Forms.Label()
        Me.lblFup = New System.Windows.Forms.Label()
        Me.lblfecA = New System.Windows.Forms.Label()
        Me.lbltextU = New System.Windows.Forms.Label()
        Me.lbltextA = New System.Windows.Forms.Label()
        Me.txtfiltro = New System.Windows.Forms.TextBox()
        Me.btnbus = New FontAwesome.Sharp.IconButton()
        Me.txtmail = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.txtciu = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.cmbEST = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtlong = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtlat = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtcre = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txttel = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.txtdir = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.txtnom = New System.Windows.Forms.TextBox()
        Me.txtcod = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbTIP = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lbluser = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picfiltro = New System.Windows.Forms.PictureBox()
        Me.lblbus = New System.Windows.Forms.Label()
        Me.navigatorCli = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.nvgNew = New System.Windows.Forms.ToolStripButton()
        Me.nvgList = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.btnelip = New ns1.BunifuElipse(Me.components)
        Me.CLIENTESTableAdapter = New PuntoDeVenta.DataSetClientesTableAdapters.CLIENTESTableAdapter()
        Me.closep = New FontAwesome.Sharp.IconButton()
        Me.pnlP.SuspendLayout()
        CType(Me.CLIENTESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorCli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorCli.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlP
        '
        Me.pnlP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlP.BackColor = System.Drawing.Color.White
        Me.pnlP.Controls.Add(Me.lblusUP)
        Me.pnlP.Controls.Add(Me.lblUal)
        Me.pnlP.Controls.Add(Me.lblFup)
        Me.pnlP.Controls.Add(Me.lblfecA)
        Me.pnlP.Controls.Add(Me.lbltextU)
        Me.pnlP.Controls.Add(Me.lbltextA)
        Me.pnlP.Controls.Add(Me.txtfiltro)
        Me.pnlP.Controls.Add(Me.btnbus)
        Me.pnlP.Controls.Add(Me.txtmail)
        Me.pnlP.Controls.Add(Me.PictureBox9)
        Me.pnlP.Controls.Add(Me.txtciu)
        Me.pnlP.Controls.Add(Me.Label16)
        Me.pnlP.Controls.Add(Me.PictureBox11)
        Me.pnlP.Controls.Add(Me.cmbEST)
        Me.pnlP.Controls.Add(Me.Label15)
        Me.pnlP.Controls.Add(Me.PictureBox10)
        Me.pnlP.Controls.Add(Me.btnG)
        Me.pnlP.Controls.Add(Me.Label14)
        Me.pnlP.Controls.Add(Me.txtlong)
        Me.pnlP.Controls.Add(Me.Label11)
        Me.pnlP.Controls.Add(Me.PictureBox8)
        Me.pnlP.Controls.Add(Me.Label13)
        Me.pnlP.Controls.Add(Me.txtlat)
        Me.pnlP.Controls.Add(Me.Label8)
        Me.pnlP.Controls.Add(Me.PictureBox7)
        Me.pnlP.Controls.Add(Me.Label10)
        Me.pnlP.Controls.Add(Me.txtcre)
        Me.pnlP.Controls.Add(Me.Label6)
        Me.pnlP.Controls.Add(Me.PictureBox6)
        Me.pnlP.Controls.Add(Me.Label7)
        Me.pnlP.Controls.Add(Me.txttel)
        Me.pnlP.Controls.Add(Me.Label5)
        Me.pnlP.Controls.Add(Me.PictureBox5)
        Me.pnlP.Controls.Add(Me.txtdir)
        Me.pnlP.Controls.Add(Me.Label4)
        Me.pnlP.Controls.Add(Me.PictureBox3)
        Me.pnlP.Controls.Add(Me.txtnom)
        Me.pnlP.Controls.Add(Me.txtcod)
        Me.pnlP.Controls.Add(Me.Label9)
        Me.pnlP.Controls.Add(Me.Label2)
        Me.pnlP.Controls.Add(Me.PictureBox2)
        Me.pnlP.Controls.Add(Me.PictureBox1)
        Me.pnlP.Controls.Add(Me.cmbTIP)
        Me.pnlP.Controls.Add(Me.Label12)
        Me.pnlP.Controls.Add(Me.PictureBox4)
        Me.pnlP.Controls.Add(Me.lbluser)
        Me.pnlP.Controls.Add(Me.Label3)
        Me.pnlP.Controls.Add(Me.picfiltro)
        Me.pnlP.Controls.Add(Me.lblbus)
        Me.pnlP.Location = New System.Drawing.Point(12, 84)
        Me.pnlP.Name = "pnlP"
        Me.pnlP.Size = New System.Drawing.Size(527, 448)
        Me.pnlP.TabIndex = 2
        '
        'lblusUP
        '
        Me.lblusUP.AutoSize = True
        Me.lblusUP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "USR_UPDATE", True))
        Me.lblusUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusUP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblusUP.Location = New System.Drawing.Point(430, 425)
        Me.lblusUP.Name = "lblusUP"
        Me.lblusUP.Size = New System.Drawing.Size(0, 17)
        Me.lblusUP.TabIndex = 173
        Me.lblusUP.Visible = False
        '
        'CLIENTESBindingSource
        '
        Me.CLIENTESBindingSource.DataMember = "CLIENTES"
        Me.CLIENTESBindingSource.DataSource = Me.DataSetClientes
        '
        'DataSetClientes
        '
        Me.DataSetClientes.DataSetName = "DataSetClientes"
        Me.DataSetClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblUal
        '
        Me.lblUal.AutoSize = True
        Me.lblUal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "USR_ID", True))
        Me.lblUal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUal.Location = New System.Drawing.Point(409, 400)
        Me.lblUal.Name = "lblUal"
        Me.lblUal.Size = New System.Drawing.Size(0, 17)
        Me.lblUal.TabIndex = 172
        Me.lblUal.Visible = False
        '
        'lblFup
        '
        Me.lblFup.AutoSize = True
        Me.lblFup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "FECHA_UPDATE", True))
        Me.lblFup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFup.Location = New System.Drawing.Point(362, 425)
        Me.lblFup.Name = "lblFup"
        Me.lblFup.Size = New System.Drawing.Size(0, 17)
        Me.lblFup.TabIndex = 171
        Me.lblFup.Visible = False
        '
        'lblfecA
        '
        Me.lblfecA.AutoSize = True
        Me.lblfecA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "FECHA_ALTA", True))
        Me.lblfecA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfecA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfecA.Location = New System.Drawing.Point(341, 400)
        Me.lblfecA.Name = "lblfecA"
        Me.lblfecA.Size = New System.Drawing.Size(0, 17)
        Me.lblfecA.TabIndex = 170
        Me.lblfecA.Visible = False
        '
        'lbltextU
        '
        Me.lbltextU.AutoSize = True
        Me.lbltextU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextU.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextU.Location = New System.Drawing.Point(271, 425)
        Me.lbltextU.Name = "lbltextU"
        Me.lbltextU.Size = New System.Drawing.Size(85, 17)
        Me.lbltextU.TabIndex = 169
        Me.lbltextU.Text = "User Update:"
        Me.lbltextU.Visible = False
        '
        'lbltextA
        '
        Me.lbltextA.AutoSize = True
        Me.lbltextA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextA.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextA.Location = New System.Drawing.Point(271, 400)
        Me.lbltextA.Name = "lbltextA"
        Me.lbltextA.Size = New System.Drawing.Size(64, 17)
        Me.lbltextA.TabIndex = 168
        Me.lbltextA.Text = "User Alta:"
        Me.lbltextA.Visible = False
        '
        'txtfiltro
        '
        Me.txtfiltro.BackColor = System.Drawing.Color.White
        Me.txtfiltro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfiltro.Location = New System.Drawing.Point(300, 25)
        Me.txtfiltro.Name = "txtfiltro"
        Me.txtfiltro.Size = New System.Drawing.Size(64, 18)
        Me.txtfiltro.TabIndex = 164
        Me.txtfiltro.Visible = False
        '
        'btnbus
        '
        Me.btnbus.BackColor = System.Drawing.Color.White
        Me.btnbus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnbus.FlatAppearance.BorderSize = 0
        Me.btnbus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbus.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbus.ForeColor = System.Drawing.Color.White
        Me.btnbus.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnbus.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnbus.IconSize = 22
        Me.btnbus.Location = New System.Drawing.Point(366, 22)
        Me.btnbus.Name = "btnbus"
        Me.btnbus.Rotation = 0R
        Me.btnbus.Size = New System.Drawing.Size(29, 24)
        Me.btnbus.TabIndex = 166
        Me.btnbus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbus.UseVisualStyleBackColor = False
        Me.btnbus.Visible = False
        '
        'txtmail
        '
        Me.txtmail.BackColor = System.Drawing.Color.White
        Me.txtmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "CORREO", True))
        Me.txtmail.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmail.Location = New System.Drawing.Point(109, 305)
        Me.txtmail.MaxLength = 100
        Me.txtmail.Name = "txtmail"
        Me.txtmail.Size = New System.Drawing.Size(280, 18)
        Me.txtmail.TabIndex = 8
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Textb3
        Me.PictureBox9.Location = New System.Drawing.Point(103, 298)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(296, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 99
        Me.PictureBox9.TabStop = False
        '
        'txtciu
        '
        Me.txtciu.BackColor = System.Drawing.Color.White
        Me.txtciu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtciu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "CIUDAD", True))
        Me.txtciu.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtciu.Location = New System.Drawing.Point(109, 144)
        Me.txtciu.MaxLength = 20
        Me.txtciu.Name = "txtciu"
        Me.txtciu.Size = New System.Drawing.Size(114, 18)
        Me.txtciu.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(14, 146)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 17)
        Me.Label16.TabIndex = 97
        Me.Label16.Text = "Ciudad:"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Textb2
        Me.PictureBox11.Location = New System.Drawing.Point(103, 138)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 96
        Me.PictureBox11.TabStop = False
        '
        'cmbEST
        '
        Me.cmbEST.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CLIENTESBindingSource, "ACTIVO", True))
        Me.cmbEST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEST.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbEST.FormattingEnabled = True
        Me.cmbEST.Items.AddRange(New Object() {"S", "N"})
        Me.cmbEST.Location = New System.Drawing.Point(109, 334)
        Me.cmbEST.Name = "cmbEST"
        Me.cmbEST.Size = New System.Drawing.Size(114, 21)
        Me.cmbEST.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(14, 337)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 17)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "Activo:"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Textb2
        Me.PictureBox10.Location = New System.Drawing.Point(103, 330)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 93
        Me.PictureBox10.TabStop = False
        '
        'btnG
        '
        Me.btnG.BackColor = System.Drawing.Color.SteelBlue
        Me.btnG.FlatAppearance.BorderSize = 0
        Me.btnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.ForeColor = System.Drawing.Color.White
        Me.btnG.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnG.IconColor = System.Drawing.Color.White
        Me.btnG.IconSize = 17
        Me.btnG.Location = New System.Drawing.Point(8, 412)
        Me.btnG.Name = "btnG"
        Me.btnG.Rotation = 0R
        Me.btnG.Size = New System.Drawing.Size(221, 30)
        Me.btnG.TabIndex = 10
        Me.btnG.Text = "Crear"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(14, 306)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 17)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "Correo:"
        '
        'txtlong
        '
        Me.txtlong.BackColor = System.Drawing.Color.White
        Me.txtlong.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtlong.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "LONGITUD", True))
        Me.txtlong.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlong.Location = New System.Drawing.Point(109, 272)
        Me.txtlong.MaxLength = 50
        Me.txtlong.Name = "txtlong"
        Me.txtlong.Size = New System.Drawing.Size(114, 18)
        Me.txtlong.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(14, 274)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 17)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "Longitud:"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Textb2
        Me.PictureBox8.Location = New System.Drawing.Point(103, 266)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 86
        Me.PictureBox8.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 13)
        Me.Label13.TabIndex = 84
        '
        'txtlat
        '
        Me.txtlat.BackColor = System.Drawing.Color.White
        Me.txtlat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtlat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "LATITUD", True))
        Me.txtlat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlat.Location = New System.Drawing.Point(109, 240)
        Me.txtlat.MaxLength = 50
        Me.txtlat.Name = "txtlat"
        Me.txtlat.Size = New System.Drawing.Size(114, 18)
        Me.txtlat.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(14, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 17)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Latitud:"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Textb2
        Me.PictureBox7.Location = New System.Drawing.Point(103, 234)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 82
        Me.PictureBox7.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 13)
        Me.Label10.TabIndex = 80
        '
        'txtcre
        '
        Me.txtcre.BackColor = System.Drawing.Color.White
        Me.txtcre.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcre.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcre.Location = New System.Drawing.Point(109, 208)
        Me.txtcre.MaxLength = 15
        Me.txtcre.Name = "txtcre"
        Me.txtcre.Size = New System.Drawing.Size(114, 18)
        Me.txtcre.TabIndex = 5
        Me.txtcre.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(14, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 17)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "Credito:"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Textb2
        Me.PictureBox6.Location = New System.Drawing.Point(103, 202)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 78
        Me.PictureBox6.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 76
        '
        'txttel
        '
        Me.txttel.BackColor = System.Drawing.Color.White
        Me.txttel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "TELEFONO", True))
        Me.txttel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttel.Location = New System.Drawing.Point(109, 176)
        Me.txttel.MaxLength = 15
        Me.txttel.Name = "txttel"
        Me.txttel.Size = New System.Drawing.Size(114, 18)
        Me.txttel.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(14, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 17)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "Telefono:"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(103, 170)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 74
        Me.PictureBox5.TabStop = False
        '
        'txtdir
        '
        Me.txtdir.BackColor = System.Drawing.Color.White
        Me.txtdir.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdir.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "DIRECCION", True))
        Me.txtdir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdir.Location = New System.Drawing.Point(109, 113)
        Me.txtdir.MaxLength = 100
        Me.txtdir.Name = "txtdir"
        Me.txtdir.Size = New System.Drawing.Size(280, 18)
        Me.txtdir.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(14, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 17)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Dirección:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Textb3
        Me.PictureBox3.Location = New System.Drawing.Point(103, 106)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(296, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 71
        Me.PictureBox3.TabStop = False
        '
        'txtnom
        '
        Me.txtnom.BackColor = System.Drawing.Color.White
        Me.txtnom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "NOMBRE", True))
        Me.txtnom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnom.Location = New System.Drawing.Point(109, 81)
        Me.txtnom.MaxLength = 60
        Me.txtnom.Name = "txtnom"
        Me.txtnom.Size = New System.Drawing.Size(280, 18)
        Me.txtnom.TabIndex = 1
        '
        'txtcod
        '
        Me.txtcod.BackColor = System.Drawing.Color.White
        Me.txtcod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcod.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTESBindingSource, "ID", True))
        Me.txtcod.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcod.Location = New System.Drawing.Point(109, 48)
        Me.txtcod.MaxLength = 15
        Me.txtcod.Name = "txtcod"
        Me.txtcod.Size = New System.Drawing.Size(114, 18)
        Me.txtcod.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(14, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 17)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "Nombre:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 17)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Ruc / C.I:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb3
        Me.PictureBox2.Location = New System.Drawing.Point(103, 74)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(296, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 67
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(103, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 66
        Me.PictureBox1.TabStop = False
        '
        'cmbTIP
        '
        Me.cmbTIP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CLIENTESBindingSource, "TIPO", True))
        Me.cmbTIP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTIP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTIP.FormattingEnabled = True
        Me.cmbTIP.Location = New System.Drawing.Point(109, 14)
        Me.cmbTIP.Name = "cmbTIP"
        Me.cmbTIP.Size = New System.Drawing.Size(114, 21)
        Me.cmbTIP.TabIndex = 61
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(14, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 17)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "Tipo:"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(103, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 62
        Me.PictureBox4.TabStop = False
        '
        'lbluser
        '
        Me.lbluser.AutoSize = True
        Me.lbluser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluser.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbluser.Location = New System.Drawing.Point(221, 348)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.Size = New System.Drawing.Size(0, 16)
        Me.lbluser.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 8
        '
        'picfiltro
        '
        Me.picfiltro.Image = My.Resources.Resources.Textb2
        Me.picfiltro.Location = New System.Drawing.Point(289, 18)
        Me.picfiltro.Name = "picfiltro"
        Me.picfiltro.Size = New System.Drawing.Size(109, 30)
        Me.picfiltro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picfiltro.TabIndex = 165
        Me.picfiltro.TabStop = False
        Me.picfiltro.Visible = False
        '
        'lblbus
        '
        Me.lblbus.AutoSize = True
        Me.lblbus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbus.ForeColor = System.Drawing.Color.Blue
        Me.lblbus.Location = New System.Drawing.Point(286, 5)
        Me.lblbus.Name = "lblbus"
        Me.lblbus.Size = New System.Drawing.Size(114, 13)
        Me.lblbus.TabIndex = 167
        Me.lblbus.Text = "Busqueda de Cliente"
        Me.lblbus.Visible = False
        '
        'navigatorCli
        '
        Me.navigatorCli.AddNewItem = Nothing
        Me.navigatorCli.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorCli.DeleteItem = Nothing
        Me.navigatorCli.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList})
        Me.navigatorCli.Location = New System.Drawing.Point(0, 0)
        Me.navigatorCli.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorCli.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorCli.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorCli.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorCli.Name = "navigatorCli"
        Me.navigatorCli.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorCli.Size = New System.Drawing.Size(565, 25)
        Me.navigatorCli.TabIndex = 17
        Me.navigatorCli.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'nvgNew
        '
        Me.nvgNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.nvgNew.Enabled = False
        Me.nvgNew.Image = CType(resources.GetObject("nvgNew.Image"), System.Drawing.Image)
        Me.nvgNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.nvgNew.Name = "nvgNew"
        Me.nvgNew.Size = New System.Drawing.Size(23, 22)
        Me.nvgNew.Text = "Nuevo Registro"
        '
        'nvgList
        '
        Me.nvgList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.nvgList.Image = CType(resources.GetObject("nvgList.Image"), System.Drawing.Image)
        Me.nvgList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.nvgList.Name = "nvgList"
        Me.nvgList.Size = New System.Drawing.Size(23, 22)
        Me.nvgList.Text = "Listar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(15, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 25)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Socio de Negocio"
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(18, 68)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 19
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'btnelip
        '
        Me.btnelip.ElipseRadius = 5
        Me.btnelip.TargetControl = Me.btnG
        '
        'CLIENTESTableAdapter
        '
        Me.CLIENTESTableAdapter.ClearBeforeFill = True
        '
        'closep
        '
        Me.closep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closep.BackColor = System.Drawing.Color.WhiteSmoke
        Me.closep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closep.FlatAppearance.BorderSize = 0
        Me.closep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closep.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.closep.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.closep.IconColor = System.Drawing.Color.Gray
        Me.closep.IconSize = 32
        Me.closep.Location = New System.Drawing.Point(529, 0)
        Me.closep.Name = "closep"
        Me.closep.Rotation = 0R
        Me.closep.Size = New System.Drawing.Size(35, 25)
        Me.closep.TabIndex = 33
        Me.closep.UseVisualStyleBackColor = False
        Me.closep.Visible = False
        '
        'frmSocioNegocio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(565, 544)
        Me.Controls.Add(Me.closep)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.navigatorCli)
        Me.Controls.Add(Me.pnlP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 10)
        Me.Name = "frmSocioNegocio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSocioNegocio"
        Me.pnlP.ResumeLayout(False)
        Me.pnlP.PerformLayout()
        CType(Me.CLIENTESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorCli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorCli.ResumeLayout(False)
        Me.navigatorCli.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlP As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents navigatorCli As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents btnelip As ns1.BunifuElipse
    Friend WithEvents nvgNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents nvgList As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbluser As System.Windows.Forms.Label
    Friend WithEvents cmbTIP As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtlong As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtlat As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtcre As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txttel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents txtdir As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtnom As System.Windows.Forms.TextBox
    Friend WithEvents txtcod As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbEST As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents txtciu As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents DataSetClientes As PuntoDeVenta.DataSetClientes
    Friend WithEvents CLIENTESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTESTableAdapter As PuntoDeVenta.DataSetClientesTableAdapters.CLIENTESTableAdapter
    Friend WithEvents btnbus As FontAwesome.Sharp.IconButton
    Friend WithEvents txtfiltro As System.Windows.Forms.TextBox
    Friend WithEvents picfiltro As System.Windows.Forms.PictureBox
    Friend WithEvents lblbus As System.Windows.Forms.Label
    Friend WithEvents lblusUP As System.Windows.Forms.Label
    Friend WithEvents lblUal As System.Windows.Forms.Label
    Friend WithEvents lblFup As System.Windows.Forms.Label
    Friend WithEvents lblfecA As System.Windows.Forms.Label
    Friend WithEvents lbltextU As System.Windows.Forms.Label
    Friend WithEvents lbltextA As System.Windows.Forms.Label
    Friend WithEvents closep As FontAwesome.Sharp.IconButton
End Class
