' Handles btnNewCheckbook's GiveFeedback drag event with an empty body, so the default drag
' cursors stay in effect.
Partial Class frmCheckbook
    Inherits System.Windows.Forms.Form

    Private Sub btnNewCheckbook_GiveFeedback(ByVal sender As System.Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles btnNewCheckbook.GiveFeedback

    End Sub
End Class
