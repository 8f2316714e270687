Partial Public Class frmWorkOrders
    Inherits System.Windows.Forms.Form

    Private Sub frmWorkOrders_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        UpdateToolbar(WorkOrderBindingNavigator, frmMain.ShowLabelsToolStripMenuItem.Checked)
    End Sub

    ' The main window's menus are enabled again whenever this form closes.
    Private Sub frmWorkOrders_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        frmMain.EnableMenus()
    End Sub
End Class
