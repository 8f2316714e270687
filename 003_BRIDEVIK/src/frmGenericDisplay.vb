''' <summary>
''' A plain window that shows a picture as its background image (usrPicBar's Show Enlarged sets
''' the image and the size). Escape closes it.
''' </summary>
Public Class frmGenericDisplay

    Private Sub frmGenericDisplay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
