<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimbradoProv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimbradoProv))
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnG = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txttimbrado = New System.Windows.Forms.TextBox()
        Me.TIMBRADOPROVEEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatasetTimbradoProv = New PuntoDeVenta.datasetTimbradoProv()
        Me.calendar = New System.Windows.Forms.MonthCalendar()
        Me.IconButton1 = New FontAwesome.Sharp.IconButton()
        Me.btndateV = New FontAwesome.Sharp.IconButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.txtnom = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.navigatorTimProv = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.txtfin = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.txtpe = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.txtpro = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtfini = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtest = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.TIMBRADO_PROVEEDORTableAdapter = New PuntoDeVenta.datasetTimbradoProvTableAdapters.TIMBRADO_PROVEEDORTableAdapter()
        Me.closep = New FontAwesome.Sharp.IconButton()
        Me.Panel1.SuspendLayout()
        CType(Me.TIMBRADOPROVEEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetTimbradoProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorTimProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorTimProv.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(21, 38)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(301, 10)
        Me.BunifuSeparator1.TabIndex = 42
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(16, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 25)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Control Timbrado Proveedor"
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
        Me.btnG.Location = New System.Drawing.Point(14, 252)
        Me.btnG.Name = "btnG"
        Me.btnG.Rotation = 0R
        Me.btnG.Size = New System.Drawing.Size(132, 30)
        Me.btnG.TabIndex = 43
        Me.btnG.Text = "Crear"
        Me.btnG.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnG.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.txttimbrado)
        Me.Panel1.Controls.Add(Me.calendar)
        Me.Panel1.Controls.Add(Me.IconButton1)
        Me.Panel1.Controls.Add(Me.btndateV)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.txtnom)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.btnbusca)
        Me.Panel1.Controls.Add(Me.navigatorTimProv)
        Me.Panel1.Controls.Add(Me.txtfin)
        Me.Panel1.Controls.Add(Me.btnG)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.txtpe)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.txtpro)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.txtfini)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.txtest)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(21, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(667, 293)
        Me.Panel1.TabIndex = 44
        '
        'txttimbrado
        '
        Me.txttimbrado.BackColor = System.Drawing.Color.White
        Me.txttimbrado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttimbrado.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttimbrado.Location = New System.Drawing.Point(123, 82)
        Me.txttimbrado.MaxLength = 10
        Me.txttimbrado.Name = "txttimbrado"
        Me.txttimbrado.Size = New System.Drawing.Size(90, 18)
        Me.txttimbrado.TabIndex = 1
        '
        'TIMBRADOPROVEEDORBindingSource
        '
        Me.TIMBRADOPROVEEDORBindingSource.DataMember = "TIMBRADO_PROVEEDOR"
        Me.TIMBRADOPROVEEDORBindingSource.DataSource = Me.DatasetTimbradoProv
        '
        'DatasetTimbradoProv
        '
        Me.DatasetTimbradoProv.DataSetName = "datasetTimbradoProv"
        Me.DatasetTimbradoProv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'calendar
        '
        Me.calendar.Location = New System.Drawing.Point(238, 125)
        Me.calendar.Name = "calendar"
        Me.calendar.TabIndex = 167
        Me.calendar.Visible = False
        '
        'IconButton1
        '
        Me.IconButton1.BackColor = System.Drawing.Color.White
        Me.IconButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IconButton1.FlatAppearance.BorderSize = 0
        Me.IconButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton1.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.IconButton1.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IconButton1.IconSize = 19
        Me.IconButton1.Location = New System.Drawing.Point(207, 206)
        Me.IconButton1.Name = "IconButton1"
        Me.IconButton1.Rotation = 0R
        Me.IconButton1.Size = New System.Drawing.Size(23, 18)
        Me.IconButton1.TabIndex = 166
        Me.IconButton1.UseVisualStyleBackColor = False
        '
        'btndateV
        '
        Me.btndateV.BackColor = System.Drawing.Color.White
        Me.btndateV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndateV.FlatAppearance.BorderSize = 0
        Me.btndateV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndateV.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btndateV.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.btndateV.IconColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btndateV.IconSize = 19
        Me.btndateV.Location = New System.Drawing.Point(207, 176)
        Me.btndateV.Name = "btndateV"
        Me.btndateV.Rotation = 0R
        Me.btndateV.Size = New System.Drawing.Size(23, 18)
        Me.btndateV.TabIndex = 165
        Me.btndateV.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 17)
        Me.Label6.TabIndex = 162
        Me.Label6.Text = "Timbrado:"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Textb2
        Me.PictureBox6.Location = New System.Drawing.Point(114, 75)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 164
        Me.PictureBox6.TabStop = False
        '
        'txtnom
        '
        Me.txtnom.BackColor = System.Drawing.Color.White
        Me.txtnom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TIMBRADOPROVEEDORBindingSource, "NOMBRE", True))
        Me.txtnom.Enabled = False
        Me.txtnom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnom.Location = New System.Drawing.Point(242, 49)
        Me.txtnom.MaxLength = 50
        Me.txtnom.Name = "txtnom"
        Me.txtnom.Size = New System.Drawing.Size(235, 18)
        Me.txtnom.TabIndex = 160
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Textb3
        Me.PictureBox5.Location = New System.Drawing.Point(238, 44)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(248, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 161
        Me.PictureBox5.TabStop = False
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
        Me.btnbusca.Location = New System.Drawing.Point(203, 47)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(29, 24)
        Me.btnbusca.TabIndex = 159
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'navigatorTimProv
        '
        Me.navigatorTimProv.AddNewItem = Nothing
        Me.navigatorTimProv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.navigatorTimProv.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorTimProv.DeleteItem = Nothing
        Me.navigatorTimProv.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList})
        Me.navigatorTimProv.Location = New System.Drawing.Point(0, 0)
        Me.navigatorTimProv.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorTimProv.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorTimProv.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorTimProv.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorTimProv.Name = "navigatorTimProv"
        Me.navigatorTimProv.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorTimProv.Size = New System.Drawing.Size(667, 25)
        Me.navigatorTimProv.TabIndex = 158
        Me.navigatorTimProv.Text = "BindingNavigator1"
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
        'txtfin
        '
        Me.txtfin.BackColor = System.Drawing.Color.White
        Me.txtfin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TIMBRADOPROVEEDORBindingSource, "FEC_VENCE", True))
        Me.txtfin.Enabled = False
        Me.txtfin.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfin.Location = New System.Drawing.Point(123, 205)
        Me.txtfin.Name = "txtfin"
        Me.txtfin.Size = New System.Drawing.Size(78, 18)
        Me.txtfin.TabIndex = 156
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 17)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "Fecha fin:"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(114, 200)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(122, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 157
        Me.PictureBox4.TabStop = False
        '
        'txtpe
        '
        Me.txtpe.BackColor = System.Drawing.Color.White
        Me.txtpe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TIMBRADOPROVEEDORBindingSource, "P_EMISION", True))
        Me.txtpe.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpe.Location = New System.Drawing.Point(125, 111)
        Me.txtpe.MaxLength = 3
        Me.txtpe.Name = "txtpe"
        Me.txtpe.Size = New System.Drawing.Size(90, 18)
        Me.txtpe.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 17)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "P. emisión:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(114, 106)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 154
        Me.PictureBox3.TabStop = False
        '
        'txtpro
        '
        Me.txtpro.BackColor = System.Drawing.Color.White
        Me.txtpro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpro.Location = New System.Drawing.Point(123, 50)
        Me.txtpro.Name = "txtpro"
        Me.txtpro.Size = New System.Drawing.Size(78, 18)
        Me.txtpro.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 17)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "Proveedor:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb2
        Me.PictureBox2.Location = New System.Drawing.Point(114, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(122, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 151
        Me.PictureBox2.TabStop = False
        '
        'txtfini
        '
        Me.txtfini.BackColor = System.Drawing.Color.White
        Me.txtfini.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfini.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TIMBRADOPROVEEDORBindingSource, "FEC_INICIO", True))
        Me.txtfini.Enabled = False
        Me.txtfini.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfini.Location = New System.Drawing.Point(125, 174)
        Me.txtfini.Name = "txtfini"
        Me.txtfini.Size = New System.Drawing.Size(76, 18)
        Me.txtfini.TabIndex = 147
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "Fecha Inicio.:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(114, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 148
        Me.PictureBox1.TabStop = False
        '
        'txtest
        '
        Me.txtest.BackColor = System.Drawing.Color.White
        Me.txtest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TIMBRADOPROVEEDORBindingSource, "ESTABLECIMIENTO", True))
        Me.txtest.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtest.Location = New System.Drawing.Point(125, 142)
        Me.txtest.MaxLength = 3
        Me.txtest.Name = "txtest"
        Me.txtest.Size = New System.Drawing.Size(90, 18)
        Me.txtest.TabIndex = 3
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Textb2
        Me.PictureBox8.Location = New System.Drawing.Point(114, 137)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 145
        Me.PictureBox8.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 17)
        Me.Label7.TabIndex = 143
        Me.Label7.Text = "Establecimiento:"
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'TIMBRADO_PROVEEDORTableAdapter
        '
        Me.TIMBRADO_PROVEEDORTableAdapter.ClearBeforeFill = True
        '
        'closep
        '
        Me.closep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closep.FlatAppearance.BorderSize = 0
        Me.closep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closep.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.closep.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.closep.IconColor = System.Drawing.Color.Gray
        Me.closep.IconSize = 32
        Me.closep.Location = New System.Drawing.Point(695, 1)
        Me.closep.Name = "closep"
        Me.closep.Rotation = 0R
        Me.closep.Size = New System.Drawing.Size(35, 25)
        Me.closep.TabIndex = 45
        Me.closep.UseVisualStyleBackColor = True
        Me.closep.Visible = False
        '
        'frmTimbradoProv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 359)
        Me.Controls.Add(Me.closep)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTimbradoProv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTimbradoProv"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TIMBRADOPROVEEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetTimbradoProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorTimProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorTimProv.ResumeLayout(False)
        Me.navigatorTimProv.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As Label
    Friend WithEvents btnG As FontAwesome.Sharp.IconButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtfin As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents txtpe As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents txtpro As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents txtfini As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents txtest As TextBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents navigatorTimProv As BindingNavigator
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
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents txtnom As TextBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents calendar As MonthCalendar
    Friend WithEvents IconButton1 As FontAwesome.Sharp.IconButton
    Friend WithEvents btndateV As FontAwesome.Sharp.IconButton
    Friend WithEvents DatasetTimbradoProv As PuntoDeVenta.datasetTimbradoProv
    Friend WithEvents TIMBRADOPROVEEDORBindingSource As BindingSource
    Friend WithEvents TIMBRADO_PROVEEDORTableAdapter As PuntoDeVenta.datasetTimbradoProvTableAdapters.TIMBRADO_PROVEEDORTableAdapter
    Friend WithEvents txttimbrado As TextBox
    Friend WithEvents closep As FontAwesome.Sharp.IconButton
End Class
