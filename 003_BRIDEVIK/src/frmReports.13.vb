Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ' New/Edit beside the ad hoc reports opens the query builder, as the "..." button does.
    Private Sub btnAdHoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdHoc.Click
        frmQueryBuilder.ShowDialog(Me)
    End Sub

    ' Cancel on the favorites panel closes it over the report options.
    Private Sub btnCancelFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelFavorites.Click
        pnlFavorites.Visible = False
    End Sub
End Class
