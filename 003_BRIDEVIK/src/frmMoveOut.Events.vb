Partial Class frmMoveOut
    ' The move-out wizard's page moves and the receipt amount.

    Private Sub WizardTemplate1_OnMoveNext(ByVal NextWizPanel As GNWizardFrameWork.WizardPage) Handles WizardTemplate1.OnMoveNext
        ' The balance of the ledger page (ttldue) is received on the receipt page when the tenant
        ' owes it, or refunded on the check page when it is owed to him.
        ' The page that doesn't apply is passed over: no check when nothing is owed to the tenant,
        ' no receipt when the tenant owes nothing.
        txtTitle.Text = displayname.Text.Trim & " is ready to end tenancy"
        If Not IsNumeric(txtTtlDue.Text) Then Exit Sub
        Dim ttl As Decimal = CDec(txtTtlDue.Text)
        txtTtlDue2.Text = Math.Max(ttl, 0).ToString("c2")
        txtTtlAmount.Text = Math.Max(-ttl, 0).ToString("c2")
        If NextWizPanel Is WizardPage3 And ttl >= 0 Then
            WizardTemplate1.GotoPage(WizardTemplate1.Pages.IndexOf(If(ttl > 0, WizardPage5, WizardPage6)))
        ElseIf NextWizPanel Is WizardPage5 And ttl <= 0 Then
            WizardTemplate1.GotoPage(WizardTemplate1.Pages.IndexOf(WizardPage6))
        End If
    End Sub

    ' Once the check is written, or the payment received, the wizard goes on to its last page.
    Private Sub btnCreate_Done(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click, btnReceive.Click
        If sender Is btnCreate Then WizardPage3.HasNextButton = True Else WizardPage5.HasNextButton = True
    End Sub

    ' The balance after deposits follows the ledger balance and each deposit.
    Private Sub Deposits_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged, Security_DepositTextBox.TextChanged, Cleaning_FeeTextBox.TextChanged, Last_Mo_DepositTextBox.TextChanged
        If IsNumeric(TextBox10.Text) And IsNumeric(Security_DepositTextBox.Text) And IsNumeric(Cleaning_FeeTextBox.Text) And IsNumeric(Last_Mo_DepositTextBox.Text) Then ttldue()
    End Sub

    ' Current Property and All Properties choose which tenants the tree lists.
    Private Sub CurrentProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentProperty.Click, AllProperties.Click
        CurrentProperty.Checked = sender Is CurrentProperty
        AllProperties.Checked = sender Is AllProperties
        FillTree()
        If CurrentProperty.Checked Then
            For Each n As TreeNode In TreeView1.Nodes.Cast(Of TreeNode).ToList
                If n.Name <> frmMain.PropertyBindingSource.Current("ID").ToString Then TreeView1.Nodes.Remove(n)
            Next
        End If
    End Sub

    ' The move-out date sets when the unit can be let again, a week later, as at the start.
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        DateTimePicker2.Value = DateAdd(DateInterval.Day, 7, DateTimePicker1.Value)
    End Sub

    ' These events need no reaction: boxes that only show values, the wizard's own moves and
    ' button states, and leaving the amount box (its TextChanged already checks it).
    Private Sub NoReaction() Handles Check_AmtTextBox.LostFocus, Property_NameTextBox.TextChanged, TextBox37.TextChanged, displayname.TextChanged, txtTtlAmount.TextChanged,
            txtTtlDue.TextChanged, WizardPage3.PreviousButtonStateChange, WizardPage5.PreviousButtonStateChange, WizardTemplate1.Move, WizardTemplate1.OnMovePrevious
    End Sub

    Private Sub Check_AmtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_AmtTextBox.TextChanged
        EnableReceiving()
    End Sub
End Class
