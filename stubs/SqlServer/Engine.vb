' Stand-in for Microsoft SQL Server: the databases and a small T-SQL interpreter. Each database is
' a SQLite database (a file in the data folder, or in memory). Batches and stored procedures run
' statement by statement: SELECT/INSERT/UPDATE/DELETE go to SQLite after translation (TSql.vb);
' DECLARE, SET, IF/ELSE, WHILE, BEGIN/END, EXEC, RETURN, RAISERROR and USE are run here;
' BEGIN TRAN, COMMIT and ROLLBACK become SQLite transactions.
' CREATE PROCEDURE and CREATE FUNCTION (one RETURN expression) are kept by the stand-in.

Public Enum ColType
    Int
    BigInt
    Bit
    Float
    [Decimal]
    DateTime
    NVarChar
    VarBinary
    Guid
End Enum

Public Class Column
    Public Name As String
    Public Type As ColType
    Public Scale As Integer
End Class

''' <summary>One outcome of a statement: a row set, a count of rows affected, or an error.</summary>
Public Class Result
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public RowCount As Long = -1
    Public ErrorMessage As String
    Public ErrorNumber As Integer
End Class

Public Class RoutineParam
    Public Name As String
    Public DefaultValue As List(Of Tok)
    Public IsOutput As Boolean
End Class

''' <summary>A stored procedure (Body: its statements) or a scalar function (Body: its RETURN expression).</summary>
Public Class Routine
    Public Name As String
    Public Params As New List(Of RoutineParam)
    Public Body As List(Of Tok)
    Public Statements As List(Of Stmt)
End Class

Public Class Stmt
    ''' <summary>SIMPLE, IF, WHILE or BLOCK.</summary>
    Public Kind As String
    Public Toks As List(Of Tok)
    Public Body As List(Of Stmt)
    Public A As Stmt
    Public B As Stmt
    Public Source As String
End Class

Public Class SqlFail
    Inherits Exception
    Public Number As Integer

    Public Sub New(message As String, Optional number As Integer = 50000)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class Database
    Public Name As String
    Public Conn As SqliteConnection
    Public Procs As New Dictionary(Of String, Routine)(StringComparer.OrdinalIgnoreCase)
    Public Funcs As New Dictionary(Of String, Routine)(StringComparer.OrdinalIgnoreCase)
    Private _columnKinds As Dictionary(Of String, Char)

    ''' <summary>
    ''' Each column name's kind by the type most tables declare it with: T text, N number, D date.
    ''' "+" joins text and adds numbers.
    ''' </summary>
    Public Function ColumnKinds() As Dictionary(Of String, Char)
        If _columnKinds IsNot Nothing Then Return _columnKinds
        Dim votes As New Dictionary(Of String, Dictionary(Of Char, Integer))(StringComparer.OrdinalIgnoreCase)
        Dim tables As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table'", Conn)
            Using r = cmd.ExecuteReader()
                While r.Read() : tables.Add(r.GetString(0)) : End While
            End Using
        End Using
        For Each tb In tables
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & tb & """)", Conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim n = r.GetString(1)
                        Dim typ = r.GetString(2).ToLowerInvariant()
                        Dim kind = If(typ.Contains("char") OrElse typ.Contains("text"), "T"c, If(typ.Contains("date") OrElse typ.Contains("time"), "D"c, If(typ = "" OrElse typ.Contains("binary") OrElse typ = "uniqueidentifier", " "c, "N"c)))
                        If Not votes.ContainsKey(n) Then votes(n) = New Dictionary(Of Char, Integer)
                        votes(n)(kind) = If(votes(n).ContainsKey(kind), votes(n)(kind), 0) + 1
                    End While
                End Using
            End Using
        Next
        _columnKinds = New Dictionary(Of String, Char)(StringComparer.OrdinalIgnoreCase)
        For Each v In votes
            _columnKinds(v.Key) = v.Value.OrderByDescending(Function(x) x.Value).First().Key
        Next
        Return _columnKinds
    End Function

    Public Sub SchemaChanged()
        _columnKinds = Nothing
    End Sub
End Class

Public Class Engine
    Public ReadOnly Lock As New Object
    Private ReadOnly _dataDir As String
    Private ReadOnly _schemaDir As String
    Private ReadOnly _dbs As New Dictionary(Of String, Database)(StringComparer.OrdinalIgnoreCase)

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(TsqlFunction))
    End Sub

    ''' <param name="dataDir">Folder of the database files; Nothing keeps the databases in memory.</param>
    ''' <param name="schemaDir">Folder of the .sql scripts that create TouchPOS.</param>
    Public Sub New(dataDir As String, schemaDir As String)
        _dataDir = dataDir
        _schemaDir = schemaDir
    End Sub

    Public Function OpenSession(database As String) As Session
        Return New Session(Me, GetDatabase(database))
    End Function

    Public Function GetDatabase(name As String) As Database
        SyncLock Lock
            If _dbs.ContainsKey(name) Then Return _dbs(name)
            Dim isMaster = name.Equals("master", StringComparison.OrdinalIgnoreCase)
            Dim isMain = name.Equals("TouchPOS", StringComparison.OrdinalIgnoreCase)
            Dim file = If(_dataDir Is Nothing OrElse isMaster, Nothing, Path.Combine(_dataDir, name & ".sqlite"))
            Dim exists = file IsNot Nothing AndAlso IO.File.Exists(file)
            If Not (isMaster OrElse isMain OrElse exists) Then Throw New SqlFail("Database '" & name & "' does not exist.", 911)
            If file IsNot Nothing Then Directory.CreateDirectory(_dataDir)
            Dim db As New Database With {.Name = If(isMaster, "master", If(isMain, "TouchPOS", name))}
            db.Conn = New SqliteConnection("Data Source=" & If(file, ":memory:") & ";Version=3")
            db.Conn.Open()
            _dbs(name) = db
            Dim s As New Session(Me, db)
            If Not exists Then
                ' master.sys.databases and sysdatabases, readable from every database.
                s.Execute("CREATE TABLE databases (name nvarchar(128), database_id int)", Nothing)
                s.Execute("INSERT INTO databases VALUES ('master', 1)", Nothing)
                s.Execute("INSERT INTO databases VALUES ('TouchPOS', 5)", Nothing)
                s.Execute("CREATE VIEW sysdatabases AS SELECT name, database_id AS dbid FROM databases", Nothing)
                ' sys.objects, sys.procedures, sys.tables and sysobjects over SQLite's catalogue and the routines.
                s.Execute("CREATE TABLE __routines (name nvarchar(128) PRIMARY KEY, body ntext)", Nothing)
                ' Functions kept in __routines are listed with type 'P' here, where SQL Server
                ' gives them FN, IF or TF. The helper tables databases and __routines also show as
                ' user tables ('U'), which SQL Server's catalogue does not list.
                s.Execute("CREATE VIEW objects AS SELECT name, tsql('objid', name) AS object_id, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS type FROM sqlite_master WHERE type IN ('table', 'view') UNION ALL SELECT name, tsql('objid', name), 'P' FROM __routines", Nothing)
                s.Execute("CREATE VIEW procedures AS SELECT name, object_id FROM objects WHERE type = 'P'", Nothing)
                s.Execute("CREATE VIEW tables AS SELECT name, object_id FROM objects WHERE type = 'U'", Nothing)
                s.Execute("CREATE VIEW sysobjects AS SELECT name, object_id AS id, type AS xtype, type FROM objects", Nothing)
            End If
            If exists Then
                For Each r In s.Execute("SELECT body FROM __routines", Nothing)(0).Rows
                    s.Define(CStr(r(0)), False)
                Next
            ElseIf isMain Then
                RunScripts(s)
            End If
            Return db
        End SyncLock
    End Function

    ''' <summary>Runs the schema scripts in name order, each split into batches at its GO lines.</summary>
    Private Sub RunScripts(s As Session)
        If _schemaDir Is Nothing OrElse Not Directory.Exists(_schemaDir) Then
            Console.Error.WriteLine("schema folder not found: " & _schemaDir)
            Return
        End If
        For Each f In Directory.GetFiles(_schemaDir, "*.sql").OrderBy(Function(x) x, StringComparer.Ordinal)
            Dim batches = Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(f), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            For Each batch In batches
                If batch.Trim() = "" Then Continue For
                For Each r In s.Execute(batch, Nothing)
                    If r.ErrorMessage IsNot Nothing Then Console.Error.WriteLine(Path.GetFileName(f) & ": " & r.ErrorMessage & vbLf & batch.Trim())
                Next
            Next
        Next
    End Sub
End Class

''' <summary>Variables, results and return value of one batch or procedure call.</summary>
Public Class Frame
    Public Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Public Results As List(Of Result)
    Public ReturnValue As Object
    Public Returned As Boolean
End Class

Public Class Session
    Private ReadOnly _engine As Engine
    Private ReadOnly _loginDb As Database
    Private _db As Database
    Private _noCount As Boolean
    Private _tranCount As Integer
    Private _tranDb As Database
    ''' <summary>True when SqlTransaction began the transaction: its client, not an error, ends it.</summary>
    Public TranByClient As Boolean

    Private Shared ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "IF", "ELSE", "DECLARE", "SET", "EXEC", "EXECUTE", "BEGIN", "END",
        "RETURN", "CREATE", "DROP", "ALTER", "USE", "PRINT", "TRUNCATE", "WHILE", "RAISERROR", "COMMIT", "ROLLBACK", "GO", "BACKUP"}

    Public Sub New(engine As Engine, db As Database)
        _engine = engine
        _loginDb = db
        _db = db
    End Sub

    Public ReadOnly Property DatabaseName As String
        Get
            Return _db.Name
        End Get
    End Property

    ''' <summary>What a pooled connection's reset asks for, and what the end of a connection does.</summary>
    Public Sub Reset()
        If _tranCount > 0 Then RollbackTran()
        _db = _loginDb
        _noCount = False
    End Sub

    ''' <summary>
    ''' BEGIN TRAN: the databases share one SQLite connection each, so the session keeps the engine's
    ''' lock until its transaction ends, and other sessions wait for it as they would for its locks.
    ''' </summary>
    Public Sub BeginTran()
        If _tranCount = 0 Then
            ' Because the engine's one lock is held until the transaction ends, an open
            ' transaction here blocks every other session's batches, in any database and even
            ' plain reads; SQL Server locks only the rows, pages or tables the transaction
            ' touches.
            If Not Threading.Monitor.TryEnter(_engine.Lock, 30000) Then Throw New SqlFail("Lock request time out period exceeded.", 1222)
            _tranDb = _db
            TranCommand("BEGIN")
        End If
        _tranCount += 1
    End Sub

    Public Sub CommitTran()
        If _tranCount = 0 Then Throw New SqlFail("The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3902)
        _tranCount -= 1
        If _tranCount = 0 Then TranByClient = False : TranCommand("COMMIT") : Threading.Monitor.Exit(_engine.Lock)
    End Sub

    Public ReadOnly Property InTran As Boolean
        Get
            Return _tranCount > 0
        End Get
    End Property

    Public Sub RollbackTran()
        If _tranCount = 0 Then Throw New SqlFail("The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3903)
        _tranCount = 0
        TranByClient = False
        TranCommand("ROLLBACK")
        Threading.Monitor.Exit(_engine.Lock)
    End Sub

    Private Sub TranCommand(sql As String)
        Using cmd As New SqliteCommand(sql, _tranDb.Conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Execute(sql As String, vars As Dictionary(Of String, Object)) As List(Of Result)
        Dim f As New Frame With {.Results = New List(Of Result)}
        If vars IsNot Nothing Then
            For Each kv In vars
                f.Vars(If(kv.Key.StartsWith("@"), kv.Key, "@" & kv.Key)) = Values.ToStored(kv.Value)
            Next
        End If
        Guarded(f, Sub() RunList(Parse(sql), f))
        Return f.Results
    End Function

    Public Function ExecuteProcedure(name As String, args As List(Of KeyValuePair(Of String, Object)), ByRef returnStatus As Integer) As List(Of Result)
        Dim f As New Frame With {.Results = New List(Of Result)}
        Dim status = 0
        Guarded(f, Sub()
                       Dim named = args.Where(Function(a) a.Key <> "" AndAlso Not a.Key.Equals("@RETURN_VALUE", StringComparison.OrdinalIgnoreCase)).
                           ToDictionary(Function(a) a.Key, Function(a) Values.ToStored(a.Value), StringComparer.OrdinalIgnoreCase)
                       Dim positional = args.Where(Function(a) a.Key = "").Select(Function(a) Values.ToStored(a.Value)).ToList()
                       status = CallProcedure(BaseName(name), positional, named, f.Results, Nothing)
                   End Sub)
        returnStatus = status
        Return f.Results
    End Function

    Private Sub Guarded(f As Frame, body As Action)
        ' Another session's open transaction holds the lock; after 30 s this one gives up as SQL Server's lock timeout does.
        If Not Threading.Monitor.TryEnter(_engine.Lock, 30000) Then
            f.Results.Add(New Result With {.ErrorMessage = "Lock request time out period exceeded.", .ErrorNumber = 1222})
            Return
        End If
        ' Each batch holds the engine lock from start to end, so in this stub the batches of all
        ' sessions run one after another, where SQL Server runs them side by side.
        Try
            TsqlFunction.CurrentDatabase = _db.Name
            Try
                body()
            Catch ex As SqlFail
                f.Results.Add(New Result With {.ErrorMessage = ex.Message, .ErrorNumber = ex.Number})
            Catch ex As Exception
                f.Results.Add(New Result With {.ErrorMessage = ex.Message, .ErrorNumber = 50000})
            End Try
            ' An error ends the batch here, and with it a transaction that the SQL text began, as SET XACT_ABORT ON has it.
            If _tranCount > 0 AndAlso Not TranByClient AndAlso f.Results.Any(Function(r) r.ErrorMessage IsNot Nothing) Then RollbackTran()
        Finally
            Threading.Monitor.Exit(_engine.Lock)
        End Try
    End Sub

    Private Shared Function BaseName(name As String) As String
        Dim p = name.Split("."c)
        Return p(p.Length - 1).Trim("["c, "]"c)
    End Function

    ' ---------- parsing ----------

    Public Function Parse(sql As String) As List(Of Stmt)
        Dim t = Tokenize(sql)
        Dim i = 0
        Return ParseList(t, i, False, sql)
    End Function

    Private Function ParseList(t As List(Of Tok), ByRef i As Integer, untilEnd As Boolean, sql As String) As List(Of Stmt)
        Dim list As New List(Of Stmt)
        While i < t.Count
            If t(i).IsP(";") Then i += 1 : Continue While
            If untilEnd AndAlso t(i).IsWord("END") Then
                i += 1
                If i < t.Count AndAlso t(i).IsWord("TRY") Then i += 1
                Exit While
            End If
            list.Add(ParseStmt(t, i, sql))
        End While
        Return list
    End Function

    Private Function ParseStmt(t As List(Of Tok), ByRef i As Integer, sql As String) As Stmt
        Dim k = t(i)
        Dim nx = If(i + 1 < t.Count, t(i + 1), New Tok("P"c, ""))
        If k.IsWord("BEGIN") AndAlso nx.IsWord("CATCH") Then
            ' BEGIN CATCH ... END CATCH: errors end the batch here, so the handler never runs.
            i += 2
            ParseList(t, i, True, sql)
            If i < t.Count AndAlso t(i).IsWord("CATCH") Then i += 1
            Return New Stmt With {.Kind = "BLOCK", .Body = New List(Of Stmt)}
        End If
        If k.IsWord("BEGIN") AndAlso Not nx.IsWord("TRAN", "TRANSACTION", "DISTRIBUTED") Then
            i += If(nx.IsWord("TRY"), 2, 1)
            Return New Stmt With {.Kind = "BLOCK", .Body = ParseList(t, i, True, sql)}
        End If
        If k.IsWord("IF", "WHILE") Then
            i += 1
            Dim s As New Stmt With {.Kind = k.Text.ToUpperInvariant(), .Toks = ReadStatement(t, i, Nothing)}
            If i < t.Count Then s.A = ParseStmt(t, i, sql)
            While i < t.Count AndAlso t(i).IsP(";") : i += 1 : End While
            If s.Kind = "IF" AndAlso i < t.Count AndAlso t(i).IsWord("ELSE") Then
                i += 1
                s.B = ParseStmt(t, i, sql)
            End If
            Return s
        End If
        If k.IsWord("CREATE", "ALTER") AndAlso nx.IsWord("PROC", "PROCEDURE", "FUNCTION") Then
            Dim def As New Stmt With {.Kind = "SIMPLE", .Toks = t.GetRange(i, t.Count - i), .Source = sql.Substring(k.Pos)}
            i = t.Count
            Return def
        End If
        Return New Stmt With {.Kind = "SIMPLE", .Toks = ReadStatement(t, i, k)}
    End Function

    ''' <summary>Reads one statement (or, with first Nothing, an IF/WHILE condition) up to the next statement.</summary>
    Private Function ReadStatement(t As List(Of Tok), ByRef i As Integer, first As Tok) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim depth = 0
        Dim cases = 0
        Dim sawSelect = False
        Dim sawSet = False
        If first IsNot Nothing Then r.Add(t(i)) : i += 1
        While i < t.Count
            Dim k = t(i)
            If k.IsP("(") Then depth += 1
            If k.IsP(")") Then depth -= 1
            If k.IsWord("CASE") Then cases += 1
            If depth = 0 AndAlso k.IsP(";") Then Exit While
            If k.IsWord("END") AndAlso cases > 0 Then
                cases -= 1
            ElseIf depth = 0 AndAlso k.Kind = "W"c AndAlso Starters.Contains(k.Text) AndAlso Not (k.IsWord("ELSE") AndAlso cases > 0) Then
                Dim prev = If(r.Count > 0, r(r.Count - 1), New Tok("P"c, ""))
                Dim goesOn = False
                If first IsNot Nothing Then
                    If k.IsWord("SELECT") AndAlso (prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") OrElse (first.IsWord("INSERT") AndAlso Not sawSelect)) Then goesOn = True : sawSelect = True
                    If k.IsWord("EXEC", "EXECUTE") AndAlso first.IsWord("INSERT") Then goesOn = True
                    If k.IsWord("SET") AndAlso first.IsWord("UPDATE") AndAlso Not sawSet Then goesOn = True : sawSet = True
                    If k.IsWord("IF") AndAlso prev.IsWord("TABLE", "VIEW", "PROCEDURE", "PROC", "INDEX", "FUNCTION") Then goesOn = True
                    If k.IsWord("SELECT") AndAlso first.IsWord("CREATE", "ALTER") AndAlso prev.IsWord("AS") Then goesOn = True
                End If
                If Not goesOn Then Exit While
            End If
            r.Add(k)
            i += 1
        End While
        Return r
    End Function

    ' ---------- running ----------

    Private Sub RunList(list As List(Of Stmt), f As Frame)
        For Each s In list
            Run(s, f)
            If f.Returned Then Exit For
        Next
    End Sub

    Private Sub Run(s As Stmt, f As Frame)
        Select Case s.Kind
            Case "BLOCK" : RunList(s.Body, f)
            Case "IF"
                If Truth(s.Toks, f) Then
                    If s.A IsNot Nothing Then Run(s.A, f)
                ElseIf s.B IsNot Nothing Then
                    Run(s.B, f)
                End If
            Case "WHILE"
                Dim guard = 0
                While Not f.Returned AndAlso Truth(s.Toks, f)
                    guard += 1
                    ' After a million iterations this stub ends the loop with an error; SQL Server
                    ' sets no limit on WHILE iterations.
                    If guard > 1000000 Then Throw New SqlFail("WHILE loop did not end")
                    If s.A IsNot Nothing Then Run(s.A, f)
                End While
            Case Else
                If s.Source IsNot Nothing Then Define(s.Source, True) Else RunSimple(s.Toks, f)
        End Select
    End Sub

    Private Function Truth(cond As List(Of Tok), f As Frame) As Boolean
        Dim t As New List(Of Tok) From {New Tok("W"c, "CASE"), New Tok("W"c, "WHEN")}
        t.AddRange(cond)
        t.AddRange({New Tok("W"c, "THEN"), New Tok("N"c, "1"), New Tok("W"c, "ELSE"), New Tok("N"c, "0"), New Tok("W"c, "END")})
        Return Convert.ToInt64(Eval(t, f)) = 1
    End Function

    Private Function Eval(expr As List(Of Tok), f As Frame) As Object
        Dim r = Query("SELECT " & Translate(expr, _db, f.Vars), f)
        Return If(r.Rows.Count > 0, r.Rows(0)(0), DBNull.Value)
    End Function

    Private Sub RunSimple(t As List(Of Tok), f As Frame)
        If t.Count = 0 Then Return
        Select Case t(0).Text.ToUpperInvariant()
            Case "SELECT"
                If t.Count > 2 AndAlso t(1).Kind = "V"c AndAlso Not t(1).Text.StartsWith("@@") AndAlso t(2).IsP("=") Then
                    AssignSelect(t, f)
                Else
                    Dim r = Query(Translate(t, _db, f.Vars), f, SelectListHints(t))
                    f.Results.Add(r)
                End If
            Case "INSERT", "UPDATE", "DELETE", "TRUNCATE"
                ' TRUNCATE runs as a DELETE of every row and so reports their count unless NOCOUNT
                ' is on; SQL Server's TRUNCATE TABLE reports no row count.
                If t(0).IsWord("TRUNCATE") Then t = Tokenize("DELETE FROM " & t(t.Count - 1).Text)
                If t(0).IsWord("UPDATE") Then t = RewriteUpdate(t)
                Dim n = NonQuery(Translate(t, _db, f.Vars), f)
                If Not _noCount Then f.Results.Add(New Result With {.RowCount = n})
            Case "DECLARE"
                For Each part In SplitCommas(t.GetRange(1, t.Count - 1))
                    If part.Count = 0 OrElse part(0).Kind <> "V"c Then Continue For
                    If part.Any(Function(x) x.IsWord("TABLE", "CURSOR")) Then Throw New SqlFail("DECLARE of a table or cursor is not supported by the stand-in")
                    Dim eq = part.FindIndex(Function(x) x.IsP("="))
                    f.Vars(part(0).Text) = If(eq > 0, Eval(part.GetRange(eq + 1, part.Count - eq - 1), f), DBNull.Value)
                Next
            Case "SET"
                If t.Count > 2 AndAlso t(1).Kind = "V"c Then
                    Dim expr = t.GetRange(3, t.Count - 3)
                    If t(2).IsP("+=") OrElse t(2).IsP("-=") Then
                        expr.InsertRange(0, {t(1), New Tok("P"c, t(2).Text.Substring(0, 1)), New Tok("P"c, "(")})
                        expr.Add(New Tok("P"c, ")"))
                    End If
                    f.Vars(t(1).Text) = Eval(expr, f)
                ElseIf t.Count > 2 AndAlso t(1).IsWord("NOCOUNT") Then
                    _noCount = t(2).IsWord("ON")
                End If
            Case "EXEC", "EXECUTE" : RunExec(t, f)
            Case "RETURN"
                If t.Count > 1 Then f.ReturnValue = Eval(t.GetRange(1, t.Count - 1), f)
                f.Returned = True
            Case "RAISERROR"
                ' Only the message is taken: severity and state are not read, placeholders such as
                ' %s and %d are not filled from the further arguments, and the batch always ends
                ' with error 50000. SQL Server fills the placeholders, and at severity 10 or lower
                ' only sends an informational message.
                Dim args = SplitCommas(t.GetRange(2, CloseOf(t, 1) - 2))
                Throw New SqlFail(CStr(Eval(args(0), f)))
            Case "USE"
                _db = _engine.GetDatabase(t(1).Text)
                TsqlFunction.CurrentDatabase = _db.Name
            Case "CREATE", "ALTER", "DROP"
                If t.Count > 2 AndAlso t(0).IsWord("DROP") AndAlso t(1).IsWord("PROC", "PROCEDURE", "FUNCTION") Then
                    Dim name = BaseName(t(t.Count - 1).Text)
                    ' Dropping a procedure or function that does not exist does nothing here; SQL
                    ' Server raises an error unless the statement says IF EXISTS.
                    _db.Procs.Remove(name) : _db.Funcs.Remove(name)
                    NonQuery("DELETE FROM __routines WHERE name = @name", New Frame With {.Vars = New Dictionary(Of String, Object) From {{"@name", name}}})
                Else
                    NonQuery(Translate(t, _db, f.Vars), f)
                    _db.SchemaChanged()
                    If t(0).IsWord("CREATE") AndAlso t(1).IsWord("TABLE") Then
                        AddRoundingTriggers(t.Last(Function(x) (x.Kind = "W"c OrElse x.Kind = "Q"c) AndAlso t.IndexOf(x) < t.FindIndex(Function(y) y.IsP("("))).Text)
                    End If
                End If
            Case "BACKUP"
                ' BACKUP DATABASE x TO DISK = 'file': a copy of the database in that file.
                Dim disk = t.FindIndex(Function(x) x.IsWord("DISK"))
                Dim file = CStr(Eval(t.GetRange(disk + 2, 1), f))
                If Path.DirectorySeparatorChar = "/"c Then file = file.Replace("\"c, "/"c)
                ' Any existing file is replaced by a SQLite copy of the whole database, and
                ' options after the file name are not read; SQL Server writes its own backup
                ' format and by default appends to an existing backup file.
                If IO.File.Exists(file) Then IO.File.Delete(file)
                NonQuery("VACUUM INTO @file", New Frame With {.Vars = New Dictionary(Of String, Object) From {{"@file", file}}})
            Case "BEGIN" : BeginTran()
            Case "COMMIT" : CommitTran()
            Case "ROLLBACK" : RollbackTran()
            ' PRINT does nothing in this stub; SQL Server sends its text to the client as an
            ' informational message.
            Case "PRINT", "GO"
            Case Else
                NonQuery(Translate(t, _db, f.Vars), f)
        End Select
    End Sub

    ''' <summary>
    ''' SQL Server keeps decimal and money values to their scale and int values whole; SQLite keeps
    ''' what it is given. Triggers round what is written, so values read back compare equal. A text
    ''' longer than its column only by trailing blanks is cut to the column, as SQL Server does.
    ''' </summary>
    Private Sub AddRoundingTriggers(table As String)
        Dim sets As New List(Of String)
        Using cmd As New SqliteCommand("PRAGMA table_info(""" & table & """)", _db.Conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim col = """" & r.GetString(1) & """"
                    Dim typ = r.GetString(2).ToLowerInvariant()
                    Dim m = Text.RegularExpressions.Regex.Match(typ, "^(decimal|numeric)\s*\(\s*\d+\s*,\s*(\d+)\s*\)")
                    If m.Success Then
                        sets.Add(col & " = ROUND(" & col & ", " & m.Groups(2).Value & ")")
                    ElseIf typ.Contains("money") Then
                        sets.Add(col & " = ROUND(" & col & ", 4)")
                    ElseIf typ = "int" OrElse typ = "bigint" OrElse typ = "smallint" OrElse typ = "tinyint" Then
                        sets.Add(col & " = CASE WHEN typeof(" & col & ") = 'real' THEN CAST(" & col & " AS INTEGER) ELSE " & col & " END")
                    End If
                    Dim w = Text.RegularExpressions.Regex.Match(typ, "^n?(var)?char\s*\(\s*(\d+)\s*\)")
                    If w.Success Then
                        Dim n = w.Groups(2).Value
                        sets.Add(col & " = CASE WHEN length(" & col & ") > " & n & " AND length(rtrim(" & col & ")) <= " & n & " THEN substr(" & col & ", 1, " & n & ") ELSE " & col & " END")
                    End If
                End While
            End Using
        End Using
        If sets.Count = 0 Then Return
        Dim body = " BEGIN UPDATE """ & table & """ SET " & String.Join(", ", sets) & " WHERE rowid = NEW.rowid; END"
        NonQuery("CREATE TRIGGER """ & table & "_round_ins"" AFTER INSERT ON """ & table & """" & body, New Frame)
        NonQuery("CREATE TRIGGER """ & table & "_round_upd"" AFTER UPDATE ON """ & table & """" & body, New Frame)
    End Sub

    ''' <summary>SELECT @a = x, @b = y FROM ...: the variables take the values of the last row.</summary>
    Private Sub AssignSelect(t As List(Of Tok), f As Frame)
        Dim targets As New List(Of String)
        Dim q As New List(Of Tok) From {t(0)}
        Dim depth = 0
        Dim inList = True
        Dim i = 1
        While i < t.Count
            Dim k = t(i)
            If k.IsP("(") Then depth += 1
            If k.IsP(")") Then depth -= 1
            If depth = 0 AndAlso k.IsWord("FROM") Then inList = False
            If inList AndAlso depth = 0 AndAlso k.Kind = "V"c AndAlso i + 1 < t.Count AndAlso t(i + 1).IsP("=") AndAlso (t(i - 1).IsWord("SELECT") OrElse t(i - 1).IsP(",")) Then
                targets.Add(k.Text) : i += 2 : Continue While
            End If
            q.Add(k) : i += 1
        End While
        Dim r = Query(Translate(q, _db, f.Vars), f)
        If r.Rows.Count = 0 Then Return
        Dim last = r.Rows(r.Rows.Count - 1)
        For c = 0 To targets.Count - 1
            f.Vars(targets(c)) = Values.ToStored(last(c))
        Next
    End Sub

    Private Sub RunExec(t As List(Of Tok), f As Frame)
        Dim i = 1
        Dim retVar As String = Nothing
        If t.Count > 3 AndAlso t(1).Kind = "V"c AndAlso t(2).IsP("=") Then retVar = t(1).Text : i = 3
        If t(i).IsP("(") Then
            Dim close = CloseOf(t, i)
            Dim inner As New Frame With {.Results = f.Results}
            RunList(Parse(CStr(Eval(t.GetRange(i + 1, close - i - 1), f))), inner)
            Return
        End If
        If t(i).Kind = "V"c Then
            Dim inner As New Frame With {.Results = f.Results}
            RunList(Parse(CStr(f.Vars(t(i).Text))), inner)
            Return
        End If
        Dim name = t(i).Text
        i += 1
        While i + 1 < t.Count AndAlso t(i).IsP(".")
            name = t(i + 1).Text : i += 2
        End While
        Dim positional As New List(Of Object)
        Dim named As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim outputs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each arg In SplitCommas(t.GetRange(i, t.Count - i))
            If arg.Count > 0 AndAlso arg(arg.Count - 1).IsWord("OUTPUT", "OUT") Then
                arg.RemoveAt(arg.Count - 1)
                If arg(0).Kind = "V"c AndAlso arg.Count > 2 Then outputs(arg(0).Text) = arg(2).Text
            End If
            If arg.Count > 2 AndAlso arg(0).Kind = "V"c AndAlso arg(1).IsP("=") Then
                named(arg(0).Text) = Eval(arg.GetRange(2, arg.Count - 2), f)
            ElseIf arg.Count = 1 AndAlso arg(0).IsWord("DEFAULT") Then
                positional.Add(Nothing)
            Else
                positional.Add(Eval(arg, f))
            End If
        Next
        If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ' The parameter-definition string is not read: each named argument becomes a variable
            ' of the inner batch as it is, and OUTPUT arguments get no value back. SQL Server
            ' declares the parameters from that string and returns OUTPUT values.
            Dim inner As New Frame With {.Results = f.Results}
            For Each kv In named : inner.Vars(kv.Key) = kv.Value : Next
            RunList(Parse(CStr(positional(0))), inner)
            Return
        End If
        ' Both return at once here; SQL Server's sp_MSforeachtable runs its command for every user
        ' table, and sp_updatestats updates statistics.
        If name.Equals("sp_MSforeachtable", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("sp_updatestats", StringComparison.OrdinalIgnoreCase) Then Return
        Dim back As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim ret = CallProcedure(name, positional, named, f.Results, back)
        For Each kv In outputs
            If back.ContainsKey(kv.Key) Then f.Vars(kv.Value) = back(kv.Key)
        Next
        If retVar IsNot Nothing Then f.Vars(retVar) = CLng(ret)
    End Sub

    Private Function CallProcedure(name As String, positional As List(Of Object), named As Dictionary(Of String, Object), results As List(Of Result), back As Dictionary(Of String, Object)) As Integer
        If Not _db.Procs.ContainsKey(name) Then Throw New SqlFail("Could not find stored procedure '" & name & "'.", 2812)
        Dim p = _db.Procs(name)
        Dim pf As New Frame With {.Results = results}
        ' Arguments that match no parameter, whether named or positional beyond the parameter
        ' count, are ignored here; SQL Server fails such a call with an error.
        For k = 0 To p.Params.Count - 1
            Dim prm = p.Params(k)
            If named.ContainsKey(prm.Name) Then
                pf.Vars(prm.Name) = named(prm.Name)
            ElseIf k < positional.Count AndAlso positional(k) IsNot Nothing Then
                pf.Vars(prm.Name) = positional(k)
            ElseIf prm.DefaultValue IsNot Nothing Then
                pf.Vars(prm.Name) = Eval(prm.DefaultValue, pf)
            Else
                Throw New SqlFail("Procedure or function '" & name & "' expects parameter '" & prm.Name & "', which was not supplied.", 201)
            End If
        Next
        RunList(p.Statements, pf)
        If back IsNot Nothing Then
            For Each prm In p.Params.Where(Function(x) x.IsOutput) : back(prm.Name) = pf.Vars(prm.Name) : Next
        End If
        Return If(pf.ReturnValue Is Nothing OrElse TypeOf pf.ReturnValue Is DBNull, 0, Convert.ToInt32(pf.ReturnValue))
    End Function

    ''' <summary>CREATE/ALTER PROCEDURE or FUNCTION: keeps the routine, and its text in __routines.</summary>
    Public Sub Define(source As String, persist As Boolean)
        Dim t = Tokenize(source)
        Dim isFunc = t(1).IsWord("FUNCTION")
        Dim i = 2
        Dim name = t(i).Text
        i += 1
        While i + 1 < t.Count AndAlso t(i).IsP(".")
            name = t(i + 1).Text : i += 2
        End While
        Dim r As New Routine With {.Name = name}
        Dim asAt = i
        Dim depth = 0
        While asAt < t.Count AndAlso Not (depth = 0 AndAlso t(asAt).IsWord("AS") AndAlso Not (isFunc AndAlso t(asAt - 1).IsWord("RETURNS")))
            If t(asAt).IsP("(") Then depth += 1
            If t(asAt).IsP(")") Then depth -= 1
            If isFunc AndAlso depth = 0 AndAlso t(asAt).IsWord("RETURNS") Then Exit While
            asAt += 1
        End While
        Dim head = t.GetRange(i, asAt - i)
        If head.Count > 0 AndAlso head(0).IsP("(") Then head = head.GetRange(1, CloseOf(head, 0) - 1)
        For Each part In SplitCommas(head)
            If part.Count = 0 OrElse part(0).Kind <> "V"c Then Continue For
            Dim prm As New RoutineParam With {.Name = part(0).Text}
            If part(part.Count - 1).IsWord("OUTPUT", "OUT") Then prm.IsOutput = True : part.RemoveAt(part.Count - 1)
            Dim eq = part.FindIndex(Function(x) x.IsP("="))
            If eq > 0 Then prm.DefaultValue = part.GetRange(eq + 1, part.Count - eq - 1)
            r.Params.Add(prm)
        Next
        If isFunc Then
            ' Only the expression after the last RETURN is kept, so DECLARE, SET or other
            ' statements before it never run in this stub; SQL Server runs the whole body of a
            ' multi-statement function.
            Dim ret = t.FindLastIndex(Function(x) x.IsWord("RETURN"))
            Dim last = t.Count - 1
            While last > ret AndAlso (t(last).IsWord("END") OrElse t(last).IsP(";")) : last -= 1 : End While
            r.Body = t.GetRange(ret + 1, last - ret)
            _db.Funcs(name) = r
        Else
            While asAt < t.Count AndAlso Not t(asAt).IsWord("AS") : asAt += 1 : End While
            Dim j = asAt + 1
            r.Statements = ParseList(t, j, False, source)
            _db.Procs(name) = r
        End If
        If persist Then
            Dim pf As New Frame With {.Vars = New Dictionary(Of String, Object) From {{"@name", name}, {"@body", source}}}
            NonQuery("INSERT OR REPLACE INTO __routines (name, body) VALUES (@name, @body)", pf)
        End If
    End Sub

    ' ---------- SQLite ----------

    Private Function Command(sql As String, f As Frame) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, _db.Conn)
        For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(Text.RegularExpressions.Regex.Replace(sql, "'([^']|'')*'", "''"), "(?<![@\w])@[\w#$@]+")
            Dim n = m.Value.ToLowerInvariant()
            If cmd.Parameters.Contains(n) Then Continue For
            Dim v As Object = Nothing
            If f.Vars IsNot Nothing AndAlso Not f.Vars.TryGetValue(n, v) Then Throw New SqlFail("Must declare the scalar variable """ & m.Value & """.", 137)
            cmd.Parameters.Add(New SqliteParameter(n, Values.ToStored(v)))
        Next
        Return cmd
    End Function

    ''' <summary>SQLite's error as SQL Server words the common ones, with the statement it ran.</summary>
    Private Shared Function Failure(ex As SqliteException, sql As String) As SqlFail
        Dim msg = ex.Message.Replace(vbCr, "").Replace(vbLf, " ").Trim()
        If msg.StartsWith("SQLite error ") Then msg = msg.Substring(13)
        Dim m = Text.RegularExpressions.Regex.Match(msg, "^no such (table|column): (.+)$")
        If m.Success AndAlso m.Groups(1).Value = "table" Then Return New SqlFail("Invalid object name '" & m.Groups(2).Value & "'. [" & sql & "]", 208)
        If m.Success Then Return New SqlFail("Invalid column name '" & m.Groups(2).Value & "'. [" & sql & "]", 207)
        ' Other SQLite errors keep SQLite's wording and number 50000 here. A primary key or unique
        ' violation is one such case, which SQL Server reports as 2627 or 2601. Every message here
        ' also ends with the SQL text that ran.
        Return New SqlFail(msg & " [" & sql & "]")
    End Function

    Private Function NonQuery(sql As String, f As Frame) As Long
        Using cmd = Command(sql, f)
            Try
                Return cmd.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw Failure(ex, sql)
            End Try
        End Using
    End Function

    Private Function Query(sql As String, f As Frame, Optional hints As List(Of String) = Nothing) As Result
        Dim r As New Result With {.Columns = New List(Of Column)}
        Dim decl As New List(Of String)
        Using cmd = Command(sql, f)
            Try
                Using rd = cmd.ExecuteReader()
                    For c = 0 To rd.FieldCount - 1
                        ' An expression without an alias has no name, as in SQL Server.
                        Dim n = rd.GetName(c)
                        r.Columns.Add(New Column With {.Name = If(n.IndexOfAny("()'|+-*/,=<>".ToCharArray()) >= 0, "", n)})
                        decl.Add(If(rd.GetDataTypeName(c), ""))
                    Next
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        For c = 0 To rd.FieldCount - 1
                            Try
                                row(c) = rd.GetValue(c)
                            Catch ex As Exception
                                row(c) = DBNull.Value
                            End Try
                        Next
                        r.Rows.Add(row)
                    End While
                End Using
            Catch ex As SqliteException
                Throw Failure(ex, sql)
            End Try
        End Using
        For c = 0 To r.Columns.Count - 1
            If decl(c) = "" AndAlso hints IsNot Nothing AndAlso c < hints.Count Then decl(c) = hints(c)
            SetType(r.Columns(c), decl(c), r.Rows.Select(Function(x) x(c)).Where(Function(x) x IsNot Nothing AndAlso Not TypeOf x Is DBNull).ToList())
        Next
        Return r
    End Function

    ''' <summary>The types that CAST/CONVERT give the select list's columns, by position ("" for others).</summary>
    Private Shared Function SelectListHints(t As List(Of Tok)) As List(Of String)
        Dim hints As New List(Of String)
        Dim i = 1
        While i < t.Count AndAlso t(i).IsWord("DISTINCT", "ALL", "TOP")
            If t(i).IsWord("TOP") Then i += If(i + 1 < t.Count AndAlso t(i + 1).IsP("("), CloseOf(t, i + 1) - i + 1, 2) Else i += 1
            If i < t.Count AndAlso t(i).IsWord("PERCENT") Then i += 1
        End While
        Dim d = 0, j = i
        While j < t.Count
            If t(j).IsP("(") Then d += 1
            If t(j).IsP(")") Then d -= 1
            If d = 0 AndAlso t(j).IsWord("FROM", "INTO", "WHERE", "UNION", "ORDER", "GROUP") Then Exit While
            j += 1
        End While
        For Each item In SplitCommas(t.GetRange(i, j - i))
            Dim hint = ""
            If item.Count > 2 AndAlso item(0).IsWord("CAST") AndAlso item(1).IsP("(") Then
                Dim close = CloseOf(item, 1)
                Dim asAt = item.FindLastIndex(close, Function(x) x.IsWord("AS"))
                If asAt > 1 Then hint = String.Concat(item.GetRange(asAt + 1, close - asAt - 1).Select(Function(x) x.Text))
            ElseIf item.Count > 2 AndAlso item(0).IsWord("CONVERT") AndAlso item(1).IsP("(") Then
                Dim comma = item.FindIndex(Function(x) x.IsP(","))
                If comma > 2 Then hint = String.Concat(item.GetRange(2, comma - 2).Select(Function(x) x.Text))
            End If
            hints.Add(hint)
        Next
        Return hints
    End Function

    ''' <summary>The SQL Server type of a result column: its declared type, else the type of its values.</summary>
    Private Shared Sub SetType(col As Column, decl As String, vals As List(Of Object))
        Dim d = decl.ToLowerInvariant()
        If d.Contains("char") OrElse d.Contains("text") OrElse d = "xml" OrElse d = "sysname" Then
            col.Type = ColType.NVarChar
        ElseIf d = "bit" OrElse d = "boolean" Then
            col.Type = ColType.Bit
        ElseIf d.StartsWith("bigint") Then
            col.Type = ColType.BigInt
        ElseIf d.Contains("int") AndAlso Not d.Contains("point") Then
            col.Type = If(vals.Any(Function(v) TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue)), ColType.BigInt, ColType.Int)
        ElseIf d.StartsWith("decimal") OrElse d.StartsWith("numeric") Then
            col.Type = ColType.Decimal
            Dim m = Text.RegularExpressions.Regex.Match(d, ",\s*(\d+)")
            col.Scale = If(m.Success, CInt(m.Groups(1).Value), 0)
        ElseIf d.Contains("money") Then
            col.Type = ColType.Decimal : col.Scale = 4
        ElseIf d = "float" OrElse d = "real" OrElse d = "double" Then
            col.Type = ColType.Float
        ElseIf d.Contains("date") OrElse d = "time" Then
            col.Type = ColType.DateTime
        ElseIf d = "uniqueidentifier" Then
            col.Type = ColType.Guid
        ElseIf d.Contains("binary") OrElse d = "image" OrElse d = "blob" Then
            col.Type = ColType.VarBinary
        ElseIf vals.Count = 0 Then
            col.Type = ColType.NVarChar
        ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer) Then
            col.Type = If(vals.Any(Function(v) CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue), ColType.BigInt, ColType.Int)
        ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer) Then
            col.Type = ColType.Float
        ElseIf vals.All(Function(v) TypeOf v Is Decimal) Then
            col.Type = ColType.Decimal : col.Scale = 4
        ElseIf vals.All(Function(v) TypeOf v Is Boolean) Then
            col.Type = ColType.Bit
        ElseIf vals.All(Function(v) TypeOf v Is DateTime OrElse (TypeOf v Is String AndAlso Values.IsCanonDate(CStr(v)))) Then
            col.Type = ColType.DateTime
        ElseIf vals.All(Function(v) TypeOf v Is Byte()) Then
            col.Type = ColType.VarBinary
        ElseIf vals.All(Function(v) TypeOf v Is Guid) Then
            col.Type = ColType.Guid
        Else
            col.Type = ColType.NVarChar
        End If
    End Sub
End Class
