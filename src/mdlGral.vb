' Shared module for the whole application. It holds global state (the open connection, the current
' user, form references and theme colors), ties the install to the machine's baseboard serial
' stored in settings, and opens SQL Server connections built from settings. It also loads the
' current user's insert/update/delete flags for one form, filters key presses, and recolors the
' main form. Usuario must be set before PERMISOS is called, and frmprincial must be assigned
' before TEMA_PRI runs. PERMISOS opens _Conexion through OpenConexion and closes it again before
' returning.
Imports System.Data.SqlClient
Imports System.Management
Module mdlGral
    ''' <summary>
    ''' Replaced by a new SqlConnection on every OpenConexion call, so a caller must not hold an
    ''' earlier instance and expect it to stay open after PERMISOS runs.
    ''' </summary>
    Public _Conexion As SqlConnection
    Private _SQLCOMMAND As SqlCommand
    Private _SQLREADER As SqlDataReader
    Public frmprincial As frmPrincipal
    Public FRMLIC As frmlicencia
    Public login As frmLogin
    Public Usuario As String
    Public nomUsuario As String
    ''' <summary>
    ''' TEMA_PRI reads OSCURO and BLUE_MENU from these fields, while its purple branch uses its own
    ''' inline RGB value.
    ''' </summary>
    Public PURPLE As Color = Color.FromArgb(130, 85, 190)
    Public OSCURO As Color = Color.FromArgb(64, 64, 64)
    Public OSCURO_BTN As Color = Color.FromArgb(0, 172, 193)
    Public BLUE As Color = Color.SteelBlue
    Public BLUE_MENU As Color = Color.FromArgb(45, 99, 145)

    '*************permisos**************
    Public PERMISO As ArrayList

    '************serial*****************
    Private BaseBoard As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard")
    ''' <summary>
    ''' Overwritten with the first baseboard returned by each controlSerial or RegistraSerial call.
    ''' </summary>
    Private BoardInfo As New ManagementObject
    ''' <summary>
    ''' Queries WMI for the baseboard, takes the first result and returns True only when its
    ''' SerialNumber equals the stored serial setting. Nothing here catches errors, so an empty
    ''' result (index 0) or a WMI failure reaches the caller, unlike in RegistraSerial.
    ''' </summary>
    Public Function controlSerial() As Boolean
        Dim Blist As ManagementObjectCollection = BaseBoard.Get()
        BoardInfo = Blist.Cast(Of ManagementObject)()(0)
        If My.Settings.serial = BoardInfo.Properties("SerialNumber").Value Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Stores the current board's serial and persists it with Save, so later controlSerial calls on
    ''' this same machine return True.
    ''' </summary>
    Public Sub RegistraSerial()
        'GUARDA SERIAL DE LA MAQUINA
        Try
            Dim Blist As ManagementObjectCollection = BaseBoard.Get
            BoardInfo = Blist.Cast(Of ManagementObject)()(0)
            My.Settings.serial = BoardInfo.Properties("SerialNumber").Value
            My.Settings.Save()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Builds a SQL authentication string from the server, database, user and pass settings. If
    ''' Open throws, the error is shown and _Conexion is left holding the new, unopened connection,
    ''' so callers continue with a closed connection.
    ''' </summary>
    Public Sub OpenConexion()
        Try
            _Conexion = New SqlConnection("Data Source=" & My.Settings.server & ";Initial Catalog=" & My.Settings.database & ";User ID=" & My.Settings.user & ";Password=" & My.Settings.pass & "")
            _Conexion.Open()
        Catch ex As Exception
            MessageBox.Show("Error Obtenido" & ex.Message, "Mensaje de Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub mensajeError(EX As Exception)
        MessageBox.Show("Error Obtenido" & EX.Message, "Mensaje de Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Returns, as an untyped ArrayList, three values in the order INSERT_, UPDATE_, DELETE_ for
    ''' the current user and the given form, and also leaves them in PERMISO. If no row matches, all
    ''' three are "N". On an exception the message is shown and the list is returned with whatever
    ''' was added before the failure, possibly empty.
    ''' </summary>
    Public Function PERMISOS(FORMU As String)
        PERMISO = New ArrayList
        Try
            OpenConexion()
            Dim SELECTAR As String = "SELECT INSERT_,UPDATE_,DELETE_ FROM PERMISOS WHERE USR_ID = @USR_ID AND FORM_ID=@FORM_ID"
            _SQLCOMMAND = New SqlCommand(SELECTAR, _Conexion)
            ' A Nothing user or form is sent as DBNull. An equality test against NULL matches no
            ' row, so those calls fall into the "N" defaults.
            _SQLCOMMAND.Parameters.AddWithValue("@USR_ID", If(Usuario, CObj(DBNull.Value)))
            _SQLCOMMAND.Parameters.AddWithValue("@FORM_ID", If(FORMU, CObj(DBNull.Value)))
            _SQLREADER = _SQLCOMMAND.ExecuteReader()
            ' Only the first matching row is used, even if duplicates exist for the same user and
            ' form.
            If _SQLREADER.Read() Then
                PERMISO.Add(_SQLREADER.Item(0))
                PERMISO.Add(_SQLREADER.Item(1))
                PERMISO.Add(_SQLREADER.Item(2))
                ' The row path closes the reader and connection here because it returns early and
                ' skips the cleanup below.
                _SQLREADER.Close()
                _Conexion.Close()
                Return PERMISO
            Else
                PERMISO.Add("N")
                PERMISO.Add("N")
                PERMISO.Add("N")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Cleanup for the no-row and exception paths. The Nothing checks cover a failure before
        ' the reader or connection was created.
        If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        If _Conexion IsNot Nothing Then _Conexion.Close()
        Return PERMISO
    End Function
    ''' <summary>
    ''' Meant for a KeyPress handler. The result is carried in e.Handled, and the return value is
    ''' always False. Digits, control keys such as Backspace, and separators such as space get
    ''' through. For example, '7' passes, while 'a' and '.' are blocked, because '.' is punctuation
    ''' rather than a separator.
    ''' </summary>
    Public Function NUMEROS(e As KeyPressEventArgs)

        If Char.IsNumber(e.KeyChar) Then

            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then

            e.Handled = False
        ElseIf Char.IsSeparator(e.KeyChar) Then

            e.Handled = False
        Else
            e.Handled = True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Same filter as NUMEROS but for letters. For example, 'ñ' and space pass, while '3' is
    ''' blocked.
    ''' </summary>
    Public Sub LETRAS(e As KeyPressEventArgs)

        If Char.IsLetter(e.KeyChar) Then

            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then

            e.Handled = False
        ElseIf Char.IsSeparator(e.KeyChar) Then

            e.Handled = False

        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Chooses a color from My.Settings.tema: "PURPLE" uses RGB(99,29,155), "OSCURO" uses OSCURO,
    ''' and any other value, including an unset one, falls to BLUE_MENU. Each branch paints the same
    ''' list of controls, so a control added to the main menu must be added to all three branches.
    ''' </summary>
    Public Sub TEMA_PRI()
        If My.Settings.tema = "PURPLE" Then
            frmprincial.panelfondo.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.panelInterno.BackColor = Color.FromArgb(99, 29, 155)
            ' All four gradient corners get the panel color, so the interior panel renders as a
            ' flat fill rather than a gradient.
            frmprincial.panelInterno.GradientBottomLeft = Color.FromArgb(99, 29, 155)
            frmprincial.panelInterno.GradientBottomRight = Color.FromArgb(99, 29, 155)
            frmprincial.panelInterno.GradientTopLeft = Color.FromArgb(99, 29, 155)
            frmprincial.panelInterno.GradientTopRight = Color.FromArgb(99, 29, 155)
            frmprincial.btndasb.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnven.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnCom.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnSN.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnpag.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnInv.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnrep.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.btnAdm.BackColor = Color.FromArgb(99, 29, 155)

            frmprincial.panelVen.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.Button3.BackColor = Color.FromArgb(99, 29, 155) 'FATURA VENTA
            frmprincial.Button4.BackColor = Color.FromArgb(99, 29, 155) 'FORMA VENTA/PEDIDO
            frmprincial.Button16.BackColor = Color.FromArgb(99, 29, 155) 'clientes

            frmprincial.panelCom.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.Button7.BackColor = Color.FromArgb(99, 29, 155) 'factura de compras
            frmprincial.panelPag.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.Button11.BackColor = Color.FromArgb(99, 29, 155) 'factura de pagos
            frmprincial.Button10.BackColor = Color.FromArgb(99, 29, 155) 'factura de pagos

            frmprincial.Button1.BackColor = Color.FromArgb(99, 29, 155) 'proveedores

            frmprincial.panelInv.BackColor = Color.FromArgb(99, 29, 155)
            frmprincial.Button19.BackColor = Color.FromArgb(99, 29, 155) 'inventarios

            'reportes:
            frmprincial.Button18.BackColor = Color.FromArgb(99, 29, 155)
        ElseIf My.Settings.tema = "OSCURO" Then
            ' Dark theme. It assigns the same controls as the purple branch, in the same order.
            frmprincial.panelfondo.BackColor = OSCURO
            frmprincial.panelInterno.BackColor = OSCURO
            frmprincial.panelInterno.GradientBottomLeft = OSCURO
            frmprincial.panelInterno.GradientBottomRight = OSCURO
            frmprincial.panelInterno.GradientTopLeft = OSCURO
            frmprincial.panelInterno.GradientTopRight = OSCURO
            frmprincial.btndasb.BackColor = OSCURO
            frmprincial.btnven.BackColor = OSCURO
            frmprincial.btnCom.BackColor = OSCURO
            frmprincial.btnSN.BackColor = OSCURO
            frmprincial.btnpag.BackColor = OSCURO
            frmprincial.btnInv.BackColor = OSCURO
            frmprincial.btnrep.BackColor = OSCURO
            frmprincial.btnAdm.BackColor = OSCURO

            frmprincial.panelVen.BackColor = OSCURO
            frmprincial.Button3.BackColor = OSCURO 'FATURA VENTA
            frmprincial.Button4.BackColor = OSCURO 'FORMA VENTA/PEDIDO
            frmprincial.Button16.BackColor = OSCURO 'clientes

            frmprincial.panelCom.BackColor = OSCURO
            frmprincial.Button7.BackColor = OSCURO 'factura de compras
            frmprincial.panelPag.BackColor = OSCURO
            frmprincial.Button11.BackColor = OSCURO 'factura de pagos
            frmprincial.Button10.BackColor = OSCURO 'factura de pagos

            frmprincial.Button1.BackColor = OSCURO 'proveedores

            frmprincial.panelInv.BackColor = OSCURO
            frmprincial.Button19.BackColor = OSCURO 'inventarios

            'reportes:
            frmprincial.Button18.BackColor = OSCURO

        Else
            ' Default branch, reached for "BLUE" or any unrecognized theme name.
            frmprincial.panelfondo.BackColor = BLUE_MENU
            frmprincial.panelInterno.BackColor = BLUE_MENU
            frmprincial.panelInterno.GradientBottomLeft = BLUE_MENU
            frmprincial.panelInterno.GradientBottomRight = BLUE_MENU
            frmprincial.panelInterno.GradientTopLeft = BLUE_MENU
            frmprincial.panelInterno.GradientTopRight = BLUE_MENU
            frmprincial.btndasb.BackColor = BLUE_MENU
            frmprincial.btnven.BackColor = BLUE_MENU
            frmprincial.btnCom.BackColor = BLUE_MENU
            frmprincial.btnSN.BackColor = BLUE_MENU
            frmprincial.btnpag.BackColor = BLUE_MENU
            frmprincial.btnInv.BackColor = BLUE_MENU
            frmprincial.btnrep.BackColor = BLUE_MENU
            frmprincial.btnAdm.BackColor = BLUE_MENU

            frmprincial.panelVen.BackColor = BLUE_MENU
            frmprincial.Button3.BackColor = BLUE_MENU 'FATURA VENTA
            frmprincial.Button4.BackColor = BLUE_MENU 'FORMA VENTA/PEDIDO
            frmprincial.Button16.BackColor = BLUE_MENU 'clientes

            frmprincial.panelCom.BackColor = BLUE_MENU
            frmprincial.Button7.BackColor = BLUE_MENU 'factura de compras
            frmprincial.panelPag.BackColor = BLUE_MENU
            frmprincial.Button11.BackColor = BLUE_MENU 'factura de pagos
            frmprincial.Button10.BackColor = BLUE_MENU 'factura de pagos

            frmprincial.Button1.BackColor = BLUE_MENU 'proveedores

            frmprincial.panelInv.BackColor = BLUE_MENU
            frmprincial.Button19.BackColor = BLUE_MENU 'inventarios

            'reportes:
            frmprincial.Button18.BackColor = BLUE_MENU
        End If

    End Sub


End Module
