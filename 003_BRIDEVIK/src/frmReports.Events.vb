Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ' More Options on a bill: the message printed on it and the order of the tenant's names.
    Private Sub ShowBillingOptions()
        TextBox4.Text = TextBox3.Text
        CenterPanel(Me, pnlbilling, 0.5)
        pnlbilling.Visible = True
        pnlbilling.BringToFront()
        TextBox4.Focus()
    End Sub

    ' OK: the message entered is the one of this report (the Com screen keeps it for later).
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox3.Text = TextBox4.Text
        pnlbilling.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        pnlbilling.Visible = False
    End Sub

    ' These events need no reaction: a label clicked, the favorites panel painted, boxes that are
    ' read when the report runs or the favorite is added, and Budgeting's year choice, which that
    ' report shows disabled.
    Private Sub NoReaction() Handles Label7.Click, TextBox1.TextChanged, TextBox3.TextChanged, cmbOpt5.SelectedIndexChanged, _
            pnlFavorites.Paint, txtDescription2.TextChanged, txtGroup2.TextChanged, txtReportName2.TextChanged
    End Sub
End Class
