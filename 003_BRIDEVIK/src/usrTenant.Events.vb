Partial Public Class usrTenant
    ' The ledger's Truncate panel (J097) and the lease adjustments panel (J099).

    Private Sub btnTrucate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrucate.Click
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        pnlTruncate.Visible = True
        pnlTruncate.BringToFront()
    End Sub

    Private Sub btnOkTruncate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkTruncate.Click
        pnlTruncate.Visible = False
        TruncateLedger()
    End Sub

    Private Sub btnCancelTruncate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelTruncate.Click
        pnlTruncate.Visible = False
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The navigator has added the row; it belongs to the tenant's lease and is filled in the panel.
        If Lease_AdjustmentsBindingSource.Current Is Nothing Or TenantBindingSource.Current Is Nothing Then Exit Sub
        Lease_AdjustmentsBindingSource.Current("Lease_ID") = TenantBindingSource.Current("Lease_ID")
        Lease_AdjustmentsBindingSource.Current("adj_Completed") = False
        dtpAdj.Value = Today
        txtAdj.Text = ""
        pnlNewAdj.Visible = True
        pnlNewAdj.BringToFront()
    End Sub

    Private Sub btnAdjEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjEdit.Click
        If Lease_AdjustmentsBindingSource.Current Is Nothing Then Exit Sub
        With Lease_AdjustmentsBindingSource.Current
            If Not IsDBNull(.Item("Lease_Adj_Date")) Then dtpAdj.Value = .Item("Lease_Adj_Date")
            If Not IsDBNull(.Item("Adj_Type")) AndAlso .Item("Adj_Type") < cmbAdjType.Items.Count Then cmbAdjType.SelectedIndex = .Item("Adj_Type")
            txtAdj.Text = If(cmbAdjType.SelectedIndex = 0, .Item("adj_per"), .Item("adj_val")).ToString
        End With
        pnlNewAdj.Visible = True
        pnlNewAdj.BringToFront()
    End Sub

    Private Sub btnAdjOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjOK.Click
        ' Type 0 raises the rent by a percentage (adj_per), type 1 by an amount (adj_val), as
        ' the ledger applies them when the adjustment date comes.
        If Lease_AdjustmentsBindingSource.Current Is Nothing Then Exit Sub
        With Lease_AdjustmentsBindingSource.Current
            .Item("Lease_Adj_Date") = dtpAdj.Value.Date
            .Item("Adj_Type") = If(cmbAdjType.SelectedIndex = 0, 0, 1)
            .Item(If(cmbAdjType.SelectedIndex = 0, "adj_per", "adj_val")) = Val(txtAdj.Text)
            .Item("Date_Update") = Now
            .Item("Updated_by") = gUser.Name
        End With
        pnlNewAdj.Visible = False
        btnSave_Click(sender, e)
    End Sub

    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click, btnEmailEmp.Click
        ' A message to the tenant, or to the employer, as the checkbook's Email button does.
        Dim frm As New frmEmail
        frm.MdiParent = frmMain
        frm.txtTo.Text = If(sender Is btnEmailEmp, Employer_EmailTextBox.Text, EmailTextBox.Text)
        frm.Show()
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        ' New Tickler on the lease: a reminder a month before the lease expires, as the property
        ' screen does for its contract.
        Call frmMain.DisplayTickler(True, DateAdd(DateInterval.Month, -1, Lease_Expir_DateDateTimePicker.Value.Date), "Lease Expires - " & displayname.Text, "Lease Expires " & Lease_Expir_DateDateTimePicker.Value.ToString("d"), "Task")
    End Sub

    Private Sub btnAdjCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjCancel.Click
        Lease_AdjustmentsBindingSource.CancelEdit()
        pnlNewAdj.Visible = False
    End Sub
End Class
