' Adds a BindingContextChanged handler to frmMain whose empty body runs no code when the form's
' binding context changes.
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_BindingContextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BindingContextChanged

    End Sub

End Class
