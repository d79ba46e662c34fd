<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnt_Articulos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnt_Articulos))
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblusUP = New System.Windows.Forms.Label()
        Me.ENTRADACABBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatasetEntradaMercancia = New PuntoDeVenta.datasetEntradaMercancia()
        Me.lblUal = New System.Windows.Forms.Label()
        Me.lblFup = New System.Windows.Forms.Label()
        Me.lblfecA = New System.Windows.Forms.Label()
        Me.lbltextU = New System.Windows.Forms.Label()
        Me.lbltextA = New System.Windows.Forms.Label()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.cmbest = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbA = New System.Windows.Forms.ComboBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.txtcom = New System.Windows.Forms.TextBox()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.gridDet = New ns1.BunifuCustomDataGrid()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.txtnro = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.txtFC = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.txtusr = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtRF = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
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
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.ENTRADA_CABTableAdapter = New PuntoDeVenta.datasetEntradaMercanciaTableAdapters.ENTRADA_CABTableAdapter()
        Me.ENTRADA_DETTableAdapter = New PuntoDeVenta.datasetEntradaMercanciaTableAdapters.ENTRADA_DETTableAdapter()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.FKENTRADADREFI6A30C649BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.ENTRADACABBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetEntradaMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorArt.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKENTRADADREFI6A30C649BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(15, 47)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 23
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 25)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Entrada Mercancias"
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
        Me.Panel1.Controls.Add(Me.btnbusca)
        Me.Panel1.Controls.Add(Me.cmbest)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.cmbA)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.BunifuSeparator2)
        Me.Panel1.Controls.Add(Me.txtcom)
        Me.Panel1.Controls.Add(Me.btnG)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.gridDet)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.txtnro)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.txtFC)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.txtusr)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.txtRF)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.navigatorArt)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txttotal)
        Me.Panel1.Location = New System.Drawing.Point(17, 63)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(688, 604)
        Me.Panel1.TabIndex = 24
        '
        'lblusUP
        '
        Me.lblusUP.AutoSize = True
        Me.lblusUP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "USR_UPDATE", True))
        Me.lblusUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusUP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblusUP.Location = New System.Drawing.Point(575, 143)
        Me.lblusUP.Name = "lblusUP"
        Me.lblusUP.Size = New System.Drawing.Size(0, 17)
        Me.lblusUP.TabIndex = 209
        Me.lblusUP.Visible = False
        '
        'ENTRADACABBindingSource
        '
        Me.ENTRADACABBindingSource.DataMember = "ENTRADA_CAB"
        Me.ENTRADACABBindingSource.DataSource = Me.DatasetEntradaMercancia
        '
        'DatasetEntradaMercancia
        '
        Me.DatasetEntradaMercancia.DataSetName = "datasetEntradaMercancia"
        Me.DatasetEntradaMercancia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblUal
        '
        Me.lblUal.AutoSize = True
        Me.lblUal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "USR_ID", True))
        Me.lblUal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUal.Location = New System.Drawing.Point(554, 118)
        Me.lblUal.Name = "lblUal"
        Me.lblUal.Size = New System.Drawing.Size(0, 17)
        Me.lblUal.TabIndex = 208
        Me.lblUal.Visible = False
        '
        'lblFup
        '
        Me.lblFup.AutoSize = True
        Me.lblFup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "UPDATE_DATE", True))
        Me.lblFup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFup.Location = New System.Drawing.Point(507, 143)
        Me.lblFup.Name = "lblFup"
        Me.lblFup.Size = New System.Drawing.Size(0, 17)
        Me.lblFup.TabIndex = 207
        Me.lblFup.Visible = False
        '
        'lblfecA
        '
        Me.lblfecA.AutoSize = True
        Me.lblfecA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "FECHA", True))
        Me.lblfecA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfecA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfecA.Location = New System.Drawing.Point(486, 118)
        Me.lblfecA.Name = "lblfecA"
        Me.lblfecA.Size = New System.Drawing.Size(0, 17)
        Me.lblfecA.TabIndex = 206
        Me.lblfecA.Visible = False
        '
        'lbltextU
        '
        Me.lbltextU.AutoSize = True
        Me.lbltextU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextU.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextU.Location = New System.Drawing.Point(416, 143)
        Me.lbltextU.Name = "lbltextU"
        Me.lbltextU.Size = New System.Drawing.Size(85, 17)
        Me.lbltextU.TabIndex = 205
        Me.lbltextU.Text = "User Update:"
        Me.lbltextU.Visible = False
        '
        'lbltextA
        '
        Me.lbltextA.AutoSize = True
        Me.lbltextA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextA.ForeColor = System.Drawing.Color.DimGray
        Me.lbltextA.Location = New System.Drawing.Point(416, 118)
        Me.lbltextA.Name = "lbltextA"
        Me.lbltextA.Size = New System.Drawing.Size(64, 17)
        Me.lbltextA.TabIndex = 204
        Me.lbltextA.Text = "User Alta:"
        Me.lbltextA.Visible = False
        '
        'btnbusca
        '
        Me.btnbusca.BackColor = System.Drawing.Color.White
        Me.btnbusca.FlatAppearance.BorderSize = 0
        Me.btnbusca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbusca.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbusca.ForeColor = System.Drawing.Color.White
        Me.btnbusca.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnbusca.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnbusca.IconSize = 22
        Me.btnbusca.Location = New System.Drawing.Point(218, 138)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(29, 24)
        Me.btnbusca.TabIndex = 113
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'cmbest
        '
        Me.cmbest.BackColor = System.Drawing.Color.White
        Me.cmbest.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ENTRADACABBindingSource, "ESTADO", True))
        Me.cmbest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbest.Enabled = False
        Me.cmbest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbest.FormattingEnabled = True
        Me.cmbest.Location = New System.Drawing.Point(321, 44)
        Me.cmbest.Name = "cmbest"
        Me.cmbest.Size = New System.Drawing.Size(122, 21)
        Me.cmbest.TabIndex = 112
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(265, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "Almacen:"
        '
        'cmbA
        '
        Me.cmbA.BackColor = System.Drawing.Color.White
        Me.cmbA.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ENTRADACABBindingSource, "ALMACEN", True))
        Me.cmbA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbA.FormattingEnabled = True
        Me.cmbA.Location = New System.Drawing.Point(331, 139)
        Me.cmbA.Name = "cmbA"
        Me.cmbA.Size = New System.Drawing.Size(76, 21)
        Me.cmbA.TabIndex = 108
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Textb2
        Me.PictureBox12.Location = New System.Drawing.Point(328, 134)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(82, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 109
        Me.PictureBox12.TabStop = False
        '
        'BunifuSeparator2
        '
        Me.BunifuSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BunifuSeparator2.LineThickness = 1
        Me.BunifuSeparator2.Location = New System.Drawing.Point(551, 550)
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
        Me.txtcom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "COMENTARIO", True))
        Me.txtcom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcom.Location = New System.Drawing.Point(228, 548)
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
        Me.btnG.IconChar = FontAwesome.Sharp.IconChar.Save
        Me.btnG.IconColor = System.Drawing.Color.White
        Me.btnG.IconSize = 17
        Me.btnG.Location = New System.Drawing.Point(9, 567)
        Me.btnG.Name = "btnG"
        Me.btnG.Rotation = 0R
        Me.btnG.Size = New System.Drawing.Size(190, 30)
        Me.btnG.TabIndex = 87
        Me.btnG.Text = "Crear"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(265, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 17)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "Estado:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 17)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Usuario Creador:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Ref. Factura:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Nro. :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(17, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 17)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Fecha Creación:"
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
        Me.gridDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column3, Me.Column8, Me.Column6, Me.Column9})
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
        Me.gridDet.Location = New System.Drawing.Point(9, 171)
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
        Me.gridDet.Size = New System.Drawing.Size(665, 345)
        Me.gridDet.TabIndex = 47
        '
        'Column1
        '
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
        'Column3
        '
        Me.Column3.HeaderText = "Stock_Min"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 70
        '
        'Column8
        '
        Me.Column8.HeaderText = "Costo"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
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
        Me.Column6.HeaderText = "Total"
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
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(318, 39)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 46
        Me.PictureBox5.TabStop = False
        '
        'txtnro
        '
        Me.txtnro.BackColor = System.Drawing.Color.White
        Me.txtnro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "ID", True))
        Me.txtnro.Enabled = False
        Me.txtnro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnro.Location = New System.Drawing.Point(131, 45)
        Me.txtnro.MaxLength = 50
        Me.txtnro.Name = "txtnro"
        Me.txtnro.Size = New System.Drawing.Size(114, 18)
        Me.txtnro.TabIndex = 39
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(125, 39)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 40
        Me.PictureBox4.TabStop = False
        '
        'txtFC
        '
        Me.txtFC.BackColor = System.Drawing.Color.White
        Me.txtFC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "FECHA", True))
        Me.txtFC.Enabled = False
        Me.txtFC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFC.Location = New System.Drawing.Point(130, 77)
        Me.txtFC.MaxLength = 50
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(114, 18)
        Me.txtFC.TabIndex = 37
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(125, 71)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 38
        Me.PictureBox3.TabStop = False
        '
        'txtusr
        '
        Me.txtusr.BackColor = System.Drawing.Color.White
        Me.txtusr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtusr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtusr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "USR_ID", True))
        Me.txtusr.Enabled = False
        Me.txtusr.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtusr.Location = New System.Drawing.Point(131, 109)
        Me.txtusr.MaxLength = 50
        Me.txtusr.Name = "txtusr"
        Me.txtusr.Size = New System.Drawing.Size(114, 18)
        Me.txtusr.TabIndex = 35
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb2
        Me.PictureBox2.Location = New System.Drawing.Point(125, 103)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'txtRF
        '
        Me.txtRF.BackColor = System.Drawing.Color.White
        Me.txtRF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "REF_FACTURA", True))
        Me.txtRF.Enabled = False
        Me.txtRF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRF.Location = New System.Drawing.Point(131, 141)
        Me.txtRF.MaxLength = 50
        Me.txtRF.Name = "txtRF"
        Me.txtRF.Size = New System.Drawing.Size(80, 18)
        Me.txtRF.TabIndex = 33
        Me.txtRF.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(125, 135)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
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
        Me.navigatorArt.Size = New System.Drawing.Size(688, 25)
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
        Me.PictureBox9.Location = New System.Drawing.Point(222, 539)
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
        Me.Label5.Location = New System.Drawing.Point(223, 519)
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
        Me.txttotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ENTRADACABBindingSource, "TOTAL", True))
        Me.txttotal.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txttotal.Location = New System.Drawing.Point(531, 522)
        Me.txttotal.MaxLength = 50
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(114, 28)
        Me.txttotal.TabIndex = 107
        Me.txttotal.Text = "0"
        Me.txttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'ENTRADA_CABTableAdapter
        '
        Me.ENTRADA_CABTableAdapter.ClearBeforeFill = True
        '
        'ENTRADA_DETTableAdapter
        '
        Me.ENTRADA_DETTableAdapter.ClearBeforeFill = True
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
        'FKENTRADADREFI6A30C649BindingSource
        '
        Me.FKENTRADADREFI6A30C649BindingSource.DataSource = Me.ENTRADACABBindingSource
        Me.FKENTRADADREFI6A30C649BindingSource.DataMember = "FK__ENTRADA_D__REF_I__6A30C649"
        '
        'frmEnt_Articulos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(727, 679)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmEnt_Articulos"
        Me.Text = "frmEnt_Articulos"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ENTRADACABBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetEntradaMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorArt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorArt.ResumeLayout(False)
        Me.navigatorArt.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKENTRADADREFI6A30C649BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents navigatorArt As BindingNavigator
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
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents txtnro As TextBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents txtFC As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents txtusr As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents txtRF As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents gridDet As ns1.BunifuCustomDataGrid
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents Label5 As Label
    Friend WithEvents txtcom As TextBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents txttotal As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents cmbA As ComboBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents DatasetEntradaMercancia As datasetEntradaMercancia
    Friend WithEvents ENTRADACABBindingSource As BindingSource
    Friend WithEvents ENTRADA_CABTableAdapter As datasetEntradaMercanciaTableAdapters.ENTRADA_CABTableAdapter
    Friend WithEvents FKENTRADADREFI6A30C649BindingSource As BindingSource
    Friend WithEvents ENTRADA_DETTableAdapter As datasetEntradaMercanciaTableAdapters.ENTRADA_DETTableAdapter
    Friend WithEvents cmbest As ComboBox
    Friend WithEvents nvgdel As ToolStripButton
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents lblusUP As Label
    Friend WithEvents lblUal As Label
    Friend WithEvents lblFup As Label
    Friend WithEvents lblfecA As Label
    Friend WithEvents lbltextU As Label
    Friend WithEvents lbltextA As Label
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewImageColumn
End Class
