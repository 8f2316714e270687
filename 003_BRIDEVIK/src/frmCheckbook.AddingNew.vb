' Hooks the binding source's AddingNew event but leaves NewObject unset, so default item creation
' applies.
Partial Class frmCheckbook
    Inherits System.Windows.Forms.Form

    Private Sub CheckBookBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CheckBookBindingSource.AddingNew

    End Sub
End Class
