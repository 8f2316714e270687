' DorviRo's split, through its own frmMain, on small BRIDEVIK 2007-style databases. Needs a display
' (xvfb-run) for the form.

' Mono's WinForms and the SQLite functions that each program's copy of the Jet stand-in registers are
' not safe from parallel test threads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Public Class DorviRoTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "dorviro-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(dir, "out"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    ' A 2007-style database with these checkbooks: Checkbook, a table keyed by Grp_ID, unitstuff, micr,
    ' and Defaults and vendor that every copy keeps whole.
    Private Function MakeDatabase(ByVal name As String, ByVal checkbooks As String(), Optional ByVal withDefaults As Boolean = True) As String
        Dim file = Path.Combine(dir, name & ".mdb")
        Dim db = New DAO.DBEngine().CreateDatabase(file, ";LANGID=0x0409;CP=1252;COUNTRY=0")
        If withDefaults Then db.Execute("CREATE TABLE Defaults (Grp_ID TEXT(2), Company TEXT(50))")
        db.Execute("CREATE TABLE Checkbook (Check_Book_Id TEXT(2), Checkbook_Name TEXT(50))")
        db.Execute("CREATE TABLE Tenant (ID COUNTER, Grp_ID TEXT(2), Name TEXT(50))")
        db.Execute("CREATE TABLE unitstuff (ChkBk_Id TEXT(2), Unit TEXT(10))")
        db.Execute("CREATE TABLE micr (Group_Cash TEXT(10), Bank TEXT(50))")
        db.Execute("CREATE TABLE vendor (Vendor_Name TEXT(50))")
        db.Execute("INSERT INTO vendor VALUES ('Acme')")
        db.Execute("INSERT INTO vendor VALUES ('Bolt')")
        For Each id In checkbooks
            If withDefaults Then db.Execute("INSERT INTO Defaults VALUES ('" & id & "', 'Company " & id & "')")
            db.Execute("INSERT INTO Checkbook VALUES ('" & id & "', 'Book " & id & "')")
            For t = 1 To 3
                db.Execute("INSERT INTO Tenant (Grp_ID, Name) VALUES ('" & id & "', 'Tenant " & id & t & "')")
            Next
            db.Execute("INSERT INTO unitstuff VALUES ('" & id & "', 'U" & id & "')")
            db.Execute("INSERT INTO micr VALUES ('" & id & "1010', 'Bank " & id & "')")
        Next
        db.Close()
        Return file
    End Function

    ' Runs the split as the user does: source and target filled in, then Split Database.
    Private Function Split(ByVal source As String) As String
        Using form As New DorviRo.frmMain
            form.Show()
            form.txtDatabase.Text = source
            form.txtTarget.Text = Path.Combine(dir, "out")
            form.btnProcess.PerformClick()
            ' Whatever the outcome, another database can be picked afterwards.
            Assert.True(form.txtDatabase.Enabled And form.Button1.Enabled)
            Return form.Label6.Text
        End Using
    End Function

    Private Shared Function Column(ByVal db As DAO.Database, ByVal sql As String) As List(Of String)
        Dim values As New List(Of String)
        Dim rs = db.OpenRecordset(sql)
        Do While Not rs.EOF
            values.Add(rs.Fields(0).Value)
            rs.MoveNext()
        Loop
        rs.Close()
        Return values
    End Function

    <Fact>
    Public Sub SplitsOneFilePerCheckbook()
        Assert.Equal("The database as been split.", Split(MakeDatabase("Data09", {"A1", "B2", "C3"})))
        Assert.Equal(3, Directory.GetFiles(Path.Combine(dir, "out")).Length)
        For Each id In {"A1", "B2", "C3"}
            Dim db = New DAO.DBEngine().OpenDatabase(Path.Combine(dir, "out", "Data09-" & id & ".mdb"))
            Assert.Equal({id}, Column(db, "select Check_Book_Id from Checkbook"))
            Assert.Equal({id, id, id}, Column(db, "select Grp_ID from Tenant"))
            Assert.Equal({id}, Column(db, "select ChkBk_Id from unitstuff"))
            Assert.Equal({id & "1010"}, Column(db, "select Group_Cash from micr"))
            Assert.Equal(3, Column(db, "select Grp_ID from Defaults").Count)
            Assert.Equal({"Acme", "Bolt"}, Column(db, "select Vendor_Name from vendor"))
            db.Close()
        Next
    End Sub

    <Fact>
    Public Sub RefusesOneCheckbookAndOtherDatabases()
        Assert.Equal("Only one Checkbook found.", Split(MakeDatabase("One", {"A1"})))
        Assert.Equal("This does not appear to be an BRIDEVIK 2007 database.", Split(MakeDatabase("Other", {"A1", "B2"}, False)))
        Assert.Equal("This does not appear to be an BRIDEVIK 2007 database.", Split(Path.Combine(dir, "Typo.mdb")))
        Assert.Empty(Directory.GetFiles(Path.Combine(dir, "out")))
    End Sub
End Class
