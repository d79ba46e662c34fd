<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedidos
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPedidos))
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.PEDIDOCABBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BraretecVentasPed = New PuntoDeVenta.braretecVentasPed()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.txtcom = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbest = New System.Windows.Forms.ComboBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnbusca = New FontAwesome.Sharp.IconButton()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.txtcli = New System.Windows.Forms.TextBox()
        Me.btnG = New System.Windows.Forms.Button()
        Me.txtvenc = New System.Windows.Forms.TextBox()
        Me.txtfc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbcond = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.gridDet = New ns1.BunifuCustomDataGrid()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.costo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.navigatorPED = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.btnbusAr = New FontAwesome.Sharp.IconButton()
        Me.txtcod = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.BunifuElipse2 = New ns1.BunifuElipse(Me.components)
        Me.FKPEDIDODEIDFA398D8EEEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PEDIDO_CABTableAdapter = New PuntoDeVenta.braretecVentasPedTableAdapters.PEDIDO_CABTableAdapter()
        Me.PEDIDO_DETTableAdapter = New PuntoDeVenta.braretecVentasPedTableAdapters.PEDIDO_DETTableAdapter()
        Me.btnC = New FontAwesome.Sharp.IconButton()
        Me.BunifuElipse3 = New ns1.BunifuElipse(Me.components)
        Me.panelTop.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PEDIDOCABBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BraretecVentasPed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navigatorPED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigatorPED.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKPEDIDODEIDFA398D8EEEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelTop.BackColor = System.Drawing.SystemColors.Control
        Me.panelTop.Controls.Add(Me.Panel2)
        Me.panelTop.Controls.Add(Me.gridDet)
        Me.panelTop.Controls.Add(Me.navigatorPED)
        Me.panelTop.Controls.Add(Me.btnbusAr)
        Me.panelTop.Controls.Add(Me.txtcod)
        Me.panelTop.Controls.Add(Me.PictureBox2)
        Me.panelTop.Controls.Add(Me.btnAdd)
        Me.panelTop.Controls.Add(Me.Label1)
        Me.panelTop.Location = New System.Drawing.Point(4, 49)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(1126, 548)
        Me.panelTop.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.btnC)
        Me.Panel2.Controls.Add(Me.txtid)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.txtcom)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.cmbest)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.btnbusca)
        Me.Panel2.Controls.Add(Me.txtNom)
        Me.Panel2.Controls.Add(Me.txtcli)
        Me.Panel2.Controls.Add(Me.btnG)
        Me.Panel2.Controls.Add(Me.txtvenc)
        Me.Panel2.Controls.Add(Me.txtfc)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.cmbcond)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox13)
        Me.Panel2.Location = New System.Drawing.Point(867, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 450)
        Me.Panel2.TabIndex = 164
        '
        'txtid
        '
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "ID", True))
        Me.txtid.Enabled = False
        Me.txtid.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(94, 11)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(57, 18)
        Me.txtid.TabIndex = 169
        '
        'PEDIDOCABBindingSource
        '
        Me.PEDIDOCABBindingSource.DataMember = "PEDIDO_CAB"
        Me.PEDIDOCABBindingSource.DataSource = Me.BraretecVentasPed
        '
        'BraretecVentasPed
        '
        Me.BraretecVentasPed.DataSetName = "braretecVentasPed"
        Me.BraretecVentasPed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 17)
        Me.Label7.TabIndex = 168
        Me.Label7.Text = "Nro:"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Textb2
        Me.PictureBox5.Location = New System.Drawing.Point(89, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(68, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 170
        Me.PictureBox5.TabStop = False
        '
        'txtcom
        '
        Me.txtcom.BackColor = System.Drawing.Color.White
        Me.txtcom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "COMENTARIO", True))
        Me.txtcom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcom.Location = New System.Drawing.Point(12, 254)
        Me.txtcom.MaxLength = 200
        Me.txtcom.Multiline = True
        Me.txtcom.Name = "txtcom"
        Me.txtcom.Size = New System.Drawing.Size(193, 39)
        Me.txtcom.TabIndex = 165
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Textb3
        Me.PictureBox9.Location = New System.Drawing.Point(6, 245)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(207, 58)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 166
        Me.PictureBox9.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 17)
        Me.Label6.TabIndex = 167
        Me.Label6.Text = "Comentario:"
        '
        'cmbest
        '
        Me.cmbest.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PEDIDOCABBindingSource, "ESTADO", True))
        Me.cmbest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbest.Enabled = False
        Me.cmbest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbest.FormattingEnabled = True
        Me.cmbest.Location = New System.Drawing.Point(111, 197)
        Me.cmbest.Name = "cmbest"
        Me.cmbest.Size = New System.Drawing.Size(94, 21)
        Me.cmbest.TabIndex = 163
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Textb2
        Me.PictureBox4.Location = New System.Drawing.Point(102, 192)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(111, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 164
        Me.PictureBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 17)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "Estado:"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.Controls.Add(Me.lblTotal)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(1, 403)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(242, 47)
        Me.Panel4.TabIndex = 161
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "TOTAL_FACTURA", True))
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotal.Location = New System.Drawing.Point(55, 7)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(31, 33)
        Me.lblTotal.TabIndex = 0
        Me.lblTotal.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 31)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "GS."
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
        Me.btnbusca.Location = New System.Drawing.Point(165, 72)
        Me.btnbusca.Name = "btnbusca"
        Me.btnbusca.Rotation = 0R
        Me.btnbusca.Size = New System.Drawing.Size(29, 24)
        Me.btnbusca.TabIndex = 160
        Me.btnbusca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusca.UseVisualStyleBackColor = False
        '
        'txtNom
        '
        Me.txtNom.BackColor = System.Drawing.Color.White
        Me.txtNom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "NOMBRE", True))
        Me.txtNom.Enabled = False
        Me.txtNom.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNom.Location = New System.Drawing.Point(17, 105)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(186, 18)
        Me.txtNom.TabIndex = 26
        Me.txtNom.Text = "SIN NOMBRE"
        '
        'txtcli
        '
        Me.txtcli.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcli.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "CLIENTE", True))
        Me.txtcli.Enabled = False
        Me.txtcli.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcli.Location = New System.Drawing.Point(95, 74)
        Me.txtcli.Name = "txtcli"
        Me.txtcli.Size = New System.Drawing.Size(65, 18)
        Me.txtcli.TabIndex = 25
        Me.txtcli.Text = "X"
        '
        'btnG
        '
        Me.btnG.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.btnG.FlatAppearance.BorderSize = 0
        Me.btnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.ForeColor = System.Drawing.Color.White
        Me.btnG.Location = New System.Drawing.Point(7, 327)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(211, 30)
        Me.btnG.TabIndex = 20
        Me.btnG.Text = "Crear Pedido"
        Me.btnG.UseVisualStyleBackColor = False
        '
        'txtvenc
        '
        Me.txtvenc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvenc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "FECHA_VENCIMIENTO", True))
        Me.txtvenc.Enabled = False
        Me.txtvenc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvenc.Location = New System.Drawing.Point(112, 166)
        Me.txtvenc.Name = "txtvenc"
        Me.txtvenc.Size = New System.Drawing.Size(91, 18)
        Me.txtvenc.TabIndex = 19
        '
        'txtfc
        '
        Me.txtfc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PEDIDOCABBindingSource, "FECHA_CREACION", True))
        Me.txtfc.Enabled = False
        Me.txtfc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfc.Location = New System.Drawing.Point(112, 136)
        Me.txtfc.Name = "txtfc"
        Me.txtfc.Size = New System.Drawing.Size(91, 18)
        Me.txtfc.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 17)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Fecha Venc.:"
        '
        'cmbcond
        '
        Me.cmbcond.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PEDIDOCABBindingSource, "CONDICION_PAGO", True))
        Me.cmbcond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbcond.FormattingEnabled = True
        Me.cmbcond.Location = New System.Drawing.Point(94, 41)
        Me.cmbcond.Name = "cmbcond"
        Me.cmbcond.Size = New System.Drawing.Size(109, 21)
        Me.cmbcond.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 17)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Condición:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.Textb2
        Me.PictureBox3.Location = New System.Drawing.Point(102, 130)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Textb2
        Me.PictureBox1.Location = New System.Drawing.Point(102, 161)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 67
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 140)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Fecha Contable:"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Textb2
        Me.PictureBox11.Location = New System.Drawing.Point(90, 68)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(106, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 76
        Me.PictureBox11.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(7, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 17)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Cod. Cliente:"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Textb2
        Me.PictureBox10.Location = New System.Drawing.Point(90, 37)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(123, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 75
        Me.PictureBox10.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Image = My.Resources.Resources.Textb2
        Me.PictureBox13.Location = New System.Drawing.Point(9, 99)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(205, 30)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 78
        Me.PictureBox13.TabStop = False
        '
        'gridDet
        '
        Me.gridDet.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.gridDet.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gridDet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gridDet.BackgroundColor = System.Drawing.Color.White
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
        Me.gridDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column8, Me.Column7, Me.Column5, Me.Column6, Me.costo2, Me.Column9})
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
        Me.gridDet.GridColor = System.Drawing.Color.White
        Me.gridDet.HeaderBgColor = System.Drawing.Color.SteelBlue
        Me.gridDet.HeaderForeColor = System.Drawing.Color.White
        Me.gridDet.Location = New System.Drawing.Point(5, 84)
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
        Me.gridDet.Size = New System.Drawing.Size(856, 450)
        Me.gridDet.TabIndex = 163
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
        Me.Column2.Width = 200
        '
        'Column3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0,00"
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.HeaderText = "Precio"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 93
        '
        'Column4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle7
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column5.HeaderText = "Stock"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 93
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column6.HeaderText = "Total"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.Width = 92
        '
        'costo2
        '
        Me.costo2.HeaderText = "costo"
        Me.costo2.Name = "costo2"
        Me.costo2.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "Borrar"
        Me.Column9.Image = My.Resources.Resources.btnBorrar1
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column9.Width = 70
        '
        'navigatorPED
        '
        Me.navigatorPED.AddNewItem = Nothing
        Me.navigatorPED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.navigatorPED.CountItem = Me.BindingNavigatorCountItem
        Me.navigatorPED.DeleteItem = Nothing
        Me.navigatorPED.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.nvgNew, Me.nvgList, Me.nvgdel})
        Me.navigatorPED.Location = New System.Drawing.Point(0, 0)
        Me.navigatorPED.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.navigatorPED.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.navigatorPED.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.navigatorPED.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.navigatorPED.Name = "navigatorPED"
        Me.navigatorPED.PositionItem = Me.BindingNavigatorPositionItem
        Me.navigatorPED.Size = New System.Drawing.Size(1126, 25)
        Me.navigatorPED.TabIndex = 162
        Me.navigatorPED.Text = "BindingNavigator1"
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
        'btnbusAr
        '
        Me.btnbusAr.BackColor = System.Drawing.Color.White
        Me.btnbusAr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnbusAr.FlatAppearance.BorderSize = 0
        Me.btnbusAr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbusAr.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnbusAr.ForeColor = System.Drawing.Color.White
        Me.btnbusAr.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnbusAr.IconColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.btnbusAr.IconSize = 22
        Me.btnbusAr.Location = New System.Drawing.Point(444, 41)
        Me.btnbusAr.Name = "btnbusAr"
        Me.btnbusAr.Rotation = 0R
        Me.btnbusAr.Size = New System.Drawing.Size(29, 24)
        Me.btnbusAr.TabIndex = 161
        Me.btnbusAr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnbusAr.UseVisualStyleBackColor = False
        '
        'txtcod
        '
        Me.txtcod.BackColor = System.Drawing.Color.White
        Me.txtcod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcod.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcod.Location = New System.Drawing.Point(161, 44)
        Me.txtcod.MaxLength = 60
        Me.txtcod.Name = "txtcod"
        Me.txtcod.Size = New System.Drawing.Size(270, 18)
        Me.txtcod.TabIndex = 35
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Textb3
        Me.PictureBox2.Location = New System.Drawing.Point(156, 37)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(318, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.SteelBlue
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Image = My.Resources.Resources.carrito2M
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(480, 36)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(101, 30)
        Me.btnAdd.TabIndex = 14
        Me.btnAdd.Text = "  Agregar"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 21)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Codigo de Producto:"
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 2
        Me.BunifuSeparator1.Location = New System.Drawing.Point(15, 40)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(350, 3)
        Me.BunifuSeparator1.TabIndex = 29
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 25)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Pedido de Cliente"
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.btnG
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me.btnAdd
        '
        'FKPEDIDODEIDFA398D8EEEBindingSource
        '
        Me.FKPEDIDODEIDFA398D8EEEBindingSource.DataSource = Me.PEDIDOCABBindingSource
        Me.FKPEDIDODEIDFA398D8EEEBindingSource.DataMember = "FK__PEDIDO_DE__ID_FA__398D8EEE"
        '
        'PEDIDO_CABTableAdapter
        '
        Me.PEDIDO_CABTableAdapter.ClearBeforeFill = True
        '
        'PEDIDO_DETTableAdapter
        '
        Me.PEDIDO_DETTableAdapter.ClearBeforeFill = True
        '
        'btnC
        '
        Me.btnC.BackColor = System.Drawing.Color.SteelBlue
        Me.btnC.FlatAppearance.BorderSize = 0
        Me.btnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.ForeColor = System.Drawing.Color.White
        Me.btnC.IconChar = FontAwesome.Sharp.IconChar.UserPlus
        Me.btnC.IconColor = System.Drawing.Color.White
        Me.btnC.IconSize = 24
        Me.btnC.Location = New System.Drawing.Point(197, 68)
        Me.btnC.Name = "btnC"
        Me.btnC.Rotation = 0R
        Me.btnC.Size = New System.Drawing.Size(33, 30)
        Me.btnC.TabIndex = 175
        Me.btnC.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnC.UseVisualStyleBackColor = False
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 5
        Me.BunifuElipse3.TargetControl = Me.btnC
        '
        'frmPedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1152, 595)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.panelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPedidos"
        Me.Text = "frmPedidos"
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PEDIDOCABBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BraretecVentasPed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navigatorPED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigatorPED.ResumeLayout(False)
        Me.navigatorPED.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKPEDIDODEIDFA398D8EEEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents btnbusAr As FontAwesome.Sharp.IconButton
    Friend WithEvents txtcod As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents navigatorPED As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents nvgdel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gridDet As ns1.BunifuCustomDataGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnbusca As FontAwesome.Sharp.IconButton
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents txtcli As System.Windows.Forms.TextBox
    Friend WithEvents btnG As System.Windows.Forms.Button
    Friend WithEvents txtvenc As System.Windows.Forms.TextBox
    Friend WithEvents txtfc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbcond As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents BunifuElipse2 As ns1.BunifuElipse
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbest As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BraretecVentasPed As PuntoDeVenta.braretecVentasPed
    Friend WithEvents PEDIDOCABBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PEDIDO_CABTableAdapter As PuntoDeVenta.braretecVentasPedTableAdapters.PEDIDO_CABTableAdapter
    Friend WithEvents FKPEDIDODEIDFA398D8EEEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PEDIDO_DETTableAdapter As PuntoDeVenta.braretecVentasPedTableAdapters.PEDIDO_DETTableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents txtcom As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnC As FontAwesome.Sharp.IconButton
    Friend WithEvents BunifuElipse3 As ns1.BunifuElipse
End Class
