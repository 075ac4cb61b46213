' Stand-in for Microsoft SQL Server, which cannot be had on these machines: it listens where the site's
' connection string points and speaks the part of TDS 7.4 that System.Data.SqlClient uses (PRELOGIN
' without encryption, LOGIN7, SQL batches, sp_executesql calls with typed parameters), and runs the
' statements on SQLite (Database.vb). Usage: SqlServer.exe host port schema.sql data.db; a new data
' file is created from the schema.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module SqlServer
    Private database As Database
    ' The collation sent for text: Persian (LCID 0x429), case-insensitive, code page 1256 for varchar.
    Private ReadOnly Collation As Byte() = {&H29, &H4, &HD0, &H0, &H0}
    Private ReadOnly Ansi As Encoding = Encoding.GetEncoding(1256)

    Sub Main(ByVal args() As String)
        database = New Database(args(2), args(3))
        Dim listener As New TcpListener(IPAddress.Parse(args(0)), CInt(args(1)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on " & args(0) & ":" & args(1))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Session(client)
            Dim thread As New Thread(AddressOf session.Serve) With {.IsBackground = True}
            thread.Start()
        Loop
    End Sub

    ''' <summary>One client connection: reads its requests and answers them in tabular-result packets.</summary>
    Private Class Session
        Private ReadOnly client As TcpClient
        Private ReadOnly stream As NetworkStream
        Private packetSize As Integer = 4096
        Private packetId As Byte

        Public Sub New(ByVal client As TcpClient)
            Me.client = client
            ' A reply goes out in several writes: send each at once rather than wait for the client's acknowledgement.
            client.NoDelay = True
            stream = client.GetStream()
        End Sub

        Public Sub Serve()
            Try
                Do
                    Dim type As Byte
                    Dim payload = ReadMessage(type)
                    If payload Is Nothing Then Exit Do
                    Dim w As New BinaryWriter(New MemoryStream, Encoding.Unicode)
                    Select Case type
                        Case &H12 : Prelogin(w)
                        Case &H10 : Login(payload, w)
                        Case &H1 : Answer(w, database.Execute(Encoding.Unicode.GetString(payload, HeadersLength(payload), payload.Length - HeadersLength(payload)), New Dictionary(Of String, Object)), False)
                        Case &H3 : Rpc(payload, w)
                        ' An attention signal is only acknowledged with DONE_ATTN. Requests here
                        ' are served one at a time, so nothing is still running to cancel, whereas
                        ' SQL Server would first stop the running batch.
                        Case &H6 : Done(w, &HFD, &H20, 0, -1)
                        ' Every other request type gets error 50000 here instead of being carried
                        ' out as SQL Server does. That includes the transaction manager request
                        ' (type 14) that SqlClient sends to begin or end a transaction.
                        Case Else : Fail(w, 50000, "Request type " & type & " is not supported.") : Done(w, &HFD, &H2, 0, -1)
                    End Select
                    Send(CType(w.BaseStream, MemoryStream).ToArray())
                Loop
            Catch ex As IOException
            Catch ex As Exception
                Console.WriteLine(ex)
            Finally
                client.Close()
            End Try
        End Sub

        ''' <summary>A whole message: the packets' payloads up to the one marked end-of-message.</summary>
        Private Function ReadMessage(ByRef type As Byte) As Byte()
            Dim message As New MemoryStream
            Do
                Dim header = ReadExactly(8)
                If header Is Nothing Then Return Nothing
                type = header(0)
                Dim body = ReadExactly((CInt(header(2)) << 8 Or header(3)) - 8)
                If body Is Nothing Then Return Nothing
                message.Write(body, 0, body.Length)
                If (header(1) And 1) <> 0 Then Return message.ToArray()
            Loop
        End Function

        Private Function ReadExactly(ByVal count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim read = 0
            While read < count
                Dim n = stream.Read(buffer, read, count - read)
                If n = 0 Then Return Nothing
                read += n
            End While
            Return buffer
        End Function

        ''' <summary>Sends a tabular result (type 4), cut into packets of the size agreed at login.</summary>
        Private Sub Send(ByVal data As Byte())
            Dim offset = 0
            Do
                Dim n = Math.Min(packetSize - 8, data.Length - offset)
                Dim last = offset + n >= data.Length
                ' The SPID in every header is 51 for every connection, where SQL Server sends each
                ' session's own id.
                Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, packetId, 0}
                packetId = CByte((packetId + 1) And &HFF)
                stream.Write(header, 0, 8)
                stream.Write(data, offset, n)
                offset += n
            Loop Until offset >= data.Length
        End Sub

        ''' <summary>PRELOGIN: version 11.0, and encryption not supported, so the login goes in clear.</summary>
        Private Sub Prelogin(ByVal w As BinaryWriter)
            Dim options = {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
            Dim offset = options.Length * 5 + 1
            For i = 0 To options.Length - 1
                w.Write(CByte(i))
                WriteBigEndian(w, offset)
                WriteBigEndian(w, options(i).Length)
                offset += options(i).Length
            Next
            w.Write(CByte(&HFF))
            For Each o In options
                w.Write(o)
            Next
        End Sub

        Private Shared Sub WriteBigEndian(ByVal w As BinaryWriter, ByVal value As Integer)
            w.Write(CByte(value >> 8))
            w.Write(CByte(value And &HFF))
        End Sub

        ''' <summary>LOGIN7: any user is let in; the answer names the database, the collation, the
        ''' server and the packet size the client asked for.</summary>
        Private Sub Login(ByVal payload As Byte(), ByVal w As BinaryWriter)
            packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(payload, 8)))
            Dim databaseName = Encoding.Unicode.GetString(payload, BitConverter.ToUInt16(payload, 68), BitConverter.ToUInt16(payload, 70) * 2)
            ' The database the client named is taken as is, even when it is empty or does not
            ' exist, and the old value is always master. SQL Server would check the name and
            ' refuse the login or fall back to a default database.
            EnvChange(w, 1, BVarChar(databaseName), BVarChar("master"))
            EnvChange(w, 7, BVarByte(Collation), BVarByte({}))
            Dim program = "Microsoft SQL Server"
            w.Write(CByte(&HAD))
            w.Write(CUShort(1 + 4 + 1 + program.Length * 2 + 4))
            w.Write(CByte(1))
            w.Write(New Byte() {&H74, 0, 0, 4})
            w.Write(BVarChar(program))
            w.Write(New Byte() {11, 0, 8, &H34})
            EnvChange(w, 4, BVarChar(packetSize.ToString), BVarChar("4096"))
            Done(w, &HFD, 0, 0, -1)
        End Sub

        Private Shared Sub EnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
            w.Write(CByte(&HE3))
            w.Write(CUShort(1 + newValue.Length + oldValue.Length))
            w.Write(type)
            w.Write(newValue)
            w.Write(oldValue)
        End Sub

        Private Shared Function BVarChar(ByVal s As String) As Byte()
            Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
        End Function

        Private Shared Function BVarByte(ByVal b As Byte()) As Byte()
            Return New Byte() {CByte(b.Length)}.Concat(b).ToArray()
        End Function

        ''' <summary>Length of the ALL_HEADERS block that starts batches and RPC calls.</summary>
        Private Shared Function HeadersLength(ByVal payload As Byte()) As Integer
            Return BitConverter.ToInt32(payload, 0)
        End Function

        ''' <summary>An RPC call: sp_executesql with its statement, declarations and typed parameters.</summary>
        Private Sub Rpc(ByVal payload As Byte(), ByVal w As BinaryWriter)
            Dim r As New BinaryReader(New MemoryStream(payload), Encoding.Unicode)
            r.BaseStream.Position = HeadersLength(payload)
            Dim nameLength = r.ReadUInt16()
            Dim procedure = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), New String(r.ReadChars(nameLength)))
            r.ReadUInt16()
            Dim values As New List(Of KeyValuePair(Of String, Object))
            While r.BaseStream.Position < payload.Length
                Dim name = New String(r.ReadChars(r.ReadByte()))
                r.ReadByte()
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
            ' Only sp_executesql can be called, by name or by procedure id 10. Any stored
            ' procedure, and the other system procedures that SQL Server knows by id, get error
            ' 2812 here.
            If Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
                Fail(w, 2812, "Could not find stored procedure '" & procedure & "'.")
                Done(w, &HFE, &H2, 0, -1)
                Return
            End If
            Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each v In values.Skip(2)
                parameters(v.Key) = v.Value
            Next
            Answer(w, database.Execute(CStr(values(0).Value), parameters), True)
        End Sub

        ''' <summary>A parameter's TYPE_INFO and value, as a .NET value (Nothing for NULL).</summary>
        Private Function ReadValue(ByVal r As BinaryReader) As Object
            Dim type = r.ReadByte()
            Select Case type
                Case &H26, &H68, &H6D, &H6F, &H6E ' INTN, BITN, FLTN, DATETIMN, MONEYN
                    r.ReadByte()
                    Dim length = r.ReadByte()
                    If length = 0 Then Return Nothing
                    Dim b = r.ReadBytes(length)
                    Select Case type
                        Case &H68 : Return b(0) <> 0
                        Case &H6D : Return If(length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                        Case &H6F
                            If length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                            Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
                        Case &H6E
                            If length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                            Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                        Case Else
                            Select Case length
                                Case 1 : Return CLng(b(0))
                                Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                                Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                                Case Else : Return BitConverter.ToInt64(b, 0)
                            End Select
                    End Select
                Case &H6A, &H6C ' DECIMALN, NUMERICN
                    r.ReadByte()
                    r.ReadByte()
                    Dim scale = r.ReadByte()
                    Dim length = r.ReadByte()
                    If length = 0 Then Return Nothing
                    Dim positive = r.ReadByte() = 1
                    Dim b = r.ReadBytes(length - 1)
                    Dim value As Decimal = 0
                    For i = b.Length - 1 To 0 Step -1
                        value = value * 256 + b(i)
                    Next
                    value /= CDec(Math.Pow(10, scale))
                    Return If(positive, value, -value)
                Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                    Dim maxLength = r.ReadUInt16()
                    If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                    Dim b As Byte()
                    If maxLength = &HFFFF Then
                        b = ReadPlp(r)
                    Else
                        Dim length = r.ReadUInt16()
                        b = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                    End If
                    Return Decode(type, b)
                Case &H63, &H23, &H22 ' NTEXT, TEXT, IMAGE
                    r.ReadInt32()
                    If type <> &H22 Then r.ReadBytes(5)
                    Dim length = r.ReadInt32()
                    Return Decode(type, If(length < 0, Nothing, r.ReadBytes(length)))
            End Select
            ' An unknown parameter type ends the connection: Serve catches this exception and
            ' closes the client without sending an answer, whereas SQL Server would reply with an
            ' error token.
            Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Function

        Private Shared Function ReadPlp(ByVal r As BinaryReader) As Byte()
            If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
            Dim data As New MemoryStream
            Do
                Dim chunk = r.ReadInt32()
                If chunk = 0 Then Return data.ToArray()
                data.Write(r.ReadBytes(chunk), 0, chunk)
            Loop
        End Function

        Private Shared Function Decode(ByVal type As Byte, ByVal b As Byte()) As Object
            If b Is Nothing Then Return Nothing
            Select Case type
                Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
                Case &HA7, &HAF, &H23 : Return Ansi.GetString(b)
                Case Else : Return b
            End Select
        End Function

        ''' <summary>The tokens for a batch's results: rows, errors and a DONE per statement, and for an
        ''' RPC call the return status and DONEPROC after them.</summary>
        Private Sub Answer(ByVal w As BinaryWriter, ByVal results As List(Of StatementResult), ByVal rpc As Boolean)
            For i = 0 To results.Count - 1
                Dim result = results(i)
                Dim status = If(rpc OrElse i < results.Count - 1, &H1, 0)
                If result.Columns IsNot Nothing Then WriteRows(w, result)
                If result.ErrorMessage IsNot Nothing Then
                    Fail(w, result.ErrorNumber, result.ErrorMessage)
                    status = status Or &H2
                End If
                Done(w, If(rpc, &HFF, &HFD), status, result.Command, result.Count)
            Next
            If rpc Then
                w.Write(CByte(&H79))
                w.Write(0)
                Done(w, &HFE, 0, 0, -1)
            ElseIf results.Count = 0 Then
                Done(w, &HFD, 0, 0, -1)
            End If
        End Sub

        Private Shared Sub Done(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
            w.Write(token)
            w.Write(CUShort(status Or If(count >= 0, &H10, 0)))
            w.Write(CUShort(command))
            w.Write(Math.Max(count, 0L))
        End Sub

        Private Shared Sub Fail(ByVal w As BinaryWriter, ByVal number As Integer, ByVal message As String)
            Dim server = "127.0.0.1"
            w.Write(CByte(&HAA))
            w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
            w.Write(number)
            w.Write(CByte(1))
            w.Write(CByte(16))
            w.Write(CUShort(message.Length))
            w.Write(message.ToCharArray())
            w.Write(BVarChar(server))
            w.Write(CByte(0))
            w.Write(1)
        End Sub

        ''' <summary>COLMETADATA, then a ROW per row.</summary>
        Private Shared Sub WriteRows(ByVal w As BinaryWriter, ByVal result As StatementResult)
            w.Write(CByte(&H81))
            w.Write(CUShort(result.Columns.Count))
            For Each c In result.Columns
                w.Write(0)
                w.Write(CUShort(1))
                Select Case c.Type
                    Case "bigint", "int", "smallint", "tinyint"
                        w.Write(New Byte() {&H26, IntegerSize(c.Type)})
                    Case "bit" : w.Write(New Byte() {&H68, 1})
                    Case "float" : w.Write(New Byte() {&H6D, 8})
                    Case "datetime" : w.Write(New Byte() {&H6F, 8})
                    Case "varbinary"
                        w.Write(CByte(&HA5))
                        w.Write(CUShort(If(c.Length < 0, &HFFFF, c.Length)))
                    Case Else
                        w.Write(CByte(&HE7))
                        w.Write(CUShort(If(c.Length < 0, &HFFFF, c.Length * 2)))
                        w.Write(Collation)
                End Select
                w.Write(BVarChar(c.Name))
            Next
            For Each row In result.Rows
                w.Write(CByte(&HD1))
                For i = 0 To row.Length - 1
                    WriteValue(w, result.Columns(i), row(i))
                Next
            Next
        End Sub

        Private Shared Function IntegerSize(ByVal type As String) As Byte
            Select Case type
                Case "bigint" : Return 8
                Case "int" : Return 4
                Case "smallint" : Return 2
                Case Else : Return 1
            End Select
        End Function

        Private Shared Sub WriteValue(ByVal w As BinaryWriter, ByVal c As ResultColumn, ByVal value As Object)
            Select Case c.Type
                Case "bigint", "int", "smallint", "tinyint", "bit", "float", "datetime"
                    If value Is Nothing Then
                        w.Write(CByte(0))
                        Return
                    End If
                    Select Case c.Type
                        Case "bigint" : w.Write(CByte(8)) : w.Write(Convert.ToInt64(value))
                        Case "int" : w.Write(CByte(4)) : w.Write(Convert.ToInt32(value))
                        Case "smallint" : w.Write(CByte(2)) : w.Write(Convert.ToInt16(value))
                        Case "tinyint" : w.Write(CByte(1)) : w.Write(Convert.ToByte(value))
                        Case "bit" : w.Write(CByte(1)) : w.Write(CByte(If(Convert.ToBoolean(value), 1, 0)))
                        Case "float" : w.Write(CByte(8)) : w.Write(Convert.ToDouble(value))
                        Case "datetime"
                            Dim d = If(TypeOf value Is Date, CDate(value), Date.Parse(value.ToString, Globalization.CultureInfo.InvariantCulture))
                            Dim days = CInt((d.Date - New Date(1900, 1, 1)).TotalDays)
                            Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                            If ticks >= 25920000 Then days += 1 : ticks = 0
                            w.Write(CByte(8))
                            w.Write(days)
                            w.Write(CUInt(ticks))
                    End Select
                Case Else
                    Dim b As Byte() = Nothing
                    If value IsNot Nothing Then b = If(c.Type = "varbinary", CType(value, Byte()), Encoding.Unicode.GetBytes(value.ToString))
                    If c.Length >= 0 Then
                        w.Write(CUShort(If(b Is Nothing, &HFFFF, b.Length)))
                        If b IsNot Nothing Then w.Write(b)
                    ElseIf b Is Nothing Then
                        w.Write(ULong.MaxValue)
                    Else
                        w.Write(CULng(b.Length))
                        If b.Length > 0 Then
                            w.Write(b.Length)
                            w.Write(b)
                        End If
                        w.Write(0)
                    End If
            End Select
        End Sub
    End Class
End Module
