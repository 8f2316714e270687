' Stand-in for the Jet database engine's core (msjet40.dll), shared by the OLE DB face (OleDb*.vb) and the
' DAO face (Dao*.vb): an .mdb file is a SQLite database at the same path, opened through Mono.Data.Sqlite;
' Jet SQL is translated to SQLite SQL; values keep Jet's types as the code reads them back.
'
' Conventions both faces follow:
' - A column's SQLite declared type is its Jet type name, as Translate writes it from Jet DDL: TEXT(n), LONGTEXT
'   (Memo; the name gives it SQLite's text affinity), LONG, SHORT, BYTE, SINGLE, DOUBLE, CURRENCY, DECIMAL(p,s),
'   DATETIME, YESNO, GUID, COUNTER, LONGBINARY. BaseType/TextSize read them back from PRAGMA table_info.
' - One stored form per type: Yes/No -1/0; Date/Time text 'yyyy-MM-dd HH:mm:ss'; GUID 36-char upper-case text
'   without braces; Currency REAL. Text, Memo and GUID columns are COLLATE NOCASE (Jet compares text without case).
' - COUNTER columns get MAX+1 on insert when none is given (a trigger that Translate adds); DAO takes NextCounter at AddNew.
' - A Jet index is named "<table>.<index>" in SQLite (Jet's index names are per table); a primary key declared with
'   CONSTRAINT is SQLite's own (PRAGMA index_list origin 'pk').
' - Files are opened (OpenFile), used and closed per use: no pooling, rollback journal. Tables named MSys* are never listed.
' - Statements run through NewCommand/Execute, which also handle INSERT INTO t IN 'file' (ATTACH, SELECT * by name).
' - QueryParameters turns PARAMETERS names and names no table has (Jet's implicit parameters) into @name parameters.
Imports System.Globalization
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.JetStandIn

    ''' <summary>
    ''' Scan splits Jet SQL into typed tokens, and Convert rewrites them into one SQLite statement,
    ''' handing CREATE, ALTER and DROP to Ddl and ColumnDef. NewCommand and Execute run the result
    ''' on a connection from OpenFile. OpenFile first registers the nested function classes so that
    ''' Jet's built-in functions resolve in SQLite. ToStore and FromStore convert values between
    ''' .NET types and the stored forms on the way in and out, and the functions pass their results
    ''' through ToStore as well.
    ''' </summary>
    Public Module JetSql

        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private ReadOnly DateFormats() As String = {"M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt",
            "M/d/yy", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
            "yyyy/M/d", "H:mm", "H:mm:ss", "h:mm tt", "h:mm:ss tt"}
        Private ReadOnly GuidBrace As New Regex("\G\{\s*(?:guid\s*\{\s*)?([0-9A-Fa-f]{8}-(?:[0-9A-Fa-f]{4}-){3}[0-9A-Fa-f]{12})\s*\}(?:\s*\})?", RegexOptions.IgnoreCase)
        Private ReadOnly BareGuid As New Regex("\G[0-9A-Fa-f]{8}-(?:[0-9A-Fa-f]{4}-){3}[0-9A-Fa-f]{12}(?![\w-])")
        Private registered As Boolean

        ' ---- Files ----

        ' A Windows-style path (backslashes, drive letter, any case, quotes, |DataDirectory|) as a path on this machine.
        Public Function ResolvePath(ByVal path As String) As String
            Dim p As String = path.Trim().Trim("'"c, """"c)
            If p.Contains("|DataDirectory|") Then
                Dim dd = AppDomain.CurrentDomain.GetData("DataDirectory")
                p = p.Replace("|DataDirectory|", If(dd Is Nothing, AppDomain.CurrentDomain.BaseDirectory, CStr(dd)))
            End If
            If IO.Path.DirectorySeparatorChar = "\"c Then Return p
            p = p.Replace("\"c, "/"c)
            If p.Length >= 2 AndAlso p(1) = ":"c Then p = p.Substring(2)
            p = IO.Path.GetFullPath(p)
            Dim cur As String = "/"
            For Each part In p.Split("/"c)
                If part = "" Then Continue For
                Dim cand = IO.Path.Combine(cur, part)
                If Not IO.File.Exists(cand) AndAlso Not IO.Directory.Exists(cand) AndAlso IO.Directory.Exists(cur) Then
                    For Each e In IO.Directory.GetFileSystemEntries(cur)
                        If String.Equals(IO.Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase) Then cand = e : Exit For
                    Next
                End If
                cur = cand
            Next
            Return cur
        End Function

        ' Opens the database file at path; throws Jet's "Could not find file" when it is missing. Caller closes.
        Public Function OpenFile(ByVal path As String) As SqliteConnection
            Dim p = ResolvePath(path)
            If Not IO.File.Exists(p) Then Throw New System.Data.OleDb.OleDbException("Could not find file '" & path & "'.", 3024)
            Dim conn As New SqliteConnection(ConnectionText(p))
            ' Mono.Data.Sqlite binds registered functions to each connection it opens, from one list.
            SyncLock GetType(SqliteFunction)
                RegisterFunctions()
                conn.Open()
            End SyncLock
            Return conn
        End Function

        ' Makes a new, empty database file at path.
        Public Sub CreateFile(ByVal path As String)
            ' Jet refuses to create a database over an existing file (error 3204, Database already
            ' exists); here an existing file is simply opened and its user_version set, leaving
            ' its tables in place.
            Using conn As New SqliteConnection(ConnectionText(ResolvePath(path)))
                conn.Open()
                Using cmd As New SqliteCommand("PRAGMA user_version = 1", conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Function ConnectionText(ByVal p As String) As String
            Return "Data Source=" & p & ";Pooling=False;BinaryGUID=False;Journal Mode=Delete;Default Timeout=30"
        End Function

        ' ---- Statements ----

        ' A command for Jet SQL on conn, translated; INSERT INTO t IN 'file' attaches the file and matches SELECT * by name.
        Public Function NewCommand(ByVal conn As SqliteConnection, ByVal jetSql As String) As SqliteCommand
            Dim inFile As String = Nothing, target As String = Nothing
            Dim sql = Convert(jetSql, inFile, target)
            If inFile IsNot Nothing Then sql = AttachFor(conn, inFile, target, sql)
            Return New SqliteCommand(sql, conn)
        End Function

        ' Runs a Jet statement that returns no rows; the number of rows it touched. Without
        ' dbFailOnError (skipKeyViolations), Jet skips the appended rows that break a key.
        Public Function Execute(ByVal conn As SqliteConnection, ByVal jetSql As String, Optional ByVal skipKeyViolations As Boolean = False) As Integer
            Try
                Using cmd = NewCommand(conn, jetSql)
                    If skipKeyViolations Then cmd.CommandText = Regex.Replace(cmd.CommandText, "^\s*INSERT\s+INTO\b", "INSERT OR IGNORE INTO", RegexOptions.IgnoreCase)
                    Return cmd.ExecuteNonQuery()
                End Using
            Finally
                Detach(conn)
            End Try
        End Function

        Private Sub Detach(ByVal conn As SqliteConnection)
            Using cmd As New SqliteCommand("PRAGMA database_list", conn), r = cmd.ExecuteReader()
                While r.Read()
                    If String.Equals(CStr(r(1)), "jetin", StringComparison.OrdinalIgnoreCase) Then
                        r.Close()
                        Using d As New SqliteCommand("DETACH DATABASE jetin", conn)
                            d.ExecuteNonQuery()
                        End Using
                        Exit While
                    End If
                End While
            End Using
        End Sub

        Private Function AttachFor(ByVal conn As SqliteConnection, ByVal file As String, ByVal target As String, ByVal sql As String) As String
            Dim p = ResolvePath(file)
            If Not IO.File.Exists(p) Then Throw New System.Data.OleDb.OleDbException("Could not find file '" & file & "'.", 3024)
            Detach(conn)
            Using cmd As New SqliteCommand("ATTACH DATABASE @f AS jetin", conn)
                cmd.Parameters.Add(New SqliteParameter("@f", p))
                cmd.ExecuteNonQuery()
            End Using
            If target Is Nothing Then Return sql
            ' Jet appends SELECT * by column name: the columns both sides have.
            Dim have As New List(Of String)
            Using cmd As New SqliteCommand("PRAGMA jetin.table_info('" & target.Replace("'", "''") & "')", conn), r = cmd.ExecuteReader()
                While r.Read() : have.Add(CStr(r("name"))) : End While
            End Using
            Dim cols As New List(Of String)
            Using cmd As New SqliteCommand("SELECT * FROM (" & sql & ") WHERE 0", conn), r = cmd.ExecuteReader()
                For i = 0 To r.FieldCount - 1
                    Dim n = r.GetName(i)
                    If have.Exists(Function(h) String.Equals(h, n, StringComparison.OrdinalIgnoreCase)) AndAlso Not cols.Contains(Quote(n)) Then cols.Add(Quote(n))
                Next
            End Using
            Dim list = String.Join(", ", cols)
            Return "INSERT INTO jetin." & Quote(target) & " (" & list & ") SELECT " & list & " FROM (" & sql & ")"
        End Function

        ' The named parameters of a translated statement, in order: its @names, and the names no table has, which Jet
        ' takes as parameters (they are rewritten to @name in sql).
        Public Function QueryParameters(ByVal conn As SqliteConnection, ByRef sql As String) As List(Of String)
            Dim names As New List(Of String)
            For tries = 1 To 20
                names.Clear()
                For Each m As Match In Regex.Matches(Regex.Replace(sql, "'([^']|'')*'", "''"), "@(\w+)")
                    If Not names.Exists(Function(x) String.Equals(x, m.Groups(1).Value, StringComparison.OrdinalIgnoreCase)) Then names.Add(m.Groups(1).Value)
                Next
                Try
                    Using cmd As New SqliteCommand("EXPLAIN " & sql, conn)
                        For Each n In names
                            cmd.Parameters.Add(New SqliteParameter("@" & n, DBNull.Value))
                        Next
                        cmd.ExecuteReader().Close()
                    End Using
                    Exit For
                Catch ex As SqliteException
                    Dim m = Regex.Match(ex.Message, "no such column: (\S+)")
                    If Not m.Success Then Throw
                    Dim name = m.Groups(1).Value
                    sql = Regex.Replace(sql, "(?<![\w@.\[])(\[" & Regex.Escape(name) & "\]|" & Regex.Escape(name) & ")(?![\w\]])", "@" & name.Replace(".", "_"))
                End Try
            Next
            Return names
        End Function

        ' The next AutoNumber value for table.column.
        Public Function NextCounter(ByVal conn As SqliteConnection, ByVal table As String, ByVal column As String) As Integer
            ' Jet's AutoNumber keeps its own seed, so numbers freed by deleting the highest rows
            ' are not handed out again; here the next value is always MAX+1, so such numbers come
            ' back, and an emptied table starts again at 1.
            Using cmd As New SqliteCommand("SELECT IFNULL(MAX(" & Quote(column) & "), 0) + 1 FROM " & Quote(table), conn)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function

        ' A name as SQLite reads it: [name] (a "name" that no table has would be taken as a string).
        Public Function Quote(ByVal name As String) As String
            Return "[" & name & "]"
        End Function

        ' ---- Values ----

        ' The Jet type name of a declared type, upper case, without its size: TEXT(50) -> TEXT.
        Public Function BaseType(ByVal declaredType As String) As String
            If declaredType Is Nothing Then Return ""
            Dim i = declaredType.IndexOf("("c)
            Return If(i >= 0, declaredType.Substring(0, i), declaredType).Trim().ToUpperInvariant()
        End Function

        ' The size of a TEXT(n) column (255 when none is written).
        Public Function TextSize(ByVal declaredType As String) As Integer
            Dim m = Regex.Match(If(declaredType, ""), "\((\d+)")
            Return If(m.Success, CInt(m.Groups(1).Value), 255)
        End Function

        Public Function ParseDate(ByVal s As String) As Date
            Dim d As Date
            s = s.Trim()
            If Date.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            If Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Return Date.Parse(s, Inv)
        End Function

        Private Function ToDate(ByVal value As Object) As Date
            If TypeOf value Is Date Then Return CDate(value)
            If TypeOf value Is String Then Return ParseDate(CStr(value))
            Return Date.FromOADate(System.Convert.ToDouble(value, Inv))
        End Function

        Private Function ToGuid(ByVal value As Object) As Guid
            If TypeOf value Is Guid Then Return CType(value, Guid)
            If TypeOf value Is Byte() Then Return New Guid(CType(value, Byte()))
            Return New Guid(Regex.Replace(value.ToString(), "(?i)guid|[{}\s]", ""))
        End Function

        Private Function Truth(ByVal value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            If TypeOf value Is String Then
                Dim s = CStr(value).Trim()
                If s.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("yes", StringComparison.OrdinalIgnoreCase) Then Return True
                Dim d As Double
                Return Double.TryParse(s, NumberStyles.Any, Inv, d) AndAlso d <> 0
            End If
            Return System.Convert.ToDouble(value, Inv) <> 0
        End Function

        ' A stored value, given the column's declared type, as Jet hands it out through OLE DB.
        Public Function FromStore(ByVal value As Object, ByVal declaredType As String) As Object
            If value Is Nothing OrElse IsDBNull(value) Then
                ' Jet holds no Null in a Yes/No column: it stores No.
                Select Case BaseType(declaredType)
                    Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "BOOL" : Return 0
                End Select
                Return DBNull.Value
            End If
            Select Case BaseType(declaredType)
                Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "BOOL" : Return Truth(value)
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP" : Return ToDate(value)
                Case "GUID", "UNIQUEIDENTIFIER" : Return ToGuid(value)
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC" : Return System.Convert.ToDecimal(value, Inv)
                Case "LONG", "INTEGER", "INT", "COUNTER", "AUTOINCREMENT" : Return System.Convert.ToInt32(value, Inv)
                Case "SHORT", "SMALLINT" : Return System.Convert.ToInt16(value, Inv)
                Case "BYTE", "TINYINT" : Return System.Convert.ToByte(value, Inv)
                Case "SINGLE" : Return System.Convert.ToSingle(value, Inv)
                Case "DOUBLE", "FLOAT", "REAL" : Return System.Convert.ToDouble(value, Inv)
                Case "TEXT", "LONGTEXT", "MEMO", "VARCHAR", "CHAR"
                    If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(CType(value, Byte()))
                    Return System.Convert.ToString(value, Inv)
            End Select
            ' an expression (no declared type) over a Date/Time column gives the stored date text
            If TypeOf value Is String AndAlso CStr(value).Length = 19 AndAlso Regex.IsMatch(CStr(value), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$") Then Return ParseDate(CStr(value))
            Return value
        End Function

        ' A .NET value in the stored form for a column of that declared type ("" when unknown: by the value's type).
        Public Function ToStore(ByVal value As Object, ByVal declaredType As String) As Object
            If value Is Nothing OrElse IsDBNull(value) Then
                ' Jet holds no Null in a Yes/No column: it stores No.
                Select Case BaseType(declaredType)
                    Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "BOOL" : Return 0
                End Select
                Return DBNull.Value
            End If
            Select Case BaseType(declaredType)
                Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "BOOL" : Return If(Truth(value), -1, 0)
                ' Jet keeps a Date/Time as a double counting days, so parts of a second survive;
                ' this stored text keeps whole seconds only and drops any fraction.
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP" : Return ToDate(value).ToString(DateFormat, Inv)
                Case "GUID", "UNIQUEIDENTIFIER" : Return ToGuid(value).ToString("D").ToUpperInvariant()
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC", "DOUBLE", "FLOAT", "SINGLE"
                    If TypeOf value Is Boolean Then Return If(CBool(value), -1.0, 0.0)
                    Dim d = System.Convert.ToDouble(value, CultureInfo.CurrentCulture)
                    ' Jet holds Currency as a 64-bit integer scaled by 10,000, exact to four
                    ' places; a REAL here loses digits beyond about fifteen significant ones.
                    Return If(BaseType(declaredType) = "CURRENCY", Math.Round(d, 4), d)
                Case "LONG", "INTEGER", "INT", "COUNTER", "SHORT", "SMALLINT", "BYTE", "TINYINT"
                    If TypeOf value Is Boolean Then Return If(CBool(value), -1, 0)
                    Return System.Convert.ToInt64(Math.Round(System.Convert.ToDouble(value, CultureInfo.CurrentCulture)))
                Case "TEXT", "LONGTEXT", "MEMO", "VARCHAR", "CHAR"
                    If TypeOf value Is String OrElse TypeOf value Is Byte() Then Return value
                    If TypeOf value Is Guid Then Return "{" & value.ToString().ToUpperInvariant() & "}"
                    Return CStr(value)
            End Select
            If TypeOf value Is Boolean Then Return If(CBool(value), -1, 0)
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, Inv)
            If TypeOf value Is Guid Then Return value.ToString().ToUpperInvariant()
            If TypeOf value Is Decimal Then Return System.Convert.ToDouble(value)
            Return value
        End Function

        ' ---- Translation ----

        Private Class Tok
            Public Kind As Char  ' w word, q [quoted] name, s string, n number, p punctuation, " " space
            Public Text As String
            Public Sub New(ByVal k As Char, ByVal t As String)
                Kind = k : Text = t
            End Sub
            Public ReadOnly Property U As String
                Get
                    Return If(Kind = "w"c, Text.ToUpperInvariant(), "")
                End Get
            End Property
            Public ReadOnly Property Sql As String
                Get
                    Select Case Kind
                        Case "s"c : Return "'" & Text.Replace("'", "''") & "'"
                        Case "q"c : Return Quote(Text)
                        Case "w"c
                            If U = "TRUE" Then Return "-1"
                            If U = "FALSE" Then Return "0"
                    End Select
                    Return Text
                End Get
            End Property
        End Class

        Private Function Scan(ByVal sql As String) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim i = 0, n = sql.Length
            While i < n
                Dim c = sql(i), j = i + 1
                If Char.IsWhiteSpace(c) Then
                    While j < n AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                    r.Add(New Tok(" "c, " "))
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder
                    While j < n
                        If sql(j) = c Then
                            If j + 1 < n AndAlso sql(j + 1) = c Then sb.Append(c) : j += 2 : Continue While
                            Exit While
                        End If
                        sb.Append(sql(j)) : j += 1
                    End While
                    r.Add(New Tok("s"c, sb.ToString())) : j += 1
                ElseIf c = "["c OrElse c = "`"c Then
                    j = sql.IndexOf(If(c = "["c, "]"c, "`"c), i + 1)
                    If j < 0 Then j = n
                    r.Add(New Tok("q"c, sql.Substring(i + 1, j - i - 1))) : j += 1
                ElseIf c = "#"c Then
                    j = sql.IndexOf("#"c, i + 1)
                    If j < 0 Then j = n
                    r.Add(New Tok("s"c, ParseDate(sql.Substring(i + 1, j - i - 1)).ToString(DateFormat, Inv))) : j += 1
                ElseIf c = "{"c Then
                    Dim m = GuidBrace.Match(sql, i)
                    If m.Success Then r.Add(New Tok("s"c, m.Groups(1).Value.ToUpperInvariant())) : j = i + m.Length
                ElseIf c = "}"c Then
                    ' a brace the Query Builder writes around names and dates: dropped
                ElseIf Uri.IsHexDigit(c) AndAlso BareGuid.IsMatch(sql, i) Then
                    Dim m = BareGuid.Match(sql, i)
                    r.Add(New Tok("s"c, m.Value.ToUpperInvariant())) : j = i + m.Length
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < n AndAlso Char.IsDigit(sql(j))) Then
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                    If j + 1 < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                    r.Add(New Tok("n"c, sql.Substring(i, j - i)))
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "$"c) : j += 1 : End While
                    r.Add(New Tok("w"c, sql.Substring(i, j - i)))
                Else
                    If j < n AndAlso Array.IndexOf({"<>", "<=", ">=", "!=", "||"}, sql.Substring(i, 2)) >= 0 Then j += 1
                    r.Add(New Tok("p"c, sql.Substring(i, j - i)))
                End If
                i = j
            End While
            Return r
        End Function

        ' Jet SQL to SQLite SQL.
        Public Function Translate(ByVal jetSql As String) As String
            Dim inFile As String = Nothing, target As String = Nothing
            Dim sql = Convert(jetSql, inFile, target)
            If target IsNot Nothing Then sql = "INSERT INTO jetin." & Quote(target) & " " & sql
            Return sql
        End Function

        ' The translation; for INSERT INTO t IN 'file' the file comes back in inFile (the table is named jetin.t), and
        ' where no column list is given the table comes back in target and only the SELECT is returned.
        Private Function Convert(ByVal jetSql As String, ByRef inFile As String, ByRef target As String) As String
            Dim t = Scan(jetSql)
            Dim sig As New List(Of Integer)
            For k = 0 To t.Count - 1
                If t(k).Kind <> " "c Then sig.Add(k)
            Next
            If sig.Count = 0 Then Return ""
            Dim skip As New HashSet(Of Integer), params As New List(Of String)
            Dim SigU = Function(x As Integer) If(x < sig.Count, t(sig(x)).U, "")
            Dim SigT = Function(x As Integer) If(x < sig.Count, t(sig(x)).Text, "")
            ' PARAMETERS a Text (255), b Long; -> names taken as @a, @b
            Dim s0 = 0
            If SigU(0) = "PARAMETERS" Then
                Dim x = 1, expectName = True
                While x < sig.Count AndAlso SigT(x) <> ";"
                    If expectName Then params.Add(SigT(x)) : expectName = False
                    If SigT(x) = "," Then expectName = True
                    x += 1
                End While
                s0 = x + 1
                For k = 0 To If(s0 < sig.Count, sig(s0) - 1, t.Count - 1) : skip.Add(k) : Next
            End If
            Dim first = SigU(s0)
            If first = "CREATE" OrElse first = "ALTER" OrElse first = "DROP" Then
                Return Ddl(sig.Skip(s0).Select(Function(k) t(k)).ToList())
            End If
            Dim prefix = "", keep As Integer = -1, selectStart As Integer = -1
            ' INSERT INTO t [(cols)] IN 'file' ...
            If first = "INSERT" AndAlso SigU(s0 + 1) = "INTO" Then
                Dim x = s0 + 3
                If SigT(x) = "(" Then
                    While x < sig.Count AndAlso SigT(x) <> ")" : x += 1 : End While
                    x += 1
                End If
                If SigU(x) = "IN" AndAlso x + 1 < sig.Count AndAlso t(sig(x + 1)).Kind = "s"c Then
                    inFile = t(sig(x + 1)).Text
                    For k = sig(x) To sig(x + 1) : skip.Add(k) : Next
                    t(sig(s0 + 2)).Text = "jetin." & t(sig(s0 + 2)).Sql : t(sig(s0 + 2)).Kind = "w"c
                    If SigT(s0 + 3) <> "(" Then
                        target = SigT(s0 + 2).Substring(6).Trim("["c, "]"c)
                        For k = 0 To sig(x + 1) : skip.Add(k) : Next
                    End If
                End If
            End If
            ' SELECT ... INTO t FROM ... -> CREATE TABLE t AS SELECT ... FROM ...
            If first = "SELECT" Then
                Dim depth = 0
                For x = s0 To sig.Count - 1
                    If SigT(x) = "(" Then depth += 1
                    If SigT(x) = ")" Then depth -= 1
                    If depth = 0 AndAlso SigU(x) = "FROM" Then Exit For
                    If depth = 0 AndAlso SigU(x) = "INTO" AndAlso x + 1 < sig.Count Then
                        prefix = "CREATE TABLE " & t(sig(x + 1)).Sql & " AS "
                        For k = sig(x) To sig(x + 1) : skip.Add(k) : Next
                        Exit For
                    End If
                Next
            End If
            Dim out As New StringBuilder(prefix), limit = ""
            Dim prevU = ""
            For k = 0 To t.Count - 1
                If skip.Contains(k) Then Continue For
                Dim tk = t(k), text = tk.Sql
                Select Case tk.Kind
                    Case "w"c
                        Select Case tk.U
                            ' Jet's DISTINCTROW leaves out rows that repeat the same underlying
                            ' records of a join; dropping the word here does no such filtering.
                            Case "DISTINCTROW" : text = ""
                            Case "TOP"
                                If prevU = "SELECT" OrElse prevU = "DISTINCT" OrElse prevU = "DISTINCTROW" Then
                                    Dim x = sig.IndexOf(k) + 1
                                    ' Jet's TOP n also returns rows tied with the last one on the
                                    ' ORDER BY values, and TOP n PERCENT returns that share of the
                                    ' rows; LIMIT n returns at most n rows in both cases, so
                                    ' PERCENT is only dropped.
                                    limit = " LIMIT " & SigT(x)
                                    Dim last = sig(x)
                                    If SigU(x + 1) = "PERCENT" Then last = sig(x + 1)
                                    For m = k + 1 To last : skip.Add(m) : Next
                                    text = ""
                                End If
                            Case "DELETE"
                                Dim x = sig.IndexOf(k) + 1
                                If SigT(x) = "*" Then
                                    skip.Add(sig(x))
                                ElseIf SigT(x + 1) = "." AndAlso SigT(x + 2) = "*" Then
                                    For m = sig(x) To sig(x + 2) : skip.Add(m) : Next
                                End If
                            Case "LEFT", "RIGHT", "ISNULL"
                                ' SQLite keywords: the Jet functions are registered as JETLEFT, JETRIGHT, JETISNULL
                                If SigT(sig.IndexOf(k) + 1) = "(" Then text = "JET" & tk.U
                            Case Else
                                If params.Exists(Function(p) p.Equals(tk.Text, StringComparison.OrdinalIgnoreCase)) Then text = "@" & tk.Text
                        End Select
                    Case "q"c
                        If params.Exists(Function(p) p.Equals(tk.Text, StringComparison.OrdinalIgnoreCase)) Then text = "@" & tk.Text
                    Case "s"c
                        ' Only * and ? are rewritten; a [list] character class, which Jet's LIKE
                        ' understands, stays literal text for SQLite's LIKE.
                        If prevU = "LIKE" Then text = "'" & tk.Text.Replace("'", "''").Replace("*", "%").Replace("?", "_") & "'"
                    Case "p"c
                        ' Jet's & treats Null as an empty string ("a" & Null gives "a"), but
                        ' SQLite's || gives NULL when either side is NULL.
                        If tk.Text = "&" Then text = "||"
                End Select
                out.Append(text)
                If tk.Kind <> " "c Then prevU = If(tk.Kind = "w"c, tk.U, tk.Text)
            Next
            Dim sql = out.ToString().Trim()
            If limit <> "" Then sql = sql.TrimEnd(";"c, " "c) & limit
            Return sql
        End Function

        ' Jet DDL: CREATE TABLE, ALTER TABLE ADD/DROP COLUMN, CREATE [UNIQUE] INDEX, DROP TABLE/INDEX.
        Private Function Ddl(ByVal s As List(Of Tok)) As String
            Dim U = Function(x As Integer) If(x < s.Count, s(x).U, "")
            Dim Join = Function(a As Integer, b As Integer) String.Join(" ", s.Skip(a).Take(Math.Max(0, b - a)).Select(Function(x) x.Sql)).Replace(" ( ", " (").Replace(" )", ")").Replace(" ,", ",")
            Dim tname = s(2).Text
            Dim counters As New List(Of String)
            Dim sql As String
            If U(1) = "TABLE" AndAlso U(0) = "CREATE" Then
                Dim defs As New List(Of String), a = 4, depth = 0
                For x = 4 To s.Count - 1
                    If s(x).Text = "(" Then depth += 1
                    If s(x).Text = ")" Then depth -= 1
                    If (depth = 0 AndAlso s(x).Text = ",") OrElse depth < 0 Then
                        defs.Add(ColumnDef(s.Skip(a).Take(x - a).ToList(), counters))
                        a = x + 1
                        If depth < 0 Then Exit For
                    End If
                Next
                sql = "CREATE TABLE " & Quote(tname) & " (" & String.Join(", ", defs) & ")"
            ElseIf U(0) = "ALTER" AndAlso U(3) = "ADD" Then
                Dim a = If(U(4) = "COLUMN", 5, 4)
                sql = "ALTER TABLE " & Quote(tname) & " ADD COLUMN " & ColumnDef(s.Skip(a).ToList(), counters)
            ElseIf U(0) = "ALTER" AndAlso U(3) = "DROP" Then
                sql = "ALTER TABLE " & Quote(tname) & " DROP COLUMN " & s(If(U(4) = "COLUMN", 5, 4)).Sql
            ElseIf U(0) = "CREATE" Then
                Dim x = If(U(1) = "UNIQUE", 3, 2)
                Dim w = s.FindIndex(Function(tk) tk.U = "WITH")
                If w < 0 Then w = s.Count
                sql = "CREATE " & If(x = 3 OrElse U(w + 1) = "PRIMARY", "UNIQUE ", "") & "INDEX " & Quote(s(x + 2).Text & "." & s(x).Text) & " ON " & Join(x + 2, w)
            ElseIf U(1) = "INDEX" Then
                sql = "DROP INDEX " & Quote(s(4).Text & "." & tname)
            Else
                sql = Join(0, s.Count)
            End If
            For Each c In counters
                ' The same MAX+1 rule as NextCounter, unlike Jet's seeded AutoNumber described
                ' there.
                sql &= "; CREATE TRIGGER " & Quote(tname & "." & c & ".counter") & " AFTER INSERT ON " & Quote(tname) &
                    " FOR EACH ROW WHEN NEW." & Quote(c) & " IS NULL BEGIN UPDATE " & Quote(tname) & " SET " & Quote(c) &
                    " = (SELECT IFNULL(MAX(" & Quote(c) & "), 0) + 1 FROM " & Quote(tname) & ") WHERE rowid = NEW.rowid; END"
            Next
            Return sql
        End Function

        ' One column of CREATE TABLE / ALTER TABLE ADD: name, Jet type as its canonical name, the rest.
        Private Function ColumnDef(ByVal d As List(Of Tok), ByVal counters As List(Of String)) As String
            If d.Count = 0 Then Return ""
            If Array.IndexOf({"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK"}, d(0).U) >= 0 AndAlso
                    (d.Count < 3 OrElse Array.IndexOf({"PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "KEY"}, d(If(d(0).U = "CONSTRAINT", 2, 0)).U) >= 0) Then
                Return String.Join(" ", d.Select(Function(tk) tk.Sql)).Replace(" ( ", " (").Replace(" )", ")").Replace(" ,", ",")
            End If
            Dim x = 2, args = ""
            If d.Count > 2 AndAlso d(2).Text = "(" Then
                While x < d.Count AndAlso d(x).Text <> ")" : args &= d(x).Text : x += 1 : End While
                args &= ")" : x += 1
            End If
            Dim typ As String, coll = ""
            Select Case If(d.Count > 1, d(1).U, "TEXT")
                Case "TEXT", "VARCHAR", "CHAR", "CHARACTER", "STRING", "NVARCHAR", "NCHAR", "ALPHANUMERIC"
                    ' SQLite does not enforce the n of TEXT(n), so a longer value is stored whole
                    ' where Jet rejects it; NOCASE also folds only ASCII letters, while Jet
                    ' ignores case for accented letters too.
                    typ = If(args = "", "TEXT(255)", "TEXT" & args) : coll = " COLLATE NOCASE"
                Case "MEMO", "LONGTEXT", "LONGCHAR", "NOTE", "NTEXT" : typ = "LONGTEXT" : coll = " COLLATE NOCASE"
                Case "GUID", "UNIQUEIDENTIFIER" : typ = "GUID" : coll = " COLLATE NOCASE"
                Case "LONG", "INTEGER", "INT", "INTEGER4" : typ = "LONG"
                Case "SHORT", "SMALLINT", "INTEGER2" : typ = "SHORT"
                Case "BYTE", "TINYINT", "INTEGER1" : typ = "BYTE"
                Case "SINGLE", "REAL", "FLOAT4", "IEEESINGLE" : typ = "SINGLE"
                Case "DOUBLE", "FLOAT", "FLOAT8", "NUMBER", "IEEEDOUBLE" : typ = "DOUBLE"
                Case "CURRENCY", "MONEY" : typ = "CURRENCY"
                Case "DECIMAL", "NUMERIC", "DEC" : typ = "DECIMAL" & args
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP" : typ = "DATETIME"
                Case "YESNO", "BIT", "LOGICAL", "LOGICAL1", "BOOLEAN" : typ = "YESNO"
                Case "COUNTER", "AUTOINCREMENT", "IDENTITY" : typ = "COUNTER" : counters.Add(d(0).Text)
                Case "LONGBINARY", "OLEOBJECT", "GENERAL", "IMAGE" : typ = "LONGBINARY"
                Case "BINARY", "VARBINARY" : typ = "BINARY" & args
                Case Else : typ = d(1).Text & args
            End Select
            Dim rest As New List(Of String)
            While x < d.Count
                If d(x).U = "WITH" AndAlso x + 1 < d.Count AndAlso d(x + 1).U.StartsWith("COMP") Then
                    x += 2 : Continue While
                End If
                If typ = "COUNTER" AndAlso d(x).U = "NOT" AndAlso x + 1 < d.Count AndAlso d(x + 1).U = "NULL" Then
                    x += 2 : Continue While
                End If
                rest.Add(d(x).Sql) : x += 1
            End While
            Return (Quote(d(0).Text) & " " & typ & coll & " " & String.Join(" ", rest)).Trim().Replace(" ( ", " (").Replace(" )", ")")
        End Function

        ' ---- Jet functions, registered with SQLite ----

        Private Sub RegisterFunctions()
            If registered Then Return
            registered = True
            For Each tp In GetType(JetSql).GetNestedTypes(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
                If tp.IsSubclassOf(GetType(SqliteFunction)) AndAlso Not tp.IsAbstract Then SqliteFunction.RegisterFunction(tp)
            Next
        End Sub

        ' Dates and Yes/No come back from a function in their stored forms.
        Private Function Ret(ByVal value As Object) As Object
            Return ToStore(value, "")
        End Function

        Private Function Arg(ByVal args() As Object, ByVal i As Integer) As Object
            Return If(i < args.Length, args(i), DBNull.Value)
        End Function

        Friend MustInherit Class JetFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If Array.Exists(args, Function(a) IsDBNull(a)) AndAlso NullPropagates Then Return DBNull.Value
                Return Ret([Call](args))
            End Function
            Protected Overridable ReadOnly Property NullPropagates As Boolean
                Get
                    Return True
                End Get
            End Property
            Protected MustOverride Function [Call](ByVal a() As Object) As Object
        End Class

        <SqliteFunction(Name:="IIF", Arguments:=3, FuncType:=FunctionType.Scalar)>
        Friend Class FnIIf : Inherits JetFunction
            Protected Overrides ReadOnly Property NullPropagates As Boolean = False
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return If(Truth(a(0)), a(1), a(2))
            End Function
        End Class
        ' Jet's GenGUID(), the default of a Replication ID AutoNumber column: a new GUID each row.
        <SqliteFunction(Name:="GENGUID", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Friend Class FnGenGuid : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return Guid.NewGuid().ToString("D").ToUpperInvariant()
            End Function
        End Class
        <SqliteFunction(Name:="NZ", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Friend Class FnNz : Inherits JetFunction
            Protected Overrides ReadOnly Property NullPropagates As Boolean = False
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return If(IsDBNull(a(0)), If(a.Length > 1, a(1), ""), a(0))
            End Function
        End Class
        <SqliteFunction(Name:="JETISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnIsNull : Inherits JetFunction
            Protected Overrides ReadOnly Property NullPropagates As Boolean = False
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return IsDBNull(a(0))
            End Function
        End Class
        <SqliteFunction(Name:="JETLEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Friend Class FnLeft : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return Strings.Left(CStr(a(0)), CInt(a(1)))
            End Function
        End Class
        <SqliteFunction(Name:="JETRIGHT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Friend Class FnRight : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return Strings.Right(CStr(a(0)), CInt(a(1)))
            End Function
        End Class
        <SqliteFunction(Name:="MID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Friend Class FnMid : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return If(a.Length > 2, Strings.Mid(CStr(a(0)), CInt(a(1)), CInt(a(2))), Strings.Mid(CStr(a(0)), CInt(a(1))))
            End Function
        End Class
        <SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnLen : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return CStr(a(0)).Length
            End Function
        End Class
        <SqliteFunction(Name:="UCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnUCase : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return CStr(a(0)).ToUpper()
            End Function
        End Class
        <SqliteFunction(Name:="LCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnLCase : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return CStr(a(0)).ToLower()
            End Function
        End Class
        <SqliteFunction(Name:="CSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnCStr : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return CStr(a(0))
            End Function
        End Class
        <SqliteFunction(Name:="CINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnCInt : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                ' Jet's CInt yields a 16-bit Integer and overflows past 32767; VB.NET's CInt here
                ' returns a 32-bit value, so CINT(40000) gives 40000.
                Return CInt(a(0))
            End Function
        End Class
        <SqliteFunction(Name:="CLNG", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnCLng : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return CInt(a(0))
            End Function
        End Class
        <SqliteFunction(Name:="CDBL", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnCDbl : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return CDbl(a(0))
            End Function
        End Class
        <SqliteFunction(Name:="CCUR", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnCCur : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return Math.Round(CDbl(a(0)), 4)
            End Function
        End Class
        <SqliteFunction(Name:="INT", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnInt : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return Math.Floor(CDbl(a(0)))
            End Function
        End Class
        <SqliteFunction(Name:="VAL", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnVal : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return Conversion.Val(CStr(a(0)))
            End Function
        End Class
        <SqliteFunction(Name:="CDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnCDate : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return ToDate(a(0))
            End Function
        End Class
        <SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnYear : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return ToDate(a(0)).Year
            End Function
        End Class
        <SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnMonth : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return ToDate(a(0)).Month
            End Function
        End Class
        <SqliteFunction(Name:="DAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class FnDay : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return ToDate(a(0)).Day
            End Function
        End Class
        <SqliteFunction(Name:="DATESERIAL", Arguments:=3, FuncType:=FunctionType.Scalar)>
        Friend Class FnDateSerial : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return DateAndTime.DateSerial(CInt(a(0)), CInt(a(1)), CInt(a(2)))
            End Function
        End Class
        <SqliteFunction(Name:="DATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
        Friend Class FnDateAdd : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return DateAndTime.DateAdd(CStr(a(0)), CDbl(a(1)), ToDate(a(2)))
            End Function
        End Class
        <SqliteFunction(Name:="DATEDIFF", Arguments:=3, FuncType:=FunctionType.Scalar)>
        Friend Class FnDateDiff : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return DateAndTime.DateDiff(CStr(a(0)), ToDate(a(1)), ToDate(a(2)))
            End Function
        End Class
        <SqliteFunction(Name:="NOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Friend Class FnNow : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return DateAndTime.Now
            End Function
        End Class
        <SqliteFunction(Name:="DATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Friend Class FnDate : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Return DateAndTime.Today
            End Function
        End Class
        ''' <summary>
        ''' Registered for exactly two arguments, so Format(x) alone, or with the optional first-day
        ''' arguments that Jet accepts, fails here.
        ''' </summary>
        <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Friend Class FnFormat : Inherits JetFunction
            Protected Overrides Function [Call](ByVal a() As Object) As Object
                Dim v As Object = a(0)
                If TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$") Then v = ParseDate(CStr(v))
                Return Strings.Format(v, CStr(a(1)))
            End Function
        End Class

    End Module

End Namespace
