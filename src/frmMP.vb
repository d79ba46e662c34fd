' Payment dialog for a sale: it shows the total given to the constructor and lets the user enter
' cash, card and cheque amounts in three switchable panels. On every key release in an amount box
' it recomputes the amount paid and the change. Confirming through the buttons or F7/F8 runs
' control_campos, then arrayMP, which packs the fields into ListaMP and closes the form only when
' some amount is entered and it covers the total. The caller should check closep before reading
' ListaMP.
Imports System.ComponentModel

Public Class frmMP
    ''' <summary>
    ''' Rebuilt on every confirm attempt that passes control_campos, including attempts later
    ''' rejected for amount, so its contents mean nothing unless closep is True.
    ''' </summary>
    Public ListaMP As ArrayList
    ''' <summary>
    ''' Set to True only by arrayMP after a payment is accepted; closing through IconButton1 leaves
    ''' it False.
    ''' </summary>
    Public closep As Boolean = False
    ''' <summary>
    ''' Records which date button opened the calendar: "E" writes to emission, and any other value
    ''' writes to expiry.
    ''' </summary>
    Dim campo As String
    Sub New(total As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lbltotal.Text = FormatNumber(total, 0)
    End Sub
    ''' <summary>
    ''' The three panel handlers follow one pattern: the chosen icon and label get the accent
    ''' colour, the other two are reset, only the matching panel is shown, and its amount box gets
    ''' focus.
    ''' </summary>
    Private Sub picE_Click(sender As Object, e As EventArgs) Handles picEf.Click
        'panel
        picta.IconColor = Color.FromArgb(64, 64, 64)
        picEf.IconColor = Color.FromArgb(99, 69, 155)
        picC.IconColor = Color.FromArgb(64, 64, 64)
        'label
        lble.ForeColor = Color.FromArgb(99, 69, 155)
        lblc.ForeColor = Color.Black
        lblt.ForeColor = Color.Black
        'pnl
        pnlE.Visible = True
        pnlChe.Visible = False
        pnlTar.Visible = False
        txtefe.Focus()
    End Sub

    Private Sub picT_Click(sender As Object, e As EventArgs) Handles picta.Click
        'paneles
        picta.IconColor = Color.FromArgb(99, 69, 155)
        picEf.IconColor = Color.FromArgb(64, 64, 64)
        picC.IconColor = Color.FromArgb(64, 64, 64)
        'label
        lble.ForeColor = Color.Black
        lblc.ForeColor = Color.Black
        lblt.ForeColor = Color.FromArgb(99, 69, 155)
        'pnl
        pnlE.Visible = False
        pnlChe.Visible = False
        pnlTar.Visible = True
        txttar.Focus()
    End Sub

    Private Sub picC_Click(sender As Object, e As EventArgs) Handles picC.Click
        'paneles
        picta.IconColor = Color.FromArgb(64, 64, 64)
        picEf.IconColor = Color.FromArgb(64, 64, 64)
        picC.IconColor = Color.FromArgb(99, 69, 155)
        'label
        lble.ForeColor = Color.Black
        lblc.ForeColor = Color.FromArgb(99, 69, 155)
        lblt.ForeColor = Color.Black
        'pnl
        pnlE.Visible = False
        pnlChe.Visible = True
        pnlTar.Visible = False
        txtCH.Focus()
    End Sub

    Private Sub btncoI_Click(sender As Object, e As EventArgs) Handles btncoI.Click
        control_insert("S")
    End Sub

    Private Sub control_insert(imp As String)
        ' control_campos returns the sentinel "TRUE" when the entries are complete, and otherwise
        ' returns the message to show.
        Dim campos As String = control_campos()
        If campos = "TRUE" Then
            arrayMP(imp)
        Else
            frmprincial.muestraMSG("E", campos)
        End If
    End Sub
    Private Sub arrayMP(imp As String)
        'array MP = efectivo; id tipo tarjeta; nro tarjeta; nro voucher; pago tarjeta; id tipo cheque; emision; vencimiento; nro cheque; pago cheque; vuelto; imprimir
        Me.ListaMP = New ArrayList
        Me.ListaMP.Add(txtefe.Text)
        Me.ListaMP.Add(cmbTar.SelectedValue)
        Me.ListaMP.Add(txtNT.Text)
        Me.ListaMP.Add(txtNV.Text)
        Me.ListaMP.Add(txttar.Text)
        Me.ListaMP.Add(cmbTC.SelectedValue)
        Me.ListaMP.Add(txtemi.Text)
        Me.ListaMP.Add(txtvenc.Text)
        Me.ListaMP.Add(txtNC.Text)
        Me.ListaMP.Add(txtCH.Text)
        Me.ListaMP.Add(txtvuelto.Text)
        Me.ListaMP.Add(imp)
        ' Both texts are grouped strings converted with the current culture. Example: total
        ' "1,500" and paid "2,000" closes the form, while paid "1,000" shows the debt message and
        ' leaves the form open.
        Dim total_pago As Double = Me.txtpago.Text
        Dim total_venta As Double = Me.lbltotal.Text
        ' The no-amount check runs before the comparison, so an empty payment never reaches the
        ' amount test.
        If txtefe.Text = "" And txttar.Text = "" And txtCH.Text = "" Then
            MessageBox.Show("Ingrese Medio de pago antes de continuar..", "Mensaje de Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf total_pago < total_venta Then
            MessageBox.Show("No puede realizar un pago menor a la deuda", "Mensaje de Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.closep = True
            Me.Close()
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        control_insert("N")
    End Sub
    ''' <summary>
    ''' Card details are required only when a card amount is entered, and are checked in the order
    ''' number, voucher, type; the first missing one returns its message. Cheque details follow the
    ''' same pattern.
    ''' </summary>
    Private Function control_campos()
        Try
            If txttar.Text <> "" Then
                If txtNT.Text = "" Then
                    Return "Ingrese numero de tarjeta"
                ElseIf txtNV.Text = "" Then
                    Return "Ingrese numero de voucher"
                ElseIf cmbTar.Text = "" Then
                    Return "seleccione tipo de tarjeta"
                End If
            Else
                ' Without a card amount, its detail fields are cleared so stale entries never
                ' reach ListaMP.
                txtNT.Text = ""
                txtNV.Text = ""
                ' Index 0 is the blank row added in Load, whose value "null" is what ListaMP then
                ' carries.
                cmbTar.SelectedIndex = 0
            End If
            If txtCH.Text <> "" Then
                If txtNC.Text = "" Then
                    Return "Ingrese numero de cheque"
                ElseIf txtemi.Text = "" Then
                    Return "Ingrese emision del cheque"
                ElseIf txtvenc.Text = "" Then
                    Return "Ingrese vecimiento del cheque"
                ElseIf cmbTC.Text = "" Then
                    Return "seleccione tipo de cheque"
                End If
            Else
                txtNC.Text = ""
                txtemi.Text = ""
                txtvenc.Text = ""
                cmbTC.SelectedIndex = 0
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return "TRUE"
    End Function

    Private Sub txttar_Validating(sender As Object, e As CancelEventArgs)
        Dim numero As Integer

        If Integer.TryParse(txttar.Text, numero) = False Then
            MessageBox.Show("Ingrese un valor numerico")
        End If
    End Sub

    Private Sub txttar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNV.KeyPress, txtNT.KeyPress, txttar.KeyPress, txtefe.KeyPress, txtCH.KeyPress
        ' Key filtering for the amount and number boxes is delegated to NUMEROS.
        NUMEROS(e)
    End Sub

    Private Sub IconButton1_Click(sender As Object, e As EventArgs) Handles IconButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each non-empty box is parsed, reformatted as a grouped integer, and its caret moved back to
    ''' the end because replacing Text resets it. Example: cash 1000 plus card 500 against a total
    ''' of 1200 gives paid "1,500" and change "300". Paying short gives negative change, such as
    ''' "-200".
    ''' </summary>
    Private Sub txtCH_KeyUp(sender As Object, e As KeyEventArgs) Handles txtefe.KeyUp, txtCH.KeyUp, txttar.KeyUp
        Dim efectivo As Double = 0
        Dim cheque As Double = 0
        Dim tarjeta As Double = 0
        If txtefe.Text <> "" Then
            efectivo = txtefe.Text
            txtefe.Text = FormatNumber(txtefe.Text, 0)
            txtefe.Select(txtefe.Text.Length, 0)
        End If
        If txtCH.Text <> "" Then
            cheque = txtCH.Text
            txtCH.Text = FormatNumber(txtCH.Text, 0)
            txtCH.Select(txtCH.Text.Length, 0)
        End If
        If txttar.Text <> "" Then
            tarjeta = txttar.Text
            txttar.Text = FormatNumber(txttar.Text, 0)
            txttar.Select(txttar.Text.Length, 0)
        End If
        txtpago.Text = FormatNumber(efectivo + cheque + tarjeta, 0)
        If txtpago.Text > 0 Then
            txtvuelto.Text = FormatNumber(Double.Parse(txtpago.Text) - Double.Parse(lbltotal.Text), 0)
        Else
            txtvuelto.Text = 0
        End If
    End Sub

    Private Sub frmMP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tema()
        ' Each combo starts with a value "null" row with empty text. control_campos relies on this
        ' row: an empty combo Text means no type was chosen.
        Dim dtc As New DataTable
        dtc.Columns.Add("value")
        dtc.Columns.Add("desc")
        dtc.Rows.Add("null", "")
        dtc.Rows.Add("1", "CH-DIA")
        dtc.Rows.Add("2", "CH-DIF")
        dtc.Rows.Add("3", "CH-ADEL")
        Me.cmbTC.DataSource = dtc
        Me.cmbTC.ValueMember = "value"
        Me.cmbTC.DisplayMember = "desc"
        Dim dttar As New DataTable
        dttar.Columns.Add("value")
        dttar.Columns.Add("desc")
        dttar.Rows.Add("null", "")
        dttar.Rows.Add("1", "DEBITO")
        dttar.Rows.Add("2", "CREDITO")
        Me.cmbTar.DataSource = dttar
        Me.cmbTar.ValueMember = "value"
        Me.cmbTar.DisplayMember = "desc"
    End Sub

    Private Sub btndateV_Click(sender As Object, e As EventArgs) Handles btndateV.Click
        Me.campo = "V"
        calendar.Visible = True
    End Sub

    Private Sub btndate_Click(sender As Object, e As EventArgs) Handles btndateE.Click
        Me.campo = "E"
        calendar.Visible = True
    End Sub

    Private Sub calendar_DateSelected(sender As Object, e As DateRangeEventArgs) Handles calendar.DateSelected
        If campo = "E" Then
            ' SelectionStart is a Date, converted to text with the current culture's format.
            Me.txtemi.Text = Me.calendar.SelectionStart
        Else
            Me.txtvenc.Text = Me.calendar.SelectionStart
        End If
        calendar.Visible = False
    End Sub
    Private Sub tema()
        ' Any other setting keeps the form's designer background colour.
        If My.Settings.tema = "PURPLE" Then
            Me.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            Me.BackColor = OSCURO
        End If
    End Sub

    Private Sub txtCH_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNV.KeyDown, txtNT.KeyDown, txttar.KeyDown, txtCH.KeyDown, cmbTC.KeyDown, txtNC.KeyDown, cmbTar.KeyDown, txtefe.KeyDown
        ' F7 behaves like btncoI (print flag "S") and F8 like Button1 ("N"). They work only while
        ' one of the listed controls has focus, so not from the date boxes.
        If e.KeyData = Keys.F7 Then
            control_insert("S")
        ElseIf e.KeyData = Keys.F8 Then
            control_insert("N")
        End If
    End Sub
End Class
