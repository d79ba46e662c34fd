''' <summary>
''' Records supplier timbrado entries: the user picks a supplier ID, fills in the remaining fields,
''' and saves one row to TIMBRADO_PROVEEDOR. The ID can be typed and confirmed with Enter, or chosen
''' in a listacliente dialog, and both routes go through BUSCA_PROVEEDOR to fill in the name. One
''' calendar serves both date boxes, and the campo field decides which box receives the selection.
''' btnG checks the fields with control_campos, and while its text is "Crear" it inserts the row.
''' List mode fills the dataset and binds two text boxes to it, and New mode removes those bindings
''' and clears the form.
''' </summary>
Public Class frmTimbradoProv
    ''' <summary>
    ''' Set by the two date buttons: "E" sends the calendar selection to the start-date box, and any
    ''' other value, including the initial Nothing, sends it to the end-date box.
    ''' </summary>
    Dim campo As String
    Private Sub btndateV_Click(sender As Object, e As EventArgs) Handles btndateV.Click
        campo = "E"
        calendar.Visible = True

    End Sub

    Private Sub IconButton1_Click(sender As Object, e As EventArgs) Handles IconButton1.Click
        campo = "F"
        calendar.Visible = True
    End Sub

    Private Sub calendar_DateSelected(sender As Object, e As DateRangeEventArgs) Handles calendar.DateSelected
        If campo = "E" Then
            ' The selected Date is converted implicitly to text using the current culture's
            ' format.
            txtfini.Text = calendar.SelectionStart
        Else
            txtfin.Text = calendar.SelectionStart
        End If
        calendar.Visible = False
    End Sub
#Region "Buscar proveedor"
    ''' <summary>
    ''' Shared by the lookup and the insert, and replaced on every call.
    ''' </summary>
    Private _sqlcommand As SqlClient.SqlCommand
    Private _sqlreader As SqlClient.SqlDataReader
    Private Sub BUSCA_PROVEEDOR()
        Try
            OpenConexion()
            Dim sql As String = "select NOMBRE FROM CLIENTES WHERE TIPO = 'P' AND ID = @ID"
            _sqlcommand = New SqlClient.SqlCommand(sql, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@ID", txtpro.Text)
            _sqlreader = _sqlcommand.ExecuteReader
            ' Read succeeds only when a CLIENTES row has this ID and TIPO 'P'; its NOMBRE fills
            ' the name box.
            If _sqlreader.Read Then
                txtnom.Text = _sqlreader(0)
                txttimbrado.Focus()
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado")
                ' Clearing the ID on a miss makes control_campos reject a save until a valid
                ' supplier is entered.
                txtpro.Text = ""
                txtpro.Focus()
            End If
            _sqlreader.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Placed after the Try block so the connection is closed even when the query throws.
        _Conexion.Close()
    End Sub
    Private Sub txtpro_KeyDown(sender As Object, e As KeyEventArgs) Handles txtpro.KeyDown
        If e.KeyData = Keys.Enter Then
            BUSCA_PROVEEDOR()
        End If
    End Sub
#End Region

#Region "Save Data"
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        Dim msg As String = control_campos()
        ' control_campos returns the literal "TRUE" on success; any other string is the first
        ' error message found.
        If (msg = "TRUE") Then
            If btnG.Text = "Crear" Then
                INSERT_DATA()
            Else

            End If
        Else
            frmprincial.muestraMSG("E", msg)

        End If
    End Sub

    Private Sub INSERT_DATA()
        Try
            OpenConexion()
            ' The values are positional, so the table's column order must match these seven
            ' parameters.
            Dim sql As String = "insert into TIMBRADO_PROVEEDOR values(@PRO,@NOM,@TIM,@EST,@PE,@FINI,@FIN)"
            _sqlcommand = New SqlClient.SqlCommand(sql, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@PRO", txtpro.Text)
            _sqlcommand.Parameters.AddWithValue("@NOM", txtnom.Text)
            _sqlcommand.Parameters.AddWithValue("@TIM", txttimbrado.Text)
            _sqlcommand.Parameters.AddWithValue("@EST", txtest.Text)
            _sqlcommand.Parameters.AddWithValue("@PE", txtpe.Text)
            ' Both dates are sent as the text shown in the boxes, not as Date values.
            _sqlcommand.Parameters.AddWithValue("@FINI", txtfini.Text)
            _sqlcommand.Parameters.AddWithValue("@FIN", txtfin.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Registro existoso..")
            ' limpiar also sets btnG back to "Crear", so the next save inserts again.
            limpiar()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    Private Sub limpiar()
        Try
            txtpro.Text = ""
            txtnom.Text = ""
            txttimbrado.Text = ""
            txtpe.Text = ""
            txtest.Text = ""
            txtfin.Text = ""
            txtfini.Text = ""
            btnG.Text = "Crear"
            txtpro.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
#End Region
    'EVENTO DE VALIDACION
    Private Function control_campos()
        ' Fields are checked top to bottom, and only the first empty one is reported. An empty
        ' name means the supplier lookup did not succeed.
        If txtpro.Text = "" Then : Return "Ingrese codigo de proveedor"
        ElseIf txtnom.Text = "" Then : Return "el codigo ingresado corresponde a un proveedor registrado"
        ElseIf txttimbrado.Text = "" Then : Return "Ingrese el timbrado"
        ElseIf txtpe.Text = "" Then : Return "Ingrese el punto de emisión"
        ElseIf txtest.Text = "" Then : Return "Ingrese el establecimiento"
        ElseIf txtfini.Text = "" Then : Return "Ingrese fecha de inicio"
        ElseIf txtfin.Text = "" Then : Return "Ingrese fecha final"
        End If
        Return "TRUE"
    End Function
    'NAVEGADOR

    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        ' The List button is disabled afterwards because adding a second binding for the same Text
        ' property would throw.
        navigatorTimProv.BindingSource = TIMBRADOPROVEEDORBindingSource
        Me.TIMBRADO_PROVEEDORTableAdapter.Fill(Me.DatasetTimbradoProv.TIMBRADO_PROVEEDOR)


        txtpro.DataBindings.Add(New Binding("text", TIMBRADOPROVEEDORBindingSource, "PROVEEDOR"))
        txttimbrado.DataBindings.Add(New Binding("text", TIMBRADOPROVEEDORBindingSource, "TIMBRADO"))
        nvgList.Enabled = False
        nvgNew.Enabled = True
        btnG.Text = "Actualizar"

    End Sub

    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click
        nvgList.Enabled = True
        nvgNew.Enabled = False
        navigatorTimProv.BindingSource = Nothing
        ' Removing the bindings lets a later List click add them again without conflict.
        txtpro.DataBindings.Clear()
        txttimbrado.DataBindings.Clear()
        limpiar()
    End Sub

    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click
        Dim ventana As New listacliente("select ID,NOMBRE,DIRECCION,CIUDAD from CLIENTES WHERE TIPO = 'P'", "P")
        AddOwnedForm(ventana)
        ventana.ShowDialog()
        ' _CLOS is False only when the dialog returned a choice; the lookup then checks the ID and
        ' fills in the name.
        If ventana._CLOS = False Then
            txtpro.Text = ventana._CODIGO
            BUSCA_PROVEEDOR()
        End If
    End Sub
    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub
    Public Sub activa_close()
        closep.Visible = True
    End Sub

    Private Sub frmTimbradoProv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
    End Sub
    Private Sub TEMA()
        ' Any other theme value leaves btnG's designer color unchanged.
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
        End If
    End Sub
End Class
