' Handles the events of a tenant editing control, writing most changes straight into
' TenantBindingSource.Current and saving through the table adapters in a few places. Name fields
' set bInterfaceNameChanging when they gain focus and rebuild the display name through
' CreateDisplayName when they lose it. Loan fields recompute the schedule through Amortize, and
' the Loan tab is detached in the constructor and attached again only while cbLoan is checked. The
' CAM and ledger grids turn stored codes into symbols and words while they paint. Lease,
' attachment, sort and report handlers work on their own binding sources; bLoading and
' bGUIDChanging make some handlers return early while they are True.
Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    Private gCurBal As Decimal = 0
    Private DoneOnce As Boolean = False
    Private sSortOrder As String = "DESC"
    Private sSortOrder2 As String = "ASC"
    Private sSortField As String = "Post_Date"
    Private bEditing As Boolean = False
    Private bStepChange As Boolean = False
    Private bRecordON As Boolean = False
    Private bLoading As Boolean = False
    Private bNewCharge As Boolean = False
    Private bNew As Boolean = False
    Private bGUIDChanging As Boolean = False
    ''' <summary>
    ''' Every name field's GotFocus handler sets this to True. Only the FirstName, comp, FirstName2,
    ''' comp2 and MiddleInitial2 LostFocus handlers set it back to False; the other name fields
    ''' leave it True.
    ''' </summary>
    Private bInterfaceNameChanging As Boolean = False
    Private sWord As String = "Rent"
    Private bNewIns As Boolean = False ' This flag reports if the user is adding a property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The Loan page is kept in tp before it is removed, so LoanCheckBox_CheckedChanged can add
        ' the same page back later. Until cbLoan is checked, the control starts without the Loan
        ' tab.
        tp = TabControl1.TabPages("Loan")
        TabControl1.TabPages.Remove(TabControl1.TabPages("Loan"))
        ' Add any initialization after the InitializeComponent() call
    End Sub
    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub Title_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.LostFocus

    End Sub

    Private Sub TextBox3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Title.MouseClick
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.TextChanged

    End Sub


    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LastName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub LastName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName.LostFocus
        ' The display name is rebuilt when the user leaves the field, not on every keystroke.
        ' LastName2 and comp2 are the exceptions, because they also rebuild it on TextChanged.
        CreateDisplayName(False)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName.TextChanged

    End Sub

    Private Sub Business_NameTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Business_NameTextBox.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub Business_NameTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Business_NameTextBox.LostFocus
        CreateDisplayName(False)

    End Sub


    Private Sub Business_NameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Business_NameTextBox.TextChanged

    End Sub
#Region "Splitter"

    Private Sub SplitContainer1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub
#End Region


    Private Sub Nbr_Times_LateTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nbr_Times_LateTextBox.TextChanged

    End Sub

#Region "Tenant Ledger"
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Date_CreatedLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLoan.CheckedChanged

    End Sub

    Private Sub Zip_CodeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

#Region "Loan"
#Region "SplitContainer"

    Private Sub chkClose_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    Private Sub Loan_1TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loan_1TextBox.TextChanged
        ' Amortize runs on every keystroke, so it also sees partly typed amounts, such as "1" on
        ' the way to "1000".
        Amortize()
    End Sub

    Private Sub Loan_1_DateDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loan_1_DateDateTimePicker.ValueChanged
        Amortize()
    End Sub

    Private Sub txtRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Amortize()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPayment.SelectedIndexChanged
        ' While bLoading is True, a selection change that comes from loading a record is not
        ' written back as if the user had edited it.
        If bLoading Then Exit Sub
        ' The stored Pmt_Method is the item's position in cmbPayment. Reordering the combo items
        ' would change what existing records mean.
        TenantBindingSource.Current("Pmt_Method") = cmbPayment.SelectedIndex
        Amortize()
    End Sub
#End Region
    Private dCreatedLogged As Date ' store created date for error trapping


    Private Sub Date_CreatedDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_CreatedDateTimePicker.ValueChanged
        ' The "d" format is the short date pattern of the current culture. The text box therefore
        ' shows the date with no time part.
        Date_CreatedTextBox.Text = Date_CreatedDateTimePicker.Value.ToString("d")
        ' The next-step date is set to the created date plus the number of days that
        ' modGeneral.Max returns for 0 and numdays. Each change of the created date moves the
        ' next-step date along with it.
        Date_Next_StepDateTimePicker.Value = DateAdd(DateInterval.Day, modGeneral.Max(0, numdays), Date_CreatedDateTimePicker.Value)
        ' The picker value and dCreatedLogged are both cut to the date part, so a change of time alone adds no
        ' history entry. dCreatedLogged starts at the default Date value, so the first date set here is logged
        ' as a change.
        If dCreatedLogged <> CDate(Date_CreatedDateTimePicker.Value.ToString("d")) Then
            ' The history entry records the new date in the same short date text that is compared
            ' above.
            AddHistory("Date Created changed to '" & Date_CreatedDateTimePicker.Value.ToString("d") & "'.")
            dCreatedLogged = CDate(Date_CreatedDateTimePicker.Value.ToString("d"))
        End If
    End Sub
    Private Sub FirstName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstName.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub FirstName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstName.LostFocus
        bInterfaceNameChanging = False
        CreateDisplayName(False)
    End Sub

    Private Sub NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstName.TextChanged

    End Sub

    Private Sub comp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles comp.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub comp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles comp.LostFocus
        bInterfaceNameChanging = False
        CreateDisplayName(False)
    End Sub

    Private Sub comp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comp.TextChanged

    End Sub

    Private Sub MiddleInitial_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiddleInitial.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub MiddleInitial_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiddleInitial.LostFocus
        CreateDisplayName(False)
    End Sub

    Private Sub MiddleInitial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiddleInitial.TextChanged
    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        ' This sub writes status to the tenant changes 
        If bGUIDChanging = True Then Exit Sub
        ' Status is stored as the selected index. While bGUIDChanging is True, the write is
        ' skipped, so the combo box can be refreshed for another record without changing its data.
        TenantBindingSource.Current("Status") = cmbStatus.SelectedIndex
    End Sub

    Private Sub cmbUnit_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#Region "cbcomp"
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        UpdateSecondName()
    End Sub
    ''' <summary>
    ''' One handler serves the focus of both LastName2 and Title2.
    ''' </summary>
    Private Sub LastName2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName2.GotFocus, Title2.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub LastName2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName2.LostFocus
        CreateDisplayName(False)
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName2.TextChanged
        ' This rebuilds the display name on each keystroke in LastName2, in addition to the
        ' rebuild in LastName2_LostFocus.
        CreateDisplayName(False)

    End Sub

    Private Sub FirstName2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstName2.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub FirstName2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstName2.LostFocus
        bInterfaceNameChanging = False
        CreateDisplayName(False)
    End Sub

    Private Sub FirstName2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FirstName2.MouseDoubleClick

    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstName2.TextChanged

    End Sub

    Private Sub comp2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles comp2.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub comp2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles comp2.LostFocus
        bInterfaceNameChanging = False
        CreateDisplayName(False)
    End Sub


    Private Sub TextBox2_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles comp2.TextChanged
        CreateDisplayName(False)

    End Sub

    Private Sub MiddleInitial2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiddleInitial2.GotFocus
        bInterfaceNameChanging = True
    End Sub

    Private Sub MiddleInitial2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiddleInitial2.LostFocus
        bInterfaceNameChanging = False
        CreateDisplayName(False)
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiddleInitial2.TextChanged

    End Sub
#End Region

#Region "Attachments"
    ''' <summary>
    ''' The toolbar add button and btnBrowse share this handler. A row is added only when
    ''' AddAttachement returns True, and it uses the sFile and sDescription that were passed to it.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem4.Click, btnBrowse.Click
        Dim sFile As String, sDescription As String
        If AddAttachement("Find Attachments", sFile, sDescription) = True Then
            Dim newRow As DataRowView = AttachmentsBindingSource.AddNew
            ' Mono leaves Current where it was, and EndEdit below commits only the current row.
            AttachmentsBindingSource.Position = AttachmentsBindingSource.IndexOf(newRow)
            newRow("Tenant_ID") = TenantBindingSource.Current("ID")
            newRow("File") = sFile
            ' Each attachment row gets a newly generated GUID as its ID.
            newRow("ID") = System.Guid.NewGuid
            newRow("Description") = sDescription
            newRow("Date_Update") = Now
            newRow("Updated_by") = gUser.Name
            ' A row from AddNew stays pending in the view until EndEdit, so EndEdit must run
            ' before Update for the new row to be written. Fill then reloads the Attachments table
            ' from the database.
            AttachmentsBindingSource.EndEdit()
            AttachmentsTableAdapter.Update(_2008dataDataSet.Attachments)
            AttachmentsTableAdapter.Fill(_2008dataDataSet.Attachments)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AttachmentsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AttachmentsDataGridView.CellContentClick



    End Sub

    Private Sub AttachmentsDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AttachmentsDataGridView.CellContentDoubleClick
        ' The file path is taken from the binding source's current row, not from e.RowIndex. It is
        ' then handed to RunExecute with an empty second argument.
        RunExecute(AttachmentsBindingSource.Current("File").ToString, "")
    End Sub
    Private Sub ToolStripButton27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton27.Click, btnRun.Click
        RunExecute(AttachmentsBindingSource.Current("File").ToString, "")
    End Sub
#End Region

#Region "CAM"
    Private Sub OtherAcctsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherAcctsBindingSource.CurrentChanged

    End Sub
    Private Sub OtherAcctsDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles OtherAcctsDataGridView.CellFormatting
        ' The Format column never shows its stored value. It shows a symbol chosen from the row's
        ' CAM_FORMAT: "Percentage" gives "%", "Fixed Amount" gives "$", and any other non-null
        ' value gives "F". If CAM_FORMAT is DBNull, the cell is left as it is.
        If OtherAcctsDataGridView.Columns(e.ColumnIndex).Name = "Format" Then
            If IsDBNull(Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAM_FORMAT").Value) Then Exit Sub
            If Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAM_FORMAT").Value = "Percentage" Then
                e.Value = "%"
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("Format").ToolTipText = "Percentage"
                ' The formatting step also sets whether the CAMCharge cell can be edited, so its
                ' edit state follows the format each time the row is painted.
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").ReadOnly = False
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").Style.BackColor = System.Drawing.SystemColors.Window
            ElseIf Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAM_FORMAT").Value = "Fixed Amount" Then
                e.Value = "$"
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("Format").ToolTipText = "Fixed Amount"
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").ReadOnly = False
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").Style.BackColor = System.Drawing.SystemColors.Window
            Else
                e.Value = "F"
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("Format").ToolTipText = "Per Square Foot"
                ' For the per-square-foot case, CAMCharge is made read-only. Its text colour is
                ' set to the background colour, which hides the number except when the row is
                ' selected.
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").ReadOnly = True
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").Style.BackColor = System.Drawing.SystemColors.Control
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").Style.ForeColor = System.Drawing.SystemColors.Control
                OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAMCharge").Style.SelectionForeColor = System.Drawing.SystemColors.Highlight
            End If
        ElseIf e.ColumnIndex = 2 Then
            If Not IsDBNull(e.Value) Then
                Dim val As Double = CDbl(e.Value)
                If IsDBNull(Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells("CAM_FORMAT").Value) Then Exit Sub
                If Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells(5).Value = "Percentage" Then
                    e.Value = (val / 100.0).ToString("P")
                ElseIf Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells(5).Value = "Per Square Foot" Then
                    e.Value = val.ToString("c2")
                ElseIf Me.OtherAcctsDataGridView.Rows(e.RowIndex).Cells(5).Value = "Fixed Amount" Then
                    e.Value = val.ToString("c2")
                End If
            End If
        End If
    End Sub

    Private Sub OtherAcctsDataGridView_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles OtherAcctsDataGridView.CellLeave
    End Sub

    Private Sub OtherAcctsDataGridView_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles OtherAcctsDataGridView.CellValidated
        ' Totals are recomputed after every cell that passes validation, so they follow each
        ' committed edit.
        UpdateCAMTotals()
    End Sub
#End Region

    Private Sub Receipt_MTDTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Receipt_MTDTextBox.TextChanged

    End Sub

    Private Sub LoanCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLoan.CheckedChanged
        ' CheckBox5_CheckedChanged also handles cbLoan but does nothing. This handler alone shows
        ' or hides the Loan page.
        If cbLoan.Checked = True Then
            If tp IsNot Nothing Then
                ' The page that was saved in the constructor is appended to the end of the tab
                ' list when it is added back.
                TabControl1.TabPages.Add(tp)
                TabControl1.TabPages("Loan").Show()
            End If
        Else
            If TabControl1.TabPages("Loan") IsNot Nothing Then
                ' The lookup by name guards the removal. Unchecking when the page is already gone
                ' does nothing.
                TabControl1.TabPages.Remove(TabControl1.TabPages("Loan"))
            End If
        End If
    End Sub

    Private Sub txtnxtdue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnxtdue.TextChanged

    End Sub

    Private Sub txtRate_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRate.TextChanged
        Amortize()
    End Sub

    Private Sub Label50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50.Click

    End Sub
#Region "Leases"
    Private Sub LeasesBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeasesBindingSource.CurrentChanged
        Try
            ' With no current tenant, the lease tabs keep their present enabled state. Any
            ' exception raised while updating them is caught and ignored.
            If TenantBindingSource.Current Is Nothing Then Exit Sub

            enablelease()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLeaseOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseOK.Click, btnNewLeaseOk.Click
        ' Both OK buttons close the lease picker panel. The tenant record is committed and saved
        ' whether or not a unit lease was picked.
        pnlNewLease.Visible = False
        ' The unit's lease picked in the list becomes the tenant's.
        If UnitLeaseBindingSource.Current IsNot Nothing Then NewLease(False)

        TenantBindingSource.EndEdit()
        TenantTableAdapter.Update(_2008dataDataSet.Tenant)
        ' ResetBindings(False) makes the bound lease controls read their values again after the
        ' save. It does not rebuild the schema.
        LeasesBindingSource.ResetBindings(False)
    End Sub

    ' New Lease: a lease of the tenant's unit, named after the tenant, becomes the tenant's.
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        NewLease(True)
    End Sub

    Private Sub btnLeaseCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseCancel.Click
        pnlNewLease.Visible = False

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub LeasesDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LeasesDataGridView.CellClick
        btnLeaseOK.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub MaskedTextBox14_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox14.MaskInputRejected

    End Sub

    Private Sub Label51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label51.Click

    End Sub

    Private Sub cmbRentType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRentType.SelectedIndexChanged

        ' The selected rent type text is passed to ChangePaymentType with True.
        ChangePaymentType(cmbRentType.Text, True)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' The lease panel is shown only when the text is exactly "Lease". The rent panel is always
        ' shown, and the first tab is selected each time.
        pnlLease.Visible = ComboBox1.Text = "Lease"
        pnlRent.Visible = True
        TabControl3.SelectedIndex = 0
        If TenantBindingSource.Current Is Nothing = False Then
            ' The choice is stored only when the tenant's Lease field is not DBNull. For a null
            ' field, only enablelease runs.
            If IsDBNull(TenantBindingSource.Current("Lease")) = False Then

                ' This assigns the comparison result: Lease becomes True when index 1 is selected
                ' and False otherwise.
                TenantBindingSource.Current("Lease") = ComboBox1.SelectedIndex = 1
                If TenantBindingSource.Current("Lease") Then

                    ' The lease list is first narrowed to the tenant's own Lease_ID. If exactly
                    ' one lease matches, it is kept.
                    LeasesBindingSource.Filter = "ID = '" & TenantBindingSource.Current("Lease_ID").ToString & "'"
                    ComboBox7.SelectedIndex = 0
                    If ComboBox1.SelectedIndex = 1 Then

                        If LeasesBindingSource.Count = 1 Then
                        Else

                            ' If no lease matches, the list is widened to every lease of the
                            ' tenant's unit. If that unit has at least one, pnlNewLease opens so
                            ' the user can pick one. For example, a tenant whose Lease_ID matches
                            ' no lease, on a unit with two leases, sees the picker with those two
                            ' rows.
                            LeasesBindingSource.Filter = "Unit_ID ='" & TenantBindingSource.Current("Unit_ID").ToString & "'"

                            If LeasesBindingSource.Count > 0 Then


                                pnlNewLease.Visible = True

                            End If

                        End If


                    End If
                End If


                enablelease()
            Else
                enablelease()
            End If
        End If
    End Sub

    Private Sub enablelease()

        ' The lease tabs can be used only while the filtered lease list has a current row. When a
        ' filter leaves zero rows, they are disabled.
        TabControl3.Enabled = Not (LeasesBindingSource.Current Is Nothing)
    End Sub
#End Region
    Private Sub Rent_DueTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rent_DueTextBox.LostFocus

    End Sub

    Private Sub Rent_DueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rent_DueTextBox.TextChanged


    End Sub

    Private Sub Other_Fee_DueTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Other_Fee_DueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCamDue.TextChanged

    End Sub

    Private Sub Late_DueTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Late_DueTextBox.LostFocus
    End Sub

    Private Sub Late_DueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Late_DueTextBox.TextChanged
    End Sub

    Private Sub OneTime_ChargeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneTime_ChargeTextBox.TextChanged
    End Sub

    Private Sub TxtTaxDue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTaxDue.TextChanged
    End Sub

#Region "Ledger"
    Private Sub TChargeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellContentClick

    End Sub

    Private Sub TChargeDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TChargeDataGridView.CellFormatting
        Dim r As Integer = e.RowIndex


        ' Only column 1 is reformatted. Column 5 has a case with no statements, so its value is
        ' shown unchanged.
        Select Case e.ColumnIndex
            Case 1
                ' This sub converts the numbers to the words for the type field.
                Dim s As String = ""

                ' The type code is read from cell 8. When cell 8 is DBNull or cell 7 is Nothing,
                ' the cell keeps its raw value.
                If IsDBNull(TChargeDataGridView.Rows(e.RowIndex).Cells(8).Value) Then Exit Sub
                If TChargeDataGridView.Rows(e.RowIndex).Cells(7).Value Is Nothing Then Exit Sub
                Dim k As Integer = CInt(TChargeDataGridView.Rows(e.RowIndex).Cells(8).Value)
                ' Some labels have more than one code: -1 and 2 are both "Credit", 11 and 14 are
                ' both "Security Deposit", and 12 and 15 are both "Cleaning/Pet Deposit". Codes
                ' with no case, such as 4 or 7, show as an empty string.
                Select Case k
                    Case 1 : s = "Payment"
                    Case -1, 2 : s = "Credit"
                    Case 3 : s = "One-Time Charge"
                    Case 5 : s = "Adj. Balance"
                    Case 8 : s = "CAM Charge"
                    Case 9 : s = "Base Charge"
                    Case 10 : s = "Late Charge"
                    Case 6 : s = "Taxes"
                    Case 11, 14 : s = "Security Deposit"
                    Case 12, 15 : s = "Cleaning/Pet Deposit"
                    Case 13 : s = "Last Month's Rent"
                End Select

                e.Value = s
            Case 5

        End Select

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The update is run through updatefromUSR with False and True.
        updatefromUSR(False, True)
    End Sub

    Private Sub cmbSortField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSortField.SelectedIndexChanged


    End Sub

    Private Sub cmbSortorder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSortorder.SelectedIndexChanged
        ' Any text other than "Ascending" gives the descending order. In each order, Type and
        ' Recnum break ties between rows with the same Post_Date.
        If Me.cmbSortorder.Text = "Ascending" Then
            TChargeBindingSource.Sort = "Post_Date ASC, Type Desc, Recnum asc"
        Else
            TChargeBindingSource.Sort = "Post_Date Desc, Type Asc, Recnum Desc"
        End If

    End Sub
#End Region

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The report is filtered by comparing the text form of tcharge.tenant_ID with the current
        ' tenant's ID, wrapped in the guid braces shown. The current tenant must exist, or reading
        ' its ID fails.
        frmMain.DisplayReports("Tenants", "Tenant Ledger", "cstr({tcharge.tenant_ID}) = '{guid {" & TenantBindingSource.Current("ID").ToString & "}}'", False, -1, -1, -1, False)

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Amortize()
    End Sub

    Private Sub cmbTin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTin.SelectedIndexChanged
        ' Index 0 selects the nine-digit mask grouped 3-2-4 and stores TinCd as False. Any other
        ' index selects the 2-7 grouping and stores True. Unlike cmbStatus and ComboBox2, this
        ' handler writes to the record even during a record change.
        If cmbTin.SelectedIndex = 0 Then
            MskSSN.Mask = "000-00-0000"
            TenantBindingSource.Current("TinCd") = False
        Else
            MskSSN.Mask = "00-0000000"
            TenantBindingSource.Current("TinCd") = True
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' While bGUIDChanging is True, neither OccType nor the second name is touched.
        If bGUIDChanging = True Then Exit Sub
        ' The occupant text maps to stored codes: Individual is 0, Couple is 1 and Business is 2.
        ' Any other text leaves OccType as it was, but UpdateSecondName still runs.
        Select Case ComboBox2.Text
            Case "Individual"
                TenantBindingSource.Current("OccType") = 0
            Case "Business"
                TenantBindingSource.Current("OccType") = 2
            Case "Couple"
                TenantBindingSource.Current("OccType") = 1
        End Select
        UpdateSecondName()
    End Sub
End Class
