' A Windows Forms screen that creates users, edits a user's name and per-form permission flags,
' and resets passwords, working against the USUARIO and PERMISOS tables. On load it applies the
' theme colours and fills the grid with a fixed list of forms, all unchecked, in "Crear" mode. A
' search (Enter in the id box or the search button) reads the user, then its permission rows, and
' switches btnG to "Actualizar" while recording the loaded id. Each database routine calls
' OpenConexion on the shared _Conexion and closes it when done, and all share _sqlcommand and
' _SQLREADER.
Imports System.Data.SqlClient

Public Class frmUser
    Private _sqlcommand As SqlCommand
    Private _SQLREADER As SqlDataReader
    ''' <summary>
    ''' Id of the user last loaded by BUSCA_PERMISO; btnG_Click only allows an update while txtusr
    ''' still holds this id. It starts empty and valores_inicial does not reset it.
    ''' </summary>
    Private _usrCargado As String = ""
    Private Sub frmUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            TEMA()
            valores_inicial()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Only the two theme names shown change colours; any other setting value leaves the designer
    ''' colours.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
            btnclear.BackColor = PURPLE
            btnReset.BackColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
            btnclear.BackColor = OSCURO
            btnReset.BackColor = OSCURO
            gridDet.HeaderBgColor = OSCURO
        End If
    End Sub
    ''' <summary>
    ''' Returns the screen to create mode. Rows.Add appends, so callers clear the grid before
    ''' calling this. The column order (form id, description, insert, update, delete) must match the
    ''' cell indices read in insert and update_ and the order BUSCA_PERMISO adds.
    ''' </summary>
    Private Sub valores_inicial()
        Try
            txtNom.Text = ""
            txtusr.Text = ""
            txtpass.Text = ""
            gridDet.Rows.Add("frmSocioNegocio", "Maestro de Socios", False, False, False)
            gridDet.Rows.Add("frmPedidos", "Pedido de Cliente", False, False, False)
            gridDet.Rows.Add("frmVentasC", "Venta Directa", False, False, False)
            gridDet.Rows.Add("frmVentasFactura", "Factura de Ventas", False, False, False)
            gridDet.Rows.Add("frmcompras", "Factura de Proveedor", False, False, False)
            gridDet.Rows.Add("frmDashboard", "Dashboard", False, False, False)
            gridDet.Rows.Add("frmpagosEfectuado", "Pagos Efectuados", False, False, False)
            gridDet.Rows.Add("FrmRecibos", "Pagos Recibidos", False, False, False)
            gridDet.Rows.Add("frmArticulos", "Maestro de Articulos", False, False, False)
            gridDet.Rows.Add("frmEnt_Articulos", "Entrada de Articulos", False, False, False)
            gridDet.Rows.Add("frmAdmin", "Administración", False, False, False)
            gridDet.Rows.Add("frmListaReport", "Reportes", False, False, False)
            btnReset.Visible = False
            btnclear.Visible = False
            btnG.Text = "Crear"
            txtusr.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The mode is chosen by the button text. Example: after loading "ana", typing "juan" in the id
    ''' box makes txtusr differ from _usrCargado, so an error is shown instead of writing ana's grid
    ''' onto juan.
    ''' </summary>
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        If btnG.Text = "Crear" Then
            insert()
        ElseIf txtusr.Text <> _usrCargado Then
            frmprincial.muestraMSG("E", "Busque el usuario antes de actualizar")
        Else
            update_()
        End If
    End Sub
    ''' <summary>
    ''' Writes the user row and one PERMISOS row per grid row in a single transaction, so a failure
    ''' part way leaves no user without permissions. PWDENCRYPT hashes the password on the server,
    ''' so the plain text is only sent as a parameter.
    ''' </summary>
    Private Sub insert()
        Dim tran As SqlTransaction = Nothing
        Try
            OpenConexion()
            Dim CAMPOS As String = control_campos()
            If CAMPOS = "TRUE" Then
                Dim _sql As String = "INSERT INTO USUARIO VALUES(@usr,@nom,PWDENCRYPT(@pass))"
                tran = _Conexion.BeginTransaction()
                _sqlcommand = New SqlCommand(_sql, _Conexion, tran)
                _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
                _sqlcommand.Parameters.AddWithValue("@nom", txtNom.Text)
                _sqlcommand.Parameters.AddWithValue("@pass", txtpass.Text)
                _sqlcommand.ExecuteNonQuery()
                For indice = 0 To gridDet.Rows.Count - 1
                    Dim vform As String = gridDet.Rows(indice).Cells(0).Value
                    Dim vdesc As String = gridDet.Rows(indice).Cells(1).Value
                    ' Cell values are read as strings, so a checked box becomes "True" and
                    ' anything else, including an unset cell, maps to "N" below.
                    Dim vInsert As String = gridDet.Rows(indice).Cells(2).Value
                    Dim vUpdate As String = gridDet.Rows(indice).Cells(3).Value
                    Dim vDelete As String = gridDet.Rows(indice).Cells(4).Value
                    If vInsert = "True" Then
                        vInsert = "Y"
                    Else
                        vInsert = "N"
                    End If
                    If vUpdate = "True" Then
                        vUpdate = "Y"
                    Else
                        vUpdate = "N"
                    End If
                    If vDelete = "True" Then
                        vDelete = "Y"
                    Else
                        vDelete = "N"
                    End If
                    ' This INSERT gives no column list, so the values are placed in the table's
                    ' column order.
                    Dim _sqlpermiso As String = "INSERT INTO PERMISOS values(@usr,@form,@desc,@ins,@upd,@del)"
                    _sqlcommand = New SqlCommand(_sqlpermiso, _Conexion, tran)
                    _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
                    _sqlcommand.Parameters.AddWithValue("@form", If(vform, ""))
                    _sqlcommand.Parameters.AddWithValue("@desc", If(vdesc, ""))
                    _sqlcommand.Parameters.AddWithValue("@ins", vInsert)
                    _sqlcommand.Parameters.AddWithValue("@upd", vUpdate)
                    _sqlcommand.Parameters.AddWithValue("@del", vDelete)
                    _sqlcommand.ExecuteNonQuery()
                Next
                ' Commit happens only after every grid row is inserted; the grid is then cleared
                ' before valores_inicial refills it.
                tran.Commit()
                frmprincial.muestraMSG("S", "Registro de usuario correcto " + txtusr.Text + "...")
                gridDet.Rows.Clear()
                valores_inicial()
            Else
                frmprincial.muestraMSG("E", CAMPOS)
            End If
        Catch ex As Exception
            ' tran is Nothing when the failure came before BeginTransaction, and its Connection is
            ' Nothing once it has committed, so an error raised after Commit does not attempt a
            ' rollback.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        ' Runs after both success and failure because it is outside the Try.
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Unlike insert, there is no transaction: each statement stands alone, so an error mid-loop
    ''' keeps the rows already updated. The password is not written here. Each permission row is
    ''' matched by user and form id; a grid row with no matching PERMISOS row updates nothing, and
    ''' the affected count is not checked.
    ''' </summary>
    Private Sub update_()
        Try
            OpenConexion()
            ' After a search txtpass holds "****", which satisfies the password check here.
            Dim CAMPOS As String = control_campos() 'llamado a la función control de campos 
            If CAMPOS = "TRUE" Then
                Dim _sql As String = "update USUARIO set USR_NAME = @nom WHERE USR_ID = @usr"
                _sqlcommand = New SqlCommand(_sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@nom", txtNom.Text)
                _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
                _sqlcommand.ExecuteNonQuery()
                For indice = 0 To gridDet.Rows.Count - 1


                    Dim vform As String = gridDet.Rows(indice).Cells(0).Value
                    Dim vdesc As String = gridDet.Rows(indice).Cells(1).Value
                    Dim vInsert As String = gridDet.Rows(indice).Cells(2).Value
                    Dim vUpdate As String = gridDet.Rows(indice).Cells(3).Value
                    Dim vDelete As String = gridDet.Rows(indice).Cells(4).Value
                    If vInsert = "True" Then
                        vInsert = "Y"
                    Else
                        vInsert = "N"
                    End If
                    If vUpdate = "True" Then
                        vUpdate = "Y"
                    Else
                        vUpdate = "N"
                    End If
                    If vDelete = "True" Then
                        vDelete = "Y"
                    Else
                        vDelete = "N"
                    End If
                    Dim _sqlpermiso As String = "UPDATE PERMISOS SET INSERT_ = @ins,UPDATE_ = @upd,DELETE_ =@del WHERE USR_ID = @usr AND FORM_ID= @form"
                    _sqlcommand = New SqlCommand(_sqlpermiso, _Conexion)
                    _sqlcommand.Parameters.AddWithValue("@ins", vInsert)
                    _sqlcommand.Parameters.AddWithValue("@upd", vUpdate)
                    _sqlcommand.Parameters.AddWithValue("@del", vDelete)
                    _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
                    _sqlcommand.Parameters.AddWithValue("@form", If(vform, ""))
                    _sqlcommand.ExecuteNonQuery()

                Next
                frmprincial.muestraMSG("S", "Actualización correcta...")
            Else
                frmprincial.muestraMSG("E", CAMPOS)
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Returns "TRUE" when valid, otherwise the message for the first empty field, checked in the
    ''' order id, name, password.
    ''' </summary>
    Private Function control_campos()
        Try
            If txtusr.Text = "" Then
                Return "Campo obligatorio 'Id Usuario'"
            ElseIf txtNom.Text = "" Then
                Return "Campo obligatorio 'Nombre'"
            ElseIf txtpass.Text = "" Then
                Return "Campo obligatorio 'Contraseña'"
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return "TRUE"
    End Function

    Private Sub txtusr_KeyDown(sender As Object, e As KeyEventArgs) Handles txtusr.KeyDown
        ' Enter in the id box runs the same search as the search button.
        If (e.KeyData = Keys.Enter) Then
            BUSCA_USR()
        End If
    End Sub
    ''' <summary>
    ''' When no row matches, the form is left unchanged and stays in its current mode.
    ''' </summary>
    Private Sub BUSCA_USR()
        Try
            OpenConexion()
            Dim _consult As String
            _consult = "SELECT * FROM USUARIO WHERE USR_ID = @usr"
            _sqlcommand = New SqlCommand(_consult, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
            _SQLREADER = _sqlcommand.ExecuteReader()
            If _SQLREADER.Read() = True Then
                txtusr.Text = _SQLREADER.Item(0)
                txtNom.Text = _SQLREADER.Item(1)
                ' The stored hash is never shown; "****" is a placeholder that btnReset rejects,
                ' so a reset needs a newly typed password.
                txtpass.Text = "****"
                ' The reader must be closed before BUSCA_PERMISO, which reuses _SQLREADER and the
                ' same connection to open a new reader.
                _SQLREADER.Close()
                BUSCA_PERMISO()
            End If
        Catch ex As Exception
            mensajeError(ex)
            If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Replaces the grid contents with the user's PERMISOS rows, reading the form id and
    ''' description from columns 2 and 3 and the flags from 4 to 6, where "Y" means checked. After
    ''' the read it switches to update mode and records _usrCargado.
    ''' </summary>
    Private Sub BUSCA_PERMISO()
        Try
            Try
                OpenConexion()
                Dim _consult As String
                _consult = "SELECT * FROM PERMISOS WHERE USR_ID = @usr"
                _sqlcommand = New SqlCommand(_consult, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
                _SQLREADER = _sqlcommand.ExecuteReader()
                ' Cleared only after the query succeeds, so a failed ExecuteReader leaves the
                ' previous rows in the grid.
                gridDet.Rows.Clear()
                While _SQLREADER.Read = True
                    Dim vinsert As Boolean = False
                    Dim vupdate As Boolean = False
                    Dim vdelete As Boolean = False

                    If _SQLREADER.Item(4) = "Y" Then
                        vinsert = True
                    End If
                    If _SQLREADER.Item(5) = "Y" Then
                        vupdate = True
                    End If
                    If _SQLREADER.Item(6) = "Y" Then
                        vdelete = True
                    End If
                    gridDet.Rows.Add(_SQLREADER.Item(2), _SQLREADER.Item(3), vinsert, vupdate, vdelete)
                End While
                ' This runs even when the user has no permission rows, leaving an empty grid in
                ' update mode.
                btnG.Text = "Actualizar"
                _usrCargado = txtusr.Text
                btnReset.Visible = True
                btnclear.Visible = True
            Catch ex As Exception
                mensajeError(ex)
            End Try
            ' Sits outside the inner Try so the reader and connection are closed after a read
            ' error too; if ExecuteReader itself failed, the outer Try reports the error raised
            ' here.
            _SQLREADER.Close()
            _Conexion.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click
        BUSCA_USR()
    End Sub

    ''' <summary>
    ''' Clears first because valores_inicial appends the fixed rows.
    ''' </summary>
    Private Sub btnclear_Click(sender As Object, e As EventArgs) Handles btnclear.Click
        gridDet.Rows.Clear()
        valores_inicial()
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Rejects both an empty box and the "****" placeholder set by a search.
        If txtpass.Text = "" OrElse txtpass.Text = "****" Then
            frmprincial.muestraMSG("E", "Campo obligatorio 'Contraseña'")
            Return
        End If
        Try
            OpenConexion()
            ' The password is hashed on the server with PWDENCRYPT, the same way insert stores it.
            _sqlcommand = New SqlCommand("update USUARIO SET PASS = PWDENCRYPT(@pass) WHERE USR_ID = @usr", _Conexion)
            _sqlcommand.Parameters.AddWithValue("@pass", txtpass.Text)
            _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Contraseña Actualizada")
            ' After a successful reset the screen goes back to create mode, and a further update
            ' needs a new search.
            gridDet.Rows.Clear()
            valores_inicial()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
End Class
