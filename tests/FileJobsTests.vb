Imports System.Linq
Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The File and database jobs through BRIDEVIK's own main window, forms and routines,
''' on a database made from Model.sql with one checkbook, property, unit, tenant and vendor, opened
''' as File > Open does (frmMain.ValidateDatabase). Needs a display (xvfb-run).
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class FileJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "filetest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly DbFile As String
    Private Const Group As String = "11111111-1111-1111-1111-111111111111"
    Private Const Tenant As String = "44444444-4444-4444-4444-444444444444"

    ' A database from Model.sql holding the rows the jobs work on (the seed SQL is the data a user
    ' enters through the checkbook, property, unit, tenant and vendor screens).
    Private Function NewDatabase(ByVal name As String, ByVal ParamArray sql() As String) As String
        Dim file = Path.Combine(Dir, name)
        IO.File.Copy(Path.Combine(guSystemPath, "Model.mdb"), file)
        Dim db = New DAO.DBEngine().OpenDatabase(file)
        For Each s In sql
            db.Execute(s)
        Next
        db.Close()
        Return file
    End Function

    Private Shared ReadOnly Seed() As String = {
        "INSERT INTO CheckBook (ID, CheckBook_Name, Business, Accounting_Method, Fiscal_Yr_Start_Mo, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, Acct_Cash, Acct_Rent_Income, Acct_Other_Fees, Income_Low, Income_High, Date_Update) " &
            "VALUES ('" & Group & "', 'Oak Street', 0, 0, 1, 2026, #1/1/2026#, #12/31/2026#, #12/31/2025#, '1010', '4100', '4300', '4000', '4999', #1/2/2026#)",
        "INSERT INTO CheckBook (ID, CheckBook_Name, Business, Accounting_Method, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, Date_Update) " &
            "VALUES ('77777777-7777-7777-7777-777777777777', 'Birch Lane', 0, 0, 2026, #1/1/2026#, #12/31/2026#, #12/31/2025#, #1/2/2026#)",
        "INSERT INTO Property (ID, Group_Id, Property_Name, Date_Update) VALUES ('22222222-2222-2222-2222-222222222222', '" & Group & "', 'Oak Apartments', #1/2/2026#)",
        "INSERT INTO Unit (ID, Group_Id, Property_Id, Unit_Nbr, Status, Date_Update) VALUES ('33333333-3333-3333-3333-333333333333', '" & Group & "', '22222222-2222-2222-2222-222222222222', '101', 1, #1/2/2026#)",
        "INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Id, Unit_Nbr, DisplayName, Status, LegacyID, Current_Balance, Date_Update) VALUES ('" & Tenant & "', '" & Group & "', " &
            "'22222222-2222-2222-2222-222222222222', '33333333-3333-3333-3333-333333333333', '101', 'Ann Smith', 1, 'T-101', 0, #1/2/2026#)",
        "INSERT INTO Vendor (ID, Vendor_Name, City, Status, Date_Update) VALUES ('55555555-5555-5555-5555-555555555555', 'Acme Plumbing', 'Salem', 0, #1/2/2026#)",
        "INSERT INTO Users (ID, User_Password, UserName, Level, Active, Access_Tenant, Edit_Tenant) VALUES ('66666666-6666-6666-6666-666666666666', 'pw2', 'Clerk', 3, True, True, False)",
        "INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, Level) VALUES ('" & Group & "', '22222222-2222-2222-2222-222222222222', '4300', 'Utility Income', 1)",
        "UPDATE dbDefault SET Last_CkBook = 'Oak Street', PostingDate = #12/15/2026#, Autopost = True"}

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Dir, "bin"))
        InitPaths(Path.Combine(Dir, "bin", "BRIDEVIK"))
        Directory.CreateDirectory(guSystemPath)
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "ticklers.sql")), guTicklerPath}))
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "Model.sql")), Path.Combine(guSystemPath, "Model.mdb")}))
        ' The code spells the folder "System" and "system": the build links the two, and so does this.
        Diagnostics.Process.Start("ln", "-s System """ & Path.Combine(guBasePath, "system") & """").WaitForExit()
        DbFile = NewDatabase("Rentals.mdb", Seed)
        CloseForms()
        Assert.True(Main.ValidateDatabase(DbFile))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
        gBRIDEVIKDatabase = ""
        Directory.Delete(Dir, True)
    End Sub

    Private Shared Overloads Function Rows(ByVal file As String, ByVal sql As String) As DAO.Recordset
        Return New DAO.DBEngine().OpenDatabase(file).OpenRecordset(sql)
    End Function

    ' A database opened goes to the top of the File menu's list; clicking its entry opens it.
    <Fact>
    Public Sub RecentDatabaseReopensFromTheFileMenu()
        Dim other = NewDatabase("Other.mdb", Seed)
        Assert.True(Main.ValidateDatabase(other))
        Assert.Equal(other, gBRIDEVIKDatabase)
        Dim entry = Main.FileToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = DbFile)
        entry.PerformClick()
        Assert.Equal(DbFile, gBRIDEVIKDatabase)
        Assert.Equal(DbFile, Main.History(0).FullPath)
        Assert.Equal(other, Main.History(1).FullPath)
        ' An entry for a file that is gone is taken off the list.
        Main.RemoveHistoryEntry(other)
        Assert.DoesNotContain(Main.FileToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem), Function(i) i.Text = other)
    End Sub

    ' The "Database:" item on the menu bar lists the databases opened, with their dates;
    ' Open opens the one chosen.
    <Fact>
    Public Sub HistoryWindowListsAndOpensADatabase()
        Dim other = NewDatabase("Other.mdb", Seed)
        Assert.True(Main.ValidateDatabase(other))
        ' The menu item shows the window inside the main window (DisplayHistory), which the
        ' tests don't show; it is shown on its own.
        Dim f As New frmHistory
        f.Show()
        Assert.Equal(other, f.ListView1.Items(0).Text)
        Assert.Equal(DbFile, f.ListView1.Items(1).Text)
        Assert.True(IsDate(f.ListView1.Items(1).SubItems(1).Text))
        f.ListView1.Items(1).Selected = True
        f.btnOpen.PerformClick()
        Assert.Equal(DbFile, gBRIDEVIKDatabase)
    End Sub

    ' File > Backup packs the open database into the .bku named in the window.
    <Fact>
    Public Sub BackupWritesTheBkuFile()
        Directory.CreateDirectory(Path.Combine(Dir, "Backups"))
        Dim f As New frmBackup
        f.Show()
        Assert.Equal(GetBackupName(DbFile), f.TextBox1.Text)
        f.BackupPathTextBox.Text = Path.Combine(Dir, "Backups")
        f.TextBox1.Text = "Oak"
        f.btnOk.PerformClick()
        Assert.True(IO.File.Exists(Path.Combine(Dir, "Backups", "Oak.bku")))
    End Sub

    ' Backup and restore give back the database whole: a restored copy holds the same rows.
    <Fact>
    Public Sub BackupAndRestoreRoundTripKeepsTheRows()
        Dim backups = Path.Combine(Dir, "Backups"), target = Path.Combine(Dir, "Restored")
        Directory.CreateDirectory(target)
        Directory.CreateDirectory(backups)
        Assert.True(modBackup.BackupFile(DbFile, backups, "round.bku"))
        Assert.True(modBackup.RestoreBackup(Path.Combine(backups, "round.bku"), target, "Rentals.mdb"))
        Dim rs = Rows(Path.Combine(target, "Rentals.mdb"), "SELECT DisplayName FROM Tenant")
        Assert.Equal(1, rs.RecordCount)
        Assert.Equal("Ann Smith", rs.Fields("DisplayName").Value)
        ' A backup cut short fails to restore over that copy, and the copy stays whole.
        Dim whole = IO.File.ReadAllBytes(Path.Combine(backups, "round.bku"))
        IO.File.WriteAllBytes(Path.Combine(backups, "short.bku"), whole.Take(whole.Length \ 2).ToArray)
        Dim copy = IO.File.ReadAllBytes(Path.Combine(target, "Rentals.mdb"))
        Answer(Function(f) IsMessage(f, "Restore BRIDEVIK Backup"), Sub(f) f.DialogResult = DialogResult.Yes)
        Assert.False(modBackup.RestoreBackup(Path.Combine(backups, "short.bku"), target, "Rentals.mdb"))
        Assert.Equal(copy, IO.File.ReadAllBytes(Path.Combine(target, "Rentals.mdb")))
    End Sub

    ' Logging in as another user with the right password makes that user current.
    <Fact>
    Public Sub LogInAsAnotherUser()
        Using f As New frmLogin
            f.Show()
            Assert.Contains("Clerk", f.cmbUser.Items.Cast(Of Object).Select(Function(o) o.ToString))
            f.cmbUser.Text = "Clerk"
            f.txtPassword.Text = "pw2"
            f.btnOK.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal("Clerk", gUser.Name)
        Assert.Equal("Logged in: Clerk, Custom", Main.lblLogin.Text)
        Assert.True(gUser.Access_Tenant)
        Assert.False(gUser.Edit_Tenant)
    End Sub

    ' Export Changes writes the rows changed after the date into the .exp file, no others.
    <Fact>
    Public Sub ExportChangesWritesChangedRows()
        Dim exp = ExportChanges("changes.exp")
        Assert.Equal(1, Rows(exp, "SELECT * FROM Tenant").RecordCount)
        Assert.Equal(0, Rows(exp, "SELECT * FROM Vendor").RecordCount)
        Assert.Equal(0, Rows(exp, "SELECT * FROM CheckBook").RecordCount)
    End Sub

    Private Function ExportChanges(ByVal name As String) As String
        Dim model = Path.Combine(GetParentPath(BRIDEVIK.My.MyProject.Application.Info.DirectoryPath), "System", "Model.mdb")
        If Not IO.File.Exists(model) Then
            Directory.CreateDirectory(Path.GetDirectoryName(model))
            IO.File.Copy(Path.Combine(guSystemPath, "Model.mdb"), model)
        End If
        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        db.Execute("UPDATE Tenant SET DisplayName = 'Ann Smith-Jones', Date_Update = #12/10/2026#")
        db.Close()
        Directory.CreateDirectory(Path.Combine(Dir, "Exports"))
        Dim status = ThroughFileExport(Sub(f)
                                           f.RadioButton1.Checked = True
                                           f.txtFilePath.Text = Path.Combine(Dir, "Exports")
                                           f.txtExportFile.Text = name
                                           f.DateTimePicker1.Value = #12/1/2026#
                                           f.Button2.PerformClick()
                                       End Sub)
        ' Reports (saved report settings) has no Date_Update column: the only table left out.
        Assert.Equal("Export function complete.", status)
        Return Path.Combine(Dir, "Exports", name)
    End Function

    ''' <summary>File > Export beside the open Welcome window, the steps taken on the dialog it
    ''' shows; the dialog's last status once it closes. The Welcome window is enabled again.</summary>
    Private Function ThroughFileExport(ByVal steps As Action(Of frmExport)) As String
        Dim welcome = BRIDEVIK.My.MyProject.Forms.frmWelcome
        welcome.Show()
        Dim dialog As frmExport = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If dialog Is Nothing AndAlso BRIDEVIK.My.MyProject.Forms.frmExport.Visible Then
                                   dialog = BRIDEVIK.My.MyProject.Forms.frmExport
                                   steps(dialog)
                               End If
                           End Sub
        t.Start()
        Main.ExportToolStripMenuItem.PerformClick()
        t.Stop()
        Assert.True(welcome.Enabled)
        Return dialog.lblStatus.Text
    End Function

    ' Import updates from another workstation counts, then applies, the changed and new rows
    ' of the .exp file.
    <Fact>
    Public Sub ImportUpdatesAppliesChangedAndNewRows()
        Dim exp = Path.Combine(Dir, "remote.exp")
        IO.File.Copy(DbFile, exp)
        Dim db = New DAO.DBEngine().OpenDatabase(exp)
        ' The city, empty here, is filled there.
        db.Execute("UPDATE Tenant SET DisplayName = 'Ann Smith-Jones', City = 'Salem'")
        db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('88888888-8888-8888-8888-888888888888', 'Birch Electric', 0)")
        ' Tables keyed by a number: an account renamed, one added, a tenant's user field added.
        db.Execute("UPDATE GLAccts SET Description = 'Laundry Income'")
        db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, Level) VALUES ('" & Group & "', '22222222-2222-2222-2222-222222222222', '4200', 'Late Fees', 1)")
        db.Execute("INSERT INTO UserFields (Tenant_ID, Group_ID, User_Title, [Value]) VALUES ('" & Tenant & "', '" & Group & "', 'Parking', 'B12')")
        db.Execute("INSERT INTO ReceiptItems (Receipt_ID, CAM_Description, CAM_Amount) VALUES ('99999999-9999-9999-9999-999999999999', 'Rent', 800)")
        db.Execute("INSERT INTO MICR (Group_ID, Account, Bank_Name) VALUES ('" & Group & "', '1010', 'First Bank')")
        ' A refund check's charge row has no ID of its own: the preview passes it over, and the
        ' import says it could not be imported.
        db.Execute("INSERT INTO TCharge (Group_Id, Tenant_ID, Description, Charge) VALUES ('" & Group & "', '" & Tenant & "', 'Refund', -150)")
        ' More than 100 tables step the progress bar no further than its end.
        For i = 1 To 70
            db.Execute("CREATE TABLE Extra" & i & " (Note TEXT(20))")
        Next
        db.Close()
        Dim message As String = Nothing
        Answer(Function(m) IsMessage(m, "Import Error"), Sub(m)
                                                            message = MessageText(m)
                                                            m.Close()
                                                        End Sub)
        Using f As New frmImport
            f.Show()
            f.RadioButton4.Checked = True
            f.txtBRIDEVIKImport.Text = exp
            f.FindRemoteUpdates()
            Assert.Contains("Table 'Tenant' has 1 changed record", f.lstChanges.Items.Cast(Of Object).Select(Function(o) o.ToString))
            Assert.Contains("Table 'Vendor' has 1 new record", f.lstNew.Items.Cast(Of Object).Select(Function(o) o.ToString))
            f.AppendRemoteUpdates()
        End Using
        Assert.Equal("1 record could not be imported.", message)
        Assert.Equal("Ann Smith-Jones", Rows(DbFile, "SELECT DisplayName FROM Tenant").Fields(0).Value)
        Assert.Equal("Salem", Rows(DbFile, "SELECT City FROM Tenant").Fields(0).Value)
        Assert.Equal(2, Rows(DbFile, "SELECT * FROM Vendor").RecordCount)
        Assert.Equal(1, Rows(DbFile, "SELECT * FROM GLAccts WHERE Description = 'Laundry Income'").RecordCount)
        Assert.Equal(1, Rows(DbFile, "SELECT * FROM GLAccts WHERE Description = 'Late Fees'").RecordCount)
        Assert.Equal(1, Rows(DbFile, "SELECT * FROM UserFields WHERE [Value] = 'B12'").RecordCount)
        Assert.Equal(1, Rows(DbFile, "SELECT * FROM ReceiptItems WHERE CAM_Amount = 800").RecordCount)
        Assert.Equal(1, Rows(DbFile, "SELECT * FROM MICR WHERE Bank_Name = 'First Bank'").RecordCount)
    End Sub

    ' Export on one workstation, import on another: the second copy takes the changed tenant and
    ' keeps its own rows.
    <Fact>
    Public Sub ExportedChangesImportIntoAnotherCopy()
        Dim other = Path.Combine(Dir, "Office2.mdb")
        IO.File.Copy(DbFile, other)
        Dim exp = ExportChanges("office.exp")
        Assert.True(Main.ValidateDatabase(other))
        Using f As New frmImport
            f.Show()
            f.RadioButton4.Checked = True
            f.txtBRIDEVIKImport.Text = exp
            f.AppendRemoteUpdates()
        End Using
        Assert.Equal("Ann Smith-Jones", Rows(other, "SELECT DisplayName FROM Tenant").Fields(0).Value)
        Assert.Equal(1, Rows(other, "SELECT * FROM Vendor").RecordCount)
        Assert.Equal(2, Rows(other, "SELECT * FROM CheckBook").RecordCount)
    End Sub

    ' Vendor Export copies every vendor into the other database, with a year-to-date row in
    ' each of its checkbooks.
    <Fact>
    Public Sub VendorExportCopiesVendorsIntoAnotherDatabase()
        Dim other = NewDatabase("Branch.mdb",
            "INSERT INTO CheckBook (ID, CheckBook_Name) VALUES ('99999999-9999-9999-9999-999999999999', 'Branch')")
        Assert.Equal("Done!", ThroughFileExport(Sub(f)
                                                    f.RadioButton3.Checked = True
                                                    f.txtFilePath.Text = other
                                                    f.Button2.PerformClick()
                                                    f.Button1.PerformClick()
                                                End Sub))
        Assert.Equal("Acme Plumbing", Rows(other, "SELECT Vendor_Name FROM Vendor").Fields(0).Value)
        Dim ytd = Rows(other, "SELECT * FROM VendorYTD WHERE Group_Id = '99999999-9999-9999-9999-999999999999' AND Vendor_Id = '55555555-5555-5555-5555-555555555555'")
        Assert.Equal(1, ytd.RecordCount)
    End Sub

    ' A posting date past the fiscal year end, answered "Change Fiscal Year", rolls the
    ' checkbook's fiscal year forward one year and becomes the posting date (it was today's); a
    ' date before it, answered Yes, re-opens the previous year. The toolbar's list keeps showing
    ' the checkbook after each.
    <Fact>
    Public Sub PostingDatePastTheYearRollsTheFiscalYear()
        Main.ddCheckbooks.ComboBox.BindingContext = Main.BindingContext
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If BRIDEVIK.My.MyProject.Forms.frmChangeDate.Visible Then BRIDEVIK.My.MyProject.Forms.frmChangeDate.btnNo.PerformClick()
                           End Sub
        t.Start()
        Main.ChangePostingDate(#1/15/2027#)
        t.Stop()
        Assert.Equal(#1/15/2027#, gPostingDate)
        Dim ck = Rows(DbFile, "SELECT * FROM CheckBook WHERE ID = '" & Group & "'")
        Assert.Equal(2027, CInt(ck.Fields("Fiscal_Year").Value))
        Assert.Equal(#1/1/2027#, ck.Fields("Fiscal_Begin").Value)
        Assert.Equal(#12/31/2027#, ck.Fields("Fiscal_End").Value)
        Assert.Equal(#12/31/2026#, ck.Fields("PostAfterDate").Value)
        Assert.Equal("Oak Street", Main.ddCheckbooks.ComboBox.SelectedItem("CheckBook_Name"))
        ' Inside the (new) year the date is simply taken, and remembered in dbDefault.
        Main.ChangePostingDate(#3/1/2027#)
        Assert.Equal(#3/1/2027#, gPostingDate)
        Assert.Equal(#3/1/2027#, Rows(DbFile, "SELECT PostingDate FROM dbDefault").Fields(0).Value)
        Assert.Equal(2027, CInt(Rows(DbFile, "SELECT Fiscal_Year FROM CheckBook WHERE ID = '" & Group & "'").Fields(0).Value))
        Answer(Function(f) IsMessage(f, "Change Posting Date"), Sub(f) f.DialogResult = DialogResult.Yes)
        Main.ChangePostingDate(#12/1/2026#)
        Assert.Equal(2026, CInt(Rows(DbFile, "SELECT Fiscal_Year FROM CheckBook WHERE ID = '" & Group & "'").Fields(0).Value))
        Assert.Equal("Oak Street", Main.ddCheckbooks.ComboBox.SelectedItem("CheckBook_Name"))
    End Sub

    ' Re-opening the previous year fails when the checkbook was changed elsewhere since it was
    ' read (another user posted a journal entry); the next posting date picked is still taken.
    <Fact>
    Public Sub PostingDateIsTakenAfterAFailedChange()
        Call New DAO.DBEngine().OpenDatabase(DbFile).Execute("UPDATE CheckBook SET Next_Journal_Nbr = 7")
        Answer(Function(f) IsMessage(f, "Change Posting Date"), Sub(f) f.DialogResult = DialogResult.Yes)
        Assert.ThrowsAny(Of Exception)(Sub() Main.ChangePostingDate(#12/1/2025#))
        Main.ChangePostingDate(#6/1/2025#)
        Assert.Equal(#6/1/2025#, gPostingDate)
        Assert.Equal(Cursors.Default, Main.Cursor)
    End Sub

    ' Choosing another checkbook on the toolbar makes it current; its ID becomes guGroupID.
    ' The Checkbooks window opens on it (handed the toolbar's position, as DisplayCheckbook
    ' does), and saving there leaves the toolbar on it, as do Add new and Delete there, which also
    ' leaves the toolbar's property list on a property. Back on the first, the list shows its property again.
    <Fact>
    Public Sub ChoosingACheckbookMakesItCurrent()
        Assert.Equal("Oak Street", Main.CheckBookBindingSource.Current("CheckBook_Name"))
        ' The toolbar's lists bind once they have the window's binding context (the window is not shown).
        Main.ddCheckbooks.ComboBox.BindingContext = Main.BindingContext
        Main.ddProperties.ComboBox.BindingContext = Main.BindingContext
        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group & "', 'Aspen Court')")
        db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '77777777-7777-7777-7777-777777777777', 'Birch Court')")
        db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '77777777-7777-7777-7777-777777777777', 'Birch Annex')")
        db.Close()
        Main.PropertyTableAdapter.Fill(Main._2008dataDataSet._Property)
        Main.ddCheckbooks.ComboBox.SelectedIndex = Main.ddCheckbooks.ComboBox.FindStringExact("Birch Lane")
        Assert.Equal("Birch Lane", Main.CheckBookBindingSource.Current("CheckBook_Name"))
        Assert.Equal(New Guid("77777777-7777-7777-7777-777777777777"), guGroupID)
        Dim ck = Shown(New frmCheckbook With {.Position = Main.CheckBookBindingSource.Position})
        Assert.Equal("Birch Lane", ck.CheckBookBindingSource.Current("CheckBook_Name"))
        ck.CheckBookBindingSource.Current("Description") = "Second account"
        ck.btnSave.PerformClick()
        Assert.Equal("Birch Lane", Main.ddCheckbooks.ComboBox.SelectedItem("CheckBook_Name"))
        ' Add new (the chart copied from a checkbook) and Delete leave it on the toolbar's checkbook too.
        ck.BindingNavigatorAddNewItem.PerformClick()
        ck.rbca2.Checked = True
        ck.cmbDefCK.SelectedIndex = 0
        ck.btnNewCheckbook.PerformClick()
        Assert.Equal(3, Rows(DbFile, "SELECT * FROM CheckBook").RecordCount)
        Assert.Equal("Birch Lane", Main.ddCheckbooks.ComboBox.SelectedItem("CheckBook_Name"))
        ck.CheckBookBindingSource.Position = ck.CheckBookBindingSource.Find("CheckBook_Name", "New Checkbook")
        Answer(Function(f) IsMessage(f, "Delete Checkbook 'New Checkbook'"), Sub(f) f.DialogResult = DialogResult.Yes)
        ck.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(2, Rows(DbFile, "SELECT * FROM CheckBook").RecordCount)
        Assert.Equal("Birch Lane", Main.ddCheckbooks.ComboBox.SelectedItem("CheckBook_Name"))
        ' The delete refills the property list, which stays on the toolbar checkbook's first property.
        Assert.Equal("Birch Annex", Main.ddProperties.ComboBox.SelectedItem("Property_Name"))
        Main.ddCheckbooks.ComboBox.SelectedIndex = Main.ddCheckbooks.ComboBox.FindStringExact("Oak Street")
        Assert.Equal(2, Main.ddProperties.ComboBox.Items.Count)
        Assert.Same(Main.PropertyBindingSource.Current, Main.ddProperties.ComboBox.SelectedItem)
    End Sub

    Private Function Template(ByVal name As String, ByVal ParamArray lines() As String) As String
        Dim file = Path.Combine(Dir, name)
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ' Import Charges reads the file through its template and makes a one-time charge for each
    ' tenant found, to the account chosen.
    <Fact>
    Public Sub ImportChargesCreatesTenantCharges()
        Using f As New frmImport
            f.Show()
            f.RadioButton2.Checked = True
            f.ReadImportTemplate(Template("water.cit", "City Water", "4300", "11", "ID,A,B,C,D,E,F,G,H,I,Amount"))
            f.txtImportFile.Text = Template("water.txt", "header", Tenant & ",,,,,,,,,,42.50")
            f.ImportChargeData()
            f.CreateChargeGrid()
            Assert.Equal("Ann Smith", f.DataGridView2.Rows(0).Cells("Name").Value)
            Assert.Equal("Billing from City Water", f.DataGridView2.Rows(0).Cells("Description").Value)
            Assert.Equal("42.50", f.DataGridView2.Rows(0).Cells("Amount").Value)
            f.ckPosting.Checked = False
            f.CreateCharges()
        End Using
        Dim tc = Rows(DbFile, "SELECT * FROM TCharge WHERE Tenant_ID = '" & Tenant & "'")
        Assert.Equal(1, tc.RecordCount)
        Assert.Equal(42.5D, CDec(tc.Fields("Charge").Value))
        Assert.Equal("4300", tc.Fields("Account").Value)
    End Sub

    ' Import Receipts (lockbox) matches each line to a tenant by its legacy ID and makes a
    ' receipt for it; the lines that match no tenant are listed (the list that Print Errors prints).
    <Fact>
    Public Sub ImportLockboxCreatesReceiptsAndListsErrors()
        modActivation.Readlicense()
        Using f As New frmImport
            f.Show()
            f.RadioButton1.Checked = True
            f.ComboBox3.Items.Add("Lockbox")
            f.ComboBox3.Text = "Lockbox"
            f.ReadImportTemplate(Template("bank.lit", "First Bank", "1010", "5", "Name,LegacyID,Postdate,Amount,CheckNbr"))
            f.txtImportFile.Text = Template("bank.lbx", "Ann Smith,T-101,121526,850.00,1234", "Bob Jones,X-999,121526,10.00,77", "Ann Smith,T-101,121526,20.00,1235")
            f.ImportLockboxData()
            f.CreateLegacyLockboxGrid()
            Assert.Equal("Record 2: Bob Jones, X-999, 121526, 10.00, 77", f.lstError.Items(0).ToString)
            Assert.Equal("1 record failed to import.", f.Label23.Text)
            f.CreateLockboxReceipts()
        End Using
        Dim rc = Rows(DbFile, "SELECT * FROM Receipts ORDER BY Check_Nbr")
        Assert.Equal(2, rc.RecordCount)
        Assert.Equal(850D, CDec(rc.Fields("Check_Amt").Value))
        ' Autopost is on in this database: the receipts are posted to the cash account.
        Assert.Equal(1, CInt(rc.Fields("PostStatus").Value))
        Assert.Equal(2, Rows(DbFile, "SELECT DISTINCT Receipt_ID FROM ReceiptItems").RecordCount)
        Assert.Equal(870D, CDec(Rows(DbFile, "SELECT SUM(Debit) FROM Trans WHERE Account = '1010'").Fields(0).Value))
        ' With no charge open, each receipt is kept as prepaid rent.
        Assert.Equal(-870D, CDec(Rows(DbFile, "SELECT SUM(AmtApplied) FROM TCharge WHERE Type = -1").Fields(0).Value))
    End Sub

    ' The old (BRIDEVIK 2007/Classic) layout as the import reads it: each table with the columns
    ' modImport2007*.vb and frmImport read from it.
    Private Const Layout2007 As String = "Unit: ADA_Accessible TEXT(1), Available_Date DATETIME, Basement TEXT(1), Bathrooms DOUBLE, Bedrooms LONG, Comments MEMO, Date_Vacated DATETIME, Description TEXT(255), Elevator TEXT(1), EntryLevel SHORT, Floors SHORT, Garages SHORT, Grp_ID TEXT(50), Grp_Prop TEXT(50), Grp_Prop_Unit TEXT(50), Parking_Spaces DOUBLE, Pets_Allowed TEXT(1), Potential_Rent CURRENCY, Rent_Apr CURRENCY, Rent_Aug CURRENCY, Rent_Dec CURRENCY, Rent_Feb CURRENCY, Rent_Jan CURRENCY, Rent_Jul CURRENCY, Rent_Jun CURRENCY, Rent_Mar CURRENCY, Rent_May CURRENCY, Rent_Nov CURRENCY, Rent_Oct CURRENCY, Rent_Sep CURRENCY, Size_Sq_Ft DOUBLE, Status TEXT(50), Total_rooms DOUBLE, Unit_Nbr TEXT(50), Washer_Dryer TEXT(1)
Property: Address_1 TEXT(255), Address_2 TEXT(255), Bldg_Sq_Ft DOUBLE, City TEXT(255), Comments MEMO, Grp_ID TEXT(50), Grp_Prop TEXT(50), HOA_Insurance_Co TEXT(255), Insurance_Co TEXT(255), Land_Sq_Ft DOUBLE, Lease_Agent TEXT(255), Lease_Phone TEXT(255), Legal_Desc MEMO, Managers_Phone TEXT(255), Market_Value DOUBLE, Mgmt_Address TEXT(255), Mgmt_City TEXT(255), Mgmt_Fees CURRENCY, Mgmt_Name TEXT(255), Mgmt_Phone TEXT(255), Mgmt_State TEXT(255), Mgmt_Zip TEXT(255), Minimum_Cash_Bal CURRENCY, Number_Units DOUBLE, Parking_Spaces DOUBLE, Property_Cost DOUBLE, Property_Desc TEXT(255), Property_ID TEXT(50), Property_Name TEXT(255), Rent_Sq_Ft DOUBLE, Rental_Insurance_Co TEXT(255), Report_Footing TEXT(255), Report_Heading TEXT(255), Site_Manager TEXT(255), State TEXT(255), Title_Insurance_Co TEXT(255), Total_Income CURRENCY, Warranty_Insurance_Co TEXT(255), Zip_Code TEXT(255)
Checkbook: Acct_Addr1 TEXT(255), Acct_Addr2 TEXT(255), Acct_MISC TEXT(255), Acct_Name TEXT(255), Acct_Name1 TEXT(255), Bank_ABA_Number TEXT(255), Bank_Addr1 TEXT(255), Bank_Addr2 TEXT(255), Bank_Id TEXT(255), Bank_Name TEXT(255), Bill_Charge_Prompt TEXT(255), Bill_Credit_Prompt TEXT(255), Billing_memo MEMO, Check_Book_ID TEXT(50), ChkBk_Code TEXT(255), Description TEXT(255), Fiscal_Begin DATETIME, Fiscal_End DATETIME, Fiscal_Year DOUBLE, Fiscal_Yr_Start_Mo SHORT, Group_Type TEXT(255), LockBox_Addr_1 TEXT(255), LockBox_Addr_2 TEXT(255), LockBox_Addr_3 TEXT(255), LockBox_Addr_4 TEXT(255), LockBox_Enabled YESNO, MICR_Check_Width DOUBLE, On_Us_Number TEXT(255), Place_Check_Number LONG, Transit_Number TEXT(255)
MICR: Acct_Addr1 TEXT(255), Acct_Addr2 TEXT(255), Acct_MISC TEXT(255), Acct_Name TEXT(255), Acct_Name1 TEXT(255), Bank_ABA_Number TEXT(255), Bank_Addr1 TEXT(255), Bank_Addr2 TEXT(255), Bank_Name TEXT(255), Group_Cash TEXT(50), MICR_Check_Width DOUBLE, On_Us_Number TEXT(255), Place_Check_Number LONG, Transit_Number TEXT(255)
Defaults: Acct_Cash TEXT(255), Acct_Curr_Earnings TEXT(255), Acct_Last_Mo_Rent TEXT(255), Acct_Late_Fees TEXT(255), Acct_Mgmt_Fee TEXT(255), Acct_Other_Fees TEXT(255), Acct_Owner_Withdraw TEXT(255), Acct_Payable TEXT(255), Acct_Pet_Cln_Deposit TEXT(255), Acct_Receivable TEXT(255), Acct_Rent_Income TEXT(255), Acct_Security_Deposit TEXT(255), Alt_Cash_1 TEXT(255), Alt_Cash_2 TEXT(255), Alt_Cash_3 TEXT(255), Assets_High TEXT(255), Assets_Low TEXT(255), Equity_High TEXT(255), Equity_Low TEXT(255), Expense_High TEXT(255), Expense_Low TEXT(255), Grp_ID TEXT(50), Income_High TEXT(255), Income_Low TEXT(255), Liab_High TEXT(255), Liab_Low TEXT(255), Next_Check DOUBLE, Next_Journal_Nbr DOUBLE, Next_WO_Nbr LONG, Num_Digits LONG, Retained_Acct TEXT(255), Retained_Deposits CURRENCY, Billing_Acct_1 TEXT(255), Billing_Acct_2 TEXT(255), Billing_Acct_3 TEXT(255), Billing_Acct_4 TEXT(255), Billing_Acct_5 TEXT(255), Billing_Acct_6 TEXT(255), Billing_Acct_7 TEXT(255), Billing_Acct_8 TEXT(255), Billing_Acct_9 TEXT(255), Billing_Acct_10 TEXT(255), Billing_Desc_1 TEXT(255), Billing_Desc_2 TEXT(255), Billing_Desc_3 TEXT(255), Billing_Desc_4 TEXT(255), Billing_Desc_5 TEXT(255), Billing_Desc_6 TEXT(255), Billing_Desc_7 TEXT(255), Billing_Desc_8 TEXT(255), Billing_Desc_9 TEXT(255), Billing_Desc_10 TEXT(255)
System: Check_PostDate DATETIME, Check_Type TEXT(50), CheckAlignment TEXT(255), Computer_Gen YESNO, DateDefault DATETIME, Grp_ID TEXT(50), Last_accessed DATETIME, LeadZero DOUBLE, MICR_Font TEXT(255), MICR_Size DOUBLE, MICR_Skew DOUBLE, Owner1099Form TEXT(255), Password TEXT(50), Prop_ID TEXT(50), ShowIndicator YESNO, Vendor1099Form TEXT(255)
Tenant: Address TEXT(255), Adj_Type LONG, Adj_val CURRENCY, Alert TEXT(255), Alt_Address TEXT(255), Alt_Cell_Nbr TEXT(255), Alt_City TEXT(255), Alt_Email TEXT(255), Alt_name TEXT(255), Alt_Phone TEXT(255), Alt_Relationship TEXT(255), Alt_State TEXT(255), Alt_Zip TEXT(255), Base_Rent CURRENCY, Billing_Cycle TEXT(1), Cell_Nbr TEXT(255), City TEXT(255), Cleaning_Fee CURRENCY, Comments MEMO, Current_Balance CURRENCY, Date_Last_Delinquent DATETIME, Date_Sec_Deposit DATETIME, day_rent_Due CURRENCY, DD_Amount CURRENCY, DD_Enabled YESNO, DD_Processed YESNO, Drivers_Lic TEXT(255), Email TEXT(255), Employer_Addr TEXT(255), Employer_City TEXT(255), Employer_Email TEXT(255), Employer_Fax_Nbr TEXT(255), Employer_Name TEXT(255), Employer_Phone_Nbr TEXT(255), Employer_State TEXT(255), Employer_Zip_Code TEXT(255), Eviction_date DATETIME, Grp_ID TEXT(50), Grp_Prop TEXT(50), Grp_Prop_Unit TEXT(50), Grp_Prop_Unit_Name TEXT(50), Interest_1_Acct TEXT(255), Last_Mo_Deposit CURRENCY, LastRentZero DATETIME, Late_Date DATETIME, Late_Due CURRENCY, Late_Fee CURRENCY, Lease_Adj_Date DATETIME, Lease_Comm_Date DATETIME, Lease_Expir_Date DATETIME, Lease_Memo TEXT(255), Loan_1 CURRENCY, Loan_1_date DATETIME, Months_1 DOUBLE, MoveOut DATETIME, Name TEXT(255), Nbr_non_Suff_Funds DOUBLE, Nbr_Times_Late DOUBLE, NextRentDue CURRENCY, OneTime_Charge CURRENCY, Other_Fee_due CURRENCY, Phone_Nbr TEXT(255), Pmt_Method_1 DOUBLE, Principal_1_Acct TEXT(255), PrintUnit TEXT(1), Property_Id TEXT(50), Rate_1 DOUBLE, Receipt_MTD CURRENCY, Rent_Due CURRENCY, Security_Deposit CURRENCY, Soc_Sec_Nbr TEXT(255), State TEXT(255), Tenant_Occupied YESNO, Unique_Tenant_ID TEXT(50), Unit_Nbr TEXT(50), Unit_sqft DOUBLE, Use_Alternate YESNO, YTD_Rent CURRENCY, Zip_Code TEXT(255), Billing_1_Due CURRENCY, Billing_2_Due CURRENCY, Billing_3_Due CURRENCY, Billing_4_Due CURRENCY, Billing_5_Due CURRENCY, Billing_6_Due CURRENCY, Billing_7_Due CURRENCY, Billing_8_Due CURRENCY, Billing_9_Due CURRENCY, Billing_10_Due CURRENCY
Tcharge: Acct_Nbr TEXT(50), Check_date DATETIME, Check_Nbr TEXT(50), Chg_amt CURRENCY, Chg_Date DATETIME, chg_type TEXT(50), CRB_Code TEXT(50), Description TEXT(255), Grp_Id TEXT(50), Grp_Prop_Unit_Name TEXT(50), NSF_Flag YESNO, Post_Date DATETIME, Prop_ID TEXT(50), Tenant_Name TEXT(255), Tenant_Other TEXT(255), Tenant_Unit TEXT(255)
trans: Acct_Nbr TEXT(50), Amount CURRENCY, Check_Amt CURRENCY, Check_Nbr TEXT(50), Debit_Credit TEXT(50), Description TEXT(255), From_To TEXT(255), Grp_ID TEXT(50), Grp_Prop TEXT(50), Property_Id TEXT(50), Source_Cd TEXT(50), Trans_Date DATETIME
Receipts: Amt_for_Other_Chg CURRENCY, Amt_for_Rent CURRENCY, Cash_Acct TEXT(50), Check_Amt CURRENCY, Check_Charge_acct CURRENCY, Check_Nbr TEXT(50), Cleaning_Deposit CURRENCY, Entry_Date DATETIME, Grp_ID TEXT(50), Grp_Prop TEXT(50), Grp_Prop_Unit_Ten TEXT(50), Last_Mo_Deposit CURRENCY, NSF_Charge CURRENCY, Other_Acct TEXT(50), Other_Amt CURRENCY, Reconciled TEXT(1), Security_Deposit CURRENCY, Status TEXT(50), Tenant_Name TEXT(255), UNit_Nbr TEXT(50)
Checks: Cash_Acct TEXT(50), Check_Amt CURRENCY, Check_Nbr TEXT(50), Check_Type TEXT(50), Due_Date DATETIME, Entry_Date DATETIME, Grp_ID TEXT(50), Memo TEXT(255), Post_status TEXT(50), Print_Acct_Nbr YESNO, Print_status TEXT(50), Reconciled TEXT(1), Vendor_Account TEXT(255), Vendor_Addr1 TEXT(255), Vendor_Addr2 TEXT(255), Vendor_CityState TEXT(255), Vendor_Id TEXT(50), Vendor_Name TEXT(255), Vendor_Zip TEXT(255), WO_Number LONG
ViolationMaster: CITATION MEMO, TITLE TEXT(255), VERBIAGE MEMO
Violations: Account TEXT(50), CITATION MEMO, Comments MEMO, Date_Created DATETIME, Date_Next_Inspect DATETIME, Date_Next_Step DATETIME, Fine CURRENCY, Grp_ID TEXT(50), Grp_Prop_Unit_Name TEXT(50), History MEMO, Property_ID TEXT(50), Status TEXT(50), Step TEXT(255), TENANT TEXT(50), TITLE TEXT(255), Unit_Nbr TEXT(50), VERBIAGE MEMO
WorkOrder: Act_Comp_Date DATETIME, Act_Cost CURRENCY, Add_Date DATETIME, Check_Amt CURRENCY, Check_Date_Paid DATETIME, Check_Nbr TEXT(50), Description TEXT(255), Est_Comp_Date DATETIME, Est_Cost CURRENCY, GL_Acct TEXT(50), Grp_ID TEXT(50), Grp_Prop TEXT(50), Grp_Prop_Unit TEXT(50), Sched_Date DATETIME, Status TEXT(50), Unit_nbr TEXT(50), Vendor_ID TEXT(50), Vndr_Invoice TEXT(255), WO_NBR TEXT(50)
GLAccts: Account_Nbr TEXT(50), Description TEXT(255), Fiscal_Start_Balance CURRENCY, Grp_ID TEXT(50), Grp_Prop TEXT(50), last_Budget_Update DATETIME, Last_Hist_Update DATETIME, Last_Update_Genl DATETIME, MTD_Total CURRENCY, Prev_Budg_Date DATETIME, Prev_Hist_Update DATETIME, Prev_YTD CURRENCY, YTD_Total CURRENCY, Grp_Prop_Acct TEXT(50)
OtherAccts: Account TEXT(50), Description TEXT(255)
ONJournal: Acct_Nbr TEXT(50), Amount CURRENCY, Debit_Credit TEXT(50), Description TEXT(255), Entry_Nbr TEXT(50), Grp_Id TEXT(50), Grp_Prop TEXT(50), JE_Type TEXT(50), OJ_Date DATETIME"

    Private Function Make2007Database() As String
        Dim file = Path.Combine(Dir, "Old2007.mdb")
        Dim db = New DAO.DBEngine().CreateDatabase(file, ";LANGID=0x0409;CP=1252;COUNTRY=0")
        ' The numbered columns the import reads in loops (table, column with {0}, first, last).
        Dim numbered = {"Tenant|Billing_{0}_Charge TEXT(20)|1|10", "Tenant|UserField{0} TEXT(60)|1|4", "Property|Mult_Item{0} CURRENCY|1|10",
                        "Receipts|Mult_Item{0} CURRENCY|1|9", "System|Step{0} TEXT(40)|0|9", "ViolationMaster|Step{0} TEXT(40)|0|9",
                        "ViolationMaster|Days{0} LONG|0|9", "ViolationMaster|Fine{0} CURRENCY|0|9", "ViolationMaster|Account{0} TEXT(20)|0|9",
                        "Checks|Acct{0} TEXT(20)|1|9", "Checks|Amt{0} CURRENCY|1|9", "Checks|Desc{0} TEXT(60)|1|9", "Checks|Prop{0} TEXT(20)|1|9",
                        "Checks|Unit{0} TEXT(20)|1|9", "Defaults|User_Field{0} TEXT(30)|1|4", "Defaults|Field{0}_Format TEXT(10)|1|4"}
        For Each line In Layout2007.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts = line.Split(":"c)
            For Each n In numbered.Select(Function(x) x.Split("|"c)).Where(Function(x) x(0) = parts(0))
                For i = CInt(n(2)) To CInt(n(3))
                    parts(1) &= ", " & String.Format(n(1), i)
                Next
            Next
            If parts(0) = "GLAccts" Then
                For Each m In Globalization.CultureInfo.InvariantCulture.DateTimeFormat.AbbreviatedMonthNames.Take(12)
                    parts(1) &= String.Format(", Budg_{0} CURRENCY, Hist_{0} CURRENCY, Prev_Budg_{0} CURRENCY, Prev_Hist_{0} CURRENCY", m)
                Next
            End If
            db.Execute("CREATE TABLE [" & parts(0) & "] (" & parts(1) & ")")
        Next
        For Each statement As String In {
            "INSERT INTO System (Grp_ID, Prop_ID, Last_accessed, Password, Computer_Gen, ShowIndicator) VALUES ('01', '0101', #12/1/2026#, '', True, False)",
            "INSERT INTO Defaults (Grp_ID, Acct_Cash, Acct_Rent_Income, Acct_Late_Fees, Acct_Other_Fees, Acct_Security_Deposit, Acct_Receivable, Acct_Payable, Acct_Curr_Earnings, Retained_Acct, " &
                "Assets_Low, Assets_High, Liab_Low, Liab_High, Equity_Low, Equity_High, Income_Low, Income_High, Expense_Low, Expense_High, Next_Check, Next_WO_Nbr, Next_Journal_Nbr, Num_Digits, Billing_Acct_1, Billing_Desc_1) " &
                "VALUES ('01', '1010', '4100', '4200', '4300', '2100', '1200', '2000', '3900', '3800', '1000', '1999', '2000', '2999', '3000', '3999', '4000', '4999', '5000', '5999', 1001, 100, 1, 4, '4400', 'Water')",
            "INSERT INTO Checkbook (Check_Book_ID, Description, Group_Type, Fiscal_Begin, Fiscal_End, Fiscal_Year, Fiscal_Yr_Start_Mo, Bank_Name) VALUES ('01', 'Oak Street', 'R', #1/1/2026#, #12/31/2026#, 2026, 1, 'First Bank')",
            "INSERT INTO MICR (Group_Cash, Bank_Name, Transit_Number) VALUES ('011010', 'First Bank', '123456789')",
            "INSERT INTO Property (Grp_ID, Grp_Prop, Property_ID, Property_Name, City) VALUES ('01', '0101', '0101', 'Oak Apartments', 'Salem')",
            "INSERT INTO Unit (Grp_ID, Grp_Prop, Grp_Prop_Unit, Unit_Nbr, Status, Potential_Rent) VALUES ('01', '0101', '0101101', '101', 'Occupied', 850)",
            "INSERT INTO Tenant (Grp_ID, Grp_Prop, Property_Id, Grp_Prop_Unit, Grp_Prop_Unit_Name, Name, Unit_Nbr, Base_Rent, Rent_Due, Late_Due, Other_Fee_due, OneTime_Charge, Security_Deposit, Unique_Tenant_ID, Current_Balance, Billing_Cycle, day_rent_Due, Lease_Comm_Date) " &
                "VALUES ('01', '0101', '0101', '0101101', '0101101ANN SMITH', 'Ann Smith', '101', 850, 850, 0, 0, 0, 500, 'T-101', 850, 'M', 1, #1/1/2025#)",
            "INSERT INTO GLAccts (Grp_ID, Grp_Prop, Account_Nbr, Description, Grp_Prop_Acct, YTD_Total) VALUES ('01', '', '1010', 'Cash', '011010', 0)",
            "INSERT INTO GLAccts (Grp_ID, Grp_Prop, Account_Nbr, Description, Grp_Prop_Acct, YTD_Total) VALUES ('01', '', '4100', 'Rent Income', '014100', 0)",
            "INSERT INTO Tcharge (Grp_Id, Prop_ID, Grp_Prop_Unit_Name, Tenant_Name, Tenant_Unit, Chg_amt, chg_type, CRB_Code, Acct_Nbr, Description, Chg_Date, Post_Date) " &
                "VALUES ('01', '0101', '0101101ANN SMITH', 'Ann Smith', '101', 850, 'B', 'C', '4100', 'December rent', #12/1/2026#, #12/1/2026#)",
            "INSERT INTO trans (Grp_ID, Grp_Prop, Property_Id, Acct_Nbr, Trans_Date, Description, Debit_Credit, Amount, Source_Cd) VALUES ('01', '0101', '0101', '4100', #12/1/2026#, 'December rent', 'C', 850, 'CR')"}
            db.Execute(statement)
        Next
        db.Close()
        Return file
    End Function

    ' File > Import > "An BRIDEVIK 2007 or BRIDEVIK Classic Database" makes a new database
    ' from the old one: its checkbook, property, unit, tenant, charges and accounts under new IDs.
    <Fact>
    Public Sub Import2007MakesANewDatabase()
        Dim old = Make2007Database()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmImport
        Try
            f.Show()
            f.RadioButton5.Checked = True
            f.txtSourceDatabase.Text = old
            Assert.Equal("NewOld2007.mdb", f.txtDatabaseName.Text)
            f.txtOutputfolder.Text = Dir
            f.WizardTemplate1_OnMoveNext(f.WizardPage6)
            Assert.Equal("Import completed.", f.lblUpdate.Text)
        Finally
            f.Dispose()
        End Try
        Dim file = Path.Combine(Dir, "NewOld2007.mdb")
        Dim ck = Rows(file, "SELECT * FROM CheckBook")
        Assert.Equal(1, ck.RecordCount)
        Assert.Equal("1010", ck.Fields("Acct_Cash").Value)
        Dim group = ck.Fields("ID").Value.ToString
        Dim prop = Rows(file, "SELECT * FROM Property")
        Assert.Equal("0101 - Oak Apartments", prop.Fields("Property_Name").Value)
        Assert.Equal(group, prop.Fields("Group_Id").Value.ToString)
        Dim ten = Rows(file, "SELECT * FROM Tenant")
        Assert.Equal(1, ten.RecordCount)
        Assert.Equal(prop.Fields("ID").Value.ToString, ten.Fields("Property_Id").Value.ToString)
        Assert.Equal(Rows(file, "SELECT ID FROM Unit WHERE Unit_Nbr = '101'").Fields(0).Value.ToString, ten.Fields("Unit_Id").Value.ToString)
        Dim tc = Rows(file, "SELECT * FROM TCharge ORDER BY Type")
        Assert.Equal(2, tc.RecordCount)
        Assert.Equal(ten.Fields("ID").Value.ToString, tc.Fields("Tenant_ID").Value.ToString)
        Assert.Equal(850D, CDec(tc.Fields("Charge").Value))
        ' A base rent charge ("B"): type Base; the tenant's ledger then owes it.
        Assert.Equal(9, CInt(tc.Fields("Type").Value))
        Assert.Equal(850D, CDec(Rows(file, "SELECT Current_Balance FROM Tenant").Fields(0).Value))
        ' Her ledger is worked out: next due on her day (the 1st) of the month after the charge,
        ' and the 500.00 deposit that no payment covers is booked as paid to the owner.
        Assert.Equal(#1/1/2027#, CDate(Rows(file, "SELECT Date_Next_Due FROM Tenant").Fields(0).Value))
        tc.MoveNext()
        Assert.Equal(14, CInt(tc.Fields("Type").Value))
        Assert.Equal(500D, CDec(tc.Fields("Charge").Value))
        Assert.Equal(2, Rows(file, "SELECT * FROM GLAccts WHERE Group_ID = '" & group.Substring(7, 36) & "' AND Account IN ('1010', '4100')").RecordCount)
        ' An old file with no password (null) and a second checkbook without a Defaults row is
        ' imported whole as well; an account of a checkbook the file no longer has is left out,
        ' and the import says so.
        Dim odb = New DAO.DBEngine().OpenDatabase(old)
        Dim sys = odb.OpenRecordset("System")
        sys.Edit()
        sys.Fields("Password").Value = DBNull.Value
        sys.Update()
        sys.Close()
        odb.Execute("INSERT INTO Checkbook (Check_Book_ID, Description) VALUES ('02', 'Elm Street')")
        odb.Execute("INSERT INTO GLAccts (Grp_ID, Grp_Prop, Account_Nbr, Description, Grp_Prop_Acct) VALUES ('03', '', '1010', 'Cash', '031010')")
        ' A tenant whose water charge reads "N/A" and who has no billing cycle is imported, and
        ' the import says that his other accounts and his ledger could not be.
        odb.Execute("INSERT INTO Tenant (Grp_ID, Grp_Prop, Property_Id, Grp_Prop_Unit, Grp_Prop_Unit_Name, Name, Unit_Nbr, Base_Rent, Billing_1_Charge, Unique_Tenant_ID, Current_Balance) " &
                    "VALUES ('01', '0101', '0101', '0101101', '0101101BOB JONES', 'Bob Jones', '101', 600, 'N/A', 'T-102', 0)")
        odb.Close()
        Dim said = Answer(Function(m) m.GetType.Name = "MessageBoxForm" AndAlso MessageText(m).StartsWith("Error importing account"), Sub(m) m.Close())
        Dim saidOther = Answer(Function(m) m.GetType.Name = "MessageBoxForm" AndAlso MessageText(m) = "Error importing other accounts of tenant Bob Jones", Sub(m) m.Close())
        Dim saidLedger = Answer(Function(m) m.GetType.Name = "MessageBoxForm" AndAlso MessageText(m) = "Error calculating the ledger of tenant Bob Jones", Sub(m) m.Close())
        f = BRIDEVIK.My.MyProject.Forms.frmImport
        Try
            f.Show()
            f.RadioButton5.Checked = True
            f.txtSourceDatabase.Text = old
            f.txtDatabaseName.Text = "Second.mdb"
            f.txtOutputfolder.Text = Dir
            f.WizardTemplate1_OnMoveNext(f.WizardPage6)
            Assert.Equal("Import completed.", f.lblUpdate.Text)
        Finally
            f.Dispose()
        End Try
        Assert.Equal(2, Rows(Path.Combine(Dir, "Second.mdb"), "SELECT * FROM CheckBook").RecordCount)
        Assert.Equal(2, Rows(Path.Combine(Dir, "Second.mdb"), "SELECT * FROM Tenant").RecordCount)
        Assert.False(said.Enabled)
        Assert.False(saidOther.Enabled)
        Assert.False(saidLedger.Enabled)
    End Sub

    ' The text of a message box.
    Private Shared Function MessageText(ByVal m As Form) As String
        Return m.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)
    End Function

    ' Printer Setup lists the installed printers; OK keeps the printers of the main window's
    ' page setups (which the lists set) in the saved settings.
    <Fact>
    Public Sub PrinterSetupSavesThePrinters()
        Dim f As New frmPrintSetup
        f.Show()
        Assert.Equal(Drawing.Printing.PrinterSettings.InstalledPrinters.Count, f.cmbCheckPrinter.Items.Count)
        f.btnOk.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Same(Main.CheckPageSetupDialog.PrinterSettings, BRIDEVIK.My.Settings.CheckPageSettings.PrinterSettings)
        Assert.Same(Main.ReportPageSetupDialog.PrinterSettings, BRIDEVIK.My.Settings.ReportPageSettings.PrinterSettings)
    End Sub

    ' The checks the windows make before they start: no backup without a folder, no import step
    ' before a kind of import is chosen.
    <Fact>
    Public Sub EmptyChoicesKeepTheNextStepOff()
        Using f As New frmBackup
            f.Show()
            f.BackupPathTextBox.Text = ""
            Assert.False(f.btnOk.Enabled)
            f.BackupPathTextBox.Text = Dir
            Assert.True(f.btnOk.Enabled)
        End Using
        Using f As New frmImport
            f.Show()
            Assert.False(f.WizardPage0.HasNextButton)
            f.RadioButton2.Checked = True
            Assert.True(f.WizardPage0.HasNextButton)
            f.txtImportFile.Text = "  "
            Assert.False(f.ReceiptTemplate.HasNextButton)
        End Using
    End Sub

End Class
