''' <summary>
''' File > New BRIDEVIK Database: copies the empty model database to the chosen folder and name
''' (CreateNewDatabase) and opens the new file as the current database.
''' </summary>
Public Class frmNew

    Private Sub frmNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtPath.Text = guDataPath
        ' A saved data folder, when not empty, replaces the default folder in the path box.
        If My.Settings.DataPath > "" Then txtPath.Text = My.Settings.DataPath
        txtName.Text = ""
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        FolderBrowserDialog1.SelectedPath = txtPath.Text
        If FolderBrowserDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then txtPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtName.Text.Trim = "" Or txtPath.Text.Trim = "" Then
            MsgBox("Please enter a folder and a name for the new database.", MsgBoxStyle.OkOnly, "Create New BRIDEVIK Database")
            Exit Sub
        End If
        Dim newdb As String = System.IO.Path.Combine(txtPath.Text.Trim, txtName.Text.Trim)
        ' The test ignores case, so "Rentals" becomes "Rentals.mdb" and "Rentals.MDB" stays as it
        ' is.
        If Not newdb.ToUpper.Contains(".MDB") Then newdb = newdb & ".mdb"
        ' The path and name go in as typed and trimmed, without the added extension. When this
        ' returns False the window stays open so the entry can be corrected.
        If Not CreateNewDatabase(txtPath.Text.Trim, txtName.Text.Trim, "") Then Exit Sub
        ' The window closes before the new file is opened as the current database.
        Me.Close()
        frmMain.ValidateDatabase(newdb)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
