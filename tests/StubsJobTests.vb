Imports System.Linq

' Jobs that run through the stand-ins of the outside libraries (stubs/): each test goes through the program's own code.
Public Class StubsJobTests

    ' An e-mail sent through Outlook (the UseOutlook setting is on by default) lands in the outbox as one message,
    ' addressed and titled as given, with its attachment.
    <Fact>
    Public Sub EmailThroughOutlookWritesTheMessageWithItsAttachment()
        Dim outbox As String = Path.Combine(Path.GetTempPath(), "outbox-" & Guid.NewGuid.ToString("N"))
        Dim attachment As String = Path.Combine(Path.GetTempPath(), "ledger-" & Guid.NewGuid.ToString("N") & ".txt")
        File.WriteAllText(attachment, "Balance due: 100.00")
        Environment.SetEnvironmentVariable("OUTBOX", outbox)
        Try
            Dim files As New Collection
            files.Add(attachment)
            Assert.True(BRIDEVIK.modEmail.sendemail("tenant@example.com", "Rent due", "Please pay the balance.", False, files))
            Dim message As String = File.ReadAllText(Directory.GetFiles(outbox).Single())
            Assert.Contains("To: tenant@example.com", message)
            Assert.Contains("Subject: Rent due", message)
            Assert.Contains("filename=" & Path.GetFileName(attachment), message)
        Finally
            Environment.SetEnvironmentVariable("OUTBOX", Nothing)
            File.Delete(attachment)
            If Directory.Exists(outbox) Then Directory.Delete(outbox, True)
        End Try
    End Sub

    ' Start-up: the screen size and resolution that frmMain reads through the user32/gdi32 functions are the display's,
    ' so the start no longer stops at "0x0 screen resolution".
    <Fact>
    Public Sub StartUpReadsTheScreenResolution()
        Using main As New BRIDEVIK.frmMain
            main.GetScreenResolution()
        End Using
        Assert.Equal(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width, BRIDEVIK.gSize.Width)
        Assert.Equal(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height, BRIDEVIK.gSize.Height)
        Assert.True(BRIDEVIK.gSize.DPI > 0)
    End Sub

    ' In the restore window, opening a folder lists its backups, choosing one names the database it holds, and OK
    ' restores that database into the chosen folder.
    <Fact>
    Public Sub RestoreChoosesABackupFromTheFolderListsAndRestoresIt()
        Dim work As String = Path.Combine(Path.GetTempPath(), "restore-" & Guid.NewGuid.ToString("N"))
        Dim backups As String = Path.Combine(work, "Backups")
        Dim target As String = Path.Combine(work, "Data")
        Directory.CreateDirectory(backups)
        Directory.CreateDirectory(target)
        Dim database As String = Path.Combine(work, "Rentals.mdb")
        File.WriteAllText(database, "the database")
        Try
            Assert.True(BRIDEVIK.modBackup.BackupFile(database, backups, "Rentals.bku"))
            Using form As New BRIDEVIK.frmRestore
                form.Show()
                form.DirListBox1.Path = backups
                form.FileListBox1.SelectedIndex = form.FileListBox1.Items.IndexOf("Rentals.bku")
                Assert.Equal("Rentals.mdb", form.TextBox2.Text)
                form.txtRestorePath.Text = target
                form.btnOk.PerformClick()
            End Using
            Assert.Equal("the database", File.ReadAllText(Path.Combine(target, "Rentals.mdb")))
        Finally
            Directory.Delete(work, True)
        End Try
    End Sub

End Class
