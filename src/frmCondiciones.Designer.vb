<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCondiciones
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gricondi = New ns1.BunifuCustomDataGrid()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plazo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.txtdes = New System.Windows.Forms.TextBox()
        Me.txtplazo = New System.Windows.Forms.TextBox()
        Me.elipadd = New ns1.BunifuElipse(Me.components)
        Me.btnAdd = New FontAwesome.Sharp.IconButton()
        Me.elipreg = New ns1.BunifuElipse(Me.components)
        Me.btnUP = New FontAwesome.Sharp.IconButton()
        Me.elipdel = New ns1.BunifuElipse(Me.components)
        Me.btndel = New FontAwesome.Sharp.IconButton()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.gricondi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(15, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(196, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Condiciones de Pago"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 15)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Descripcion"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(203, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Plazo (dias)"
        '
        'gricondi
        '
        Me.gricondi.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.gricondi.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gricondi.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.gricondi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gricondi.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.gricondi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gricondi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.gricondi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gricondi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column11, Me.Plazo, Me.tipo})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gricondi.DefaultCellStyle = DataGridViewCellStyle3
        Me.gricondi.DoubleBuffered = True
        Me.gricondi.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.gricondi.EnableHeadersVisualStyles = False
        Me.gricondi.GridColor = System.Drawing.Color.White
        Me.gricondi.HeaderBgColor = System.Drawing.Color.Empty
        Me.gricondi.HeaderForeColor = System.Drawing.Color.Black
        Me.gricondi.Location = New System.Drawing.Point(16, 101)
        Me.gricondi.Name = "gricondi"
        Me.gricondi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.gricondi.RowHeadersWidth = 20
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.gricondi.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.gricondi.RowTemplate.Height = 26
        Me.gricondi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gricondi.Size = New System.Drawing.Size(374, 175)
        Me.gricondi.TabIndex = 23
        '
        'Column1
        '
        Me.Column1.HeaderText = "Id"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column11
        '
        Me.Column11.HeaderText = "Descripcion"
        Me.Column11.MaxInputLength = 50
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 190
        '
        'Plazo
        '
        Me.Plazo.HeaderText = "Plazo"
        Me.Plazo.Name = "Plazo"
        Me.Plazo.Width = 60
        '
        'tipo
        '
        Me.tipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo.HeaderText = "#"
        Me.tipo.Name = "tipo"
        Me.tipo.Width = 20
        '
        'txtdes
        '
        Me.txtdes.BackColor = System.Drawing.Color.White
        Me.txtdes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdes.Location = New System.Drawing.Point(22, 69)
        Me.txtdes.MaxLength = 50
        Me.txtdes.Name = "txtdes"
        Me.txtdes.Size = New System.Drawing.Size(162, 18)
        Me.txtdes.TabIndex = 26
        '
        'txtplazo
        '
        Me.txtplazo.BackColor = System.Drawing.Color.White
        Me.txtplazo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtplazo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtplazo.Location = New System.Drawing.Point(209, 69)
        Me.txtplazo.MaxLength = 4
        Me.txtplazo.Name = "txtplazo"
        Me.txtplazo.Size = New System.Drawing.Size(40, 18)
        Me.txtplazo.TabIndex = 27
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
        Me.btnAdd.Location = New System.Drawing.Point(266, 63)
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
        Me.btnUP.Location = New System.Drawing.Point(22, 282)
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
        Me.btndel.Location = New System.Drawing.Point(329, 63)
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
        Me.PictureBox1.Location = New System.Drawing.Point(16, 63)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(181, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb2
        Me.PictureBox2.Location = New System.Drawing.Point(203, 63)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(57, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'frmCondiciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(416, 320)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.btnUP)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.txtdes)
        Me.Controls.Add(Me.txtplazo)
        Me.Controls.Add(Me.gricondi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCondiciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCondiciones"
        CType(Me.gricondi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents gricondi As ns1.BunifuCustomDataGrid
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Plazo As DataGridViewTextBoxColumn
    Friend WithEvents tipo As DataGridViewCheckBoxColumn
    Friend WithEvents txtdes As TextBox
    Friend WithEvents txtplazo As TextBox
    Friend WithEvents elipadd As ns1.BunifuElipse
    Friend WithEvents btnAdd As FontAwesome.Sharp.IconButton
    Friend WithEvents elipreg As ns1.BunifuElipse
    Friend WithEvents btnUP As FontAwesome.Sharp.IconButton
    Friend WithEvents elipdel As ns1.BunifuElipse
    Friend WithEvents btndel As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
