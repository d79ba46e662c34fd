<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRecibos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRecibos))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblusUP = New System.Windows.Forms.Label()
        Me.RECIBOSCABBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatasetReciboss = New PuntoDeVenta.datasetReciboss()
        Me.lblUal = New System.Windows.Forms.Label()
        Me.lblFup = New System.Windows.Forms.Label()
        Me.lblfecA = New System.Windows.Forms.Label()
        Me.lbltextU = New System.Windows.Forms.Label()
        Me.lbltextA = New System.Windows.Forms.Label()
        Me.btnbus = New FontAwesome.Sharp.IconButton()
        Me.txtfiltro = New System.Windows.Forms.TextBox()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btncaj = New FontAwesome.Sharp.IconButton()
        Me.txtcaj = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.gridDet = New ns1.BunifuCustomDataGrid()
        Me.factura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cmbest = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.txtcli = New System.Windows.Forms.TextBox()
        Me.txtvenc = New System.Windows.Forms.TextBox()
        Me.txtfc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.txtcom = New System.Windows.Forms.TextBox()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.navigatorRec = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.RECIBOS_CABTableAdapter = New PuntoDeVenta.datasetRecibossTableAdapters.RECIBOS_CABTableAdapter()
        Me.FKRECIBOSDIDRE30C33EC3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RECIBOS_DETTableAdapter = New PuntoDeVenta.datasetRecibossTableAdapters.RECIBOS_DETTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.RECIBOSCABBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetReciboss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorRec.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKRECIBOSDIDRE30C33EC3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.btnbus)
        Me.Panel1.Controls.Add(Me.txtfiltro)
        Me.Panel1.Controls.Add(Me.btnbusca)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btncaj)
        Me.Panel1.Controls.Add(Me.txtcaj)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.gridDet)
        Me.Panel1.Controls.Add(Me.cmbest)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.txtNom)
        Me.Panel1.Controls.Add(Me.txtcli)
        Me.Panel1.Controls.Add(Me.txtvenc)
        Me.Panel1.Controls.Add(Me.txtfc)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtid)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.BunifuSeparator2)
        Me.Panel1.Controls.Add(Me.txtcom)
        Me.Panel1.Controls.Add(Me.btnG)
        Me.Panel1.Controls.Add(Me.navigatorRec)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txttotal)
        Me.Panel1.Controls.Add(Me.picfiltro)
        Me.Panel1.Controls.Add(Me.lblbus)
        Me.Panel1.Location = New System.Drawing.Point(18, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(719, 650)
        Me.Panel1.TabIndex = 27
        '
        'lblusUP
        '
        Me.lblusUP.AutoSize = True
        Me.lblusUP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "USR_ID_UPDATE", True))
        Me.lblusUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusUP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblusUP.Location = New System.Drawing.Point(402, 169)
        Me.lblusUP.Name = "lblusUP"
        Me.lblusUP.Size = New System.Drawing.Size(0, 17)
        Me.lblusUP.TabIndex = 191
        Me.lblusUP.Visible = False
        '
        'RECIBOSCABBindingSource
        '
        Me.RECIBOSCABBindingSource.DataMember = "RECIBOS_CAB"
        Me.RECIBOSCABBindingSource.DataSource = Me.DatasetReciboss
        '
        'DatasetReciboss
        '
        Me.DatasetReciboss.DataSetName = "datasetReciboss"
        Me.DatasetReciboss.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblUal
        '
        Me.lblUal.AutoSize = True
        Me.lblUal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "USR_ID", True))
        Me.lblUal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUal.Location = New System.Drawing.Point(381, 144)
        Me.lblUal.Name = "lblUal"
        Me.lblUal.Size = New System.Drawing.Size(0, 17)
        Me.lblUal.TabIndex = 190
        Me.lblUal.Visible = False
        '
        'lblFup
        '
        Me.lblFup.AutoSize = True
        Me.lblFup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "UPDATE_FECH", True))
        Me.lblFup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFup.Location = New System.Drawing.Point(334, 169)
        Me.lblFup.Name = "lblFup"
        Me.lblFup.Size = New System.Drawing.Size(0, 17)
        Me.lblFup.TabIndex = 189
        Me.lblFup.Visible = False
        '
        'lblfecA
        '
        Me.lblfecA.AutoSize = True
        Me.lblfecA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "FECHA_CREACION", True))
        Me.lblfecA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfecA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfecA.Location = New System.Drawing.Point(313, 144)
        Me.lblfecA.Name = "lblfecA"
        Me.lblfecA.Size = New System.Drawing.Size(0, 17)
        Me.lblfecA.TabIndex = 188
        Me.lblfecA.Visible = False
        '
        'lbltextU
        '
        Me.lbltextU.AutoSize = True
        Me.lbltextU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextU.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextU.Location = New System.Drawing.Point(243, 169)
        Me.lbltextU.Name = "lbltextU"
        Me.lbltextU.Size = New System.Drawing.Size(85, 17)
        Me.lbltextU.TabIndex = 187
        Me.lbltextU.Text = "User Update:"
        Me.lbltextU.Visible = False
        '
        'lbltextA
        '
        Me.lbltextA.AutoSize = True
        Me.lbltextA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextA.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextA.Location = New System.Drawing.Point(243, 144)
        Me.lbltextA.Name = "lbltextA"
        Me.lbltextA.Size = New System.Drawing.Size(64, 17)
        Me.lbltextA.TabIndex = 186
        Me.lbltextA.Text = "User Alta:"
        Me.lbltextA.Visible = False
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
        Me.btnbus.Location = New System.Drawing.Point(532, 43)
        Me.btnbus.Name = "btnbus"
        Me.btnbus.Rotation = 0R
        Me.btnbus.Size = New System.Drawing.Size(29, 24)
        Me.btnbus.TabIndex = 166
        Me.btnbus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbus.UseVisualStyleBackColor = False
        Me.btnbus.Visible = False
        '
        'txtfiltro
        '
        Me.txtfiltro.BackColor = System.Drawing.Color.White
        Me.txtfiltro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfiltro.Location = New System.Drawing.Point(466, 46)
        Me.txtfiltro.Name = "txtfiltro"
        Me.txtfiltro.Size = New System.Drawing.Size(64, 18)
        Me.txtfiltro.TabIndex = 164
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
        Me.btnbusca.Location = New System.Drawing.Point(195, 74)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(29, 24)
        Me.btnbusca.TabIndex = 161
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(243, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 17)
        Me.Label2.TabIndex = 155
        Me.Label2.Text = "Caja:"
        '
        'btncaj
        '
        Me.btncaj.BackColor = System.Drawing.Color.Firebrick
        Me.btncaj.FlatAppearance.BorderSize = 0
        Me.btncaj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncaj.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btncaj.ForeColor = System.Drawing.Color.White
        Me.btncaj.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btncaj.IconColor = System.Drawing.Color.White
        Me.btncaj.IconSize = 22
        Me.btncaj.Location = New System.Drawing.Point(391, 39)
        Me.btncaj.Name = "btncaj"
        Me.btncaj.Rotation = 0R
        Me.btncaj.Size = New System.Drawing.Size(40, 30)
        Me.btncaj.TabIndex = 154
        Me.btncaj.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btncaj.UseVisualStyleBackColor = False
        '
        'txtcaj
        '
        Me.txtcaj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcaj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "CAJA_ID", True))
        Me.txtcaj.Enabled = False
        Me.txtcaj.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaj.Location = New System.Drawing.Point(311, 45)
        Me.txtcaj.Name = "txtcaj"
        Me.txtcaj.Size = New System.Drawing.Size(62, 18)
        Me.txtcaj.TabIndex = 152
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Textb2
        Me.PictureBox10.Location = New System.Drawing.Point(301, 39)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(86, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 153
        Me.PictureBox10.TabStop = False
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
        Me.gridDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.factura, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.check})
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
        Me.gridDet.Location = New System.Drawing.Point(13, 212)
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
        Me.gridDet.TabIndex = 151
        '
        'factura
        '
        Me.factura.DataPropertyName = "factura"
        Me.factura.FillWeight = 70.0!
        Me.factura.HeaderText = "Factura"
        Me.factura.Name = "factura"
        Me.factura.ReadOnly = True
        Me.factura.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.factura.Width = 70
        '
        'Column1
        '
        Me.Column1.HeaderText = "Fecha Creación"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "Vencimiento"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "Dias de atrazo"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        Me.Column4.HeaderText = "Deuda"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.HeaderText = "Pago"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'check
        '
        Me.check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.check.HeaderText = "#"
        Me.check.Name = "check"
        Me.check.Width = 20
        '
        'cmbest
        '
        Me.cmbest.BackColor = System.Drawing.Color.White
        Me.cmbest.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RECIBOSCABBindingSource, "ESTADO", True))
        Me.cmbest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbest.Enabled = False
        Me.cmbest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbest.FormattingEnabled = True
        Me.cmbest.Location = New System.Drawing.Point(306, 75)
        Me.cmbest.Name = "cmbest"
        Me.cmbest.Size = New System.Drawing.Size(99, 21)
        Me.cmbest.TabIndex = 149
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(243, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 17)
        Me.Label13.TabIndex = 148
        Me.Label13.Text = "Estado:"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.Textb2
        Me.PictureBox14.Location = New System.Drawing.Point(301, 70)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(110, 30)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 150
        Me.PictureBox14.TabStop = False
        '
        'txtNom
        '
        Me.txtNom.BackColor = System.Drawing.Color.White
        Me.txtNom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "NOMBRE", True))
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
        Me.txtcli.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcli.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "CLIENTE", True))
        Me.txtcli.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcli.Location = New System.Drawing.Point(122, 75)
        Me.txtcli.Name = "txtcli"
        Me.txtcli.Size = New System.Drawing.Size(69, 18)
        Me.txtcli.TabIndex = 134
        '
        'txtvenc
        '
        Me.txtvenc.BackColor = System.Drawing.Color.White
        Me.txtvenc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvenc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "FECHA_VENCE", True))
        Me.txtvenc.Enabled = False
        Me.txtvenc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvenc.Location = New System.Drawing.Point(124, 167)
        Me.txtvenc.Name = "txtvenc"
        Me.txtvenc.Size = New System.Drawing.Size(91, 18)
        Me.txtvenc.TabIndex = 130
        '
        'txtfc
        '
        Me.txtfc.BackColor = System.Drawing.Color.White
        Me.txtfc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "FECHA_CREACION", True))
        Me.txtfc.Enabled = False
        Me.txtfc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfc.Location = New System.Drawing.Point(124, 137)
        Me.txtfc.Name = "txtfc"
        Me.txtfc.Size = New System.Drawing.Size(91, 18)
        Me.txtfc.TabIndex = 129
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(18, 171)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 17)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Fecha Venc.:"
        '
        'txtid
        '
        Me.txtid.BackColor = System.Drawing.Color.White
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "ID", True))
        Me.txtid.Enabled = False
        Me.txtid.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(124, 44)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(85, 18)
        Me.txtid.TabIndex = 124
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 17)
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "Numero:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(114, 131)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 137
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(114, 162)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 136
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 141)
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
        Me.PictureBox2.Location = New System.Drawing.Point(115, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 30)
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
        Me.Label12.Size = New System.Drawing.Size(97, 17)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Codigo Cliente:"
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
        Me.BunifuSeparator2.Location = New System.Drawing.Point(520, 537)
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
        Me.txtcom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "COMENTARIO", True))
        Me.txtcom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcom.Location = New System.Drawing.Point(228, 535)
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
        Me.btnG.IconChar = FontAwesome.Sharp.IconChar.Coins
        Me.btnG.IconColor = System.Drawing.Color.White
        Me.btnG.IconSize = 17
        Me.btnG.Location = New System.Drawing.Point(9, 554)
        Me.btnG.Name = "btnG"
        Me.btnG.Rotation = 0R
        Me.btnG.Size = New System.Drawing.Size(190, 30)
        Me.btnG.TabIndex = 87
        Me.btnG.Text = "Pagar"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'navigatorRec
        '
        Me.navigatorRec.AddNewItem = Nothing
        Me.navigatorRec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.navigatorRec.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorRec.DeleteItem = Nothing
        Me.navigatorRec.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList, Me.nvgdel})
        Me.navigatorRec.Location = New System.Drawing.Point(0, 0)
        Me.navigatorRec.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorRec.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorRec.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorRec.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorRec.Name = "navigatorRec"
        Me.navigatorRec.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorRec.Size = New System.Drawing.Size(719, 25)
        Me.navigatorRec.TabIndex = 30
        Me.navigatorRec.Text = "BindingNavigator1"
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
        Me.PictureBox9.Location = New System.Drawing.Point(222, 526)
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
        Me.Label5.Location = New System.Drawing.Point(223, 506)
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
        Me.txttotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RECIBOSCABBindingSource, "TOTAL", True))
        Me.txttotal.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txttotal.Location = New System.Drawing.Point(500, 509)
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
        Me.picfiltro.Location = New System.Drawing.Point(455, 39)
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
        Me.lblbus.Location = New System.Drawing.Point(450, 26)
        Me.lblbus.Name = "lblbus"
        Me.lblbus.Size = New System.Drawing.Size(118, 13)
        Me.lblbus.TabIndex = 167
        Me.lblbus.Text = "Busqueda de Recibos"
        Me.lblbus.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(18, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 25)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Pagos Recibidos"
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(18, 39)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 29
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me.btncaj
        '
        'RECIBOS_CABTableAdapter
        '
        Me.RECIBOS_CABTableAdapter.ClearBeforeFill = True
        '
        'FKRECIBOSDIDRE30C33EC3BindingSource
        '
        Me.FKRECIBOSDIDRE30C33EC3BindingSource.DataSource = Me.RECIBOSCABBindingSource
        Me.FKRECIBOSDIDRE30C33EC3BindingSource.DataMember = "FK__RECIBOS_D__ID_RE__30C33EC3"
        '
        'RECIBOS_DETTableAdapter
        '
        Me.RECIBOS_DETTableAdapter.ClearBeforeFill = True
        '
        'FrmRecibos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 711)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmRecibos"
        Me.Text = "FrmRecibos"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RECIBOSCABBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetReciboss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorRec.ResumeLayout(False)
        Me.navigatorRec.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKRECIBOSDIDRE30C33EC3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents gridDet As ns1.BunifuCustomDataGrid
    Friend WithEvents cmbest As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents txtNom As TextBox
    Friend WithEvents txtcli As TextBox
    Friend WithEvents txtvenc As TextBox
    Friend WithEvents txtfc As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtid As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label12 As Label
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents txtcom As TextBox
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents navigatorRec As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents nvgNew As ToolStripButton
    Friend WithEvents nvgList As ToolStripButton
    Friend WithEvents nvgdel As ToolStripButton
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txttotal As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents btncaj As FontAwesome.Sharp.IconButton
    Friend WithEvents txtcaj As TextBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents DatasetReciboss As datasetReciboss
    Friend WithEvents RECIBOSCABBindingSource As BindingSource
    Friend WithEvents RECIBOS_CABTableAdapter As datasetRecibossTableAdapters.RECIBOS_CABTableAdapter
    Friend WithEvents FKRECIBOSDIDRE30C33EC3BindingSource As BindingSource
    Friend WithEvents RECIBOS_DETTableAdapter As datasetRecibossTableAdapters.RECIBOS_DETTableAdapter
    Friend WithEvents btnbus As FontAwesome.Sharp.IconButton
    Friend WithEvents txtfiltro As TextBox
    Friend WithEvents picfiltro As PictureBox
    Friend WithEvents lblbus As Label
    Friend WithEvents lblusUP As Label
    Friend WithEvents lblUal As Label
    Friend WithEvents lblFup As Label
    Friend WithEvents lblfecA As Label
    Friend WithEvents lbltextU As Label
    Friend WithEvents lbltextA As Label
    Friend WithEvents factura As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents check As DataGridViewCheckBoxColumn
End Class
