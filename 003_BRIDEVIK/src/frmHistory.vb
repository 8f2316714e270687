''' <summary>
''' The databases opened before (frmMain's History, most recent first); Open or a double click
''' opens the chosen one as the current database.
''' </summary>
Public Class frmHistory

    Private Sub frmHistory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ListView1.Items.Clear()
        For i As Integer = 0 To UBound(frmMain.History)
            If frmMain.History(i).FullPath <> Nothing Then
                ListView1.Items.Add(frmMain.History(i).FullPath).SubItems.Add(frmMain.History(i).LastAccessed.ToString)
            End If
        Next
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, ListView1.DoubleClick
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim sPath As String = ListView1.SelectedItems(0).Text
        Me.Close()
        frmMain.ValidateDatabase(sPath)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
