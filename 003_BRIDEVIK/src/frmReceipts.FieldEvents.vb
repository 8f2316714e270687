' Handles the receipt form's field, grid, tree and toolbar events, mostly by writing control
' values into the current receipt row of ReceiptsBindingSource and then calling the class's shared
' routines such as EnableRecieving, TotalDistributed, UpdateFormat and StartNewReceipt. The
' receipt kind shown in ToolStripTextBox2 (tenant, member, short-term tenant or miscellaneous)
' decides which filters are set on the tenant, property, charge and other-account binding sources.
' Flags shared across the class (bLoad, bSelecting, IsNew, StartNewRunning, SetNew, bSetNew)
' decide whether a handler writes to the row, so events raised during loading or selection can be
' kept from changing data. Text typed in the search box goes to a vendor search when lblType names
' a miscellaneous receipt, and to a tenant tree search otherwise; a tree selection then reaches
' SelectTenant.
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form


    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPmtType.SelectedIndexChanged

        ' With no current receipt there is no row to write to, so the handler stops before the
        ' labels and the number box are touched as well.
        If ReceiptsBindingSource.Current Is Nothing Then Exit Sub
        ' PmtType stores the list position, not the text. Reordering the combo items changes what
        ' saved values mean. Load's default ("Check") is not written into the receipt listed first.
        If Not bLoad Then ReceiptsBindingSource.Current("PmtType") = cmbPmtType.SelectedIndex
        txtPaymentType.Text = cmbPmtType.Text
        ' Every type except Cash carries a reference number, so the label and its number box are
        ' shown for all other choices and hidden only for Cash.
        lblPmtType.Visible = cmbPmtType.Text <> "Cash"
        Check_NbrTextBox.Visible = lblPmtType.Visible

        ' Cash sets no caption because the label is hidden; item text not listed here leaves the
        ' previous caption in place.
        Select Case cmbPmtType.Text
            Case "Check"
                lblPmtType.Text = "Check Nbr:"
            Case "Cash"
            Case "Money Order"
                lblPmtType.Text = "MO Nbr:"
            Case "Credit Card"
                lblPmtType.Text = "Auth Nbr:"
            Case "Other"
                lblPmtType.Text = "Description:"
        End Select
        EnableRecieving()
    End Sub

    Private Sub Tenant_NameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Tenant_NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tenant_NameTextBox.TextChanged
        EnableRecieving()
    End Sub

    Private Sub Amt_for_Late_FeeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TotalDistributed()
    End Sub

    ''' <summary>
    ''' Wired to LostFocus, so the distributed total is recomputed each time this box loses focus,
    ''' whether or not its value passed validation; the other deposit boxes below work the same way.
    ''' </summary>
    Private Sub Last_Mo_DepositTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last_Mo_DepositTextBox.LostFocus
        TotalDistributed()
    End Sub

    Private Sub Cleaning_DepositTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cleaning_DepositTextBox.LostFocus
        TotalDistributed()
    End Sub

    Private Sub Security_DepositTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Security_DepositTextBox.LostFocus
        TotalDistributed()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The new receipt takes the kind currently shown in ToolStripTextBox2, so the toolbar text
        ' must already name the receipt kind.
        StartNewReceipt(ToolStripTextBox2.Text)
    End Sub

    Private Sub Unit_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Unit_NbrLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Property_NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Property_NameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Amt_for_RentTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmReceipts_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub Receipts_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Layout of frmMain and of this form is suspended for the whole setup and resumed in
        ' reverse order at the end.
        frmMain.SuspendLayout()
        Me.SuspendLayout()
        ' SetNew opens the form on a blank receipt of kind SetType; otherwise existing receipts
        ' are shown, narrowed to a single one when ReceiptGUID is set.
        If SetNew Then
            ' Mono's CurrencyManager keeps its position through the reset of UpdateFormat's filter
            ' (past the end: MoveLast throws), so the new row is added under that filter already.
            If SetType = "Miscellaneous Receipt" Then ReceiptsBindingSource.Filter = "PostStatus= 0 And Type = 0"
            StartNewReceipt(SetType)
            If SetType = "Miscellaneous Receipt" Then
                UpdateFormat()
                ReceiptsBindingSource.MoveLast()
                EnableRecieving()
            Else
                UpdateFormat()
                ' For receipt kinds other than miscellaneous, the user starts in the search box,
                ' whose Enter key then selects a tenant from the tree.
                txtSearch.Focus()

            End If
        Else
            ' The ID filter quotes the value as text, so the list is reduced to the one receipt
            ' whose ID matches ReceiptGUID.
            If ReceiptGUID <> Nothing Then ReceiptsBindingSource.Filter = "ID = '" & ReceiptGUID.ToString & "'"
            UpdateFormat()
            ' The CurrentChanged handler is called by hand, with Nothing for both arguments, so
            ' the detail fields are set up for whichever row is current after the filter and
            ' formatting.
            If ReceiptsDataGridView.Visible Then ReceiptsBindingSource_CurrentChanged(Nothing, Nothing)

        End If
        ' Only a wait cursor is reset; any other cursor is left as it is.
        If Cursor.Current = Cursors.WaitCursor Then Cursor.Current = Cursors.Default

        Me.ResumeLayout()

        frmMain.ResumeLayout()

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' For a new receipt, OK commits the pending row with EndEdit and Cancel drops it with
        ' CancelEdit; either way IsNew is cleared so a second click does not ask again.
        If IsNew Then
            If MsgBox("Press OK to Save the current record or press Cancel to disgard it.", MsgBoxStyle.OkCancel, "Save New Receipt?") = MsgBoxResult.Ok Then
                ValidateActive(Me)
                ReceiptsBindingSource.EndEdit()
            Else
                ReceiptsBindingSource.CancelEdit()
            End If
            IsNew = False
        Else
        End If
        ' UpdateFormat runs for new and existing receipts alike.
        UpdateFormat()

    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbProperty_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProperty.SelectedIndexChanged
        ' Units are refreshed on every change, but Property_ID is written only for miscellaneous
        ' and short-term receipts, and never while StartNewReceipt is running.
        UpdateUnits()
        If (ToolStripTextBox2.Text = "Miscellaneous Receipt" Or ToolStripTextBox2.Text.Contains("Short")) And Not StartNewRunning Then
            ' And binds tighter than Or, so this reads IsNew Or (Not IsNew And a current row
            ' exists); a new receipt goes ahead even when Current is Nothing.
            If IsNew = True Or (Not IsNew) And ReceiptsBindingSource.Current IsNot Nothing Then
                ' List-change events are paused while the filter is replaced, and turned back on
                ' at the end whether or not a match was found.
                PropertyBindingSource.RaiseListChangedEvents = False
                PropertyBindingSource.RemoveFilter()
                ' The filter matches the checkbook group's ID and the property name; single quotes
                ' are doubled, so a name such as Oak's Court becomes Oak''s Court inside the
                ' quoted literal.
                PropertyBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString() & "' AND property_Name = '" & cmbProperty.Text.Replace("'", "''") & "'"
                If PropertyBindingSource.Count > 0 Then
                    ' The first matching property is used; two properties with the same name in
                    ' one group are not told apart.
                    ReceiptsBindingSource.Current("Property_ID") = PropertyBindingSource.Current("ID")
                Else
                    MsgBox("error finding property")
                End If
                PropertyBindingSource.RaiseListChangedEvents = True
            End If

        End If
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Clicks, arrow keys and Searchtreeview, which sets SelectedNode, all raise AfterSelect
        ' and so all reach SelectTenant here.
        SelectTenant(e.Node)
    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

    End Sub

    Private Sub MoveOutDateTimePicker_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveOutDateTimePicker.TextChanged

    End Sub

    Private Sub MoveOutDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveOutDateTimePicker.ValueChanged


    End Sub

    Private Sub MoveOutLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TenantBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantBindingSource.CurrentChanged
        If TenantBindingSource.Current Is Nothing Then Exit Sub

        ' Short-term receipts copy the tenant's address into the form; a tenant whose State is
        ' null is skipped entirely, so address, city and zip keep their previous values.
        If ToolStripTextBox2.Text = "Short Term Tenant Receipt" Then
            If Not IsDBNull(TenantBindingSource.Current("State")) Then

                AddressTextBox.Text = TenantBindingSource.Current("Address").ToString
                CityTextBox.Text = TenantBindingSource.Current("City").ToString

                UsrState1.State = TenantBindingSource.Current("State").ToString
                UsrZip1.Zip = TenantBindingSource.Current("Zip_code").ToString
            End If
        ElseIf ToolStripTextBox2.Text = "Tenant Receipt" Or ToolStripTextBox2.Text = "Member Receipt" Then
            ' Other accounts and unpaid charges are narrowed to this tenant and sorted by title
            ' and description.
            If Not IsDBNull(TenantBindingSource.Current("ID")) Then
                OtherAcctsBindingSource.Sort = "CAM_TITLE Asc"
                OtherAcctsBindingSource.Filter = "tENANT_ID ='" & TenantBindingSource.Current("ID").ToString & "' and CAM"
                TChargeBindingSource.Filter = "tENANT_ID ='" & TenantBindingSource.Current("ID").ToString & "' and Not Paid and type > 5"
                TChargeBindingSource.Sort = "Description Asc"
            End If

            ' The property filter is set even when the tenant ID is null, from the tenant's
            ' Property_ID.
            PropertyBindingSource.Filter = "ID ='" & TenantBindingSource.Current("Property_ID").ToString & "'"

            ' An alert holding only spaces counts as none and hides the label.
            If TenantBindingSource.Current("Alert").ToString.Trim.Length > 0 Then
                lblAlert.Text = TenantBindingSource.Current("Alert")
                lblAlert.Visible = True
            Else
                lblAlert.Text = ""
                lblAlert.Visible = False
            End If
        Else
            ' For any other receipt kind, the other-account and property filters are cleared; the
            ' charge filter keeps whatever it was last set to.
            OtherAcctsBindingSource.RemoveFilter()
            PropertyBindingSource.RemoveFilter()
        End If

    End Sub

    Private Sub UsrState1_StateChanged(ByVal NewState As String) Handles UsrState1.StateChanged
        ' Only the first two characters of the new state text are kept as the state.
        UsrState1.State = NewState.Substring(0, 2)
    End Sub

    Private Sub txtProperty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProperty.TextChanged

    End Sub

    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged
        ' A change of current property, including one caused by a new filter, refreshes the unit
        ' list.
        UpdateUnits()
    End Sub

    Private Sub cmbCash_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtPaymentType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaymentType.TextChanged


    End Sub

    Private Sub MoveInDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveInDateTimePicker.ValueChanged

    End Sub

    Private Sub txtMovein_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMovein.TextChanged

    End Sub

    Private Sub OtherAcctsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherAcctsBindingSource.CurrentChanged

    End Sub

    Private Sub Rent_DueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Other_Fee_DueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CamDue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtUnitNbr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUnitNbr.TextChanged

    End Sub

    Private Sub cmbOther_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub cmbOther_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles cmbOther.ValueChanged
        ' Unlike cmbCash below, this handler also skips the write while bLoad is set.
        If Not bLoad AndAlso ReceiptsBindingSource.Current IsNot Nothing Then ReceiptsBindingSource.Current("Other_Account") = cmbOther.Account
    End Sub

    Private Sub cmbCash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCash.Load

    End Sub

    Private Sub cmbCash_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles cmbCash.ValueChanged
        ' The cash account is written even while bLoad is set, as long as a receipt is current.
        If ReceiptsBindingSource.Current IsNot Nothing Then
            ReceiptsBindingSource.Current("cash_account") = cmbCash.Account
        End If
    End Sub

    Private Sub ttlDuetxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ttlDuetxt.TextChanged

    End Sub

    Private Sub chkTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTax.Click

    End Sub

    Private Sub ReceiptsBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsBindingNavigator.RefreshItems

    End Sub

    Private Sub btnSaveAndNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndNew.Click
        ' Only a new receipt is saved here, and only when CheckForDuplicates returns True;
        ' otherwise the click does nothing.
        If IsNew Then
            If CheckForDuplicates() Then
                WriteNewReceipts()
                ' DoEvents lets pending UI messages run between writing, refilling the tenant
                ' table and starting the next receipt of the same kind.
                My.Application.DoEvents()
                TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
                My.Application.DoEvents()
                StartNewReceipt(ToolStripTextBox2.Text)
            End If
        End If

    End Sub

    Private Sub dgCAM_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ReceiptItemsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        ' The deposit slip report is opened through frmMain with the fixed arguments shown.
        frmMain.DisplayReports("Receivables", "DepositSlips", "", False, -1, -1, -1, False)


    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bSelecting Then Exit Sub
        If TextBox6.Text > "" Then

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The comparison with an empty string is True for any non-empty text, so every non-empty
        ' value is copied into TextBox4.
        If TextBox2.Text > "" Then TextBox4.Text = TextBox2.Text

    End Sub

    Private Sub TChargeDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellEndEdit
        TotalDistributed()
    End Sub

    Private Sub TChargeDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TChargeDataGridView.CellFormatting

        ' Only the displayed text of the Received column changes here; the value stored in the
        ' cell is left as it is.
        If e.ColumnIndex = TChargeDataGridView.Columns("Received").Index Then
            Dim Amount As Decimal
            If IsNumeric(e.Value) Then
                Amount = CDec(TChargeDataGridView.Rows(e.RowIndex).Cells("Amount").Value)
                ' A received amount larger than the charge is shown capped at the charge, only on
                ' a new receipt with the grid visible and for rows before FirstPrepaid; for
                ' example 150 received on a 100 charge displays as 100 in the current culture's
                ' currency format.
                If CDec(e.Value) > Amount And TChargeDataGridView.Visible And bSetNew Then
                    If e.RowIndex < FirstPrepaid Then e.Value = Amount.ToString("c2")

                End If
            Else
                ' Non-numeric values, including empty and DBNull cells, display as $0.00.
                e.Value = "$0.00"
            End If

        End If
    End Sub

    Private Sub TChargeDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellLeave

    End Sub
    Private Sub TChargeDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellValueChanged
        If bSelecting Then Exit Sub
        ' Header cells report an index of -1 and are skipped.
        If e.RowIndex > -1 And e.ColumnIndex > -1 Then
            ' Writing Value back raises CellValueChanged again, this time with the currency
            ' text; Mono raises it even for the same text, so only a change is written back.
            ' bSelecting skips all of this while it is set.
            If IsNumeric(TChargeDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) AndAlso Not CDec(TChargeDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value).ToString("c2").Equals(TChargeDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
                ' A typed 25.5 becomes the text $25.50 under an en-US culture; the symbol and
                ' separators follow the current culture.
                TChargeDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = (CDec(TChargeDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)).ToString("c2")
            End If
        End If
    End Sub

    Private Sub TChargeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellContentClick

    End Sub

    Private Sub TChargeDataGridView_CellValueNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValueEventArgs) Handles TChargeDataGridView.CellValueNeeded

    End Sub

    ''' <summary>
    ''' The property source's edit is ended and a new receipt of the same kind is started; the
    ''' receipt row itself gets no EndEdit or CancelEdit here.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        PropertyBindingSource.EndEdit()
        StartNewReceipt(ToolStripTextBox2.Text)
    End Sub

    Private Sub txtTaxes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkTax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTax.CheckedChanged
        ' With no tenant current, toggling the tax box has no effect here.
        If TenantBindingSource.Current IsNot Nothing Then
            EnableRecieving()
        End If

    End Sub

    Private Sub nudTaxes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TenantBindingSource.Current IsNot Nothing Then
            ' The current tenant is passed as a DataRowView, the item type of a binding source
            ' over a DataTable.
            SpreadAmountReceived(CType(TenantBindingSource.Current, DataRowView), True)
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged

    End Sub

    Private Sub AddressTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressTextBox.TextChanged


    End Sub

    Private Sub ReceiptItemsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptItemsBindingSource.CurrentChanged

    End Sub

    Private Sub VendorDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorDataGridView.CellContentClick

    End Sub

    Private Sub VendorDataGridView_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles VendorDataGridView.CellMouseClick

        ' A vendor can be taken only while the receipt is new; clicks on saved receipts do
        ' nothing.
        If IsNew Then
            Try
                ' Vendor data goes into the Tenant_Name and Tenant_ID fields of the receipt. The
                ' name is read and the receipt row is reached before anything is written, and any
                ' failure is shown to the user.
                Dim vendorName As String = VendorBindingSource.Current("Vendor_Name")
                ReceiptsBindingSource.Current("Tenant_ID") = VendorBindingSource.Current("ID")
                ReceiptsBindingSource.Current("Tenant_Name") = vendorName
                Tenant_NameTextBox.Text = vendorName
            Catch ex As Exception
                MsgBox("Unable to use the selected vendor: " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Other_AmtTextBox_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Other_AmtTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TotalDistributed()

    End Sub

    Private Sub ReceiptItemsBindingSource_DataMemberChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptItemsBindingSource.DataMemberChanged

    End Sub


    Private Sub btnOneTimeCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReceiptsDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView1.CellContentClick

    End Sub

    Private Sub ReceiptsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView.CellContentClick

    End Sub

    Private Sub CurrentProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentProperty.Click
        ' The two scope choices are kept opposite to each other, then the tree is rebuilt for the
        ' chosen scope.
        AllProperties.Checked = Not CurrentProperty.Checked

        FillTree()
    End Sub

    Private Sub AllProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllProperties.Click
        ' Mirrors CurrentProperty_Click, so exactly one of the two choices stays checked after
        ' either is clicked.
        CurrentProperty.Checked = Not AllProperties.Checked


        FillTree()
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.Click

    End Sub

    ''' <summary>
    ''' Case-insensitive substring search over the top-level nodes and their direct children only,
    ''' two levels deep; each parent is tested before its children and the first hit is selected,
    ''' which raises AfterSelect.
    ''' </summary>
    Private Sub Searchtreeview(ByVal Inname As String)
        Dim strLen As Integer
        Dim node As TreeNode
        Dim childnode As TreeNode


        strLen = Inname.Length
        Inname = Inname.ToUpper
        For Each node In TreeView1.Nodes
            ' An empty search text is contained in every string, so it selects the first top-level
            ' node.
            If node.Text.ToUpper.Contains(Inname) Then
                node.EnsureVisible()
                TreeView1.SelectedNode = node
                Exit Sub
            End If
            For Each childnode In node.Nodes
                If childnode.Text.ToUpper.Contains(Inname) Then
                    childnode.EnsureVisible()
                    TreeView1.SelectedNode = childnode
                    Exit Sub
                End If
            Next childnode
        Next
    End Sub

    Private Sub ToolStripTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        ' Enter moves from search to the vendor grid for miscellaneous receipts; otherwise the
        ' tree's selection is confirmed as the tenant, the box is cleared and focus goes to the
        ' check number.
        If e.KeyCode = Keys.Enter Then
            If lblType.Text.Contains("Miscellaneous") Then
                VendorDataGridView.Select()
            Else
                SelectTenant(TreeView1.SelectedNode)
                txtSearch.Text = ""
                Check_NbrTextBox.Focus()
            End If
        End If

    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        ' Each keystroke reruns the search, so the selection follows the text as it is typed.
        If lblType.Text.Contains("Miscellaneous") Then
            SearchVendor(txtSearch.Text)
        Else
            Searchtreeview(txtSearch.Text)
        End If
    End Sub


End Class
