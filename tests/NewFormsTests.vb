Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The rules that the added forms carry, through their own code as the main window calls them:
''' the log-in (frmLogin), a new database's name and place (frmNew), the history list (frmHistory),
''' the prompt before the close-time backup (frmBackupPrompt) and the item lines of checks and
''' invoices (usrCheckItems, usrRowItems). Needs a display (xvfb-run).
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class NewFormsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "newforms-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Dir, "bin", "Backups"))
        ' The backup screen keeps its folder in the settings (frmBackup_Load): the test's own is used.
        BRIDEVIK.My.MySettings.Default.BackupPath = ""
        InitPaths(Path.Combine(Dir, "bin", "BRIDEVIK"))
        Directory.CreateDirectory(guSystemPath)
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "Model.sql")), Path.Combine(guSystemPath, "Model.mdb")}))
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "ticklers.sql")), guTicklerPath}))
        Diagnostics.Process.Start("ln", "-s System " & Path.Combine(guBasePath, "system")).WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopAnswers()
        CloseForms()
        gBRIDEVIKDatabase = ""
        ' The settings the tests changed go back to the saved ones.
        BRIDEVIK.My.MySettings.Default.Reload()
        Directory.Delete(Dir, True)
    End Sub

    ' A database from Model.sql with passwords on and a second user, Clerk (password pw2).
    Private Function PasswordDatabase() As String
        Dim file = Path.Combine(Dir, "Locked.mdb")
        IO.File.Copy(Path.Combine(guSystemPath, "Model.mdb"), file)
        Dim db = New DAO.DBEngine().OpenDatabase(file)
        db.Execute("UPDATE dbDefault SET PasswordsEnabled = True")
        db.Execute("UPDATE Users SET User_Password = 'pw1'")
        db.Execute("INSERT INTO Users (ID, UserName, User_Password, Level, Active, Access_Tenant) VALUES ('" & Guid.NewGuid.ToString & "', 'Clerk', 'pw2', 3, True, True)")
        db.Close()
        Return file
    End Function

    ' Log In and ShowLogin: opening a database with passwords on asks for the user; the right
    ' password (the name in any case) logs that user in.
    <Fact>
    Public Sub LoginAccepted()
        Dim file = PasswordDatabase()
        Dim users As New List(Of String)
        Answer(Function(f) TypeOf f Is frmLogin, Sub(f)
                                                     Dim dlg = CType(f, frmLogin)
                                                     users.AddRange(dlg.cmbUser.Items.Cast(Of String))
                                                     dlg.cmbUser.Text = "clerk"
                                                     dlg.txtPassword.Text = "pw2"
                                                     dlg.btnOK.PerformClick()
                                                 End Sub)
        Assert.True(Main.ValidateDatabase(file))
        Assert.Equal({"Admin", "Clerk"}, users.OrderBy(Function(u) u))
        Assert.Equal(file, gBRIDEVIKDatabase)
        Assert.Equal("Clerk", gUser.Name)
        Assert.StartsWith("Logged in: Clerk, ", Main.lblLogin.Text)
    End Sub

    ' A wrong password is refused with a message and the form stays for another try; giving up
    ' (Cancel) leaves no database open.
    <Fact>
    Public Sub LoginRefused()
        Dim file = PasswordDatabase()
        Dim caption As String = Nothing
        Answer(Function(f) TypeOf f Is frmLogin, Sub(f)
                                                     Dim dlg = CType(f, frmLogin)
                                                     Answer(Function(m) IsMessage(m, "Log In"), Sub(m)
                                                                                                    caption = m.Text
                                                                                                    m.Close()
                                                                                                    Answer(Function(g) g Is dlg, Sub(g) dlg.btnCancel.PerformClick())
                                                                                                End Sub)
                                                     dlg.cmbUser.Text = "Clerk"
                                                     dlg.txtPassword.Text = "pw1"
                                                     dlg.btnOK.PerformClick()
                                                     Assert.Equal("", dlg.txtPassword.Text)
                                                 End Sub)
        Assert.False(Main.ValidateDatabase(file))
        Assert.Equal("Log In", caption)
        Assert.True(gBRIDEVIKDatabase = "")
    End Sub

    ' frmNew: the name is given ".mdb" unless it holds it already; without a name nothing is made.
    <Fact>
    Public Sub NewDatabaseNameAndFolder()
        Using dlg As New frmNew
            dlg.Show()
            dlg.txtPath.Text = Dir
            dlg.txtName.Text = "Books.MDB"
            dlg.btnOK.PerformClick()
        End Using
        Assert.True(IO.File.Exists(Path.Combine(Dir, "Books.MDB")))
        Assert.False(IO.File.Exists(Path.Combine(Dir, "Books.MDB.mdb")))
        Assert.Equal(Path.Combine(Dir, "Books.MDB"), gBRIDEVIKDatabase)

        Using dlg As New frmNew
            dlg.Show()
            dlg.txtPath.Text = Dir
            dlg.txtName.Text = " "
            Dim refused As Boolean
            Answer(Function(f) IsMessage(f, "Create New BRIDEVIK Database"), Sub(f)
                                                                                refused = True
                                                                                f.Close()
                                                                            End Sub)
            dlg.btnOK.PerformClick()
            Assert.True(refused)
        End Using
        Assert.Single(Directory.GetFiles(Dir))
    End Sub

    ' The history keeps the last ten databases, most recent first; one opened again moves to the
    ' top without a second entry; frmHistory lists them and opens the one chosen.
    <Fact>
    Public Sub HistoryKeptAndTrimmed()
        Dim files As New List(Of String)
        For i = 1 To 11
            files.Add(Path.Combine(Dir, "db" & i & ".mdb"))
            IO.File.Copy(Path.Combine(guSystemPath, "Model.mdb"), files.Last)
            Main.UpdateHistory(files.Last)
        Next
        Assert.Equal(Enumerable.Range(2, 10).Reverse.Select(Function(i) Path.Combine(Dir, "db" & i & ".mdb")),
                     Enumerable.Range(0, 10).Select(Function(i) Main.History(i).FullPath))

        Main.UpdateHistory(files(4))
        Assert.Equal(files(4), Main.History(0).FullPath)
        Assert.Equal(files(10), Main.History(1).FullPath)
        Assert.Equal(files(1), Main.History(9).FullPath)
        Assert.Single(Main.History, Function(h) h.FullPath = files(4))

        Using dlg As New frmHistory
            dlg.Show()
            Assert.Equal(10, dlg.ListView1.Items.Count)
            Assert.Equal(files(4), dlg.ListView1.Items(0).Text)
            dlg.ListView1.Items(2).Selected = True
            dlg.btnOpen.PerformClick()
        End Using
        Assert.Equal(files(9), gBRIDEVIKDatabase)
        Assert.Equal(files(9), Main.History(0).FullPath)
    End Sub

    ' usrCheckItems and usrRowItems (the item lines of checks and invoices): the total follows the
    ' lines added, typed and deleted, an amount that is not a number counts 0, and the lines after
    ' a deleted one are numbered again.
    <Fact>
    Public Sub CheckItemsTotalAndNumbering()
        Dim totals As New List(Of Decimal)
        Using items As New usrCheckItems
            AddHandler items.TotalChanged, Sub(t) totals.Add(t)
            items.Add("5100", "Repairs", 120.5D, "Oak Apartments", "101")
            items.Add("5200", "Supplies", 30D, "Oak Apartments", "")
            items.Add("5300", "Fees", 10D, "Oak Apartments", "")
            Assert.Equal(3, items.RowCount)
            Assert.Equal(160.5D, totals.Last)
            items.Item(2).txtAmount.Text = "abc"
            Assert.Equal(130.5D, totals.Last)
            items.Delete(1)
            Assert.Equal(2, items.RowCount)
            Assert.Equal("1", items.Item(1).TXTNum.Text)
            Assert.Equal("Fees", items.Item(2).txtDescription.Text)
            Assert.Equal(10D, totals.Last)
        End Using
    End Sub

    ' Exit with PromptBackup: Cancel on frmBackupPrompt keeps the program open, with no backup.
    <Fact>
    Public Sub BackupPromptCancelKeepsTheProgramOpen()
        Dim file = Path.Combine(Dir, "Rentals.mdb")
        IO.File.Copy(Path.Combine(guSystemPath, "Model.mdb"), file)
        Assert.True(Main.ValidateDatabase(file))
        BRIDEVIK.My.MySettings.Default.AutoBackup = True
        BRIDEVIK.My.MySettings.Default.PromptBackup = True
        Answer(Function(f) TypeOf f Is frmBackupPrompt, Sub(f) CType(f, frmBackupPrompt).btnCancel.PerformClick())
        Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
        GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, {e})
        Assert.True(e.Cancel)
        Assert.Empty(Directory.GetFiles(guBackupPath))
    End Sub
End Class
