' The rules of the DAO face of the Jet stand-in (stubs/Jet/Dao*.vb) that the programs' jobs rest on.
Public Class JetDaoTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path, named with a hyphen-free GUID,
    ''' so runs do not share database files.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "jetdao-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' One engine serves every database the instance makes, including the compacted copy opened
    ''' after its source is closed.
    ''' </summary>
    Private ReadOnly engine As New DAO.DBEngine

    Public Sub New()
        ' xUnit builds a fresh instance for each test, so the folder exists before that test's
        ' first NewDb call.
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete removes every .mdb the test created, compacted copies included.
        Directory.Delete(dir, True)
    End Sub

    ' A new database holding the table the statement creates.
    Private Function NewDb(ByVal ddl As String) As DAO.Database
        ' A new GUID file name per call lets one test hold several databases; the connect string
        ' matches the one FormsJobTests uses.
        Dim db = engine.CreateDatabase(Path.Combine(dir, Guid.NewGuid().ToString("N") & ".mdb"), ";LANGID=0x0409;CP=1252;COUNTRY=0")
        db.Execute(ddl)
        Return db
    End Function

    ' The DAO error number that the action raises, as the code reads it from Err.
    Private Shared Function DaoErr(ByVal action As Action) As Integer
        ' Err.Number is read inside the Catch, where VB has filled Err from the exception; a
        ' result of 0 means the action ran without throwing, so asserting a number also proves the
        ' action failed.
        Try
            action()
        Catch ex As Exception
            Return Err.Number
        End Try
        Return 0
    End Function

    <Fact>
    Public Sub CursorMovesAndNoCurrentRecord()
        Dim db = NewDb("CREATE TABLE T (ID COUNTER, Name TEXT(20))")
        Dim rs = db.OpenRecordset("T")
        ' An empty table opens with both BOF and EOF set and RecordCount 0, and moves or field
        ' reads on it raise 3021.
        Assert.True(rs.EOF And rs.BOF)
        Assert.Equal(0, rs.RecordCount)
        Assert.Equal(3021, DaoErr(Sub() rs.MoveFirst()))
        Assert.Equal(3021, DaoErr(Sub() rs.MoveLast()))
        ' A Function lambda is needed because a property read is not a statement; VB lets it pass
        ' as an Action by dropping the returned value.
        Assert.Equal(3021, DaoErr(Function() rs.Fields("Name").Value))
        For Each n In {"a", "b", "c"}
            db.Execute("INSERT INTO T (Name) VALUES ('" & n & "')")
        Next

        ' An aggregate comes back as a one-row recordset whose column is named by its alias.
        Assert.Equal(3, CInt(db.OpenRecordset("select count(*) as n from T").Fields("n").Value))
        rs = db.OpenRecordset("select * from T order by Name")
        Assert.Equal(3, rs.RecordCount)
        ' Field lookup ignores case, so "name", "Name" and "NAME" all reach the same column;
        ' rs("name") is the default-item form of Fields.
        Assert.Equal("a", rs("name").Value)
        rs.MoveLast()
        Assert.Equal("c", rs.Fields("NAME").Value)
        rs.MoveNext()
        Assert.True(rs.EOF)
        ' Moving past the last row sets EOF, and a further MoveNext raises 3021 instead of moving.
        Assert.Equal(3021, DaoErr(Sub() rs.MoveNext()))
        rs.MoveFirst()
        rs.MoveNext()
        ' After Delete the cursor stays on the removed row "b": RecordCount drops from 3 to 2 at
        ' once, and field reads raise 3021 until the cursor moves.
        rs.Delete()
        Assert.Equal(2, rs.RecordCount)
        Assert.Equal(3021, DaoErr(Function() rs.Fields("Name").Value))
        rs.MoveFirst()
        Dim names As New List(Of String)
        ' Each pass deletes the current row and returns to the first, collecting "a" then "c" and
        ' ending with BOF and EOF both true.
        Do While Not rs.EOF
            names.Add(rs.Fields("Name").Value)
            rs.Delete()
            rs.MoveFirst()
        Loop
        Assert.Equal({"a", "c"}, names)
        Assert.True(rs.BOF And rs.EOF)
        Assert.Equal(0, db.OpenRecordset("T").RecordCount)
        db.Close()
    End Sub

    <Fact>
    Public Sub GuidSpellingsInAndOut()
        Dim db = NewDb("CREATE TABLE G (ID GUID, Tag TEXT(10))")
        Dim g = Guid.NewGuid()
        Dim upper = g.ToString().ToUpper()
        Dim rs = db.OpenRecordset("G")
        ' These are four spellings of one GUID: a lowercase braced literal, an uppercase one
        ' without the inner space, a bare string and a Guid value. Each is read back as "{guid
        ' {UPPER}}".
        For Each spelling As Object In {"{guid {" & g.ToString() & "}}", "{guid{" & upper & "}}", g.ToString(), g}
            rs.AddNew()
            rs.Fields("ID").Value = spelling
            rs.Fields("Tag").Value = spelling.GetType().Name
            Assert.Equal("{guid {" & upper & "}}", rs.Fields("ID").Value)
            rs.Update()
        Next
        rs.MoveFirst()
        ' Substring(7, 36) skips the 7-character "{guid {" prefix and takes the 36-character
        ' hyphenated GUID.
        Assert.Equal(upper, rs.Fields("ID").Value.ToString.Substring(7, 36))
        ' Both the braced literal and a quoted string match all four rows.
        Assert.Equal(4, db.OpenRecordset("select * from G where ID = {guid {" & g.ToString() & "}}").RecordCount)
        Assert.Equal(4, db.OpenRecordset("select * from G where ID = '" & g.ToString() & "'").RecordCount)
        db.Close()
    End Sub

    <Fact>
    Public Sub AddNewEditUpdateDeleteWriteBack()
        Dim db = NewDb("CREATE TABLE Trans (ID COUNTER, Account LONG, Amount CURRENCY, PostDate DATETIME, Paid YESNO DEFAULT 0, Memo TEXT(30))")
        Dim rs = db.OpenRecordset("Trans")
        rs.AddNew()
        ' AddNew fills the COUNTER before Update, so ID reads 1 here and 2 on the next AddNew.
        Assert.Equal(1, rs.Fields("ID").Value)
        ' Values are coerced to their column types: "4000" reads back as 4000 from LONG, 12.5 as
        ' 12.5D from CURRENCY, and -1 as True from YESNO.
        rs.Fields("Account").Value = "4000"
        rs.Fields("Amount").Value = 12.5
        rs.Fields("PostDate").Value = New Date(2008, 3, 1)
        rs.Fields("Paid").Value = -1
        rs.Update(DAO.UpdateCriteriaEnum.dbUpdateRegular, False)
        rs.AddNew()
        Assert.Equal(2, rs.Fields("ID").Value)
        ' The YESNO column's DEFAULT 0 shows as False in a new row before any assignment.
        Assert.Equal(False, rs.Fields("Paid").Value)
        ' Assigning a Field stores its Value, so ID 2 lands in the TEXT column and is read later
        ' as "2".
        rs.Fields("Memo").Value = rs.Fields("ID")
        rs.Update(DAO.dbUpdateRegular)
        Assert.Equal(2, rs.RecordCount)

        rs = db.OpenRecordset("select * from Trans where Paid = True")
        Assert.Equal(1, rs.RecordCount)
        Assert.Equal(4000, rs.Fields("Account").Value)
        Assert.Equal(12.5D, rs.Fields("Amount").Value)
        Assert.Equal(New Date(2008, 3, 1), rs.Fields("PostDate").Value)
        Assert.Equal(True, rs.Fields("Paid").Value)
        Assert.True(IsDBNull(rs.Fields("Memo").Value))
        ' Writing a field without Edit or AddNew raises 3020, while Edit then Update writes the
        ' value and shows it at once.
        Assert.Equal(3020, DaoErr(Sub() rs.Fields("Memo").Value = "x"))
        rs.Edit()
        rs.Fields("Memo").Value = "edited"
        rs.Update()
        Assert.Equal("edited", rs.Fields("Memo").Value)

        ' #3/1/2008# is read month first, matching New Date(2008, 3, 1); Delete through this query
        ' removes the row from the table.
        rs = db.OpenRecordset("select * from Trans where PostDate = #3/1/2008#")
        Assert.Equal("edited", rs.Fields("Memo").Value)
        rs.Delete()
        rs = db.OpenRecordset("Trans")
        Assert.Equal(1, rs.RecordCount)
        Assert.Equal("2", rs.Fields("Memo").Value)
        db.Close()
    End Sub

    <Fact>
    Public Sub FindFirstNoMatchIndexAndQueryDefParameters()
        Dim db = NewDb("CREATE TABLE Tenant (ID COUNTER, DisplayName TEXT(30), Group_ID TEXT(10))")
        db.Execute("CREATE INDEX DisplayName ON Tenant (DisplayName)")
        For Each n In {"Smith", "O'Brien", "Adams", "smith"}
            db.Execute("INSERT INTO Tenant (DisplayName, Group_ID) VALUES ('" & n.Replace("'", "''") & "', 'G1')")
        Next
        Dim rs = db.OpenRecordset("Tenant")
        ' Text criteria ignore case: 'SMITH' finds ID 1, FindNext moves on to "smith" at ID 4, and
        ' a miss sets NoMatch.
        rs.FindFirst("DisplayName ='SMITH'")
        Assert.False(rs.NoMatch)
        Assert.Equal(1, rs.Fields("ID").Value)
        rs.FindNext("DisplayName ='SMITH'")
        Assert.Equal(4, rs.Fields("ID").Value)
        rs.FindFirst("DisplayName ='" & Replace("O'Brien", "'", "''") & "'")
        Assert.Equal(2, rs.Fields("ID").Value)
        rs.FindFirst("DisplayName ='Nobody'")
        Assert.True(rs.NoMatch)
        ' Setting Index reorders the table recordset by that index, leaving "Adams" current.
        rs.Index = "DisplayName"
        Assert.Equal("Adams", rs.Fields("DisplayName").Value)

        ' pGroupID is declared in PARAMETERS and pName only appears bracketed, yet both become
        ' Parameters; opening before they have values raises 3061.
        Dim qd = db.CreateQueryDef("", "PARAMETERS pGroupID Text ( 255 ); Select * from Tenant where Group_ID = pGroupID and DisplayName <> [pName]")
        Assert.Equal(3061, DaoErr(Sub() qd.OpenRecordset()))
        qd.Parameters("pGroupID").Value = "g1"
        qd.Parameters("pName").Value = "adams"
        ' "g1" matches 'G1' regardless of case and "adams" excludes Adams, leaving 3 of the 4
        ' rows.
        Assert.Equal(3, qd.OpenRecordset().RecordCount)
        qd.Close()
        db.Close()
    End Sub

    <Fact>
    Public Sub TableDefsFieldsAndDdl()
        Dim db = NewDb("CREATE TABLE Checkbook (Check_Book_Id TEXT(2), Name MEMO, Balance CURRENCY, ID COUNTER, Active YESNO)")
        db.Execute("CREATE TABLE MSysStuff (x LONG)")
        ' The MSysStuff table is left out of TableDefs, so Count stays 1.
        Assert.Equal(1, db.TableDefs.Count)
        Dim fields = db.TableDefs("checkbook").Fields
        Dim names As New List(Of String)
        For Each f As DAO.Field In fields
            names.Add(f.Name)
        Next
        ' Fields come back in CREATE TABLE order, and the "checkbook" lookup ignores case.
        Assert.Equal({"Check_Book_Id", "Name", "Balance", "ID", "Active"}, names)
        Assert.Equal(CShort(10), fields("Check_Book_Id").Type)
        Assert.Equal(2, fields("Check_Book_Id").Size)
        Assert.Equal({12, 5, 4, 1}, {CInt(fields(1).Type), CInt(fields(2).Type), CInt(fields(3).Type), CInt(fields(4).Type)})
        ' A missing name raises 3265 from the TableDefs collection but 3078 from OpenRecordset.
        Assert.Equal(3265, DaoErr(Function() db.TableDefs("Missing")))
        Assert.Equal(3078, DaoErr(Function() db.OpenRecordset("Missing")))

        Dim td = db.CreateTableDef("Merge")
        td.Fields.Append(td.CreateField("Tenant Name", DAO.DataTypeEnum.dbText, 40))
        td.Fields.Append(td.CreateField("Order", DAO.DataTypeEnum.dbLong, 0))
        td.Fields.Append(td.CreateField("ID", DAO.DataTypeEnum.dbLong, 0))
        db.TableDefs.Append(td)
        Assert.Equal(2, db.TableDefs.Count)
        Dim rs = db.OpenRecordset("Merge")
        rs.AddNew()
        rs.Fields("Tenant Name").Value = "Adams"
        rs.Update()
        ' A TableDef built from CreateField calls and appended can be used at once and keeps the
        ' size of 40 given to its text field.
        Assert.Equal(40, db.TableDefs("Merge").Fields("Tenant Name").Size)
        db.Execute("INSERT INTO Checkbook (Check_Book_Id, Name) VALUES ('A1', 'Adams')")
        Dim joined = db.OpenRecordset("select * from Checkbook inner join Merge on Checkbook.Name = Merge.[Tenant Name]")
        ' In the join, Name appears in only one table and keeps its plain name, while ID exists in
        ' both and is qualified; Merge's three fields follow Checkbook's five, so Merge.ID sits at
        ' position 7.
        Assert.Equal({"Name", "Checkbook.ID", "Merge.ID"}, {joined.Fields(1).Name, joined.Fields(3).Name, joined.Fields(7).Name})
        ' The path is read before Close, and CompactDatabase writes the closed file to a new path
        ' whose copy still holds the Merge row.
        Dim file = db.Name
        db.Close()

        Dim copy = Path.Combine(dir, "compact.mdb")
        engine.CompactDatabase(file, copy)
        Assert.Equal("Adams", engine.OpenDatabase(copy).OpenRecordset("Merge").Fields(0).Value)
    End Sub
End Class
