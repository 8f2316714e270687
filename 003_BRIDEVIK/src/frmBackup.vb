Imports System.IO

Public Class frmBackup

    ''' <summary>
    ''' Turns the OK button on when the backup folder box holds any text, since any non-empty string
    ''' compares greater than "". The file name box is not checked, although its TextChanged handler
    ''' also calls this.
    ''' </summary>
    Private Sub EnableOK()
        Dim bOK As Boolean
        bOK = False
        If Me.BackupPathTextBox.Text > "" Then
            bOK = True
        End If

        Me.btnOk.Enabled = bOK
    End Sub

    Private Sub Backup_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub

    Private Sub Backup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Fills in the help text, then picks the starting folder. A folder saved in the settings wins;
    ''' otherwise it uses a "Backups" folder under the path that GetParentPath returns for the
    ''' application directory. Any exception here is caught and ignored.
    ''' </summary>
    Private Sub Backup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Me.Label3.Text = "This function will copy the data from the database to a secure, compressed file with the extension 'bku'."
            Me.Label3.Text = Me.Label3.Text + (vbCrLf & vbCrLf) + "Backups are named by date and database to ensure that a backup from one day doesn't replace one from a previous day. Backups are like 'suitcases' with your compressed database packed in them, so they take up much less disk space." & ""
            Me.ToolStripStatusLabel1.Text = ""

            Dim sDefaultBackupPath As String = Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "Backups")
            If Not String.IsNullOrEmpty(My.Settings.BackupPath) Then
                sDefaultBackupPath = My.Settings.BackupPath
            End If
            If Me.DefaultsBindingSource.Current IsNot Nothing Then

            End If

            ' BackupPathTextBox is bound to the BackupPath setting with OnPropertyChanged, so this
            ' also writes the saved folder, or the default folder when none is saved, to the setting.
            Me.BackupPathTextBox.Text = sDefaultBackupPath
            Me.TextBox1.Visible = True
            Me.Label2.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The browser opens at the saved folder when one is stored, rooted at the desktop.
        Me.FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        If Not My.Settings.BackupPath Is Nothing Then
            Me.FolderBrowserDialog1.SelectedPath = My.Settings.BackupPath
        End If
        If Me.FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Changing the path replaces whatever name the user typed in TextBox1 with a newly
            ' generated one.
            Me.BackupPathTextBox.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim i As Integer = 0
        Dim sFileName As String

        ' Inputs stay disabled while BackupFile runs, so the path and name can't change during the
        ' copy.
        Me.Button3.Enabled = False
        Me.BackupPathTextBox.Enabled = False
        Me.TextBox1.Enabled = False
        Me.btnOk.Enabled = False

        ' Path.GetFileName on a folder path gives its last segment, for example "Backups" for
        ' "C:\Data\Backups".
        Me.ToolStripStatusLabel1.Text = "Initializing " + Path.GetFileName(Me.BackupPathTextBox.Text)

        sFileName = Me.TextBox1.Text
        ' The extension check ignores case: "daily" becomes "daily.bku", while "daily.BKU" stays
        ' as it is.
        If Not sFileName.ToUpper.EndsWith(".BKU") Then
            sFileName = sFileName + ".bku"
        End If
        Me.Button2.Enabled = False
        If BackupFile(gBRIDEVIKDatabase, Me.BackupPathTextBox.Text, sFileName,
                ToolStripProgressBar1, False) Then
            Me.ToolStripProgressBar1.ProgressBar.Value = 100
            Me.ToolStripStatusLabel1.Text = "Backup '" + sFileName.ToString + "' Complete."
            ' Refresh draws the completed status before the one-second pause, and Dispose then
            ' closes the form.
            Me.Refresh()
            System.Threading.Thread.Sleep(1000)
            Me.Dispose()

        Else
            Me.ToolStripStatusLabel1.Text = "Backup '" + sFileName.ToString + "' Failed. Check the path and try again."
            Me.Button3.Enabled = True
            Me.BackupPathTextBox.Enabled = True
            Me.TextBox1.Enabled = True
            ' On failure the inputs are turned back on, and EnableOK sets OK from the path text
            ' instead of simply enabling it.
            EnableOK()
        End If
        Me.Button2.Enabled = True
    End Sub


    Private Sub BackupPathTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupPathTextBox.TextChanged
        EnableOK()
        ' Every change of folder regenerates the backup name for gBRIDEVIKDatabase.
        Me.TextBox1.Text = GetBackupName(gBRIDEVIKDatabase)
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        EnableOK()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes the form without making a backup.
        Me.Dispose()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub DefaultsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultsBindingSource.CurrentChanged

    End Sub
End Class
