Partial Public Class frmOptions
    ' The violation rule's letter and the Back Up Now button.

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The letter sent for a violation of the current rule.
        If ViolationRulesBindingSource.Current Is Nothing Then Exit Sub
        OpenFileDialog1.FileName = LetterTextBox.Text
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            ViolationRulesBindingSource.Current("Letter") = OpenFileDialog1.FileName
            LetterTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        frmMain.DisplayBackup(False)
    End Sub
End Class
