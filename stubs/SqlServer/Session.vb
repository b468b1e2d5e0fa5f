' Stand-in for Microsoft SQL Server: one client connection. Answers pre-login and login, runs SQL batches,
' RPC calls (sp_executesql and stored procedures by name) and transaction requests on its own MariaDB
' connection, and sends the results back as TDS tokens.
Imports System.Net.Sockets
Imports System.Text
Imports MySqlConnector

Public Class RpcParam
    Public Name As String
    Public Status As Integer
    Public Type As TdsType
    Public Value As Object
    Public Ordinal As Integer
End Class

Public Class Session
    Private ReadOnly client As TcpClient
    Private tds As TdsStream
    Private db As MySqlConnection
    Private loginDb As String
    Private tranId As Long
    Private inTran As Boolean
    Private fmtOnly As Boolean
    Private browse As Boolean
    ' Parameters of the procedures called since the client last opened this connection.
    Private ReadOnly procParams As New Dictionary(Of String, List(Of (Name As String, Mode As String, Type As String)))

    Public Sub New(c As TcpClient)
        client = c
    End Sub

    Public Sub Run()
        Try
            tds = New TdsStream(client.GetStream())
            Do
                Dim type As Byte, status As Byte
                Dim msg = tds.ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Dim keep = True
                If (status And &H18) <> 0 AndAlso db IsNot Nothing Then ResetConnection(w)
                Select Case type
                    Case &H12 : PreLogin(w)
                    Case &H10 : keep = Login(msg, w)
                    Case 1 : Batch(msg, w)
                    Case 3 : Rpc(msg, w)
                    Case &HE : TransactionRequest(msg, w)
                    Case 6 : w.Done(&HFD, DoneAttn, 0, 0)
                    Case Else
                        w.Message(&HAA, 50000, 16, "Unsupported TDS request " & type)
                        w.Done(&HFD, DoneError, 0, 0)
                End Select
                w.FinishDone()
                tds.SendMessage(4, w.Ms.ToArray())
                If Not keep Then Exit Do
            Loop
        Catch ex As Exception
            Log("session ended: " & ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Private Sub PreLogin(w As TdsWriter)
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; offsets and lengths are big-endian.
        Dim opts = {(0, New Byte() {11, 0, 12, &H38, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}),
                    (3, New Byte() {}), (4, New Byte() {0})}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            w.U8(o.Item1) : w.U8(offset >> 8) : w.U8(offset) : w.U8(o.Item2.Length >> 8) : w.U8(o.Item2.Length)
            offset += o.Item2.Length
        Next
        w.U8(&HFF)
        For Each o In opts
            w.Bytes(o.Item2)
        Next
    End Sub

    Private Function Login(msg As Byte(), w As TdsWriter) As Boolean
        Dim version = BitConverter.ToUInt32(msg, 4)
        Dim field = Function(at As Integer) As String
                        Dim off = BitConverter.ToUInt16(msg, at), n = BitConverter.ToUInt16(msg, at + 2)
                        Return Encoding.Unicode.GetString(msg, off, n * 2)
                    End Function
        Dim user = field(40)
        Dim pwOff = BitConverter.ToUInt16(msg, 44), pwLen = BitConverter.ToUInt16(msg, 46)
        Dim pw(pwLen * 2 - 1) As Byte
        For i = 0 To pw.Length - 1
            Dim b = msg(pwOff + i) Xor &HA5
            pw(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim password = Encoding.Unicode.GetString(pw)
        loginDb = field(68)
        If user <> Setting("SQLSERVER_USER") OrElse password <> Setting("SQLSERVER_PASSWORD") Then
            w.Message(&HAA, 18456, 14, "Login failed for user '" & user & "'.")
            w.Done(&HFD, DoneError, 0, 0)
            Return False
        End If
        Try
            Dim cs As New MySqlConnectionStringBuilder With {
                .Server = Setting("MARIADB_HOST"), .Port = CUInt(Setting("MARIADB_PORT")),
                .UserID = Setting("MARIADB_USER"), .Password = Setting("MARIADB_PASSWORD"), .Database = loginDb,
                .AllowUserVariables = True, .GuidFormat = MySqlGuidFormat.None, .ConvertZeroDateTime = True,
                .Pooling = False, .SslMode = MySqlSslMode.None, .DefaultCommandTimeout = 0,
                .IgnoreCommandTransaction = True, .CharacterSet = "utf8mb4", .AllowPublicKeyRetrieval = True}
            db = New MySqlConnection(cs.ConnectionString)
            db.Open()
            Exec("SET SESSION sql_mode = 'NO_ENGINE_SUBSTITUTION', collation_connection = 'utf8mb4_general_ci'")
        Catch ex As Exception
            w.Message(&HAA, 4060, 11, "Cannot open database """ & loginDb & """ requested by the login. " & ex.Message)
            w.Done(&HFD, DoneError, 0, 0)
            Return False
        End Try
        If String.IsNullOrEmpty(loginDb) Then loginDb = db.Database
        Dim packetSize = BitConverter.ToInt32(msg, 8)
        w.EnvChange(1, loginDb, "master")
        w.Message(&HAB, 5701, 0, "Changed database context to '" & loginDb & "'.")
        w.EnvChangeBin(7, Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.EnvChange(4, If(packetSize > 0, packetSize, 4096).ToString(), "4096")
        w.LoginAck(If((version >> 24) >= 7, version, &H74000004UI))
        w.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    Private Sub ResetConnection(w As TdsWriter)
        Try
            ' Both reset flags roll back an open transaction here, but SQL Server keeps the
            ' transaction when the client sets the reset-but-keep-transaction bit (0x10). Only the
            ' database, FMTONLY, browse mode and the cached procedure parameters are restored
            ' here, while SQL Server also resets SET options and drops temporary tables.
            If inTran Then Exec("ROLLBACK") : inTran = False
            If Not String.IsNullOrEmpty(loginDb) AndAlso Not String.Equals(db.Database, loginDb, StringComparison.OrdinalIgnoreCase) Then db.ChangeDatabase(loginDb)
        Catch ex As Exception
            Log("reset: " & ex.Message)
        End Try
        fmtOnly = False : browse = False
        procParams.Clear()
        w.EnvChangeBin(18, New Byte() {}, New Byte() {})
    End Sub

    Private Sub Exec(sql As String)
        Using cmd As New MySqlCommand(sql, db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Batch(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        RunSql(Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos), New List(Of RpcParam), w, False)
    End Sub

    ' Runs T-SQL text; returns False after an error (which has been written).
    Private Function RunSql(text As String, params As List(Of RpcParam), w As TdsWriter, inProc As Boolean) As Boolean
        Dim doneToken = If(inProc, &HFF, &HFD)
        Dim stmts As List(Of String)
        Try
            stmts = Translator.Translate(text)
        Catch ex As Exception
            Log("translate failed: " & ex.Message & vbLf & text)
            WriteError(w, 102, "Incorrect syntax: " & ex.Message, doneToken)
            Return False
        End Try
        For Each sql In stmts
            If Setting("SQLSERVER_LOG") = "1" Then Log("SQL: " & sql)
            Select Case sql
                Case "#NOOP" : Continue For
                Case "#FMTONLY ON" : fmtOnly = True : Continue For
                Case "#FMTONLY OFF" : fmtOnly = False : Continue For
                Case "#NO_BROWSETABLE ON" : browse = True : Continue For
                Case "#NO_BROWSETABLE OFF" : browse = False : Continue For
                Case "#BEGIN" : sql = "START TRANSACTION" : inTran = True
                Case "#COMMIT" : sql = "COMMIT" : inTran = False
                Case "#ROLLBACK" : sql = "ROLLBACK" : inTran = False
            End Select
            Try
                Using cmd As New MySqlCommand(sql, db)
                    For Each p In params
                        Dim d = If(TypeOf p.Value Is String, Translator.DateText(CStr(p.Value)), Nothing)
                        cmd.Parameters.AddWithValue(p.Name, If(d IsNot Nothing, CObj(DateTime.Parse(d, Globalization.CultureInfo.InvariantCulture)), If(p.Value, DBNull.Value)))
                    Next
                    RunCommand(cmd, w, doneToken)
                End Using
            Catch ex As Exception
                Log("error: " & ex.Message & vbLf & "  T-SQL: " & text & vbLf & "  MariaDB: " & sql)
                WriteError(w, ex, doneToken)
                ' The first failing statement stops the rest of the batch here. SQL Server goes on
                ' with the next statement after statement-level errors such as a key or constraint
                ' violation, unless XACT_ABORT is on.
                Return False
            End Try
        Next
        If stmts.All(Function(s) s.StartsWith("#")) Then w.Done(doneToken, DoneMore, 0, 0)
        Return True
    End Function

    ' Sends every result set of a command, then the rows it affected.
    Private Sub RunCommand(cmd As MySqlCommand, w As TdsWriter, doneToken As Integer)
        Using rd = cmd.ExecuteReader()
            Dim any = False
            Do
                If rd.FieldCount > 0 Then
                    any = True
                    SendResult(rd, w, doneToken)
                End If
            Loop While rd.NextResult()
            If Not any OrElse rd.RecordsAffected > 0 Then
                w.Done(doneToken, DoneMore Or DoneCount, CmdOther, Math.Max(0, rd.RecordsAffected))
            End If
        End Using
    End Sub

    Private Sub SendResult(rd As MySqlDataReader, w As TdsWriter, doneToken As Integer)
        Dim schema = rd.GetColumnSchema()
        Dim cols As New List(Of TdsType), names As New List(Of String)
        For i = 0 To rd.FieldCount - 1
            Dim c = schema(i)
            Dim t = rd.GetFieldType(i)
            If c.DataTypeName = "BIT" AndAlso c.ColumnSize = 1 Then t = GetType(Boolean)
            cols.Add(TdsType.ForClr(t, If(c.ColumnSize, 0), If(c.NumericPrecision, 0), If(c.NumericScale, 0)))
            names.Add(rd.GetName(i))
        Next
        w.ColMetadata(cols, names)
        If browse Then
            ' TABNAME and COLINFO: the base table, base column and key of each column (for SqlCommandBuilder).
            Dim tables = schema.Select(Function(c) c.BaseTableName).Where(Function(t) Not String.IsNullOrEmpty(t)).Distinct().ToList()
            w.Token(&HA4, Sub(tw)
                              For Each t In tables
                                  tw.U8(1) : tw.UsVarChar(t)
                              Next
                          End Sub)
            w.Token(&HA5, Sub(tw)
                              For i = 0 To schema.Count - 1
                                  Dim c = schema(i)
                                  Dim tn = tables.IndexOf(c.BaseTableName) + 1
                                  Dim differ = tn > 0 AndAlso Not String.IsNullOrEmpty(c.BaseColumnName) AndAlso c.BaseColumnName <> names(i)
                                  tw.U8(i + 1) : tw.U8(tn)
                                  tw.U8(If(tn = 0, 4, 0) Or If(c.IsKey = True, 8, 0) Or If(differ, &H20, 0))
                                  If differ Then tw.BVarChar(c.BaseColumnName)
                              Next
                          End Sub)
        End If
        Dim count = 0L
        ' Under FMTONLY the statement has already run through ExecuteReader and only its rows are
        ' withheld. SQL Server returns the metadata without running the statement, so inserts and
        ' updates take no effect there.
        If Not fmtOnly Then
            Dim vals(rd.FieldCount - 1) As Object
            While rd.Read()
                For i = 0 To vals.Length - 1
                    Try
                        vals(i) = rd.GetValue(i)
                    Catch
                        vals(i) = DBNull.Value
                    End Try
                Next
                w.Row(cols, vals)
                count += 1
            End While
        End If
        w.Done(doneToken, DoneMore Or DoneCount, CmdSelect, count)
    End Sub

    Private Sub WriteError(w As TdsWriter, ex As Exception, doneToken As Integer)
        Dim number = 50000
        Dim m = TryCast(ex, MySqlException)
        If m IsNot Nothing Then
            Select Case m.Number
                Case 1062 : number = 2627
                Case 1146 : number = 208
                Case 1054 : number = 207
                Case 1305 : number = 2812
                Case 1064 : number = 102
                Case 1451, 1452 : number = 547
                Case Else : number = 50000 + m.Number
            End Select
        End If
        ' Only the error number is mapped to SQL Server's; the text is MariaDB's own message, not
        ' SQL Server's wording.
        WriteError(w, number, ex.Message, doneToken)
    End Sub

    Private Sub WriteError(w As TdsWriter, number As Integer, text As String, doneToken As Integer)
        ' Every error goes out at severity 16 here. SQL Server reports some of the mapped numbers
        ' at other levels, such as 14 for 2627 and 15 for 102.
        w.Message(&HAA, number, 16, text)
        w.Done(doneToken, DoneMore Or DoneError, 0, 0)
    End Sub

    Private Sub Rpc(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        While Not r.AtEnd
            Dim nameLen = r.U16()
            Dim procName As String = Nothing, procId = 0
            If nameLen = &HFFFF Then procId = r.U16() Else procName = r.Unicode(nameLen)
            r.U16()
            Dim params As New List(Of RpcParam)
            While Not r.AtEnd AndAlso r.Buf(r.Pos) <> &H80 AndAlso r.Buf(r.Pos) <> &HFF AndAlso r.Buf(r.Pos) <> &HFE
                Dim p As New RpcParam With {.Name = r.BVarChar(), .Status = r.U8(), .Ordinal = params.Count}
                p.Type = TdsType.Read(r)
                p.Value = p.Type.ReadValue(r)
                params.Add(p)
            End While
            If Not r.AtEnd Then r.U8()
            If procId = 10 OrElse (procName IsNot Nothing AndAlso procName.ToLowerInvariant().EndsWith("sp_executesql")) Then
                Dim ok = RunSql(CStr(params(0).Value), params.Skip(2).ToList(), w, True)
                w.ReturnStatus(If(ok, 0, 1))
                w.Done(&HFE, DoneMore Or If(ok, 0, DoneError), 0, 0)
            ElseIf procName Is Nothing Then
                WriteError(w, 2812, "Could not find stored procedure with id " & procId & ".", &HFE)
            Else
                CallProcedure(procName, params, w)
            End If
        End While
    End Sub

    Private Shared Function Norm(name As String) As String
        Return name.Trim().TrimStart("@"c).ToUpperInvariant()
    End Function

    ' A stored procedure called by name: its result sets, RETURNSTATUS 0, and its output parameters.
    Private Sub CallProcedure(fullName As String, params As List(Of RpcParam), w As TdsWriter)
        Dim parts = fullName.Split("."c).Select(Function(p) p.Trim().Trim("["c, "]"c)).ToArray()
        Dim name = parts.Last()
        Dim schema As String = If(parts.Length >= 3 AndAlso parts(0) <> "", parts(0), Nothing)
        Try
            If Setting("SQLSERVER_LOG") = "1" Then Log("CALL " & fullName & "(" & String.Join(", ", params.Select(Function(p) p.Name & "=" & Convert.ToString(p.Value))) & ")")
            Dim key = (If(schema, db.Database) & "." & name).ToLowerInvariant()
            Dim meta As List(Of (Name As String, Mode As String, Type As String)) = Nothing
            If Not procParams.TryGetValue(key, meta) Then meta = ProcedureParameters(schema, name)
            If meta Is Nothing Then
                WriteError(w, 2812, "Could not find stored procedure '" & name & "'.", &HFE)
                Return
            End If
            procParams(key) = meta
            Dim extra = params.Where(Function(p) Not meta.Any(Function(m) Norm(m.Name) = Norm(p.Name))).ToList()
            If extra.Any(Function(p) (p.Status And 1) = 0) Then
                WriteError(w, 8144, "Procedure or function " & name & " has too many arguments specified (" & String.Join(", ", extra.Select(Function(p) p.Name)) & ").", &HFE)
                Return
            End If
            Dim args As New List(Of String), sets As New List(Of String), outVars As New Dictionary(Of RpcParam, String)
            Using cmd As New MySqlCommand("", db)
                For i = 0 To meta.Count - 1
                    Dim m = meta(i)
                    Dim p = params.FirstOrDefault(Function(x) Norm(x.Name) = Norm(m.Name))
                    Dim v = If(p Is Nothing, DBNull.Value, If(p.Value, DBNull.Value))
                    Dim d = If(TypeOf v Is String AndAlso (m.Type.Contains("date") OrElse m.Type = "timestamp"), Translator.DateText(CStr(v)), Nothing)
                    cmd.Parameters.AddWithValue("@a" & i, If(d IsNot Nothing, CObj(DateTime.Parse(d, Globalization.CultureInfo.InvariantCulture)), v))
                    If m.Mode = "IN" Then
                        args.Add("@a" & i)
                    Else
                        args.Add("@_o" & i)
                        sets.Add("@_o" & i & " = @a" & i)
                        If p IsNot Nothing Then outVars(p) = "@_o" & i
                    End If
                Next
                If sets.Count > 0 Then
                    cmd.CommandText = "SET " & String.Join(", ", sets)
                    cmd.ExecuteNonQuery()
                End If
                cmd.CommandText = "CALL " & If(schema Is Nothing, "", "`" & schema & "`.") & "`" & name & "`(" & String.Join(", ", args) & ")"
                RunCommand(cmd, w, &HFF)
            End Using
            Dim outValues As New Dictionary(Of RpcParam, Object)
            If outVars.Count > 0 Then
                Using cmd As New MySqlCommand("SELECT " & String.Join(", ", outVars.Values), db)
                    Using rd = cmd.ExecuteReader()
                        rd.Read()
                        Dim k = 0
                        For Each p In outVars.Keys
                            outValues(p) = rd.GetValue(k)
                            k += 1
                        Next
                    End Using
                End Using
            End If
            ' The return status is always 0 after a successful call, unlike SQL Server, which
            ' sends the value of the procedure's RETURN statement.
            w.ReturnStatus(0)
            For Each p In params.Where(Function(x) (x.Status And 1) <> 0)
                Dim v As Object = If(outValues.ContainsKey(p), outValues(p), p.Value)
                Dim tw As New TdsWriter
                Try
                    tw.ReturnValue(p.Ordinal, p.Name, p.Type.ForOutput(), v)
                Catch
                    tw = New TdsWriter
                    tw.ReturnValue(p.Ordinal, p.Name, TdsType.NVarChar(), v)
                End Try
                w.Bytes(tw.Ms.ToArray())
            Next
            w.Done(&HFE, DoneMore, 0, 0)
        Catch ex As Exception
            Log("error in " & fullName & ": " & ex.Message)
            WriteError(w, ex, &HFE)
        End Try
    End Sub

    ' The parameters of a procedure in MariaDB, in order; Nothing when there is no such procedure.
    Private Function ProcedureParameters(schema As String, name As String) As List(Of (Name As String, Mode As String, Type As String))
        Dim meta As New List(Of (Name As String, Mode As String, Type As String))
        Dim found = False
        Using cmd As New MySqlCommand("SELECT p.PARAMETER_NAME, p.PARAMETER_MODE, p.DATA_TYPE FROM information_schema.ROUTINES r LEFT JOIN information_schema.PARAMETERS p ON p.SPECIFIC_SCHEMA = r.ROUTINE_SCHEMA AND p.SPECIFIC_NAME = r.ROUTINE_NAME AND p.ROUTINE_TYPE = 'PROCEDURE' AND p.ORDINAL_POSITION > 0 WHERE LOWER(r.ROUTINE_SCHEMA) = LOWER(IFNULL(@s, DATABASE())) AND LOWER(r.ROUTINE_NAME) = LOWER(@n) AND r.ROUTINE_TYPE = 'PROCEDURE' ORDER BY p.ORDINAL_POSITION", db)
            cmd.Parameters.AddWithValue("@s", If(CObj(schema), DBNull.Value))
            cmd.Parameters.AddWithValue("@n", name)
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    found = True
                    If Not rd.IsDBNull(0) Then meta.Add((rd.GetString(0), rd.GetString(1), rd.GetString(2)))
                End While
            End Using
        End Using
        Return If(found, meta, Nothing)
    End Function

    Private Sub TransactionRequest(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        Dim req = r.U16()
        Dim old = BitConverter.GetBytes(tranId)
        Try
            Select Case req
                Case 5
                    Exec("START TRANSACTION")
                    tranId += 1 : inTran = True
                    w.EnvChangeBin(8, BitConverter.GetBytes(tranId), New Byte() {})
                Case 7
                    Exec("COMMIT") : inTran = False
                    w.EnvChangeBin(9, New Byte() {}, old)
                Case 8
                    ' This always rolls back the whole transaction. SQL Server rolls back only to
                    ' the named savepoint when the request carries a name, and the transaction
                    ' then stays open.
                    Exec("ROLLBACK") : inTran = False
                    w.EnvChangeBin(10, New Byte() {}, old)
                Case 9
                    Exec("SAVEPOINT sp_" & Math.Abs(r.BVarChar().GetHashCode()))
                Case Else
                    WriteError(w, 50000, "Distributed transactions are not supported.", &HFD)
                    Return
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            WriteError(w, ex, &HFD)
        End Try
    End Sub
End Class
