' Wires the property form's insurance, owner, lease and report controls to their data and to the
' rest of the program. Toolbar buttons open reports, ticklers and email windows through frmMain
' and frmEmail. Insurance rows move from InsuranceBindingSource into _2008dataDataSet.Insurance
' and on to the database through InsuranceTableAdapter, and each save or delete is followed by a
' refill. Type codes 0 to 9 map to the same ten labels in both the grid formatter and the combo
' handler. ComboBox1's selected index is written back as the code, so its item order must match
' that list. Form-level state such as bNew, bNewIns and SelectedPos is set by these handlers as a
' user adds, saves, deletes or searches.
Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form

    Private Sub BindingNavigatorAddNewItem2_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' AddNew returns the new row, and setting Position to that row's index makes Current point
        ' at it, so the assignments below fill the new lease rather than the row that was selected
        ' before.
        Me.LeasesBindingSource.Position = Me.LeasesBindingSource.IndexOf(Me.LeasesBindingSource.AddNew())
        Me.LeasesBindingSource.Current("ID") = Guid.NewGuid
        ' The group and property keys are copied from the current property, so a property row must
        ' be current when this runs. Unit_ID is set to Guid.Empty rather than left null.
        Me.LeasesBindingSource.Current("group_ID") = Me.PropertyBindingSource.Current("Group_ID")
        Me.LeasesBindingSource.Current("Property_ID") = Me.PropertyBindingSource.Current("ID")
        Me.LeasesBindingSource.Current("Unit_ID") = System.Guid.Empty

    End Sub

    Private Sub TableLayoutPanel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub MaskedTextBox8_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Call frmMain.DisplayReports("Properties", "OwnerList", "", False, -1, -1, -1, False)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call frmMain.DisplayReports("Properties", "masterLease", "", False, -1, -1, -1, False)


    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The owner filter is built as SQL text with every single quote doubled, so a value like
        ' O'Neil becomes O''Neil and stays inside the quoted literal.
        Call frmMain.DisplayReports("Properties", "OwnerLabels", "Select * from Owner where ID ='" & Owner_PropertyBindingSource.Current("Owner_ID").ToString.Replace("'", "''") & "'", False, -1, -1, -1, False)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SplitContainer4_Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer4.Paint

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The wait cursor covers the cancel and the toolbar refresh, and is put back to the
        ' default at the end.
        Me.Cursor = Cursors.WaitCursor

        ' CancelEdit discards pending edits on the current property row only, and bNew is cleared
        ' after the toolbar is refreshed.
        Me.PropertyBindingSource.CancelEdit()

        Call EnableToolbar()
        bNew = False
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The toolbar is refreshed after the save so its buttons reflect the saved state.
        Call SaveProperties()
        Call EnableToolbar()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' As with save, the toolbar is refreshed only after the delete has run.
        Call DeleteProperty()
        Call EnableToolbar()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The tickler is dated one month before the contract end, so an end of 15 March gives 15
        ' February. DateAdd clamps to the month's last day, so 31 March gives the end of February.
        Call frmMain.DisplayTickler(True, DateAdd(DateInterval.Month, -1, Me.ContractEndDateTimePicker.Value.Date), "Contract Expires - " & Me.NameTextBox.Text, "Contract Expires " & Me.ContractEndDateTimePicker.Value.ToString("d"), "Task")


    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnemail.Click
        ' The email form opens as an MDI child of frmMain, with its recipient filled from the
        ' owner's email box.
        Dim F As New frmEmail
        With F
            .MdiParent = frmMain
            .txtTo.Text = Me.EmailTextBox.Text
            .Show()
        End With
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFormat.SelectedIndexChanged
        ' Index 0 enables only the fee box, indexes 1 to 3 enable both controls, and 4 or higher
        ' enables only NumericUpDown2. The raw index is stored as mgmt_Format.
        Mgmt_FeesTextBox.Enabled = cmbFormat.SelectedIndex < 4
        NumericUpDown2.Enabled = cmbFormat.SelectedIndex > 0
        lblAmount.Visible = True
        lblPercent.Visible = True
        Me.PropertyBindingSource.Current("mgmt_Format") = cmbFormat.SelectedIndex
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The combo can change while no insurance row is current, for example on an empty list, so
        ' there is nothing to write to.
        If InsuranceBindingSource.Current Is Nothing Then Exit Sub
        InsuranceBindingSource.Current("Type") = ComboBox1.SelectedIndex
    End Sub

    Private Sub InsuranceDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InsuranceDataGridView.CellContentClick

    End Sub

    Private Sub InsuranceDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles InsuranceDataGridView.CellFormatting
        ' Column 2 shows a label for the numeric type held in DataGridViewTextBoxColumn18. A null
        ' code shows "General", code 4 shows "Home Warranty", and a code outside 0 to 9 leaves the
        ' cell value unchanged.
        If e.ColumnIndex = 2 Then
            If IsDBNull(InsuranceDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn18").Value) Then
                e.Value = "General"
            Else
                Select Case InsuranceDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn18").Value
                    Case 0
                        e.Value = "D&O"
                    Case 1
                        e.Value = "Flood"
                    Case 2
                        e.Value = "General"
                    Case 3
                        e.Value = "HOA Master"
                    Case 4
                        e.Value = "Home Warranty"
                    Case 5
                        e.Value = "Liability"
                    Case 6
                        e.Value = "Other"
                    Case 7
                        e.Value = "Rental"
                    Case 8
                        e.Value = "Title"
                    Case 9
                        e.Value = "Workers Comp"
                End Select
            End If
        End If
    End Sub


    Private Sub ToolStripButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsAdd.Click
        ' bNewIns is set before AddNew because moving Position raises CurrentChanged, which calls
        ' EnableInsurance. EnableInsurance runs again once the keys are filled in. Tenant_Id
        ' starts as Guid.Empty.
        bNewIns = True

        Me.InsuranceBindingSource.Position = Me.InsuranceBindingSource.IndexOf(Me.InsuranceBindingSource.AddNew())
        Me.InsuranceBindingSource.Current("ID") = Guid.NewGuid
        Me.InsuranceBindingSource.Current("Group_ID") = Me.PropertyBindingSource.Current("Group_id")
        Me.InsuranceBindingSource.Current("Property_ID") = Me.PropertyBindingSource.Current("id")
        Me.InsuranceBindingSource.Current("Tenant_Id") = System.Guid.Empty
        Me.EnableInsurance()

    End Sub

    Private Sub InsuranceBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles InsuranceBindingSource.CurrentChanged
        ' EnableInsurance is called before the early exits, so the controls are updated even when
        ' no row is current.
        Call EnableInsurance()

        If Me.InsuranceBindingSource.Current Is Nothing Then
            ComboBox1.Text = "General"
            Exit Sub
        End If
        ' A missing row and a null Type both show "General", matching the grid's default. A code
        ' outside 0 to 9 leaves the combo text as it was.
        If IsDBNull(Me.InsuranceBindingSource.Current("Type")) Then
            ComboBox1.Text = "General"
            Exit Sub
        End If
        ' Setting ComboBox1.Text can change its selected index, which raises SelectedIndexChanged
        ' and writes that index back to Type. The list order therefore has to match these codes.
        Select Case Me.InsuranceBindingSource.Current("Type")
            Case 0
                Me.ComboBox1.Text = "D&O"
            Case 1
                Me.ComboBox1.Text = "Flood"
            Case 2
                Me.ComboBox1.Text = "General"
            Case 3
                Me.ComboBox1.Text = "HOA Master"
            Case 4
                Me.ComboBox1.Text = "Home Warranty"
            Case 5
                Me.ComboBox1.Text = "Liability"
            Case 6
                Me.ComboBox1.Text = "Other"
            Case 7
                Me.ComboBox1.Text = "Rental"
            Case 8
                Me.ComboBox1.Text = "Title"
            Case 9
                Me.ComboBox1.Text = "Workers Comp"
        End Select
    End Sub

    Private Sub ToolStripButton27_Click(sender As Object, e As EventArgs) Handles btnInsSave.Click
        ' EndEdit commits pending edits into the DataTable before Update sends the changes to the
        ' database. Fill then reloads the table from the database.
        Me.InsuranceBindingSource.EndEdit()
        Me.InsuranceTableAdapter.Update(Me._2008dataDataSet.Insurance)
        Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
        bNewIns = False

        Call EnableInsurance()
    End Sub

    Private Sub ToolStripButton20_Click(sender As Object, e As EventArgs) Handles btnInsDel.Click
        ' RemoveCurrent marks the current row deleted, and Update sends that deletion to the
        ' database. The table is then refilled and the controls re-enabled, while bNewIns is left
        ' True.
        bNewIns = True
        Me.InsuranceBindingSource.RemoveCurrent()
        Me.InsuranceBindingSource.EndEdit()
        Me.InsuranceTableAdapter.Update(Me._2008dataDataSet.Insurance)
        Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)

        Call EnableInsurance()
    End Sub

    Private Sub EnableOwner()
        ' Every owner editing control is enabled only while OwnerBindingSource has a current row,
        ' and is disabled when the list is empty.
        Dim bEn As Boolean
        bEn = False
        If Me.OwnerBindingSource.Current IsNot Nothing Then bEn = True

        TabControl2.Enabled = bEn
        NameTextBox.Enabled = bEn
        Address_1TextBox1.Enabled = bEn
        Address_2TextBox1.Enabled = bEn
        Address_3TextBox.Enabled = bEn
        CityTextBox1.Enabled = bEn
        EmailTextBox.Enabled = bEn
        Person_to_ContactTextBox.Enabled = bEn
        cmbRole.Enabled = bEn
        NumericUpDown1.Enabled = bEn
        MaskedTextBox5.Enabled = bEn
        MaskedTextBox3.Enabled = bEn
        UsrState3.Enabled = bEn
        cmbTin.Enabled = bEn
        MskSSN.Enabled = bEn
        TextBox1.Enabled = bEn
        TitleTextBox.Enabled = bEn
        ContractStartDateTimePicker.Enabled = bEn
        ContractEndDateTimePicker.Enabled = bEn
        MaskedTextBox4.Enabled = bEn
        UsrZip3.Enabled = bEn


    End Sub

    Private Sub ToolStripButton25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton25.Click
        ' The reminder falls one month before policy expiration. Its text combines the type shown
        ' in ComboBox1, the policy number and the expiry date in short date format.
        Call frmMain.DisplayTickler(True, DateAdd(DateInterval.Month, -1, Me.Policy_Expiration_DateDateTimePicker.Value), "Insurance Renewal -" & Me.Insurance_CoTextBox.Text, ComboBox1.Text & " Insurance Policy # " & Me.Policy_NbrTextBox.Text & " Expires " & Me.Policy_Expiration_DateDateTimePicker.Value.ToString("d"), "Task")
    End Sub

    Private Sub ToolStripButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton26.Click
        Call frmMain.DisplayReports("Properties", "PropInsurance", "", False, -1, -1, -1, False)
    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint

    End Sub

    Private Sub UserFieldsDataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub UserFieldsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles UserFieldsDataGridView.CellFormatting
        ' Column 1 sets up each row's charge cell from its CAM format, on every formatting pass. A
        ' null format leaves the row as it is.
        If e.ColumnIndex = 1 Then
            If IsDBNull(UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMFORMATDataGridViewTextBoxColumn").Value) Then Exit Sub
            ' "Percentage" makes the charge editable on a window background. "Fixed Amount" makes
            ' it read-only, with fore and back colors both set to SystemColors.Control so its text
            ' blends into the cell. Any other format leaves it editable.
            If UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMFORMATDataGridViewTextBoxColumn").Value = "Percentage" Then
                UserFieldsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Percentage"
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").ReadOnly = False
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").Style.BackColor = SystemColors.Window
            ElseIf UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMFORMATDataGridViewTextBoxColumn").Value = "Fixed Amount" Then
                UserFieldsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Fixed Amount"
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").ReadOnly = True
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").Style.ForeColor = SystemColors.Control
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").Style.BackColor = SystemColors.Control
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").Style.SelectionForeColor = SystemColors.Highlight
            Else
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").ReadOnly = False
                UserFieldsDataGridView.Rows(e.RowIndex).Cells("CAMChargeDataGridViewTextBoxColumn").Style.BackColor = SystemColors.Window
            End If
        End If
    End Sub

    Private Sub UserFieldsDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserFieldsDataGridView1.CellContentClick

    End Sub

    Private Sub UserFieldsDataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles UserFieldsDataGridView1.CellFormatting
        ' Column 2 is formatted by the type name in column 3 of the same row. Null values and
        ' "Text" are left unchanged.
        If Not IsDBNull(e.Value) Then
            Select Case e.ColumnIndex
                Case 2
                    Select Case UserFieldsDataGridView1.Rows(e.RowIndex).Cells(3).Value
                        Case "Text"
                        Case "Number"
                            ' CInt rounds before formatting, so under an en-US culture 1234.6 is
                            ' shown as 1,235.00.
                            e.Value = CInt(e.Value).ToString("n")
                        Case "Date"
                            If IsDate(e.Value) Then e.Value = CDate(e.Value).ToString("d")
                        Case "Currency"
                            e.Value = CDec(e.Value).ToString("c2")
                        Case "Time"
                            ' A value that is not a valid time is shown blank instead of raising an error.
                            If IsDate(e.Value) Then e.Value = CDate(e.Value).ToString("t") Else e.Value = ""
                        Case "Yes/No"
                            ' A numeric value of 0 shows "False" and any other number shows
                            ' "True". A non-numeric value is left as stored.
                            If IsNumeric(e.Value) Then
                                If CInt(e.Value) = 0 Then e.Value = "False" Else e.Value = "True"
                            End If
                    End Select
            End Select
        End If
    End Sub

    Private Sub EmailTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox.TextChanged
        ' The email button is enabled only when email is turned on in settings and the address
        ' contains both "@" and ".". An address like "a@b" leaves it disabled.
        Me.btnemail.Enabled = My.Settings.EmailEnabled And EmailTextBox.Text.Contains("@") And EmailTextBox.Text.Contains(".")
    End Sub

    Private Sub EmailTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox1.TextChanged
        ' The same rule as the owner email box applies to the insurance contact's address.
        btnInsEmail.Enabled = My.Settings.EmailEnabled And EmailTextBox1.Text.Contains("@") And EmailTextBox1.Text.Contains(".")
    End Sub

    Private Sub btnInsEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsEmail.Click
        ' The message goes to the insurance contact, and its subject is "Re: Policy " followed by
        ' the policy number.
        Dim F As New frmEmail
        With F
            .MdiParent = frmMain
            .txtTo.Text = Me.EmailTextBox1.Text
            .txtSubject.Text = "Re: Policy " & Policy_NbrTextBox.Text
            .Show()
        End With

    End Sub

    Private Sub MaskedTextBox7_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox7.MaskInputRejected

    End Sub

    Private Sub Owner_PropertyBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Owner_PropertyBindingSource.CurrentItemChanged
        ' The toolbar is refreshed whenever the current owner–property row changes or one of its
        ' values is edited.
        Call EnableToolbar()
    End Sub


    Private Sub BindingNavigatorAddNewItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem3.Click
        ' This only shows the panel for choosing a new or existing owner. btnNewOwnerCancel hides
        ' it again.
        pnlNewOwner.Visible = True
    End Sub

    Private Sub ToolStripTextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.Click
        Exit Sub

    End Sub

    Private Sub ToolStripTextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox4.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SelectedPos changes only when a search finds a match, so Enter returns to the most
            ' recent match. A value of -1 means nothing has matched yet.
            If SelectedPos > -1 Then PropertyDataGridView.Rows(SelectedPos).Cells(0).Selected = True
        End If
    End Sub

    Private Sub ToolStripTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        Dim ctr As Integer = 0
        Dim sVal As String
        ctr = 0
        ' The first selected row is deselected before the scan, so at most one row is left
        ' selected by the search.
        If PropertyDataGridView.SelectedRows.Count > 0 Then PropertyDataGridView.SelectedRows(0).Selected = False
        ' Rows are scanned in display order, with ctr tracking the row index. The first row whose
        ' column 0 starts with the typed text, compared in upper case, is selected and the scan
        ' stops. For example, "ma" matches "Maple Court".
        For Each R As DataGridViewRow In PropertyDataGridView.Rows
            sVal = R.Cells(0).Value
            If sVal.ToUpper.StartsWith(ToolStripTextBox4.Text.ToUpper, StringComparison.Ordinal) Then
                PropertyDataGridView.Rows(ctr).Selected = True
                SelectedPos = ctr
                Exit Sub
            End If
            ctr = ctr + 1
        Next
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        enablenewowner()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        enablenewowner()
    End Sub

    Sub enablenewowner()
        ' RadioButton1 means typing a new owner name, and RadioButton2 means picking an existing
        ' owner from the grid. Only the input for the chosen mode is enabled.
        txtNewOwner.Enabled = RadioButton1.Checked
        OwnerDataGridView.Enabled = RadioButton2.Checked
        ' OK is enabled only when the chosen mode has input: a non-blank name for a new owner, or
        ' a selected grid row for an existing one.
        btnNewOwnerOK.Enabled = (txtNewOwner.Text.Trim > "" And RadioButton1.Checked) Or (OwnerDataGridView.SelectedRows.Count > 0 And RadioButton2.Checked)
    End Sub


    Private Sub BindingNavigator3_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator3.RefreshItems

    End Sub

    Private Sub btnNewOwnerCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewOwnerCancel.Click
        ' Hides the owner panel without changing any data.
        pnlNewOwner.Visible = False
    End Sub

End Class
