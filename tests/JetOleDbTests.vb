Imports System.Data
Imports System.Data.OleDb
Imports JetStandIn

''' <summary>The Jet stand-in's OLE DB face (stubs/Jet/OleDb*.vb) on its Jet-SQL translation (JetCore.vb), as the
''' TableAdapters and the code's SQL use them.</summary>
Public Class JetOleDbTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder, named from a fresh GUID, so database files from
    ''' different tests never meet; Dispose removes the folder and everything in it.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "jettest-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub

    ' A new database file holding the given Jet DDL, and an open connection on it (as the code writes it).
    Private Function NewDb(ByVal name As String, ByVal ParamArray ddl() As String) As OleDbConnection
        Dim file = Path.Combine(Dir, name)
        JetSql.CreateFile(file)
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & file & "';Jet OLEDB:System Database=system.mdw")
        conn.Open()
        For Each s In ddl
            Run(conn, s)
        Next
        Return conn
    End Function

    ''' <summary>
    ''' Every value becomes a parameter named "p", so the ? marks in the SQL are filled by position,
    ''' not by name; with no values the SQL runs as written, and the affected-row count is returned.
    ''' </summary>
    Private Function Run(ByVal conn As OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using cmd As New OleDbCommand(sql, conn)
            For Each v In values
                cmd.Parameters.Add(New OleDbParameter("p", v))
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Function Query(ByVal conn As OleDbConnection, ByVal sql As String) As DataTable
        Dim t As New DataTable()
        Dim a As New OleDbDataAdapter()
        a.SelectCommand = New OleDbCommand(sql, conn)
        a.Fill(t)
        Return t
    End Function

    <Fact>
    Public Sub DatesAndDateLiterals()
        Using conn = NewDb("d.mdb", "CREATE TABLE Trans (ID COUNTER CONSTRAINT PK PRIMARY KEY, Trans_Date DATETIME, Amt CURRENCY)")
            Run(conn, "INSERT INTO Trans (Trans_Date, Amt) VALUES (?, ?)", #8/1/2009#, 10.25D)
            Run(conn, "INSERT INTO Trans (Trans_Date, Amt) VALUES (#12/31/2010 3:15:00 PM#, 5)")
            Run(conn, "INSERT INTO Trans (Trans_Date, Amt) VALUES (?, ?)", #1/2/2011#, 1)
            Dim t = Query(conn, "select * from trans where trans_date > #12/31/2009# and trans_date < #1/1/2011# order by ID")
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal(#12/31/2010 3:15:00 PM#, t.Rows(0)("Trans_Date"))
            Assert.Equal(2, t.Rows(0)("ID"))
            Assert.Equal(5D, t.Rows(0)("Amt"))
            ' An ISO-form date literal must match the same stored date as the #8/1/2009# parameter
            ' of the first row.
            Assert.Equal(1, Query(conn, "select * from trans where Trans_Date = #2009-08-01#").Rows.Count)
            Assert.Equal(2009, Query(conn, "select Year(Trans_Date) AS y, Format(Trans_Date, 'yyyy-MM') AS f from trans where Amt = 10.25").Rows(0)("y"))
        End Using
    End Sub

    <Fact>
    Public Sub YesNoAndGuidValues()
        Dim g = Guid.NewGuid()
        ' Row "a" has ID g and a null Tenant_ID with CAM true; row "b" has Tenant_ID g and CAM
        ' false, so each query below should find exactly one of them.
        Using conn = NewDb("g.mdb", "CREATE TABLE OtherAccts (ID GUID CONSTRAINT PK PRIMARY KEY, Tenant_ID GUID, CAM YESNO, Descr TEXT(20))")
            Run(conn, "INSERT INTO OtherAccts (ID, Tenant_ID, CAM, Descr) VALUES (?, ?, ?, ?)", g, DBNull.Value, True, "a")
            Run(conn, "INSERT INTO OtherAccts (ID, Tenant_ID, CAM, Descr) VALUES (?, ?, ?, ?)", Guid.NewGuid(), g, False, "b")
            ' The GUID is compared to a quoted string, and the bare YESNO column stands as the
            ' whole condition.
            Dim t = Query(conn, "Select * from OtherAccts where ID ='" & g.ToString() & "' and CAM")
            Assert.Equal(g, t.Rows(0)("ID"))
            Assert.Equal(True, t.Rows(0)("CAM"))
            Assert.Equal(1, Query(conn, "select * from OtherAccts where ID = {guid {" & g.ToString().ToUpper() & "}} and CAM = true").Rows.Count)
            ' The CStr of Tenant_ID is matched against a lowercase {guid {...}} literal; only row
            ' "b" has Tenant_ID g and CAM false.
            Assert.Equal(1, Query(conn, "select * from OtherAccts where cstr(Tenant_ID) ={guid {" & g.ToString() & "}} and not CAM").Rows.Count)
            Assert.Equal(1, Query(conn, "select * from OtherAccts where Tenant_ID = {" & g.ToString() & "} and CAM = False").Rows.Count)
            ' Row "a" is the only one with a null Tenant_ID, and -1 is Jet's true.
            Assert.Equal(1, Query(conn, "select * from OtherAccts where isnull(Tenant_ID) and CAM = -1").Rows.Count)
            ' Descr = 'B' finds the row stored as "b", so the text comparison ignores case; UCase
            ' and & then give "B".
            Assert.Equal("B", Query(conn, "select UCase(Descr) & '' AS d from OtherAccts where Descr = 'B'").Rows(0)("d"))
        End Using
    End Sub

    <Fact>
    Public Sub InsertInFileMatchesColumnsByName_AndDeleteStar()
        ' The archive table lists the same columns in another order; the Using block closes the
        ' connection at once, leaving only the file.
        Using arc = NewDb("Tenant Archive.arc", "CREATE TABLE Tenant (Name TEXT(50), Status LONG, ID GUID)")
        End Using
        Using conn = NewDb("main.mdb", "CREATE TABLE Tenant (ID GUID, Status LONG, Name TEXT(50), Extra MEMO)")
            Dim g = Guid.NewGuid()
            ' With no column list, the values fill the columns in table order: ID, Status, Name,
            ' Extra.
            Run(conn, "INSERT INTO Tenant VALUES (?, 3, 'Old', 'x')", g)
            Run(conn, "INSERT INTO Tenant VALUES (?, 0, 'New', 'y')", Guid.NewGuid())
            Dim arcPath = Path.Combine(Dir, "Tenant Archive.arc").Replace("/", "\")
            ' The IN clause names another file by a backslashed path containing a space; only the
            ' "Old" row meets both conditions, so one row is copied.
            Assert.Equal(1, Run(conn, "insert into Tenant in '" & arcPath & "' select * from Tenant where Status = 3 and ID = {" & g.ToString() & "}"))
            Assert.Equal(1, Run(conn, "Delete * from Tenant where Status = 3"))
            Assert.Equal(1, Query(conn, "select * from Tenant").Rows.Count)
        End Using
        ' The file is opened with no Provider and with its name in another case.
        Using arc As New OleDbConnection("Data Source=" & Path.Combine(Dir, "TENANT ARCHIVE.ARC"))
            arc.Open()
            Dim t = Query(arc, "Select * from [Tenant]")
            Assert.Equal("Old", t.Rows(0)("Name"))
            ' Status 3 landing in the Status column shows the columns were matched by name, not by
            ' position.
            Assert.Equal(3, t.Rows(0)("Status"))
        End Using
        Assert.Throws(Of OleDbException)(Sub() Call New OleDbConnection("Data Source=" & Path.Combine(Dir, "none.mdb")).Open())
    End Sub

    <Fact>
    Public Sub JetSqlForms()
        Using conn = NewDb("q.mdb", "CREATE TABLE GLAccts (Prop_Code COUNTER, Account TEXT(20) NOT NULL, Amt DOUBLE, [Order] SHORT)",
                           "CREATE UNIQUE INDEX Account ON GLAccts (Account) WITH PRIMARY",
                           "ALTER TABLE GLAccts ADD COLUMN Note MEMO")
            ' The accounts are inserted in this order, so "0070", the fourth, gets Prop_Code 4.
            For Each a In {"3000", "3100", "4000", "0070"}
                Run(conn, "INSERT INTO GLAccts (Account, Amt) VALUES (?, ?)", a, 1.5)
            Next
            Assert.Equal(4, Query(conn, "SELECT Prop_Code FROM GLAccts WHERE Account = '0070'").Rows(0)(0))
            ' Account is text, so "0070" sorts first.
            Assert.Equal("0070", Query(conn, "SELECT TOP 1 Account FROM GLAccts ORDER BY Account").Rows(0)(0))
            ' The text range takes "3000" and "3100" and leaves out "4000" and "0070".
            Assert.Equal(2, Query(conn, "select DISTINCTROW * from GLAccts where Account >='3000' and account <='3990'").Rows.Count)
            Assert.Equal(2, Query(conn, "select * from GLAccts where Account like '3*' and Left(Account, 1) & 'x' = '3x'").Rows.Count)
            Assert.Equal("big", Query(conn, "select IIf(Amt > 1, 'big', 'small') AS s, Nz(Note, 'none') AS n from GLAccts").Rows(0)("s"))
            ' The duplicate "3000" breaks the unique index, and the error surfaces as the SQLite
            ' exception, not as an OleDbException.
            Assert.Throws(Of Mono.Data.Sqlite.SqliteException)(Sub() Run(conn, "INSERT INTO GLAccts (Account) VALUES ('3000')"))
        End Using
    End Sub

    ' A TableAdapter's commands as the DataSet designer writes them for Jet: positional ?, optimistic concurrency.
    <Fact>
    Public Sub TableAdapterFillAndUpdate()
        Using c0 = NewDb("ta.mdb", "CREATE TABLE Tenant (ID GUID CONSTRAINT PK PRIMARY KEY, Name TEXT(50), Balance CURRENCY, Active YESNO, Moved DATETIME)")
        End Using
        Dim cs = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(Dir, "ta.mdb")
        Dim a As New OleDbDataAdapter()
        Dim conn As New OleDbConnection(cs)
        a.SelectCommand = New OleDbCommand("SELECT ID, Name, Balance, Active, Moved FROM Tenant", conn)
        a.InsertCommand = New OleDbCommand("INSERT INTO `Tenant` (`ID`, `Name`, `Balance`, `Active`, `Moved`) VALUES (?, ?, ?, ?, ?)", conn)
        ' Each entry splits into a column name and an integer cast to OleDbType; the column name
        ' is also the source column, read at its Current version.
        For Each c In {"ID:72", "Name:202", "Balance:6", "Active:11", "Moved:7"}
            Dim p = c.Split(":"c)
            a.InsertCommand.Parameters.Add(New OleDbParameter(p(0), CType(CInt(p(1)), OleDbType), 0, ParameterDirection.Input, CByte(0), CByte(0), p(0), DataRowVersion.Current, False, Nothing))
        Next
        ' The nine ? marks are filled by position, in the order the parameters are added below;
        ' Balance and Active appear only in SET, so the concurrency check covers ID, Name and
        ' Moved.
        a.UpdateCommand = New OleDbCommand("UPDATE `Tenant` SET `Name` = ?, `Balance` = ?, `Active` = ?, `Moved` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `Name` IS NULL) OR (`Name` = ?)) AND ((? = 1 AND `Moved` IS NULL) OR (`Moved` = ?)))", conn)
        With a.UpdateCommand.Parameters
            .Add("Name", OleDbType.VarWChar, 50, "Name")
            .Add("Balance", OleDbType.Currency, 0, "Balance")
            .Add("Active", OleDbType.Boolean, 0, "Active")
            .Add("Moved", OleDbType.Date, 0, "Moved")
            .Add(New OleDbParameter("Original_ID", OleDbType.Guid, 0, ParameterDirection.Input, CByte(0), CByte(0), "ID", DataRowVersion.Original, False, Nothing))
            ' With sourceColumnNullMapping True, this parameter gets 1 when the original Name is
            ' null and 0 otherwise, so "? = 1 AND Name IS NULL" matches rows whose Name was null.
            .Add(New OleDbParameter("IsNull_Name", OleDbType.Integer, 0, ParameterDirection.Input, CByte(0), CByte(0), "Name", DataRowVersion.Original, True, Nothing))
            .Add(New OleDbParameter("Original_Name", OleDbType.VarWChar, 0, ParameterDirection.Input, CByte(0), CByte(0), "Name", DataRowVersion.Original, False, Nothing))
            .Add(New OleDbParameter("IsNull_Moved", OleDbType.Integer, 0, ParameterDirection.Input, CByte(0), CByte(0), "Moved", DataRowVersion.Original, True, Nothing))
            .Add(New OleDbParameter("Original_Moved", OleDbType.Date, 0, ParameterDirection.Input, CByte(0), CByte(0), "Moved", DataRowVersion.Original, False, Nothing))
        End With
        a.DeleteCommand = New OleDbCommand("DELETE FROM `Tenant` WHERE ((`ID` = ?))", conn)
        a.DeleteCommand.Parameters.Add(New OleDbParameter("Original_ID", OleDbType.Guid, 0, ParameterDirection.Input, CByte(0), CByte(0), "ID", DataRowVersion.Original, False, Nothing))

        Dim t As New DataTable("Tenant")
        t.Columns.Add("ID", GetType(Guid))
        t.Columns.Add("Name", GetType(String))
        t.Columns.Add("Balance", GetType(Decimal))
        t.Columns.Add("Active", GetType(Boolean))
        t.Columns.Add("Moved", GetType(Date))
        t.PrimaryKey = {t.Columns("ID")}
        t.Rows.Add(Guid.NewGuid(), "Ann", 12.34D, True, Now)
        t.Rows.Add(Guid.NewGuid(), "Bob", 0D, False, DBNull.Value)
        ' This row has a null Name, so its later update can only match through the IsNull_Name
        ' branch of the WHERE clause.
        t.Rows.Add(Guid.NewGuid(), Nothing, 1D, False, #1/5/2010#)
        Assert.Equal(3, a.Update(t))
        t.Rows(0)("Balance") = 99.5D
        t.Rows(1)("Name") = "Bobby"
        t.Rows(2)("Moved") = #2/6/2011#
        ' Bob's row is first changed, then deleted, so the Update runs the DeleteCommand for it;
        ' the Update's three rows are two updates and one delete.
        t.Rows(1).Delete()
        Assert.Equal(3, a.Update(t))
        Assert.Equal(ConnectionState.Closed, conn.State)

        Dim back As New DataTable()
        ' Reading back through the same SelectCommand, Bob is gone, leaving two rows.
        a.Fill(back)
        Assert.Equal(2, back.Rows.Count)
        Dim ann = back.Select("Name = 'Ann'")(0)
        Assert.Equal(99.5D, ann("Balance"))
        Assert.Equal(True, ann("Active"))
        Assert.IsType(Of Guid)(ann("ID"))
        ' The new Moved date on the row with the null Name shows the null-matching branch worked.
        Assert.Equal(#2/6/2011#, back.Select("Name IS NULL")(0)("Moved"))
    End Sub
End Class
