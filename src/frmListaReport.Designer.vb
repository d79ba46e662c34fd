<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaReport))
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.panelI = New ns1.BunifuGradientPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.panelV = New ns1.BunifuGradientPanel()
        Me.btnVP = New System.Windows.Forms.Button()
        Me.btnCP = New System.Windows.Forms.Button()
        Me.btnResum = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnTimE = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnAV = New System.Windows.Forms.Button()
        Me.panelI.SuspendLayout()
        Me.panelV.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuSeparator2
        '
        Me.BunifuSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator2.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator2.LineThickness = 2
        Me.BunifuSeparator2.Location = New System.Drawing.Point(14, 33)
        Me.BunifuSeparator2.Name = "BunifuSeparator2"
        Me.BunifuSeparator2.Size = New System.Drawing.Size(184, 10)
        Me.BunifuSeparator2.TabIndex = 85
        Me.BunifuSeparator2.Transparency = 255
        Me.BunifuSeparator2.Vertical = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(10, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 25)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Reportes"
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 10
        Me.BunifuElipse1.TargetControl = Me.panelI
        '
        'panelI
        '
        Me.panelI.BackColor = System.Drawing.SystemColors.Control
        Me.panelI.BackgroundImage = CType(resources.GetObject("panelI.BackgroundImage"), System.Drawing.Image)
        Me.panelI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelI.Controls.Add(Me.btnAV)
        Me.panelI.Controls.Add(Me.Button4)
        Me.panelI.Controls.Add(Me.Label3)
        Me.panelI.GradientBottomLeft = System.Drawing.Color.DodgerBlue
        Me.panelI.GradientBottomRight = System.Drawing.Color.SteelBlue
        Me.panelI.GradientTopLeft = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.panelI.GradientTopRight = System.Drawing.Color.DarkGray
        Me.panelI.Location = New System.Drawing.Point(259, 15)
        Me.panelI.Name = "panelI"
        Me.panelI.Quality = 10
        Me.panelI.Size = New System.Drawing.Size(230, 360)
        Me.panelI.TabIndex = 89
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Transparent
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(0, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(227, 38)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "  Listado de Articulo"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(62, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Inventario"
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 10
        Me.BunifuElipse2.TargetControl = Me.panelV
        '
        'panelV
        '
        Me.panelV.BackColor = System.Drawing.SystemColors.Control
        Me.panelV.BackgroundImage = CType(resources.GetObject("panelV.BackgroundImage"), System.Drawing.Image)
        Me.panelV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelV.Controls.Add(Me.btnVP)
        Me.panelV.Controls.Add(Me.btnCP)
        Me.panelV.Controls.Add(Me.btnResum)
        Me.panelV.Controls.Add(Me.Button3)
        Me.panelV.Controls.Add(Me.Button2)
        Me.panelV.Controls.Add(Me.Button1)
        Me.panelV.Controls.Add(Me.btnTimE)
        Me.panelV.Controls.Add(Me.Label1)
        Me.panelV.GradientBottomLeft = System.Drawing.Color.DodgerBlue
        Me.panelV.GradientBottomRight = System.Drawing.Color.SteelBlue
        Me.panelV.GradientTopLeft = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.panelV.GradientTopRight = System.Drawing.Color.DarkGray
        Me.panelV.Location = New System.Drawing.Point(19, 15)
        Me.panelV.Name = "panelV"
        Me.panelV.Quality = 10
        Me.panelV.Size = New System.Drawing.Size(230, 360)
        Me.panelV.TabIndex = 88
        '
        'btnVP
        '
        Me.btnVP.BackColor = System.Drawing.Color.Transparent
        Me.btnVP.FlatAppearance.BorderSize = 0
        Me.btnVP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.btnVP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnVP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVP.ForeColor = System.Drawing.Color.White
        Me.btnVP.Image = My.Resources.Resources.smicon
        Me.btnVP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVP.Location = New System.Drawing.Point(3, 269)
        Me.btnVP.Name = "btnVP"
        Me.btnVP.Size = New System.Drawing.Size(227, 38)
        Me.btnVP.TabIndex = 7
        Me.btnVP.Text = "  Resumen Venta por periodo"
        Me.btnVP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVP.UseVisualStyleBackColor = False
        '
        'btnCP
        '
        Me.btnCP.BackColor = System.Drawing.Color.Transparent
        Me.btnCP.FlatAppearance.BorderSize = 0
        Me.btnCP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.btnCP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnCP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCP.ForeColor = System.Drawing.Color.White
        Me.btnCP.Image = CType(resources.GetObject("btnCP.Image"), System.Drawing.Image)
        Me.btnCP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCP.Location = New System.Drawing.Point(3, 313)
        Me.btnCP.Name = "btnCP"
        Me.btnCP.Size = New System.Drawing.Size(227, 38)
        Me.btnCP.TabIndex = 6
        Me.btnCP.Text = "  Resumen Gasto por periodo"
        Me.btnCP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCP.UseVisualStyleBackColor = False
        '
        'btnResum
        '
        Me.btnResum.BackColor = System.Drawing.Color.Transparent
        Me.btnResum.FlatAppearance.BorderSize = 0
        Me.btnResum.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.btnResum.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnResum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResum.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResum.ForeColor = System.Drawing.Color.White
        Me.btnResum.Image = CType(resources.GetObject("btnResum.Image"), System.Drawing.Image)
        Me.btnResum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResum.Location = New System.Drawing.Point(1, 137)
        Me.btnResum.Name = "btnResum"
        Me.btnResum.Size = New System.Drawing.Size(227, 38)
        Me.btnResum.TabIndex = 5
        Me.btnResum.Text = "  Resumen de Movimiento"
        Me.btnResum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnResum.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(3, 181)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(227, 38)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "  Saldos de Cliente"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(3, 225)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(227, 38)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "  Saldo de Proveedor"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(3, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(227, 38)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "  Control Ingreso Dia"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnTimE
        '
        Me.btnTimE.BackColor = System.Drawing.Color.Transparent
        Me.btnTimE.FlatAppearance.BorderSize = 0
        Me.btnTimE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.btnTimE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnTimE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTimE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimE.ForeColor = System.Drawing.Color.White
        Me.btnTimE.Image = CType(resources.GetObject("btnTimE.Image"), System.Drawing.Image)
        Me.btnTimE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTimE.Location = New System.Drawing.Point(3, 49)
        Me.btnTimE.Name = "btnTimE"
        Me.btnTimE.Size = New System.Drawing.Size(227, 38)
        Me.btnTimE.TabIndex = 1
        Me.btnTimE.Text = "  Impresión de Ticket"
        Me.btnTimE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTimE.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(34, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Compras - Ventas"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.panelI)
        Me.Panel1.Controls.Add(Me.panelV)
        Me.Panel1.Location = New System.Drawing.Point(-40, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 392)
        Me.Panel1.TabIndex = 86
        '
        'btnAV
        '
        Me.btnAV.BackColor = System.Drawing.Color.Transparent
        Me.btnAV.FlatAppearance.BorderSize = 0
        Me.btnAV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.btnAV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnAV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAV.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAV.ForeColor = System.Drawing.Color.Transparent
        Me.btnAV.Image = CType(resources.GetObject("btnAV.Image"), System.Drawing.Image)
        Me.btnAV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAV.Location = New System.Drawing.Point(0, 89)
        Me.btnAV.Name = "btnAV"
        Me.btnAV.Size = New System.Drawing.Size(227, 38)
        Me.btnAV.TabIndex = 6
        Me.btnAV.Text = "  Articulos Vendidos por periodo"
        Me.btnAV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAV.UseVisualStyleBackColor = False
        '
        'frmListaReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(592, 471)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BunifuSeparator2)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmListaReport"
        Me.Text = "frmListaReport"
        Me.panelI.ResumeLayout(False)
        Me.panelI.PerformLayout()
        Me.panelV.ResumeLayout(False)
        Me.panelV.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents Label2 As Label
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents Panel1 As Panel
    Friend WithEvents panelI As ns1.BunifuGradientPanel
    Friend WithEvents Button4 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents panelV As ns1.BunifuGradientPanel
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents btnTimE As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents btnResum As Button
    Friend WithEvents btnVP As Button
    Friend WithEvents btnCP As Button
    Friend WithEvents btnAV As Button
End Class
