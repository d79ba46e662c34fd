<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVentasC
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Animation1 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVentasC))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.txtPed = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtcod = New System.Windows.Forms.TextBox()
        Me.elipsBtn = New ns1.BunifuElipse(Me.components)
        Me.elipsPan = New ns1.BunifuElipse(Me.components)
        Me.elipsGri = New ns1.BunifuElipse(Me.components)
        Me.elipsTop = New ns1.BunifuElipse(Me.components)
        Me.elipsDown = New ns1.BunifuElipse(Me.components)
        Me.elipderecha = New ns1.BunifuElipse(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gridDet = New ns1.BunifuCustomDataGrid()
        Me.panelDown = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtcaj = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.txtcli = New System.Windows.Forms.TextBox()
        Me.txtfv = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnfac = New System.Windows.Forms.Button()
        Me.btntick = New System.Windows.Forms.Button()
        Me.txtvenc = New System.Windows.Forms.TextBox()
        Me.txtfc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbcond = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.cmbS = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtfi = New System.Windows.Forms.TextBox()
        Me.txttim = New System.Windows.Forms.TextBox()
        Me.txtpem = New System.Windows.Forms.TextBox()
        Me.txtest = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.eliptick = New ns1.BunifuElipse(Me.components)
        Me.elipfac = New ns1.BunifuElipse(Me.components)
        Me.MuestraForm = New BunifuAnimatorNS.BunifuTransition(Me.components)
        Me.elipcaj = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.btnC = New FontAwesome.Sharp.IconButton()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.btncaj = New FontAwesome.Sharp.IconButton()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.btnbusAr = New FontAwesome.Sharp.IconButton()
        Me.btnped = New FontAwesome.Sharp.IconButton()
        Me.btnreim = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.costo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.panelTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelDown.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label1, BunifuAnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 21)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Codigo de Producto:"
        '
        'panelTop
        '
        Me.panelTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelTop.BackColor = System.Drawing.Color.White
        Me.panelTop.Controls.Add(Me.btnbusAr)
        Me.panelTop.Controls.Add(Me.btnped)
        Me.panelTop.Controls.Add(Me.txtPed)
        Me.panelTop.Controls.Add(Me.btnreim)
        Me.panelTop.Controls.Add(Me.PictureBox15)
        Me.panelTop.Controls.Add(Me.Label14)
        Me.panelTop.Controls.Add(Me.txtcod)
        Me.panelTop.Controls.Add(Me.PictureBox2)
        Me.panelTop.Controls.Add(Me.btnAdd)
        Me.panelTop.Controls.Add(Me.Label1)
        Me.MuestraForm.SetDecoration(Me.panelTop, BunifuAnimatorNS.DecorationType.None)
        Me.panelTop.Location = New System.Drawing.Point(7, 7)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(1114, 62)
        Me.panelTop.TabIndex = 14
        '
        'txtPed
        '
        Me.txtPed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtPed, BunifuAnimatorNS.DecorationType.None)
        Me.txtPed.Enabled = False
        Me.txtPed.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPed.Location = New System.Drawing.Point(764, 23)
        Me.txtPed.Name = "txtPed"
        Me.txtPed.Size = New System.Drawing.Size(53, 18)
        Me.txtPed.TabIndex = 162
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label14, BunifuAnimatorNS.DecorationType.None)
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(703, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 17)
        Me.Label14.TabIndex = 161
        Me.Label14.Text = "Pedido:"
        '
        'txtcod
        '
        Me.txtcod.BackColor = System.Drawing.Color.White
        Me.txtcod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MuestraForm.SetDecoration(Me.txtcod, BunifuAnimatorNS.DecorationType.None)
        Me.txtcod.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcod.Location = New System.Drawing.Point(165, 22)
        Me.txtcod.MaxLength = 60
        Me.txtcod.Name = "txtcod"
        Me.txtcod.Size = New System.Drawing.Size(277, 18)
        Me.txtcod.TabIndex = 35
        '
        'elipsBtn
        '
        Me.elipsBtn.ElipseRadius = 5
        Me.elipsBtn.TargetControl = Me.btnAdd
        '
        'elipsPan
        '
        Me.elipsPan.ElipseRadius = 5
        Me.elipsPan.TargetControl = Me
        '
        'elipsGri
        '
        Me.elipsGri.ElipseRadius = 5
        Me.elipsGri.TargetControl = Me
        '
        'elipsTop
        '
        Me.elipsTop.ElipseRadius = 5
        Me.elipsTop.TargetControl = Me.panelTop
        '
        'elipsDown
        '
        Me.elipsDown.ElipseRadius = 5
        Me.elipsDown.TargetControl = Me
        '
        'elipderecha
        '
        Me.elipderecha.ElipseRadius = 5
        Me.elipderecha.TargetControl = Me
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.gridDet)
        Me.MuestraForm.SetDecoration(Me.Panel1, BunifuAnimatorNS.DecorationType.None)
        Me.Panel1.Location = New System.Drawing.Point(7, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(877, 516)
        Me.Panel1.TabIndex = 17
        '
        'gridDet
        '
        Me.gridDet.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.gridDet.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gridDet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridDet.BackgroundColor = System.Drawing.Color.White
        Me.gridDet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridDet.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.gridDet.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.gridDet.ColumnHeadersHeight = 25
        Me.gridDet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column8, Me.Column7, Me.Column5, Me.Column6, Me.costo, Me.Column9, Me.Column10})
        Me.MuestraForm.SetDecoration(Me.gridDet, BunifuAnimatorNS.DecorationType.None)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridDet.DefaultCellStyle = DataGridViewCellStyle2
        Me.gridDet.DoubleBuffered = False
        Me.gridDet.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.gridDet.EnableHeadersVisualStyles = False
        Me.gridDet.GridColor = System.Drawing.Color.White
        Me.gridDet.HeaderBgColor = System.Drawing.Color.White
        Me.gridDet.HeaderForeColor = System.Drawing.Color.Black
        Me.gridDet.Location = New System.Drawing.Point(10, 8)
        Me.gridDet.Name = "gridDet"
        Me.gridDet.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.gridDet.RowHeadersWidth = 4
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridDet.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.gridDet.RowTemplate.Height = 25
        Me.gridDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridDet.Size = New System.Drawing.Size(854, 500)
        Me.gridDet.TabIndex = 20
        '
        'panelDown
        '
        Me.panelDown.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelDown.BackColor = System.Drawing.Color.White
        Me.panelDown.Controls.Add(Me.Panel4)
        Me.MuestraForm.SetDecoration(Me.panelDown, BunifuAnimatorNS.DecorationType.None)
        Me.panelDown.Location = New System.Drawing.Point(7, 596)
        Me.panelDown.Name = "panelDown"
        Me.panelDown.Size = New System.Drawing.Size(1114, 50)
        Me.panelDown.TabIndex = 18
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.Controls.Add(Me.lblTotal)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.MuestraForm.SetDecoration(Me.Panel4, BunifuAnimatorNS.DecorationType.None)
        Me.Panel4.Location = New System.Drawing.Point(852, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(262, 47)
        Me.Panel4.TabIndex = 0
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.lblTotal, BunifuAnimatorNS.DecorationType.None)
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotal.Location = New System.Drawing.Point(62, 1)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(39, 42)
        Me.lblTotal.TabIndex = 0
        Me.lblTotal.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(2, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 37)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "GS."
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.btnC)
        Me.Panel2.Controls.Add(Me.btnbusca)
        Me.Panel2.Controls.Add(Me.btncaj)
        Me.Panel2.Controls.Add(Me.txtcaj)
        Me.Panel2.Controls.Add(Me.PictureBox14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.txtNom)
        Me.Panel2.Controls.Add(Me.txtcli)
        Me.Panel2.Controls.Add(Me.txtfv)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.btnfac)
        Me.Panel2.Controls.Add(Me.btntick)
        Me.Panel2.Controls.Add(Me.txtvenc)
        Me.Panel2.Controls.Add(Me.txtfc)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.cmbcond)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.cmbS)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtfi)
        Me.Panel2.Controls.Add(Me.txttim)
        Me.Panel2.Controls.Add(Me.txtpem)
        Me.Panel2.Controls.Add(Me.txtest)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox13)
        Me.MuestraForm.SetDecoration(Me.Panel2, BunifuAnimatorNS.DecorationType.None)
        Me.Panel2.Location = New System.Drawing.Point(890, 75)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(230, 515)
        Me.Panel2.TabIndex = 19
        '
        'txtcaj
        '
        Me.txtcaj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtcaj, BunifuAnimatorNS.DecorationType.None)
        Me.txtcaj.Enabled = False
        Me.txtcaj.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaj.Location = New System.Drawing.Point(101, 10)
        Me.txtcaj.Name = "txtcaj"
        Me.txtcaj.Size = New System.Drawing.Size(56, 18)
        Me.txtcaj.TabIndex = 80
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label13, BunifuAnimatorNS.DecorationType.None)
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 17)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Nro. Caja:"
        '
        'txtNom
        '
        Me.txtNom.BackColor = System.Drawing.Color.White
        Me.txtNom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtNom, BunifuAnimatorNS.DecorationType.None)
        Me.txtNom.Enabled = False
        Me.txtNom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNom.Location = New System.Drawing.Point(16, 136)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(186, 18)
        Me.txtNom.TabIndex = 26
        Me.txtNom.Text = "SIN NOMBRE"
        '
        'txtcli
        '
        Me.txtcli.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtcli, BunifuAnimatorNS.DecorationType.None)
        Me.txtcli.Enabled = False
        Me.txtcli.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcli.Location = New System.Drawing.Point(63, 105)
        Me.txtcli.Name = "txtcli"
        Me.txtcli.Size = New System.Drawing.Size(70, 18)
        Me.txtcli.TabIndex = 25
        Me.txtcli.Text = "X"
        '
        'txtfv
        '
        Me.txtfv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtfv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtfv, BunifuAnimatorNS.DecorationType.None)
        Me.txtfv.Enabled = False
        Me.txtfv.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfv.Location = New System.Drawing.Point(112, 353)
        Me.txtfv.Name = "txtfv"
        Me.txtfv.Size = New System.Drawing.Size(90, 18)
        Me.txtfv.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label11, BunifuAnimatorNS.DecorationType.None)
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 356)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 17)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Fecha Venc.:"
        '
        'btnfac
        '
        Me.btnfac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnfac.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.MuestraForm.SetDecoration(Me.btnfac, BunifuAnimatorNS.DecorationType.None)
        Me.btnfac.FlatAppearance.BorderSize = 0
        Me.btnfac.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnfac.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfac.ForeColor = System.Drawing.Color.White
        Me.btnfac.Location = New System.Drawing.Point(114, 388)
        Me.btnfac.Name = "btnfac"
        Me.btnfac.Size = New System.Drawing.Size(100, 30)
        Me.btnfac.TabIndex = 21
        Me.btnfac.Text = "Factura [F8]"
        Me.btnfac.UseVisualStyleBackColor = False
        '
        'btntick
        '
        Me.btntick.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btntick.BackColor = System.Drawing.Color.SteelBlue
        Me.MuestraForm.SetDecoration(Me.btntick, BunifuAnimatorNS.DecorationType.None)
        Me.btntick.FlatAppearance.BorderSize = 0
        Me.btntick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntick.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntick.ForeColor = System.Drawing.Color.White
        Me.btntick.Location = New System.Drawing.Point(9, 388)
        Me.btntick.Name = "btntick"
        Me.btntick.Size = New System.Drawing.Size(100, 30)
        Me.btntick.TabIndex = 20
        Me.btntick.Text = "Ticket  [F7]"
        Me.btntick.UseVisualStyleBackColor = False
        '
        'txtvenc
        '
        Me.txtvenc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtvenc, BunifuAnimatorNS.DecorationType.None)
        Me.txtvenc.Enabled = False
        Me.txtvenc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvenc.Location = New System.Drawing.Point(111, 197)
        Me.txtvenc.Name = "txtvenc"
        Me.txtvenc.Size = New System.Drawing.Size(91, 18)
        Me.txtvenc.TabIndex = 19
        '
        'txtfc
        '
        Me.txtfc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtfc, BunifuAnimatorNS.DecorationType.None)
        Me.txtfc.Enabled = False
        Me.txtfc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfc.Location = New System.Drawing.Point(111, 167)
        Me.txtfc.Name = "txtfc"
        Me.txtfc.Size = New System.Drawing.Size(91, 18)
        Me.txtfc.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label9, BunifuAnimatorNS.DecorationType.None)
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 17)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Fecha Venc.:"
        '
        'cmbcond
        '
        Me.MuestraForm.SetDecoration(Me.cmbcond, BunifuAnimatorNS.DecorationType.None)
        Me.cmbcond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbcond.FormattingEnabled = True
        Me.cmbcond.Location = New System.Drawing.Point(94, 42)
        Me.cmbcond.Name = "cmbcond"
        Me.cmbcond.Size = New System.Drawing.Size(109, 21)
        Me.cmbcond.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label2, BunifuAnimatorNS.DecorationType.None)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Condición:"
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.TextBox7, BunifuAnimatorNS.DecorationType.None)
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(136, 74)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 18)
        Me.TextBox7.TabIndex = 13
        '
        'cmbS
        '
        Me.MuestraForm.SetDecoration(Me.cmbS, BunifuAnimatorNS.DecorationType.None)
        Me.cmbS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbS.FormattingEnabled = True
        Me.cmbS.Location = New System.Drawing.Point(49, 74)
        Me.cmbS.Name = "cmbS"
        Me.cmbS.Size = New System.Drawing.Size(76, 21)
        Me.cmbS.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label8, BunifuAnimatorNS.DecorationType.None)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Serie:"
        '
        'txtfi
        '
        Me.txtfi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtfi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtfi, BunifuAnimatorNS.DecorationType.None)
        Me.txtfi.Enabled = False
        Me.txtfi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfi.Location = New System.Drawing.Point(112, 321)
        Me.txtfi.Name = "txtfi"
        Me.txtfi.Size = New System.Drawing.Size(90, 18)
        Me.txtfi.TabIndex = 10
        '
        'txttim
        '
        Me.txttim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txttim, BunifuAnimatorNS.DecorationType.None)
        Me.txttim.Enabled = False
        Me.txttim.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttim.Location = New System.Drawing.Point(111, 292)
        Me.txttim.Name = "txttim"
        Me.txttim.Size = New System.Drawing.Size(91, 18)
        Me.txttim.TabIndex = 9
        '
        'txtpem
        '
        Me.txtpem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtpem, BunifuAnimatorNS.DecorationType.None)
        Me.txtpem.Enabled = False
        Me.txtpem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpem.Location = New System.Drawing.Point(112, 260)
        Me.txtpem.Name = "txtpem"
        Me.txtpem.Size = New System.Drawing.Size(67, 18)
        Me.txtpem.TabIndex = 8
        '
        'txtest
        '
        Me.txtest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MuestraForm.SetDecoration(Me.txtest, BunifuAnimatorNS.DecorationType.None)
        Me.txtest.Enabled = False
        Me.txtest.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtest.Location = New System.Drawing.Point(112, 230)
        Me.txtest.Name = "txtest"
        Me.txtest.Size = New System.Drawing.Size(67, 18)
        Me.txtest.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label7, BunifuAnimatorNS.DecorationType.None)
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 325)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Fecha Inicio.:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label6, BunifuAnimatorNS.DecorationType.None)
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 293)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Timbrado"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label5, BunifuAnimatorNS.DecorationType.None)
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 262)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Punto de E.:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label4, BunifuAnimatorNS.DecorationType.None)
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Establecimiento:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label10, BunifuAnimatorNS.DecorationType.None)
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Fecha Contable:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.MuestraForm.SetDecoration(Me.Label12, BunifuAnimatorNS.DecorationType.None)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 17)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Cliente:"
        '
        'eliptick
        '
        Me.eliptick.ElipseRadius = 5
        Me.eliptick.TargetControl = Me.btntick
        '
        'elipfac
        '
        Me.elipfac.ElipseRadius = 5
        Me.elipfac.TargetControl = Me.btnfac
        '
        'MuestraForm
        '
        Me.MuestraForm.AnimationType = BunifuAnimatorNS.AnimationType.Rotate
        Me.MuestraForm.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(50)
        Animation1.RotateCoeff = 1!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 1.0!
        Me.MuestraForm.DefaultAnimation = Animation1
        '
        'elipcaj
        '
        Me.elipcaj.ElipseRadius = 5
        Me.elipcaj.TargetControl = Me.btncaj
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnC
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "Img"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn2.Width = 70
        '
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.NullValue = CType(resources.GetObject("DataGridViewCellStyle10.NullValue"), Object)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewImageColumn1.HeaderText = "Total"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.btnBorrar
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.ToolTipText = "Borrar"
        Me.DataGridViewImageColumn1.Width = 40
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "Img"
        Me.DataGridViewImageColumn3.Image = My.Resources.Resources.imagenIMG3
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn3.Width = 70
        '
        'btnC
        '
        Me.btnC.BackColor = System.Drawing.Color.SteelBlue
        Me.MuestraForm.SetDecoration(Me.btnC, BunifuAnimatorNS.DecorationType.None)
        Me.btnC.FlatAppearance.BorderSize = 0
        Me.btnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.ForeColor = System.Drawing.Color.White
        Me.btnC.IconChar = FontAwesome.Sharp.IconChar.UserPlus
        Me.btnC.IconColor = System.Drawing.Color.White
        Me.btnC.IconSize = 24
        Me.btnC.Location = New System.Drawing.Point(178, 99)
        Me.btnC.Name = "btnC"
        Me.btnC.Rotation = 0R
        Me.btnC.Size = New System.Drawing.Size(33, 30)
        Me.btnC.TabIndex = 174
        Me.btnC.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnC.UseVisualStyleBackColor = False
        '
        'btnbusca
        '
        Me.btnbusca.BackColor = System.Drawing.Color.White
        Me.btnbusca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuestraForm.SetDecoration(Me.btnbusca, BunifuAnimatorNS.DecorationType.None)
        Me.btnbusca.FlatAppearance.BorderSize = 0
        Me.btnbusca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbusca.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbusca.ForeColor = System.Drawing.Color.White
        Me.btnbusca.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnbusca.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnbusca.IconSize = 22
        Me.btnbusca.Location = New System.Drawing.Point(140, 102)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(29, 24)
        Me.btnbusca.TabIndex = 160
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'btncaj
        '
        Me.btncaj.BackColor = System.Drawing.Color.Firebrick
        Me.MuestraForm.SetDecoration(Me.btncaj, BunifuAnimatorNS.DecorationType.None)
        Me.btncaj.FlatAppearance.BorderSize = 0
        Me.btncaj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncaj.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btncaj.ForeColor = System.Drawing.Color.White
        Me.btncaj.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btncaj.IconColor = System.Drawing.Color.White
        Me.btncaj.IconSize = 22
        Me.btncaj.Location = New System.Drawing.Point(171, 4)
        Me.btncaj.Name = "btncaj"
        Me.btncaj.Rotation = 0R
        Me.btncaj.Size = New System.Drawing.Size(40, 30)
        Me.btncaj.TabIndex = 82
        Me.btncaj.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btncaj.UseVisualStyleBackColor = False
        '
        'PictureBox14
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox14, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox14.Image = My.Resources.Resources.Textb2
        Me.PictureBox14.Location = New System.Drawing.Point(90, 4)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(78, 30)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 81
        Me.PictureBox14.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.MuestraForm.SetDecoration(Me.PictureBox3, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(101, 161)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox1, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(101, 192)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 67
        Me.PictureBox1.TabStop = False
        '
        'PictureBox6
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox6, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox6.Image = My.Resources.Resources.Textb2
        Me.PictureBox6.Location = New System.Drawing.Point(101, 223)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 71
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox5, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(101, 254)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 70
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox4, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(101, 285)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 69
        Me.PictureBox4.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MuestraForm.SetDecoration(Me.PictureBox8, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox8.Image = My.Resources.Resources.Textb2
        Me.PictureBox8.Location = New System.Drawing.Point(101, 316)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 73
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MuestraForm.SetDecoration(Me.PictureBox7, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox7.Image = My.Resources.Resources.Textb2
        Me.PictureBox7.Location = New System.Drawing.Point(101, 347)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 72
        Me.PictureBox7.TabStop = False
        '
        'PictureBox11
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox11, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox11.Image = My.Resources.Resources.Textb2
        Me.PictureBox11.Location = New System.Drawing.Point(58, 99)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(117, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 76
        Me.PictureBox11.TabStop = False
        '
        'PictureBox9
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox9, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox9.Image = My.Resources.Resources.Textb2
        Me.PictureBox9.Location = New System.Drawing.Point(131, 68)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(81, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 74
        Me.PictureBox9.TabStop = False
        '
        'PictureBox12
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox12, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox12.Image = My.Resources.Resources.Textb2
        Me.PictureBox12.Location = New System.Drawing.Point(46, 68)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(82, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 77
        Me.PictureBox12.TabStop = False
        '
        'PictureBox10
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox10, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox10.Image = My.Resources.Resources.Textb2
        Me.PictureBox10.Location = New System.Drawing.Point(89, 37)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(123, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 75
        Me.PictureBox10.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.MuestraForm.SetDecoration(Me.PictureBox13, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox13.Image = My.Resources.Resources.Textb2
        Me.PictureBox13.Location = New System.Drawing.Point(8, 130)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(205, 30)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 78
        Me.PictureBox13.TabStop = False
        '
        'btnbusAr
        '
        Me.btnbusAr.BackColor = System.Drawing.Color.White
        Me.btnbusAr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuestraForm.SetDecoration(Me.btnbusAr, BunifuAnimatorNS.DecorationType.None)
        Me.btnbusAr.FlatAppearance.BorderSize = 0
        Me.btnbusAr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbusAr.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbusAr.ForeColor = System.Drawing.Color.White
        Me.btnbusAr.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnbusAr.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnbusAr.IconSize = 22
        Me.btnbusAr.Location = New System.Drawing.Point(448, 19)
        Me.btnbusAr.Name = "btnbusAr"
        Me.btnbusAr.Rotation = 0R
        Me.btnbusAr.Size = New System.Drawing.Size(29, 24)
        Me.btnbusAr.TabIndex = 161
        Me.btnbusAr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusAr.UseVisualStyleBackColor = False
        '
        'btnped
        '
        Me.btnped.BackColor = System.Drawing.Color.White
        Me.btnped.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuestraForm.SetDecoration(Me.btnped, BunifuAnimatorNS.DecorationType.None)
        Me.btnped.FlatAppearance.BorderSize = 0
        Me.btnped.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnped.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnped.ForeColor = System.Drawing.Color.White
        Me.btnped.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnped.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnped.IconSize = 22
        Me.btnped.Location = New System.Drawing.Point(823, 20)
        Me.btnped.Name = "btnped"
        Me.btnped.Rotation = 0R
        Me.btnped.Size = New System.Drawing.Size(29, 24)
        Me.btnped.TabIndex = 161
        Me.btnped.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnped.UseVisualStyleBackColor = False
        '
        'btnreim
        '
        Me.btnreim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnreim.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MuestraForm.SetDecoration(Me.btnreim, BunifuAnimatorNS.DecorationType.None)
        Me.btnreim.FlatAppearance.BorderSize = 0
        Me.btnreim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnreim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnreim.Image = My.Resources.Resources.impres1
        Me.btnreim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnreim.Location = New System.Drawing.Point(890, 8)
        Me.btnreim.Name = "btnreim"
        Me.btnreim.Size = New System.Drawing.Size(201, 48)
        Me.btnreim.TabIndex = 162
        Me.btnreim.Text = "Reimprimir Cierre de Caja"
        Me.btnreim.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnreim.UseVisualStyleBackColor = False
        '
        'PictureBox15
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox15, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox15.Image = My.Resources.Resources.Textb2
        Me.PictureBox15.Location = New System.Drawing.Point(758, 17)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(96, 30)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 163
        Me.PictureBox15.TabStop = False
        '
        'PictureBox2
        '
        Me.MuestraForm.SetDecoration(Me.PictureBox2, BunifuAnimatorNS.DecorationType.None)
        Me.PictureBox2.Image = My.Resources.Resources.Textb3
        Me.PictureBox2.Location = New System.Drawing.Point(160, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(318, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.SteelBlue
        Me.MuestraForm.SetDecoration(Me.btnAdd, BunifuAnimatorNS.DecorationType.None)
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Image = My.Resources.Resources.carrito2M
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(484, 14)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(92, 30)
        Me.btnAdd.TabIndex = 14
        Me.btnAdd.Text = "  Agregar"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Codigo"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 93
        '
        'Column2
        '
        Me.Column2.HeaderText = "Descripcion"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 170
        '
        'Column3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0,00"
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column3.HeaderText = "Precio"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 93
        '
        'Column4
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column4.HeaderText = "Cantidad"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 70
        '
        'Column8
        '
        Me.Column8.HeaderText = "Descuento"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 70
        '
        'Column7
        '
        Me.Column7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column7.HeaderText = "IVA"
        Me.Column7.Items.AddRange(New Object() {"5", "10", ""})
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column7.Width = 50
        '
        'Column5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column5.HeaderText = "Stock"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 93
        '
        'Column6
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = "0"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column6.HeaderText = "Total"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.Width = 92
        '
        'costo
        '
        Me.costo.HeaderText = "costo"
        Me.costo.Name = "costo"
        Me.costo.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "Borrar"
        Me.Column9.Image = My.Resources.Resources.btnBorrar1
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column9.Width = 50
        '
        'Column10
        '
        Me.Column10.HeaderText = "Img"
        Me.Column10.Image = My.Resources.Resources.imagenIMG3
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column10.Width = 40
        '
        'frmVentasC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1133, 654)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.panelDown)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panelTop)
        Me.MuestraForm.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmVentasC"
        Me.Text = "frmVentasC"
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelDown.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents elipsBtn As ns1.BunifuElipse
    Friend WithEvents elipsPan As ns1.BunifuElipse
    Friend WithEvents elipsGri As ns1.BunifuElipse
    Friend WithEvents elipsTop As ns1.BunifuElipse
    Friend WithEvents elipsDown As ns1.BunifuElipse
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents elipderecha As ns1.BunifuElipse
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panelDown As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents cmbS As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtfi As System.Windows.Forms.TextBox
    Friend WithEvents txttim As System.Windows.Forms.TextBox
    Friend WithEvents txtpem As System.Windows.Forms.TextBox
    Friend WithEvents txtest As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbcond As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtvenc As System.Windows.Forms.TextBox
    Friend WithEvents txtfc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnfac As System.Windows.Forms.Button
    Friend WithEvents btntick As System.Windows.Forms.Button
    Friend WithEvents eliptick As ns1.BunifuElipse
    Friend WithEvents elipfac As ns1.BunifuElipse
    Friend WithEvents txtfv As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents txtcli As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents gridDet As ns1.BunifuCustomDataGrid
    Friend WithEvents MuestraForm As BunifuAnimatorNS.BunifuTransition
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtcod As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents txtcaj As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btncaj As FontAwesome.Sharp.IconButton
    Friend WithEvents elipcaj As ns1.BunifuElipse
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents btnbusAr As FontAwesome.Sharp.IconButton
    Friend WithEvents btnreim As System.Windows.Forms.Button
    Friend WithEvents btnped As FontAwesome.Sharp.IconButton
    Friend WithEvents txtPed As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnC As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewImageColumn

End Class
