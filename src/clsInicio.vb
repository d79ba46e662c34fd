' Startup entry point: when the marker folder exists and controlSerial passes, it opens the login
' form; a failed check deletes the folder, and a missing folder opens the license dialog instead.
Imports ns1
Public Class clsInicio
    <STAThread()>
    Public Shared Sub main()
        Dim path As String = ("C:\Windows\Help\System32")
        Try
            If System.IO.Directory.Exists(path) Then
                '// siste la carpeta entonces evaluar
                If controlSerial() = True Then
                    login = New frmLogin
                    login.Show()
                    ' Login is shown non-modally, so this call keeps the message loop running
                    ' after Show returns.
                    Application.Run()
                Else
                    MessageBox.Show("Se detecto un cambio de hardware key! si realizaste una compra legal solicita una nueva licencia para seguir utilizando el sistema.. contacto:(0000)000-000 Juan Perez", "Sistema BRARETEC", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' With the folder gone, the next launch takes the else branch to the license
                    ' dialog.
                    System.IO.Directory.Delete(path)
                End If
            Else
                FRMLIC = New frmlicencia
                FRMLIC.ShowDialog()
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
