<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArticulos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArticulos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.tabArticulo = New System.Windows.Forms.TabControl()
        Me.General = New System.Windows.Forms.TabPage()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.ARTICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetMaetroArticulo = New PuntoDeVenta.DataSetMaetroArticulo()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.picIMG = New System.Windows.Forms.PictureBox()
        Me.btncb = New FontAwesome.Sharp.IconButton()
        Me.btnP = New FontAwesome.Sharp.IconButton()
        Me.btnUb = New FontAwesome.Sharp.IconButton()
        Me.btnCAT = New FontAwesome.Sharp.IconButton()
        Me.txtfiltro = New System.Windows.Forms.TextBox()
        Me.btnbus = New FontAwesome.Sharp.IconButton()
        Me.picfiltro = New System.Windows.Forms.PictureBox()
        Me.cmbtip = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.cmbal = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.cmbPro = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbIVA = New System.Windows.Forms.ComboBox()
        Me.cmbES = New System.Windows.Forms.ComboBox()
        Me.cmbCAT = New System.Windows.Forms.ComboBox()
        Me.cmbUB = New System.Windows.Forms.ComboBox()
        Me.txtdes = New System.Windows.Forms.TextBox()
        Me.txtPV = New System.Windows.Forms.TextBox()
        Me.txtcb = New System.Windows.Forms.TextBox()
        Me.txtPC = New System.Windows.Forms.TextBox()
        Me.txtcod = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.lblbus = New System.Windows.Forms.Label()
        Me.btnIMG = New FontAwesome.Sharp.IconPictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gridet = New ns1.BunifuCustomDataGrid()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.FKARTICULOCODIG24927208BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.ARTICULOTableAdapter = New PuntoDeVenta.DataSetMaetroArticuloTableAdapters.ARTICULOTableAdapter()
        Me.ARTICULO_DETALLETableAdapter = New PuntoDeVenta.DataSetMaetroArticuloTableAdapters.ARTICULO_DETALLETableAdapter()
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse3 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse4 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse5 = New ns1.BunifuElipse(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        CType(Me.navigatorArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorArt.SuspendLayout()
        Me.tabArticulo.SuspendLayout()
        Me.General.SuspendLayout()
        CType(Me.ARTICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetMaetroArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIMG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnIMG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.gridet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKARTICULOCODIG24927208BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(15, 49)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 21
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
        Me.Label1.Size = New System.Drawing.Size(209, 25)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Maestro de Articulos"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.navigatorArt)
        Me.Panel1.Controls.Add(Me.tabArticulo)
        Me.Panel1.Controls.Add(Me.btnG)
        Me.Panel1.Location = New System.Drawing.Point(17, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 527)
        Me.Panel1.TabIndex = 22
        '
        'navigatorArt
        '
        Me.navigatorArt.AddNewItem = Nothing
        Me.navigatorArt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.navigatorArt.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorArt.DeleteItem = Nothing
        Me.navigatorArt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList})
        Me.navigatorArt.Location = New System.Drawing.Point(0, 0)
        Me.navigatorArt.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorArt.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorArt.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorArt.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorArt.Name = "navigatorArt"
        Me.navigatorArt.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorArt.Size = New System.Drawing.Size(786, 25)
        Me.navigatorArt.TabIndex = 29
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
        'tabArticulo
        '
        Me.tabArticulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabArticulo.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabArticulo.Controls.Add(Me.General)
        Me.tabArticulo.Controls.Add(Me.TabPage2)
        Me.tabArticulo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabArticulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tabArticulo.Location = New System.Drawing.Point(17, 36)
        Me.tabArticulo.Name = "tabArticulo"
        Me.tabArticulo.SelectedIndex = 0
        Me.tabArticulo.Size = New System.Drawing.Size(749, 429)
        Me.tabArticulo.TabIndex = 28
        '
        'General
        '
        Me.General.BackColor = System.Drawing.Color.White
        Me.General.Controls.Add(Me.lblLocation)
        Me.General.Controls.Add(Me.BunifuSeparator2)
        Me.General.Controls.Add(Me.picIMG)
        Me.General.Controls.Add(Me.btncb)
        Me.General.Controls.Add(Me.btnP)
        Me.General.Controls.Add(Me.btnUb)
        Me.General.Controls.Add(Me.btnCAT)
        Me.General.Controls.Add(Me.txtfiltro)
        Me.General.Controls.Add(Me.btnbus)
        Me.General.Controls.Add(Me.picfiltro)
        Me.General.Controls.Add(Me.cmbtip)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.PictureBox12)
        Me.General.Controls.Add(Me.cmbal)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.PictureBox11)
        Me.General.Controls.Add(Me.cmbPro)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.cmbIVA)
        Me.General.Controls.Add(Me.cmbES)
        Me.General.Controls.Add(Me.cmbCAT)
        Me.General.Controls.Add(Me.cmbUB)
        Me.General.Controls.Add(Me.txtdes)
        Me.General.Controls.Add(Me.txtPV)
        Me.General.Controls.Add(Me.txtcb)
        Me.General.Controls.Add(Me.txtPC)
        Me.General.Controls.Add(Me.txtcod)
        Me.General.Controls.Add(Me.Label3)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.Label12)
        Me.General.Controls.Add(Me.Label11)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.Label2)
        Me.General.Controls.Add(Me.PictureBox9)
        Me.General.Controls.Add(Me.PictureBox8)
        Me.General.Controls.Add(Me.PictureBox7)
        Me.General.Controls.Add(Me.PictureBox6)
        Me.General.Controls.Add(Me.PictureBox5)
        Me.General.Controls.Add(Me.PictureBox4)
        Me.General.Controls.Add(Me.PictureBox3)
        Me.General.Controls.Add(Me.PictureBox2)
        Me.General.Controls.Add(Me.PictureBox1)
        Me.General.Controls.Add(Me.PictureBox10)
        Me.General.Controls.Add(Me.lblbus)
        Me.General.Controls.Add(Me.btnIMG)
        Me.General.Controls.Add(Me.Label10)
        Me.General.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.General.ForeColor = System.Drawing.Color.Black
        Me.General.Location = New System.Drawing.Point(4, 29)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(741, 396)
        Me.General.TabIndex = 0
        Me.General.Text = "General"
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ARTICULOBindingSource, "IMG", True))
        Me.lblLocation.Location = New System.Drawing.Point(491, 326)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(0, 13)
        Me.lblLocation.TabIndex = 179
        '
        'ARTICULOBindingSource
        '
        Me.ARTICULOBindingSource.DataMember = "ARTICULO"
        Me.ARTICULOBindingSource.DataSource = Me.DataSetMaetroArticulo
        '
        'DataSetMaetroArticulo
        '
        Me.DataSetMaetroArticulo.DataSetName = "DataSetMaetroArticulo"
        Me.DataSetMaetroArticulo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BunifuSeparator2
        '
        Me.BunifuSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator2.ForeColor = System.Drawing.Color.Gray
        Me.BunifuSeparator2.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator2.LineThickness = 1
        Me.BunifuSeparator2.Location = New System.Drawing.Point(444, 117)
        Me.BunifuSeparator2.Name = "BunifuSeparator2"
        Me.BunifuSeparator2.Size = New System.Drawing.Size(28, 204)
        Me.BunifuSeparator2.TabIndex = 178
        Me.BunifuSeparator2.Transparency = 255
        Me.BunifuSeparator2.Vertical = True
        '
        'picIMG
        '
        Me.picIMG.BackColor = System.Drawing.SystemColors.Control
        Me.picIMG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picIMG.Image = My.Resources.Resources.imagen_no_disponible
        Me.picIMG.Location = New System.Drawing.Point(482, 137)
        Me.picIMG.Name = "picIMG"
        Me.picIMG.Size = New System.Drawing.Size(194, 185)
        Me.picIMG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIMG.TabIndex = 175
        Me.picIMG.TabStop = False
        '
        'btncb
        '
        Me.btncb.BackColor = System.Drawing.Color.SteelBlue
        Me.btncb.FlatAppearance.BorderSize = 0
        Me.btncb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncb.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btncb.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncb.ForeColor = System.Drawing.Color.White
        Me.btncb.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btncb.IconColor = System.Drawing.Color.White
        Me.btncb.IconSize = 22
        Me.btncb.Location = New System.Drawing.Point(398, 98)
        Me.btncb.Name = "btncb"
        Me.btncb.Rotation = 0R
        Me.btncb.Size = New System.Drawing.Size(33, 30)
        Me.btncb.TabIndex = 174
        Me.btncb.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btncb.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btncb.UseVisualStyleBackColor = False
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
        Me.btnP.Location = New System.Drawing.Point(398, 291)
        Me.btnP.Name = "btnP"
        Me.btnP.Rotation = 0R
        Me.btnP.Size = New System.Drawing.Size(33, 30)
        Me.btnP.TabIndex = 173
        Me.btnP.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnP.UseVisualStyleBackColor = False
        '
        'btnUb
        '
        Me.btnUb.BackColor = System.Drawing.Color.SteelBlue
        Me.btnUb.FlatAppearance.BorderSize = 0
        Me.btnUb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUb.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnUb.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUb.ForeColor = System.Drawing.Color.White
        Me.btnUb.IconChar = FontAwesome.Sharp.IconChar.Tasks
        Me.btnUb.IconColor = System.Drawing.Color.White
        Me.btnUb.IconSize = 24
        Me.btnUb.Location = New System.Drawing.Point(289, 163)
        Me.btnUb.Name = "btnUb"
        Me.btnUb.Rotation = 0R
        Me.btnUb.Size = New System.Drawing.Size(33, 30)
        Me.btnUb.TabIndex = 172
        Me.btnUb.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnUb.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUb.UseVisualStyleBackColor = False
        '
        'btnCAT
        '
        Me.btnCAT.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCAT.FlatAppearance.BorderSize = 0
        Me.btnCAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCAT.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCAT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCAT.ForeColor = System.Drawing.Color.White
        Me.btnCAT.IconChar = FontAwesome.Sharp.IconChar.Tasks
        Me.btnCAT.IconColor = System.Drawing.Color.White
        Me.btnCAT.IconSize = 24
        Me.btnCAT.Location = New System.Drawing.Point(228, 130)
        Me.btnCAT.Name = "btnCAT"
        Me.btnCAT.Rotation = 0R
        Me.btnCAT.Size = New System.Drawing.Size(33, 30)
        Me.btnCAT.TabIndex = 30
        Me.btnCAT.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnCAT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCAT.UseVisualStyleBackColor = False
        '
        'txtfiltro
        '
        Me.txtfiltro.BackColor = System.Drawing.Color.White
        Me.txtfiltro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfiltro.Location = New System.Drawing.Point(296, 24)
        Me.txtfiltro.Name = "txtfiltro"
        Me.txtfiltro.Size = New System.Drawing.Size(64, 18)
        Me.txtfiltro.TabIndex = 168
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
        Me.btnbus.Location = New System.Drawing.Point(362, 21)
        Me.btnbus.Name = "btnbus"
        Me.btnbus.Rotation = 0R
        Me.btnbus.Size = New System.Drawing.Size(29, 24)
        Me.btnbus.TabIndex = 170
        Me.btnbus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbus.UseVisualStyleBackColor = False
        Me.btnbus.Visible = False
        '
        'picfiltro
        '
        Me.picfiltro.Image = My.Resources.Resources.Textb2
        Me.picfiltro.Location = New System.Drawing.Point(285, 17)
        Me.picfiltro.Name = "picfiltro"
        Me.picfiltro.Size = New System.Drawing.Size(109, 30)
        Me.picfiltro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picfiltro.TabIndex = 169
        Me.picfiltro.TabStop = False
        Me.picfiltro.Visible = False
        '
        'cmbtip
        '
        Me.cmbtip.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ARTICULOBindingSource, "TIPO", True))
        Me.cmbtip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbtip.FormattingEnabled = True
        Me.cmbtip.Items.AddRange(New Object() {"S", "N"})
        Me.cmbtip.Location = New System.Drawing.Point(106, 7)
        Me.cmbtip.Name = "cmbtip"
        Me.cmbtip.Size = New System.Drawing.Size(114, 21)
        Me.cmbtip.TabIndex = 71
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(11, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 17)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Tipo:"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.Textb2
        Me.PictureBox12.Location = New System.Drawing.Point(100, 3)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 72
        Me.PictureBox12.TabStop = False
        '
        'cmbal
        '
        Me.cmbal.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ARTICULOBindingSource, "ALMACEN_DEFAULT", True))
        Me.cmbal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbal.FormattingEnabled = True
        Me.cmbal.Items.AddRange(New Object() {"S", "N"})
        Me.cmbal.Location = New System.Drawing.Point(106, 327)
        Me.cmbal.Name = "cmbal"
        Me.cmbal.Size = New System.Drawing.Size(114, 21)
        Me.cmbal.TabIndex = 68
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(11, 332)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Default Alm:"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Textb2
        Me.PictureBox11.Location = New System.Drawing.Point(100, 323)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 69
        Me.PictureBox11.TabStop = False
        '
        'cmbPro
        '
        Me.cmbPro.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ARTICULOBindingSource, "PROVEEDOR", True))
        Me.cmbPro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPro.FormattingEnabled = True
        Me.cmbPro.Items.AddRange(New Object() {"S", "N"})
        Me.cmbPro.Location = New System.Drawing.Point(106, 296)
        Me.cmbPro.Name = "cmbPro"
        Me.cmbPro.Size = New System.Drawing.Size(281, 21)
        Me.cmbPro.TabIndex = 64
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(11, 299)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Proveedor:"
        '
        'cmbIVA
        '
        Me.cmbIVA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ARTICULOBindingSource, "IND_IVA", True))
        Me.cmbIVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIVA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbIVA.FormattingEnabled = True
        Me.cmbIVA.Items.AddRange(New Object() {"10", "5", "0"})
        Me.cmbIVA.Location = New System.Drawing.Point(106, 263)
        Me.cmbIVA.Name = "cmbIVA"
        Me.cmbIVA.Size = New System.Drawing.Size(114, 21)
        Me.cmbIVA.TabIndex = 7
        '
        'cmbES
        '
        Me.cmbES.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ARTICULOBindingSource, "ESTADO", True))
        Me.cmbES.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbES.FormattingEnabled = True
        Me.cmbES.Items.AddRange(New Object() {"S", "N"})
        Me.cmbES.Location = New System.Drawing.Point(106, 359)
        Me.cmbES.Name = "cmbES"
        Me.cmbES.Size = New System.Drawing.Size(114, 21)
        Me.cmbES.TabIndex = 8
        '
        'cmbCAT
        '
        Me.cmbCAT.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ARTICULOBindingSource, "ID_CAT", True))
        Me.cmbCAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCAT.FormattingEnabled = True
        Me.cmbCAT.Location = New System.Drawing.Point(106, 134)
        Me.cmbCAT.Name = "cmbCAT"
        Me.cmbCAT.Size = New System.Drawing.Size(114, 21)
        Me.cmbCAT.TabIndex = 3
        '
        'cmbUB
        '
        Me.cmbUB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ARTICULOBindingSource, "ID_UBIC", True))
        Me.cmbUB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUB.FormattingEnabled = True
        Me.cmbUB.Location = New System.Drawing.Point(106, 167)
        Me.cmbUB.Name = "cmbUB"
        Me.cmbUB.Size = New System.Drawing.Size(175, 21)
        Me.cmbUB.TabIndex = 4
        '
        'txtdes
        '
        Me.txtdes.BackColor = System.Drawing.Color.White
        Me.txtdes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ARTICULOBindingSource, "DESCRIP", True))
        Me.txtdes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdes.Location = New System.Drawing.Point(106, 73)
        Me.txtdes.MaxLength = 60
        Me.txtdes.Name = "txtdes"
        Me.txtdes.Size = New System.Drawing.Size(280, 18)
        Me.txtdes.TabIndex = 1
        '
        'txtPV
        '
        Me.txtPV.BackColor = System.Drawing.Color.White
        Me.txtPV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPV.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPV.Location = New System.Drawing.Point(106, 234)
        Me.txtPV.MaxLength = 15
        Me.txtPV.Name = "txtPV"
        Me.txtPV.Size = New System.Drawing.Size(114, 18)
        Me.txtPV.TabIndex = 6
        '
        'txtcb
        '
        Me.txtcb.BackColor = System.Drawing.Color.White
        Me.txtcb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ARTICULOBindingSource, "COD_BARRA", True))
        Me.txtcb.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcb.Location = New System.Drawing.Point(106, 104)
        Me.txtcb.MaxLength = 13
        Me.txtcb.Name = "txtcb"
        Me.txtcb.Size = New System.Drawing.Size(280, 18)
        Me.txtcb.TabIndex = 2
        '
        'txtPC
        '
        Me.txtPC.BackColor = System.Drawing.Color.White
        Me.txtPC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPC.Location = New System.Drawing.Point(106, 202)
        Me.txtPC.MaxLength = 15
        Me.txtPC.Name = "txtPC"
        Me.txtPC.Size = New System.Drawing.Size(114, 18)
        Me.txtPC.TabIndex = 5
        '
        'txtcod
        '
        Me.txtcod.BackColor = System.Drawing.Color.White
        Me.txtcod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcod.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ARTICULOBindingSource, "CODIGO", True))
        Me.txtcod.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcod.Location = New System.Drawing.Point(106, 40)
        Me.txtcod.MaxLength = 13
        Me.txtcod.Name = "txtcod"
        Me.txtcod.Size = New System.Drawing.Size(114, 18)
        Me.txtcod.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(11, 364)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 17)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Activo:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(11, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 17)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "Indicador IVA:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(11, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 17)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Cod Barra:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(11, 137)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 17)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Categoria:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(11, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 17)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Precio Costo:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(11, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 17)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Descripcion:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(11, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 17)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Ubicacion:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(11, 235)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 17)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Precio Venta:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(11, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 17)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Codigo:"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Textb2
        Me.PictureBox9.Location = New System.Drawing.Point(100, 355)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 40
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Textb2
        Me.PictureBox8.Location = New System.Drawing.Point(100, 259)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 39
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Textb2
        Me.PictureBox7.Location = New System.Drawing.Point(100, 227)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 38
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Textb2
        Me.PictureBox6.Location = New System.Drawing.Point(100, 195)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 37
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(100, 163)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(187, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 36
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(100, 130)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 35
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Textb3
        Me.PictureBox3.Location = New System.Drawing.Point(100, 98)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(296, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 34
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb3
        Me.PictureBox2.Location = New System.Drawing.Point(100, 66)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(296, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(100, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Textb3
        Me.PictureBox10.Location = New System.Drawing.Point(100, 291)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(296, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 67
        Me.PictureBox10.TabStop = False
        '
        'lblbus
        '
        Me.lblbus.AutoSize = True
        Me.lblbus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbus.ForeColor = System.Drawing.Color.Blue
        Me.lblbus.Location = New System.Drawing.Point(282, 4)
        Me.lblbus.Name = "lblbus"
        Me.lblbus.Size = New System.Drawing.Size(118, 13)
        Me.lblbus.TabIndex = 171
        Me.lblbus.Text = "Busqueda de Articulo"
        Me.lblbus.Visible = False
        '
        'btnIMG
        '
        Me.btnIMG.BackColor = System.Drawing.Color.Transparent
        Me.btnIMG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnIMG.ForeColor = System.Drawing.Color.DimGray
        Me.btnIMG.IconChar = FontAwesome.Sharp.IconChar.Folder
        Me.btnIMG.IconColor = System.Drawing.Color.DimGray
        Me.btnIMG.Location = New System.Drawing.Point(588, 112)
        Me.btnIMG.Name = "btnIMG"
        Me.btnIMG.Size = New System.Drawing.Size(32, 32)
        Me.btnIMG.TabIndex = 177
        Me.btnIMG.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(479, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 17)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "Cambiar Imagen:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.gridet)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(741, 396)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Datos inventario"
        '
        'gridet
        '
        Me.gridet.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.gridet.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gridet.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.gridet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridet.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.gridet.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.gridet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridet.DefaultCellStyle = DataGridViewCellStyle3
        Me.gridet.DoubleBuffered = True
        Me.gridet.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.gridet.EnableHeadersVisualStyles = False
        Me.gridet.GridColor = System.Drawing.Color.White
        Me.gridet.HeaderBgColor = System.Drawing.Color.Empty
        Me.gridet.HeaderForeColor = System.Drawing.Color.Black
        Me.gridet.Location = New System.Drawing.Point(19, 18)
        Me.gridet.Name = "gridet"
        Me.gridet.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridet.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.gridet.RowHeadersWidth = 20
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.gridet.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.gridet.RowTemplate.Height = 26
        Me.gridet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridet.Size = New System.Drawing.Size(486, 281)
        Me.gridet.TabIndex = 45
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
        Me.btnG.Location = New System.Drawing.Point(21, 467)
        Me.btnG.Name = "btnG"
        Me.btnG.Rotation = 0R
        Me.btnG.Size = New System.Drawing.Size(220, 30)
        Me.btnG.TabIndex = 9
        Me.btnG.Text = "Crear"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'FKARTICULOCODIG24927208BindingSource
        '
        Me.FKARTICULOCODIG24927208BindingSource.DataSource = Me.ARTICULOBindingSource
        Me.FKARTICULOCODIG24927208BindingSource.DataMember = "FK__ARTICULO___CODIG__24927208"
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'ARTICULOTableAdapter
        '
        Me.ARTICULOTableAdapter.ClearBeforeFill = True
        '
        'ARTICULO_DETALLETableAdapter
        '
        Me.ARTICULO_DETALLETableAdapter.ClearBeforeFill = True
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me.btnCAT
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 5
        Me.BunifuElipse3.TargetControl = Me.btnUb
        '
        'BunifuElipse4
        '
        Me.BunifuElipse4.ElipseRadius = 5
        Me.BunifuElipse4.TargetControl = Me.btnP
        '
        'BunifuElipse5
        '
        Me.BunifuElipse5.ElipseRadius = 5
        Me.BunifuElipse5.TargetControl = Me.btncb
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "|*.jpg;*.png;*.bmp;*.ico;*.gif"
        '
        'frmArticulos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(826, 605)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmArticulos"
        Me.Text = "frmArticulos"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.navigatorArt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorArt.ResumeLayout(False)
        Me.navigatorArt.PerformLayout()
        Me.tabArticulo.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        CType(Me.ARTICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetMaetroArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIMG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfiltro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnIMG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gridet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKARTICULOCODIG24927208BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tabArticulo As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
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
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbES As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCAT As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUB As System.Windows.Forms.ComboBox
    Friend WithEvents txtdes As System.Windows.Forms.TextBox
    Friend WithEvents txtPV As System.Windows.Forms.TextBox
    Friend WithEvents txtcb As System.Windows.Forms.TextBox
    Friend WithEvents txtPC As System.Windows.Forms.TextBox
    Friend WithEvents txtcod As System.Windows.Forms.TextBox
    Friend WithEvents cmbIVA As System.Windows.Forms.ComboBox
    Friend WithEvents gridet As ns1.BunifuCustomDataGrid
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents cmbPro As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents DataSetMaetroArticulo As PuntoDeVenta.DataSetMaetroArticulo
    Friend WithEvents ARTICULOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ARTICULOTableAdapter As PuntoDeVenta.DataSetMaetroArticuloTableAdapters.ARTICULOTableAdapter
    Friend WithEvents FKARTICULOCODIG24927208BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ARTICULO_DETALLETableAdapter As PuntoDeVenta.DataSetMaetroArticuloTableAdapters.ARTICULO_DETALLETableAdapter
    Friend WithEvents cmbal As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbtip As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents txtfiltro As System.Windows.Forms.TextBox
    Friend WithEvents btnbus As FontAwesome.Sharp.IconButton
    Friend WithEvents picfiltro As System.Windows.Forms.PictureBox
    Friend WithEvents lblbus As System.Windows.Forms.Label
    Friend WithEvents btnCAT As FontAwesome.Sharp.IconButton
    Friend WithEvents btnP As FontAwesome.Sharp.IconButton
    Friend WithEvents btnUb As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse3 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse4 As ns1.BunifuElipse
    Friend WithEvents btncb As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse5 As ns1.BunifuElipse
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents picIMG As System.Windows.Forms.PictureBox
    Friend WithEvents btnIMG As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblLocation As System.Windows.Forms.Label
End Class
