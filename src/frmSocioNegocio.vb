Imports System.Data.SqlClient
Public Class frmSocioNegocio
    Dim _sqlcommand As SqlCommand
    Dim _sqladapter As SqlDataAdapter
    ''' <summary>
    ''' This table is reassigned for the second combo, but cmbTIP keeps the first one because
    ''' DataSource holds the reference it was given.
    ''' </summary>
    Dim _datatable As DataTable
    Public Sub activa_close()
        closep.Visible = True
    End Sub
    ''' <summary>
    ''' Builds two fixed lookup tables so each combo shows the description while SelectedValue
    ''' returns the one-letter code written to the database; for example, choosing "PROVEEDOR" makes
    ''' cmbTIP.SelectedValue "P".
    ''' </summary>
    Private Sub frmSocioNegocio_Load(sender As Object, e As EventArgs) Handles Me.Load
        tema()
        Try
            _datatable = New DataTable()
            _datatable.Columns.Add("valor")
            _datatable.Columns.Add("Des")
            _datatable.Rows.Add({"C", "CLIENTE"})
            _datatable.Rows.Add({"P", "PROVEEDOR"})
            cmbTIP.DataSource = _datatable
            cmbTIP.DisplayMember = "Des"
            cmbTIP.ValueMember = "valor"

            _datatable = New DataTable()
            _datatable.Columns.Add("valor")
            _datatable.Columns.Add("Des")
            _datatable.Rows.Add({"S", "SI"})
            _datatable.Rows.Add({"N", "NO"})
            cmbEST.DataSource = _datatable
            cmbEST.DisplayMember = "Des"
            cmbEST.ValueMember = "valor"

            txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Only the save button is restyled; any other theme value leaves the button's designer color.
    ''' </summary>
    Private Sub tema()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
        End If
    End Sub
    ''' <summary>
    ''' The button caption picks the mode: "Crear", set by LIMPIAR, inserts, and any other caption,
    ''' such as "Actualizar" set in nvgList_Click, updates. Insert checks PERMISO(0) and update
    ''' checks PERMISO(1); a value of "N" blocks the action.
    ''' </summary>
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        Dim resp As String = CONTROLES()
        If resp = "TRUE" Then
            'insert
            If btnG.Text = "Crear" Then
                If PERMISO(0) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                Else
                    INSERT()
                End If

            Else
                'UPDATE
                If PERMISO(1) = "N" Then
                    frmprincial.muestraMSG("E", "No posee permiso suficiente")
                Else
                    UPDATE_CLIENTE()
                End If
            End If

        Else
            frmprincial.muestraMSG("E", resp)
        End If
    End Sub
    ''' <summary>
    ''' Returns the string "TRUE" when the fields are valid; any other return value is the message
    ''' shown to the user. The checks run in order, so if both fields are empty only the 'Ruc / C.I'
    ''' message appears.
    ''' </summary>
    Private Function CONTROLES()
        If txtcod.Text = "" Then
            Return "Campo Obligatorio 'Ruc / C.I'"
        ElseIf txtnom.Text = "" Then
            Return "Campo Obligatorio 'Nombre'"
        Else
            Return "TRUE"
        End If
    End Function
    Private Sub INSERT()
        Try
            OpenConexion()
            Dim limite As String = txtcre.Text
            ' An empty credit limit is sent as "0", and the Replace below removes periods, such as
            ' group separators added by txtcre_TextChanged, so "1.500" is sent as "1500".
            If limite = "" Then limite = "0"

            ' The VALUES list is positional, so its order must match the column order of the
            ' clientes table. Columns not set here get NULL or a literal, and the insert does not
            ' read cmbEST.
            Dim _query As String = "insert into clientes values(@ID,@NOMBRE,@DIRECCION,@CIUDAD,@TELEFONO,NULL,@USUARIO,NULL,@LIMITE,NULL, @LATITUD,@LONGITUD,@TIPO,'S',@CORREO,SYSDATETIME(),NULL)"
            _sqlcommand = New SqlCommand(_query, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@ID", txtcod.Text)
            _sqlcommand.Parameters.AddWithValue("@NOMBRE", txtnom.Text)
            _sqlcommand.Parameters.AddWithValue("@DIRECCION", txtdir.Text)
            _sqlcommand.Parameters.AddWithValue("@CIUDAD", txtciu.Text)
            _sqlcommand.Parameters.AddWithValue("@TELEFONO", txttel.Text)
            _sqlcommand.Parameters.AddWithValue("@USUARIO", Usuario)
            _sqlcommand.Parameters.AddWithValue("@LIMITE", limite.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@LATITUD", txtlat.Text)
            _sqlcommand.Parameters.AddWithValue("@LONGITUD", txtlong.Text)
            _sqlcommand.Parameters.AddWithValue("@TIPO", cmbTIP.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@CORREO", txtmail.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Datos Grabados Correctamente....")
            ' The form is cleared only after a successful insert, so a failed insert leaves the
            ' typed data in place.
            LIMPIAR()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' The connection is closed outside the Try, so this line runs after either the success
        ' path or a handled exception.
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Updates the row whose ID equals txtcod, which is disabled in list mode so the key cannot be
    ''' edited. Unlike INSERT, this writes cmbEST as the active flag and stamps the update date and
    ''' user. The form is not cleared afterwards.
    ''' </summary>
    Private Sub UPDATE_CLIENTE()
        Try
            OpenConexion()
            Dim limite As String = txtcre.Text
            If limite = "" Then limite = "0"
            Dim _query As String = "UPDATE CLIENTES SET nombre = @NOMBRE,direccion=@DIRECCION,ciudad =@CIUDAD,telefono=@TELEFONO,limite_credito=@LIMITE,latitud=@LATITUD,longitud=@LONGITUD,activo=@ACTIVO,CORREO=@CORREO,FECHA_UPDATE = SYSDATETIME(),USR_UPDATE = @USUARIO,TIPO = @TIPO where ID= @ID"
            _sqlcommand = New SqlCommand(_query, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@NOMBRE", txtnom.Text)
            _sqlcommand.Parameters.AddWithValue("@DIRECCION", txtdir.Text)
            _sqlcommand.Parameters.AddWithValue("@CIUDAD", txtciu.Text)
            _sqlcommand.Parameters.AddWithValue("@TELEFONO", txttel.Text)
            _sqlcommand.Parameters.AddWithValue("@LIMITE", limite.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@LATITUD", txtlat.Text)
            _sqlcommand.Parameters.AddWithValue("@LONGITUD", txtlong.Text)
            _sqlcommand.Parameters.AddWithValue("@ACTIVO", cmbEST.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@CORREO", txtmail.Text)
            _sqlcommand.Parameters.AddWithValue("@USUARIO", Usuario)
            _sqlcommand.Parameters.AddWithValue("@TIPO", cmbTIP.SelectedValue.ToString())
            _sqlcommand.Parameters.AddWithValue("@ID", txtcod.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Actualización Correcta....")
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    Private Sub DELETE_CLIENTE()
        Try

        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Switches to edit mode by filling the typed dataset and pointing the navigator at the binding
    ''' source. nvgList stays disabled until nvgNew clears txtcre's bindings, which keeps the Add
    ''' below from binding the Text property twice.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        navigatorCli.BindingSource = CLIENTESBindingSource
        CLIENTESTableAdapter.Fill(Me.DataSetClientes.CLIENTES)
        txtcre.DataBindings.Add(New Binding("text", CLIENTESBindingSource, "LIMITE_CREDITO"))
        btnG.Text = "Actualizar"
        nvgList.Enabled = False
        nvgNew.Enabled = True
        txtcod.Enabled = False

        ' Shows the search controls and the labels that LIMPIAR hides.
        txtfiltro.Visible = True
        txtfiltro.Text = ""
        lblbus.Visible = True
        btnbus.Visible = True
        picfiltro.Visible = True

        lbltextA.Visible = True
        lbltextU.Visible = True
        lblfecA.Visible = True
        lblUal.Visible = True
        lblFup.Visible = True
        lblusUP.Visible = True
    End Sub
    ''' <summary>
    ''' Resets the form to create mode; the "Crear" caption routes the next btnG click to INSERT.
    ''' </summary>
    Private Sub LIMPIAR()
        txtcod.Text = ""
        txtnom.Text = ""
        txtdir.Text = ""
        txtciu.Text = ""
        txttel.Text = ""
        txtcre.Text = ""
        txtmail.Text = ""
        txtlat.Text = ""
        txtlong.Text = ""
        txtcod.Enabled = True
        btnG.Text = "Crear"

        txtfiltro.Visible = False
        lblbus.Visible = False
        btnbus.Visible = False
        picfiltro.Visible = False
        lbltextA.Visible = False
        lbltextU.Visible = False
        lblfecA.Visible = False
        lblUal.Visible = False
        lblFup.Visible = False
        lblusUP.Visible = False

        txtcod.Focus()
    End Sub
    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click
        nvgNew.Enabled = False
        nvgList.Enabled = True
        ' Undoes nvgList_Click by detaching the navigator and removing txtcre's binding, so a
        ' later nvgList_Click can add it again.
        navigatorCli.BindingSource = Nothing
        txtcre.DataBindings.Clear()
        LIMPIAR()
    End Sub
    Private Sub txtcre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtcre.KeyPress
        NUMEROS(e)
    End Sub

    Private Sub btnbus_Click(sender As Object, e As EventArgs) Handles btnbus.Click
        ' ORDER BY 2 sorts by the second selected column, NOMBRE.
        Dim Consult As String = "Select  a.ID,NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A  ORDER BY 2"


        Dim obj As New listacliente(Consult, "SN")
        AddOwnedForm(obj)
        obj.ShowDialog()
        ' The list moves only when the picker reports _CLOS as False; the chosen code goes into
        ' txtfiltro and is then searched for.
        If obj._CLOS = False Then
            txtfiltro.Text = obj._CODIGO
            busqueda_cliente()
        End If

    End Sub
    Private Sub busqueda_cliente()

        ' Find looks for an exact match in the ID column; an unknown code returns -1 and the
        ' current position is kept. This needs the BindingSource set in nvgList_Click, and btnbus
        ' is only visible in that mode.
        Dim index As Integer = navigatorCli.BindingSource.Find("ID", txtfiltro.Text)
        If index >= 0 Then
            navigatorCli.BindingSource.Position = index
        End If
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub

    Private Sub txtcre_TextChanged(sender As Object, e As EventArgs) Handles txtcre.TextChanged
        If txtcre.Text = "" Then
            Exit Sub
        End If

        Dim vsub As String = txtcre.Text
        ' A non-numeric value such as "-" or a lone separator is left unformatted, since the
        ' implicit conversion to Double below would throw. NUMEROS filters keystrokes, but pasted
        ' text does not go through KeyPress.
        If Not IsNumeric(vsub) Then
            Exit Sub
        End If
        Dim vsu As Double = vsub
        ' FormatNumber with zero decimals adds group separators and rounds away any fraction; for
        ' example, "1500" becomes "1,500" or "1.500", depending on the culture. Assigning Text
        ' raises TextChanged again, but the formatted text then formats to itself, so no new
        ' change occurs.
        txtcre.Text = FormatNumber(vsu, 0)
        ' Assigning Text moves the caret to the start, so it is put back at the end to let typing
        ' continue.
        txtcre.Select(txtcre.Text.Length, 0)
    End Sub
End Class
