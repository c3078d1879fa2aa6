' Stand-in for SQL Server, which cannot be had here. It speaks enough TDS on 127.0.0.1 for
' SqlClient to sign in, send SQL batches and sp_executesql calls, and read result sets, and it
' hands every statement to one in-memory SQLite database that lives as long as the run.
' Any user name and password are taken.
'
' Usage: SqlServer <port> [script.sql ...]   (the scripts run in order before it listens)
Module Program
    Private Const PreLogin As Integer = &H12, Login7 As Integer = &H10, SqlBatch As Integer = 1
    Private Const Rpc As Integer = 3, Attention As Integer = 6
    Private Const DoneMore As Short = 1, DoneError As Short = 2, DoneCount As Short = &H10, DoneAttention As Short = &H20
    Private Const SelectCommand As Short = &HC1
    Private Const PacketSize As Integer = 4096
    ' Latin1_General_CI_AS: the collation sent at sign-in and with every text column.
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    ''' <summary>
    ''' Every client's statements run on this one SQLite connection, one at a time under the
    ''' SyncLock in Execute. Unlike SQL Server, there are no separate sessions: one client's
    ''' temporary tables and open transaction are shared by all clients.
    ''' </summary>
    Private ReadOnly database As New SqliteConnection("Data Source=:memory:")

    Sub Main(args As String())
        database.Open()
        For Each script In args.Skip(1)
            Using command = database.CreateCommand()
                command.CommandText = File.ReadAllText(script)
                command.ExecuteNonQuery()
            End Using
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Call New Thread(Sub() Serve(client)) With {.IsBackground = True}.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim payload As Byte() = Nothing
                    Select Case ReadMessage(stream, payload)
                        Case -1
                            Return
                        Case PreLogin
                            Send(stream, PreLoginAnswer())
                        Case Login7
                            Send(stream, LoginAnswer())
                        Case SqlBatch
                            Dim start = BitConverter.ToInt32(payload, 0)
                            Send(stream, Execute(Encoding.Unicode.GetString(payload, start, payload.Length - start), New List(Of SqliteParameter)))
                        Case Rpc
                            Send(stream, ExecuteRpc(payload))
                        ' Attention is only acknowledged. Each batch has already run to its end
                        ' before the next message is read, so nothing is cancelled, whereas SQL
                        ' Server stops the running batch.
                        Case Attention
                            Send(stream, Tokens(Sub(w) WriteDone(w, DoneAttention, 0, 0)))
                        Case Else
                            Send(stream, Failure("This stand-in does not take TDS messages of that type."))
                    End Select
                Loop
            Catch ex As IOException
                ' The client has gone.
            End Try
        End Using
    End Sub

    ' One message from the client, however many packets it spans; returns its type, or -1 at the end.
    Private Function ReadMessage(stream As Stream, ByRef payload As Byte()) As Integer
        Dim body As New MemoryStream()
        Do
            Dim header = ReadBytes(stream, 8)
            If header Is Nothing Then Return -1
            Dim part = ReadBytes(stream, header(2) * 256 + header(3) - 8)
            If part Is Nothing Then Return -1
            body.Write(part, 0, part.Length)
            If (header(1) And 1) = 1 Then
                payload = body.ToArray()
                Return header(0)
            End If
        Loop
    End Function

    Private Function ReadBytes(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim read = stream.Read(buffer, done, count - done)
            If read = 0 Then Return Nothing
            done += read
        End While
        Return buffer
    End Function

    ' A reply goes back as tabular-result packets of at most PacketSize bytes, the last marked.
    Private Sub Send(stream As Stream, message As Byte())
        Dim offset = 0
        Dim packet = 1
        Do
            Dim size = Math.Min(PacketSize - 8, message.Length - offset)
            Dim last = offset + size = message.Length
            Dim length = size + 8
            stream.Write({4, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, CByte(packet And &HFF), 0}, 0, 8)
            stream.Write(message, offset, size)
            offset += size
            packet += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Function Tokens(write As Action(Of BinaryWriter)) As Byte()
        Dim output As New MemoryStream()
        Using writer As New BinaryWriter(output)
            write(writer)
        End Using
        Return output.ToArray()
    End Function

    ' Version 15.0.2000, no encryption (the client goes on in the clear), no instance, no MARS.
    Private Function PreLoginAnswer() As Byte()
        Return {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                15, 0, &H7, &HD0, 0, 0, 2, 0, 0}
    End Function

    ''' <summary>
    ''' The Login7 payload is never read. The database named in the connection string is ignored,
    ''' and every sign-in answers with master, where SQL Server would switch to that database or
    ''' refuse the login.
    ''' </summary>
    Private Function LoginAnswer() As Byte()
        Return Tokens(Sub(w)
                          Dim program = "SQL Server stand-in"
                          w.Write(CByte(&HAD))
                          w.Write(CUShort(1 + 4 + 1 + program.Length * 2 + 4))
                          w.Write(CByte(1))
                          w.Write(New Byte() {&H74, 0, 0, 4})
                          WriteBVarChar(w, program)
                          w.Write(New Byte() {15, 0, &H7, &HD0})
                          Dim name = "master"
                          w.Write(CByte(&HE3))
                          w.Write(CUShort(1 + 1 + name.Length * 2 + 1 + name.Length * 2))
                          w.Write(CByte(1))
                          WriteBVarChar(w, name)
                          WriteBVarChar(w, name)
                          w.Write(CByte(&HE3))
                          w.Write(CUShort(1 + 1 + Collation.Length + 1))
                          w.Write(CByte(7))
                          w.Write(CByte(Collation.Length))
                          w.Write(Collation)
                          w.Write(CByte(0))
                          WriteDone(w, 0, 0, 0)
                      End Sub)
    End Function

    ' sp_executesql: the statement, the parameter list, then each parameter by name.
    Private Function ExecuteRpc(payload As Byte()) As Byte()
        Dim reader As New BinaryReader(New MemoryStream(payload))
        reader.BaseStream.Position = reader.ReadInt32()
        Dim nameLength = reader.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, reader.ReadUInt16().ToString(), Encoding.Unicode.GetString(reader.ReadBytes(nameLength * 2)))
        If procedure <> "10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Failure("This stand-in runs no procedure but sp_executesql.")
        End If
        reader.ReadUInt16()
        Dim sql As String = Nothing
        Dim parameters As New List(Of SqliteParameter)
        Dim index = 0
        While reader.BaseStream.Position < payload.Length
            Dim name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
            reader.ReadByte()
            Dim value As Object
            Try
                value = ReadValue(reader)
            Catch ex As NotSupportedException
                Return Failure(ex.Message)
            End Try
            If index = 0 Then
                sql = CStr(value)
            ElseIf index > 1 Then
                parameters.Add(New SqliteParameter(name, value))
            End If
            index += 1
        End While
        Return Execute(sql, parameters)
    End Function

    Private Function ReadValue(reader As BinaryReader) As Object
        Dim type = reader.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                If type = &H68 Then Return reader.ReadByte() <> 0
                If type = &H6D Then Return If(length = 4, CDbl(reader.ReadSingle()), reader.ReadDouble())
                If type = &H6F AndAlso length = 4 Then
                    Return New DateTime(1900, 1, 1).AddDays(reader.ReadUInt16()).AddMinutes(reader.ReadUInt16())
                ElseIf type = &H6F Then
                    Return New DateTime(1900, 1, 1).AddDays(reader.ReadInt32()).AddMilliseconds(reader.ReadUInt32() * 10 / 3.0)
                End If
                Select Case length
                    Case 1 : Return CLng(reader.ReadByte())
                    Case 2 : Return CLng(reader.ReadInt16())
                    Case 4 : Return CLng(reader.ReadInt32())
                    Case Else : Return reader.ReadInt64()
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                reader.ReadByte()
                reader.ReadByte()
                Dim scale = reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = reader.ReadByte() = 1
                Dim magnitude = New Numerics.BigInteger(reader.ReadBytes(length - 1).Concat({0}).ToArray())
                Dim value = CDec(magnitude) / CDec(Math.Pow(10, scale))
                Return If(positive, value, -value)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maximum = reader.ReadUInt16()
                reader.ReadBytes(Collation.Length)
                Dim bytes As Byte()
                If maximum = &HFFFF Then
                    If reader.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                    Dim chunks As New MemoryStream()
                    Dim chunk = reader.ReadInt32()
                    While chunk > 0
                        chunks.Write(reader.ReadBytes(chunk), 0, chunk)
                        chunk = reader.ReadInt32()
                    End While
                    bytes = chunks.ToArray()
                Else
                    Dim length = reader.ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    bytes = reader.ReadBytes(length)
                End If
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(bytes)
            Case Else
                Throw New NotSupportedException("This stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    ' Runs the statements; each result set goes back with NVARCHAR columns, then DONE with the count.
    Private Function Execute(sql As String, parameters As List(Of SqliteParameter)) As Byte()
        Return Tokens(Sub(w)
                          SyncLock database
                              Try
                                  Using command = database.CreateCommand()
                                      ' The text goes to SQLite unchanged. T-SQL that SQLite
                                      ' lacks, such as SELECT TOP, ends in an error here although
                                      ' SQL Server would run it.
                                      command.CommandText = sql
                                      command.Parameters.AddRange(parameters)
                                      Using reader = command.ExecuteReader()
                                          Do
                                              If reader.FieldCount > 0 Then
                                                  WriteColumns(w, reader)
                                                  Dim rows = 0L
                                                  While reader.Read()
                                                      WriteRow(w, reader)
                                                      rows += 1
                                                  End While
                                                  WriteDone(w, DoneMore Or DoneCount, SelectCommand, rows)
                                              End If
                                          Loop While reader.NextResult()
                                          Dim changed = reader.RecordsAffected
                                          WriteDone(w, If(changed >= 0, DoneCount, 0S), 0, Math.Max(changed, 0))
                                      End Using
                                  End Using
                              Catch ex As SqliteException
                                  WriteError(w, ex.Message)
                              End Try
                          End SyncLock
                      End Sub)
    End Function

    Private Function Failure(message As String) As Byte()
        Return Tokens(Sub(w) WriteError(w, message))
    End Function

    Private Sub WriteColumns(w As BinaryWriter, reader As SqliteDataReader)
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For column = 0 To reader.FieldCount - 1
            w.Write(0UI)
            w.Write(CUShort(1))
            w.Write(CByte(&HE7))
            w.Write(CUShort(8000))
            w.Write(Collation)
            WriteBVarChar(w, reader.GetName(column))
        Next
    End Sub

    Private Sub WriteRow(w As BinaryWriter, reader As SqliteDataReader)
        w.Write(CByte(&HD1))
        For column = 0 To reader.FieldCount - 1
            If reader.IsDBNull(column) Then
                w.Write(UShort.MaxValue)
            Else
                ' Every value goes back as text formatted with the invariant culture, so SqlClient
                ' gets numbers and dates as strings, where SQL Server would send them with their
                ' own types.
                Dim text = Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(column), Globalization.CultureInfo.InvariantCulture))
                w.Write(CUShort(text.Length))
                w.Write(text)
            End If
        Next
    End Sub

    ' An ERROR token of severity 16, so that SqlClient raises SqlException, then DONE with the error bit.
    Private Sub WriteError(w As BinaryWriter, message As String)
        Dim server = "stand-in"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Every error carries number 50000 and state 1 whatever went wrong, unlike SQL Server,
        ' which sends the number of the actual error.
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, server)
        w.Write(CByte(0))
        w.Write(1)
        WriteDone(w, DoneError, 0, 0)
    End Sub

    Private Sub WriteDone(w As BinaryWriter, status As Short, command As Short, count As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(command)
        w.Write(count)
    End Sub

    Private Sub WriteBVarChar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub
End Module
