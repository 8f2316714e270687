Partial Class frmMoveOut
    ' The move-out wizard's page moves and the receipt amount.

    Private Sub WizardTemplate1_OnMoveNext(ByVal NextWizPanel As GNWizardFrameWork.WizardPage) Handles WizardTemplate1.OnMoveNext
        ' The balance of the ledger page (ttldue) is received on the receipt page when the tenant
        ' owes it, or refunded on the check page when it is owed to him.
        If Not IsNumeric(txtTtlDue.Text) Then Exit Sub
        If NextWizPanel Is WizardPage5 Then txtTtlDue2.Text = Math.Max(CDec(txtTtlDue.Text), 0).ToString("c2")
        If NextWizPanel Is WizardPage3 Then txtTtlAmount.Text = Math.Max(-CDec(txtTtlDue.Text), 0).ToString("c2")
    End Sub

    Private Sub Check_AmtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_AmtTextBox.TextChanged
        EnableReceiving()
    End Sub
End Class
