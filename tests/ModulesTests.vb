Imports BRIDEVIK

''' <summary>
''' The rules of BRIDEVIK's general helpers (modGeneral, modGLFunctions, modUserFields) on a
''' database made from Model.sql, the script of System\Model.mdb, through the Jet stand-in. They set
''' the program's globals (gBRIDEVIKDatabase, ...), so they run in one collection with any other
''' test that does.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class ModulesTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temporary folder under a fresh GUID, so no two runs share a
    ''' database file; Dispose removes the folder and everything in it.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "modtest-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The checkbook ID that the constructor's CheckBook row and every AddTrans row carry; Prop is
    ''' the property AddTrans uses when none is passed.
    ''' </summary>
    Private ReadOnly Group As Guid = Guid.NewGuid()
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    ''' <summary>
    ''' Opened in the constructor to seed rows and read results back; Dispose closes it before
    ''' deleting the folder that holds the file.
    ''' </summary>
    Private ReadOnly Db As DAO.Database

    ''' <summary>
    ''' The compiler fills here with this source file's own path, so Model.sql is found relative to
    ''' the test sources whatever the working directory; callers pass no argument.
    ''' </summary>
    Private Shared Function ModelSql(<Runtime.CompilerServices.CallerFilePath> Optional ByVal here As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(here), "..", "003_BRIDEVIK", "data", "System", "Model.sql")
    End Function

    Public Sub New()
        Directory.CreateDirectory(Dir)
        Dim file = Path.Combine(Dir, "data.mdb")
        ' MakeDb.Main builds data.mdb from the script and returns 0 on success; any other result
        ' fails the constructor, so no test runs on a half-made database.
        Assert.Equal(0, MakeDb.Main({ModelSql(), file}))
        ' The helpers read these globals rather than taking a connection, so they must be set
        ' before any helper is called.
        modGeneral.gBRIDEVIKDatabase = file
        modGeneral.DataConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & file & "';Jet OLEDB:System Database=system.mdw"
        modGeneral.gUser.Name = "Tester"
        Db = New DAO.DBEngine().OpenDatabase(file)
        ' Seeds one checkbook with its default accounts and account ranges; GetIncomeTotal and
        ' GetExpenseTotal below agree with 4100 falling in 4000–4999 and 5100 in 5000–5999.
        Db.Execute("INSERT INTO CheckBook (ID, Acct_Cash, Acct_Rent_Income, Acct_Pet_Cln_Deposit, Acct_Curr_Earnings, Acct_Retained, " &
                   "Acct_Retained_Deposits, Assets_Low, Assets_High, Liab_Low, Liab_High, Equity_Low, Equity_High, Income_Low, Income_High, " &
                   "Expense_Low, Expense_High, Fiscal_Begin) VALUES ('" & Group.ToString & "', '1010', '4100', '2300', '3900', '3800', '4900', " &
                   "'1000', '1999', '2000', '2999', '3000', '3999', '4000', '4999', '5000', '5999', #1/1/2024#)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Close()
        Directory.Delete(Dir, True)
    End Sub

    ''' <summary>
    ''' Passing no property, or Guid.Empty, files the row under Me.Prop; day goes into a Jet #...#
    ''' literal, so it is written month/day/year.
    ''' </summary>
    Private Sub AddTrans(ByVal account As String, ByVal day As String, ByVal debit As Decimal, ByVal credit As Decimal, Optional ByVal prop As Guid = Nothing, Optional ByVal source As String = "CD")
        Db.Execute("INSERT INTO Trans (ID, Group_id, Property_Id, Account, Trans_Date, Source_Cd, Debit, Credit) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & If(prop = Guid.Empty, Me.Prop, prop).ToString & "', '" & account & "', #" & day & "#, '" & source & "', " & debit & ", " & credit & ")")
    End Sub

    <Fact>
    Public Sub DefaultAccountsByAcctType()
        Assert.Equal("1010", GetDefaultAccount(Group, AcctType.Cash))
        ' The import's names and the program's names of one default read the same column.
        Assert.Equal("4100", GetDefaultAccount(Group, AcctType.Rent))
        ' Rent and Income both give 4100, the Acct_Rent_Income value.
        Assert.Equal("4100", GetDefaultAccount(Group, AcctType.Income))
        ' Cleaning gives 2300, the Acct_Pet_Cln_Deposit value.
        Assert.Equal("2300", GetDefaultAccount(Group, AcctType.Cleaning))
        ' SecDepRet gives 4900, the Acct_Retained_Deposits value.
        Assert.Equal("4900", GetDefaultAccount(Group, AcctType.SecDepRet))
        ' Retained earnings and current earnings are two accounts.
        Assert.Equal("3800", GetDefaultAccount(Group, AcctType.RetainedEarnings))
        ' RetEarnings gives Acct_Curr_Earnings (3900), not Acct_Retained (3800).
        Assert.Equal("3900", GetDefaultAccount(Group, AcctType.RetEarnings))
        ' DAO hands the checkbook's ID out as "{guid {...}}" text, which is taken too.
        Assert.Equal("1010", GetDefaultAccount("{guid {" & Group.ToString.ToUpper & "}}", AcctType.Cash))
        ' An unknown checkbook yields an empty string rather than an error.
        Assert.Equal("", GetDefaultAccount(Guid.NewGuid, AcctType.Cash))
    End Sub

    <Fact>
    Public Sub BalancesOverAPeriod()
        ' A second property, so the property filter in GetBalance has something to leave out.
        Dim other = Guid.NewGuid
        AddTrans("1010", "1/1/2024", 500, 0, source:="BF")
        AddTrans("1010", "1/15/2024", 200, 0)
        AddTrans("1010", "1/31/2024", 0, 50, other)
        AddTrans("1010", "2/1/2024", 1000, 0)
        AddTrans("4100", "1/20/2024", 0, 300)
        AddTrans("5100", "1/21/2024", 120, 20)
        ' Debits less credits from the first to the last day (credits less debits for income and equity), both included; the balance forward only when asked for.
        Assert.Equal(650D, GetBalance(#1/1/2024#, #1/31/2024 3:00:00 PM#, True, "1010", Group, Guid.Empty, False))
        ' Without the balance forward: 200 − 50 = 150.
        Assert.Equal(150D, GetBalance(#1/1/2024#, #1/31/2024#, False, "1010", Group, Guid.Empty, False))
        ' Only Prop's rows: 500 + 200 = 700, the other property's credit of 50 dropped; the
        ' account is also accepted as the number 1010.
        Assert.Equal(700D, GetBalance(#1/1/2024#, #1/31/2024#, True, 1010, Group, Prop, False))
        ' 4100 counts credits less debits, giving +300; Nothing for the property, like Guid.Empty,
        ' takes all properties.
        Assert.Equal(300D, GetBalance(#1/1/2024#, #1/31/2024#, True, "4100", Group, Nothing, False))
        ' Income counts credits, expenses debits.
        Assert.Equal(300D, modGLFunctions.GetIncomeTotal(#1/1/2024#, #1/31/2024#, Group, Prop))
        ' 5100 counts debits less credits: 120 − 20 = 100.
        Assert.Equal(100D, modGLFunctions.GetExpenseTotal(#1/1/2024#, #1/31/2024#, Group, Prop))
        ' The month's starting balance: everything before February.
        Assert.Equal(650D, modGLFunctions.GetStartTotal(#2/20/2024#, 1010, Group.ToString, Guid.Empty.ToString))
        ' A journal entry is posted at once, each side through the DataSet.
        Dim ds As New _2008dataDataSet
        ' True posts the 25 as a debit, taking 1010 from 650 to 675.
        Assert.True(CreateJournalEntry("1010", 25D, "Interest Earned", True, #1/10/2024#, Group, Prop, ds))
        ' The credit to 4200 raises the income total from 300 to 325.
        Assert.True(CreateJournalEntry("4200", 25D, "Interest Earned", False, #1/10/2024#, Group, Prop, ds))
        Assert.Equal(675D, GetBalance(#1/1/2024#, #1/31/2024#, True, "1010", Group, Guid.Empty, False))
        Assert.Equal(325D, modGLFunctions.GetIncomeTotal(#1/1/2024#, #1/31/2024#, Group, Prop))

        ' A starting balance takes the account's natural side and replaces the one of that date.
        Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Fiscal_Start_Balance) VALUES ('" & Group.ToString & "', '" & Prop.ToString & "', '2100', 0)")
        Assert.True(CreateStartingJE(Group, Prop, "2100", 400D, #1/1/2025#))
        ' A second entry on the same date replaces the first, so only 250 remains, not 650.
        Assert.True(CreateStartingJE(Group, Prop, "2100", 250D, #1/1/2025#))
        ' 2100 lies in the liability range and takes a credit; GetBalance still reports debits
        ' less credits, hence −250.
        Assert.Equal(-250D, GetBalance(#1/1/2025#, #1/1/2025#, True, "2100", Group, Prop, False))
        ' Without the balance forward the result is 0, so the starting entry counts only as
        ' balance forward.
        Assert.Equal(0D, GetBalance(#1/1/2025#, #1/1/2025#, False, "2100", Group, Prop, False))
        Assert.Equal(250D, CDec(Db.OpenRecordset("SELECT Fiscal_Start_Balance FROM GLAccts WHERE Account = '2100'").Fields("Fiscal_Start_Balance").Value))
        ' A cash account takes the debit side, so 80 shows as +80 over the year.
        Assert.True(CreateStartingJE(Group, Prop, "1010", 80D, #1/1/2025#))
        Assert.Equal(80D, GetBalance(#1/1/2025#, #12/31/2025#, True, "1010", Group, Prop, False))
    End Sub

    <Fact>
    Public Sub MonthAndQuarterDates()
        ' The time of day is dropped.
        Assert.Equal(#2/1/2024#, StartOfMonth(#2/17/2024 10:30:00 AM#))
        Assert.Equal(#2/1/2024#, FirstOfMonth(#2/29/2024#))
        ' Leap year: February 2024 ends on the 29th.
        Assert.Equal(#2/29/2024#, EndOfMonth(#2/3/2024#))
        ' A date already at month end comes back unchanged.
        Assert.Equal(#12/31/2023#, EndOfMonth(#12/31/2023#))
        Assert.Equal(#10/1/2024#, StartOfQuarter(#11/30/2024#))
        ' March 31 still belongs to the quarter starting January 1.
        Assert.Equal(#1/1/2024#, StartOfQuarter(#3/31/2024#))
        Assert.Equal("January", GetMonth(1))
        Assert.Equal("Dec", GetMonth(12).Substring(0, 3))
        Assert.Equal("September", GetMonthName(#9/5/2024#))
    End Sub

    <Fact>
    Public Sub NextCheckNumbersAndPostStatus()
        ' A cash account without check settings starts at 1000.
        Assert.Equal(1000L, GetNextCheckNumber(Group, "1010"))
        ' Using check 1005 makes 1006 the next one, for that cash account only.
        UpdateCheckNumber(Group, "1010", 1005)
        ' Using 1005 makes 1006 next.
        Assert.Equal(1006L, GetNextCheckNumber(Group, "1010"))
        ' Another cash account still starts at 1000.
        Assert.Equal(1000L, GetNextCheckNumber(Group, "1020"))
        UpdateCheckNumber(Group, "1010", 1010)
        ' A later check, 1010, moves the next number on to 1011.
        Assert.Equal(1011L, GetNextCheckNumber(Group, "1010"))

        Dim check = Guid.NewGuid
        Db.Execute("INSERT INTO Checks (ID, Group_Id, PostStatus, Post_date) VALUES ('" & check.ToString & "', '" & Group.ToString & "', 0, #3/1/2024#)")
        ' The ID goes in as text with a dated time; the check below compares Post_date with
        ' midnight, so the time is not kept.
        SetPostStatus(check.ToString, 1, #4/2/2024 9:00:00 AM#)
        Dim rs = Db.OpenRecordset("SELECT PostStatus, Post_date FROM Checks")
        Assert.Equal(1, CInt(rs.Fields("PostStatus").Value))
        Assert.Equal(#4/2/2024#, CDate(rs.Fields("Post_date").Value))
        ' Without a date only the status changes.
        SetPostStatus(check, 2)
        rs = Db.OpenRecordset("SELECT PostStatus, Post_date FROM Checks")
        Assert.Equal(2, CInt(rs.Fields("PostStatus").Value))
        Assert.Equal(#4/2/2024#, CDate(rs.Fields("Post_date").Value))
    End Sub

    <Fact>
    Public Sub GetNameAndParentOnBothKindsOfPath()
        Assert.Equal("Rentals 2024.mdb", GetName("C:\Data\BRIDEVIK\Rentals 2024.mdb"))
        Assert.Equal("Rentals 2024.mdb", GetName("/home/user/BRIDEVIK/Rentals 2024.mdb"))
        Assert.Equal("Rentals.mdb", GetName("Rentals.mdb"))
        ' A trailing separator is ignored, so the parent of BRIDEVIK is returned.
        Assert.Equal("C:\Data", GetParentPath("C:\Data\BRIDEVIK\"))
        Assert.Equal("/home/user", GetParentPath("/home/user/BRIDEVIK"))
    End Sub

    <Fact>
    Public Sub PluralizeByCount()
        Assert.Equal(" record", Pluralize(" record", 1))
        Assert.Equal(" records", Pluralize(" record", 0))
        ' Any count other than 1 appends "s".
        Assert.Equal("Charges", Pluralize("Charge", 12))
    End Sub

    <Fact>
    Public Sub InitPathsFindsTheLaidOutFolders()
        ' Lays out an install tree under the test folder, with bin beside the data folders.
        Dim app = Path.Combine(Dir, "app")
        For Each folder In {"bin", "System", "Reports", "Templates", "Documents", "Backups", "Archives"}
            Directory.CreateDirectory(Path.Combine(app, folder))
        Next
        ' InitPaths expects System\Model.mdb and ticklers.mdb, so the test database is copied
        ' under both names.
        File.Copy(modGeneral.gBRIDEVIKDatabase, Path.Combine(app, "System", "Model.mdb"))
        File.Copy(modGeneral.gBRIDEVIKDatabase, Path.Combine(app, "System", "ticklers.mdb"))

        ' With no backup path set, InitPaths settles on app\Backups, checked at the end.
        BRIDEVIK.My.MySettings.Default.BackupPath = ""
        ' Given the bin folder, InitPaths takes its parent as the base path.
        InitPaths(Path.Combine(app, "bin"))
        Assert.Equal(app, guBasePath)
        Assert.True(File.Exists(Path.Combine(guSystemPath, "Model.mdb")))
        Assert.True(File.Exists(guTicklerPath))
        ' guDataPath is checked alongside the laid-out folders and must exist after InitPaths.
        For Each folder In {guReportsPath, guTemplatePath, guDocumentationPath, guBackupPath, guArchivesPath, guDataPath}
            Assert.True(Directory.Exists(folder), folder)
        Next
        Assert.Equal(Path.Combine(app, "Backups"), guBackupPath)
    End Sub
End Class
