''' <summary>
''' Lets the user pick a backup file from linked drive, folder and file lists, choose a destination
''' folder and file name, and expand the backup there through RestoreBackup. Picking a file puts its
''' full path in TextBox1. That change derives a suggested name into TextBox2 and resets the
''' destination to guDataPath, and a non-blank TextBox2 enables btnOk. btnOk_Click records the
''' outcome in bRestored and Outfile. The closing handler reads those two fields to decide whether
''' to offer switching frmMain to the restored database.
''' </summary>
Public Class frmRestore
    ''' <summary>
    ''' Cleared at the start of each restore attempt and set only after RestoreBackup succeeds, so
    ''' FormClosing prompts only for a completed restore.
    ''' </summary>
    Dim bRestored As Boolean = False
    ''' <summary>
    ''' Full path of the restored file; it holds a meaningful value only while bRestored is True.
    ''' </summary>
    Dim Outfile As String
    Private Sub SplitContainer3_Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer3.Panel1.Paint

    End Sub

    ''' <summary>
    ''' Runs on every close. The prompt appears only after a successful restore to a path other than
    ''' gBRIDEVIKDatabase; the form is hidden first so only the prompt shows. Menus are re-enabled either
    ''' way.
    ''' </summary>
    Private Sub frmRestore_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim sMsg As String
        If bRestored Then
            Me.Hide()
            If Outfile <> gBRIDEVIKDatabase Then
                sMsg = "Do you want to make '" & Outfile & "' your current database?"
                If MsgBox(sMsg, MsgBoxStyle.YesNo, "Change Current Database") = MsgBoxResult.Yes Then
                    frmMain.ValidateDatabase(Outfile)
                End If
            End If
        End If
        frmMain.EnableMenus()

    End Sub

    Private Sub Restore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RestorePath As String
        Dim MydataPath As String
        Dim ex As Exception

        ' Start from the global backup and data folders; a non-empty My.Settings value replaces
        ' each one.
        RestorePath = guBackupPath
        MydataPath = guDataPath

        If Not IsNothing(My.Settings.BackupPath) Then
            If My.Settings.BackupPath > "" Then
                RestorePath = My.Settings.BackupPath
            End If
        End If
        If Not IsNothing(My.Settings.DataPath) Then
            If My.Settings.DataPath > "" Then
                MydataPath = My.Settings.DataPath
            End If
        End If

        ' Setting Drive or Path to a location that does not exist can throw. The exception is
        ' swallowed so the form still opens, but txtRestorePath is then left unset if an earlier
        ' line threw.
        Try
            DriveListBox1.Drive = RestorePath
            DirListBox1.Path = RestorePath
            txtRestorePath.Text = MydataPath
        Catch ex
        End Try

        Label5.Text = "Backups are compressed files that contain copies of your database." & vbNewLine & vbNewLine & "Restoring them expands them so they are usable in BRIDEVIK.  You may change the name or the location of the file being restored. If you do not change the name or location, the restored database may overwrite and replace your current database."
        ToolStripStatusLabel1.Text = ""
    End Sub

    Private Sub DriveListBox1_DropDownStyleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriveListBox1.DropDownStyleChanged

    End Sub

    Private Sub DriveListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriveListBox1.SelectedIndexChanged
        ' The directory list follows the chosen drive and the file list follows the directory
        ' list, so all three lists stay in step.
        DirListBox1.Path = DriveListBox1.SelectedItem.ToString
        FileListBox1.Path = DirListBox1.Path
    End Sub

    Private Sub DirListBox1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirListBox1.Change
        FileListBox1.Path = DirListBox1.Path
        Label7.Text = "Files in " & DirListBox1.Path
        FileListBox1.Update()
    End Sub

    Private Sub DirListBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirListBox1.Click

    End Sub

    Private Sub DirListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirListBox1.DoubleClick

    End Sub

    Private Sub DirListBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DirListBox1.MouseClick

    End Sub

    Private Sub DirListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirListBox1.SelectedIndexChanged
        ' Clearing TextBox1 runs TextBox1_TextChanged, which blanks TextBox2 and so disables btnOk
        ' until a file is picked in the new folder.
        TextBox1.Text = ""
    End Sub

    Private Sub FileListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListBox1.SelectedIndexChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' A blank or whitespace-only path clears the suggested name instead of parsing it.
        If TextBox1.Text.Trim.Length > 0 Then
            Dim sFilename
            sFilename = GetFileNamefromZip(TextBox1.Text)
            TextBox2.Text = GetName(sFilename)
        Else
            TextBox2.Text = ""
        End If
        ' This runs on every change, so a folder chosen with Button3 or loaded from
        ' My.Settings.DataPath is replaced by guDataPath whenever the selected backup changes.
        txtRestorePath.Text = guDataPath
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FolderBrowserDialog1.SelectedPath = guDataPath
        ' Here the setting wins whenever it is not Nothing, even if it is empty, whereas
        ' Restore_Load also requires it to be non-empty.
        If Not IsNothing(My.Settings.DataPath) Then FolderBrowserDialog1.SelectedPath = My.Settings.DataPath
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtRestorePath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRestorePath.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        ' The string comparison is True for any non-blank name: " a " enables the button, while "
        ' " trims to "" and disables it.
        btnOk.Enabled = (TextBox2.Text.Trim > "")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Inputs are locked before RestoreBackup runs. After a success they stay locked and btnOk
        ' stays disabled, so only Close remains. After a failure they are unlocked for another
        ' try.
        bRestored = False
        btnOk.Enabled = False
        TextBox2.Enabled = False
        txtRestorePath.Enabled = False
        Button3.Enabled = False
        ToolStripStatusLabel1.Text = ""

        If RestoreBackup(TextBox1.Text, txtRestorePath.Text, TextBox2.Text, ToolStripProgressBar1) Then
            ' The bar is forced to full on success, whatever value RestoreBackup left it at.
            ToolStripProgressBar1.ProgressBar.Value = 100
            ToolStripStatusLabel1.Text = "Restore completed."
            Button2.Text = "&Close"
            ' For example, "C:\Data" and "Jobs.mdb" give "C:\Data\Jobs.mdb", which FormClosing
            ' compares with gBRIDEVIKDatabase.
            Outfile = System.IO.Path.Combine(txtRestorePath.Text, TextBox2.Text)
            ' This is set only after Outfile is assigned, so FormClosing never sees True paired
            ' with an older path.
            bRestored = True
        Else
            TextBox2.Enabled = True
            txtRestorePath.Enabled = True
            btnOk.Enabled = True
            Button3.Enabled = True
            ToolStripStatusLabel1.Text = "Restore failed!"
        End If

    End Sub

    Private Sub FileListBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileListBox1.SelectedValueChanged
        ' For example, "D:\Backups" and "b.zip" give "D:\Backups\b.zip", which
        ' TextBox1_TextChanged then turns into a suggested name.
        TextBox1.Text = System.IO.Path.Combine(DirListBox1.Path, FileListBox1.FileName)
    End Sub

    Private Sub DirListBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirListBox1.SelectedValueChanged

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub SplitContainer3_Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer3.Panel2.Paint

    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel1.Paint

    End Sub

    Private Sub DirListBox1_ValueMemberChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirListBox1.ValueMemberChanged
        ' This keeps the file list pointed at the directory list's current path.
        FileListBox1.Path = DirListBox1.Path
    End Sub
End Class
