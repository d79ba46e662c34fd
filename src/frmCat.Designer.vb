<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCat))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gricat = New ns1.BunifuCustomDataGrid()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.txtCat = New System.Windows.Forms.TextBox()
        Me.elipadd = New ns1.BunifuElipse(Me.components)
        Me.btnAdd = New FontAwesome.Sharp.IconButton()
        Me.elipreg = New ns1.BunifuElipse(Me.components)
        Me.btnUP = New FontAwesome.Sharp.IconButton()
        Me.elipdel = New ns1.BunifuElipse(Me.components)
        Me.btndel = New FontAwesome.Sharp.IconButton()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.closep = New FontAwesome.Sharp.IconButton()
        CType(Me.gricat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(15, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Categorias"
        '
        'gricat
        '
        Me.gricat.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.gricat.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.gricat.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.gricat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gricat.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.gricat.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gricat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.gricat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gricat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column11, Me.tipo})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gricat.DefaultCellStyle = DataGridViewCellStyle6
        Me.gricat.DoubleBuffered = True
        Me.gricat.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.gricat.EnableHeadersVisualStyles = False
        Me.gricat.GridColor = System.Drawing.Color.White
        Me.gricat.HeaderBgColor = System.Drawing.Color.Empty
        Me.gricat.HeaderForeColor = System.Drawing.Color.Black
        Me.gricat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.gricat.Location = New System.Drawing.Point(16, 91)
        Me.gricat.Name = "gricat"
        Me.gricat.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gricat.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.gricat.RowHeadersWidth = 20
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.gricat.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.gricat.RowTemplate.Height = 26
        Me.gricat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gricat.Size = New System.Drawing.Size(374, 175)
        Me.gricat.TabIndex = 23
        '
        'Column1
        '
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Id"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column11
        '
        Me.Column11.Frozen = True
        Me.Column11.HeaderText = "Descripcion"
        Me.Column11.MaxInputLength = 20
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 180
        '
        'tipo
        '
        Me.tipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo.HeaderText = "#"
        Me.tipo.Name = "tipo"
        Me.tipo.Width = 20
        '
        'txtCat
        '
        Me.txtCat.BackColor = System.Drawing.Color.White
        Me.txtCat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat.Location = New System.Drawing.Point(22, 59)
        Me.txtCat.MaxLength = 20
        Me.txtCat.Name = "txtCat"
        Me.txtCat.Size = New System.Drawing.Size(162, 18)
        Me.txtCat.TabIndex = 26
        '
        'elipadd
        '
        Me.elipadd.ElipseRadius = 5
        Me.elipadd.TargetControl = Me.btnAdd
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.SteelBlue
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnAdd.IconColor = System.Drawing.Color.White
        Me.btnAdd.IconSize = 17
        Me.btnAdd.Location = New System.Drawing.Point(203, 53)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Rotation = 0R
        Me.btnAdd.Size = New System.Drawing.Size(59, 30)
        Me.btnAdd.TabIndex = 28
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'elipreg
        '
        Me.elipreg.ElipseRadius = 5
        Me.elipreg.TargetControl = Me.btnUP
        '
        'btnUP
        '
        Me.btnUP.BackColor = System.Drawing.Color.SteelBlue
        Me.btnUP.FlatAppearance.BorderSize = 0
        Me.btnUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUP.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnUP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUP.ForeColor = System.Drawing.Color.White
        Me.btnUP.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnUP.IconColor = System.Drawing.Color.White
        Me.btnUP.IconSize = 17
        Me.btnUP.Location = New System.Drawing.Point(22, 272)
        Me.btnUP.Name = "btnUP"
        Me.btnUP.Rotation = 0R
        Me.btnUP.Size = New System.Drawing.Size(107, 30)
        Me.btnUP.TabIndex = 29
        Me.btnUP.Text = "Actualizar"
        Me.btnUP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUP.UseVisualStyleBackColor = False
        '
        'elipdel
        '
        Me.elipdel.ElipseRadius = 5
        Me.elipdel.TargetControl = Me.btndel
        '
        'btndel
        '
        Me.btndel.BackColor = System.Drawing.Color.Crimson
        Me.btndel.FlatAppearance.BorderSize = 0
        Me.btndel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndel.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btndel.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btndel.IconColor = System.Drawing.Color.White
        Me.btndel.IconSize = 17
        Me.btndel.Location = New System.Drawing.Point(266, 53)
        Me.btndel.Name = "btndel"
        Me.btndel.Rotation = 0R
        Me.btndel.Size = New System.Drawing.Size(40, 30)
        Me.btndel.TabIndex = 25
        Me.btndel.UseVisualStyleBackColor = False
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
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(16, 53)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(181, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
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
        Me.closep.Location = New System.Drawing.Point(380, 1)
        Me.closep.Name = "closep"
        Me.closep.Rotation = 0R
        Me.closep.Size = New System.Drawing.Size(35, 25)
        Me.closep.TabIndex = 32
        Me.closep.UseVisualStyleBackColor = True
        Me.closep.Visible = False
        '
        'frmCat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(416, 307)
        Me.Controls.Add(Me.closep)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.btnUP)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.txtCat)
        Me.Controls.Add(Me.gricat)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCat"
        CType(Me.gricat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents gricat As ns1.BunifuCustomDataGrid
    Friend WithEvents txtCat As TextBox
    Friend WithEvents btndel As FontAwesome.Sharp.IconButton
    Friend WithEvents elipadd As ns1.BunifuElipse
    Friend WithEvents elipreg As ns1.BunifuElipse
    Friend WithEvents elipdel As ns1.BunifuElipse
    Friend WithEvents btnAdd As FontAwesome.Sharp.IconButton
    Friend WithEvents btnUP As FontAwesome.Sharp.IconButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents tipo As DataGridViewCheckBoxColumn
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents closep As FontAwesome.Sharp.IconButton
End Class
