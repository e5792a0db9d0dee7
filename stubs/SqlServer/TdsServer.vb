' SQL Server stand-in: a small TDS server on 127.0.0.1 that answers SqlClient's PRELOGIN (without
' encryption) and LOGIN7 (checking the login, password and database against its settings), and runs each SQL batch's statements in SQLite (Mono.Data.Sqlite). Results
' come back as text, integer, float or decimal columns with row counts; SQL errors as TDS errors.
Imports System.Configuration
Imports System.Net
Imports System.Net.Sockets
Imports Mono.Data.Sqlite

Module TdsServer
    Private database As SqliteConnection
    ''' <summary>Session settings of SQL Server that SQLite has no use for.</summary>
    Private ReadOnly sessionSettings As New RegularExpressions.Regex("SET\s+(TRANSACTION\s+ISOLATION\s+LEVEL\s+READ\s+UNCOMMITTED|DATEFORMAT\s+\w+)", RegularExpressions.RegexOptions.IgnoreCase)

    Sub Main()
        Dim here = AppDomain.CurrentDomain.BaseDirectory
        Dim file = Path.Combine(here, ConfigurationManager.AppSettings("DatabaseFile"))
        If IO.File.Exists(file) Then IO.File.Delete(file)
        database = New SqliteConnection("Data Source=" & file)
        database.Open()
        For Each script In {"SchemaScript", "DataScript"}
            Using command As New SqliteCommand(IO.File.ReadAllText(Path.Combine(here, ConfigurationManager.AppSettings(script))), database)
                command.ExecuteNonQuery()
            End Using
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(ConfigurationManager.AppSettings("Port")))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & ConfigurationManager.AppSettings("Port"))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}
            session.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Return
                    Select Case type
                        Case &H12 : Send(stream, &H4, PreloginReply())
                        Case &H10
                            Dim refusal = LoginRefusal(message)
                            If refusal IsNot Nothing Then Send(stream, &H4, refusal) : Return
                            Send(stream, &H4, LoginReply())
                        Case &H1
                            Dim headers = BitConverter.ToInt32(message, 0)
                            Send(stream, &H4, RunBatch(Encoding.Unicode.GetString(message, headers, message.Length - headers)))
                        ' Every other message type, including the RPC requests SqlClient sends for
                        ' parameterized commands, gets an error here, whereas SQL Server runs
                        ' them.
                        Case Else : Send(stream, &H4, ErrorReply("Unsupported request " & type))
                    End Select
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ''' <summary>Reads the packets of one message up to the one marked last; Nothing at the end of the stream.</summary>
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body = ReadExactly(stream, (CInt(header(2)) << 8 Or header(3)) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Sends a message in packets of at most 4096 bytes.</summary>
    Private Sub Send(stream As Stream, type As Byte, data As Byte())
        Dim offset = 0
        Dim packet As Byte = 1
        Do
            Dim size = Math.Min(4096 - 8, data.Length - offset)
            Dim last = offset + size >= data.Length
            Dim total = size + 8
            stream.Write(New Byte() {type, If(last, CByte(1), CByte(0)), CByte(total >> 8), CByte(total And &HFF), 0, 0, packet, 0}, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packet = CByte((packet + 1) Mod 256)
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ''' <summary>VERSION, then ENCRYPTION 2 (not supported), then the terminator.</summary>
    Private Function PreloginReply() As Byte()
        Return New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 16, 0, 0, 0, 0, 0, 2}
    End Function

    ''' <summary>
    ''' The error a real server gives when LOGIN7's user name or password (compared with the
    ''' settings Login and Password) or its database (Database; none asked for means that one) is
    ''' not accepted; Nothing when the login is accepted.
    ''' </summary>
    Private Function LoginRefusal(login As Byte()) As Byte()
        Dim field = Function(at As Integer) login.Skip(BitConverter.ToUInt16(login, at)).Take(2 * BitConverter.ToUInt16(login, at + 2)).ToArray()
        Dim userName = Encoding.Unicode.GetString(field(40))
        ' The protocol scrambles each byte of the password: its nibbles swapped, then XOR 0xA5.
        Dim password = Encoding.Unicode.GetString(field(44).Select(Function(b) CByte(((b Xor &HA5) << 4 And &HF0) Or (b Xor &HA5) >> 4)).ToArray())
        Dim databaseName = Encoding.Unicode.GetString(field(68))
        If Not String.Equals(userName, ConfigurationManager.AppSettings("Login"), StringComparison.OrdinalIgnoreCase) OrElse password <> ConfigurationManager.AppSettings("Password") Then
            Return ErrorReply("Login failed for user '" & userName & "'.", 18456, 14)
        End If
        If databaseName <> "" AndAlso Not String.Equals(databaseName, ConfigurationManager.AppSettings("Database"), StringComparison.OrdinalIgnoreCase) Then
            Return ErrorReply("Cannot open database """ & databaseName & """ requested by the login. The login failed.", 4060, 11)
        End If
        Return Nothing
    End Function

    Private Function LoginReply() As Byte()
        Dim reply As New Tokens
        reply.EnvChange(1, BVarChar(ConfigurationManager.AppSettings("Database")), BVarChar("master"))
        reply.EnvChange(7, New Byte() {5, 9, 4, &HD0, 0, 52}, New Byte() {0})
        ' The packet size is fixed at 4096 whatever LOGIN7 asks for, while SQL Server uses the
        ' size the client requests within its limits.
        reply.EnvChange(4, BVarChar("4096"), BVarChar("4096"))
        Dim ack As New MemoryStream
        ack.Write(New Byte() {1, &H74, 0, 0, 4}, 0, 5)
        Dim name = BVarChar("SQL Server stand-in")
        ack.Write(name, 0, name.Length)
        ack.Write(New Byte() {16, 0, 0, 0}, 0, 4)
        reply.Token(&HAD, ack.ToArray())
        reply.Done(0, 0)
        Return reply.ToArray()
    End Function

    Private Function ErrorReply(text As String, Optional number As Integer = 50000, Optional severity As Byte = 16) As Byte()
        Dim reply As New Tokens
        Dim info As New MemoryStream
        Dim w As New BinaryWriter(info)
        w.Write(number)
        w.Write(CByte(1))
        w.Write(severity)
        w.Write(CShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
        w.Write(BVarChar("SQL Server stand-in"))
        w.Write(CByte(0))
        w.Write(1)
        reply.Token(&HAA, info.ToArray())
        reply.Done(2, 0)
        Return reply.ToArray()
    End Function

    ''' <summary>Runs the batch, less the session settings, and returns its result or its error.</summary>
    Private Function RunBatch(sql As String) As Byte()
        ' The removed SET statements have no effect here at all, whereas SQL Server changes the
        ' session's isolation level or date format.
        sql = sessionSettings.Replace(sql, "").Trim()
        Dim reply As New Tokens
        Try
            SyncLock database
                If sql = "" Then
                    reply.Done(0, 0)
                    Return reply.ToArray()
                End If
                ' Only the reader's first result set is sent, since NextResult is never called;
                ' SQL Server returns a result set for each SELECT in the batch.
                Using command As New SqliteCommand(sql, database), reader = command.ExecuteReader()
                    If reader.FieldCount = 0 Then
                        reply.Done(&H10, reader.RecordsAffected)
                        Return reply.ToArray()
                    End If
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        rows.Add(values)
                    End While
                    reply.Result(Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetName(i)).ToArray(), rows)
                    reply.Done(&H10, rows.Count)
                End Using
            End SyncLock
        Catch ex As SqliteException
            ' Every SQLite error goes out as message number 50000 with severity 16, while SQL
            ' Server reports each error's own number, such as 208 for an unknown object.
            Return ErrorReply(ex.Message)
        End Try
        Return reply.ToArray()
    End Function

    Friend Function BVarChar(text As String) As Byte()
        Return New Byte() {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function
End Module

''' <summary>A TDS token stream.</summary>
Friend Class Tokens
    Private ReadOnly data As New MemoryStream
    Private ReadOnly w As New BinaryWriter(data)

    Public Sub Token(type As Byte, body As Byte())
        w.Write(type)
        w.Write(CUShort(body.Length))
        w.Write(body)
    End Sub

    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Token(&HE3, New Byte() {type}.Concat(newValue).Concat(oldValue).ToArray())
    End Sub

    Public Sub Done(status As Short, count As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(CShort(&HC1))
        w.Write(count)
    End Sub

    ''' <summary>
    ''' COLMETADATA and ROW tokens. A column's kind comes from its first value that is not NULL:
    ''' integers as BIGINT, floats as FLOAT, decimals as DECIMAL(38, 4), the rest as NVARCHAR.
    ''' </summary>
    Public Sub Result(names As String(), rows As List(Of Object()))
        ' Column types come from the values, not from the table's declared types as in SQL Server,
        ' so a column whose values are all NULL goes out as NVARCHAR, and Boolean values go out as
        ' BIGINT rather than BIT.
        Dim kinds = names.Select(Function(n, i) ColumnKind(rows.Select(Function(r) r(i)).FirstOrDefault(Function(v) Not IsDBNull(v)))).ToArray()
        w.Write(CByte(&H81))
        w.Write(CShort(names.Length))
        For i = 0 To names.Length - 1
            w.Write(0)
            w.Write(CShort(1))
            Select Case kinds(i)
                Case TypeCode.Int64 : w.Write(New Byte() {&H26, 8})
                Case TypeCode.Double : w.Write(New Byte() {&H6D, 8})
                Case TypeCode.Decimal : w.Write(New Byte() {&H6A, 17, 38, 4})
                Case Else : w.Write(New Byte() {&HE7, &H40, &H1F, 9, 4, &HD0, 0, 52})
            End Select
            w.Write(BVarChar(names(i)))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To names.Length - 1
                Dim value = row(i)
                Select Case kinds(i)
                    Case TypeCode.Int64
                        If IsDBNull(value) Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(Convert.ToInt64(value))
                    Case TypeCode.Double
                        If IsDBNull(value) Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(Convert.ToDouble(value))
                    Case TypeCode.Decimal
                        If IsDBNull(value) Then
                            w.Write(CByte(0))
                        Else
                            ' Decimals are rounded to four places and sent as DECIMAL(38, 4),
                            ' unlike SQL Server, which keeps the column's own precision and scale.
                            Dim number = Math.Round(Convert.ToDecimal(value), 4)
                            Dim scaled = Numerics.BigInteger.Parse(Math.Abs(number * 10000D).ToString("0"))
                            w.Write(CByte(17))
                            w.Write(If(number < 0, CByte(0), CByte(1)))
                            w.Write(scaled.ToByteArray().Concat(New Byte(15) {}).Take(16).ToArray())
                        End If
                    Case Else
                        If IsDBNull(value) Then
                            w.Write(UShort.MaxValue)
                        Else
                            Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                            w.Write(CUShort(text.Length))
                            w.Write(text)
                        End If
                End Select
            Next
        Next
    End Sub

    Private Shared Function ColumnKind(value As Object) As TypeCode
        Select Case Type.GetTypeCode(If(value, "").GetType())
            Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Byte, TypeCode.Boolean : Return TypeCode.Int64
            Case TypeCode.Double, TypeCode.Single : Return TypeCode.Double
            Case TypeCode.Decimal : Return TypeCode.Decimal
            Case Else : Return TypeCode.String
        End Select
    End Function

    Public Function ToArray() As Byte()
        w.Flush()
        Return data.ToArray()
    End Function
End Class
