<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMigracion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.progressbar = New ns1.BunifuProgressBar()
        Me.btnRe = New FontAwesome.Sharp.IconButton()
        Me.grillaData = New ns1.BunifuCustomDataGrid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnImp = New FontAwesome.Sharp.IconButton()
        Me.rdCli = New System.Windows.Forms.RadioButton()
        Me.rdAr = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnGe = New FontAwesome.Sharp.IconButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkC = New ns1.BunifuCheckbox()
        Me.ChkA = New ns1.BunifuCheckbox()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse3 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse4 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse5 = New ns1.BunifuElipse(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1.SuspendLayout()
        CType(Me.grillaData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(18, 46)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(113, 10)
        Me.BunifuSeparator1.TabIndex = 25
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 25)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Migración"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.progressbar)
        Me.Panel1.Controls.Add(Me.btnRe)
        Me.Panel1.Controls.Add(Me.grillaData)
        Me.Panel1.Location = New System.Drawing.Point(17, 182)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(720, 381)
        Me.Panel1.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(327, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Migrando..."
        Me.Label4.Visible = False
        '
        'progressbar
        '
        Me.progressbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.progressbar.BackColor = System.Drawing.Color.Silver
        Me.progressbar.BorderRadius = 5
        Me.progressbar.Location = New System.Drawing.Point(210, 347)
        Me.progressbar.MaximumValue = 100
        Me.progressbar.Name = "progressbar"
        Me.progressbar.ProgressColor = System.Drawing.Color.LimeGreen
        Me.progressbar.Size = New System.Drawing.Size(318, 10)
        Me.progressbar.TabIndex = 20
        Me.progressbar.Value = 0
        Me.progressbar.Visible = False
        '
        'btnRe
        '
        Me.btnRe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRe.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnRe.Enabled = False
        Me.btnRe.FlatAppearance.BorderSize = 0
        Me.btnRe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRe.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRe.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRe.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnRe.IconChar = CType(62831, FontAwesome.Sharp.IconChar)
        Me.btnRe.IconColor = System.Drawing.Color.Gainsboro
        Me.btnRe.IconSize = 22
        Me.btnRe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRe.Location = New System.Drawing.Point(16, 339)
        Me.btnRe.Name = "btnRe"
        Me.btnRe.Rotation = 0R
        Me.btnRe.Size = New System.Drawing.Size(106, 30)
        Me.btnRe.TabIndex = 19
        Me.btnRe.Text = " Registrar"
        Me.btnRe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRe.UseVisualStyleBackColor = False
        '
        'grillaData
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grillaData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grillaData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grillaData.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grillaData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grillaData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenVertical
        Me.grillaData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grillaData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grillaData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grillaData.DefaultCellStyle = DataGridViewCellStyle3
        Me.grillaData.DoubleBuffered = True
        Me.grillaData.EnableHeadersVisualStyles = False
        Me.grillaData.GridColor = System.Drawing.Color.Gainsboro
        Me.grillaData.HeaderBgColor = System.Drawing.Color.Gainsboro
        Me.grillaData.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grillaData.Location = New System.Drawing.Point(16, 13)
        Me.grillaData.Name = "grillaData"
        Me.grillaData.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grillaData.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grillaData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grillaData.RowTemplate.Height = 20
        Me.grillaData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grillaData.Size = New System.Drawing.Size(689, 320)
        Me.grillaData.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(18, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(719, 112)
        Me.Panel2.TabIndex = 27
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnImp)
        Me.GroupBox2.Controls.Add(Me.rdCli)
        Me.GroupBox2.Controls.Add(Me.rdAr)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(245, 102)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Importar Datos"
        '
        'btnImp
        '
        Me.btnImp.BackColor = System.Drawing.Color.SeaGreen
        Me.btnImp.FlatAppearance.BorderSize = 0
        Me.btnImp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImp.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImp.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnImp.IconChar = CType(61587, FontAwesome.Sharp.IconChar)
        Me.btnImp.IconColor = System.Drawing.Color.Gainsboro
        Me.btnImp.IconSize = 22
        Me.btnImp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImp.Location = New System.Drawing.Point(7, 67)
        Me.btnImp.Name = "btnImp"
        Me.btnImp.Rotation = 0R
        Me.btnImp.Size = New System.Drawing.Size(106, 30)
        Me.btnImp.TabIndex = 16
        Me.btnImp.Text = " Importar"
        Me.btnImp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImp.UseVisualStyleBackColor = False
        '
        'rdCli
        '
        Me.rdCli.AutoSize = True
        Me.rdCli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdCli.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdCli.Location = New System.Drawing.Point(7, 42)
        Me.rdCli.Name = "rdCli"
        Me.rdCli.Size = New System.Drawing.Size(144, 21)
        Me.rdCli.TabIndex = 1
        Me.rdCli.TabStop = True
        Me.rdCli.Text = "Clientes / Proveedor"
        Me.rdCli.UseVisualStyleBackColor = True
        '
        'rdAr
        '
        Me.rdAr.AutoSize = True
        Me.rdAr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdAr.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdAr.Location = New System.Drawing.Point(7, 19)
        Me.rdAr.Name = "rdAr"
        Me.rdAr.Size = New System.Drawing.Size(75, 21)
        Me.rdAr.TabIndex = 0
        Me.rdAr.TabStop = True
        Me.rdAr.Text = "Articulos"
        Me.rdAr.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnGe)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.chkC)
        Me.GroupBox1.Controls.Add(Me.ChkA)
        Me.GroupBox1.Location = New System.Drawing.Point(458, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(245, 102)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Generar Template"
        '
        'btnGe
        '
        Me.btnGe.BackColor = System.Drawing.Color.IndianRed
        Me.btnGe.FlatAppearance.BorderSize = 0
        Me.btnGe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGe.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGe.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGe.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnGe.IconChar = CType(61891, FontAwesome.Sharp.IconChar)
        Me.btnGe.IconColor = System.Drawing.Color.Gainsboro
        Me.btnGe.IconSize = 22
        Me.btnGe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGe.Location = New System.Drawing.Point(6, 66)
        Me.btnGe.Name = "btnGe"
        Me.btnGe.Rotation = 0R
        Me.btnGe.Size = New System.Drawing.Size(106, 30)
        Me.btnGe.TabIndex = 17
        Me.btnGe.Text = " Generar"
        Me.btnGe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGe.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(34, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Clientes / Proveedor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(33, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Articulos"
        '
        'chkC
        '
        Me.chkC.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.chkC.ChechedOffColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.chkC.Checked = True
        Me.chkC.CheckedOnColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.chkC.ForeColor = System.Drawing.Color.White
        Me.chkC.Location = New System.Drawing.Point(6, 40)
        Me.chkC.Name = "chkC"
        Me.chkC.Size = New System.Drawing.Size(20, 20)
        Me.chkC.TabIndex = 4
        '
        'ChkA
        '
        Me.ChkA.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.ChkA.ChechedOffColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ChkA.Checked = True
        Me.ChkA.CheckedOnColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.ChkA.ForeColor = System.Drawing.Color.White
        Me.ChkA.Location = New System.Drawing.Point(6, 17)
        Me.ChkA.Name = "ChkA"
        Me.ChkA.Size = New System.Drawing.Size(20, 20)
        Me.ChkA.TabIndex = 3
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 7
        Me.BunifuElipse1.TargetControl = Me.Panel2
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 7
        Me.BunifuElipse2.TargetControl = Me.Panel1
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 5
        Me.BunifuElipse3.TargetControl = Me.btnRe
        '
        'BunifuElipse4
        '
        Me.BunifuElipse4.ElipseRadius = 5
        Me.BunifuElipse4.TargetControl = Me.btnImp
        '
        'BunifuElipse5
        '
        Me.BunifuElipse5.ElipseRadius = 5
        Me.BunifuElipse5.TargetControl = Me.btnGe
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "|*.xls;*.xlsx"
        '
        'frmMigracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(750, 575)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMigracion"
        Me.Text = "frmMigracion"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grillaData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents rdCli As RadioButton
    Friend WithEvents rdAr As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents chkC As ns1.BunifuCheckbox
    Friend WithEvents ChkA As ns1.BunifuCheckbox
    Friend WithEvents grillaData As ns1.BunifuCustomDataGrid
    Friend WithEvents btnImp As FontAwesome.Sharp.IconButton
    Friend WithEvents btnGe As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse3 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse4 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse5 As ns1.BunifuElipse
    Friend WithEvents btnRe As FontAwesome.Sharp.IconButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents progressbar As ns1.BunifuProgressBar
    Friend WithEvents Label4 As Label
End Class
