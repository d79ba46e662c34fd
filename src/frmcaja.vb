' Tracks one user's cash-register session in the APERTURA_CAJA table, where 'A' marks an open row
' and 'C' a closed one. On construction the theme is applied and then any open row for the user is
' loaded, which switches the main button into closing mode. That button either inserts a new open
' row or closes the current one and shows its report. The add button rewrites the opening amount
' of the loaded row. NRO_CAJA and fechaCaj expose the current register ID and date.
Imports System.Data.SqlClient
Public Class frmcaja
    Private _SQLCOMMAND As SqlCommand
    Private _sqlreader As SqlDataReader
    ''' <summary>
    ''' Set to the register ID when one is loaded or opened, and emptied on closing.
    ''' </summary>
    Public NRO_CAJA As String
    ''' <summary>
    ''' Holds a dd-MM-yyyy string whether it comes from the database or from today's date.
    ''' </summary>
    Public fechaCaj As String
    Public Sub New(ByVal USER As String)
        InitializeComponent()
        TEMA()
        ' TEMA runs first so the Firebrick colour set for an already open register overrides the
        ' themed button colour.
        CONTROL_CAJA()
    End Sub
    Private Sub CONTROL_CAJA()
        Try
            OpenConexion()
            Dim fecha As DateTime = DateTime.Now
            ' CONVERT style 105 yields dd-mm-yyyy, the same shape the Else branch builds from
            ' today's date. Only the first returned row is read.
            Dim SQLCMD As String = "SELECT ID_CAJA,CONVERT(VARCHAR,APERTURA,105) ,USR_ID,MONTO_INI FROM APERTURA_CAJA  WHERE USR_ID = @usr AND ESTADO = 'A'"
            _SQLCOMMAND = New SqlCommand(SQLCMD, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@usr", If(Usuario, ""))
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                txtcaj.Text = _sqlreader(0).ToString
                NRO_CAJA = txtcaj.Text
                fechaCaj = _sqlreader(1).ToString
                txtfA.Text = _sqlreader(1).ToString
                txtuser.Text = _sqlreader(2).ToString
                txtm.Text = _sqlreader(3).ToString
                ' This text sends later clicks of btnopen to the closing branch, because
                ' btnopen_Click inserts only when the text is "Abrir Caja".
                btnopen.Text = "Cerrar Caja"
                btnAdd.Visible = True
                btnopen.BackColor = Color.Firebrick
            Else
                txtfA.Text = fecha.ToString("dd-MM-yyyy")
                fechaCaj = fecha.ToString("dd-MM-yyyy")
                txtuser.Text = Usuario
                ' With no open row there is nothing for btnAdd to update.
                btnAdd.Visible = False
            End If
            _sqlreader.Close()
        Catch ex As Exception
            Call mensajeError(ex)
        End Try
        ' Runs after the Try block whether or not it failed.
        _Conexion.Close()
    End Sub
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            separator.LineColor = PURPLE
            btnAdd.BackColor = PURPLE
            btnopen.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            separator.LineColor = OSCURO
            btnAdd.BackColor = OSCURO_BTN
            btnopen.BackColor = OSCURO_BTN
        End If
    End Sub
    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub

    Private Sub btnopen_Click(sender As Object, e As EventArgs) Handles btnopen.Click
        Try
            OpenConexion()
            Dim mont As String = txtm.Text
            ' A blank amount is stored as 0.
            If mont = "" Then
                mont = "0"
            End If
            ' Any other text, such as "Cerrar Caja", closes the register whose ID is in txtcaj.
            If btnopen.Text = "Abrir Caja" Then
                Dim SQLCMD As String = "INSERT INTO APERTURA_CAJA VALUES(SYSDATETIME(),null,@usr,@monto,'A'); SELECT SCOPE_IDENTITY()"
                _SQLCOMMAND = New SqlCommand(SQLCMD, _Conexion)
                _SQLCOMMAND.Parameters.AddWithValue("@usr", If(Usuario, ""))
                _SQLCOMMAND.Parameters.AddWithValue("@monto", mont)
                ' The insert returns the new register number.
                txtcaj.Text = _SQLCOMMAND.ExecuteScalar().ToString
                frmprincial.muestraMSG("S", "Caja Abierta N° " & txtcaj.Text)
                NRO_CAJA = txtcaj.Text
                ' Disabling the button stops the same form from inserting a second row.
                btnopen.Enabled = False
            Else
                Dim SQLCMD As String = "UPDATE APERTURA_CAJA SET CIERRE = SYSDATETIME(),ESTADO = 'C' WHERE ID_CAJA = @caja"
                _SQLCOMMAND = New SqlCommand(SQLCMD, _Conexion)
                _SQLCOMMAND.Parameters.AddWithValue("@caja", txtcaj.Text)
                _SQLCOMMAND.ExecuteNonQuery()
                btnopen.Enabled = False
                btnAdd.Enabled = False
                frmprincial.muestraMSG("S", "Caja Cerrado.. N° " & txtcaj.Text)
                ' Only NRO_CAJA is cleared; txtcaj still holds the ID passed to the report.
                NRO_CAJA = ""
                IMPRESION_repote(txtcaj.Text)
                Close()
            End If
        Catch ex As Exception
            Call mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Errors while showing the report are reported, and the register stays closed.
    ''' </summary>
    Private Sub IMPRESION_repote(ByVal caja As String)
        Try
            ' Using disposes the report form once the modal dialog returns.
            Using reporte As New frmReportes_A4(caja, "CAJA")
                reporte.carga_formulario()
                reporte.ShowDialog()
            End Using
        Catch ex As Exception
            frmprincial.muestraMSG("E", "No se pudo imprimir la caja: " & ex.Message)
        End Try
    End Sub

    Private Sub txtm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtm.KeyPress
        ' Every key pressed in the amount box is passed to NUMEROS with its event arguments.
        NUMEROS(e)
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' The button is disabled before the update and is not re-enabled here, even if the
            ' update fails.
            btnAdd.Enabled = False
            OpenConexion()
            Dim SQLCMD As String = "UPDATE APERTURA_CAJA SET MONTO_INI = @monto WHERE ID_CAJA = @caja"
            _SQLCOMMAND = New SqlCommand(SQLCMD, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@monto", txtm.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@caja", txtcaj.Text)
            _SQLCOMMAND.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Actualización correcta..")
        Catch ex As Exception
            Call mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
End Class
