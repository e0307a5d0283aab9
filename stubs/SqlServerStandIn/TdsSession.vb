' A stand-in for SQL Server: one client's connection. It answers PRELOGIN, LOGIN7, SQL batches
' and RPC calls of sp_executesql, running each statement in the catalog's SQLite database.
Friend Class TdsSession

    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    ' 11.0.2100, given in PRELOGIN's VERSION and in LOGINACK.
    Private Shared ReadOnly ServerVersion As Byte() = {11, 0, 8, &H34}

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly server As TdsServer
    Private database As DbConnection
    Private packetSize As Integer = 4096

    Public Sub New(ByVal client As TcpClient, ByVal server As TdsServer)
        Me.client = client
        Me.server = server
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Dim type As Byte
            Dim message = ReadMessage(type)
            While message IsNot Nothing
                Select Case type
                    ' Any other packet type, such as an attention (0x06), gets no answer, unlike
                    ' SQL Server, which acknowledges an attention with a DONE carrying its
                    ' attention bit.
                    Case &H12
                        Send(PreloginAnswer())
                    Case &H10
                        Login(message)
                    Case &H1
                        Dim start = SkipHeaders(message)
                        Dim text = Encoding.Unicode.GetString(message, start, message.Length - start)
                        Dim answer As New TdsResponse
                        Execute(answer, text, New List(Of KeyValuePair(Of String, Object)), False)
                        Send(answer.Bytes())
                    Case &H3
                        Send(Rpc(message))
                End Select
                message = ReadMessage(type)
            End While
        Catch ex As Exception
            ' The client went away, or sent what this stand-in does not serve: the connection ends.
            Console.Error.WriteLine("SQL Server stand-in: " & ex.Message)
        Finally
            If database IsNot Nothing Then database.Dispose()
            client.Close()
        End Try
    End Sub

    ' VERSION, ENCRYPTION (not supported), INSTOPT and MARS (off), then their values.
    Private Function PreloginAnswer() As Byte()
        Dim options As Byte() = {0, 1, 2, 4}
        Dim values As Byte()() = {ServerVersion.Concat(New Byte() {0, 0}).ToArray(), New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim answer As New List(Of Byte)
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            answer.AddRange(New Byte() {options(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(values(i).Length)})
            offset += values(i).Length
        Next
        answer.Add(&HFF)
        For Each value In values
            answer.AddRange(value)
        Next
        Return answer.ToArray()
    End Function

    Private Sub Login(ByVal message As Byte())
        ' Only the database name and the packet size are read from LOGIN7, so any user name and
        ' password are accepted, unlike SQL Server, which checks the login.
        Dim catalog = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        If catalog = "" Then catalog = "master"
        database = server.OpenCatalog(catalog)
        Dim requestedSize = BitConverter.ToInt32(message, 8)
        Dim answer As New TdsResponse
        answer.EnvChange(1, catalog, "master")
        answer.CollationChange()
        Dim ack As New TdsResponse
        ack.Write(CByte(1))
        ack.Write(New Byte() {&H74, 0, 0, 4})
        ack.BVarChar("SQL Server stand-in")
        ack.Write(ServerVersion)
        answer.Token(&HAD, ack)
        answer.EnvChange(4, requestedSize.ToString(), packetSize.ToString())
        answer.Done(&HFD, 0, 0, 0)
        Send(answer.Bytes())
        packetSize = requestedSize
    End Sub

    ' sp_executesql: the statement, the declaration of its parameters, then each parameter.
    Private Function Rpc(ByVal message As Byte()) As Byte()
        Dim at = SkipHeaders(message)
        Dim nameLength = BitConverter.ToUInt16(message, at)
        ' The procedure's name or id and its option flags are skipped unread, so every RPC runs as
        ' sp_executesql and the parameter declaration in values(1) is ignored, unlike SQL Server,
        ' which runs the procedure named and binds by the declared types.
        at += 2 + If(nameLength = &HFFFF, 2, nameLength * 2) + 2
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While at < message.Length
            Dim name = Encoding.Unicode.GetString(message, at + 1, message(at) * 2)
            at += 1 + message(at) * 2 + 1
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(message, at)))
        End While
        Dim answer As New TdsResponse
        Dim succeeded = Execute(answer, CStr(values(0).Value), values.GetRange(2, values.Count - 2), True)
        answer.Write(CByte(&H79))
        answer.Write(If(succeeded, 0, 1))
        answer.Done(&HFE, If(succeeded, 0, DoneError), &HE0, 0)
        Return answer.Bytes()
    End Function

    ' Runs each statement of text with the parameters bound by name: a result set for each one
    ' that returns columns, a DONE with its row count for each one. On an error, an ERROR token
    ' ends the batch.
    Private Function Execute(ByVal answer As TdsResponse, ByVal text As String, ByVal parameters As List(Of KeyValuePair(Of String, Object)), ByVal inProc As Boolean) As Boolean
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim statements = TdsServer.SplitStatements(text)
        Try
            For i = 0 To statements.Count - 1
                Dim more = If(inProc OrElse i < statements.Count - 1, DoneMore, 0)
                Using command = database.CreateCommand()
                    command.CommandText = statements(i)
                    For Each parameter In parameters
                        TdsServer.AddParameter(command, parameter.Key, parameter.Value)
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            answer.Done(doneToken, more Or DoneCount, &HC1, answer.ResultSet(reader))
                            Continue For
                        End If
                        reader.Close()
                        Dim verbs As String() = {"insert", "delete", "update"}
                        Dim verb = Array.IndexOf(verbs, statements(i).TrimStart().Split(" "c, "("c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab)(0).ToLowerInvariant())
                        If verb < 0 Then
                            answer.Done(doneToken, more, 0, 0)
                        Else
                            answer.Done(doneToken, more Or DoneCount, &HC3 + verb, reader.RecordsAffected)
                        End If
                    End Using
                End Using
            Next
        Catch ex As DbException
            answer.ErrorToken(ex.Message)
            If Not inProc Then answer.Done(&HFD, DoneError, 0, 0)
            Return False
        End Try
        If statements.Count = 0 AndAlso Not inProc Then answer.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ' A parameter's TYPE_INFO and value: int, varchar in the login's collation, nvarchar, date.
    Private Shared Function ReadValue(ByVal message As Byte(), ByRef at As Integer) As Object
        Dim type = message(at)
        at += 1
        Select Case type
            Case &H26
                Dim length As Integer = message(at + 1)
                at += 2 + length
                Select Case length
                    Case 0
                        Return DBNull.Value
                    Case 1
                        Return CLng(message(at - 1))
                    Case 2
                        Return CLng(BitConverter.ToInt16(message, at - 2))
                    Case 4
                        Return CLng(BitConverter.ToInt32(message, at - 4))
                    Case Else
                        Return BitConverter.ToInt64(message, at - 8)
                End Select
            Case &H28
                Dim length As Integer = message(at)
                at += 1 + length
                If length = 0 Then Return DBNull.Value
                Dim days = CInt(message(at - 3)) Or CInt(message(at - 2)) << 8 Or CInt(message(at - 1)) << 16
                Return Date.MinValue.AddDays(days).ToString("yyyy-MM-dd")
            Case &HA7, &HE7
                Dim maxLength = BitConverter.ToUInt16(message, at)
                ' The parameter's own five collation bytes are skipped, and varchar is always
                ' decoded as code page 1252, unlike SQL Server, which uses the collation the
                ' client sends.
                at += 2 + 5
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(message, at)
                Else
                    Dim length = BitConverter.ToUInt16(message, at)
                    at += 2
                    If length = &HFFFF Then Return DBNull.Value
                    data = New Byte(length - 1) {}
                    Buffer.BlockCopy(message, at, data, 0, length)
                    at += length
                End If
                If data Is Nothing Then Return DBNull.Value
                Return If(type = &HA7, TdsResponse.Latin1, Encoding.Unicode).GetString(data)
            Case Else
                ' Parameters of other types, such as bit, float or datetime, throw here and end
                ' the connection through Run's catch, unlike SQL Server, which accepts them.
                Throw New NotSupportedException("parameter type 0x" & Hex(type))
        End Select
    End Function

    ' A (max) value: its total length, then chunks until one of length 0.
    Private Shared Function ReadPlp(ByVal message As Byte(), ByRef at As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(message, at)
        at += 8
        If total = UInt64.MaxValue Then Return Nothing
        Dim data As New MemoryStream
        Dim chunk = BitConverter.ToInt32(message, at)
        While chunk > 0
            data.Write(message, at + 4, chunk)
            at += 4 + chunk
            chunk = BitConverter.ToInt32(message, at)
        End While
        at += 4
        Return data.ToArray()
    End Function

    ' ALL_HEADERS comes first in batches and RPC calls; its first DWORD is its whole length.
    Private Shared Function SkipHeaders(ByVal message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ' A message: the payloads of packets up to the one whose status says end of message.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim payload(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadFully(payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(ByVal buffer As Byte()) As Boolean
        Dim done = 0
        While done < buffer.Length
            Dim count = stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    ' A tabular result, cut into packets of the negotiated size.
    Private Sub Send(ByVal payload As Byte())
        Dim at = 0
        Dim packetId = 1
        Do
            Dim size = Math.Min(packetSize - 8, payload.Length - at)
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(at + size = payload.Length, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            ' Bytes 4 and 5, the SPID, stay 0, unlike SQL Server, which puts the session's id
            ' there.
            packet(6) = CByte(packetId And &HFF)
            Buffer.BlockCopy(payload, at, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            at += size
            packetId += 1
        Loop Until at = payload.Length
    End Sub

End Class
