<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVentasFactura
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVentasFactura))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblusUP = New System.Windows.Forms.Label()
        Me.VENTACABBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatasetVentasClientes = New PuntoDeVenta.DatasetVentasClientes()
        Me.lblUal = New System.Windows.Forms.Label()
        Me.lblFup = New System.Windows.Forms.Label()
        Me.lblfecA = New System.Windows.Forms.Label()
        Me.lbltextU = New System.Windows.Forms.Label()
        Me.lbltextA = New System.Windows.Forms.Label()
        Me.btnreim = New System.Windows.Forms.Button()
        Me.btnbus = New FontAwesome.Sharp.IconButton()
        Me.txtfiltro = New System.Windows.Forms.TextBox()
        Me.cmbest = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.txtcli = New System.Windows.Forms.TextBox()
        Me.txtfv = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtvenc = New System.Windows.Forms.TextBox()
        Me.txtfc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbcond = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.cmbS = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtfi = New System.Windows.Forms.TextBox()
        Me.txttim = New System.Windows.Forms.TextBox()
        Me.txtpem = New System.Windows.Forms.TextBox()
        Me.txtest = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.txtcom = New System.Windows.Forms.TextBox()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.gridDet = New ns1.BunifuCustomDataGrid()
        Me.Secuencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODARTICULODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANTIDADDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRECIODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DESCUENTODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUBTOTALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKVENTADETIDFA123EB7A3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.navigatorArt = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.nvgdel = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.picfiltro = New System.Windows.Forms.PictureBox()
        Me.lblbus = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VENTA_CABTableAdapter = New PuntoDeVenta.DatasetVentasClientesTableAdapters.VENTA_CABTableAdapter()
        Me.VENTA_DETTableAdapter = New PuntoDeVenta.DatasetVentasClientesTableAdapters.VENTA_DETTableAdapter()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.VENTACABBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetVentasClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKVENTADETIDFA123EB7A3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorArt.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblusUP)
        Me.Panel1.Controls.Add(Me.lblUal)
        Me.Panel1.Controls.Add(Me.lblFup)
        Me.Panel1.Controls.Add(Me.lblfecA)
        Me.Panel1.Controls.Add(Me.lbltextU)
        Me.Panel1.Controls.Add(Me.lbltextA)
        Me.Panel1.Controls.Add(Me.btnreim)
        Me.Panel1.Controls.Add(Me.btnbus)
        Me.Panel1.Controls.Add(Me.txtfiltro)
        Me.Panel1.Controls.Add(Me.cmbest)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.txtNom)
        Me.Panel1.Controls.Add(Me.txtcli)
        Me.Panel1.Controls.Add(Me.txtfv)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtvenc)
        Me.Panel1.Controls.Add(Me.txtfc)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cmbcond)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtid)
        Me.Panel1.Controls.Add(Me.cmbS)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtfi)
        Me.Panel1.Controls.Add(Me.txttim)
        Me.Panel1.Controls.Add(Me.txtpem)
        Me.Panel1.Controls.Add(Me.txtest)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.BunifuSeparator2)
        Me.Panel1.Controls.Add(Me.txtcom)
        Me.Panel1.Controls.Add(Me.btnG)
        Me.Panel1.Controls.Add(Me.gridDet)
        Me.Panel1.Controls.Add(Me.navigatorArt)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txttotal)
        Me.Panel1.Controls.Add(Me.picfiltro)
        Me.Panel1.Controls.Add(Me.lblbus)
        Me.Panel1.Location = New System.Drawing.Point(12, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(683, 616)
        Me.Panel1.TabIndex = 25
        '
        'lblusUP
        '
        Me.lblusUP.AutoSize = True
        Me.lblusUP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "USR_ID_UPDATE", True))
        Me.lblusUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusUP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblusUP.Location = New System.Drawing.Point(650, 204)
        Me.lblusUP.Name = "lblusUP"
        Me.lblusUP.Size = New System.Drawing.Size(0, 17)
        Me.lblusUP.TabIndex = 203
        Me.lblusUP.Visible = False
        '
        'VENTACABBindingSource
        '
        Me.VENTACABBindingSource.DataMember = "VENTA_CAB"
        Me.VENTACABBindingSource.DataSource = Me.DatasetVentasClientes
        '
        'DatasetVentasClientes
        '
        Me.DatasetVentasClientes.DataSetName = "DatasetVentasClientes"
        Me.DatasetVentasClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblUal
        '
        Me.lblUal.AutoSize = True
        Me.lblUal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "USR_ID", True))
        Me.lblUal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUal.Location = New System.Drawing.Point(629, 179)
        Me.lblUal.Name = "lblUal"
        Me.lblUal.Size = New System.Drawing.Size(0, 17)
        Me.lblUal.TabIndex = 202
        Me.lblUal.Visible = False
        '
        'lblFup
        '
        Me.lblFup.AutoSize = True
        Me.lblFup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "UPDATE_FECH", True))
        Me.lblFup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFup.Location = New System.Drawing.Point(582, 204)
        Me.lblFup.Name = "lblFup"
        Me.lblFup.Size = New System.Drawing.Size(0, 17)
        Me.lblFup.TabIndex = 201
        Me.lblFup.Visible = False
        '
        'lblfecA
        '
        Me.lblfecA.AutoSize = True
        Me.lblfecA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "FECHA_CREACION", True))
        Me.lblfecA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfecA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfecA.Location = New System.Drawing.Point(561, 179)
        Me.lblfecA.Name = "lblfecA"
        Me.lblfecA.Size = New System.Drawing.Size(0, 17)
        Me.lblfecA.TabIndex = 200
        Me.lblfecA.Visible = False
        '
        'lbltextU
        '
        Me.lbltextU.AutoSize = True
        Me.lbltextU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextU.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextU.Location = New System.Drawing.Point(491, 204)
        Me.lbltextU.Name = "lbltextU"
        Me.lbltextU.Size = New System.Drawing.Size(85, 17)
        Me.lbltextU.TabIndex = 199
        Me.lbltextU.Text = "User Update:"
        Me.lbltextU.Visible = False
        '
        'lbltextA
        '
        Me.lbltextA.AutoSize = True
        Me.lbltextA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextA.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextA.Location = New System.Drawing.Point(491, 179)
        Me.lbltextA.Name = "lbltextA"
        Me.lbltextA.Size = New System.Drawing.Size(64, 17)
        Me.lbltextA.TabIndex = 198
        Me.lbltextA.Text = "User Alta:"
        Me.lbltextA.Visible = False
        '
        'btnreim
        '
        Me.btnreim.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnreim.FlatAppearance.BorderSize = 0
        Me.btnreim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnreim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnreim.Image = My.Resources.Resources.impres1
        Me.btnreim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnreim.Location = New System.Drawing.Point(506, 83)
        Me.btnreim.Name = "btnreim"
        Me.btnreim.Size = New System.Drawing.Size(109, 41)
        Me.btnreim.TabIndex = 164
        Me.btnreim.Text = "Reimprimir Ticket"
        Me.btnreim.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnreim.UseVisualStyleBackColor = False
        Me.btnreim.Visible = False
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
        Me.btnbus.Location = New System.Drawing.Point(583, 48)
        Me.btnbus.Name = "btnbus"
        Me.btnbus.Rotation = 0.0R
        Me.btnbus.Size = New System.Drawing.Size(29, 24)
        Me.btnbus.TabIndex = 162
        Me.btnbus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbus.UseVisualStyleBackColor = False
        Me.btnbus.Visible = False
        '
        'txtfiltro
        '
        Me.txtfiltro.BackColor = System.Drawing.Color.White
        Me.txtfiltro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfiltro.Location = New System.Drawing.Point(517, 51)
        Me.txtfiltro.Name = "txtfiltro"
        Me.txtfiltro.Size = New System.Drawing.Size(64, 18)
        Me.txtfiltro.TabIndex = 153
        Me.txtfiltro.Visible = False
        '
        'cmbest
        '
        Me.cmbest.BackColor = System.Drawing.Color.White
        Me.cmbest.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VENTACABBindingSource, "ESTADO", True))
        Me.cmbest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbest.Enabled = False
        Me.cmbest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbest.FormattingEnabled = True
        Me.cmbest.Location = New System.Drawing.Point(381, 202)
        Me.cmbest.Name = "cmbest"
        Me.cmbest.Size = New System.Drawing.Size(102, 21)
        Me.cmbest.TabIndex = 149
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(272, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 17)
        Me.Label13.TabIndex = 148
        Me.Label13.Text = "Estado:"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.Textb2
        Me.PictureBox14.Location = New System.Drawing.Point(373, 197)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(113, 30)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 150
        Me.PictureBox14.TabStop = False
        '
        'txtNom
        '
        Me.txtNom.BackColor = System.Drawing.Color.White
        Me.txtNom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "NOMBRE", True))
        Me.txtNom.Enabled = False
        Me.txtNom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNom.Location = New System.Drawing.Point(29, 106)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(186, 18)
        Me.txtNom.TabIndex = 135
        '
        'txtcli
        '
        Me.txtcli.BackColor = System.Drawing.Color.White
        Me.txtcli.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcli.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "CLIENTE", True))
        Me.txtcli.Enabled = False
        Me.txtcli.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcli.Location = New System.Drawing.Point(122, 75)
        Me.txtcli.Name = "txtcli"
        Me.txtcli.Size = New System.Drawing.Size(85, 18)
        Me.txtcli.TabIndex = 134
        '
        'txtfv
        '
        Me.txtfv.BackColor = System.Drawing.Color.White
        Me.txtfv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfv.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "TIMBRADO_FINAL", True))
        Me.txtfv.Enabled = False
        Me.txtfv.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfv.Location = New System.Drawing.Point(384, 172)
        Me.txtfv.Name = "txtfv"
        Me.txtfv.Size = New System.Drawing.Size(90, 18)
        Me.txtfv.TabIndex = 132
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(273, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 17)
        Me.Label11.TabIndex = 131
        Me.Label11.Text = "Fecha Venc.:"
        '
        'txtvenc
        '
        Me.txtvenc.BackColor = System.Drawing.Color.White
        Me.txtvenc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvenc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "FECHA_VENCIMIENTO", True))
        Me.txtvenc.Enabled = False
        Me.txtvenc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvenc.Location = New System.Drawing.Point(124, 198)
        Me.txtvenc.Name = "txtvenc"
        Me.txtvenc.Size = New System.Drawing.Size(91, 18)
        Me.txtvenc.TabIndex = 130
        '
        'txtfc
        '
        Me.txtfc.BackColor = System.Drawing.Color.White
        Me.txtfc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "FECHA_CREACION", True))
        Me.txtfc.Enabled = False
        Me.txtfc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfc.Location = New System.Drawing.Point(124, 168)
        Me.txtfc.Name = "txtfc"
        Me.txtfc.Size = New System.Drawing.Size(91, 18)
        Me.txtfc.TabIndex = 129
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(18, 202)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 17)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Fecha Venc.:"
        '
        'cmbcond
        '
        Me.cmbcond.BackColor = System.Drawing.Color.White
        Me.cmbcond.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VENTACABBindingSource, "CONDICION_PAGO", True))
        Me.cmbcond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcond.Enabled = False
        Me.cmbcond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbcond.FormattingEnabled = True
        Me.cmbcond.Location = New System.Drawing.Point(110, 136)
        Me.cmbcond.Name = "cmbcond"
        Me.cmbcond.Size = New System.Drawing.Size(109, 21)
        Me.cmbcond.TabIndex = 126
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Condición:"
        '
        'txtid
        '
        Me.txtid.BackColor = System.Drawing.Color.White
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "ID", True))
        Me.txtid.Enabled = False
        Me.txtid.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(149, 44)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(60, 18)
        Me.txtid.TabIndex = 124
        '
        'cmbS
        '
        Me.cmbS.BackColor = System.Drawing.Color.White
        Me.cmbS.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VENTACABBindingSource, "SERIE", True))
        Me.cmbS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS.Enabled = False
        Me.cmbS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbS.FormattingEnabled = True
        Me.cmbS.Location = New System.Drawing.Point(62, 43)
        Me.cmbS.Name = "cmbS"
        Me.cmbS.Size = New System.Drawing.Size(76, 21)
        Me.cmbS.TabIndex = 123
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "Serie:"
        '
        'txtfi
        '
        Me.txtfi.BackColor = System.Drawing.Color.White
        Me.txtfi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "TIMBRADO_INICIO", True))
        Me.txtfi.Enabled = False
        Me.txtfi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfi.Location = New System.Drawing.Point(384, 140)
        Me.txtfi.Name = "txtfi"
        Me.txtfi.Size = New System.Drawing.Size(90, 18)
        Me.txtfi.TabIndex = 121
        '
        'txttim
        '
        Me.txttim.BackColor = System.Drawing.Color.White
        Me.txttim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttim.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "TIMBRADO", True))
        Me.txttim.Enabled = False
        Me.txttim.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttim.Location = New System.Drawing.Point(383, 111)
        Me.txttim.Name = "txttim"
        Me.txttim.Size = New System.Drawing.Size(91, 18)
        Me.txttim.TabIndex = 120
        '
        'txtpem
        '
        Me.txtpem.BackColor = System.Drawing.Color.White
        Me.txtpem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpem.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "PUNTO_EMISION", True))
        Me.txtpem.Enabled = False
        Me.txtpem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpem.Location = New System.Drawing.Point(384, 79)
        Me.txtpem.Name = "txtpem"
        Me.txtpem.Size = New System.Drawing.Size(67, 18)
        Me.txtpem.TabIndex = 119
        '
        'txtest
        '
        Me.txtest.BackColor = System.Drawing.Color.White
        Me.txtest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "PUNTO_EXPED", True))
        Me.txtest.Enabled = False
        Me.txtest.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtest.Location = New System.Drawing.Point(384, 49)
        Me.txtest.Name = "txtest"
        Me.txtest.Size = New System.Drawing.Size(67, 18)
        Me.txtest.TabIndex = 118
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(273, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 17)
        Me.Label7.TabIndex = 117
        Me.Label7.Text = "Fecha Inicio.:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(273, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 17)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Timbrado"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(273, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 17)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Punto de E.:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(114, 162)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 137
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(114, 193)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 136
        Me.PictureBox1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Textb2
        Me.PictureBox6.Location = New System.Drawing.Point(373, 42)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 140
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(373, 73)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 139
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(373, 104)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 138
        Me.PictureBox4.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Textb2
        Me.PictureBox8.Location = New System.Drawing.Point(373, 135)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 142
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Textb2
        Me.PictureBox7.Location = New System.Drawing.Point(373, 166)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 141
        Me.PictureBox7.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(273, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 17)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Establecimiento:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 127
        Me.Label10.Text = "Fecha Contable:"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Textb2
        Me.PictureBox11.Location = New System.Drawing.Point(115, 69)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(110, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 145
        Me.PictureBox11.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb2
        Me.PictureBox2.Location = New System.Drawing.Point(144, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(81, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 143
        Me.PictureBox2.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Textb2
        Me.PictureBox12.Location = New System.Drawing.Point(59, 38)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(82, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 146
        Me.PictureBox12.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 17)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Codigo Cliente:"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Textb2
        Me.PictureBox10.Location = New System.Drawing.Point(103, 131)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(123, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 144
        Me.PictureBox10.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Image = My.Resources.Resources.Textb2
        Me.PictureBox13.Location = New System.Drawing.Point(21, 100)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(205, 30)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 147
        Me.PictureBox13.TabStop = False
        '
        'BunifuSeparator2
        '
        Me.BunifuSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BunifuSeparator2.LineThickness = 1
        Me.BunifuSeparator2.Location = New System.Drawing.Point(520, 562)
        Me.BunifuSeparator2.Name = "BunifuSeparator2"
        Me.BunifuSeparator2.Size = New System.Drawing.Size(94, 3)
        Me.BunifuSeparator2.TabIndex = 106
        Me.BunifuSeparator2.Transparency = 255
        Me.BunifuSeparator2.Vertical = False
        '
        'txtcom
        '
        Me.txtcom.BackColor = System.Drawing.Color.White
        Me.txtcom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "COMENTARIO", True))
        Me.txtcom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcom.Location = New System.Drawing.Point(228, 560)
        Me.txtcom.MaxLength = 200
        Me.txtcom.Multiline = True
        Me.txtcom.Name = "txtcom"
        Me.txtcom.Size = New System.Drawing.Size(216, 39)
        Me.txtcom.TabIndex = 100
        '
        'btnG
        '
        Me.btnG.BackColor = System.Drawing.Color.SteelBlue
        Me.btnG.Enabled = False
        Me.btnG.FlatAppearance.BorderSize = 0
        Me.btnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.ForeColor = System.Drawing.Color.White
        Me.btnG.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnG.IconColor = System.Drawing.Color.White
        Me.btnG.IconSize = 17
        Me.btnG.Location = New System.Drawing.Point(9, 579)
        Me.btnG.Name = "btnG"
        Me.btnG.Rotation = 0.0R
        Me.btnG.Size = New System.Drawing.Size(190, 30)
        Me.btnG.TabIndex = 87
        Me.btnG.Text = "Actualizar"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'gridDet
        '
        Me.gridDet.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        Me.gridDet.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gridDet.AutoGenerateColumns = False
        Me.gridDet.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.gridDet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridDet.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.gridDet.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.gridDet.ColumnHeadersHeight = 25
        Me.gridDet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Secuencia, Me.CODARTICULODataGridViewTextBoxColumn, Me.CANTIDADDataGridViewTextBoxColumn, Me.PRECIODataGridViewTextBoxColumn, Me.DESCUENTODataGridViewTextBoxColumn, Me.IVADataGridViewTextBoxColumn, Me.SUBTOTALDataGridViewTextBoxColumn})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridDet.DefaultCellStyle = DataGridViewCellStyle3
        Me.gridDet.DoubleBuffered = False
        Me.gridDet.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.gridDet.Enabled = False
        Me.gridDet.EnableHeadersVisualStyles = False
        Me.gridDet.GridColor = System.Drawing.Color.Gainsboro
        Me.gridDet.HeaderBgColor = System.Drawing.Color.SteelBlue
        Me.gridDet.HeaderForeColor = System.Drawing.Color.White
        Me.gridDet.Location = New System.Drawing.Point(9, 241)
        Me.gridDet.Name = "gridDet"
        Me.gridDet.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.gridDet.RowHeadersWidth = 4
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridDet.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.gridDet.RowTemplate.Height = 25
        Me.gridDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridDet.Size = New System.Drawing.Size(664, 284)
        Me.gridDet.TabIndex = 47
        '
        'Secuencia
        '
        Me.Secuencia.DataPropertyName = "SECUENCIA"
        Me.Secuencia.HeaderText = "#"
        Me.Secuencia.Name = "Secuencia"
        Me.Secuencia.Width = 25
        '
        'CODARTICULODataGridViewTextBoxColumn
        '
        Me.CODARTICULODataGridViewTextBoxColumn.DataPropertyName = "COD_ARTICULO"
        Me.CODARTICULODataGridViewTextBoxColumn.HeaderText = "Articulo"
        Me.CODARTICULODataGridViewTextBoxColumn.Name = "CODARTICULODataGridViewTextBoxColumn"
        '
        'CANTIDADDataGridViewTextBoxColumn
        '
        Me.CANTIDADDataGridViewTextBoxColumn.DataPropertyName = "CANTIDAD"
        Me.CANTIDADDataGridViewTextBoxColumn.HeaderText = "Cantidad"
        Me.CANTIDADDataGridViewTextBoxColumn.Name = "CANTIDADDataGridViewTextBoxColumn"
        '
        'PRECIODataGridViewTextBoxColumn
        '
        Me.PRECIODataGridViewTextBoxColumn.DataPropertyName = "PRECIO"
        Me.PRECIODataGridViewTextBoxColumn.HeaderText = "Precio"
        Me.PRECIODataGridViewTextBoxColumn.Name = "PRECIODataGridViewTextBoxColumn"
        '
        'DESCUENTODataGridViewTextBoxColumn
        '
        Me.DESCUENTODataGridViewTextBoxColumn.DataPropertyName = "DESCUENTO"
        Me.DESCUENTODataGridViewTextBoxColumn.HeaderText = "Descuento"
        Me.DESCUENTODataGridViewTextBoxColumn.Name = "DESCUENTODataGridViewTextBoxColumn"
        '
        'IVADataGridViewTextBoxColumn
        '
        Me.IVADataGridViewTextBoxColumn.DataPropertyName = "IVA"
        Me.IVADataGridViewTextBoxColumn.HeaderText = "IVA"
        Me.IVADataGridViewTextBoxColumn.Name = "IVADataGridViewTextBoxColumn"
        '
        'SUBTOTALDataGridViewTextBoxColumn
        '
        Me.SUBTOTALDataGridViewTextBoxColumn.DataPropertyName = "SUBTOTAL"
        Me.SUBTOTALDataGridViewTextBoxColumn.HeaderText = "SubTotal"
        Me.SUBTOTALDataGridViewTextBoxColumn.Name = "SUBTOTALDataGridViewTextBoxColumn"
        '
        'FKVENTADETIDFA123EB7A3BindingSource
        '
        Me.FKVENTADETIDFA123EB7A3BindingSource.DataSource = Me.VENTACABBindingSource
        Me.FKVENTADETIDFA123EB7A3BindingSource.DataMember = "FK__VENTA_DET__ID_FA__123EB7A3"
        '
        'navigatorArt
        '
        Me.navigatorArt.AddNewItem = Nothing
        Me.navigatorArt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.navigatorArt.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorArt.DeleteItem = Nothing
        Me.navigatorArt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList, Me.nvgdel})
        Me.navigatorArt.Location = New System.Drawing.Point(0, 0)
        Me.navigatorArt.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorArt.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorArt.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorArt.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorArt.Name = "navigatorArt"
        Me.navigatorArt.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorArt.Size = New System.Drawing.Size(683, 25)
        Me.navigatorArt.TabIndex = 30
        Me.navigatorArt.Text = "BindingNavigator1"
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
        'nvgdel
        '
        Me.nvgdel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.nvgdel.Enabled = False
        Me.nvgdel.Image = My.Resources.Resources.btnBorrar1
        Me.nvgdel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.nvgdel.Name = "nvgdel"
        Me.nvgdel.Size = New System.Drawing.Size(23, 22)
        Me.nvgdel.Text = "ToolStripButton1"
        Me.nvgdel.ToolTipText = "Cancelar Registro"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Textb3
        Me.PictureBox9.Location = New System.Drawing.Point(222, 551)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(232, 58)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 101
        Me.PictureBox9.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(223, 531)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 17)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Comentario:"
        '
        'txttotal
        '
        Me.txttotal.BackColor = System.Drawing.Color.White
        Me.txttotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txttotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VENTACABBindingSource, "TOTAL_FACTURA", True))
        Me.txttotal.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txttotal.Location = New System.Drawing.Point(500, 534)
        Me.txttotal.MaxLength = 50
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(114, 28)
        Me.txttotal.TabIndex = 107
        Me.txttotal.Text = "0"
        Me.txttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'picfiltro
        '
        Me.picfiltro.Image = My.Resources.Resources.Textb2
        Me.picfiltro.Location = New System.Drawing.Point(506, 44)
        Me.picfiltro.Name = "picfiltro"
        Me.picfiltro.Size = New System.Drawing.Size(109, 30)
        Me.picfiltro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picfiltro.TabIndex = 154
        Me.picfiltro.TabStop = False
        Me.picfiltro.Visible = False
        '
        'lblbus
        '
        Me.lblbus.AutoSize = True
        Me.lblbus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbus.ForeColor = System.Drawing.Color.Blue
        Me.lblbus.Location = New System.Drawing.Point(503, 31)
        Me.lblbus.Name = "lblbus"
        Me.lblbus.Size = New System.Drawing.Size(116, 13)
        Me.lblbus.TabIndex = 163
        Me.lblbus.Text = "Busqueda de Factura"
        Me.lblbus.Visible = False
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(15, 37)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 27
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 25)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Factura de Clientes"
        '
        'VENTA_CABTableAdapter
        '
        Me.VENTA_CABTableAdapter.ClearBeforeFill = True
        '
        'VENTA_DETTableAdapter
        '
        Me.VENTA_DETTableAdapter.ClearBeforeFill = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'frmVentasFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 681)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmVentasFactura"
        Me.Text = "frmVentasFactura"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.VENTACABBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetVentasClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKVENTADETIDFA123EB7A3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorArt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorArt.ResumeLayout(False)
        Me.navigatorArt.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents txtcom As System.Windows.Forms.TextBox
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents gridDet As ns1.BunifuCustomDataGrid
    Friend WithEvents navigatorArt As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents nvgNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents nvgList As System.Windows.Forms.ToolStripButton
    Friend WithEvents nvgdel As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbest As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents txtcli As System.Windows.Forms.TextBox
    Friend WithEvents txtfv As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtvenc As System.Windows.Forms.TextBox
    Friend WithEvents txtfc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbcond As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents cmbS As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtfi As System.Windows.Forms.TextBox
    Friend WithEvents txttim As System.Windows.Forms.TextBox
    Friend WithEvents txtpem As System.Windows.Forms.TextBox
    Friend WithEvents txtest As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents DatasetVentasClientes As PuntoDeVenta.DatasetVentasClientes
    Friend WithEvents VENTACABBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VENTA_CABTableAdapter As PuntoDeVenta.DatasetVentasClientesTableAdapters.VENTA_CABTableAdapter
    Friend WithEvents FKVENTADETIDFA123EB7A3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VENTA_DETTableAdapter As PuntoDeVenta.DatasetVentasClientesTableAdapters.VENTA_DETTableAdapter
    Friend WithEvents SECUENCIADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents Secuencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODARTICULODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CANTIDADDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRECIODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCUENTODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUBTOTALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtfiltro As System.Windows.Forms.TextBox
    Friend WithEvents picfiltro As System.Windows.Forms.PictureBox
    Friend WithEvents btnbus As FontAwesome.Sharp.IconButton
    Friend WithEvents lblbus As System.Windows.Forms.Label
    Friend WithEvents btnreim As System.Windows.Forms.Button
    Friend WithEvents lblusUP As System.Windows.Forms.Label
    Friend WithEvents lblUal As System.Windows.Forms.Label
    Friend WithEvents lblFup As System.Windows.Forms.Label
    Friend WithEvents lblfecA As System.Windows.Forms.Label
    Friend WithEvents lbltextU As System.Windows.Forms.Label
    Friend WithEvents lbltextA As System.Windows.Forms.Label
End Class
