''' <summary>
''' Help > About: the version and the licence read at start-up (gSerialrecord). frmActivation
''' calls ShowValues after an activation so that an open About screen shows the new licence.
''' </summary>
Public Class frmAbout

    Public Sub ShowValues()
        lblVersion.Text = "Version " & GetVersionString()
        lblCopyright.Text = "Copyright " & CStr(Chr(169)) & " 1978-" & Year(Now()).ToString()
        With gSerialrecord
            lblLicense.Text = "Edition: " & StrVersion(.Edition) & vbCrLf & _
                "Licensed to: " & .Owner & vbCrLf & _
                "Serial number: " & .SN.ToString & vbCrLf & _
                "Reports: " & IIf(.Reports, "Enabled", "Disabled") & vbCrLf & _
                "Lockbox: " & IIf(.lockbox, "Enabled", "Disabled") & vbCrLf & _
                "MICR: " & IIf(.MICR, "Enabled", "Disabled") & vbCrLf & _
                "Tracking: " & IIf(.Tracking, "Enabled", "Disabled") & vbCrLf & _
                "Work Orders: " & IIf(.WorkOrder, "Enabled", "Disabled")
            ' As on the splash screen, only a trial copy offers activation.
            btnActivate.Visible = .Demo
        End With
    End Sub

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowValues()
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        With frmActivation
            .Owner = frmMain
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
