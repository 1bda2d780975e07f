' SQL Server stand-in over PostgreSQL, written for this program: one SqlClient connection. It answers PRELOGIN
' and LOGIN7 (no encryption; the initial catalog is the PostgreSQL database), runs SQL batches, sp_executesql
' and stored procedure calls (RPC) and transaction manager requests on one PostgreSQL connection of its own,
' and writes each reply with one socket write.
Public Class TdsSession

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private pg As NpgsqlConnection
    Private database As String
    Private inTransaction As Boolean
    Private transactionId As Long

    Private Const CmdSelect As Integer = &HC1
    Private Const CmdInsert As Integer = &HC3
    Private Const CmdDelete As Integer = &HC4
    Private Const CmdUpdate As Integer = &HC5
    Private Const TokDone As Integer = &HFD
    Private Const TokDoneProc As Integer = &HFE
    Private Const TokDoneInProc As Integer = &HFF

    ''' <summary>The reply of one statement: its rows (if any) and its DONE.</summary>
    Private Class Unit
        Public Tokens As New TdsWriter()
        Public CurCmd As Integer
        Public Count As Long = -1
    End Class

    ''' <summary>One RPC parameter as the client sent it.</summary>
    Private Class RpcParam
        Public Name As String
        Public Status As Integer
        Public Column As TdsColumn
        Public Value As Object
    End Class

    Public Sub New(client As TcpClient)
        Me.client = client
        client.NoDelay = True
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' Bits 0x08 and 0x10 ask for a connection reset; SQL Server resets the whole
                ' session state, while here only an open transaction is rolled back or a closed
                ' PostgreSQL connection reopened.
                If (status And &H18) <> 0 Then ResetSession()
                Select Case type
                    Case &H12 : Send(PreloginReply())
                    Case &H10 : Send(Login(msg))
                    Case &H1 : Send(SqlBatch(msg))
                    Case &H3 : Send(Rpc(msg))
                    Case &HE : Send(TransactionRequest(msg))
                    ' An attention is answered at once with DONE ATTN; since each request is
                    ' answered in full before the next is read, there is no running work to
                    ' cancel.
                    Case &H6
                        Dim w As New TdsWriter()
                        w.Done(TokDone, TdsWriter.DoneAttn, 0, 0)
                        Send(w)
                    Case Else
                        ' A message type not handled above ends the session instead of getting an
                        ' error reply as it would from SQL Server.
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Finally
            If pg IsNot Nothing Then pg.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Sub ReadExact(buf As Byte(), offset As Integer, count As Integer)
        While count > 0
            Dim n = stream.Read(buf, offset, count)
            If n <= 0 Then Throw New IOException("closed")
            offset += n
            count -= n
        End While
    End Sub

    ''' <summary>The payload of one message (all its packets), or Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim payload As New MemoryStream()
        Dim header(7) As Byte
        Dim first = True
        Do
            Try
                ReadExact(header, 0, 8)
            Catch ex As IOException
                If first Then Return Nothing
                Throw
            End Try
            If first Then type = header(0) : status = header(1)
            first = False
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim body(length - 9) As Byte
            ReadExact(body, 0, length - 8)
            payload.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return payload.ToArray()
    End Function

    Private Sub Send(w As TdsWriter)
        Dim data = w.ToPackets(packetSize)
        stream.Write(data, 0, data.Length)
    End Sub

    ' ---------------------------------------------------------------- login

    Private Function PreloginReply() As TdsWriter
        Dim w As New TdsWriter()
        ' option, offset, length; the data follows the 0xFF terminator (5 options x 5 bytes + 1)
        Dim dataStart = 26
        Dim opts = {Tuple.Create(0, 6), Tuple.Create(1, 1), Tuple.Create(2, 1), Tuple.Create(3, 0), Tuple.Create(4, 1)}
        Dim offset = dataStart
        For Each o In opts
            w.U8(o.Item1) : w.U16BE(offset) : w.U16BE(o.Item2)
            offset += o.Item2
        Next
        w.U8(&HFF)
        w.Bytes({&HC, &H0, &H7, &HD0, &H0, &H0})   ' version
        w.U8(2)                                      ' encryption not supported
        w.U8(0)                                      ' instance
        w.U8(0)                                      ' MARS off
        Return w
    End Function

    Private Function Login(msg As Byte()) As TdsWriter
        ' Only the packet size and the database are read from LOGIN7; user name and password are
        ' never checked, so any login succeeds whenever the PostgreSQL connection opens.
        Dim requested = BitConverter.ToInt32(msg, 8)
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        Dim dbOffset = BitConverter.ToUInt16(msg, 68)
        Dim dbLength = BitConverter.ToUInt16(msg, 70)
        database = Encoding.Unicode.GetString(msg, dbOffset, dbLength * 2)
        Dim w As New TdsWriter()
        Try
            OpenPostgres()
        Catch ex As Exception
            Console.WriteLine("login to database '" & database & "' failed: " & ex.Message)
            w.Error(4060, 11, "Cannot open database """ & database & """ requested by the login. The login failed. (" & ex.Message & ")")
            w.Done(TokDone, TdsWriter.DoneError, 0, 0)
            Return w
        End Try
        ' The previous database is always reported as master.
        w.EnvChange(1, database, "master")
        w.EnvChangeBytes(7, TdsWriter.Collation, {})
        w.LoginAck()
        w.EnvChange(4, packetSize.ToString(), packetSize.ToString())
        w.Done(TokDone, TdsWriter.DoneFinal, 0, 0)
        Return w
    End Function

    Private Sub OpenPostgres()
        If pg IsNot Nothing Then pg.Dispose()
        pg = New NpgsqlConnection(Program.PgConnectionString(database))
        pg.Open()
        inTransaction = False
    End Sub

    ''' <summary>A pooled connection taken again: what it left open is rolled back.</summary>
    Private Sub ResetSession()
        If pg Is Nothing Then Return
        If pg.State <> Data.ConnectionState.Open Then
            OpenPostgres()
        ElseIf inTransaction Then
            Execute("ROLLBACK")
            inTransaction = False
        End If
    End Sub

    Private Sub Execute(sql As String)
        Using cmd As New NpgsqlCommand(sql, pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---------------------------------------------------------------- requests

    ''' <summary>Skips ALL_HEADERS (its first four bytes are its own length).</summary>
    Private Shared Function AfterHeaders(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Function SqlBatch(msg As Byte()) As TdsWriter
        Dim start = AfterHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Dim units As New List(Of Unit)
        Dim w As New TdsWriter()
        ' The batch stops at the first failing statement, where SQL Server goes on after many
        ' statement-level errors; results of the statements before it are still sent ahead of the
        ' error.
        Try
            RunBatch(sql, Nothing, units)
        Catch ex As Exception
            WriteUnits(w, units, TokDone, True)
            WriteError(w, ex, sql)
            w.Done(TokDone, TdsWriter.DoneError, 0, 0)
            Return w
        End Try
        If units.Count = 0 Then
            w.Done(TokDone, TdsWriter.DoneFinal, 0, 0)
        Else
            WriteUnits(w, units, TokDone, False)
        End If
        Return w
    End Function

    Private Function TransactionRequest(msg As Byte()) As TdsWriter
        Dim p = AfterHeaders(msg)
        Dim request = BitConverter.ToUInt16(msg, p)
        Dim w As New TdsWriter()
        Try
            ' Only begin, commit and rollback are served; the isolation level a begin request may
            ' carry is never read, and savepoint requests get error 40000.
            Select Case request
                Case 5 ' begin
                    Execute("BEGIN")
                    inTransaction = True
                    transactionId += 1
                    w.EnvChangeBytes(8, BitConverter.GetBytes(transactionId), {})
                Case 7 ' commit
                    Execute("COMMIT")
                    inTransaction = False
                    w.EnvChangeBytes(9, {}, BitConverter.GetBytes(transactionId))
                Case 8 ' rollback
                    Execute("ROLLBACK")
                    inTransaction = False
                    w.EnvChangeBytes(10, {}, BitConverter.GetBytes(transactionId))
                Case Else
                    Throw New TSqlException(40000, "Transaction manager request " & request & " is not supported.")
            End Select
        Catch ex As Exception
            WriteError(w, ex, "transaction request " & request)
            w.Done(TokDone, TdsWriter.DoneError, 0, 0)
            Return w
        End Try
        w.Done(TokDone, TdsWriter.DoneFinal, 0, 0)
        Return w
    End Function

    Private Function Rpc(msg As Byte()) As TdsWriter
        Dim p = AfterHeaders(msg)
        Dim nameLength = BitConverter.ToUInt16(msg, p) : p += 2
        Dim procName As String = Nothing
        Dim procId = 0
        If nameLength = &HFFFF Then
            procId = BitConverter.ToUInt16(msg, p) : p += 2
        Else
            procName = Encoding.Unicode.GetString(msg, p, nameLength * 2) : p += nameLength * 2
        End If
        p += 2 ' option flags
        Dim params As New List(Of RpcParam)
        While p < msg.Length AndAlso msg(p) <> &HFF AndAlso msg(p) <> &H80
            params.Add(ReadParam(msg, p))
        End While

        Dim units As New List(Of Unit)
        Dim outputs As New Dictionary(Of RpcParam, Object)
        Dim w As New TdsWriter()
        Dim what = If(procName, "sp_executesql")
        Try
            If procName Is Nothing Then
                ' Of the procedures called by id, only 10, sp_executesql, is served; any other id
                ' gives error 2812.
                If procId <> 10 Then Throw New TSqlException(2812, "Could not find stored procedure " & procId & ".")
                Dim unnamed = params.Where(Function(x) x.Name = "").ToList()
                Dim sql = CStr(unnamed(0).Value)
                what = sql
                Dim literals As New Dictionary(Of String, ParamLiteral)(StringComparer.OrdinalIgnoreCase)
                For Each x In params.Where(Function(y) y.Name <> "")
                    literals(x.Name) = Literal(x.Value)
                Next
                RunBatch(sql, literals, units)
            Else
                CallProcedure(procName, params, units, outputs)
            End If
        Catch ex As Exception
            WriteUnits(w, units, TokDoneInProc, True)
            WriteError(w, ex, what)
            w.Done(TokDoneProc, TdsWriter.DoneError, 0, 0)
            Return w
        End Try
        WriteUnits(w, units, TokDoneInProc, True)
        ' The return status is always 0, whatever the procedure did.
        w.ReturnStatus(0)
        For i = 0 To params.Count - 1
            If (params(i).Status And 1) = 0 Then Continue For
            Dim v = If(outputs.ContainsKey(params(i)), outputs(params(i)), params(i).Value)
            Dim col = params(i).Column
            If col.Type = TdsColumn.Kind.NVarChar AndAlso v IsNot Nothing AndAlso v IsNot DBNull.Value Then
                col.MaxChars = Math.Max(col.MaxChars, TdsColumn.AsText(v).Length)
            ElseIf col.Type = TdsColumn.Kind.Decimal AndAlso TypeOf v Is Decimal Then
                col.Scale = TdsColumn.DecimalScale(CDec(v))
            End If
            w.ReturnValue(i, params(i).Name, col, v)
        Next
        w.Done(TokDoneProc, TdsWriter.DoneFinal, 0, 0)
        Return w
    End Function

    Private Sub WriteUnits(w As TdsWriter, units As List(Of Unit), doneToken As Integer, moreAfterLast As Boolean)
        For i = 0 To units.Count - 1
            Dim u = units(i)
            w.Bytes(u.Tokens.ToArray())
            Dim status = If(u.Count >= 0, TdsWriter.DoneCount, 0)
            If i < units.Count - 1 OrElse moreAfterLast Then status = status Or TdsWriter.DoneMore
            w.Done(doneToken, status, u.CurCmd, Math.Max(u.Count, 0))
        Next
    End Sub

    Private Sub WriteError(w As TdsWriter, ex As Exception, what As String)
        ' Errors carry number 50000 and severity 16 unless they are a TSqlException or a
        ' PostgreSQL unique violation (SQLSTATE 23505, sent as 2627), so most SQL Server error
        ' numbers never occur.
        Dim number = 50000
        Dim message = ex.Message
        If TypeOf ex Is TSqlException Then
            number = DirectCast(ex, TSqlException).Number
        ElseIf TypeOf ex Is PostgresException Then
            Dim pe = DirectCast(ex, PostgresException)
            message = pe.MessageText & If(pe.Detail IsNot Nothing, " (" & pe.Detail & ")", "")
            If pe.SqlState = "23505" Then number = 2627
        End If
        Console.WriteLine("error " & number & ": " & message & vbLf & "  in: " & what)
        w.Error(number, 16, message)
    End Sub

    ' ---------------------------------------------------------------- running statements

    Private Sub RunBatch(sql As String, params As Dictionary(Of String, ParamLiteral), units As List(Of Unit))
        Dim rw As New TSql(params)
        For Each s In TSql.ParseBatch(TSql.Lex(sql))
            RunStatement(s, rw, units)
        Next
    End Sub

    Private Sub RunStatement(s As Stmt, rw As TSql, units As List(Of Unit))
        If TypeOf s Is BlockStmt Then
            For Each inner In DirectCast(s, BlockStmt).Body
                RunStatement(inner, rw, units)
            Next
        ElseIf TypeOf s Is IfStmt Then
            Dim ifs = DirectCast(s, IfStmt)
            Dim text = rw.Condition(ifs.Cond)
            Dim holds As Boolean
            Using cmd As New NpgsqlCommand(text, pg)
                holds = CInt(Trace(cmd, text).ExecuteScalar()) = 1
            End Using
            If holds Then
                RunStatement(ifs.Thn, rw, units)
            ElseIf ifs.Els IsNot Nothing Then
                RunStatement(ifs.Els, rw, units)
            End If
        Else
            Dim toks = DirectCast(s, SimpleStmt).Toks
            Dim curCmd = CmdSelect
            If toks(0).Is("INSERT") Then curCmd = CmdInsert
            If toks(0).Is("UPDATE") Then curCmd = CmdUpdate
            If toks(0).Is("DELETE") Then curCmd = CmdDelete
            units.Add(Query(rw.Statement(toks), TSql.OutputNames(toks), curCmd))
        End If
    End Sub

    Private Shared Function Trace(cmd As NpgsqlCommand, text As String) As NpgsqlCommand
        If Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") = "1" Then Console.WriteLine("pg: " & text)
        Return cmd
    End Function

    ''' <summary>
    ''' Runs one PostgreSQL statement: its rows become a result set whose columns carry names (the query's own
    ''' spelling when given, else PostgreSQL's names in upper case); otherwise the count of rows it changed.
    ''' </summary>
    Private Function Query(text As String, names As List(Of String), curCmd As Integer) As Unit
        Dim u As New Unit With {.CurCmd = curCmd}
        Using cmd As New NpgsqlCommand(text, pg)
            Using r = Trace(cmd, text).ExecuteReader()
                If r.FieldCount = 0 Then
                    u.Count = r.RecordsAffected
                    Return u
                End If
                Dim rows As New List(Of Object())
                While r.Read()
                    Dim values(r.FieldCount - 1) As Object
                    r.GetValues(values)
                    rows.Add(values)
                End While
                ' A * item stands for the fields between the items before it and the items after it.
                Dim star = If(names Is Nothing, -1, names.IndexOf(Nothing))
                Dim known = names IsNot Nothing AndAlso names.Where(Function(n) n Is Nothing).Count() <= 1 AndAlso
                            (If(star < 0, names.Count = r.FieldCount, names.Count - 1 <= r.FieldCount))
                Dim cols As New List(Of TdsColumn)
                For i = 0 To r.FieldCount - 1
                    Dim name As String = Nothing
                    If known Then
                        If star < 0 OrElse i < star Then
                            name = names(i)
                        ElseIf i >= r.FieldCount - (names.Count - 1 - star) Then
                            name = names(i - r.FieldCount + names.Count)
                        End If
                    End If
                    If name Is Nothing Then
                        name = r.GetName(i)
                        If name = "?column?" Then name = ""
                        ' When the query's own spelling is unknown, an all-lower-case PostgreSQL
                        ' name is upper-cased, which need not match the case SQL Server would
                        ' return.
                        If name = name.ToLowerInvariant() Then name = name.ToUpperInvariant()
                    End If
                    cols.Add(TdsColumn.ForField(name, r.GetFieldType(i), rows, i))
                Next
                u.Tokens.ColMetadata(cols)
                For Each row In rows
                    u.Tokens.Row(cols, row)
                Next
                u.Count = rows.Count
                u.CurCmd = CmdSelect
            End Using
        End Using
        Return u
    End Function

    ' ---------------------------------------------------------------- stored procedures

    ''' <summary>
    ''' A stored procedure X is the PostgreSQL function x in schema public whose parameters are the caller's names
    ''' without '@'. It is called in named notation with the parameters the caller sent (OUT-only ones left out);
    ''' a set-returning function gives a result set, a function with OUT/INOUT parameters gives the values of the
    ''' caller's output parameters, a void function nothing, any other function its value as a one-row result set.
    ''' </summary>
    Private Sub CallProcedure(procName As String, params As List(Of RpcParam), units As List(Of Unit),
                              outputs As Dictionary(Of RpcParam, Object))
        ' Only the last part of the name is used, lower-cased and looked up in schema public, so
        ' any database or schema prefix is ignored.
        Dim name = procName.Split("."c).Last().Trim("["c, "]"c, " "c).ToLowerInvariant()
        Dim argNames As String() = Nothing
        Dim argModes As String() = Nothing
        Dim retSet As Boolean
        Dim retType As String = Nothing
        Using cmd As New NpgsqlCommand("SELECT p.proargnames, p.proargmodes::text[], p.proretset, p.prorettype::regtype::text " &
                                       "FROM pg_proc p JOIN pg_namespace n ON n.oid = p.pronamespace " &
                                       "WHERE n.nspname = 'public' AND p.proname = @name ORDER BY p.oid LIMIT 1", pg)
            cmd.Parameters.AddWithValue("name", name)
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Throw New TSqlException(2812, "Could not find stored procedure '" & procName & "'.")
                argNames = If(r.IsDBNull(0), New String() {}, CType(r.GetValue(0), String()))
                argModes = If(r.IsDBNull(1), Nothing, CType(r.GetValue(1), String()))
                retSet = r.GetBoolean(2)
                retType = r.GetString(3)
            End Using
        End Using
        Dim modeOf = Function(i As Integer) If(argModes Is Nothing, "i", argModes(i))
        Dim args As New List(Of String)
        For Each p In params
            Dim pname = p.Name.TrimStart("@"c).ToLowerInvariant()
            Dim i = Array.FindIndex(argNames, Function(a) String.Equals(a, pname, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New TSqlException(8145, p.Name & " is not a parameter for procedure " & procName & ".")
            ' Parameters PostgreSQL marks as OUT or TABLE are not passed, so a value the caller
            ' sent for such a parameter never reaches the function.
            If modeOf(i) = "o" OrElse modeOf(i) = "t" Then Continue For
            args.Add(TSql.QuoteLower(pname) & " => " & Literal(p.Value).Quoted)
        Next
        Dim callText = name & "(" & String.Join(", ", args) & ")"
        Dim modes = Enumerable.Range(0, argNames.Length).Select(Function(i) modeOf(i)).ToList()
        If retSet OrElse modes.Contains("t") Then
            units.Add(Query("SELECT * FROM " & callText, Nothing, CmdSelect))
        ElseIf modes.Contains("o") OrElse modes.Contains("b") Then
            Dim text = "SELECT * FROM " & callText
            Using cmd As New NpgsqlCommand(text, pg)
                Using r = Trace(cmd, text).ExecuteReader()
                    If r.Read() Then
                        Dim outParams = params.Where(Function(x) (x.Status And 1) <> 0).ToList()
                        For Each p In outParams
                            Dim pname = p.Name.TrimStart("@"c)
                            Dim found = False
                            For c = 0 To r.FieldCount - 1
                                If String.Equals(r.GetName(c), pname, StringComparison.OrdinalIgnoreCase) Then
                                    outputs(p) = r.GetValue(c) : found = True
                                End If
                            Next
                            If Not found AndAlso r.FieldCount = 1 AndAlso outParams.Count = 1 Then outputs(p) = r.GetValue(0)
                        Next
                    End If
                End Using
            End Using
        ElseIf retType = "void" Then
            Dim text = "SELECT " & callText
            Using cmd As New NpgsqlCommand(text, pg)
                Trace(cmd, text).ExecuteNonQuery()
            End Using
        Else
            units.Add(Query("SELECT " & callText & " AS " & TSql.QuoteLower(name), New List(Of String) From {name.ToUpperInvariant()}, CmdSelect))
        End If
    End Sub

    ' ---------------------------------------------------------------- parameters

    ''' <summary>
    ''' A parameter value as PostgreSQL text: quoted, so PostgreSQL types it from where it stands (in a statement a
    ''' datetime is a timestamp, as in T-SQL; a number next to + - * / % stays a number).
    ''' </summary>
    Private Shared Function Literal(v As Object) As ParamLiteral
        If v Is Nothing OrElse v Is DBNull.Value Then Return New ParamLiteral With {.Quoted = "NULL"}
        ' An empty string is typed text, so that the T-SQL comparisons of compat.sql read it as SQL Server does.
        If TypeOf v Is String Then Return New ParamLiteral With {.Quoted = If(CStr(v) = "", "''::text", TSql.QuoteString(CStr(v)))}
        If TypeOf v Is Date Then
            Dim q = "'" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture) & "'"
            Return New ParamLiteral With {.Quoted = q, .Typed = "CAST(" & q & " AS timestamp)"}
        End If
        If TypeOf v Is Boolean Then
            Dim b = If(CBool(v), "1", "0")
            Return New ParamLiteral With {.Quoted = "'" & b & "'", .Bare = b}
        End If
        Dim s = If(TypeOf v Is Double, CDbl(v).ToString("R", CultureInfo.InvariantCulture), TdsColumn.AsText(v))
        Return New ParamLiteral With {.Quoted = "'" & s & "'", .Bare = If(s.StartsWith("-"), "(" & s & ")", s)}
    End Function

    ''' <summary>Reads one RPC parameter (name, status, TYPE_INFO, value) at p.</summary>
    Private Shared Function ReadParam(msg As Byte(), ByRef p As Integer) As RpcParam
        Dim x As New RpcParam()
        Dim nameLength = msg(p) : p += 1
        x.Name = Encoding.Unicode.GetString(msg, p, nameLength * 2) : p += nameLength * 2
        x.Status = msg(p) : p += 1
        Dim type = msg(p) : p += 1
        Dim c As New TdsColumn With {.Name = x.Name}
        x.Column = c
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN, BITN, FLTN, MONEYN, DATETIMN
                Dim size = msg(p) : p += 1
                Dim len = msg(p) : p += 1
                Select Case type
                    Case &H26 : c.Type = TdsColumn.Kind.Int : c.Size = If(size = 8, 8, 4)
                    Case &H68 : c.Type = TdsColumn.Kind.Bit
                    Case &H6D : c.Type = TdsColumn.Kind.Float : c.Size = size
                    ' Money parameters are read as decimals of scale 4.
                    Case &H6E : c.Type = TdsColumn.Kind.Decimal : c.Scale = 4
                    Case &H6F : c.Type = TdsColumn.Kind.DateTime
                End Select
                If len > 0 Then x.Value = FixedValue(type, msg, p, len)
                p += len
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                p += 2 ' size, precision
                Dim scale = msg(p) : p += 1
                c.Type = TdsColumn.Kind.Decimal : c.Scale = scale
                Dim len = msg(p) : p += 1
                If len > 0 Then
                    Dim mag As New BigInteger(msg.Skip(p + 1).Take(len - 1).Concat({CByte(0)}).ToArray())
                    Dim d = CDec(mag.ToString()) / CDec(Math.Pow(10, scale))
                    x.Value = If(msg(p) = 0, -d, d)
                End If
                p += len
            Case &HE7, &HA7, &HEF, &HAF ' nvarchar, varchar, nchar, char
                Dim maxLen = BitConverter.ToUInt16(msg, p) : p += 2
                Dim lcid = BitConverter.ToInt32(msg, p) And &HFFFFF
                p += 5
                c.Type = TdsColumn.Kind.NVarChar
                Dim data As Byte() = Nothing
                If maxLen = &HFFFF Then
                    Dim total = BitConverter.ToInt64(msg, p) : p += 8
                    If total <> -1 Then
                        Dim buf As New MemoryStream()
                        Do
                            Dim chunk = BitConverter.ToInt32(msg, p) : p += 4
                            If chunk = 0 Then Exit Do
                            buf.Write(msg, p, chunk) : p += chunk
                        Loop
                        data = buf.ToArray()
                    End If
                Else
                    Dim len = BitConverter.ToUInt16(msg, p) : p += 2
                    If len <> &HFFFF Then data = msg.Skip(p).Take(len).ToArray() : p += len
                End If
                If data IsNot Nothing Then x.Value = DecodeText(type = &HE7 OrElse type = &HEF, lcid, data)
            Case &H63, &H23 ' ntext, text
                p += 4
                Dim lcid = BitConverter.ToInt32(msg, p) And &HFFFFF
                p += 5
                c.Type = TdsColumn.Kind.NVarChar
                Dim len = BitConverter.ToInt32(msg, p) : p += 4
                If len <> -1 Then x.Value = DecodeText(type = &H63, lcid, msg.Skip(p).Take(len).ToArray()) : p += len
            ' Parameter types not listed above, such as uniqueidentifier, varbinary or datetime2,
            ' are refused with error 8016.
            Case Else
                Throw New TSqlException(8016, "The stand-in does not read parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Select
        Return x
    End Function

    Private Shared Function FixedValue(type As Integer, msg As Byte(), p As Integer, len As Integer) As Object
        Select Case type
            Case &H26
                Select Case len
                    Case 1 : Return CLng(msg(p))
                    Case 2 : Return CLng(BitConverter.ToInt16(msg, p))
                    Case 4 : Return CLng(BitConverter.ToInt32(msg, p))
                    Case Else : Return BitConverter.ToInt64(msg, p)
                End Select
            Case &H68
                Return msg(p) <> 0
            Case &H6D
                Return If(len = 4, CDbl(BitConverter.ToSingle(msg, p)), BitConverter.ToDouble(msg, p))
            Case &H6E
                If len = 4 Then Return BitConverter.ToInt32(msg, p) / 10000D
                Return ((CLng(BitConverter.ToInt32(msg, p)) << 32) Or BitConverter.ToUInt32(msg, p + 4)) / 10000D
            Case Else ' DATETIMN
                If len = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(msg, p)).AddMinutes(BitConverter.ToUInt16(msg, p + 2))
                Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(msg, p)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(msg, p + 4) / 0.3))
        End Select
    End Function

    ''' <summary>UCS-2 for the n-types; the collation's code page for varchar/char/text.</summary>
    Private Shared Function DecodeText(unicode As Boolean, lcid As Integer, data As Byte()) As String
        If unicode Then Return Encoding.Unicode.GetString(data)
        ' LCID 0x41E gets code page 874 and every other collation is read as code page 1252, where
        ' SQL Server uses each collation's own code page.
        Return Encoding.GetEncoding(If(lcid = &H41E, 874, 1252)).GetString(data)
    End Function

End Class
