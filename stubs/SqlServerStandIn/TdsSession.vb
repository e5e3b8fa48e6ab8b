' Part of the SQL Server stand-in (see TdsServer.vb): one client connection. It answers
' pre-login (no encryption), any login, SQL batches, sp_executesql calls and attention.
Friend Class TdsSession

    Private Const PacketSize As Integer = 4096
    Private Const PreLogin As Byte = &H12, Login7 As Byte = &H10, SqlBatch As Byte = &H1, Rpc As Byte = &H3, Attention As Byte = &H6
    Private Const TabularResult As Byte = &H4
    Private Const DoneToken As Byte = &HFD, DoneProcToken As Byte = &HFE, DoneInProcToken As Byte = &HFF
    Private Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10, DoneAttention As UShort = &H20
    Private Const SpExecuteSql As UShort = 10

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _server As TdsServer

    Public Sub New(client As TcpClient, server As TdsServer)
        _client = client
        _client.NoDelay = True
        _stream = client.GetStream()
        _server = server
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                Dim response As New MemoryStream()
                Dim w As New BinaryWriter(response, Encoding.Unicode)
                ' A pooled connection's first request asks for a reset: acknowledge it.
                If (status And &H18) <> 0 Then WriteEnvChange(w, 18, New Byte() {0, 0})
                Select Case type
                    Case PreLogin : WritePreLoginResponse(w)
                    ' Credentials are never checked here, whereas SQL Server refuses a failed
                    ' login with error 18456.
                    Case Login7 : WriteLoginResponse(w, payload)
                    Case SqlBatch : RunBatch(w, payload)
                    Case Rpc : RunRpc(w, payload)
                    Case Attention : WriteDone(w, DoneToken, DoneAttention, 0, 0)
                    ' SQL Server also serves transaction manager requests (type 0x0E), which
                    ' SqlClient sends for BeginTransaction and Commit. Here they, like any other
                    ' unlisted type, get error 50000.
                    Case Else : WriteError(w, 50000, "request type 0x" & type.ToString("X2") & " is not supported by the stand-in", DoneToken)
                End Select
                SendMessage(response.ToArray())
            Loop
        Catch ex As Exception
            ' A request the stand-in can't read ends this connection, not the server.
            If Not TypeOf ex Is IOException Then Console.Error.WriteLine("stand-in: " & ex.Message)
        Finally
            _client.Close()
        End Try
    End Sub

    ' Reads one message, which may span several packets. Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header(7) As Byte
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            status = If(message.Length = 0, header(1), status)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim read = 0
        Do While read < buffer.Length
            Dim n = _stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        Loop
        Return True
    End Function

    Private Sub SendMessage(data As Byte())
        Dim offset = 0, packetId = 1
        Do
            Dim length = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + length >= data.Length
            ' The SPID field stays 0 here, whereas SQL Server puts the session's process id in
            ' every response header.
            Dim header As Byte() = {TabularResult, If(last, CByte(1), CByte(0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, CByte(packetId And &HFF), 0}
            _stream.Write(header.Concat(data.Skip(offset).Take(length)).ToArray(), 0, length + 8)
            offset += length
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub WritePreLoginResponse(w As BinaryWriter)
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off), each as
        ' token, offset and length, then their data.
        Dim data As Byte()() = {New Byte() {16, 0, &H7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = data.Length * 5 + 1
        For i = 0 To data.Length - 1
            w.Write(New Byte() {CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(data(i).Length)})
            offset += data(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each optionData In data
            w.Write(optionData)
        Next
    End Sub

    Private Sub WriteLoginResponse(w As BinaryWriter, login As Byte())
        ' The database the client asked for (ibDatabase and cchDatabase of LOGIN7) becomes current.
        Dim database = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        ' Any database name becomes current here, whereas SQL Server refuses a login to a database
        ' that doesn't exist.
        WriteEnvChange(w, 1, BVarChar(If(database = "", "master", database)).Concat(BVarChar("master")).ToArray())
        ' The collation announced is always the fixed one from TdsType, whereas SQL Server
        ' announces the collation of the current database.
        WriteEnvChange(w, 7, New Byte() {5}.Concat(TdsType.Collation).Concat({CByte(0)}).ToArray())
        WriteEnvChange(w, 4, BVarChar(PacketSize.ToString(CultureInfo.InvariantCulture)).Concat(BVarChar(PacketSize.ToString(CultureInfo.InvariantCulture))).ToArray())
        ' LOGINACK: SQL interface, TDS 7.4, program name and version.
        Dim ack = New Byte() {1, &H74, 0, 0, &H4}.Concat(BVarChar("SQL Server stand-in")).Concat({CByte(16), CByte(0), CByte(&H7), CByte(&HD0)}).ToArray()
        w.Write(CByte(&HAD))
        w.Write(CUShort(ack.Length))
        w.Write(ack)
        WriteDone(w, DoneToken, 0, 0, 0)
    End Sub

    Private Sub RunBatch(w As BinaryWriter, payload As Byte())
        Dim headersLength = BitConverter.ToInt32(payload, 0)
        Dim sql = Encoding.Unicode.GetString(payload, headersLength, payload.Length - headersLength)
        WriteResults(w, _server.Execute(sql, New List(Of KeyValuePair(Of String, Object))), DoneToken)
    End Sub

    Private Sub RunRpc(w As BinaryWriter, payload As Byte())
        Dim r As New TdsReader(payload, BitConverter.ToInt32(payload, 0))
        Dim nameLength = r.ReadUInt16()
        Dim isExecuteSql = If(nameLength = UShort.MaxValue, r.ReadUInt16() = SpExecuteSql, r.ReadUnicode(nameLength).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
        r.ReadUInt16()
        Dim parameters As New List(Of KeyValuePair(Of String, Object))
        Try
            Do While Not r.AtEnd
                Dim name = r.ReadUnicode(r.ReadByte())
                r.ReadByte()
                parameters.Add(New KeyValuePair(Of String, Object)(name, TdsType.ReadParameterValue(r)))
            Loop
        Catch ex As NotSupportedException
            WriteError(w, 50000, ex.Message, DoneProcToken)
            Return
        End Try
        If Not isExecuteSql OrElse parameters.Count = 0 Then
            ' SQL Server runs any stored procedure by name or id. Here every call but
            ' sp_executesql, and an sp_executesql without parameters, gets error 2812.
            WriteError(w, 2812, "only sp_executesql is supported by the stand-in", DoneProcToken)
            Return
        End If
        ' @stmt, then the declarations of the parameters (their values carry their types), then
        ' the values.
        WriteResults(w, _server.Execute(CStr(parameters(0).Value), parameters.Skip(2).ToList()), DoneInProcToken)
    End Sub

    ' Each statement's rows or row count, then the closing DONE (or, in a call, RETURNSTATUS and
    ' DONEPROC); an error ends the batch.
    Private Sub WriteResults(w As BinaryWriter, results As List(Of StatementResult), doneToken As Byte)
        Dim inProc = doneToken = DoneInProcToken
        For i = 0 To results.Count - 1
            Dim result = results(i)
            If result.ErrorMessage IsNot Nothing Then
                WriteError(w, result.ErrorNumber, result.ErrorMessage, If(inProc, DoneProcToken, doneToken))
                Return
            End If
            If result.Columns IsNot Nothing Then WriteRows(w, result)
            Dim more = inProc OrElse i < results.Count - 1
            WriteDone(w, doneToken, If(more, DoneMore, 0US) Or DoneCount, result.Command, result.RowCount)
        Next
        If inProc Then
            w.Write(CByte(&H79))
            w.Write(0)
            WriteDone(w, DoneProcToken, 0, 0, 0)
        ElseIf results.Count = 0 Then
            WriteDone(w, doneToken, 0, 0, 0)
        End If
    End Sub

    Private Shared Sub WriteRows(w As BinaryWriter, result As StatementResult)
        w.Write(CByte(&H81))
        w.Write(CUShort(result.Columns.Count))
        For Each column In result.Columns
            w.Write(0UI)
            w.Write(CUShort(1)) ' nullable
            column.Type.WriteTypeInfo(w)
            w.Write(BVarChar(column.Name))
        Next
        For Each row In result.Rows
            w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                result.Columns(i).Type.WriteValue(w, row(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As UShort, command As UShort, count As Long)
        w.Write(token)
        w.Write(status)
        w.Write(command)
        w.Write(count)
    End Sub

    Private Shared Sub WriteError(w As BinaryWriter, number As Integer, message As String, doneToken As Byte)
        Dim body As New MemoryStream()
        Dim b As New BinaryWriter(body, Encoding.Unicode)
        b.Write(number)
        b.Write(CByte(1)) ' state
        b.Write(CByte(16)) ' severity: an error in the statement
        b.Write(CUShort(message.Length))
        b.Write(Encoding.Unicode.GetBytes(message))
        b.Write(BVarChar("stand-in"))
        b.Write(BVarChar(""))
        b.Write(1)
        w.Write(CByte(&HAA))
        w.Write(CUShort(body.Length))
        w.Write(body.ToArray())
        WriteDone(w, doneToken, DoneError, 0, 0)
    End Sub

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, values As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(values.Length + 1))
        w.Write(type)
        w.Write(values)
    End Sub

    Private Shared Function BVarChar(text As String) As Byte()
        Return New Byte() {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

End Class

' Reads the little-endian fields of a request.
Friend Class TdsReader
    Private ReadOnly _data As Byte()
    Private _position As Integer

    Public Sub New(data As Byte(), position As Integer)
        _data = data
        _position = position
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return _position >= _data.Length
        End Get
    End Property

    Public Function ReadBytes(count As Integer) As Byte()
        Dim bytes(count - 1) As Byte
        Array.Copy(_data, _position, bytes, 0, count)
        _position += count
        Return bytes
    End Function

    Public Function ReadByte() As Byte
        Return ReadBytes(1)(0)
    End Function

    Public Function ReadUInt16() As UShort
        Return BitConverter.ToUInt16(ReadBytes(2), 0)
    End Function

    Public Function ReadUnicode(characters As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(characters * 2))
    End Function

    ' A 2-byte length, then that many bytes; Nothing for the NULL length.
    Public Function ReadUShortLengthBytes() As Byte()
        Dim length = ReadUInt16()
        Return If(length = UShort.MaxValue, Nothing, ReadBytes(length))
    End Function

    ' A partially length-prefixed value: its total length, then chunks until a zero-length one.
    Public Function ReadPlp() As Byte()
        If BitConverter.ToUInt64(ReadBytes(8), 0) = ULong.MaxValue Then Return Nothing
        Dim value As New MemoryStream()
        Do
            Dim chunk = BitConverter.ToInt32(ReadBytes(4), 0)
            If chunk = 0 Then Return value.ToArray()
            value.Write(ReadBytes(chunk), 0, chunk)
        Loop
    End Function
End Class
