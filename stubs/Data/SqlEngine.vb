' Stand-in for the database engines the program talks to: Jet/ACE (Access files through OLE DB) and
' SQL Server (through SQLOLEDB and SqlClient). Neither can be had here, so one engine over SQLite
' (Mono.Data.Sqlite) serves both; the System.Data.OleDb and System.Data.SqlClient stand-ins in this
' folder hand their work to it.
' - Jet: the connection string's Data Source is the database file; it must exist.
' - SQL Server: Initial Catalog names a file of that name in the data folder, which is the AppDomain's
'   "DataDirectory" value when set, else the program folder's Data subfolder; "master" is made on demand.
' - BACKUP DATABASE [x] TO DISK='f' copies the database file; RESTORE DATABASE [x] FROM DISK='f' copies a
'   SQLite file or runs a file of SQL text into a new database.
' - sys.databases and sys.master_files list the database files of the data folder: master is 1, the
'   others are numbered from 5 (1-4 are SQL Server's system databases). DROP DATABASE [x] deletes x's file.
' - EXEC name args runs the body kept in the schema's table SysProcedures(Name, Params, Body): Params lists
'   the body's @parameters in the order positional arguments fill them.
' - OLE DB parameters are positional, named placeholders (@name) included.
' - SQL passes through, translated only for Jet #date# literals, TOP n, N'..', @@IDENTITY/SCOPE_IDENTITY(),
'   Jet's [Table.Field], T-SQL's CONVERT(type, ..), DECLARE/SET @variables, batches with no ";" between
'   statements, and a few Jet/T-SQL functions registered below.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace StandIn.Data
    Friend NotInheritable Class SqlEngine
        Private Shared ReadOnly Engines As New Dictionary(Of String, SqlEngine)(StringComparer.Ordinal)
        Friend ReadOnly FilePath As String
        Private Db As SqliteConnection

        Friend Class Result
            Public Tables As New List(Of DataTable)
            Public Affected As Integer = -1
        End Class

        Shared Sub New()
            For Each f In {GetType(FnNow), GetType(FnGetDate), GetType(FnIIf), GetType(FnIsNull1), GetType(FnIsNull2), GetType(FnYear), GetType(FnMonth), GetType(FnLen), GetType(FnConvert), GetType(FnFormat), GetType(FnCDate)}
                SqliteFunction.RegisterFunction(f)
            Next
        End Sub

        Private Sub New(file As String)
            FilePath = file
        End Sub

        Friend Shared Function ForFile(file As String) As SqlEngine
            file = Path.GetFullPath(file)
            SyncLock Engines
                Dim e As SqlEngine = Nothing
                If Not Engines.TryGetValue(file, e) Then
                    e = New SqlEngine(file)
                    Engines(file) = e
                End If
                Return e
            End SyncLock
        End Function

        ''' <summary>A Windows path from the code, with its backslashes made local.</summary>
        Friend Shared Function LocalPath(p As String) As String
            p = If(p, "").Trim().Trim(""""c)
            Return If(Path.DirectorySeparatorChar = "/"c, p.Replace("\"c, "/"c), p)
        End Function

        Friend Shared Function CatalogFile(catalog As String) As String
            Dim folder = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data")
            Return Path.Combine(folder, catalog)
        End Function

        ''' <summary>Finds the database a connection string names; throws as the engine would when it is missing.</summary>
        Friend Shared Function Connect(connectionString As String, sqlClient As Boolean, ByRef isServer As Boolean) As SqlEngine
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            Dim provider = Value(b, "Provider")
            isServer = sqlClient OrElse provider.IndexOf("SQL", StringComparison.OrdinalIgnoreCase) >= 0 OrElse (provider = "" AndAlso Value(b, "Initial Catalog") <> "")
            If Not isServer Then
                Dim source = Value(b, "Data Source")
                If Not File.Exists(LocalPath(source)) Then Throw New FileNotFoundException("Could not find file '" & source & "'.")
                Return ForFile(LocalPath(source))
            End If
            Dim catalog = Value(b, "Initial Catalog")
            If catalog = "" Then catalog = Value(b, "Database")
            If catalog = "" Then catalog = "master"
            Dim dbFile = CatalogFile(catalog)
            If Not File.Exists(dbFile) Then
                If Not catalog.Equals("master", StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("Cannot open database """ & catalog & """ requested by the login. The login failed.")
                Directory.CreateDirectory(Path.GetDirectoryName(dbFile))
            End If
            Return ForFile(dbFile)
        End Function

        Private Shared Function Value(b As DbConnectionStringBuilder, key As String) As String
            Dim v As Object = Nothing
            Return If(b.TryGetValue(key, v), CStr(v).Trim(), "")
        End Function

        Private Function Open() As SqliteConnection
            If Db Is Nothing Then
                Db = New SqliteConnection("Data Source=" & FilePath)
                Db.Open()
            End If
            Return Db
        End Function

        ''' <summary>SQL Server's sys.databases and sys.master_files: the databases in the data folder, master first, the others from id 5.</summary>
        Private Sub Catalogs()
            Dim master = CatalogFile("master"), folder = Path.GetDirectoryName(master)
            If Not File.Exists(master) Then File.WriteAllBytes(master, {})
            Dim names = Directory.GetFiles(folder).Where(Function(f) Path.GetExtension(f) = "" AndAlso Not Regex.IsMatch(f, "-(journal|wal|shm)$")).OrderBy(Function(f) If(Path.GetFileName(f).Equals("master", StringComparison.OrdinalIgnoreCase), "", Path.GetFileName(f))).ToList()
            Using c = Open().CreateCommand()
                c.CommandText = "SELECT count(*) FROM pragma_database_list WHERE name = 'sys'"
                If CInt(c.ExecuteScalar()) = 0 Then c.CommandText = "ATTACH DATABASE ':memory:' AS sys" : c.ExecuteNonQuery()
                c.CommandText = "DROP TABLE IF EXISTS sys.databases; DROP TABLE IF EXISTS sys.master_files; CREATE TABLE sys.databases (name TEXT COLLATE NOCASE, database_id INTEGER); CREATE TABLE sys.master_files (database_id INTEGER, file_id INTEGER, name TEXT, physical_name TEXT)"
                c.ExecuteNonQuery()
                For i = 0 To names.Count - 1
                    c.CommandText = "INSERT INTO sys.databases VALUES (@n, @i); INSERT INTO sys.master_files VALUES (@i, 1, @n, @f)"
                    c.Parameters.Clear()
                    c.Parameters.Add(New SqliteParameter("@n", Path.GetFileName(names(i))))
                    c.Parameters.Add(New SqliteParameter("@i", If(i = 0, 1, i + 4)))
                    c.Parameters.Add(New SqliteParameter("@f", names(i)))
                    c.ExecuteNonQuery()
                Next
            End Using
        End Sub

        Private Sub Release()
            If Db IsNot Nothing Then Db.Dispose() : Db = Nothing
        End Sub

        Private Const NameRx As String = "(?:\[((?:[^\]]|\]\])*)\]|(\S*))"
        Private Shared ReadOnly RestoreRx As New Regex("RESTORE\s+DATABASE\s+" & NameRx & "\s+FROM\s+DISK\s*=\s*N?'((?:[^']|'')*)'", RegexOptions.IgnoreCase)
        Private Shared ReadOnly BackupRx As New Regex("BACKUP\s+DATABASE\s+" & NameRx & "\s+TO\s+DISK\s*=\s*N?'((?:[^']|'')*)'", RegexOptions.IgnoreCase)
        Private Shared ReadOnly DropRx As New Regex("^\s*DROP\s+DATABASE\s+" & NameRx & "\s*;?\s*$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly ExecRx As New Regex("^\s*EXEC(?:UTE)?\s+\[?([\w.]+)\]?\s*(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        ''' <summary>Runs a command's text; one thread at a time per database.</summary>
        Friend Function Execute(sql As String, args As IList(Of DbParameter), positional As Boolean, isServer As Boolean) As Result
            SyncLock Me
                Dim m = RestoreRx.Match(sql)
                If m.Success Then Return Restore(Target(DbName(m), isServer), LocalPath(m.Groups(3).Value.Replace("''", "'")))
                m = BackupRx.Match(sql)
                If m.Success Then
                    Dim source = Target(DbName(m), isServer)
                    SyncLock source
                        source.Release()
                        File.Copy(source.FilePath, LocalPath(m.Groups(3).Value.Replace("''", "'")), True)
                    End SyncLock
                    Return New Result
                End If
                m = DropRx.Match(sql)
                If m.Success AndAlso isServer Then
                    Dim gone = Target(DbName(m), isServer)
                    If gone Is Me OrElse Not File.Exists(gone.FilePath) Then Throw New InvalidOperationException("Cannot drop database """ & DbName(m) & """ because it does not exist or is currently in use.")
                    SyncLock gone
                        gone.Release()
                        File.Delete(gone.FilePath)
                    End SyncLock
                    Return New Result
                End If
                If ExecRx.IsMatch(sql) Then
                    Dim r As New Result
                    For Each statement In SplitOutside(sql, ";"c)
                        ' These statements run without the command's parameters, which SQL Server
                        ' would bind; a procedure's arguments come only from the EXEC text itself.
                        If statement.Trim() <> "" Then Run(statement, Nothing, False, r)
                    Next
                    Return r
                End If
                Dim res As New Result
                Run(sql, args, positional, res)
                Return res
            End SyncLock
        End Function

        ''' <summary>A database name as the statement gives it: bracketed ([a]]b] is a]b) or bare.</summary>
        Private Shared Function DbName(m As Match) As String
            Return If(m.Groups(1).Success, m.Groups(1).Value.Replace("]]", "]"), m.Groups(2).Value)
        End Function

        Private Function Target(name As String, isServer As Boolean) As SqlEngine
            Return If(name = "" OrElse Not isServer, Me, ForFile(CatalogFile(name)))
        End Function

        Private Function Restore(into As SqlEngine, backup As String) As Result
            SyncLock into
                into.Release()
                Dim head(15) As Byte
                Using s = File.OpenRead(backup)
                    s.Read(head, 0, 16)
                End Using
                If Text.Encoding.ASCII.GetString(head).StartsWith("SQLite format 3") Then
                    File.Copy(backup, into.FilePath, True)
                Else
                    Directory.CreateDirectory(Path.GetDirectoryName(into.FilePath))
                    File.Delete(into.FilePath)
                    Using c = into.Open().CreateCommand()
                        c.CommandText = File.ReadAllText(backup)
                        c.ExecuteNonQuery()
                    End Using
                End If
            End SyncLock
            Return New Result
        End Function

        ''' <summary>Runs one statement or batch; EXEC statements run the procedure's body.</summary>
        Private Sub Run(sql As String, args As IList(Of DbParameter), positional As Boolean, res As Result)
            If Regex.IsMatch(sql, "\[?\bsys\]?\s*\.", RegexOptions.IgnoreCase) Then Catalogs()
            Dim c = Open().CreateCommand()
            Dim m = ExecRx.Match(sql)
            If m.Success Then
                Dim proc As New DataTable
                Using p = Open().CreateCommand()
                    p.CommandText = "SELECT Params, Body FROM SysProcedures WHERE Name = @n"
                    p.Parameters.Add(New SqliteParameter("@n", m.Groups(1).Value))
                    Using rd = p.ExecuteReader()
                        proc.Load(rd)
                    End Using
                End Using
                If proc.Rows.Count = 0 Then Throw New InvalidOperationException("Could not find stored procedure '" & m.Groups(1).Value & "'.")
                Dim names = CStr(If(TypeOf proc.Rows(0)(0) Is DBNull, "", proc.Rows(0)(0))).Split(","c).Select(Function(n) n.Trim()).ToList()
                Dim i = 0
                For Each arg In SplitOutside(m.Groups(2).Value, ","c).Where(Function(a) a.Trim() <> "")
                    Dim named = Regex.Match(arg, "^\s*(@\w+)\s*=(.*)$", RegexOptions.Singleline)
                    Dim name = If(named.Success, named.Groups(1).Value, If(i < names.Count, names(i), "@p" & i))
                    Using v = Open().CreateCommand()
                        v.CommandText = "SELECT " & Translate(If(named.Success, named.Groups(2).Value, arg))
                        c.Parameters.Add(New SqliteParameter(name, v.ExecuteScalar()))
                    End Using
                    i += 1
                Next
                c.CommandText = Translate(CStr(proc.Rows(0)(1)))
            Else
                c.CommandText = Translate(sql, positional AndAlso args IsNot Nothing AndAlso args.Count > 0)
                Dim k = 0
                For Each a In If(args, New List(Of DbParameter))
                    Dim v = If(a.Value, DBNull.Value)
                    If positional Then
                        c.Parameters.Add(New SqliteParameter("@p" & k, v)) : k += 1
                    Else
                        Dim name = a.ParameterName
                        If Not name.StartsWith("@") AndAlso Not name.StartsWith(":") Then name = "@" & name
                        c.Parameters.Add(New SqliteParameter(name, v))
                    End If
                Next
            End If
            Using c
                Using rd = c.ExecuteReader()
                    Do
                        If rd.FieldCount > 0 Then
                            Dim t As New DataTable
                            For f = 0 To rd.FieldCount - 1
                                t.Columns.Add(Unique(t, rd.GetName(f)), If(rd.GetFieldType(f), GetType(Object)))
                            Next
                            Dim values(rd.FieldCount - 1) As Object
                            While rd.Read()
                                rd.GetValues(values)
                                t.Rows.Add(values)
                            End While
                            res.Tables.Add(t)
                        End If
                    Loop While rd.NextResult()
                    If rd.RecordsAffected >= 0 Then res.Affected = Math.Max(res.Affected, 0) + rd.RecordsAffected
                End Using
            End Using
        End Sub

        Private Shared Function Unique(t As DataTable, name As String) As String
            Dim n = If(name = "", "Column", name), k = 1
            While t.Columns.Contains(n)
                n = name & k : k += 1
            End While
            Return n
        End Function

        ''' <summary>Splits on a separator outside quotes and brackets.</summary>
        Private Shared Function SplitOutside(text As String, sep As Char) As List(Of String)
            Dim parts As New List(Of String), start = 0, quote As Char = Nothing
            For i = 0 To text.Length - 1
                Dim ch = text(i)
                If quote <> Nothing Then
                    If ch = quote Then quote = Nothing
                ElseIf ch = "'"c OrElse ch = """"c Then
                    quote = ch
                ElseIf ch = "["c Then
                    quote = "]"c
                ElseIf ch = sep Then
                    parts.Add(text.Substring(start, i - start)) : start = i + 1
                End If
            Next
            parts.Add(text.Substring(start))
            Return parts
        End Function

        Private Shared ReadOnly StringRx As New Regex("('(?:[^']|'')*')")
        Private Shared ReadOnly TopRx As New Regex("^(\s*SELECT\s+(?:DISTINCT\s+)?)TOP\s*\(?\s*(\d+)\s*\)?\s", RegexOptions.IgnoreCase)

        ''' <summary>The Jet and T-SQL forms SQLite lacks, changed outside string literals.</summary>
        Friend Shared Function Translate(sql As String, Optional positional As Boolean = False) As String
            ' T-SQL variables: "DECLARE @v [AS] type [= value]" and "SET @v = value" give their value to each later @v.
            Dim v = DeclareRx.Match(sql)
            While v.Success
                Dim name = v.Groups("name").Value, value = v.Groups("value").Value
                sql = sql.Remove(v.Index, v.Length)
                If value <> "" Then sql = sql.Substring(0, v.Index) & Regex.Replace(sql.Substring(v.Index), "(?<![\w@])" & name & "\b", "(" & value & ")")
                v = DeclareRx.Match(sql)
            End While
            Dim parts = StringRx.Split(Batch(sql)), numbered = 0
            For i = 0 To parts.Length - 1 Step 2
                Dim s = parts(i)
                s = Regex.Replace(s, "#([0-9/\-.: ]+(?:[AP]M)?)#", AddressOf JetDate, RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\[(\w+)\.(\w+)\]", "[$1].[$2]")
                s = Regex.Replace(s, "\bCONVERT\s*\(\s*(\w+)(?:\s*\(\s*\w+\s*\))?\s*,", "CONVERT('$1',", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "@@IDENTITY|SCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
                ' Positional placeholders are numbered @p0, @p1, … and bound by name: Mono.Data.Sqlite numbers a
                ' batch's unnamed parameters afresh from its third statement on.
                If positional Then
                    s = Regex.Replace(Regex.Replace(s, "(?<![\w@])@\w+", "?"), "\?", Function(q)
                                                                                    numbered += 1
                                                                                    Return "@p" & (numbered - 1)
                                                                                End Function)
                End If
                If i + 1 < parts.Length Then s = Regex.Replace(s, "(?<![\w.])N$", "")
                parts(i) = s
            Next
            Dim result = String.Concat(parts)
            Dim top = TopRx.Match(result)
            ' TOP becomes LIMIT only when the text outside string literals holds exactly one TOP
            ' and it heads the SELECT; a statement with a second TOP, such as one in a subquery,
            ' goes to SQLite unchanged.
            If top.Success AndAlso Regex.Matches(String.Join("", parts.Where(Function(p, j) j Mod 2 = 0)), "\bTOP\b", RegexOptions.IgnoreCase).Count = 1 Then
                result = top.Groups(1).Value & result.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(2).Value
            End If
            Return result
        End Function

        Private Const ValueRx As String = "(?<value>\w+\s*\([^()]*\)|'(?:[^']|'')*'|[\w.@+-]+)"
        Private Shared ReadOnly DeclareRx As New Regex("\b(?:DECLARE\s+(?<name>@\w+)\s+(?:AS\s+)?\w+(?:\s*\([^)]*\))?(?:\s*=\s*" & ValueRx & ")?|SET\s+(?<name>@\w+)\s*=\s*" & ValueRx & ")\s*;?", RegexOptions.IgnoreCase)
        Private Shared ReadOnly StatementRx As New Regex("\G\w+")

        ''' <summary>
        ''' T-SQL runs a batch such as "UPDATE … WHERE ID = 1 INSERT INTO …" as two statements with no ";" between:
        ''' in a batch that starts with INSERT, UPDATE or DELETE, a ";" goes before each INSERT, UPDATE or DELETE
        ''' that starts a new statement outside quotes, brackets and parentheses, and before a SELECT that follows
        ''' an UPDATE, a DELETE or an INSERT … VALUES (an INSERT … SELECT stays whole).
        ''' </summary>
        Private Shared Function Batch(sql As String) As String
            Dim sb As New Text.StringBuilder, depth = 0, kind = "", values = False, quote As Char = Nothing, i = 0
            While i < sql.Length
                Dim ch = sql(i)
                If quote <> Nothing Then
                    If ch = quote Then quote = Nothing
                ElseIf ch = "'"c OrElse ch = """"c Then
                    quote = ch
                ElseIf ch = "["c Then
                    quote = "]"c
                ElseIf ch = "("c OrElse ch = ")"c Then
                    depth += If(ch = "("c, 1, -1)
                ElseIf ch = ";"c Then
                    kind = "" : values = False
                ElseIf depth = 0 AndAlso Char.IsLetter(ch) AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse "_@.".Contains(sql(i - 1)))) Then
                    Dim w = StatementRx.Match(sql, i).Value, u = w.ToUpperInvariant()
                    Dim dml = kind = "INSERT" OrElse kind = "UPDATE" OrElse kind = "DELETE"
                    If kind = "" Then
                        kind = u
                    ElseIf dml AndAlso (u = "INSERT" OrElse u = "UPDATE" OrElse u = "DELETE" OrElse (u = "SELECT" AndAlso (kind <> "INSERT" OrElse values))) Then
                        sb.Append(";") : kind = u : values = False
                    ElseIf u = "VALUES" Then
                        values = True
                    End If
                    sb.Append(w) : i += w.Length
                    Continue While
                End If
                sb.Append(ch) : i += 1
            End While
            Return sb.ToString()
        End Function

        Private Shared Function JetDate(m As Match) As String
            Dim d As Date
            If Not Date.TryParse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return m.Value
            Return "'" & d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss")) & "'"
        End Function
    End Class

    ' Jet and T-SQL functions that statements in the code call.
    <SqliteFunction(Name:="NOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class FnNow
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' Jet's Now() gives a date value; here it gives the local time as text, to the second,
            ' in the same sortable form as the other date functions.
            Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function
    End Class

    <SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class FnGetDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' SQL Server's GETDATE() gives a datetime that holds fractions of a second; here it
            ' gives text cut to whole seconds.
            Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function
    End Class

    <SqliteFunction(Name:="IIF", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnIIf
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim c = args(0)
            Return If(c IsNot Nothing AndAlso Not TypeOf c Is DBNull AndAlso Convert.ToDouble(c) <> 0, args(1), args(2))
        End Function
    End Class

    <SqliteFunction(Name:="ISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnIsNull1
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, 1, 0)
        End Function
    End Class

    <SqliteFunction(Name:="ISNULL", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnIsNull2
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, args(1), args(0))
        End Function
    End Class

    <SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date
            ' SQL Server's YEAR raises a conversion error on text that is not a date; here such
            ' text gives NULL, and MONTH below does the same.
            Return If(Date.TryParse(Convert.ToString(args(0)), d), CObj(d.Year), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date
            Return If(Date.TryParse(Convert.ToString(args(0)), d), CObj(d.Month), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnLen
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' T-SQL's LEN leaves trailing spaces out of the count; here every character counts, so
            ' 'ab  ' gives 4 where SQL Server gives 2.
            Return If(TypeOf args(0) Is DBNull, CObj(DBNull.Value), Convert.ToString(args(0)).Length)
        End Function
    End Class

    ''' <summary>T-SQL CONVERT(type, value[, style]); the type comes quoted from Translate. Styles 101 and 103 are mm/dd/yyyy and dd/mm/yyyy.</summary>
    <SqliteFunction(Name:="CONVERT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnConvert
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim type = CStr(args(0)).ToLowerInvariant(), v = args(1), d As Date
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            ' SQL Server's CONVERT to int fails on text such as '1.5'; here the text is read as a
            ' decimal and CLng rounds it half to even, so '1.5' and '2.5' both give 2.
            If type.Contains("int") Then Return If(Trim(CStr(v)) = "", 0L, CLng(Decimal.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture)))
            If type.Contains("date") Then Return Date.Parse(CStr(v)).ToString("yyyy-MM-dd HH:mm:ss")
            If args.Length > 2 AndAlso Date.TryParse(CStr(v), d) Then
                ' Only styles 101 and 103 are applied; any other style SQL Server knows falls
                ' through to the plain text of the value below.
                Select Case Convert.ToInt32(args(2))
                    Case 101 : Return d.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
                    Case 103 : Return d.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                End Select
            End If
            Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>T-SQL FORMAT(value, format): .NET formatting of a number or a date.</summary>
    <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnFormat
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim v = args(0), d As Date
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is String AndAlso Not IsNumeric(v) AndAlso Date.TryParse(CStr(v), d) Then Return d.ToString(CStr(args(1)))
            ' T-SQL FORMAT also takes an optional third argument for the culture; this function is
            ' registered for two arguments only, and it formats in the process's current culture.
            Return Convert.ToDecimal(v).ToString(CStr(args(1)))
        End Function
    End Class

    ''' <summary>Jet's CDate: the date a text or number holds, as the engine's date text so dates compare in order.</summary>
    <SqliteFunction(Name:="CDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Return CDate(args(0)).ToString("yyyy-MM-dd HH:mm:ss")
        End Function
    End Class
End Namespace
