' Stand-in for SQL Server, for running and testing SeldaRio where no SQL Server can run. It is not SQL Server.
' It listens on 127.0.0.1, answers Mono's SqlClient over TDS (PRELOGIN, LOGIN7 with any login, SQL batches and
' RPC calls of a procedure by name), and runs the T-SQL it gets on an in-memory SQLite database.
' Usage: mono SqlServer.exe [port, default 1433] [T-SQL script ...]; each script's batches are split at GO lines.
Module SqlServer

    Private ReadOnly Database As New SqliteConnection("Data Source=:memory:")

    ' Body of each CREATE PROCEDURE, by name without dbo.; run for an RPC call.
    Private ReadOnly Procedures As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub Main(ByVal args As String())
        Dim port As Integer = 1433
        Database.Open()
        For Each argument As String In args
            If IsNumeric(argument) Then
                port = CInt(argument)
            Else
                For Each batch As String In Regex.Split(File.ReadAllText(argument), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    If batch.Trim() <> "" Then RunBatch(batch, New BinaryWriter(Stream.Null), &HFD)
                Next
            End If
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(stream, type)
                If message Is Nothing Then Return
                Dim reply As New MemoryStream()
                Dim w As New BinaryWriter(reply)
                Select Case type
                    Case &H12 ' PRELOGIN: VERSION and ENCRYPTION NOT_SUP
                        w.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 14, 0, 0, 0, 0, 0, 2})
                    Case &H10 ' LOGIN7
                        WriteLogin(w, Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), 2 * BitConverter.ToUInt16(message, 70)))
                    Case &H1, &H3 ' SQL batch, RPC
                        Dim body As Integer = BitConverter.ToInt32(message, 0)
                        Dim doneToken As Byte = If(type = &H1, &HFD, &HFE)
                        Try
                            If type = &H1 Then
                                RunBatch(Encoding.Unicode.GetString(message, body, message.Length - body), w, &HFD)
                            Else
                                ' Only the procedure name is read from the RPC request, and any
                                ' parameters the client sends are ignored, unlike SQL Server,
                                ' which binds them to the procedure's parameters.
                                RunProcedure(Encoding.Unicode.GetString(message, body + 2, 2 * BitConverter.ToUInt16(message, body)), w)
                            End If
                            WriteDone(w, doneToken, 0, 0)
                        Catch ex As Exception
                            WriteError(w, ex.Message)
                            WriteDone(w, doneToken, 2, 0)
                        End Try
                End Select
                SendMessage(stream, reply.ToArray())
            Loop
        End Using
    End Sub

    ' Reads the packets of one message; Nothing when the client has closed the connection.
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header, 8) Then Return Nothing
            type = header(0)
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, data, data.Length) Then Return Nothing
            message.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(ByVal stream As Stream, ByVal buffer As Byte(), ByVal count As Integer) As Boolean
        Dim done As Integer = 0
        While done < count
            Dim read As Integer = stream.Read(buffer, done, count - done)
            If read = 0 Then Return False
            done += read
        End While
        Return True
    End Function

    ' Sends a tabular result message in packets of at most 4096 bytes.
    Private Sub SendMessage(ByVal stream As Stream, ByVal message As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(4088, message.Length - offset)
            Dim last As Boolean = offset + size = message.Length
            stream.Write(New Byte() {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packetId, 0}, 0, 8)
            stream.Write(message, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub WriteLogin(ByVal w As BinaryWriter, ByVal database As String)
        WriteToken(w, &HE3, Sub(b)
                                b.Write(CByte(1))
                                WriteBVarChar(b, database)
                                WriteBVarChar(b, "master")
                            End Sub)
        WriteToken(w, &HE3, Sub(b)
                                b.Write(New Byte() {7, 5})
                                b.Write(Collation)
                                b.Write(CByte(0))
                            End Sub)
        WriteToken(w, &HAD, Sub(b)
                                b.Write(New Byte() {1, &H74, 0, 0, 4})
                                WriteBVarChar(b, "SQL Server stand-in")
                                b.Write(New Byte() {14, 0, 0, 0})
                            End Sub)
        WriteToken(w, &HE3, Sub(b)
                                b.Write(CByte(4))
                                WriteBVarChar(b, "4096")
                                WriteBVarChar(b, "4096")
                            End Sub)
        WriteDone(w, &HFD, 0, 0)
    End Sub

    ' Runs a stored procedure's body: its results, then RETURNSTATUS 0; the caller ends it with DONEPROC.
    Private Sub RunProcedure(ByVal name As String, ByVal w As BinaryWriter)
        RunBatch(Procedures(ToSqlite(name)), w, &HFF)
        w.Write(CByte(&H79))
        w.Write(0)
    End Sub

    ' Runs a T-SQL batch: keeps a CREATE PROCEDURE, hands anything else to SQLite and writes each result set.
    Private Sub RunBatch(ByVal sql As String, ByVal w As BinaryWriter, ByVal doneToken As Byte)
        Dim procedure As Match = Regex.Match(sql, "^\s*CREATE\s+PROC(EDURE)?\s+(\S+)\s+AS\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If procedure.Success Then
            ' The body is kept as text and is not checked until it is called, unlike SQL Server,
            ' which parses a procedure when it is created and reports syntax errors then.
            Procedures(ToSqlite(procedure.Groups(2).Value)) = procedure.Groups(3).Value
            Return
        End If
        SyncLock Database
            Using command As New SqliteCommand(ToSqlite(sql), Database), reader As SqliteDataReader = command.ExecuteReader()
                Do
                    ' Statements that return no columns, such as INSERT or UPDATE, send no DONE
                    ' token with their row count here, unlike SQL Server, which sends one for each
                    ' statement unless NOCOUNT is on.
                    If reader.FieldCount > 0 Then WriteResult(reader, w, doneToken)
                Loop While reader.NextResult()
            End Using
        End SyncLock
    End Sub

    ' T-SQL to SQLite: drops the dbo. prefix and turns + between strings into ||, outside string literals.
    Private Function ToSqlite(ByVal sql As String) As String
        Return Regex.Replace(sql, "'[^']*'|\bdbo\.|\+", Function(m) If(m.Value = "+", "||", If(m.Value.StartsWith("'"), m.Value, "")), RegexOptions.IgnoreCase)
    End Function

    Private Sub WriteResult(ByVal reader As SqliteDataReader, ByVal w As BinaryWriter, ByVal doneToken As Byte)
        Dim kinds(reader.FieldCount - 1) As TypeCode
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            kinds(i) = Type.GetTypeCode(reader.GetFieldType(i))
            w.Write(0)
            w.Write(CUShort(9))
            ' Every column except a boolean one is described as a Unicode string column and its
            ' value is sent as text, unlike SQL Server, which sends each column in its own type,
            ' such as int or datetime.
            Select Case kinds(i)
                Case TypeCode.Boolean
                    w.Write(New Byte() {&H68, 1})
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            WriteBVarChar(w, reader.GetName(i))
        Next
        Dim count As Long = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim value As Object = reader.GetValue(i)
                Select Case kinds(i)
                    Case TypeCode.Boolean
                        If IsDBNull(value) Then w.Write(CByte(0)) Else w.Write(CByte(1)) : w.Write(CBool(value))
                    Case Else
                        If IsDBNull(value) Then
                            w.Write(&HFFFFUS)
                        Else
                            Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                            w.Write(CUShort(text.Length))
                            w.Write(text)
                        End If
                End Select
            Next
            count += 1
        End While
        WriteDone(w, doneToken, &H11, count)
    End Sub

    Private Sub WriteError(ByVal w As BinaryWriter, ByVal message As String)
        WriteToken(w, &HAA, Sub(b)
                                ' Every error goes out with the same number, 50000, whatever its
                                ' cause, unlike SQL Server, which reports each engine error under
                                ' its own number.
                                b.Write(50000)
                                b.Write(New Byte() {1, 16})
                                b.Write(CUShort(message.Length))
                                b.Write(Encoding.Unicode.GetBytes(message))
                                WriteBVarChar(b, "localhost")
                                WriteBVarChar(b, "")
                                b.Write(1)
                            End Sub)
    End Sub

    Private Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As UShort, ByVal count As Long)
        w.Write(token)
        w.Write(status)
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    ' Writes a token whose body follows its two-byte length.
    Private Sub WriteToken(ByVal w As BinaryWriter, ByVal token As Byte, ByVal fill As Action(Of BinaryWriter))
        Dim body As New MemoryStream()
        fill(New BinaryWriter(body))
        w.Write(token)
        w.Write(CUShort(body.Length))
        w.Write(body.ToArray())
    End Sub

    Private Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Module
