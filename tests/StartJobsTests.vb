Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' Answers a modal window (a form or a message box) that the code under test opens on the test's
''' thread: a timer of that thread finds the first visible open form that when picks out, and hands
''' it to act while the dialog's own message loop runs.
''' </summary>
Friend Module ModalAnswer
    Private ReadOnly Pending As New List(Of Timer)

    Public Function Answer(ByVal [when] As Func(Of Form, Boolean), ByVal act As Action(Of Form)) As Timer
        Dim t As New Timer With {.Interval = 100}
        Pending.Add(t)
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.Visible AndAlso [when](f) Then
                                       t.Stop()
                                       act(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>Stops the answers a test set up and did not use.</summary>
    Public Sub StopAnswers()
        For Each t In Pending
            t.Dispose()
        Next
        Pending.Clear()
    End Sub

    ''' <summary>A message box (Mono's MessageBoxForm) with the caption given.</summary>
    Public Function IsMessage(ByVal f As Form, ByVal caption As String) As Boolean
        Return f.GetType.Name = "MessageBoxForm" AndAlso f.Text = caption
    End Function
End Module

''' <summary>
''' The start-up jobs through BRIDEVIK's own main window, forms and
''' routines as the start joins them: a database made through File > New from System/Model.mdb,
''' reopened, logged in to and closed with its backups; the trial licence, its banner and the
''' refused activations. Needs a display (xvfb-run).
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class StartJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "starttest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Licence As modActivation.SerialFormat = gSerialrecord

    Private Shared ReadOnly Property LicenseFile As String
        Get
            Return Path.Combine(BRIDEVIK.My.MyProject.Application.Info.DirectoryPath, "License.dll")
        End Get
    End Property

    ' The program's folders laid out as the build does: bin/BRIDEVIK for the exe, System/Model.mdb
    ' and System/ticklers.mdb beside it (guBasePath is bin).
    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Dir, "bin"))
        Directory.CreateDirectory(Path.Combine(Dir, "Data"))
        Directory.CreateDirectory(Path.Combine(Dir, "bin", "Backups"))
        ' The backup screen keeps its folder in the settings (frmBackup_Load): the test's own is used.
        BRIDEVIK.My.MySettings.Default.BackupPath = ""
        InitPaths(Path.Combine(Dir, "bin", "BRIDEVIK"))
        Directory.CreateDirectory(guSystemPath)
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "Model.sql")), Path.Combine(guSystemPath, "Model.mdb")}))
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "ticklers.sql")), guTicklerPath}))
        ' The code names the folder both ways ("System\", "system\"): the build links one to the other.
        Diagnostics.Process.Start("ln", "-s System " & Path.Combine(guBasePath, "system")).WaitForExit()
        CloseForms()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopAnswers()
        CloseForms()
        ' The licence tests start from a fresh trial and leave none behind.
        IO.File.Delete(LicenseFile)
        gSerialrecord = Licence
        gBRIDEVIKDatabase = ""
        ' The settings the tests changed go back to the saved ones.
        BRIDEVIK.My.MySettings.Default.Reload()
        Directory.Delete(Dir, True)
    End Sub

    ' The licence as a first start reads it: no License.dll yet, so a new trial is written.
    Private Shared Sub FreshTrial()
        IO.File.Delete(LicenseFile)
        gSerialrecord = New modActivation.SerialFormat
        Readlicense()
    End Sub

    ' File > New as the user does it: the folder and name in frmNew, then OK.
    Private Function NewDatabaseFromMenu(ByVal name As String) As String
        ' The menu (ToolStripMenuItem2) shows the form inside the main window, which the tests
        ' don't show: it is shown on its own.
        Dim dlg As New frmNew
        dlg.Show()
        dlg.txtPath.Text = Path.Combine(Dir, "Data")
        dlg.txtName.Text = name
        dlg.btnOK.PerformClick()
        Return Path.Combine(Dir, "Data", name & ".mdb")
    End Function

    ' File > New copies System/Model.mdb to the folder and name given and opens it, logged
    ' in as the first user (passwords are off in a new database).
    <Fact>
    Public Sub NewDatabaseFromTheFileMenu()
        Dim file = NewDatabaseFromMenu("Rentals")
        Assert.True(IO.File.Exists(file))
        Assert.Equal(file, gBRIDEVIKDatabase)
        Assert.Equal(file, Main.History(0).FullPath)
        Assert.Equal("Logged in: Admin, Administrator", Main.lblLogin.Text)
        Dim rs = New DAO.DBEngine().OpenDatabase(file).OpenRecordset("SELECT Version FROM dbDefault")
        Assert.Equal("10.0.0.0", rs.Fields("Version").Value)
        ' Toolbar Checkbooks on the new database opens the window on its new-checkbook choices, with
        ' nothing thrown (in the running program a throw there began its closing).
        Dim thrown As Exception = Nothing
        Dim onThrow As Threading.ThreadExceptionEventHandler = Sub(s, e) thrown = e.Exception
        AddHandler Application.ThreadException, onThrow
        Assert.True(Shown(New frmCheckbook With {.Position = Main.CheckBookBindingSource.Position}).pnlNew.Visible)
        RemoveHandler Application.ThreadException, onThrow
        Assert.Null(thrown)
    End Sub

    ' The database opened last is reopened at the next start (the history read back
    ' from the settings, ValidateDatabase("")), with the checkbook, property and posting date it was
    ' left on.
    <Fact>
    Public Sub NextStartReopensTheLastDatabase()
        Dim file = NewDatabaseFromMenu("Rentals")
        Dim group = Guid.NewGuid.ToString
        Dim db = New DAO.DBEngine().OpenDatabase(file)
        For Each ck In {"Elm Street", "Oak Street"}
            db.Execute("INSERT INTO CheckBook (ID, CheckBook_Name, Fiscal_Yr_Start_Mo, Fiscal_Year, Fiscal_Begin, Fiscal_End) VALUES ('" &
                       If(ck = "Oak Street", group, Guid.NewGuid.ToString) & "', '" & ck & "', 1, 2026, #1/1/2026#, #12/31/2026#)")
        Next
        db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & group & "', 'Oak Apartments')")
        db.Execute("UPDATE dbDefault SET Last_CkBook = 'Oak Street', Last_Property = 'Oak Apartments', UseCurrentDate = False, PostingDate = #3/16/2026#")
        db.Close()
        Dim other = NewDatabaseFromMenu("Other")
        Assert.Equal(other, gBRIDEVIKDatabase)
        Assert.True(Main.ValidateDatabase(file))

        Array.Clear(Main.History, 0, Main.History.Length)
        Main.ReadHistory()
        Assert.True(Main.ValidateDatabase(""))
        Assert.Equal(file, gBRIDEVIKDatabase)
        Assert.Equal(other, Main.History(1).FullPath)
        Assert.Equal("Oak Street", Main.CheckBookBindingSource.Current("CheckBook_Name"))
        Assert.Equal("Oak Apartments", Main.PropertyBindingSource.Current("Property_Name"))
        Assert.Equal(#3/16/2026#, gPostingDate.Date)
    End Sub

    ' A file that is not there is not opened, and no database stays current.
    <Fact>
    Public Sub MissingFileIsNotOpened()
        Dim file = NewDatabaseFromMenu("Rentals")
        Dim shown As String = ""
        Answer(Function(f) f.GetType.Name = "MessageBoxForm", Sub(f)
                                                                  shown = f.Text
                                                                  f.Close()
                                                              End Sub)
        Assert.False(Main.ValidateDatabase(Path.Combine(Dir, "Data", "Gone.mdb")))
        Assert.True(gBRIDEVIKDatabase = "")
        Assert.Equal(file, Main.History(0).FullPath)
    End Sub

    ' File > Exit saves the posting date to dbDefault, backs the database up to the
    ' backup folder (AutoBackup without the prompt, then the backup screen) and makes the emergency
    ' backup when the last one is 7 days old; the main window closes also when Properties, opened
    ' from the toolbar on a new property whose number boxes (square feet, units) are empty, is open
    ' (closed with its X, Mono's validation of those boxes keeps it open, hidden), and the e-mail
    ' typed into Tenants, the focus left in its box, is saved (Tenants is the one window shown: Mono
    ' writes the box anyway when another window is activated as Tenants closes).
    <Fact>
    Public Sub ExitSavesAndBacksUp()
        Dim file = NewDatabaseFromMenu("Rentals")
        Dim db = New DAO.DBEngine().OpenDatabase(file)
        NewDefaultCheckbook(db)
        db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) SELECT '00000000-0000-0000-0000-0000000000a1', ID, 'Ivy Court' FROM CheckBook")
        db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr, Status) SELECT '00000000-0000-0000-0000-0000000000a2', Group_ID, ID, 'I-1', 1 FROM Property")
        db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Surname, First_Name, Status) SELECT '00000000-0000-0000-0000-0000000000a3', Group_ID, Property_ID, ID, 'I-1', 'Ann Reed', 'Reed', 'Ann', 0 FROM Unit")
        Assert.True(Main.ValidateDatabase(file))
        Dim settings = BRIDEVIK.My.MySettings.Default
        settings.AutoBackup = True
        settings.PromptBackup = False
        settings.LastEmergencyBackup = Now.Date.AddDays(-8)
        ' The main window is shown without its start-up (Load: licence, splash, update check).
        Dim load = GetType(Form).GetField("LoadEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim events = CType(GetType(System.ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main), System.ComponentModel.EventHandlerList)
        events.RemoveHandler(load, events(load))
        Main.Show()
        Application.DoEvents()
        gPostingDate = #4/2/2026#
        Main.btnProperty.PerformClick()
        Application.DoEvents()
        Dim pf = Main.MdiChildren.OfType(Of frmProperties).Single
        pf.BindingNavigatorAddNewItem.PerformClick()
        pf.Close()
        ' Tenants, with an e-mail typed and the focus left in its box.
        Main.btnTenant.PerformClick()
        Application.DoEvents()
        Dim ut = Main.MdiChildren.OfType(Of frmTenant).Single.UsrTenant11
        ut.EmailTextBox.Focus()
        ut.EmailTextBox.Text = "ann@ivy.example"
        ' The backup screen follows the automatic backup: it is closed unused.
        Dim shown As Boolean
        Answer(Function(f) TypeOf f Is frmBackup, Sub(f)
                                                      shown = True
                                                      f.Close()
                                                  End Sub)
        Dim closed As Boolean
        AddHandler Main.FormClosed, Sub() closed = True
        Main.ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()

        Assert.True(closed)
        Assert.True(shown)
        Assert.Single(Directory.GetFiles(guBackupPath, "*-Rentals.BKU"))
        Assert.Single(Directory.GetFiles(Path.Combine(guSystemPath, "EBackup"), "*-Rentals.EBKU"))
        Assert.Equal(Now.Date, settings.LastEmergencyBackup)
        db = New DAO.DBEngine().OpenDatabase(file)
        Assert.Equal(#4/2/2026#, CDate(db.OpenRecordset("SELECT PostingDate FROM dbDefault").Fields("PostingDate").Value))
        Assert.Equal(2, db.OpenRecordset("SELECT * FROM Property").RecordCount)
        Assert.Equal("ann@ivy.example", db.OpenRecordset("SELECT Email FROM Tenant").Fields("Email").Value)
    End Sub

    ' The screen check reads the real screen (the user32/gdi32 stand-in): 1280x1024 is
    ' above the 800x600 the start refuses.
    <Fact>
    Public Sub ScreenSizeIsRead()
        Main.GetScreenResolution()
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width, gSize.Width)
        Assert.Equal(Screen.PrimaryScreen.Bounds.Height, gSize.Height)
        Assert.Equal(gSize.Width / 1280, gSize.Xfactor)
    End Sub

    ' The start installs a pending updater.exe.new over updater.exe, and Check for Updates starts
    ' Updater.exe: the build writes the updater beside BRIDEVIK.exe as updater.exe, and Updater.exe links to
    ' it, so that the update installed is the one started.
    <Fact>
    Public Sub UpdaterAnswersToTheNamesTheStartUses()
        Dim bin = DataFile(Path.Combine("..", "app", "bin"))
        Assert.True(IO.File.Exists(Path.Combine(bin, "updater.exe")))
        Dim link = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("readlink", Path.Combine(bin, "Updater.exe")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Equal("updater.exe", link.StandardOutput.ReadToEnd.Trim)
    End Sub

    ' The ticklers database is loaded into the tickler panel, and its assignees into the
    ' "For" list after "All".
    <Fact>
    Public Sub TicklersFillThePanel()
        Dim db = New DAO.DBEngine().OpenDatabase(guTicklerPath)
        db.Execute("INSERT INTO Tickler (Date_Event, Assigned_to, Title, Completed) VALUES (#" & Now.ToString("M/d/yyyy") & "#, 'Ann', 'Inspect unit 101', False)")
        db.Execute("INSERT INTO Tickler (Date_Event, Assigned_to, Title, Completed) VALUES (#" & Now.ToString("M/d/yyyy") & "#, 'Bob', 'Call the plumber', False)")
        db.Close()
        Main.SetTicklers()
        Assert.Equal(2, Main.TicklersDataSet1.Tickler.Rows.Count)
        Assert.Equal({"All", "Ann", "Bob"}, Main.tsddAssigned.Items.Cast(Of String).ToArray)
    End Sub

    ' The trial splash waits for the user (nothing preloaded); Activate, then Cancel on the
    ' activation window, brings the user back to it, still on the trial, and Continue Trial closes it.
    <Fact>
    Public Sub TrialSplashContinues()
        FreshTrial()
        Dim splash As New frmSplashScreen
        splash.Trial = True
        Answer(Function(f) TypeOf f Is frmActivation, Sub(f) CType(f, frmActivation).Button3.PerformClick())
        Answer(Function(f) f Is splash, Sub(f)
                                            splash.btnActivate.PerformClick()
                                            If splash.Enabled Then splash.btnContinue.PerformClick() Else splash.Hide()
                                        End Sub)
        splash.ShowDialog()
        Assert.True(splash.IsDisposed)
        Assert.Equal(modActivation.Edition.DEMONSTRATION, gSerialrecord.Edition)
    End Sub

    ' A first start writes a fresh 60-day trial licence, and the main window's banner counts
    ' its days; a trial started 61 days ago reads back as invalid, with the red banner.
    <Fact>
    Public Sub FreshTrialAndItsBanner()
        FreshTrial()
        Assert.True(IO.File.Exists(LicenseFile))
        Assert.Equal(modActivation.Edition.DEMONSTRATION, gSerialrecord.Edition)
        Main.SetupVersion()
        Assert.Equal("Trial Edition: 60 Days Remaining.", Main.lblNAG.Text)

        gSerialrecord.StartDate = Now.Date.AddDays(-61).ToString
        WriteLicense()
        gSerialrecord = New modActivation.SerialFormat
        Readlicense()
        Assert.Equal(modActivation.Edition.INVALID, gSerialrecord.Edition)
        Main.SetupVersion()
        Assert.Equal(Drawing.Color.Red, Main.lblNAG.BackColor)
        Assert.StartsWith("Invalid Edition", Main.lblNAG.Text)
    End Sub

    ' Activate by phone with a code that is not today's for this serial number: refused with
    ' the code's message, and the licence is no longer a trial.
    <Fact>
    Public Sub WrongPhoneCodeIsRefused()
        FreshTrial()
        Using dlg As New frmActivation
            dlg.Show()
            dlg.RadioButton2.Checked = True
            dlg.TextBox1.Text = "12345"
            dlg.NUM1.Text = "1234" : dlg.NUM2.Text = "5678" : dlg.NUM3.Text = "9012" : dlg.NUM4.Text = "3456"
            Dim refused As Boolean
            Answer(Function(f) IsMessage(f, "Invalid Unlock Code"), Sub(f)
                                                                       refused = True
                                                                       f.Close()
                                                                   End Sub)
            dlg.btnActivate.PerformClick()
            Assert.True(refused)
        End Using
        Assert.Equal(modActivation.Edition.INVALID, gSerialrecord.Edition)
        Assert.StartsWith("Invalid Edition", Main.lblNAG.Text)
    End Sub

    ' Activate over the Internet asks the licence server (the stand-in of stubs/WebService,
    ' at the address BRIDEVIK's settings name), which refuses; the trial stays as it was.
    <Fact>
    Public Sub OnlineActivationIsRefused()
        FreshTrial()
        Dim server As New VendorService.Server(VendorServiceFixture.FreePort(), "10.0.0.0", "", "")
        server.Start()
        Dim settings = BRIDEVIK.My.MySettings.Default
        Dim url = settings("BRIDEVIK_com_lorvivik_www_WebService")
        settings("BRIDEVIK_com_lorvivik_www_WebService") = server.Url
        Try
            Using dlg As New frmActivation
                dlg.Show()
                dlg.RadioButton1.Checked = True
                dlg.TextBox1.Text = "12345"
                dlg.txtName.Text = "Test Owner"
                Dim message As String = Nothing
                Answer(Function(f) f.GetType.Name = "MessageBoxForm", Sub(f)
                                                                          message = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                                                          f.Close()
                                                                      End Sub)
                dlg.btnActivate.PerformClick()
                Assert.Contains("Serial number 12345 cannot be activated", message)
                Assert.Equal("Error Registering Online.", dlg.Label14.Text)
            End Using
        Finally
            settings("BRIDEVIK_com_lorvivik_www_WebService") = url
            server.Stop()
        End Try
        Assert.Equal(modActivation.Edition.DEMONSTRATION, gSerialrecord.Edition)
        Assert.Equal(99999, gSerialrecord.SN)
    End Sub
End Class
