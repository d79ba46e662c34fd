<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmcompras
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmcompras))
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblGT = New System.Windows.Forms.Label()
        Me.btnGT = New FontAwesome.Sharp.IconButton()
        Me.btnP = New FontAwesome.Sharp.IconButton()
        Me.lblusUP = New System.Windows.Forms.Label()
        Me.COMPRASCABBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataCompras = New PuntoDeVenta.dataCompras()
        Me.lblUal = New System.Windows.Forms.Label()
        Me.lblFup = New System.Windows.Forms.Label()
        Me.lblfecA = New System.Windows.Forms.Label()
        Me.lbltextU = New System.Windows.Forms.Label()
        Me.lbltextA = New System.Windows.Forms.Label()
        Me.cmbcond = New System.Windows.Forms.ComboBox()
        Me.cmbest = New System.Windows.Forms.ComboBox()
        Me.btnbus = New FontAwesome.Sharp.IconButton()
        Me.txtfiltro = New System.Windows.Forms.TextBox()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.gridDet = New ns1.BunifuCustomDataGrid()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.txtpro = New System.Windows.Forms.TextBox()
        Me.txtfv = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtvenc = New System.Windows.Forms.TextBox()
        Me.txtfc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.txtcom = New System.Windows.Forms.TextBox()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.navigatorFacP = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.FKCOMPRASDIDFA18EBB532BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.COMPRAS_CABTableAdapter = New PuntoDeVenta.dataComprasTableAdapters.COMPRAS_CABTableAdapter()
        Me.COMPRAS_DETTableAdapter = New PuntoDeVenta.dataComprasTableAdapters.COMPRAS_DETTableAdapter()
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse3 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse4 = New ns1.BunifuElipse(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.COMPRASCABBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorFacP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorFacP.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKCOMPRASDIDFA18EBB532BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(21, 38)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 30
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(18, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 25)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Factura de Proveedor"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblGT)
        Me.Panel1.Controls.Add(Me.btnGT)
        Me.Panel1.Controls.Add(Me.btnP)
        Me.Panel1.Controls.Add(Me.lblusUP)
        Me.Panel1.Controls.Add(Me.lblUal)
        Me.Panel1.Controls.Add(Me.lblFup)
        Me.Panel1.Controls.Add(Me.lblfecA)
        Me.Panel1.Controls.Add(Me.lbltextU)
        Me.Panel1.Controls.Add(Me.lbltextA)
        Me.Panel1.Controls.Add(Me.cmbcond)
        Me.Panel1.Controls.Add(Me.cmbest)
        Me.Panel1.Controls.Add(Me.btnbus)
        Me.Panel1.Controls.Add(Me.txtfiltro)
        Me.Panel1.Controls.Add(Me.btnbusca)
        Me.Panel1.Controls.Add(Me.gridDet)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.txtNom)
        Me.Panel1.Controls.Add(Me.txtpro)
        Me.Panel1.Controls.Add(Me.txtfv)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtvenc)
        Me.Panel1.Controls.Add(Me.txtfc)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtid)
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
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.BunifuSeparator2)
        Me.Panel1.Controls.Add(Me.txtcom)
        Me.Panel1.Controls.Add(Me.btnG)
        Me.Panel1.Controls.Add(Me.navigatorFacP)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txttotal)
        Me.Panel1.Controls.Add(Me.picfiltro)
        Me.Panel1.Controls.Add(Me.lblbus)
        Me.Panel1.Location = New System.Drawing.Point(18, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(683, 616)
        Me.Panel1.TabIndex = 28
        '
        'lblGT
        '
        Me.lblGT.AutoSize = True
        Me.lblGT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGT.Location = New System.Drawing.Point(492, 207)
        Me.lblGT.Name = "lblGT"
        Me.lblGT.Size = New System.Drawing.Size(116, 17)
        Me.lblGT.TabIndex = 182
        Me.lblGT.Text = "Generar Timbrado"
        Me.lblGT.Visible = False
        '
        'btnGT
        '
        Me.btnGT.BackColor = System.Drawing.Color.SteelBlue
        Me.btnGT.FlatAppearance.BorderSize = 0
        Me.btnGT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGT.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGT.ForeColor = System.Drawing.Color.White
        Me.btnGT.IconChar = FontAwesome.Sharp.IconChar.Tasks
        Me.btnGT.IconColor = System.Drawing.Color.White
        Me.btnGT.IconSize = 24
        Me.btnGT.Location = New System.Drawing.Point(611, 198)
        Me.btnGT.Name = "btnGT"
        Me.btnGT.Rotation = 0R
        Me.btnGT.Size = New System.Drawing.Size(33, 30)
        Me.btnGT.TabIndex = 181
        Me.btnGT.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnGT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGT.UseVisualStyleBackColor = False
        Me.btnGT.Visible = False
        '
        'btnP
        '
        Me.btnP.BackColor = System.Drawing.Color.SteelBlue
        Me.btnP.FlatAppearance.BorderSize = 0
        Me.btnP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnP.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP.ForeColor = System.Drawing.Color.White
        Me.btnP.IconChar = FontAwesome.Sharp.IconChar.Tasks
        Me.btnP.IconColor = System.Drawing.Color.White
        Me.btnP.IconSize = 24
        Me.btnP.Location = New System.Drawing.Point(228, 69)
        Me.btnP.Name = "btnP"
        Me.btnP.Rotation = 0R
        Me.btnP.Size = New System.Drawing.Size(33, 30)
        Me.btnP.TabIndex = 180
        Me.btnP.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnP.UseVisualStyleBackColor = False
        '
        'lblusUP
        '
        Me.lblusUP.AutoSize = True
        Me.lblusUP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "USR_ID_UPDATE", True))
        Me.lblusUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusUP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblusUP.Location = New System.Drawing.Point(658, 111)
        Me.lblusUP.Name = "lblusUP"
        Me.lblusUP.Size = New System.Drawing.Size(0, 17)
        Me.lblusUP.TabIndex = 179
        Me.lblusUP.Visible = False
        '
        'COMPRASCABBindingSource
        '
        Me.COMPRASCABBindingSource.DataMember = "COMPRAS_CAB"
        Me.COMPRASCABBindingSource.DataSource = Me.DataCompras
        '
        'DataCompras
        '
        Me.DataCompras.DataSetName = "dataCompras"
        Me.DataCompras.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblUal
        '
        Me.lblUal.AutoSize = True
        Me.lblUal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "USR_ID", True))
        Me.lblUal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUal.Location = New System.Drawing.Point(637, 86)
        Me.lblUal.Name = "lblUal"
        Me.lblUal.Size = New System.Drawing.Size(0, 17)
        Me.lblUal.TabIndex = 178
        Me.lblUal.Visible = False
        '
        'lblFup
        '
        Me.lblFup.AutoSize = True
        Me.lblFup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "UPDATE_FECH", True))
        Me.lblFup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFup.Location = New System.Drawing.Point(590, 111)
        Me.lblFup.Name = "lblFup"
        Me.lblFup.Size = New System.Drawing.Size(0, 17)
        Me.lblFup.TabIndex = 177
        Me.lblFup.Visible = False
        '
        'lblfecA
        '
        Me.lblfecA.AutoSize = True
        Me.lblfecA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "FECHA_CREACION", True))
        Me.lblfecA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfecA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfecA.Location = New System.Drawing.Point(569, 86)
        Me.lblfecA.Name = "lblfecA"
        Me.lblfecA.Size = New System.Drawing.Size(0, 17)
        Me.lblfecA.TabIndex = 176
        Me.lblfecA.Visible = False
        '
        'lbltextU
        '
        Me.lbltextU.AutoSize = True
        Me.lbltextU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextU.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextU.Location = New System.Drawing.Point(499, 111)
        Me.lbltextU.Name = "lbltextU"
        Me.lbltextU.Size = New System.Drawing.Size(85, 17)
        Me.lbltextU.TabIndex = 175
        Me.lbltextU.Text = "User Update:"
        Me.lbltextU.Visible = False
        '
        'lbltextA
        '
        Me.lbltextA.AutoSize = True
        Me.lbltextA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextA.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextA.Location = New System.Drawing.Point(499, 86)
        Me.lbltextA.Name = "lbltextA"
        Me.lbltextA.Size = New System.Drawing.Size(64, 17)
        Me.lbltextA.TabIndex = 174
        Me.lbltextA.Text = "User Alta:"
        Me.lbltextA.Visible = False
        '
        'cmbcond
        '
        Me.cmbcond.BackColor = System.Drawing.Color.White
        Me.cmbcond.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.COMPRASCABBindingSource, "CONDICION_PAGO", True))
        Me.cmbcond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbcond.FormattingEnabled = True
        Me.cmbcond.Location = New System.Drawing.Point(110, 136)
        Me.cmbcond.Name = "cmbcond"
        Me.cmbcond.Size = New System.Drawing.Size(109, 21)
        Me.cmbcond.TabIndex = 126
        '
        'cmbest
        '
        Me.cmbest.BackColor = System.Drawing.Color.White
        Me.cmbest.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.COMPRASCABBindingSource, "ESTADO", True))
        Me.cmbest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbest.Enabled = False
        Me.cmbest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbest.FormattingEnabled = True
        Me.cmbest.Location = New System.Drawing.Point(381, 202)
        Me.cmbest.Name = "cmbest"
        Me.cmbest.Size = New System.Drawing.Size(102, 21)
        Me.cmbest.TabIndex = 149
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
        Me.btnbus.Location = New System.Drawing.Point(579, 45)
        Me.btnbus.Name = "btnbus"
        Me.btnbus.Rotation = 0R
        Me.btnbus.Size = New System.Drawing.Size(29, 24)
        Me.btnbus.TabIndex = 170
        Me.btnbus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbus.UseVisualStyleBackColor = False
        Me.btnbus.Visible = False
        '
        'txtfiltro
        '
        Me.txtfiltro.BackColor = System.Drawing.Color.White
        Me.txtfiltro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfiltro.Location = New System.Drawing.Point(511, 49)
        Me.txtfiltro.Name = "txtfiltro"
        Me.txtfiltro.Size = New System.Drawing.Size(64, 18)
        Me.txtfiltro.TabIndex = 168
        Me.txtfiltro.Visible = False
        '
        'btnbusca
        '
        Me.btnbusca.BackColor = System.Drawing.Color.White
        Me.btnbusca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnbusca.FlatAppearance.BorderSize = 0
        Me.btnbusca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbusca.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbusca.ForeColor = System.Drawing.Color.White
        Me.btnbusca.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnbusca.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnbusca.IconSize = 22
        Me.btnbusca.Location = New System.Drawing.Point(194, 72)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(29, 24)
        Me.btnbusca.TabIndex = 152
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'gridDet
        '
        Me.gridDet.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        Me.gridDet.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        Me.gridDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column8, Me.Column6, Me.Column9})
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
        Me.gridDet.EnableHeadersVisualStyles = False
        Me.gridDet.GridColor = System.Drawing.Color.Gainsboro
        Me.gridDet.HeaderBgColor = System.Drawing.Color.SteelBlue
        Me.gridDet.HeaderForeColor = System.Drawing.Color.White
        Me.gridDet.Location = New System.Drawing.Point(21, 242)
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
        Me.gridDet.Size = New System.Drawing.Size(585, 286)
        Me.gridDet.TabIndex = 151
        '
        'Column1
        '
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Codigo"
        Me.Column1.MaxInputLength = 15
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 75
        '
        'Column2
        '
        Me.Column2.HeaderText = "Descripcion"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 200
        '
        'Column4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column4.HeaderText = "Cantidad"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 70
        '
        'Column8
        '
        Me.Column8.HeaderText = "Costo"
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 70
        '
        'Column6
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column6.HeaderText = "SubTotal"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 92
        '
        'Column9
        '
        Me.Column9.HeaderText = "Borrar"
        Me.Column9.Image = My.Resources.Resources.btnBorrar1
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.Width = 55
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
        Me.txtNom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "NOMBRE", True))
        Me.txtNom.Enabled = False
        Me.txtNom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNom.Location = New System.Drawing.Point(29, 106)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(186, 18)
        Me.txtNom.TabIndex = 135
        '
        'txtpro
        '
        Me.txtpro.BackColor = System.Drawing.Color.White
        Me.txtpro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "CLIENTE", True))
        Me.txtpro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpro.Location = New System.Drawing.Point(110, 75)
        Me.txtpro.Name = "txtpro"
        Me.txtpro.Size = New System.Drawing.Size(78, 18)
        Me.txtpro.TabIndex = 134
        '
        'txtfv
        '
        Me.txtfv.BackColor = System.Drawing.Color.White
        Me.txtfv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfv.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "TIMBRADO_FINAL", True))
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
        Me.txtvenc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "FECHA_VENCIMIENTO", True))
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
        Me.txtfc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "FECHA_CREACION", True))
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
        Me.txtid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "ID", True))
        Me.txtid.Enabled = False
        Me.txtid.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(110, 44)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(99, 18)
        Me.txtid.TabIndex = 124
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 17)
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "Nro:"
        '
        'txtfi
        '
        Me.txtfi.BackColor = System.Drawing.Color.White
        Me.txtfi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "TIMBRADO_INICIO", True))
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
        Me.txttim.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "TIMBRADO", True))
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
        Me.txtpem.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "PUNTO_EMISION", True))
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
        Me.txtest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "PUNTO_EXPED", True))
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
        Me.PictureBox11.Location = New System.Drawing.Point(103, 69)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(123, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 145
        Me.PictureBox11.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb2
        Me.PictureBox2.Location = New System.Drawing.Point(103, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(123, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 143
        Me.PictureBox2.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 17)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Proveedor:"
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
        Me.txtcom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "COMENTARIO", True))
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
        Me.btnG.Rotation = 0R
        Me.btnG.Size = New System.Drawing.Size(190, 30)
        Me.btnG.TabIndex = 87
        Me.btnG.Text = "Crear"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'navigatorFacP
        '
        Me.navigatorFacP.AddNewItem = Nothing
        Me.navigatorFacP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.navigatorFacP.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorFacP.DeleteItem = Nothing
        Me.navigatorFacP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList, Me.nvgdel})
        Me.navigatorFacP.Location = New System.Drawing.Point(0, 0)
        Me.navigatorFacP.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorFacP.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorFacP.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorFacP.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorFacP.Name = "navigatorFacP"
        Me.navigatorFacP.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorFacP.Size = New System.Drawing.Size(683, 25)
        Me.navigatorFacP.TabIndex = 30
        Me.navigatorFacP.Text = "BindingNavigator1"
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
        Me.txttotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COMPRASCABBindingSource, "TOTAL_FACTURA", True))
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
        Me.picfiltro.Location = New System.Drawing.Point(502, 42)
        Me.picfiltro.Name = "picfiltro"
        Me.picfiltro.Size = New System.Drawing.Size(109, 30)
        Me.picfiltro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picfiltro.TabIndex = 169
        Me.picfiltro.TabStop = False
        Me.picfiltro.Visible = False
        '
        'lblbus
        '
        Me.lblbus.AutoSize = True
        Me.lblbus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbus.ForeColor = System.Drawing.Color.Blue
        Me.lblbus.Location = New System.Drawing.Point(497, 28)
        Me.lblbus.Name = "lblbus"
        Me.lblbus.Size = New System.Drawing.Size(128, 13)
        Me.lblbus.TabIndex = 171
        Me.lblbus.Text = "Busqueda de Factura P."
        Me.lblbus.Visible = False
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Borrar"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.btnBorrar1
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.Width = 55
        '
        'FKCOMPRASDIDFA18EBB532BindingSource
        '
        Me.FKCOMPRASDIDFA18EBB532BindingSource.DataSource = Me.COMPRASCABBindingSource
        Me.FKCOMPRASDIDFA18EBB532BindingSource.DataMember = "FK__COMPRAS_D__ID_FA__18EBB532"
        '
        'COMPRAS_CABTableAdapter
        '
        Me.COMPRAS_CABTableAdapter.ClearBeforeFill = True
        '
        'COMPRAS_DETTableAdapter
        '
        Me.COMPRAS_DETTableAdapter.ClearBeforeFill = True
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 5
        Me.BunifuElipse3.TargetControl = Me.btnP
        '
        'BunifuElipse4
        '
        Me.BunifuElipse4.ElipseRadius = 5
        Me.BunifuElipse4.TargetControl = Me.btnGT
        '
        'frmcompras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 681)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmcompras"
        Me.Text = "frmcompras"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.COMPRASCABBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorFacP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorFacP.ResumeLayout(False)
        Me.navigatorFacP.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKCOMPRASDIDFA18EBB532BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbest As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents txtpro As System.Windows.Forms.TextBox
    Friend WithEvents txtfv As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtvenc As System.Windows.Forms.TextBox
    Friend WithEvents txtfc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbcond As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtid As System.Windows.Forms.TextBox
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
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents txtcom As System.Windows.Forms.TextBox
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents navigatorFacP As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents gridDet As ns1.BunifuCustomDataGrid
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataCompras As PuntoDeVenta.dataCompras
    Friend WithEvents COMPRASCABBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents COMPRAS_CABTableAdapter As PuntoDeVenta.dataComprasTableAdapters.COMPRAS_CABTableAdapter
    Friend WithEvents FKCOMPRASDIDFA18EBB532BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents COMPRAS_DETTableAdapter As PuntoDeVenta.dataComprasTableAdapters.COMPRAS_DETTableAdapter
    Friend WithEvents btnbus As FontAwesome.Sharp.IconButton
    Friend WithEvents txtfiltro As System.Windows.Forms.TextBox
    Friend WithEvents lblbus As System.Windows.Forms.Label
    Friend WithEvents picfiltro As System.Windows.Forms.PictureBox
    Friend WithEvents lblusUP As System.Windows.Forms.Label
    Friend WithEvents lblUal As System.Windows.Forms.Label
    Friend WithEvents lblFup As System.Windows.Forms.Label
    Friend WithEvents lblfecA As System.Windows.Forms.Label
    Friend WithEvents lbltextU As System.Windows.Forms.Label
    Friend WithEvents lbltextA As System.Windows.Forms.Label
    Friend WithEvents btnP As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse3 As ns1.BunifuElipse
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents lblGT As System.Windows.Forms.Label
    Friend WithEvents btnGT As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse4 As ns1.BunifuElipse
End Class
