<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlm_Ubi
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.LabelAlm = New System.Windows.Forms.Label()
        Me.txtalm = New System.Windows.Forms.TextBox()
        Me.elipaddAlm = New ns1.BunifuElipse(Me.components)
        Me.btnAddAlm = New FontAwesome.Sharp.IconButton()
        Me.elipdelAlm = New ns1.BunifuElipse(Me.components)
        Me.btnDelAlm = New FontAwesome.Sharp.IconButton()
        Me.grialm = New ns1.BunifuCustomDataGrid()
        Me.idAlm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.desAlm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipoAlm = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.elipupAlm = New ns1.BunifuElipse(Me.components)
        Me.btnUpAlm = New FontAwesome.Sharp.IconButton()
        Me.PictureBoxAlm = New System.Windows.Forms.PictureBox()
        Me.LabelUbi = New System.Windows.Forms.Label()
        Me.txtubi = New System.Windows.Forms.TextBox()
        Me.elipaddUbi = New ns1.BunifuElipse(Me.components)
        Me.btnAddUbi = New FontAwesome.Sharp.IconButton()
        Me.elipdelUbi = New ns1.BunifuElipse(Me.components)
        Me.btnDelUbi = New FontAwesome.Sharp.IconButton()
        Me.griubi = New ns1.BunifuCustomDataGrid()
        Me.idUbi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.desUbi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipoUbi = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.elipupUbi = New ns1.BunifuElipse(Me.components)
        Me.btnUpUbi = New FontAwesome.Sharp.IconButton()
        Me.PictureBoxUbi = New System.Windows.Forms.PictureBox()
        Me.closep = New FontAwesome.Sharp.IconButton()
        CType(Me.grialm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.griubi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxUbi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(15, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Almacen / Ubicacion"
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(16, 33)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(216, 10)
        Me.BunifuSeparator1.TabIndex = 31
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'LabelAlm
        '
        Me.LabelAlm.AutoSize = True
        Me.LabelAlm.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAlm.ForeColor = System.Drawing.Color.DimGray
        Me.LabelAlm.Location = New System.Drawing.Point(16, 50)
        Me.LabelAlm.Name = "LabelAlm"
        Me.LabelAlm.Size = New System.Drawing.Size(70, 17)
        Me.LabelAlm.TabIndex = 40
        Me.LabelAlm.Text = "Almacenes"
        '
        'txtalm
        '
        Me.txtalm.BackColor = System.Drawing.Color.White
        Me.txtalm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtalm.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtalm.Location = New System.Drawing.Point(22, 79)
        Me.txtalm.MaxLength = 50
        Me.txtalm.Name = "txtalm"
        Me.txtalm.Size = New System.Drawing.Size(140, 18)
        Me.txtalm.TabIndex = 41
        '
        'elipaddAlm
        '
        Me.elipaddAlm.ElipseRadius = 5
        Me.elipaddAlm.TargetControl = Me.btnAddAlm
        '
        'btnAddAlm
        '
        Me.btnAddAlm.BackColor = System.Drawing.Color.SteelBlue
        Me.btnAddAlm.FlatAppearance.BorderSize = 0
        Me.btnAddAlm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAlm.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAddAlm.ForeColor = System.Drawing.Color.White
        Me.btnAddAlm.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnAddAlm.IconColor = System.Drawing.Color.White
        Me.btnAddAlm.IconSize = 17
        Me.btnAddAlm.Location = New System.Drawing.Point(180, 73)
        Me.btnAddAlm.Name = "btnAddAlm"
        Me.btnAddAlm.Rotation = 0R
        Me.btnAddAlm.Size = New System.Drawing.Size(40, 30)
        Me.btnAddAlm.TabIndex = 42
        Me.btnAddAlm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddAlm.UseVisualStyleBackColor = False
        '
        'elipdelAlm
        '
        Me.elipdelAlm.ElipseRadius = 5
        Me.elipdelAlm.TargetControl = Me.btnDelAlm
        '
        'btnDelAlm
        '
        Me.btnDelAlm.BackColor = System.Drawing.Color.Crimson
        Me.btnDelAlm.FlatAppearance.BorderSize = 0
        Me.btnDelAlm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelAlm.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDelAlm.ForeColor = System.Drawing.Color.White
        Me.btnDelAlm.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btnDelAlm.IconColor = System.Drawing.Color.White
        Me.btnDelAlm.IconSize = 17
        Me.btnDelAlm.Location = New System.Drawing.Point(224, 73)
        Me.btnDelAlm.Name = "btnDelAlm"
        Me.btnDelAlm.Rotation = 0R
        Me.btnDelAlm.Size = New System.Drawing.Size(40, 30)
        Me.btnDelAlm.TabIndex = 43
        Me.btnDelAlm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelAlm.UseVisualStyleBackColor = False
        '
        'grialm
        '
        Me.grialm.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.grialm.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grialm.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grialm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grialm.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.grialm.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grialm.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grialm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grialm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idAlm, Me.desAlm, Me.tipoAlm})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grialm.DefaultCellStyle = DataGridViewCellStyle3
        Me.grialm.DoubleBuffered = True
        Me.grialm.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grialm.EnableHeadersVisualStyles = False
        Me.grialm.GridColor = System.Drawing.Color.White
        Me.grialm.HeaderBgColor = System.Drawing.Color.Empty
        Me.grialm.HeaderForeColor = System.Drawing.Color.Black
        Me.grialm.Location = New System.Drawing.Point(16, 111)
        Me.grialm.Name = "grialm"
        Me.grialm.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.grialm.RowHeadersWidth = 20
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grialm.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grialm.RowTemplate.Height = 26
        Me.grialm.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grialm.Size = New System.Drawing.Size(260, 175)
        Me.grialm.TabIndex = 44
        '
        'idAlm
        '
        Me.idAlm.HeaderText = "Id"
        Me.idAlm.Name = "idAlm"
        Me.idAlm.ReadOnly = True
        Me.idAlm.Width = 40
        '
        'desAlm
        '
        Me.desAlm.HeaderText = "Descripcion"
        Me.desAlm.Name = "desAlm"
        Me.desAlm.Width = 160
        '
        'tipoAlm
        '
        Me.tipoAlm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipoAlm.HeaderText = "#"
        Me.tipoAlm.Name = "tipoAlm"
        Me.tipoAlm.Width = 20
        '
        'elipupAlm
        '
        Me.elipupAlm.ElipseRadius = 5
        Me.elipupAlm.TargetControl = Me.btnUpAlm
        '
        'btnUpAlm
        '
        Me.btnUpAlm.BackColor = System.Drawing.Color.SteelBlue
        Me.btnUpAlm.FlatAppearance.BorderSize = 0
        Me.btnUpAlm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpAlm.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnUpAlm.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpAlm.ForeColor = System.Drawing.Color.White
        Me.btnUpAlm.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnUpAlm.IconColor = System.Drawing.Color.White
        Me.btnUpAlm.IconSize = 17
        Me.btnUpAlm.Location = New System.Drawing.Point(22, 292)
        Me.btnUpAlm.Name = "btnUpAlm"
        Me.btnUpAlm.Rotation = 0R
        Me.btnUpAlm.Size = New System.Drawing.Size(107, 30)
        Me.btnUpAlm.TabIndex = 45
        Me.btnUpAlm.Text = "Actualizar"
        Me.btnUpAlm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpAlm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUpAlm.UseVisualStyleBackColor = False
        '
        'PictureBoxAlm
        '
        Me.PictureBoxAlm.BackColor = System.Drawing.Color.White
        Me.PictureBoxAlm.Image = My.Resources.Resources.Textb2
        Me.PictureBoxAlm.Location = New System.Drawing.Point(16, 73)
        Me.PictureBoxAlm.Name = "PictureBoxAlm"
        Me.PictureBoxAlm.Size = New System.Drawing.Size(158, 30)
        Me.PictureBoxAlm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAlm.TabIndex = 46
        Me.PictureBoxAlm.TabStop = False
        '
        'LabelUbi
        '
        Me.LabelUbi.AutoSize = True
        Me.LabelUbi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUbi.ForeColor = System.Drawing.Color.DimGray
        Me.LabelUbi.Location = New System.Drawing.Point(300, 50)
        Me.LabelUbi.Name = "LabelUbi"
        Me.LabelUbi.Size = New System.Drawing.Size(70, 17)
        Me.LabelUbi.TabIndex = 60
        Me.LabelUbi.Text = "Ubicaciones"
        '
        'txtubi
        '
        Me.txtubi.BackColor = System.Drawing.Color.White
        Me.txtubi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtubi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtubi.Location = New System.Drawing.Point(306, 79)
        Me.txtubi.MaxLength = 50
        Me.txtubi.Name = "txtubi"
        Me.txtubi.Size = New System.Drawing.Size(140, 18)
        Me.txtubi.TabIndex = 61
        '
        'elipaddUbi
        '
        Me.elipaddUbi.ElipseRadius = 5
        Me.elipaddUbi.TargetControl = Me.btnAddUbi
        '
        'btnAddUbi
        '
        Me.btnAddUbi.BackColor = System.Drawing.Color.SteelBlue
        Me.btnAddUbi.FlatAppearance.BorderSize = 0
        Me.btnAddUbi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddUbi.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAddUbi.ForeColor = System.Drawing.Color.White
        Me.btnAddUbi.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnAddUbi.IconColor = System.Drawing.Color.White
        Me.btnAddUbi.IconSize = 17
        Me.btnAddUbi.Location = New System.Drawing.Point(464, 73)
        Me.btnAddUbi.Name = "btnAddUbi"
        Me.btnAddUbi.Rotation = 0R
        Me.btnAddUbi.Size = New System.Drawing.Size(40, 30)
        Me.btnAddUbi.TabIndex = 62
        Me.btnAddUbi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddUbi.UseVisualStyleBackColor = False
        '
        'elipdelUbi
        '
        Me.elipdelUbi.ElipseRadius = 5
        Me.elipdelUbi.TargetControl = Me.btnDelUbi
        '
        'btnDelUbi
        '
        Me.btnDelUbi.BackColor = System.Drawing.Color.Crimson
        Me.btnDelUbi.FlatAppearance.BorderSize = 0
        Me.btnDelUbi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelUbi.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDelUbi.ForeColor = System.Drawing.Color.White
        Me.btnDelUbi.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btnDelUbi.IconColor = System.Drawing.Color.White
        Me.btnDelUbi.IconSize = 17
        Me.btnDelUbi.Location = New System.Drawing.Point(508, 73)
        Me.btnDelUbi.Name = "btnDelUbi"
        Me.btnDelUbi.Rotation = 0R
        Me.btnDelUbi.Size = New System.Drawing.Size(40, 30)
        Me.btnDelUbi.TabIndex = 63
        Me.btnDelUbi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelUbi.UseVisualStyleBackColor = False
        '
        'griubi
        '
        Me.griubi.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.griubi.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.griubi.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.griubi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.griubi.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.griubi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.griubi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.griubi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.griubi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idUbi, Me.desUbi, Me.tipoUbi})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.griubi.DefaultCellStyle = DataGridViewCellStyle7
        Me.griubi.DoubleBuffered = True
        Me.griubi.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.griubi.EnableHeadersVisualStyles = False
        Me.griubi.GridColor = System.Drawing.Color.White
        Me.griubi.HeaderBgColor = System.Drawing.Color.Empty
        Me.griubi.HeaderForeColor = System.Drawing.Color.Black
        Me.griubi.Location = New System.Drawing.Point(300, 111)
        Me.griubi.Name = "griubi"
        Me.griubi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.griubi.RowHeadersWidth = 20
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.griubi.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.griubi.RowTemplate.Height = 26
        Me.griubi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.griubi.Size = New System.Drawing.Size(260, 175)
        Me.griubi.TabIndex = 64
        '
        'idUbi
        '
        Me.idUbi.HeaderText = "Id"
        Me.idUbi.Name = "idUbi"
        Me.idUbi.ReadOnly = True
        Me.idUbi.Width = 40
        '
        'desUbi
        '
        Me.desUbi.HeaderText = "Descripcion"
        Me.desUbi.Name = "desUbi"
        Me.desUbi.Width = 160
        '
        'tipoUbi
        '
        Me.tipoUbi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipoUbi.HeaderText = "#"
        Me.tipoUbi.Name = "tipoUbi"
        Me.tipoUbi.Width = 20
        '
        'elipupUbi
        '
        Me.elipupUbi.ElipseRadius = 5
        Me.elipupUbi.TargetControl = Me.btnUpUbi
        '
        'btnUpUbi
        '
        Me.btnUpUbi.BackColor = System.Drawing.Color.SteelBlue
        Me.btnUpUbi.FlatAppearance.BorderSize = 0
        Me.btnUpUbi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpUbi.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnUpUbi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpUbi.ForeColor = System.Drawing.Color.White
        Me.btnUpUbi.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnUpUbi.IconColor = System.Drawing.Color.White
        Me.btnUpUbi.IconSize = 17
        Me.btnUpUbi.Location = New System.Drawing.Point(306, 292)
        Me.btnUpUbi.Name = "btnUpUbi"
        Me.btnUpUbi.Rotation = 0R
        Me.btnUpUbi.Size = New System.Drawing.Size(107, 30)
        Me.btnUpUbi.TabIndex = 65
        Me.btnUpUbi.Text = "Actualizar"
        Me.btnUpUbi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpUbi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUpUbi.UseVisualStyleBackColor = False
        '
        'PictureBoxUbi
        '
        Me.PictureBoxUbi.BackColor = System.Drawing.Color.White
        Me.PictureBoxUbi.Image = My.Resources.Resources.Textb2
        Me.PictureBoxUbi.Location = New System.Drawing.Point(300, 73)
        Me.PictureBoxUbi.Name = "PictureBoxUbi"
        Me.PictureBoxUbi.Size = New System.Drawing.Size(158, 30)
        Me.PictureBoxUbi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxUbi.TabIndex = 66
        Me.PictureBoxUbi.TabStop = False
        '
        'closep
        '
        Me.closep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closep.FlatAppearance.BorderSize = 0
        Me.closep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closep.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.closep.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.closep.IconColor = System.Drawing.Color.Gray
        Me.closep.IconSize = 32
        Me.closep.Location = New System.Drawing.Point(545, 1)
        Me.closep.Name = "closep"
        Me.closep.Rotation = 0R
        Me.closep.Size = New System.Drawing.Size(35, 25)
        Me.closep.TabIndex = 32
        Me.closep.UseVisualStyleBackColor = True
        Me.closep.Visible = False
        '
        'frmAlm_Ubi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(584, 330)
        Me.Controls.Add(Me.closep)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnUpAlm)
        Me.Controls.Add(Me.btnAddAlm)
        Me.Controls.Add(Me.btnDelAlm)
        Me.Controls.Add(Me.txtalm)
        Me.Controls.Add(Me.grialm)
        Me.Controls.Add(Me.LabelAlm)
        Me.Controls.Add(Me.PictureBoxAlm)
        Me.Controls.Add(Me.btnUpUbi)
        Me.Controls.Add(Me.btnAddUbi)
        Me.Controls.Add(Me.btnDelUbi)
        Me.Controls.Add(Me.txtubi)
        Me.Controls.Add(Me.griubi)
        Me.Controls.Add(Me.LabelUbi)
        Me.Controls.Add(Me.PictureBoxUbi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAlm_Ubi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAlm_Ubi"
        CType(Me.grialm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.griubi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxUbi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents LabelAlm As Label
    Friend WithEvents txtalm As TextBox
    Friend WithEvents elipaddAlm As ns1.BunifuElipse
    Friend WithEvents btnAddAlm As FontAwesome.Sharp.IconButton
    Friend WithEvents elipdelAlm As ns1.BunifuElipse
    Friend WithEvents btnDelAlm As FontAwesome.Sharp.IconButton
    Friend WithEvents grialm As ns1.BunifuCustomDataGrid
    Friend WithEvents idAlm As DataGridViewTextBoxColumn
    Friend WithEvents desAlm As DataGridViewTextBoxColumn
    Friend WithEvents tipoAlm As DataGridViewCheckBoxColumn
    Friend WithEvents elipupAlm As ns1.BunifuElipse
    Friend WithEvents btnUpAlm As FontAwesome.Sharp.IconButton
    Friend WithEvents PictureBoxAlm As PictureBox
    Friend WithEvents LabelUbi As Label
    Friend WithEvents txtubi As TextBox
    Friend WithEvents elipaddUbi As ns1.BunifuElipse
    Friend WithEvents btnAddUbi As FontAwesome.Sharp.IconButton
    Friend WithEvents elipdelUbi As ns1.BunifuElipse
    Friend WithEvents btnDelUbi As FontAwesome.Sharp.IconButton
    Friend WithEvents griubi As ns1.BunifuCustomDataGrid
    Friend WithEvents idUbi As DataGridViewTextBoxColumn
    Friend WithEvents desUbi As DataGridViewTextBoxColumn
    Friend WithEvents tipoUbi As DataGridViewCheckBoxColumn
    Friend WithEvents elipupUbi As ns1.BunifuElipse
    Friend WithEvents btnUpUbi As FontAwesome.Sharp.IconButton
    Friend WithEvents PictureBoxUbi As PictureBox
    Friend WithEvents closep As FontAwesome.Sharp.IconButton
End Class
