' Stand-in for the ERP's Microsoft SQL Server: one client connection. It speaks the part of TDS 7.4 that Mono's
' SqlClient uses: PRELOGIN (answered "encryption not supported"), LOGIN7 (any user and password; the database from the
' login), SQL batches, RPC sp_executesql with typed parameters, transaction requests, RESETCONNECTION, ATTENTION.
' Every statement runs on the SQLite file of the session's database (see TSql.vb for the dialect) and is answered with
' SQL Server's column types, row counts and ERROR tokens.

Friend Class TdsSession

    ' The collation sent to the client: Turkish (LCID 0x041F), case-insensitive; varchar parameters come in code page 1254.
    Private Shared ReadOnly Collation As Byte() = {&H1F, &H4, &HD0, &H0, &H0}
    Private Shared ReadOnly Cp1254 As Encoding = GetCp1254()

    ' ERP_STANDIN_LOG=1 in the environment: each call and SQLite statement is written to standard error.
    Private Shared ReadOnly Log As Boolean = Environment.GetEnvironmentVariable("ERP_STANDIN_LOG") = "1"

    Private ReadOnly _server As ErpServer
    Private ReadOnly _client As TcpClient
    Private _stream As NetworkStream
    Private _packetSize As Integer = 4096
    Private _database As String = "master"
    Private _db As SqliteConnection
    Private _transaction As Long
    Private _nextTransaction As Long = 1

    Private Shared Function GetCp1254() As Encoding
        Try
            Return Encoding.GetEncoding(1254)
        Catch ex As Exception
            Return Encoding.GetEncoding(28591)
        End Try
    End Function

    Public Sub New(server As ErpServer, client As TcpClient)
        _server = server
        _client = client
    End Sub

    Public Sub Run()
        Try
            _stream = _client.GetStream()
            Do
                Dim type As Byte, status As Byte
                Dim message As Byte() = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                ' RESETCONNECTION here only rolls back an open transaction (see ResetConnection);
                ' SQL Server's reset also clears other session state, such as temporary tables.
                If (status And &H8) <> 0 Then ResetConnection()
                Select Case type
                    Case &H12 : Send(PreloginReply())
                    Case &H10 : Send(Login(message))
                    Case &H1 : Send(Batch(message))
                    Case &H3 : Send(Rpc(message))
                    Case &HE : Send(TransactionRequest(message))
                    Case &H6
                        Dim w As New TdsWriter()
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w)
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            ' a request the stand-in cannot read: the connection ends, as SQL Server ends it on a broken stream
            Console.Error.WriteLine("ERP stand-in: connection closed after " & ex.GetType().Name & ": " & ex.Message)
        Finally
            Try
                If _db IsNot Nothing Then _db.Dispose()
            Catch ex As Exception
            End Try
            _client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadExact(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = _stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ' The payload of one message: packets up to the one with the EOM bit (0x01).
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim first As Boolean = True
        Do
            Dim header As Byte() = ReadExact(8)
            If header Is Nothing Then Return Nothing
            If first Then
                type = header(0)
                status = header(1)
                first = False
            End If
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            If length > 8 Then
                Dim body As Byte() = ReadExact(length - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (header(1) And &H1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TdsWriter)
        Dim data As Byte() = w.ToArray()
        Dim chunk As Integer = Math.Max(512, _packetSize) - 8
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim n As Integer = Math.Min(chunk, data.Length - offset)
            Dim last As Boolean = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = &H4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte(((n + 8) >> 8) And &HFF)
            packet(3) = CByte((n + 8) And &HFF)
            packet(4) = 0
            ' Bytes 4 and 5 carry the session id, here 51 for every connection, where SQL Server
            ' sends each session's own id.
            packet(5) = 51
            packet(6) = CByte(packetId And &HFF)
            packet(7) = 0
            Buffer.BlockCopy(data, offset, packet, 8, n)
            _stream.Write(packet, 0, packet.Length)
            offset += n
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- login ----

    Private Function PreloginReply() As TdsWriter
        Dim w As New TdsWriter()
        ' option table: VERSION, ENCRYPTION, INSTOPT, THREADID, MARS, terminator; then the data
        Dim options As Integer()() = {New Integer() {0, 26, 6}, New Integer() {1, 32, 1}, New Integer() {2, 33, 1},
                                       New Integer() {3, 34, 0}, New Integer() {4, 34, 1}}
        For Each o As Integer() In options
            w.U8(o(0))
            w.U8(o(1) >> 8) : w.U8(o(1) And &HFF)
            w.U8(o(2) >> 8) : w.U8(o(2) And &HFF)
        Next
        w.U8(&HFF)
        w.Bytes(New Byte() {&HE, 0, &HF, &HA0, 0, 0}) ' version 14.0.4000
        w.U8(2)                                      ' ENCRYPT_NOT_SUP
        w.U8(0)                                      ' INSTOPT
        w.U8(0)                                      ' MARS off
        Return w
    End Function

    Private Function Login(message As Byte()) As TdsWriter
        Dim r As New TdsReader(message)
        r.Position = 8
        Dim packetSize As Integer = r.I32()
        If packetSize >= 512 AndAlso packetSize <= 32767 Then _packetSize = packetSize
        r.Position = 68
        Dim dbOffset As Integer = r.U16(), dbLength As Integer = r.U16()
        Dim database As String = ""
        If dbLength > 0 Then database = Encoding.Unicode.GetString(message, dbOffset, dbLength * 2)
        Dim w As New TdsWriter()
        Try
            OpenDatabase(If(database = "", "master", database))
        Catch ex As Exception
            w.ErrorToken(4060, 1, 11, "Cannot open database """ & database & """ requested by the login. The login failed. " & ex.Message)
            w.Done(&HFD, &H2, 0, 0)
            Return w
        End Try
        Dim env As New TdsWriter()
        env.U8(1) : env.BVarChar(_database) : env.BVarChar("master")
        w.Token(&HE3, env)
        env = New TdsWriter()
        env.U8(7) : env.U8(5) : env.Bytes(Collation) : env.U8(0)
        w.Token(&HE3, env)
        env = New TdsWriter()
        env.U8(2) : env.BVarChar("us_english") : env.BVarChar("")
        w.Token(&HE3, env)
        Dim ack As New TdsWriter()
        ack.U8(1)
        ack.Bytes(New Byte() {&H74, 0, 0, 4})
        ack.BVarChar("Microsoft SQL Server")
        ack.Bytes(New Byte() {&HE, 0, &HF, &HA0})
        w.Token(&HAD, ack)
        env = New TdsWriter()
        env.U8(4) : env.BVarChar(_packetSize.ToString()) : env.BVarChar(_packetSize.ToString())
        w.Token(&HE3, env)
        w.Done(&HFD, 0, 0, 0)
        Return w
    End Function

    Private Sub OpenDatabase(name As String)
        Dim file As String = _server.DatabaseFile(name)
        Dim db As New SqliteConnection("Data Source=" & file & ";Version=3;")
        db.Open()
        Using cmd As SqliteCommand = db.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout=20000"
            cmd.ExecuteNonQuery()
        End Using
        If _db IsNot Nothing Then _db.Dispose()
        _db = db
        _database = name
    End Sub

    Private Sub ResetConnection()
        If _transaction <> 0 Then
            Try
                Execute("ROLLBACK")
            Catch ex As Exception
            End Try
            _transaction = 0
        End If
    End Sub

    Private Sub Execute(sql As String)
        Using cmd As SqliteCommand = _db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- requests ----

    Private Shared Function SkipAllHeaders(r As TdsReader) As TdsReader
        Dim total As Integer = r.I32()
        r.Position = total
        Return r
    End Function

    Private Function Batch(message As Byte()) As TdsWriter
        Dim r As TdsReader = SkipAllHeaders(New TdsReader(message))
        Dim text As String = Encoding.Unicode.GetString(message, r.Position, message.Length - r.Position)
        Dim w As New TdsWriter()
        RunStatements(text, New List(Of SqlParam)(), w, False)
        Return w
    End Function

    Private Function TransactionRequest(message As Byte()) As TdsWriter
        Dim r As TdsReader = SkipAllHeaders(New TdsReader(message))
        Dim request As Integer = r.U16()
        Dim w As New TdsWriter()
        Try
            Dim env As New TdsWriter()
            Select Case request
                Case 5 ' begin
                    If _transaction <> 0 Then Execute("ROLLBACK")
                    Execute("BEGIN")
                    _transaction = _nextTransaction
                    _nextTransaction += 1
                    env.U8(8) : env.U8(8) : env.I64(_transaction) : env.U8(0)
                    w.Token(&HE3, env)
                Case 7, 8 ' commit, rollback
                    Dim old As Long = _transaction
                    _transaction = 0
                    Execute(If(request = 7, "COMMIT", "ROLLBACK"))
                    env.U8(If(request = 7, 9, 10)) : env.U8(0) : env.U8(8) : env.I64(old)
                    w.Token(&HE3, env)
                Case Else
                    ' Other transaction requests, such as savepoints, end in error 3902 here,
                    ' while SQL Server carries them out.
                    Throw New NotSupportedException("Transaction request " & request & " is not supported.")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            w.ErrorToken(3902, 1, 16, ex.Message)
            w.Done(&HFD, &H2, 0, 0)
        End Try
        Return w
    End Function

    Private Function Rpc(message As Byte()) As TdsWriter
        Dim r As TdsReader = SkipAllHeaders(New TdsReader(message))
        Dim w As New TdsWriter()
        Dim nameLength As Integer = r.U16()
        Dim procName As String
        If nameLength = &HFFFF Then
            Dim procId As Integer = r.U16()
            procName = If(procId = 10, "sp_executesql", "#" & procId)
        Else
            procName = r.UCS2(nameLength)
        End If
        r.U16() ' option flags
        Dim values As New List(Of SqlParam)()
        Try
            While r.Position < message.Length
                Dim b As Integer = message(r.Position)
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then Exit While ' a second RPC in the batch: not used
                values.Add(r.Param(Cp1254))
            End While
        Catch ex As Exception
            w.ErrorToken(8009, 1, 16, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. " & ex.Message)
            w.Done(&HFE, &H2, 0, 0)
            Return w
        End Try
        ' Only sp_executesql runs; any other procedure name, and any procedure id but 10, gets
        ' error 2812, where SQL Server would run the procedure if it exists.
        If Not String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            w.ErrorToken(2812, 62, 16, "Could not find stored procedure '" & procName & "'.")
            w.Done(&HFE, &H2, 0, 0)
            Return w
        End If
        If values.Count = 0 OrElse Not TypeOf values(0).Value Is String Then
            w.ErrorToken(214, 2, 16, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.")
            w.Done(&HFE, &H2, 0, 0)
            Return w
        End If
        Dim statement As String = CStr(values(0).Value)
        If Log Then Console.Error.WriteLine("rpc: " & String.Join(" | ", values.Select(Function(v) v.Name & "=" & Convert.ToString(v.Value) & "/" & v.Status)))
        Dim declared As String = If(values.Count > 1, TryCast(values(1).Value, String), Nothing)
        Dim given As New List(Of SqlParam)()
        For i As Integer = 2 To values.Count - 1
            given.Add(values(i))
        Next
        Dim problem As String = CheckParameters(declared, given)
        If problem IsNot Nothing Then
            w.ErrorToken(If(problem.StartsWith("The parameterized"), 8178, 8023), 1, 16, problem)
            w.Done(&HFE, &H2, 0, 0)
            Return w
        End If
        If RunStatements(statement, given, w, True) Then
            ' The return status is always 0 and no RETURNVALUE tokens follow, so output parameters
            ' (status 0x01) are never sent back, while SQL Server returns their values.
            w.U8(&H79) : w.I32(0)
            w.Done(&HFE, 0, &HE0, 0)
        End If
        Return w
    End Function

    ' SQL Server's answers to parameters that it would refuse: one declared but not sent, a float that is not a number.
    Private Shared Function CheckParameters(declared As String, given As List(Of SqlParam)) As String
        Dim names As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each p As SqlParam In given
            If (p.Status And &H2) = 0 Then names.Add(p.Name)
        Next
        If declared IsNot Nothing Then
            For Each m As RegularExpressions.Match In RegularExpressions.Regex.Matches(declared, "@[\w@#$]+")
                If Not names.Contains(m.Value) Then
                    Return "The parameterized query '(" & declared & ")' expects the parameter '" & m.Value & "', which was not supplied."
                End If
            Next
        End If
        For i As Integer = 0 To given.Count - 1
            If TypeOf given(i).Value Is Double AndAlso (Double.IsNaN(CDbl(given(i).Value)) OrElse Double.IsInfinity(CDbl(given(i).Value))) Then
                Return "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter " &
                       (i + 3) & " (""" & given(i).Name & """): The supplied value is not a valid instance of data type float. " &
                       "Check the source data for invalid values. An example of an invalid value is data of numeric type with scale greater than precision."
            End If
        Next
        Return Nothing
    End Function

    ' Runs the statements of one batch or sp_executesql call; an error ends it. Returns False when it ended in an error.
    Private Function RunStatements(text As String, parameters As List(Of SqlParam), w As TdsWriter, inProc As Boolean) As Boolean
        Dim doneToken As Integer = If(inProc, &HFF, &HFD)
        Dim statements As List(Of TSqlStatement)
        Try
            statements = TSql.Translate(text)
        Catch ex As Exception
            w.ErrorToken(102, 1, 15, ex.Message)
            w.Done(If(inProc, &HFE, &HFD), &H2, 0, 0)
            Return False
        End Try
        For Each st As TSqlStatement In statements
            Try
                RunStatement(st, parameters, w, doneToken)
            Catch ex As Exception
                Dim number As Integer, message As String = Nothing
                TranslateError(ex, number, message)
                w.ErrorToken(number, 1, 16, message)
                w.Done(If(inProc, &HFE, &HFD), &H2, 0, 0)
                Return False
            End Try
        Next
        If Not inProc Then
            If statements.Count = 0 Then w.Done(&HFD, 0, 0, 0) Else w.ClearLastDoneMore()
        End If
        Return True
    End Function

    Private Shared Sub TranslateError(ex As Exception, ByRef number As Integer, ByRef message As String)
        message = ex.Message
        If TypeOf ex Is TSqlException Then
            number = CType(ex, TSqlException).Number
            Return
        End If
        If TypeOf ex Is SqliteException Then message = message.Replace("SQLite error", "").Trim()
        Dim m As RegularExpressions.Match = RegularExpressions.Regex.Match(message, "no such table: (\S+)")
        If m.Success Then
            number = 208 : message = "Invalid object name '" & m.Groups(1).Value & "'."
            Return
        End If
        m = RegularExpressions.Regex.Match(message, "no such column: (\S+)")
        If m.Success Then
            number = 207 : message = "Invalid column name '" & m.Groups(1).Value & "'."
            Return
        End If
        m = RegularExpressions.Regex.Match(message, "table \S+ has no column named (\S+)")
        If m.Success Then
            number = 207 : message = "Invalid column name '" & m.Groups(1).Value & "'."
            Return
        End If
        If message.Contains("UNIQUE constraint failed") Then
            number = 2627
        ElseIf message.Contains("NOT NULL constraint failed") Then
            number = 515
        ElseIf message.Contains("syntax error") OrElse message.Contains("incomplete input") Then
            number = 102
        Else
            number = 50000
        End If
    End Sub

    ' Decimals go to SQLite as numbers (Mono.Data.Sqlite would bind them as text), times of day as text.
    Private Shared Function SqliteValue(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        ' A Double keeps about 15 to 16 significant digits, so a decimal with more digits loses
        ' them here, where SQL Server's decimal keeps them exactly.
        If TypeOf v Is Decimal Then Return CDbl(CDec(v))
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString()
        Return v
    End Function

    Private Sub RunStatement(st As TSqlStatement, parameters As List(Of SqlParam), w As TdsWriter, doneToken As Integer)
        Select Case st.Kind
            Case "SET", "USE", "EMPTY"
                w.Done(doneToken, &H1, 0, 0)
                Return
            Case "BEGIN", "COMMIT", "ROLLBACK"
                Execute(st.Sql)
                w.Done(doneToken, &H1, 0, 0)
                Return
        End Select
        If Log Then Console.Error.WriteLine("sqlite: " & st.Sql)
        For Each name As String In st.Parameters
            If Not parameters.Exists(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase)) Then
                Throw New TSqlException(137, "Must declare the scalar variable """ & name & """.")
            End If
        Next
        Using cmd As SqliteCommand = _db.CreateCommand()
            cmd.CommandText = st.Sql
            For Each p As SqlParam In parameters
                cmd.Parameters.AddWithValue(p.Name.ToLowerInvariant(), SqliteValue(p.Value))
            Next
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    Dim result As ResultSet = ResultSet.Read(reader)
                    If st.FormatOnly Then result.Rows.Clear()
                    result.Write(w, Collation)
                    w.Done(doneToken, &H11, &HC1, result.Rows.Count)
                Else
                    Dim curcmd As Integer
                    Select Case st.Kind
                        Case "INSERT" : curcmd = &HC3
                        Case "UPDATE" : curcmd = &HC5
                        Case "DELETE" : curcmd = &HC4
                        Case Else : curcmd = 0
                    End Select
                    If curcmd = 0 Then
                        w.Done(doneToken, &H1, 0, 0)
                    Else
                        w.Done(doneToken, &H11, curcmd, Math.Max(0, reader.RecordsAffected))
                    End If
                End If
            End Using
        End Using
    End Sub

End Class

' A parameter of an RPC call.
Friend Class SqlParam
    Public Name As String
    Public Value As Object
    Public Status As Integer
End Class

' The token stream of a response, little-endian.
Friend Class TdsWriter
    Private ReadOnly _ms As New MemoryStream()
    Private ReadOnly _w As BinaryWriter
    Private _lastDone As Integer = -1

    Public Sub New()
        _w = New BinaryWriter(_ms)
    End Sub

    Public Sub U8(v As Integer)
        _w.Write(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        _w.Write(CUShort(v And &HFFFF))
    End Sub

    Public Sub I32(v As Integer)
        _w.Write(v)
    End Sub

    Public Sub I64(v As Long)
        _w.Write(v)
    End Sub

    Public Sub F64(v As Double)
        _w.Write(v)
    End Sub

    Public Sub F32(v As Single)
        _w.Write(v)
    End Sub

    Public Sub Bytes(b As Byte())
        _w.Write(b)
    End Sub

    Public Sub BVarChar(s As String)
        U8(s.Length)
        _w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub USVarChar(s As String)
        U16(s.Length)
        _w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token with a 16-bit length before its data.
    Public Sub Token(type As Integer, data As TdsWriter)
        Dim b As Byte() = data.ToArray()
        U8(type)
        U16(b.Length)
        Bytes(b)
    End Sub

    Public Sub ErrorToken(number As Integer, state As Integer, severity As Integer, message As String)
        Dim e As New TdsWriter()
        e.I32(number) : e.U8(state) : e.U8(severity)
        e.USVarChar(message)
        ' The server name is fixed, the procedure name empty and the line number always 1, where
        ' SQL Server reports its own instance name and the line of the batch that failed.
        e.BVarChar("ERPSTANDIN")
        e.BVarChar("")
        e.I32(1)
        Token(&HAA, e)
    End Sub

    ' DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).
    Public Sub Done(token As Integer, status As Integer, curcmd As Integer, count As Long)
        _w.Flush()
        _lastDone = CInt(_ms.Position)
        U8(token) : U16(status) : U16(curcmd) : I64(count)
    End Sub

    ' The last DONE of a batch carries no DONE_MORE.
    Public Sub ClearLastDoneMore()
        If _lastDone < 0 Then Return
        _w.Flush()
        Dim buffer As Byte() = _ms.GetBuffer()
        buffer(_lastDone + 1) = CByte(buffer(_lastDone + 1) And &HFE)
    End Sub

    Public Function ToArray() As Byte()
        _w.Flush()
        Return _ms.ToArray()
    End Function
End Class

' Reads a request's payload, little-endian.
Friend Class TdsReader
    Private ReadOnly _b As Byte()
    Public Position As Integer

    Public Sub New(b As Byte())
        _b = b
    End Sub

    Public Function U8() As Integer
        Dim v As Integer = _b(Position)
        Position += 1
        Return v
    End Function

    Public Function U16() As Integer
        Dim v As Integer = BitConverter.ToUInt16(_b, Position)
        Position += 2
        Return v
    End Function

    Public Function I32() As Integer
        Dim v As Integer = BitConverter.ToInt32(_b, Position)
        Position += 4
        Return v
    End Function

    Public Function UI32() As UInteger
        Dim v As UInteger = BitConverter.ToUInt32(_b, Position)
        Position += 4
        Return v
    End Function

    Public Function I64() As Long
        Dim v As Long = BitConverter.ToInt64(_b, Position)
        Position += 8
        Return v
    End Function

    Public Function Take(count As Integer) As Byte()
        Dim v(count - 1) As Byte
        Buffer.BlockCopy(_b, Position, v, 0, count)
        Position += count
        Return v
    End Function

    Public Function UCS2(chars As Integer) As String
        Dim s As String = Encoding.Unicode.GetString(_b, Position, chars * 2)
        Position += chars * 2
        Return s
    End Function

    ' One RPC parameter: B_VARCHAR name, status, TYPE_INFO, value.
    Public Function Param(cp As Encoding) As SqlParam
        Dim p As New SqlParam()
        p.Name = UCS2(U8())
        p.Status = U8() ' 0x01 output, 0x02 default value
        Dim type As Integer = U8()
        Select Case type
            Case &H26, &H6D, &H6F, &H68, &H6E, &H24 ' INTN FLTN DATETIMN BITN MONEYN GUID
                U8()
                Dim length As Integer = U8()
                p.Value = If(length = 0, DBNull.Value, Fixed(type, length))
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3D, &H3A, &H3C, &H7A ' fixed-length types
                Dim length As Integer = FixedLength(type)
                p.Value = Fixed(type, length)
            Case &H6A, &H6C, &H37, &H3F ' DECIMALN NUMERICN
                U8()
                U8() ' precision
                Dim scale As Integer = U8()
                Dim length As Integer = U8()
                If length = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim positive As Boolean = U8() = 1
                    Dim mag As Byte() = Take(length - 1)
                    Dim full(15) As Byte
                    Buffer.BlockCopy(mag, 0, full, 0, Math.Min(16, mag.Length))
                    p.Value = New Decimal(BitConverter.ToInt32(full, 0), BitConverter.ToInt32(full, 4), BitConverter.ToInt32(full, 8), Not positive, CByte(scale))
                End If
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR NCHAR VARCHAR CHAR
                Dim maxLength As Integer = U16()
                Take(5)
                Dim bytes As Byte() = If(maxLength = &HFFFF, Plp(), ShortBytes())
                p.Value = TextValue(bytes, type = &HE7 OrElse type = &HEF, cp)
            Case &HA5, &HAD ' VARBINARY BINARY
                Dim maxLength As Integer = U16()
                Dim bytes As Byte() = If(maxLength = &HFFFF, Plp(), ShortBytes())
                p.Value = If(bytes Is Nothing, CObj(DBNull.Value), bytes)
            Case &H63, &H23 ' NTEXT TEXT
                I32()
                Take(5)
                Dim length As Integer = I32()
                Dim bytes As Byte() = If(length < 0, Nothing, Take(length))
                p.Value = TextValue(bytes, type = &H63, cp)
            Case &H22 ' IMAGE
                I32()
                Dim length As Integer = I32()
                p.Value = If(length < 0, CObj(DBNull.Value), Take(length))
            Case &H28 ' DATE
                Dim length As Integer = U8()
                If length = 0 Then
                    p.Value = DBNull.Value
                Else
                    p.Value = New DateTime(1, 1, 1).AddDays(Days3())
                End If
            Case &H29, &H2A, &H2B ' TIME DATETIME2 DATETIMEOFFSET
                Dim scale As Integer = U8()
                Dim length As Integer = U8()
                If length = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim timeLength As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim raw As Byte() = Take(timeLength)
                    Dim units As Long = 0
                    For i As Integer = timeLength - 1 To 0 Step -1
                        units = (units << 8) Or raw(i)
                    Next
                    Dim ticks As Long = units * CLng(Math.Pow(10, 7 - scale))
                    If type = &H29 Then
                        p.Value = New TimeSpan(ticks)
                    Else
                        Dim d As DateTime = New DateTime(1, 1, 1).AddDays(Days3()).AddTicks(ticks)
                        If type = &H2B Then
                            ' The offset is added to the UTC time, so the value holds the clock
                            ' time at that offset and the offset itself is not kept, unlike SQL
                            ' Server's datetimeoffset.
                            Dim offset As Integer = CShort(U16() And &HFFFF)
                            d = d.AddMinutes(offset)
                        End If
                        p.Value = d
                    End If
                End If
            Case Else
                Throw New NotSupportedException("Parameter " & p.Name & ": type 0x" & type.ToString("X2") & " is not supported.")
        End Select
        Return p
    End Function

    Private Function Days3() As Integer
        Dim raw As Byte() = Take(3)
        Return raw(0) Or (CInt(raw(1)) << 8) Or (CInt(raw(2)) << 16)
    End Function

    Private Shared Function FixedLength(type As Integer) As Integer
        Select Case type
            Case &H30, &H32 : Return 1
            Case &H34 : Return 2
            Case &H38, &H3B, &H3A, &H7A : Return 4
            Case Else : Return 8
        End Select
    End Function

    Private Function Fixed(type As Integer, length As Integer) As Object
        Select Case type
            Case &H26, &H30, &H34, &H38, &H7F
                Select Case length
                    Case 1 : Return CInt(U8())
                    Case 2 : Return CInt(CShort(U16() And &HFFFF))
                    Case 4 : Return I32()
                    Case Else : Return I64()
                End Select
            Case &H6D, &H3B, &H3E
                If length = 4 Then
                    Dim v As Single = BitConverter.ToSingle(_b, Position)
                    Position += 4
                    Return CDbl(v)
                End If
                Dim d As Double = BitConverter.ToDouble(_b, Position)
                Position += 8
                Return d
            Case &H6F, &H3D, &H3A
                If length = 4 Then
                    Dim days As Integer = U16(), minutes As Integer = U16()
                    Return New DateTime(1900, 1, 1).AddDays(days).AddMinutes(minutes)
                End If
                Dim dayCount As Integer = I32()
                Dim ticks As Long = UI32()
                Return New DateTime(1900, 1, 1).AddDays(dayCount).AddTicks(CLng(Math.Round(ticks * 100000.0 / 3.0)))
            Case &H68, &H32
                Return U8() <> 0
            Case &H6E, &H3C, &H7A
                If length = 4 Then Return CDec(I32()) / 10000D
                Dim hi As Long = I32()
                Dim lo As Long = UI32()
                Return CDec((hi << 32) Or lo) / 10000D
            Case &H24
                Return New Guid(Take(16)).ToString()
        End Select
        Throw New NotSupportedException("type 0x" & type.ToString("X2"))
    End Function

    Private Function ShortBytes() As Byte()
        Dim length As Integer = U16()
        If length = &HFFFF Then Return Nothing
        Return Take(length)
    End Function

    Private Function Plp() As Byte()
        Dim total As Long = I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk As Integer = I32()
            If chunk = 0 Then Exit Do
            ms.Write(_b, Position, chunk)
            Position += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function TextValue(bytes As Byte(), unicode As Boolean, cp As Encoding) As Object
        If bytes Is Nothing Then Return DBNull.Value
        Return If(unicode, Encoding.Unicode, cp).GetString(bytes)
    End Function
End Class
