Imports System.IO
''' <summary>
''' Tools > Repair &amp; Compact Database: optionally backs the open database up (BackupFile), then
''' compacts it into a new file beside it and puts that file in its place.
''' </summary>
Public Class frmUtilities

    Private Sub frmUtilities_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Cursor.Current = Cursors.Default
        txtDatabase.Text = gBRIDEVIKDatabase
        lblStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Compacts Database in place. Returns False, with the file unchanged, when the compact fails.
    ''' </summary>
    Public Function CompactDatabase(ByVal Database As String) As Boolean
        ' The compacted copy goes beside the database, named with ".compact" added. Any such file
        ' left from an earlier run is deleted first, so the compact writes a fresh file.
        Dim tmp As String = Database & ".compact"
        Try
            If File.Exists(tmp) Then File.Delete(tmp)
            Dim dbEngine As New DAO.DBEngine
            dbEngine.SystemDB = "System.mdw"
            dbEngine.CompactDatabase(Database, tmp)
            ' The database is overwritten only after CompactDatabase has returned. If it throws,
            ' the catch removes the temporary file and returns False.
            File.Copy(tmp, Database, True)
            File.Delete(tmp)
            Return True
        Catch ex As Exception
            If File.Exists(tmp) Then File.Delete(tmp)
            MsgBox("The database could not be compacted." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    Private Sub btnCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompact.Click
        ' Appending "" turns a Nothing path into an empty string, so Trim has something to work
        ' on.
        If (gBRIDEVIKDatabase & "").Trim = "" OrElse Not File.Exists(gBRIDEVIKDatabase) Then
            MsgBox("No database is open.")
            Return
        End If
        ' The size is read before the backup and compact so the status line can compare it with
        ' the result. For example, 2,097,152 bytes shows as "2,048 KB".
        Dim before As Long = New FileInfo(gBRIDEVIKDatabase).Length
        Cursor = Cursors.WaitCursor
        btnCompact.Enabled = False
        If ckBackup.Checked Then
            lblStatus.Text = "Backing up..."
            lblStatus.Refresh()
            ' When the backup fails, the method returns before compacting and puts the button and
            ' cursor back first.
            If Not BackupFile(gBRIDEVIKDatabase, guBackupPath, GetBackupName(gBRIDEVIKDatabase)) Then
                lblStatus.Text = "Backup failed; the database was not compacted."
                btnCompact.Enabled = True
                Cursor = Cursors.Default
                Return
            End If
        End If
        ' Refresh repaints the label now, because the compact that follows blocks the form from
        ' painting until it ends.
        lblStatus.Text = "Compacting..."
        lblStatus.Refresh()
        If CompactDatabase(gBRIDEVIKDatabase) Then
            lblStatus.Text = "Done: " & Format(before / 1024, "#,##0") & " KB before, " & Format(New FileInfo(gBRIDEVIKDatabase).Length / 1024, "#,##0") & " KB after."
        Else
            lblStatus.Text = "The database was not changed."
        End If
        ' This runs after either result, so the button and cursor are restored whether or not the
        ' compact worked.
        btnCompact.Enabled = True
        Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
