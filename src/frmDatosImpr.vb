' Edits a single company-data record in DATOS_SOCIEDAD and the logo shown with it. On load the
' form applies a colour theme from settings, fills the five text boxes from the first row read,
' and shows the logo from the imagenes folder. The save button requires the three header boxes,
' then asks control_insert whether a row exists to choose between update1 and insert. Every
' database method opens the shared _Conexion, reuses the form-level _Sqlcommand and _Sqlreader
' fields, and closes the connection after its Try block, so each call has to finish before the
' next one opens it.
Imports System.Data.SqlClient
Public Class frmDatosImpr

    Dim _Sqlcommand As SqlCommand
    Dim _Sqlreader As SqlDataReader
    Dim logo As String

    Private Sub btnUPAL_Click(sender As Object, e As EventArgs) Handles btnUPAL.Click

        Try
            ' Only txt1 to txt3 are required; the two title boxes may be left empty.
            If (txt1.Text = "" Or txt2.Text = "" Or txt3.Text = "") Then
                frmprincial.muestraMSG("E", "Complete los campos de cabecera..")
                Exit Sub
            End If

            ' True means the table already has a row, so it is rewritten instead of a second one
            ' being added; if the check query throws, valor stays False and insert is attempted.
            Dim control As Boolean = control_insert()
            If control = True Then
                update1()
            Else
                insert()

            End If
            Exit Sub
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads at most one row, so any number of existing rows gives the same True; the result comes
    ''' back as an Object holding a Boolean.
    ''' </summary>
    Private Function control_insert()
        Dim valor As Boolean
        Try
            OpenConexion()
            _Sqlcommand = New SqlCommand("SELECT * FROM DATOS_SOCIEDAD", _Conexion)
            _Sqlreader = _Sqlcommand.ExecuteReader()
            If _Sqlreader.Read() Then


                valor = True
            Else
                valor = False
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try

        ' Runs after both success and failure, closing the reader before its connection.
        If _Sqlreader IsNot Nothing Then _Sqlreader.Close()
        _Conexion.Close()
        Return valor
    End Function
    Private Sub insert()
        Try

            OpenConexion()
            ' No column list is given, so the five values fill the table's columns in their
            ' declared order.
            _Sqlcommand = New SqlCommand("insert into DATOS_SOCIEDAD" _
                                        & " VALUES(@nombre" _
                                        & ",@info1" _
                                        & ",@info2" _
                                        & ",@titulo1" _
                                        & ",@titulo2)", _Conexion)
            _Sqlcommand.Parameters.AddWithValue("@nombre", txt1.Text)
            _Sqlcommand.Parameters.AddWithValue("@info1", txt2.Text)
            _Sqlcommand.Parameters.AddWithValue("@info2", txt3.Text)
            _Sqlcommand.Parameters.AddWithValue("@titulo1", txtT1.Text)
            _Sqlcommand.Parameters.AddWithValue("@titulo2", txtT2.Text)

            _Sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Registro correcto..")

        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()

    End Sub
    Private Sub update1()

        Try
            OpenConexion()
            ' There is no WHERE clause, so every row gets these values; with the insert-or-update
            ' choice above, the table holds one record.
            _Sqlcommand = New SqlCommand("update DATOS_SOCIEDAD set " _
                                        & "nombre = @nombre," _
                                        & "INFO_1 = @info1," _
                                        & "INFO_2 = @info2," _
                                        & "TITULO1 = @titulo1," _
                                        & "TITULO2=@titulo2", _Conexion)
            _Sqlcommand.Parameters.AddWithValue("@nombre", txt1.Text)
            _Sqlcommand.Parameters.AddWithValue("@info1", txt2.Text)
            _Sqlcommand.Parameters.AddWithValue("@info2", txt3.Text)
            _Sqlcommand.Parameters.AddWithValue("@titulo1", txtT1.Text)
            _Sqlcommand.Parameters.AddWithValue("@titulo2", txtT2.Text)

            _Sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Registro correcto..")

        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()

    End Sub

    Private Sub frmDatosImpr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
        valor_inicial()
    End Sub


    Private Sub TEMA()
        ' Only PURPLE and OSCURO change anything; any other setting leaves the designer colours.
        If My.Settings.tema = "PURPLE" Then
            btnUPAL.BackColor = PURPLE
            Panel1.BackColor = PURPLE
            txtT1.BackColor = PURPLE
            txtT2.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            btnUPAL.BackColor = OSCURO_BTN
            Panel1.BackColor = OSCURO
            txtT1.BackColor = OSCURO
            txtT2.BackColor = OSCURO
        End If

    End Sub

    ''' <summary>
    ''' Columns are read by position 0 to 4, the same order insert writes them; an empty table
    ''' leaves the boxes unchanged.
    ''' </summary>
    Private Sub valor_inicial()

        Try
            OpenConexion()
            _Sqlcommand = New SqlCommand("SELECT * FROM DATOS_SOCIEDAD", _Conexion)
            _Sqlreader = _Sqlcommand.ExecuteReader()
            If _Sqlreader.Read() Then
                txt1.Text = _Sqlreader(0).ToString()
                txt2.Text = _Sqlreader(1).ToString()
                txt3.Text = _Sqlreader(2).ToString()
                txtT1.Text = _Sqlreader(3).ToString()
                txtT2.Text = _Sqlreader(4).ToString()

            End If

            ' The path is relative to the process's current directory and is set even when no row
            ' was read.
            picIcon.ImageLocation = "./imagenes/" & My.Settings.logo

        Catch ex As Exception
            mensajeError(ex)
        End Try

        If _Sqlreader IsNot Nothing Then _Sqlreader.Close()
        _Conexion.Close()
    End Sub
    Private Sub IconPictureBox1_MouseHover(sender As Object, e As EventArgs) Handles IconPictureBox1.MouseHover
        ' Highlights the icon while the pointer is over it; MouseLeave restores the grey.
        IconPictureBox1.IconColor = Color.DodgerBlue
    End Sub

    Private Sub IconPictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles IconPictureBox1.MouseLeave
        IconPictureBox1.IconColor = Color.DimGray
    End Sub

    Private Sub IconPictureBox1_Click(sender As Object, e As EventArgs) Handles IconPictureBox1.Click
        Try
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Overwrite is True, so a file whose name already exists in imagenes is
                ' replaced by the chosen one; a file chosen from imagenes itself stays as it is.
                Dim destino As String = "./imagenes/" & OpenFileDialog1.SafeFileName
                If IO.Path.GetFullPath(OpenFileDialog1.FileName) <> IO.Path.GetFullPath(destino) Then
                    My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, destino, True)
                End If
                ' Only the file name is kept, so later loads rebuild the path under imagenes from
                ' My.Settings.logo, and Save makes that survive a restart.
                logo = OpenFileDialog1.SafeFileName
                My.Settings.logo = logo
                My.Settings.Save()
                picIcon.ImageLocation = "./imagenes/" & My.Settings.logo

            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub

End Class
