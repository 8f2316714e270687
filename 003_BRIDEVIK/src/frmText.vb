''' <summary>
''' Form whose OK button dismisses it by disposing it outright.
''' </summary>
Public Class frmText

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Once disposed, this form instance cannot be shown again.
        Dispose()
    End Sub
End Class
