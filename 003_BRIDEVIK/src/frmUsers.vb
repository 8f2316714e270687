''' <summary>
''' Lists the computers that have the database open (Jet's user roster, read through
''' DataConnection). Shown from Tools > Show Database Users, and by ValidateDatabase, with
''' lblWarning, when another computer holds the database being opened.
''' </summary>
Public Class frmUsers

    Public Sub ShowUsers()
        Dim schemaGuid As New Guid("947bb102-5d43-11d1-bdbf-00c04fb92675")
        Try
            Using DBConnection As New OleDb.OleDbConnection(DataConnection)
                DBConnection.Open()
                dgvUsers.DataSource = DBConnection.GetOleDbSchemaTable(schemaGuid, Nothing)
                DBConnection.Close()
            End Using
        Catch ex As Exception
            dgvUsers.DataSource = Nothing
        End Try
    End Sub

    Private Sub frmUsers_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then ShowUsers()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ShowUsers()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The warning belongs to one refused open; the next showing starts without it.
        lblWarning.Visible = False
        Me.Close()
    End Sub
End Class
