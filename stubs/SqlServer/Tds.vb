' Stands in for Microsoft SQL Server (the database server of the program): speaks TDS 7.4 with one
' client connection as System.Data.SqlClient uses it (no TLS).
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Answers one client's requests one at a time, in the order they arrive. Unlike SQL Server, it
''' checks no user name or password, so every login succeeds, whatever database it names.
''' </summary>
Class Connection
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private Tran As Long                                  ' descriptor of the open transaction, 0 when none
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1 general, case-insensitive, code page 1252
    Private Shared ReadOnly Ansi As Encoding = GetAnsi()

    Shared Function GetAnsi() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    Sub New(client As TcpClient)
        Net = client.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Send(Login(msg))
                    Case 1 : Send(Batch(msg))
                    Case 3 : Send(Rpc(msg))
                    Case 6 : Send(Tokens(Sub(w) Done(w, &HFD, &H20, 0, 0)))   ' attention acknowledged
                    Case &HE : Send(Transaction(msg))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection closed: " & ex.Message)
        Finally
            If Tran <> 0 Then Db.EndTran(False)
            Net.Close()
        End Try
    End Sub

    ' ---------- packets ----------

    Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim head(7) As Byte
        Do
            If Not ReadFull(head) Then Return Nothing
            type = head(0)
            ' A pooled connection's reset (status 0x08) rolls back the transaction it left open.
            If (head(1) And 8) <> 0 AndAlso Tran <> 0 Then Db.EndTran(False) : Tran = 0
            Dim body((head(2) * 256 + head(3)) - 9) As Byte
            If Not ReadFull(body) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (head(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Function ReadFull(buf As Byte()) As Boolean
        Dim n = 0
        While n < buf.Length
            Dim k = Net.Read(buf, n, buf.Length - n)
            If k <= 0 Then Return False
            n += k
        End While
        Return True
    End Function

    Sub Send(data As Byte())
        Dim max = PacketSize - 8, pos = 0, id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim len = n + 8
            ' The SPID field is always 51, so all connections share one session id, where SQL
            ' Server gives each session its own.
            Dim head As Byte() = {4, CByte(If(last, 1, 0)), CByte(len >> 8), CByte(len And &HFF), 0, 51, CByte(id And &HFF), 0}
            Net.Write(head, 0, 8)
            Net.Write(data, pos, n)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        Net.Flush()
    End Sub

    Function Tokens(body As Action(Of BinaryWriter)) As Byte()
        Dim ms As New MemoryStream
        Using w As New BinaryWriter(ms)
            body(w)
        End Using
        Return ms.ToArray()
    End Function

    ' ---------- login ----------

    Function Prelogin() As Byte()
        ' options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS; then their data
        Return {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                15, 0, 7, &HD0, 0, 0, 2, 0, 0}
    End Function

    Function Login(msg As Byte()) As Byte()
        PacketSize = CInt(BitConverter.ToUInt32(msg, 8))
        If PacketSize < 512 Then PacketSize = 4096
        Dim db = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        If db = "" Then db = "master"
        Return Tokens(Sub(w)
                          EnvChange(w, 1, BVarChar(db), BVarChar("master"))
                          EnvChange(w, 7, New Byte() {5}.Concat(Collation).ToArray(), New Byte() {0})
                          Dim name = "Microsoft SQL Server"
                          w.Write(CByte(&HAD))
                          w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
                          w.Write(CByte(1))
                          w.Write({msg(7), msg(6), msg(5), msg(4)})   ' the TDS version the client asked for
                          w.Write(BVarChar(name))
                          w.Write(New Byte() {15, 0, 7, &HD0})
                          EnvChange(w, 4, BVarChar(PacketSize.ToString()), BVarChar("4096"))
                          Done(w, &HFD, 0, 0, 0)
                      End Sub)
    End Function

    Function BVarChar(s As String) As Byte()
        Return {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Sub EnvChange(w As BinaryWriter, type As Byte, nv As Byte(), ov As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + nv.Length + ov.Length))
        w.Write(type)
        w.Write(nv)
        w.Write(ov)
    End Sub

    ' ---------- requests ----------

    Function Batch(msg As Byte()) As Byte()
        Dim skip = CInt(BitConverter.ToUInt32(msg, 0))
        Dim sql = Encoding.Unicode.GetString(msg, skip, msg.Length - skip)
        Return Respond(Db.Run(sql, New Dictionary(Of String, Object)), False)
    End Function

    Function Rpc(msg As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(msg))
        r.BaseStream.Position = r.ReadUInt32()
        Dim nameLen = r.ReadUInt16()
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(r.ReadUInt16() = 10, "sp_executesql", "?")
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
        End If
        r.ReadUInt16() ' option flags
        Dim values As New List(Of Object)
        Dim prms As New Dictionary(Of String, Object)
        While r.BaseStream.Position < msg.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte() ' status
            Dim v = ReadValue(r)
            values.Add(v)
            If values.Count > 2 Then prms(name.ToLowerInvariant()) = v
        End While
        ' Only sp_executesql, asked for by name or by procedure id 10, is run; any other
        ' procedure, sp_prepexec and the database's own stored procedures included, gets a
        ' could-not-find error.
        If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Respond(New List(Of Result) From {New Result With {.Err = "Could not find stored procedure '" & proc & "'."}}, True)
        End If
        Return Respond(Db.Run(CStr(values(0)), prms), True)
    End Function

    ' A transaction manager request: begin (5), commit (7) or rollback (8) of a local transaction.
    Function Transaction(msg As Byte()) As Byte()
        ' The isolation level carried by a begin request is ignored, and the descriptor handed
        ' back is always 1, where SQL Server gives each transaction its own.
        Dim kind = BitConverter.ToUInt16(msg, CInt(BitConverter.ToUInt32(msg, 0)))
        Dim old = New Byte() {8}.Concat(BitConverter.GetBytes(Tran)).ToArray()
        If kind = 5 Then
            Db.BeginTran()
            Tran = 1
        ElseIf Tran <> 0 Then
            Db.EndTran(kind = 7)
            Tran = 0
        End If
        Return Tokens(Sub(w)
                          If kind = 5 Then
                              EnvChange(w, 8, New Byte() {8}.Concat(BitConverter.GetBytes(Tran)).ToArray(), New Byte() {0})
                          Else
                              EnvChange(w, CByte(If(kind = 7, 9, 10)), New Byte() {0}, old)
                          End If
                          Done(w, &HFD, 0, 0, 0)
                      End Sub)
    End Function

    ' One parameter's TYPE_INFO and value.
    Function ReadValue(r As BinaryReader) As Object
        ' Parameter types outside these cases, such as datetime2, time, datetimeoffset and
        ' uniqueidentifier, which SQL Server accepts, are not read: the IOException ends the
        ' connection.
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F
                r.ReadByte()
                Dim n = r.ReadByte()
                Return If(n = 0, DBNull.Value, Fixed(t, r.ReadBytes(n)))
            Case &H6A, &H6C
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim mag(15) As Byte
                r.ReadBytes(n - 1).CopyTo(mag, 0)
                Return New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), Not positive, scale)
            Case &H28
                Dim n = r.ReadByte()
                Return If(n = 0, DBNull.Value, DateFrom3(r.ReadBytes(3)))
            Case &HE7, &HA7, &HA5
                Dim max = r.ReadUInt16()
                If t <> &HA5 Then r.ReadBytes(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    data = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                If t = &HE7 Then Return Encoding.Unicode.GetString(data)
                If t = &HA7 Then Return Ansi.GetString(data)
                Return data
        End Select
        Throw New IOException("parameter type " & t & " not supported")
    End Function

    Function Fixed(t As Byte, b As Byte()) As Object
        Select Case t
            Case &H26 : Return If(b.Length = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))
            Case &H68 : Return b(0) <> 0
            Case &H6D : Return BitConverter.ToDouble(b, 0)
            Case &H6E : Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case Else : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddTicks(CLng(BitConverter.ToUInt32(b, 4)) * 100000 \ 3)
        End Select
    End Function

    Function DateFrom3(b As Byte()) As DateTime
        Return New DateTime(1, 1, 1).AddDays(b(0) + b(1) * 256 + b(2) * 65536)
    End Function

    Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = CInt(r.ReadUInt32())
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    ' ---------- results ----------

    Function Respond(results As List(Of Result), inProc As Boolean) As Byte()
        Return Tokens(Sub(w)
                          Dim tok = If(inProc, &HFF, &HFD)
                          Dim failed = False
                          For k = 0 To results.Count - 1
                              Dim r = results(k)
                              Dim more = If(inProc OrElse k < results.Count - 1, 1, 0)
                              If r.Err IsNot Nothing Then
                                  ErrorToken(w, r.Err)
                                  Done(w, tok, 2 Or more, 0, 0)
                                  failed = True
                              ElseIf r.Cols IsNot Nothing Then
                                  Metadata(w, r.Cols)
                                  For Each row In r.Rows
                                      w.Write(CByte(&HD1))
                                      For i = 0 To r.Cols.Count - 1 : Value(w, r.Cols(i), row(i)) : Next
                                  Next
                                  Done(w, tok, &H10 Or more, r.Cmd, r.Count)
                              Else
                                  Done(w, tok, If(r.Count >= 0, &H10, 0) Or more, r.Cmd, Math.Max(r.Count, 0))
                              End If
                          Next
                          If inProc Then
                              w.Write(CByte(&H79))
                              w.Write(0)
                              Done(w, &HFE, If(failed, 2, 0), 0, 0)
                          ElseIf results.Count = 0 Then
                              Done(w, &HFD, 0, 0, 0)
                          End If
                      End Sub)
    End Function

    Sub Done(w As BinaryWriter, tok As Integer, status As Integer, cmd As Integer, count As Long)
        w.Write(CByte(tok))
        w.Write(CUShort(status))
        w.Write(CUShort(cmd))
        w.Write(count)
    End Sub

    Sub ErrorToken(w As BinaryWriter, msg As String)
        Dim server = "localhost"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Every error carries number 50000, so SqlException.Number reads 50000 where SQL Server
        ' sends its own number, such as 208 for an invalid object name.
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(msg.Length))
        w.Write(Encoding.Unicode.GetBytes(msg))
        w.Write(BVarChar(server))
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Sub Metadata(w As BinaryWriter, cols As List(Of Col))
        w.Write(CByte(&H81))
        w.Write(CUShort(cols.Count))
        For Each c In cols
            w.Write(0)             ' user type
            ' Every column is flagged nullable, whatever the table declares, and none is ever
            ' flagged identity, where SQL Server sends each column's own nullability and identity.
            w.Write(CUShort(1))    ' nullable
            Select Case c.Type
                Case "INT" : w.Write(New Byte() {&H26, 4})
                Case "BIGINT" : w.Write(New Byte() {&H26, 8})
                Case "BIT" : w.Write(New Byte() {&H68, 1})
                Case "FLOAT" : w.Write(New Byte() {&H6D, 8})
                Case "DECIMAL" : w.Write(New Byte() {&H6A, DecLen(c), c.Prec, c.Scale})
                Case "DATE" : w.Write(CByte(&H28))
                Case "DATETIME" : w.Write(New Byte() {&H6F, 8})
                Case "VARBINARY" : w.Write(New Byte() {&HA5, &HFF, &HFF})
                ' Text of every kind goes out as NVARCHAR(MAX) in chunks, where SQL Server
                ' describes varchar and sized nvarchar columns with their declared type and
                ' length.
                Case Else : w.Write(New Byte() {&HE7, &HFF, &HFF}) : w.Write(Collation)
            End Select
            w.Write(BVarChar(c.Name))
        Next
    End Sub

    Function DecLen(c As Col) As Byte
        Return CByte(If(c.Prec <= 9, 5, If(c.Prec <= 19, 9, If(c.Prec <= 28, 13, 17))))
    End Function

    ' One value of a ROW, converted to the column's type; what can't be converted is sent as NULL.
    Sub Value(w As BinaryWriter, c As Col, v As Object)
        Dim d As DateTime
        Dim plp = c.Type = "NVARCHAR" OrElse c.Type = "VARBINARY"
        Try
            If Db.IsNull(v) Then
                w.Write(If(plp, New Byte() {&HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF}, New Byte() {0}))
                Return
            End If
            Select Case c.Type
                Case "INT", "BIGINT"
                    Dim n = CLng(Math.Truncate(CDbl(Db.ToNumber(v, "FLOAT"))))
                    Dim size = If(c.Type = "INT", 4, 8)
                    w.Write(CByte(size))
                    w.Write(BitConverter.GetBytes(n), 0, size)
                Case "BIT"
                    w.Write(New Byte() {1, CByte(If(CDbl(Db.ToNumber(v, "BIT")) <> 0, 1, 0))})
                Case "FLOAT"
                    Dim f = CDbl(Db.ToNumber(v, "FLOAT"))
                    w.Write(CByte(8))
                    w.Write(f)
                Case "DECIMAL"
                    Dim x = Math.Round(CDec(Db.ToNumber(v, "FLOAT")), c.Scale, MidpointRounding.AwayFromZero)
                    Dim m = Decimal.Truncate(Math.Abs(x) * CDec(Math.Pow(10, c.Scale)))
                    Dim bits = Decimal.GetBits(m)
                    Dim len = DecLen(c)
                    w.Write(len)
                    w.Write(CByte(If(x >= 0, 1, 0)))
                    For k = 0 To (len - 1) \ 4 - 1 : w.Write(If(k < 3, bits(k), 0)) : Next
                Case "DATE"
                    If Not Db.ParseDate(v, d) Then Throw New InvalidCastException()
                    Dim days = CInt((d.Date - New DateTime(1, 1, 1)).TotalDays)
                    w.Write(New Byte() {3, CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte(days >> 16)})
                Case "DATETIME"
                    If Not Db.ParseDate(v, d) Then Throw New InvalidCastException()
                    w.Write(CByte(8))
                    w.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays))
                    w.Write(CUInt(Math.Min(25919999, Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))))
                Case Else
                    Dim data = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.Unicode.GetBytes(If(TypeOf v Is Double, CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture), v.ToString())))
                    If c.Type = "VARBINARY" AndAlso TypeOf v Is String Then data = Encoding.UTF8.GetBytes(CStr(v))
                    w.Write(CULng(data.Length))
                    If data.Length > 0 Then w.Write(data.Length) : w.Write(data)
                    w.Write(0)
            End Select
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse ex.Message.Contains("onver")
            Value(w, c, Nothing)
        End Try
    End Sub
End Class
