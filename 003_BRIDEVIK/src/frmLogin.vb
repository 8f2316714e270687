''' <summary>
''' Log-in for a password-protected database (frmMain.ShowLogin): the user name and password
''' are checked against the Users rows of the open database, and the user found becomes gUser.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbUser.Items.Clear()
        ' The users as the database holds them now: Preferences may have added one since it opened.
        frmMain.UsersTableAdapter.Fill(frmMain._2008dataDataSet.Users)
        For Each row As DataRowView In frmMain.UsersBindingSource.List
            If Not IsDBNull(row("UserName")) Then cmbUser.Items.Add(row("UserName"))
        Next
        If gUser.Name > "" Then cmbUser.Text = gUser.Name
        txtPassword.Text = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        For Each row As DataRowView In frmMain.UsersBindingSource.List
            If String.Compare(row("UserName").ToString, cmbUser.Text.Trim, True) = 0 And _
               row("User_Password").ToString = txtPassword.Text Then
                frmMain.SetGUser(row)
                frmMain.lblLogin.Text = "Logged in: " & gUser.Name & ", " & frmMain.GetLevel()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If
        Next
        MsgBox("The user name or password is not correct. Please try again.", MsgBoxStyle.OkOnly, "Log In")
        txtPassword.Text = ""
        txtPassword.Focus()
    End Sub
End Class
