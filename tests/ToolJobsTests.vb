Imports System.Linq
Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The Tools and Help jobs through BRIDEVIK's own main window, forms and routines,
''' on a database made from Model.sql with one checkbook and two tenants, opened as File > Open
''' does (frmMain.ValidateDatabase), and a ticklers database made from ticklers.sql. Needs a display.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class ToolJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "tooltest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly DbFile As String
    Private Const Group As String = "11111111-1111-1111-1111-111111111111"
    Private Const Gone As String = "44444444-4444-4444-4444-444444444444"
    Private Const Other As String = "66666666-6666-6666-6666-666666666666"

    ' Oak Street with an active tenant and an inactive one (Status 3) holding a charge.
    Private Shared ReadOnly Seed() As String = {
        "INSERT INTO CheckBook (ID, CheckBook_Name, Business, Accounting_Method, Fiscal_Yr_Start_Mo, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, Date_Update) " &
            "VALUES ('" & Group & "', 'Oak Street', 0, 0, 1, 2026, #1/1/2026#, #12/31/2026#, #12/31/2025#, #1/2/2026#)",
        "INSERT INTO Property (ID, Group_Id, Property_Name, Date_Update) VALUES ('22222222-2222-2222-2222-222222222222', '" & Group & "', 'Oak Apartments', #1/2/2026#)",
        "INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Nbr, DisplayName, Status, Current_Balance, NoLateFee, Date_Last_Charge, Date_Update) VALUES ('33333333-3333-3333-3333-333333333333', '" & Group & "', " &
            "'22222222-2222-2222-2222-222222222222', '101', 'Ann Smith', 1, 150, True, #11/15/2026#, #1/2/2026#)",
        "INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Nbr, DisplayName, Status, Current_Balance, Date_Update) VALUES ('" & Gone & "', '" & Group & "', " &
            "'22222222-2222-2222-2222-222222222222', '102', 'Bob Gone', 3, 0, #1/2/2026#)",
        "INSERT INTO TCharge (ID, Group_Id, Tenant_ID, Description, Charge) VALUES ('99999999-9999-9999-9999-999999999999', '" & Group & "', '" & Gone & "', 'Parking', 25)",
        "INSERT INTO Owner (ID, Group_Id, Name, City) VALUES ('55555555-5555-5555-5555-555555555555', '" & Group & "', 'Pat Owner', 'Salem')",
        "INSERT INTO Owner_Property (Group_ID, Property_ID, Owner_ID, Interest_in_Property) VALUES ('" & Group & "', '22222222-2222-2222-2222-222222222222', '55555555-5555-5555-5555-555555555555', 100)",
        "UPDATE dbDefault SET Last_CkBook = 'Oak Street', PostingDate = #12/15/2026#"}

    Public Sub New()
        DbFile = NewProgramDatabase(Dir, Seed)
        Directory.CreateDirectory(guArchivesPath)
        Diagnostics.Process.Start("ln", "-s System """ & Path.Combine(guBasePath, "system") & """").WaitForExit()
        Diagnostics.Process.Start("ln", "-s Model.mdb """ & Path.Combine(guSystemPath, "model.mdb") & """").WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
        gBRIDEVIKDatabase = ""
        Directory.Delete(Dir, True)
    End Sub

    Private Shared Function Count(ByVal file As String, ByVal sql As String) As Integer
        Dim db = New DAO.DBEngine().OpenDatabase(file)
        Dim rs = db.OpenRecordset(sql)
        Count = rs.RecordCount
        rs.Close()
        db.Close()
    End Function

    ' Tools > Archive > Inactive Tenants moves Bob Gone, his charge and his alternate contact into
    ' the archive; Tools > Retrieve > Inactive Tenants brings the same rows back.
    <Fact>
    Public Sub ArchiveThenRetrieveGivesBackTheSameTenant()
        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        db.Execute("INSERT INTO TenantAlternates (ID, Tenant_ID, Group_Id, Name) VALUES ('77777777-7777-7777-7777-777777777777', '" & Gone & "', '" & Group & "', 'Carol Gone')")
        db.Close()
        Dim arc = Shown(BRIDEVIK.My.MyProject.Forms.frmArchive)
        ' Retrieve reads the archive beside the program's own folder.
        Dim archive = Path.Combine(GetParentPath(BRIDEVIK.My.MyProject.Application.Info.DirectoryPath), "Archives", "Tenant Archive.arc")
        Directory.CreateDirectory(Path.GetDirectoryName(archive))
        Try
            arc.txtArchiveLocation.Text = archive
            arc.btnOk.PerformClick()
            Assert.Equal("Archive function complete.", arc.lblStatus.Text)
            Assert.Equal(0, Count(DbFile, "SELECT * FROM Tenant WHERE Status = 3"))
            Assert.Equal(0, Count(DbFile, "SELECT * FROM TCharge"))
            Assert.Equal(1, Count(DbFile, "SELECT * FROM Tenant"))
            Assert.Equal(1, Count(archive, "SELECT * FROM Tenant WHERE DisplayName = 'Bob Gone'"))
            Assert.Equal(1, Count(archive, "SELECT * FROM TenantAlternates WHERE Name = 'Carol Gone'"))

            Dim ret = Shown(BRIDEVIK.My.MyProject.Forms.frmRetrieve)
            Assert.Equal(1, ret.DataGridView1.Rows.Count)
            ret.Button2.PerformClick()
            ret.btnOk.PerformClick()
            Assert.Equal(1, Count(DbFile, "SELECT * FROM Tenant WHERE DisplayName = 'Bob Gone' AND Status = 3 AND Unit_Nbr = '102'"))
            Assert.Equal(1, Count(DbFile, "SELECT * FROM TCharge WHERE Description = 'Parking' AND Charge = 25"))
            Assert.Equal(1, Count(DbFile, "SELECT * FROM TenantAlternates WHERE Name = 'Carol Gone'"))
        Finally
            File.Delete(archive)
        End Try
    End Sub

    ' A second archive of inactive tenants into the same file adds to it: the tenant archived
    ' first stays in the archive.
    <Fact>
    Public Sub SecondArchiveKeepsTheTenantsArchivedFirst()
        Dim archive = Path.Combine(guArchivesPath, "Tenant Archive.arc")
        For Each name In {"Bob Gone", "Ann Smith"}
            Call New DAO.DBEngine().OpenDatabase(DbFile).Execute("UPDATE Tenant SET Status = 3 WHERE DisplayName = '" & name & "'")
            Dim arc = Shown(BRIDEVIK.My.MyProject.Forms.frmArchive)
            arc.txtArchiveLocation.Text = archive
            arc.btnOk.PerformClick()
            Assert.Equal("Archive function complete.", arc.lblStatus.Text)
        Next
        Assert.Equal(2, Count(archive, "SELECT * FROM Tenant"))
    End Sub

    ' Error path: with no inactive tenant, the archive reports failure, stays open and the tenants stay.
    <Fact>
    Public Sub ArchiveWithNoInactiveTenantFails()
        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        db.Execute("UPDATE Tenant SET Status = 1")
        db.Close()
        Dim arc = Shown(BRIDEVIK.My.MyProject.Forms.frmArchive)
        arc.txtArchiveLocation.Text = Path.Combine(guArchivesPath, "Tenant Archive.arc")
        arc.btnOk.PerformClick()
        Assert.Equal("Archiving function failed.", arc.lblStatus.Text)
        Assert.Equal(2, Count(DbFile, "SELECT * FROM Tenant"))
    End Sub

    ' An error written by the handler shows in Help > Error Log.
    <Fact>
    Public Sub ErrorLogShowsTheLastError()
        Dim log = Path.Combine(GetParentPath(BRIDEVIK.My.MyProject.Application.Info.DirectoryPath), "system", "errors.log")
        Directory.CreateDirectory(Path.GetDirectoryName(log))
        ' The handler writes errors.log and the form reads Errors.log: the build links the two.
        Diagnostics.Process.Start("ln", "-sfn errors.log """ & Path.Combine(Path.GetDirectoryName(log), "Errors.log") & """").WaitForExit()
        Try
            writeErrorfile(New InvalidOperationException("Posting period is closed"))
            Dim form = Shown(BRIDEVIK.My.MyProject.Forms.frmErrors)
            Assert.Equal(1, form.ListBox1.Items.Count)
            Assert.Contains("Posting period is closed", form.ListBox1.Items(0).ToString)
        Finally
            File.Delete(log)
        End Try
    End Sub

    ' Tools > Ticklers, New, weekly on Tuesday and Thursday from Tuesday 12/15/2026 until
    ' 1/15/2027: the tickler itself and one row per later Tuesday (4) and Thursday (5), each
    ' with the typed title and the assignee.
    <Fact>
    Public Sub WeeklyTicklerSavesOneRowPerDate()
        Dim t = Shown(New frmTicklers)
        t.BindingNavigatorAddNewItem.PerformClick()
        t.TitleTextBox.Text = "Weekly rounds"
        t.DateTimePicker1.Value = #12/15/2026#
        t.CheckBox1.Checked = True
        t.cmbOccur.SelectedIndex = 2
        t.ckThursday.Checked = True
        t.DateTimePicker3.Value = #1/15/2027#
        t.BindingNavigatorSaveItem.PerformClick()
        Assert.Equal(10, Count(guTicklerPath, "SELECT * FROM Tickler WHERE Title = 'Weekly rounds' AND Assigned_to > ''"))
        For Each d In {#12/15/2026#, #12/17/2026#, #12/22/2026#, #12/24/2026#, #12/29/2026#, #12/31/2026#, #1/5/2027#, #1/7/2027#, #1/12/2027#, #1/14/2027#}
            Assert.Equal(1, Count(guTicklerPath, "SELECT * FROM Tickler WHERE Date_Event = #" & d.ToString("M/d/yyyy") & "#"))
        Next
        ' The Time box (CheckBox1) goes with every row of the series, the alarm box (off) with none.
        Assert.Equal(10, Count(guTicklerPath, "SELECT * FROM Tickler WHERE Title = 'Weekly rounds' AND SpecificTime = True AND Use_Banner = False"))
        ' Monthly on the first Sunday from Sunday 1/4/2026 until 3/31/2026: February and March 2026
        ' begin on a Sunday, so the first Sunday is the 1st.
        t.BindingNavigatorAddNewItem.PerformClick()
        t.TitleTextBox.Text = "Rent check"
        t.DateTimePicker1.Value = #1/4/2026#
        t.cmbOccur.SelectedIndex = 3
        t.RadioButton2.Checked = True
        t.DateTimePicker3.Value = #3/31/2026#
        t.BindingNavigatorSaveItem.PerformClick()
        Assert.Equal(3, Count(guTicklerPath, "SELECT * FROM Tickler WHERE Title = 'Rent check'"))
        For Each d In {#1/4/2026#, #2/1/2026#, #3/1/2026#}
            Assert.Equal(1, Count(guTicklerPath, "SELECT * FROM Tickler WHERE Title = 'Rent check' AND Date_Event = #" & d.ToString("M/d/yyyy") & "#"))
        Next
    End Sub

    ' A reminder due today with its alarm on pops up, also under a day-first regional setting;
    ' Mark as Done and closing save it done, and the main window's reminders show it done.
    <Fact>
    Public Sub AlarmMarkAsDoneCompletesTheReminder()
        Dim db = New DAO.DBEngine().OpenDatabase(guTicklerPath)
        db.Execute("INSERT INTO Tickler (Date_Event, Title, Use_Banner, Completed) VALUES (#" & Now.ToString("M/d/yyyy") & "#, 'Call Ann', True, False)")
        db.Close()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Dim alarm As frmAlarm
        Try
            alarm = Shown(New frmAlarm)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal(1, alarm.TicklerDataGridView.Rows.Count)
        alarm.Button1.PerformClick()
        alarm.Button4.PerformClick()
        alarm.Close()
        Assert.Equal(1, Count(guTicklerPath, "SELECT * FROM Tickler WHERE Title = 'Call Ann' AND Completed = True"))
        Assert.Single(Main.TicklersDataSet1.Tickler.Select("Title = 'Call Ann' AND Completed = True"))
    End Sub

    ' Tenant, an existing letter, all statuses, Finish: Word merges one page per tenant, with the
    ' fields named Table_Field, also for tenants without an alternate contact, and the numbers, dates
    ' and yes/no values as the tenant holds them; an owner's merge database holds the owner-property
    ' fields and the property's name, filled, under their own table's name.
    <Fact>
    Public Sub MailMergeDatabaseHoldsEachTenantsFields()
        Directory.CreateDirectory(Path.Combine(guBasePath, "Documents", "Temp"))
        Dim letter = Path.Combine(Dir, "Balance.Doc")
        File.WriteAllText(letter, "«Tenant_DisplayName» («Tenant_Unit_Nbr», «Property_Property_Name»): «Tenant_Status», «Tenant_Current_Balance», «Tenant_NoLateFee», «Tenant_Date_Last_Charge».")
        Dim mm = Shown(New frmMailMerge)
        Dim press = Sub(text As String) mm.WizardTemplate1.Controls.OfType(Of Button).First(Function(b) b.Text = text).PerformClick()
        mm.btnTenant.Checked = True
        press("Next >")
        mm.TextBox1.Text = letter
        press("Next >")
        mm.cmbStatus.SelectedItem = "All"
        press("Finish")
        Dim merged = File.ReadAllText(Path.Combine(Dir, "Balance-Merged.Doc")).Split(ChrW(12))
        Assert.Equal(2, merged.Length)
        Assert.Contains(merged, Function(p) p.StartsWith("Ann Smith (101, Oak Apartments): 1, 150, True, 11/15/2026"))
        Assert.Contains("Bob Gone (102, Oak Apartments): 3, 0, False, .", merged)
        Dim merge = Path.Combine(Dir, "temp.mdb")
        ' Every listed tenant is drawn ticked; Bob Gone's box clicked off leaves him out, Ann Smith in.
        Dim tenants = mm.dgtenant.Rows.Cast(Of DataGridViewRow)
        Assert.All(tenants, Sub(r) Assert.True(r.Cells("chkTenant").FormattedValue))
        ClickCell(RowOf(mm.dgtenant, "DisplayName", "Bob Gone").Cells("chkTenant"))
        Assert.True(mm.BuildDatabase(DbFile, merge))
        Assert.Equal(1, Count(merge, "SELECT * FROM Merge"))
        Assert.Equal(1, Count(merge, "SELECT * FROM Merge WHERE Tenant_DisplayName = 'Ann Smith'"))
        mm.btnOwner.Checked = True
        Assert.True(mm.BuildDatabase(DbFile, merge))
        Assert.Equal(1, Count(merge, "SELECT * FROM Merge WHERE Owner_Name = 'Pat Owner' AND Owner_Property_Interest_in_Property = 100 AND Property_Property_Name = 'Oak Apartments'"))
        ' A new owner document takes the owners of the current property alone, not Pine Court's.
        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & Other & "', '" & Group & "', 'Pine Court')")
        db.Execute("INSERT INTO Owner (ID, Group_Id, Name) VALUES ('" & Other & "', '" & Group & "', 'Lee Other')")
        db.Execute("INSERT INTO Owner_Property (Group_ID, Property_ID, Owner_ID) VALUES ('" & Group & "', '" & Other & "', '" & Other & "')")
        db.Close()
        Dim fresh = Shown(New frmMailMerge)
        fresh.btnOwner.Checked = True
        Assert.True(fresh.BuildDatabase(DbFile, merge))
        Assert.Equal(1, Count(merge, "SELECT * FROM Merge"))
        Assert.Equal(1, Count(merge, "SELECT * FROM Merge WHERE Owner_Name = 'Pat Owner'"))
        ' A few hundred tenants take the bar part of the way, short of the Word step at 90.
        db = New DAO.DBEngine().OpenDatabase(DbFile)
        For i = 1 To 300
            db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, DisplayName, Status) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group & "', '22222222-2222-2222-2222-222222222222', 'Tenant " & i & "', 1)")
        Next
        db.Close()
        Dim many = Shown(New frmMailMerge)
        many.btnTenant.Checked = True
        Assert.True(many.BuildDatabase(DbFile, merge))
        Assert.Equal(302, Count(merge, "SELECT * FROM Merge"))
        Assert.InRange(many.ProgressBar1.Value, 11, 89)
        ' A checkbook with no property yet has no owner to merge, and says so by False.
        Main.PropertyBindingSource.Filter = "Property_Name = 'None'"
        Assert.False(fresh.BuildDatabase(DbFile, merge))
    End Sub

    ' Help > Error Log > Email sends the log as an attachment (Outlook stand-in).
    <Fact>
    Public Sub ErrorLogEmailAttachesTheLog()
        Dim outbox = Path.Combine(Dir, "outbox")
        Environment.SetEnvironmentVariable("OUTBOX", outbox)
        Dim enabled = BRIDEVIK.My.MySettings.Default.EmailEnabled, outlook = BRIDEVIK.My.MySettings.Default.UseOutlook
        BRIDEVIK.My.MySettings.Default.EmailEnabled = True
        BRIDEVIK.My.MySettings.Default.UseOutlook = True
        Dim log = Path.Combine(GetParentPath(BRIDEVIK.My.MyProject.Application.Info.DirectoryPath), "system", "errors.log")
        Directory.CreateDirectory(Path.GetDirectoryName(log))
        Try
            writeErrorfile(New InvalidOperationException("Posting period is closed"))
            Dim form = Shown(BRIDEVIK.My.MyProject.Forms.frmErrors)
            form.btnEmail.PerformClick()
            Dim mail = Application.OpenForms.OfType(Of frmEmail).Concat(Main.MdiChildren.OfType(Of frmEmail)).First
            ' Addresses typed in the address panel and put in its To and CC lists go too.
            For Each pick In {"pat.owner@example.com|Button5_Click", "ann.smith@example.com|Button6_Click"}
                mail.txtaddress.Text = pick.Split("|"c)(0)
                GetType(frmEmail).GetMethod(pick.Split("|"c)(1), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mail, {mail, EventArgs.Empty})
            Next
            mail.ToolStripButton1.PerformClick()
            Dim sent = File.ReadAllText(Directory.GetFiles(outbox, "*.eml").Single)
            Assert.Contains("Subject: Error Log Enclosed", sent)
            Assert.Contains("filename=errors.log", sent)
            Assert.Contains("pat.owner@example.com", sent)
            Assert.Contains("ann.smith@example.com", sent)
        Finally
            BRIDEVIK.My.MySettings.Default.EmailEnabled = enabled
            BRIDEVIK.My.MySettings.Default.UseOutlook = outlook
            Environment.SetEnvironmentVariable("OUTBOX", Nothing)
            File.Delete(log)
        End Try
    End Sub

    ' A query on the inactive tenants is saved, opened again and handed to the
    ' mail merge (OK), whose database then holds that tenant alone.
    <Fact>
    Public Sub QueryBuilderSavesAQueryThatTheMergeUses()
        Dim mm = Shown(New frmMailMerge)
        mm.btnTenant.Checked = True
        Dim qb = Shown(BRIDEVIK.My.MyProject.Forms.frmQueryBuilder)
        qb.txtsql.Text = "Select * from Tenant where Status = 3"
        Dim qry = Path.Combine(Dir, "Inactive.QRY")
        qb.WriteQuery(qry)
        qb.txtsql.Text = ""
        qb.ReadQuery(qry)
        qb.Button2.PerformClick()
        Try
            Assert.Equal("Select * from Tenant where Status = 3", gSQL.Trim)
            Dim merge = Path.Combine(Dir, "temp.mdb")
            Assert.True(mm.BuildDatabase(DbFile, merge))
            Assert.Equal(1, Count(merge, "SELECT * FROM Merge"))
            Assert.Equal(1, Count(merge, "SELECT * FROM Merge WHERE Tenant_DisplayName = 'Bob Gone'"))
        Finally
            gSQL = ""
            qb.Dispose()
            ' OK wrote the statement into the report screen too.
            BRIDEVIK.My.MyProject.Forms.frmReports = Nothing
        End Try
    End Sub

    ' Tools > Preferences shows on its Paths panel the data folder the program uses (and the
    ' backup folder on its Backups panel), and Tools > Change Selections turns the open window to
    ' its General panel.
    <Fact>
    Public Sub PreferencesShowThePathsInUseAndChangeSelectionsTheGeneralPanel()
        WithMainShown(Sub()
                          Main.OptionsToolStripMenuItem.PerformClick()
                          Dim f = BRIDEVIK.My.MyProject.Forms.frmOptions
                          f.Tabcontrol1.SelectTab("pnlPaths")
                          Assert.Equal(guDataPath, f.DataPathTextBox.Text)
                          Assert.Equal(guBackupPath, f.BackupPathTextBox.Text)
                          Main.ChangeSelectionsToolStripMenuItem.PerformClick()
                          Assert.Same(f.pnlGeneral, f.Tabcontrol1.SelectedTab)
                      End Sub)
    End Sub

    ' Help > About shows the version and the trial licence read at start-up.
    <Fact>
    Public Sub AboutShowsVersionAndLicence()
        Dim about = Shown(BRIDEVIK.My.MyProject.Forms.frmAbout)
        Assert.Equal("Version " & GetVersionString(), about.lblVersion.Text)
        Assert.Contains("Edition:", about.lblLicense.Text)
    End Sub

    ' Tools > Show Database Users lists this computer as holding the database.
    <Fact>
    Public Sub ShowDatabaseUsersListsThisComputer()
        Dim users = Shown(BRIDEVIK.My.MyProject.Forms.frmUsers)
        Assert.NotNull(users.dgvUsers.DataSource)
        Assert.True(users.dgvUsers.Rows.Count >= 1)
    End Sub

End Class
