Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the checkbooks and the tables the form shows from the open database. Constraints stay
    ''' off while the tables fill one at a time.
    ''' </summary>
    Private Sub Checkbook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindRelation(FKCheckBookMICRBindingSource, "FK_CheckBook_MICR")
        BindRelation(FKCheckBookChecksBindingSource, "FK_CheckBook_Checks")
        BindRelation(FKCheckBookReceiptsBindingSource, "FK_Checkbook_Receipts")
        Me._2008dataDataSet.EnforceConstraints = False
        For Each ta As Object In New Object() {CheckBookTableAdapter, DefaultsTableAdapter, GlAcctsTableAdapter, MICRTableAdapter, _
                                               OtherAcctsTableAdapter, UserFieldsTableAdapter, ReceiptsTableAdapter, ChecksTableAdapter, PropertyTableAdapter}
            ta.Connection.ConnectionString = DataConnection
        Next
        DefaultsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        MICRTableAdapter.Fill(Me._2008dataDataSet.MICR)
        OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
        UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
        ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
        PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)
        ' Position is the row of the main window's list, which is in name order: the window opens on
        ' that checkbook's row of its own list.
        If DefaultPosition >= 0 AndAlso DefaultPosition < frmMain.CheckBookBindingSource.Count Then DefaultPosition = CheckBookBindingSource.Find("ID", frmMain.CheckBookBindingSource(DefaultPosition)("ID"))
    End Sub

    Private Sub Checkbook_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        UpdateToolbar(CheckBookBindingNavigator, frmMain.ShowLabelsToolStripMenuItem.Checked)
    End Sub

    ''' <summary>
    ''' Closing saves the checkbook, as the other maintenance screens do, and re-enables the main
    ''' window's menus.
    ''' </summary>
    Private Sub Checkbook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        If CheckBookBindingSource.Current IsNot Nothing Then Save()
        frmMain.EnableMenus()
    End Sub

    ' Leaving the window needs no reaction: closing it saves the checkbook.
    Private Sub Checkbook_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
    End Sub

    ' A new checkbook is made on the new-checkbook panel (name and chart of accounts).
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        CheckBookBindingSource.CancelEdit()
        ' The chart may be copied from any checkbook on file (option 2 names it by its name).
        cmbDefCK.Items.Clear()
        For Each dr As DataRowView In CheckBookBindingSource
            cmbDefCK.Items.Add(dr("Checkbook_Name"))
        Next
        rbca2.Enabled = cmbDefCK.Items.Count > 0
        cmbDefCK.Enabled = rbca2.Enabled
        pnlNew.Visible = True
        pnlNew.BringToFront()
    End Sub
End Class
