Partial Public Class usrTenant
    ' The ledger's Truncate panel and the lease adjustments panel.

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
        ' The row belongs to the tenant's lease and is filled in the panel. It is added here, not by
        ' the navigator, whose own add would come after this handler.
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        Lease_AdjustmentsBindingSource.Position = Lease_AdjustmentsBindingSource.IndexOf(Lease_AdjustmentsBindingSource.AddNew())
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

    ' Move, beside the unit: the tenant screen opens its Move panel to take the tenant to another unit.
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        RaiseEvent MoveTenant(TenantBindingSource.Current("ID"))
    End Sub

    Private Sub btnAdjCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjCancel.Click
        Lease_AdjustmentsBindingSource.CancelEdit()
        pnlNewAdj.Visible = False
    End Sub

    ' The insurance navigators: Add starts a policy of this tenant, Save writes it, Delete removes
    ' it, E-mail writes to its agent.
    Private Sub ToolStripButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton34.Click, btnInsAdd.Click
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        InsuranceBindingSource.Position = InsuranceBindingSource.IndexOf(InsuranceBindingSource.AddNew())
        InsuranceBindingSource.Current("id") = Guid.NewGuid
        InsuranceBindingSource.Current("Tenant_ID") = TenantBindingSource.Current("ID")
        InsuranceBindingSource.Current("Group_ID") = TenantBindingSource.Current("Group_ID")
        bNewIns = True
        EnableInsurance()
    End Sub

    Private Sub ToolStripButton35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton35.Click, btnInsSave.Click
        If InsuranceBindingSource.Current Is Nothing Then Exit Sub
        ValidateActive(Me)
        InsuranceBindingSource.Current("Date_Update") = Now
        InsuranceBindingSource.Current("Updated_by") = gUser.Name
        InsuranceBindingSource.EndEdit()
        InsuranceTableAdapter.Update(_2008dataDataSet.Insurance)
        ' The lists are told of the saved rows: Mono's grids kept the added one twice, and the
        ' next Add moved them onto a row they didn't have.
        InsuranceBindingSource.ResetBindings(False)
        bNewIns = False
        EnableInsurance()
    End Sub

    Private Sub ToolStripButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton36.Click, btnInsDel.Click
        If InsuranceBindingSource.Current Is Nothing Then Exit Sub
        InsuranceBindingSource.RemoveCurrent()
        InsuranceTableAdapter.Update(_2008dataDataSet.Insurance)
        bNewIns = False
        EnableInsurance()
    End Sub

    Private Sub ToolStripButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton37.Click, btnInsEmail.Click
        If InsuranceBindingSource.Current Is Nothing Then Exit Sub
        Dim frm As New frmEmail
        frm.MdiParent = frmMain
        frm.txtTo.Text = InsuranceBindingSource.Current("Email").ToString
        frm.Show()
    End Sub

    ' Delete on the ledger: a posted item is reversed (as the charge form voids one), an unposted
    ' one removed; the balance is worked out again.
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If TChargeBindingSource.Current Is Nothing Then Exit Sub
        If TChargeBindingSource.Current("PostStatus") = 1 Then
            CreateChargeReversal(TChargeBindingSource.Current, True, gPostingDate)
        Else
            TChargeBindingSource.RemoveCurrent()
            TChargeTableAdapter.Update(_2008dataDataSet.TCharge)
        End If
        updatefromUSR(False)
    End Sub

    ' Cancel Lease: the tenant keeps no lease (month to month).
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        TenantBindingSource.Current("Lease_ID") = Guid.Empty
        TenantBindingSource.EndEdit()
        TenantTableAdapter.Update(_2008dataDataSet.Tenant)
        LeasesBindingSource.Filter = "ID = '" & Guid.Empty.ToString & "'"
    End Sub

    ' Find: the lease's attachment, a file picked from disk.
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim sFile As String = "", sDescription As String = ""
        If AddAttachement("Lease Attachment", sFile, sDescription) Then AttachmentTextBox.Text = sFile
    End Sub

    ' Close on the violation's wording panel.
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        pnlVerbiage.Visible = False
    End Sub

    Private Sub Lease_AdjustmentsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lease_AdjustmentsDataGridView.CellDoubleClick
        btnAdjEdit_Click(sender, e)
    End Sub

    ' These events need no reaction: labels, panels and loads, boxes and choices that are bound
    ' or read when saved, and lists whose changes nothing else follows.
    Private Sub NoReaction() Handles AlertTextBox.TextChanged, AmtAppliedTextBox.LostFocus, AmtAppliedTextBox.TextChanged, Base_RentTextBox.TextChanged, ChargeTextBox.LostFocus,
            ChargeTextBox.TextChanged, ChargeTextBox.Validated, CheckBookBindingSource.CurrentChanged, CheckBox4.CheckedChanged, ComboBox4.LostFocus, ComboBox4.SelectedIndexChanged,
            ComboBox6.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, Current_BalanceTextBox.TextChanged, Current_BalanceTextBox.Validated, Date_CreatedTextBox.TextChanged,
            Date_Next_InspectDateTimePicker.LostFocus, Date_Next_InspectDateTimePicker.ValueChanged, Date_Next_StepDateTimePicker.LostFocus, Date_Next_StepDateTimePicker.ValueChanged,
            EmailTextBox.TextChanged, Employer_EmailTextBox.TextChanged, EmploymentAlternateBindingSource.CurrentChanged, FineTextBox.TextChanged, FineTextBox.Validated,
            FineTextBox.Validating, InsuranceBindingSource.CurrentChanged, Late_DueTextBox.Validated, Late_FeeTextBox.TextChanged, Lease_AdjustmentsDataGridView.CellClick,
            Lease_AdjustmentsDataGridView.CellFormatting, Lease_AdjustmentsDataGridView.CellValueChanged, Lease_AdjustmentsDataGridView.CellValueNeeded, LetterTextBox.TextChanged,
            MoveInDateDateTimePicker.ValueChanged, NumericUpDown2.Validated, NumericUpDown2.ValueChanged, OneTime_ChargeTextBox.Validated, PastDueTextBox.TextChanged,
            Rent_DueTextBox.Validated, RuleNameComboBox.LostFocus, RuleNameComboBox.SelectedIndexChanged, SplitContainer12.SplitterMoved, SplitContainer4.Paint, StatusTextBox.TextChanged,
            StepTextBox.TextChanged, TChargeBindingSource.ListChanged, TITLETextBox.TextChanged, TabControl1.Click, TenantAlternatesBindingSource.CurrentChanged, TextBox10.TextChanged,
            TextBox27.TextChanged, Title2.TextChanged, TxtTaxDue.Validated, UnitBindingSource.CurrentChanged, UserFieldsDataGridView.CellContentClick, UserFieldsDataGridView.CellFormatting,
            UsrAcct1.Load, UsrAcct1.LostFocus, UsrAcct1.ValueChanged, UsrState1.Load, UsrState1.StateChanged, UsrState3.Load, UsrState3.StateChanged, UsrState6.Load, UsrState6.StateChanged,
            VIOLATIONSBindingSource.CurrentChanged, VIOLATIONSDataGridView.CellContentClick, cmbAdjType.SelectedIndexChanged, cmbItemType.SelectedIndexChanged, cmbSortField.Click,
            cmbSortorder.Click, cmbStep.LostFocus, cmbStep.SelectedIndexChanged, displayname.TextChanged, pnlLease.Paint, pnlVerbiage.Paint, txtAdj.Validated, txtLateTaxes.TextChanged,
            txtLateTaxes.Validated
    End Sub
End Class
