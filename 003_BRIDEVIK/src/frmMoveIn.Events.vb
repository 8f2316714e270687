Partial Public Class frmMoveIn
    ' The rent and tax received count in the total like the other amounts received; the prorated
    ' rent follows the move-in date and the rent.

    Private Sub rentrcvd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rentrcvd.TextChanged, taxesrcvd.TextChanged
        TotalDistributed()
    End Sub

    Private Sub MoveInDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveInDateTimePicker.ValueChanged, Rent_ChargeTextBox.TextChanged
        CalcProrate()
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        ' All Properties is the other half of the Current Property toggle.
        btnCurrent.Checked = Not btnAll.Checked
        FillTreeview()
    End Sub

    Private Sub btnNewTickler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTickler.Click
        ' A reminder a month before the new lease expires, as the tenant screen's New Tickler does.
        Call frmMain.DisplayTickler(True, DateAdd(DateInterval.Month, -1, Lease_Expir_DateDateTimePicker.Value.Date), "Lease Expires - " & displayname.Text, "Lease Expires " & Lease_Expir_DateDateTimePicker.Value.ToString("d"), "Task")
    End Sub
End Class
