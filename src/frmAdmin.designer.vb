<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin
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
        Dim Animation1 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlP = New System.Windows.Forms.Panel()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnladm = New ns1.BunifuGradientPanel()
        Me.btnMI = New System.Windows.Forms.Button()
        Me.btnDI = New System.Windows.Forms.Button()
        Me.btnUser = New System.Windows.Forms.Button()
        Me.btntimp = New System.Windows.Forms.Button()
        Me.btncond = New System.Windows.Forms.Button()
        Me.btnvend = New System.Windows.Forms.Button()
        Me.btnalm = New System.Windows.Forms.Button()
        Me.btncat = New System.Windows.Forms.Button()
        Me.btnTimE = New System.Windows.Forms.Button()
        Me.muestrapnl = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnGCB = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnladm.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.muestrapnl.SetDecoration(Me.BunifuSeparator1, BunifuAnimatorNS.DecorationType.None)
        Me.BunifuSeparator1.ForeColor = System.Drawing.Color.Gray
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(15, 39)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 21
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.muestrapnl.SetDecoration(Me.Label1, BunifuAnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 25)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Herramienta Administrativa"
        '
        'pnlP
        '
        Me.pnlP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlP.BackColor = System.Drawing.Color.Gainsboro
        Me.muestrapnl.SetDecoration(Me.pnlP, BunifuAnimatorNS.DecorationType.None)
        Me.pnlP.Location = New System.Drawing.Point(243, 53)
        Me.pnlP.Name = "pnlP"
        Me.pnlP.Size = New System.Drawing.Size(584, 465)
        Me.pnlP.TabIndex = 22
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 7
        Me.BunifuElipse1.TargetControl = Me.Panel1
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.pnladm)
        Me.muestrapnl.SetDecoration(Me.Panel1, BunifuAnimatorNS.DecorationType.None)
        Me.Panel1.Location = New System.Drawing.Point(12, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(225, 465)
        Me.Panel1.TabIndex = 23
        '
        'pnladm
        '
        Me.pnladm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnladm.BackColor = System.Drawing.Color.SteelBlue
        Me.pnladm.BackgroundImage = CType(resources.GetObject("pnladm.BackgroundImage"), System.Drawing.Image)
        Me.pnladm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnladm.Controls.Add(Me.btnGCB)
        Me.pnladm.Controls.Add(Me.btnMI)
        Me.pnladm.Controls.Add(Me.btnDI)
        Me.pnladm.Controls.Add(Me.btnUser)
        Me.pnladm.Controls.Add(Me.btntimp)
        Me.pnladm.Controls.Add(Me.btncond)
        Me.pnladm.Controls.Add(Me.btnvend)
        Me.pnladm.Controls.Add(Me.btnalm)
        Me.pnladm.Controls.Add(Me.btncat)
        Me.pnladm.Controls.Add(Me.btnTimE)
        Me.muestrapnl.SetDecoration(Me.pnladm, BunifuAnimatorNS.DecorationType.None)
        Me.pnladm.GradientBottomLeft = System.Drawing.Color.SteelBlue
        Me.pnladm.GradientBottomRight = System.Drawing.Color.SteelBlue
        Me.pnladm.GradientTopLeft = System.Drawing.Color.SteelBlue
        Me.pnladm.GradientTopRight = System.Drawing.Color.SteelBlue
        Me.pnladm.Location = New System.Drawing.Point(2, 2)
        Me.pnladm.Name = "pnladm"
        Me.pnladm.Quality = 10
        Me.pnladm.Size = New System.Drawing.Size(220, 461)
        Me.pnladm.TabIndex = 1
        Me.pnladm.Visible = False
        '
        'btnMI
        '
        Me.btnMI.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnMI, BunifuAnimatorNS.DecorationType.None)
        Me.btnMI.FlatAppearance.BorderSize = 0
        Me.btnMI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMI.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMI.ForeColor = System.Drawing.Color.White
        Me.btnMI.Image = CType(resources.GetObject("btnMI.Image"), System.Drawing.Image)
        Me.btnMI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMI.Location = New System.Drawing.Point(-1, 319)
        Me.btnMI.Name = "btnMI"
        Me.btnMI.Size = New System.Drawing.Size(220, 38)
        Me.btnMI.TabIndex = 11
        Me.btnMI.Text = " Migración de Datos"
        Me.btnMI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMI.UseVisualStyleBackColor = False
        '
        'btnDI
        '
        Me.btnDI.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnDI, BunifuAnimatorNS.DecorationType.None)
        Me.btnDI.FlatAppearance.BorderSize = 0
        Me.btnDI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDI.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDI.ForeColor = System.Drawing.Color.White
        Me.btnDI.Image = CType(resources.GetObject("btnDI.Image"), System.Drawing.Image)
        Me.btnDI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDI.Location = New System.Drawing.Point(-1, 277)
        Me.btnDI.Name = "btnDI"
        Me.btnDI.Size = New System.Drawing.Size(220, 38)
        Me.btnDI.TabIndex = 10
        Me.btnDI.Text = "  Datos de Impresión"
        Me.btnDI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDI.UseVisualStyleBackColor = False
        '
        'btnUser
        '
        Me.btnUser.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnUser, BunifuAnimatorNS.DecorationType.None)
        Me.btnUser.FlatAppearance.BorderSize = 0
        Me.btnUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUser.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUser.ForeColor = System.Drawing.Color.White
        Me.btnUser.Image = CType(resources.GetObject("btnUser.Image"), System.Drawing.Image)
        Me.btnUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUser.Location = New System.Drawing.Point(-3, 237)
        Me.btnUser.Name = "btnUser"
        Me.btnUser.Size = New System.Drawing.Size(220, 38)
        Me.btnUser.TabIndex = 9
        Me.btnUser.Text = "  Gestión de Usuarios"
        Me.btnUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUser.UseVisualStyleBackColor = False
        '
        'btntimp
        '
        Me.btntimp.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btntimp, BunifuAnimatorNS.DecorationType.None)
        Me.btntimp.FlatAppearance.BorderSize = 0
        Me.btntimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntimp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntimp.ForeColor = System.Drawing.Color.White
        Me.btntimp.Image = CType(resources.GetObject("btntimp.Image"), System.Drawing.Image)
        Me.btntimp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btntimp.Location = New System.Drawing.Point(-3, 197)
        Me.btntimp.Name = "btntimp"
        Me.btntimp.Size = New System.Drawing.Size(220, 38)
        Me.btntimp.TabIndex = 8
        Me.btntimp.Text = "  Control Timbrado Proveedor"
        Me.btntimp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btntimp.UseVisualStyleBackColor = False
        '
        'btncond
        '
        Me.btncond.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btncond, BunifuAnimatorNS.DecorationType.None)
        Me.btncond.FlatAppearance.BorderSize = 0
        Me.btncond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncond.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncond.ForeColor = System.Drawing.Color.White
        Me.btncond.Image = CType(resources.GetObject("btncond.Image"), System.Drawing.Image)
        Me.btncond.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncond.Location = New System.Drawing.Point(0, 40)
        Me.btncond.Name = "btncond"
        Me.btncond.Size = New System.Drawing.Size(220, 38)
        Me.btncond.TabIndex = 7
        Me.btncond.Text = "  Condiciónes-Pagos"
        Me.btncond.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btncond.UseVisualStyleBackColor = False
        '
        'btnvend
        '
        Me.btnvend.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnvend, BunifuAnimatorNS.DecorationType.None)
        Me.btnvend.FlatAppearance.BorderSize = 0
        Me.btnvend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnvend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnvend.ForeColor = System.Drawing.Color.White
        Me.btnvend.Image = CType(resources.GetObject("btnvend.Image"), System.Drawing.Image)
        Me.btnvend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnvend.Location = New System.Drawing.Point(0, 80)
        Me.btnvend.Name = "btnvend"
        Me.btnvend.Size = New System.Drawing.Size(220, 38)
        Me.btnvend.TabIndex = 4
        Me.btnvend.Text = "  Lista de Vendedores"
        Me.btnvend.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnvend.UseVisualStyleBackColor = False
        '
        'btnalm
        '
        Me.btnalm.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnalm, BunifuAnimatorNS.DecorationType.None)
        Me.btnalm.FlatAppearance.BorderSize = 0
        Me.btnalm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnalm.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnalm.ForeColor = System.Drawing.Color.White
        Me.btnalm.Image = CType(resources.GetObject("btnalm.Image"), System.Drawing.Image)
        Me.btnalm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnalm.Location = New System.Drawing.Point(0, 158)
        Me.btnalm.Name = "btnalm"
        Me.btnalm.Size = New System.Drawing.Size(220, 38)
        Me.btnalm.TabIndex = 2
        Me.btnalm.Text = "  Almacen / Ubicacion "
        Me.btnalm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnalm.UseVisualStyleBackColor = False
        '
        'btncat
        '
        Me.btncat.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btncat, BunifuAnimatorNS.DecorationType.None)
        Me.btncat.FlatAppearance.BorderSize = 0
        Me.btncat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncat.ForeColor = System.Drawing.Color.White
        Me.btncat.Image = CType(resources.GetObject("btncat.Image"), System.Drawing.Image)
        Me.btncat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncat.Location = New System.Drawing.Point(0, 119)
        Me.btncat.Name = "btncat"
        Me.btncat.Size = New System.Drawing.Size(220, 38)
        Me.btncat.TabIndex = 1
        Me.btncat.Text = "  Categorias"
        Me.btncat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btncat.UseVisualStyleBackColor = False
        '
        'btnTimE
        '
        Me.btnTimE.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnTimE, BunifuAnimatorNS.DecorationType.None)
        Me.btnTimE.FlatAppearance.BorderSize = 0
        Me.btnTimE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTimE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimE.ForeColor = System.Drawing.Color.White
        Me.btnTimE.Image = My.Resources.Resources.smicon1
        Me.btnTimE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTimE.Location = New System.Drawing.Point(0, 1)
        Me.btnTimE.Name = "btnTimE"
        Me.btnTimE.Size = New System.Drawing.Size(220, 38)
        Me.btnTimE.TabIndex = 0
        Me.btnTimE.Text = "  Timbrado de la empresa"
        Me.btnTimE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTimE.UseVisualStyleBackColor = False
        '
        'muestrapnl
        '
        Me.muestrapnl.AnimationType = BunifuAnimatorNS.AnimationType.Scale
        Me.muestrapnl.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        Me.muestrapnl.DefaultAnimation = Animation1
        Me.muestrapnl.Interval = 15
        '
        'Timer1
        '
        '
        'btnGCB
        '
        Me.btnGCB.BackColor = System.Drawing.Color.SteelBlue
        Me.muestrapnl.SetDecoration(Me.btnGCB, BunifuAnimatorNS.DecorationType.None)
        Me.btnGCB.FlatAppearance.BorderSize = 0
        Me.btnGCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGCB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGCB.ForeColor = System.Drawing.Color.White
        Me.btnGCB.Image = CType(resources.GetObject("btnGCB.Image"), System.Drawing.Image)
        Me.btnGCB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGCB.Location = New System.Drawing.Point(-1, 359)
        Me.btnGCB.Name = "btnGCB"
        Me.btnGCB.Size = New System.Drawing.Size(220, 38)
        Me.btnGCB.TabIndex = 12
        Me.btnGCB.Text = " Generar Codigo de Barras"
        Me.btnGCB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGCB.UseVisualStyleBackColor = False
        '
        'frmAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(844, 519)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlP)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label1)
        Me.muestrapnl.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAdmin"
        Me.Text = "frmAdmin"
        Me.Panel1.ResumeLayout(False)
        Me.pnladm.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlP As System.Windows.Forms.Panel
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents muestrapnl As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnladm As ns1.BunifuGradientPanel
    Friend WithEvents btntimp As System.Windows.Forms.Button
    Friend WithEvents btncond As System.Windows.Forms.Button
    Friend WithEvents btnvend As System.Windows.Forms.Button
    Friend WithEvents btnalm As System.Windows.Forms.Button
    Friend WithEvents btncat As System.Windows.Forms.Button
    Friend WithEvents btnTimE As System.Windows.Forms.Button
    Friend WithEvents btnUser As System.Windows.Forms.Button
    Friend WithEvents btnDI As System.Windows.Forms.Button
    Friend WithEvents btnMI As System.Windows.Forms.Button
    Friend WithEvents btnGCB As System.Windows.Forms.Button
End Class
