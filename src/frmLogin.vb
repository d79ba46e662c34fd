Imports System.Data.SqlClient

''' <summary>
''' The first window: checks user and password against USUARIO and opens the main window.
''' Application.Run() has no main form, so closing this one ends the program.
''' </summary>
Public Class frmLogin
    Private _sqlcommand As SqlCommand
    Private _sqlreader As SqlDataReader
    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnIngresar.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnIngresar.BackColor = OSCURO
        End If
        txtusr.Focus()
    End Sub

    Private Sub btnIngresar_Click(sender As Object, e As EventArgs) Handles btnIngresar.Click
        lblmsg.Text = ""
        If txtusr.Text = "" Or txtpass.Text = "" Then
            lblmsg.Text = "Ingrese usuario y contraseña"
            Return
        End If
        Dim usr As String = Nothing
        Dim nom As String = Nothing
        Try
            OpenConexion()
            ' PASS holds PWDENCRYPT(password); PWDCOMPARE checks the typed one against it.
            _sqlcommand = New SqlCommand("SELECT USR_ID, USR_NAME FROM USUARIO WHERE USR_ID = @usr AND PWDCOMPARE(@pass, PASS) = 1", _Conexion)
            _sqlcommand.Parameters.AddWithValue("@usr", txtusr.Text)
            _sqlcommand.Parameters.AddWithValue("@pass", txtpass.Text)
            _sqlreader = _sqlcommand.ExecuteReader()
            If _sqlreader.Read() Then
                usr = _sqlreader.Item(0).ToString
                nom = _sqlreader.Item(1).ToString
            End If
            _sqlreader.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Closed before frmPrincipal opens, since it replaces the shared connection.
        If _Conexion IsNot Nothing Then _Conexion.Close()
        If usr Is Nothing Then
            lblmsg.Text = "Usuario o contraseña incorrectos"
            txtpass.Text = ""
            txtpass.Focus()
            Return
        End If
        frmprincial = New frmPrincipal(usr, nom)
        frmprincial.Show()
        Me.Hide()
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Close()
    End Sub

    Private Sub frmLogin_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub
End Class
