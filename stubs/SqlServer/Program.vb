' Stands in for Microsoft SQL Server (the database server of the program): listens on loopback and
' serves each client connection on its own thread.
'   dotnet run --project stubs/SqlServer -- <dbfolder> [port]
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SqlServer <dbfolder> [port]")
            Return 2
        End If
        Dim port = If(args.Length > 1, CInt(args(1)), 1433)
        Try
            Db.Open(args(0))
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        Dim listeners As New List(Of TcpListener) From {New TcpListener(IPAddress.Loopback, port)}
        If Socket.OSSupportsIPv6 Then listeners.Add(New TcpListener(IPAddress.IPv6Loopback, port))
        For Each l In listeners
            Try
                l.Start()
            Catch ex As SocketException When l.LocalEndpoint.AddressFamily = AddressFamily.InterNetworkV6
                Continue For
            End Try
            Dim t As New Thread(Sub() Accept(l)) With {.IsBackground = False}
            t.Start()
        Next
        Console.WriteLine("listening on port " & port)
        Return 0
    End Function

    Sub Accept(l As TcpListener)
        Do
            Dim c = l.AcceptTcpClient()
            c.NoDelay = True
            Dim s As New Connection(c)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module
