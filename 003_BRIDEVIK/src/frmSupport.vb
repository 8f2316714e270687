''' <summary>
''' Support: what a support request needs (version, edition, serial number, database, support
''' address) and the Support and Forums pages in the program's browser.
''' </summary>
Public Class frmSupport

    Private Sub frmSupport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Sets the default arrow cursor as the form loads, so a wait cursor that is still current
        ' does not stay over it.
        Cursor.Current = Cursors.Default
        ' Each item is one line, joined with vbCrLf; only the serial number needs ToString, and
        ' the other values are joined as they stand.
        txtInfo.Text = "Version: " & GetVersionString() & vbCrLf & _
            "Edition: " & StrVersion(gSerialrecord.Edition) & vbCrLf & _
            "Serial number: " & gSerialrecord.SN.ToString & vbCrLf & _
            "Licensed to: " & gSerialrecord.Owner & vbCrLf & _
            "Database: " & gBRIDEVIKDatabase & vbCrLf & _
            "Support e-mail: " & My.Settings.SupportEmail
    End Sub

    Private Sub btnSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupport.Click
        ' A setting of Nothing makes the button do nothing and show no message; otherwise the main
        ' form's browser opens on the URL's text with the title "Support".
        If My.Settings.SupportURL IsNot Nothing Then frmMain.DisplayBrowser("Support", My.Settings.SupportURL.ToString)
    End Sub

    Private Sub btnForums_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForums.Click
        ' Same rule as the Support button, with the Forums setting and title.
        If My.Settings.ForumsURL IsNot Nothing Then frmMain.DisplayBrowser("Forums", My.Settings.ForumsURL.ToString)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
