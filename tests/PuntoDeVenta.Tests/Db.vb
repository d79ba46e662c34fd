Imports System.Data.SqlClient

''' <summary>Reads the database the program writes to, for the tests' assertions.</summary>
Public Module Db
    Private Function Command(cn As SqlConnection, sql As String, args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, cn)
        For i = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, args(i))
        Next
        Return cmd
    End Function

    Public Function Scalar(sql As String, ParamArray args() As Object) As Object
        ' Each call opens its own connection from the program's connection string. ExecuteScalar
        ' returns Nothing when there are no rows and DBNull for a NULL value.
        Using cn As New SqlConnection(PuntoDeVenta.My.MySettings.Default.braretecBusinessConnectionString)
            cn.Open()
            Return Command(cn, sql, args).ExecuteScalar()
        End Using
    End Function

    Public Function Table(sql As String, ParamArray args() As Object) As DataTable
        Using cn As New SqlConnection(PuntoDeVenta.My.MySettings.Default.braretecBusinessConnectionString)
            Dim t As New DataTable
            ' Fill opens and closes the connection itself, so no Open is needed here.
            Dim da As New SqlDataAdapter(Command(cn, sql, args))
            da.Fill(t)
            Return t
        End Using
    End Function
End Module
