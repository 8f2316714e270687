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

    ' The receipt written by Receive (printed by Receipt), and whether it is written.
    Private gRID As Guid
    Private bReceived As Boolean

    ' These events need no reaction: labels, loads, and boxes or choices that nothing reads until
    ' the wizard saves.
    Private Sub NoReaction() Handles Label19.Click, Label63.Click, UsrAcct7.Load, UsrZip1.Load, ComboBox11.SelectedIndexChanged, ComboBox5.SelectedIndexChanged,
            cmbPmtLease.SelectedIndexChanged, DateTimePicker4.ValueChanged, DateTimePicker9.ValueChanged, TextBox14.TextChanged, TextBox15.TextChanged, TextBox16.TextChanged,
            TxtDaystoDue.TextChanged, lblDailyrate.TextChanged, txtDesc.TextChanged, txtNewAmount.TextChanged, txtNewAmount.Validated, UsrAcct5.ValueChanged, UsrAcct7.ValueChanged,
            UsrAcct8.ValueChanged, WizardTemplate1.OnMovePrevious, dgOneTimePaid.CellContentClick, ckPost.CheckedChanged, amtspread.TextChanged,
            amtspread.Validated, difference.TextChanged, difference.Validated, ttlDuetxt.Validated, TextBox23.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, TextBox32.TextChanged,
            UnitBindingSource.CurrentChanged
    End Sub

    ' A fee, deposit or tax changed: the total due is summed again.
    Private Sub FeesChanged() Handles TextBox17.TextChanged, TextBox17.Validated, TextBox18.TextChanged, TextBox18.Validated, TextBox19.TextChanged, TextBox19.Validated,
            TextBox20.TextChanged, TextBox20.Validated, TextBox21.TextChanged, TextBox42.TextChanged, TextBox42.Validated, txtProratedRent.TextChanged, txtProratedRent.Validated, btnRecalc.Click
        CalcTotalDue()
    End Sub

    ' The tax is the rate (percent) of the prorated rent.
    Private Sub nudTaxes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTaxes.ValueChanged
        TextBox42.Text = Math.Round(TextAmount(txtProratedRent) * nudTaxes.Value / 100, 2).ToString("c2")
    End Sub

    ' A daily rate typed in gives the prorated rent for the days left in the month.
    Private Sub lblDailyrate_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDailyrate.LostFocus
        Dim d As Date = MoveInDateTimePicker.Value.Date
        txtProratedRent.Text = (TextAmount(lblDailyrate) * (Date.DaysInMonth(d.Year, d.Month) - d.Day + 1)).ToString("c2")
    End Sub

    ' The rent due day sets the first due date after the move-in; the proration follows it.
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Dim d As Date = MoveInDateTimePicker.Value.Date
        If NumericUpDown2.Value > 0 Then Date_Next_DueDateTimePicker1.Value = DateSerial(d.Year, d.Month + 1, NumericUpDown2.Value)
    End Sub

    Private Sub Date_Next_DueDateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Next_DueDateTimePicker1.ValueChanged, ckRounding.CheckedChanged
        CalcProrate()
    End Sub

    ' The amounts received are added up; the check is compared with what is spread.
    Private Sub Received_Validated() Handles rentrcvd.Validated, feesrcvd.Validated, apprcvd.Validated, secRcvd.Validated, lastmoRcvd.Validated, cleaningrcvd.Validated,
            ttlrcvd.Validated, Check_AmtTextBox.TextChanged, Check_AmtTextBox.Validated, amtrcvd.TextChanged, amtrcvd.Validated, dgOneTimePaid.CellValidated, ttlDuetxt.TextChanged
        TotalDistributed()
        amtspread.Text = ttlrcvd.Text
        amtrcvd.Text = TextAmount(Check_AmtTextBox).ToString("c2")
        difference.Text = (TextAmount(Check_AmtTextBox) - TextAmount(ttlrcvd)).ToString("c2")
        gbOutOfBalance.Visible = TextAmount(difference) <> 0
    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        TenantBindingSource.Current("Status") = Math.Max(cmbStatus.SelectedIndex, 0)
    End Sub

    ' Every type but Cash takes a reference number.
    Private Sub cmbPmtType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPmtType.SelectedIndexChanged
        Check_NbrTextBox.Visible = cmbPmtType.Text <> "Cash"
    End Sub

    Private Sub Check_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NbrTextBox.TextChanged
        btnReceive.Enabled = Not bReceived
    End Sub

    ' Arriving on the fees page the totals are worked out; on the receipt page each amount due is
    ' received in full unless changed.
    Private Sub WizardTemplate1_OnMoveNext(ByVal NextWizPanel As GNWizardFrameWork.WizardPage) Handles WizardTemplate1.OnMoveNext
        If NextWizPanel Is wpFees Then
            TextBox16.Text = TextAmount(Rent_ChargeTextBox).ToString("c2")
            NumericUpDown2.Value = Date_Next_DueDateTimePicker1.Value.Day
            CalcProrate()
        ElseIf NextWizPanel Is wpReceipt And Not bReceived Then
            CalcTotalDue()
            TextBox27.Text = txtProratedRent.Text : rentrcvd.Text = TextBox27.Text
            TextBox28.Text = TextAmount(TextBox21).ToString("c2") : apprcvd.Text = TextBox28.Text
            TextBox29.Text = (TextAmount(TextBox18) + TextAmount(txtOneTime)).ToString("c2") : feesrcvd.Text = TextBox29.Text
            TextBox30.Text = TextAmount(TextBox20).ToString("c2") : secRcvd.Text = TextBox30.Text
            TextBox32.Text = TextAmount(TextBox19).ToString("c2") : lastmoRcvd.Text = TextBox32.Text
            TextBox23.Text = TextAmount(TextBox17).ToString("c2") : cleaningrcvd.Text = TextBox23.Text
            taxesrcvd.Text = TextAmount(TextBox42).ToString("c2")
            If TextAmount(Check_AmtTextBox) = 0 Then Check_AmtTextBox.Text = ttlrcvd.Text
            Received_Validated()
        End If
    End Sub

    Private Sub btnReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceive.Click
        ReceiveMoveIn()
        btnReceive.Enabled = False
        btnReceipt.Enabled = True
    End Sub

    Private Sub btnReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceipt.Click
        If bReceived Then frmReports.PrintTenantReceipt(gRID)
    End Sub

    ' The one-time charges panel: Add puts a charge in the list (and on the receipt page), Delete
    ' takes the chosen one out, Close hides the panel.
    Private Sub btnOneTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOneTime.Click
        UsrAcct9.GroupID = TGroup
        If UsrAcct9.Account = "" Then UsrAcct9.Account = GetDefaultAccount(TGroup, AcctType.OtherFees)
        ToolStrip2.Visible = True
        pnlOneTime.Visible = True
        pnlOneTime.BringToFront()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If TextAmount(txtNewAmount) = 0 Or txtDesc.Text.Trim = "" Then Exit Sub
        Dim id As Guid = Guid.NewGuid
        DGOneTime.Rows.Add(txtDesc.Text, TextAmount(txtNewAmount), UsrAcct9.Account)
        DGOneTime.Rows(DGOneTime.Rows.Count - 1).Tag = id
        dgOneTimePaid.Rows.Add(txtDesc.Text, TextAmount(txtNewAmount), TextAmount(txtNewAmount), UsrAcct9.Account, id.ToString)
        txtDesc.Text = "" : txtNewAmount.Text = ""
        OneTimeTotal()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If DGOneTime.CurrentRow Is Nothing Then Exit Sub
        For Each r As DataGridViewRow In dgOneTimePaid.Rows
            If r.Cells("ID").Value = DGOneTime.CurrentRow.Tag.ToString Then dgOneTimePaid.Rows.Remove(r) : Exit For
        Next
        DGOneTime.Rows.Remove(DGOneTime.CurrentRow)
        OneTimeTotal()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        pnlOneTime.Visible = False
    End Sub

    ' The lease page: New Lease opens the list of leases to start from, OK gives the tenant a new
    ' lease of the unit copied from the one chosen, Cancel Lease leaves the tenant without one.
    Private Sub btnChooseLeaseOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseLeaseOK.Click
        Dim src As DataRowView = NewLeaseBindingSource.Current
        Dim id As Guid = Guid.NewGuid
        LeasesBindingSource.Filter = "Unit_ID = '" & ToGuid(TenantBindingSource.Current("Unit_ID")).ToString & "'"
        LeasesBindingSource.Position = LeasesBindingSource.IndexOf(LeasesBindingSource.AddNew())
        With LeasesBindingSource
            .Current("ID") = id
            .Current("Group_ID") = TGroup
            .Current("Property_ID") = TenantBindingSource.Current("Property_ID")
            .Current("Unit_ID") = TenantBindingSource.Current("Unit_ID")
            .Current("Lease_Name") = Strings.Left(Unit_NbrTextBox.Text.Trim & ": " & LastName.Text.Trim & " Lease", 50)
            .Current("Lease_Start_Date") = MoveInDateTimePicker.Value.Date
            If src IsNot Nothing Then
                .Current("Verbiage") = src("Verbiage")
                .Current("Terms") = src("Terms")
            End If
            .Current("Date_Update") = Now
            .Current("Updated_by") = gUser.Name
        End With
        LeasesBindingSource.EndEdit()
        LeasesTableAdapter.Update(_2008dataDataSet.Leases)
        TenantBindingSource.Current("Lease_ID") = id
        pnlNewLease.Visible = False
        EnableLease()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        pnlNewLease.Visible = True
        pnlNewLease.BringToFront()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        pnlNewLease.Visible = False
    End Sub

    Private Sub btnCancelLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelLease.Click
        TenantBindingSource.Current("Lease_ID") = Guid.Empty
        LeasesBindingSource.Filter = "ID = '" & Guid.Empty.ToString & "'"
        EnableLease()
    End Sub

    Private Sub ToolStrip3_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip3.ItemClicked
        ' The lease toolbar's buttons run their own Click; the chooser is hidden for any but New Lease.
        If e.ClickedItem IsNot ToolStripButton6 Then pnlNewLease.Visible = False
    End Sub

    ' The lease's attachment: a file picked from disk.
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim sFile As String = "", sDescription As String = ""
        If AddAttachement("Lease Attachment", sFile, sDescription) Then AttachmentTextBox.Text = sFile
    End Sub
End Class
