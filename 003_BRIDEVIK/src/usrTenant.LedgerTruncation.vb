' Truncates a tenant's ledger. It sums the tenant's posted TCharge rows dated before the picker
' date and refuses to go on if the unapplied charge total is positive. Otherwise it deletes those
' rows through DAO and posts one type-5 balance-forward row, dated the day before, through the
' TCharge binding source and table adapter. It then refreshes everything through updatefromUSR,
' which recomputes the balance and refills TCharge, OtherAccts and, optionally, Tenant while
' keeping the tenant filter and position. The rest of the class holds the grid formatting and
' filters, the map from item-type text to type codes, and the events that report display-name
' changes.
Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads and deletes rows directly in the database file through DAO, but adds the replacement
    ''' row through the bound dataset, so the dataset has to be refilled between those two steps.
    ''' </summary>
    Sub TruncateLedger()
        Dim dbs As DAO.Database
        Dim dbEngine As DAO.DBEngine
        Dim SQL As String
        Dim rst As DAO.Recordset
        Dim mDate As Date
        Dim mPayment As Decimal = 0
        Dim mcharge As Decimal = 0

        dbEngine = New DAO.DBEngine
        ' The new row is dated one day before the cutoff, so a picker set to the 10th gives a row
        ' on the 9th, and it sorts ahead of every entry that is kept.
        mDate = DateAdd(DateInterval.Day, -1, DateTimePicker2.Value)
        dbs = dbEngine.OpenDatabase(gBRIDEVIKDatabase)
        Try
        dbEngine.SystemDB = "System.mdw"
        ' Picks only this tenant's posted rows (Poststatus = 1) strictly before the picker date;
        ' the date is written in invariant MM/dd/yyyy form so the Jet #...# literal parses the
        ' same under any locale.
        SQL = "Select * from tcharge where Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "' and Post_Date < #" & DateTimePicker2.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Poststatus =1 order by Post_date ASC, Type Desc, Recnum asc"
        rst = dbs.OpenRecordset(SQL)
        ' With no matching rows nothing is changed or posted, but the Finally cleanup and the
        ' refresh after the Try still run.
        If rst.RecordCount > 0 Then
            While Not rst.EOF()
                ' Rows with a null Charge skip both totals; a payment row can carry a null Charge
                ' and still subtract below.
                If Not IsDBNull(rst.Fields("Charge").Value) Then
                    ' mPayment becomes the net balance carried forward: charges of 500 and 300
                    ' with payments of 600 give 200.
                    mPayment += rst.Fields("Charge").Value

                    ' mcharge totals what is still unapplied: 500 with 500 applied plus 300 with
                    ' 100 applied gives 200, which blocks the truncation below.
                    mcharge += rst.Fields("Charge").Value - rst.Fields("AmtApplied").Value

                End If
                If Not IsDBNull(rst.Fields("Payment").Value) Then
                    mPayment -= rst.Fields("Payment").Value
                End If
                rst.MoveNext()
            End While
            ' Only a positive net unapplied total blocks the truncation; zero or negative goes
            ' ahead.
            If mcharge > 0 Then
                MsgBox("The entries to be deleted contain unpaid charges." & vbNewLine & "Please delete these charges before truncating the ledger.", , "Truncate Ledger")
            Else
                ' The summing loop left the cursor at EOF, so it must be rewound before deleting.
                rst.MoveFirst()
                While Not rst.EOF
                    ' The deleted row stays current, so the loop moves on to the next row until
                    ' the end of the recordset is reached.
                    rst.Delete()
                    rst.MoveNext()
                End While
                ' Reloads TCharge so the dataset no longer holds the rows just deleted through DAO
                ' before the new row is added and the adapter is updated.
                TChargeTableAdapter.Fill(_2008dataDataSet.TCharge)
                With TChargeBindingSource
                    ' The new row carries the whole net balance as a single charge with no payment
                    ' and nothing applied; type 5 is the code ReturnType gives for "ADJUSTED
                    ' BALANCE".
                    .AddNew()
                    .Current("ID") = Guid.NewGuid
                    .Current("Group_ID") = TenantBindingSource.Current("Group_ID")
                    .Current("Property_ID") = TenantBindingSource.Current("Property_ID")
                    .Current("Unit_ID") = TenantBindingSource.Current("Unit_ID")
                    .Current("Tenant_ID") = TenantBindingSource.Current("ID")
                    .Current("Property_Name") = FindPropertyname(TenantBindingSource.Current("Property_ID").ToString)
                    .Current("Unit_Nbr") = TenantBindingSource.Current("UNit_Nbr")
                    .Current("Tenant_Name") = TenantBindingSource.Current("DisplayName")
                    ' Round-tripping through the short date string drops any time part carried
                    ' from the picker value.
                    .Current("Post_date") = CDate(mDate.ToShortDateString)
                    .Current("Chg_date") = CDate(mDate.ToShortDateString)
                    .Current("Type") = 5
                    .Current("Description") = "Ledger Truncated " & Now.ToShortDateString
                    .Current("Charge") = mPayment
                    .Current("Payment") = 0.0
                    .Current("AmtApplied") = 0
                    ' PostStatus 1 keeps the new row inside the posted-ledger filters used by this
                    ' query and by the charge grid.
                    .Current("PostSTatus") = 1
                    .Current("Updated_by") = gUser.Name
                    .Current("DAte_Update") = Now
                End With
                ValidateActive(Me)
                ' The pending row must be committed to the table before Update can write it; the
                ' refill after the write reloads the stored values.
                TChargeBindingSource.EndEdit()
                TChargeTableAdapter.Update(_2008dataDataSet.TCharge)
                TChargeTableAdapter.Fill(_2008dataDataSet.TCharge)
            End If
        End If
        Finally
        ' rst stays Nothing if OpenRecordset threw, hence the check; dbs is opened before the Try,
        ' so a failed open skips this block entirely.
        If Not rst Is Nothing Then
            rst.Close()
        End If
        rst = Nothing
        dbs.Close()
        dbs = Nothing
        dbEngine = Nothing
        End Try
        ' Runs whether or not rows were deleted, so the balance and grids are recomputed after
        ' every attempt.
        TChargeBindingSource.ResetBindings(False)
        updatefromUSR()
    End Sub

    ''' <summary>
    ''' Shows insurance type names in ColInsType from the numeric Type cell; a null type displays as
    ''' "General", and a code outside 0–9 leaves the formatted value untouched.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If DataGridView2.Columns(e.ColumnIndex).Name = "ColInsType" Then

            If IsDBNull(DataGridView2.Rows(e.RowIndex).Cells("TypeDataGridViewTextBoxColumn").Value) Then
                e.Value = "General"
            Else
                Select Case DataGridView2.Rows(e.RowIndex).Cells("TypeDataGridViewTextBoxColumn").Value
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

    Private Sub CAM_DUETextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAM_DUETextBox.TextChanged

    End Sub

    Private Sub CAM_PastTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAM_PastTextBox.TextChanged

    End Sub

    Private Sub CAM_ChargeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAM_ChargeTextBox.TextChanged
        ' Keeps txtCamCharge showing the same text as the bound CAM charge box.
        txtCamCharge.Text = CAM_ChargeTextBox.Text
    End Sub

    Private Sub pnlRent_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlRent.Paint

    End Sub

    Private Sub LastName2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastName2.Validated

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
    Public Delegate Sub NameChangeEventHandler(ByVal NewDisplayname As String, ByVal TenantID As Guid)
    ''' <summary>
    ''' Raises DisplayNameChanged with the edited name and the current tenant's ID unless
    ''' bGUIDChanging is set; any exception is swallowed, so listeners never see a failure here.
    ''' </summary>
    Private Sub displayname_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles displayname.Validated
        If bGUIDChanging Then Return

        Try


            If Not TenantBindingSource.Current Is Nothing Then

                RaiseEvent DisplayNameChanged(displayname.Text, TenantBindingSource.Current("ID"))

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox37_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.Validated
        If Not bGUIDChanging Then

            ' Sends the displayname text, not TextBox37's own text, and reads Current without a
            ' Nothing check.
            RaiseEvent NameChange(displayname.Text, TenantBindingSource.Current("ID"))

        End If
    End Sub

    Private Sub usrTenant_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub txtAdj_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtAdj.MaskInputRejected

    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click

        Try
            ' Commits the grid's pending edit, writes lease adjustments back, then reloads them;
            ' any failure is only shown to the user.
            Me.Lease_AdjustmentsBindingSource.EndEdit()
            Me.Lease_AdjustmentsTableAdapter.Update(Me._2008dataDataSet.Lease_Adjustments)
            Me.Lease_AdjustmentsTableAdapter.Fill(Me._2008dataDataSet.Lease_Adjustments)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ckTickler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTickler.CheckedChanged

    End Sub

    Private Sub TaxableCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxableCheckBox.CheckedChanged
        EnableTaxes()
    End Sub
    ''' <summary>
    ''' Public so callers can bring NumericUpDown2's enabled state in line with the Taxable box
    ''' without a checkbox event.
    ''' </summary>
    Public Sub EnableTaxes()
        NumericUpDown2.Enabled = TaxableCheckBox.Checked
    End Sub

    Private Sub OtherAcctsDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles OtherAcctsDataGridView.DataError
        Try
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub SplitContainer9_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer9.Paint

    End Sub

    Private Sub Label6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Lease_AdjustmentsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lease_AdjustmentsDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Checked shows every posted row plus the AmtApplied column; unchecked hides Type -1 rows
    ''' unless they have a Camid above 0, and isnull makes a null Camid count as 0 so such rows are
    ''' hidden.
    ''' </summary>
    Private Sub btnShowApplied_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowApplied.CheckedChanged
        TChargeDataGridView.Columns("AmtApplied").Visible = btnShowApplied.Checked

        If btnShowApplied.Checked Then
            TChargeBindingSource.Filter = "Tenant_ID='" & TenantBindingSource.Current("ID").ToString & "' and PostStatus = 1 "
        Else
            TChargeBindingSource.Filter = "Tenant_ID='" & TenantBindingSource.Current("ID").ToString & "' and PostStatus = 1 AND (Type <> -1 or (Type =-1 and isnull(Camid, 0) >0))"
        End If

    End Sub

    Private Sub usrTenant_RegionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.RegionChanged

    End Sub

    Private Sub usrTenant_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Debug.Print(CStr(Me.Height))
        ' Keeps the split container as tall as the control and stretches Business_NameTextBox to
        ' end at the right edge of comp.
        SplitContainer1.Height = Me.Height
        Business_NameTextBox.Width = (comp.Left + comp.Width) - Business_NameTextBox.Left
    End Sub

    Private Sub usrTenant_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub btnSave_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.ForeColorChanged

    End Sub

    Private Sub OtherAcctsDataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles OtherAcctsDataGridView.CellFormatting

    End Sub

    ''' <summary>
    ''' Maps cmbItemType's text, compared in upper case, to a ledger type code; only the three "paid
    ''' to owner" items also overwrite Desc through ByRef, and unmatched text returns 0 with Desc
    ''' unchanged.
    ''' </summary>
    Private Function ReturnType(ByRef Desc As String) As Integer
        Dim ret As Integer
        Select Case cmbItemType.Text.ToUpper
            Case "PAYMENT"
                ret = 1
            Case "RENT CREDIT", "ASSESSEMENT CREDIT", "CREDIT"
                ret = 2
            Case "ONE-TIME CHARGE"
                ret = 3
            Case "ADJUSTED BALANCE"
                ret = 5
            Case "TAX"
                ret = 6
            Case "BASE CHARGE"
                ret = 9

            Case "LATE CHARGE"
                ret = 10
            Case "SECURITY DEPOSIT"
                ret = 11
            Case "CLEANING/PET DEPOSIT"
                ret = 12
            Case "LAST MONTH'S DEPOSIT"
                ret = 13
            Case "SECURITY DEPOSIT (PAID TO OWNER)"
                Desc = "Security Deposit (Pd to Owner)"
                ret = 14
            Case "CLEANING/PET DEPOSIT (PAID TO OWNER)"
                Desc = "Clean/Pet Deposit (Pd to Owner)"
                ret = 15
            Case "LAST MONTH'S DEPOSIT (PAID TO OWNER)"
                Desc = "Last Month's Dep (Pd to Owner)"
                ret = 16

        End Select

        Return ret
    End Function
    ''' <summary>
    ''' Recomputes the tenant's balance into gCurBal, reloads the charge and other-account tables,
    ''' and by default reloads tenants too.
    ''' </summary>
    Public Sub updatefromUSR(Optional ByVal bUpdateTenant As Boolean = True, Optional ByVal bCleanup As Boolean = True)
        Dim sfilter As String
        Dim spos As Integer
        Dim TenantID As Guid
        Me.Cursor = Cursors.WaitCursor

        ' Read before any refill, so the balance is computed for the tenant that was current when
        ' the call began.
        TenantID = TenantBindingSource.Current("ID")

        gCurBal = UpdateTenantLedgerBalance(TenantID, True, "", True)

        TChargeTableAdapter.Fill(_2008dataDataSet.TCharge)
        OtherAcctsTableAdapter.Fill(_2008dataDataSet.OtherAccts)

        ' A Fill can reset the binding source, so the filter and position are saved here and put
        ' back after the tenant reload.
        sfilter = TenantBindingSource.Filter
        spos = TenantBindingSource.Position

        Me.ResumeLayout()

        If bUpdateTenant Then
            TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
            TenantBindingSource.Filter = sfilter
            ' Position is restored by index rather than by ID, so it lands on the same tenant only
            ' if the refill keeps the same rows in the same order.
            TenantBindingSource.Position = spos

        End If
        TenantBindingSource.ResetCurrentItem()
        ' Called directly with Nothing arguments so the display tied to the current charge
        ' refreshes after the reloads.
        TChargeBindingSource_CurrentChanged(Nothing, Nothing)
        Me.Refresh()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton23.Click
        frmMain.DisplayCharges("NEW", TenantBindingSource.Current("ID").ToString, FineTextBox.Text, StepTextBox.Text)

    End Sub

    Private Sub btnShowApplied_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowApplied.Click

    End Sub

    Private Sub NoLateFeeCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoLateFeeCheckBox.CheckedChanged
        If NoLateFeeCheckBox.Checked Then
            NoLateFeeCheckBox.Text = "Yes"
        Else
            NoLateFeeCheckBox.Text = "No"
        End If
    End Sub

    Private Sub Panel2_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub ToolStripButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton30.Click
        If MsgBox("This function will match the amounts owed to the total," & vbCr & "and can change the distribution." & vbCr & _
               "Do you want to continue?", vbYesNo, "Reset Ledger") = vbYes Then
            ' Passes False so the balance is recomputed and charges reloaded without refilling the
            ' tenant table.
            updatefromUSR(False)
        End If
    End Sub

    ''' <summary>
    ''' Signatures for the events this control raises toward its host: a name change with the tenant
    ''' ID, disposal, a move with the tenant ID, and save completion.
    ''' </summary>
    Public Delegate Sub DisplayNameChangedEventHandler(ByVal NewDisplayname As String, ByVal TenantID As Guid)
    Public Delegate Sub DisposeTenantEventHandler()
    Public Delegate Sub MoveTenantEventHandler(ByVal TenantID As System.Guid)
    Public Delegate Sub SaveCompletedEventHandler()
End Class
