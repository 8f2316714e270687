Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    ' Moving to another user sets the rights that may be edited for that user's level.
    Private Sub UserBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserBindingSource.CurrentChanged
        If bInit Then Exit Sub
        EnableUser()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ValidateActive(Me)
        UserBindingSource.EndEdit()
        UserTableAdapter.Update(Me._2008dataDataSet.Users)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        UserBindingSource.CancelEdit()
    End Sub

    ' Change Password opens the password for entry with its confirmation box.
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        EnablePassword(True)
    End Sub

    ' The confirmation is checked as it is typed.
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged, User_PasswordTextBox.TextChanged
        If TextBox7.Visible Then ValidatePassword()
    End Sub

    Private Sub Access_ReportsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Access_ReportsCheckBox.CheckedChanged
        If bInit Or UserBindingSource.Current Is Nothing Then Exit Sub
        EnableReports(Access_ReportsCheckBox.Checked)
    End Sub

    ' The steps list follows the violation event shown.
    Private Sub ViolationMasterBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViolationMasterBindingSource.CurrentItemChanged
        UpdateEvents()
    End Sub
End Class
