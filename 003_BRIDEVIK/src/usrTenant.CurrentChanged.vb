' Brings the whole tenant control into line with the tenant list's current row each time that row
' changes. A new row with no ID is first given a GUID, the current unit's identifiers and defaults
' chosen by the group's business type. The ledger can then be recalculated and reloaded. Combo
' boxes, the picture, the account picker and the filters of the related binding sources are then
' set from the row's fields. The flags are shared with the rest of the class: bLoading suppresses
' the handler, bNew gates the new-row setup and bEditing is cleared on each handled move.
Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    Public Sub TenantBindingSource_CurrentChanged(sender As Object, e As System.EventArgs) Handles _
        TenantBindingSource.CurrentChanged

        Try
            ' Skipping everything while bLoading is set keeps bulk loads from running this per-row
            ' setup for every row they touch.
            If bLoading Then Exit Sub
            bEditing = False
            Cursor = Cursors.WaitCursor
            ' With no current row, as when the list is empty, all the row setup is skipped and the
            ' interface is disabled; enablelease and EnableTaxes still run in both cases.
            If Not IsNothing(TenantBindingSource.Current) Then
                'only deals with lookups and ids
                If IsDBNull(TenantBindingSource.Current("ID")) And bNew Then
                    ' Only a row that is new (bNew) and still has a Null ID is set up here, and a
                    ' second pass over the same row skips it because the ID is then filled. Group,
                    ' unit, unit number and property are copied from whichever unit is current in
                    ' UnitBindingSource, so that unit must be selected before the add.
                    Dim myguid As Guid = Guid.NewGuid
                    Debug.Print(myguid.ToString)
                    TenantBindingSource.Current("ID") = myguid
                    TenantBindingSource.Current("Group_ID") = UnitBindingSource.Current("Group_ID")
                    TenantBindingSource.Current("Unit_ID") = UnitBindingSource.Current("ID")
                    TenantBindingSource.Current("Unit_nbr") = UnitBindingSource.Current("Unit_nbr")
                    TenantBindingSource.Current("Property_ID") = UnitBindingSource.Current("Property_ID")
                    TenantBindingSource.Current("OccType") = 0
                    TenantBindingSource.Current("Use_Alternate") = False
                    TenantBindingSource.Current("PrintUnit") = False
                    TenantBindingSource.Current("PrintProperty") = False
                    TenantBindingSource.Current("Tenant_Occupied") = True
                    '***********insert default tenant type
                    'occupied, or legal owner of property
                    If GetBusiness(tGroup) = modGeneral.uBusType.Commercial Then
                        ' Commercial groups default to a business occupant with a tax ID (OccType
                        ' 2). Condo groups only clear Tenant_Occupied, keeping OccType 0. Every
                        ' other type gets Individual with a social security number.
                        ComboBox2.Text = "Business"
                        cmbTin.Text = "Tax ID Number"
                        TenantBindingSource.Current("OccType") = 2
                    ElseIf GetBusiness(tGroup) = modGeneral.uBusType.Condo Then
                        TenantBindingSource.Current("Tenant_Occupied") = False
                    Else
                        ComboBox2.Text = "Individual"
                        cmbTin.Text = "Soc Sec Number"
                        TenantBindingSource.Current("OccType") = 0
                    End If
                    'need this for upgraded db, dbnull losses info here
                    If IsDBNull(TenantBindingSource.Current("Payment_type")) Then TenantBindingSource.Current("Payment_type") = 2
                End If
                ' The ledger balance is recalculated first, then the whole TCharge table is
                ' refilled so the charges reflect it, and a saved tenant's row takes the balances
                ' and deposits just written (a stale row fails the next save or move), in place and
                ' only when they differ: this runs inside the list's own change events, where a
                ' LoadDataRow, or rewriting an unchanged row, left the table's indexes holding
                ' records the row no longer had (the next edit failed, "index is corrupted").
                If My.Settings.UpdateTenants Then
                    UpdateTenantLedgerBalance(TenantBindingSource.Current("ID"), True)
                    Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
                    If Not bNew Then
                        ' Pending edits on the current row are committed before its values are
                        ' compared with the database copy and possibly replaced.
                        TenantBindingSource.EndEdit()
                        Dim row As DataRow = TenantBindingSource.Current.Row
                        Dim fresh As Object() = TenantTableAdapter.GetData().FindByID(row("ID")).ItemArray
                        ' Rows are compared column by column through their string forms, so a row
                        ' whose values all print the same is left alone.
                        If Not fresh.Select(Function(v) v.ToString).SequenceEqual(row.ItemArray.Select(Function(v) v.ToString)) Then
                            row.ItemArray = fresh
                            row.AcceptChanges()
                        End If
                    End If
                End If
                ' A Null TINCD shows the first entry and is written back as False; True selects
                ' the second entry (index 1).
                If Not (IsDBNull(TenantBindingSource.Current("TINCD"))) Then
                    If TenantBindingSource.Current("TINCD") Then
                        cmbTin.SelectedIndex = 1
                    Else
                        cmbTin.SelectedIndex = 0
                    End If
                Else
                    cmbTin.SelectedIndex = 0
                    TenantBindingSource.Current("TINCD") = False
                End If
                ' Both filters quote the tenant's GUID as text, and each also requires its named
                ' boolean column (Employment or Alternate) to be true.
                EmploymentAlternateBindingSource.Filter = "Tenant_ID ='" & TenantBindingSource.Current("ID").ToString & "' and Employment"
                TenantAlternatesBindingSource.Filter = "Tenant_ID ='" & TenantBindingSource.Current("ID").ToString & "' and Alternate"
                ' Status and, below, Pmt_Method codes are used directly as list positions, so a
                ' stored code must lie within the combo's item count; a Null status is shown as
                ' "Active" by text instead.
                If IsDBNull(TenantBindingSource.Current("Status")) Then
                    cmbStatus.Text = "Active"
                Else
                    cmbStatus.SelectedIndex = TenantBindingSource.Current("Status")
                End If
                ' A tenant with no State falls back to frmMain's default state; if that is also
                ' Null, the state control keeps whatever it showed before.
                If Not IsDBNull(TenantBindingSource.Current("State")) Then
                    'state should be entered with every tenant, proper entry needs to happen
                    UsrState1.State = TenantBindingSource.Current("State")
                Else
                    If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("DefaultState")) Then
                        UsrState1.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
                    End If
                End If
                'prevent data entry for profit/lossheld accounts
                btnadd.Enabled = frmMain.CheckBookBindingSource.Current("Accounting_Method") <> 1
                ' Add, edit and delete all follow one test: they are disabled when the current
                ' check book's Accounting_Method is 1.
                btnEdit.Enabled = btnadd.Enabled
                btnDelete.Enabled = btnadd.Enabled
                If Not IsDBNull(TenantBindingSource.Current("Pmt_Method")) Then
                    cmbPayment.SelectedIndex = TenantBindingSource.Current("Pmt_Method")
                Else
                    cmbPayment.SelectedIndex = 0
                End If
                ' Codes 0 to 6 and 9 name the rent period, and a Null code shows Monthly, the
                ' period that new rows receive as code 2.
                If Not IsDBNull(TenantBindingSource.Current("Payment_Type")) Then
                    Dim str As String
                    Select Case TenantBindingSource.Current("Payment_Type")
                        Case 0
                            str = "Weekly"
                        Case 1
                            str = "Bi-Weekly"
                        Case 2
                            str = "Monthly"
                        Case 3
                            str = "Bi-Monthly"
                        Case 4
                            str = "Quarterly"
                        Case 5
                            str = "Semi-Annually"
                        Case 6
                            str = "Annually"
                        Case 9
                            str = "Other"
                    End Select
                    cmbRentType.Text = str
                Else
                    cmbRentType.Text = "Monthly"
                End If
                ' The Picture column holds image bytes that are read through a memory stream; a
                ' Null value clears the picture box.
                If Not IsDBNull(TenantBindingSource.Current("Picture")) Then
                    Dim data() As Byte = TenantBindingSource.Current("Picture")
                    Dim stream As New System.IO.MemoryStream(data)
                    UsrPicBar1.PictureBox1.Image = Image.FromStream(stream)
                Else
                    UsrPicBar1.PictureBox1.Image = Nothing
                End If
                ' Units are limited to the tenant's group before the position lookup, which finds the
                ' tenant's own unit (its save files the unit's closes under it).
                UnitBindingSource.Filter = "Group_ID = '" & TenantBindingSource.Current("Group_ID").ToString & "'"
                ' The tenant's unit is looked up and made current only when the group has any
                ' units after filtering.
                If UnitBindingSource.Count <> 0 Then
                    Dim imyPosition As Integer
                    imyPosition = UnitBindingSource.Find("id", TenantBindingSource.Current("Unit_ID"))
                    UnitBindingSource.Position = imyPosition

                End If
                If Not IsDBNull(TenantBindingSource.Current("Group_ID")) Then
                    UsrAcct1.GroupID = TenantBindingSource.Current("Group_ID")
                End If
                ' The OpenAccounts setting widens the account picker from income accounts to all
                ' accounts except totals.
                If My.Settings.OpenAccounts Then
                    UsrAcct1.Type = usrAcct.uType.AllButTotals
                Else
                    UsrAcct1.Type = usrAcct.uType.Income
                End If
                txtProperty.Text = FindPropertyname(TenantBindingSource.Current("Property_ID").ToString)
                ' Unit leases must match the tenant's group, property and unit together, and the
                ' new-lease panel is hidden on every move.
                UnitLeaseBindingSource.Filter = "Group_ID = '" & TenantBindingSource.Current("Group_ID").ToString & "' and Property_ID ='" & TenantBindingSource.Current("Property_ID").ToString & "' and Unit_ID = '" & TenantBindingSource.Current("Unit_ID").ToString & "'"
                pnlNewLease.Visible = False
                ' Both the lease and tenants-on-lease filters key on the tenant's Lease_ID.
                LeasesBindingSource.Filter = "ID = '" & TenantBindingSource.Current("Lease_ID").ToString & "'"
                TenantsOnLeaseBindingSource.Filter = "Lease_ID = '" & TenantBindingSource.Current("Lease_ID").ToString & "'"
                ' The Lease flag selects index 1 only when it is True; a Null or False value
                ' selects index 0.
                If IsDBNull(TenantBindingSource.Current("Lease")) Then
                    ComboBox1.SelectedIndex = 0
                Else
                    If TenantBindingSource.Current("Lease") Then
                        ComboBox1.SelectedIndex = 1
                    Else
                        ComboBox1.SelectedIndex = 0
                    End If
                End If

                ' The rent type named above is selected: the stored code may be Null, and Other (9) is
                ' not its place in the list.
                cmbRentType.SelectedIndex = cmbRentType.Items.IndexOf(cmbRentType.Text)
                ' A Null Lease_ID is replaced by the empty GUID, so the adjustments filter stays a
                ' well-formed GUID comparison and matches only rows stored with that value.
                If IsDBNull(TenantBindingSource.Current("Lease_ID")) Then
                    Lease_AdjustmentsBindingSource.Filter = "Lease_ID = '" & System.Guid.Empty.ToString & "'"
                Else
                    Lease_AdjustmentsBindingSource.Filter = "Lease_ID = '" & TenantBindingSource.Current("Lease_ID").ToString & "'"
                End If
                Lease_AdjustmentsBindingSource.MoveFirst()
                ' Viewing a tenant writes defaults into the row itself: 5 grace days, and the
                ' current date and time for a missing next due date.
                If IsDBNull(TenantBindingSource.Current("Gracedays")) Then
                    TenantBindingSource.Current("GraceDays") = 5
                End If
                If IsDBNull(TenantBindingSource.Current("Date_Next_Due")) Then
                    TenantBindingSource.Current("Date_Next_Due") = Now
                End If
                ' The occupant type follows OccType, and any code other than 0, 1 or 2 is shown as
                ' Individual. For new rows this agrees with the text set earlier, since OccType
                ' was set to match it.
                Select Case TenantBindingSource.Current("occType")
                    Case 0
                        ComboBox2.Text = "Individual"
                    Case 1
                        ComboBox2.Text = "Couple"
                    Case 2
                        ComboBox2.Text = "Business"
                    Case Else
                        ComboBox2.Text = "Individual"
                End Select
                ' Each email button needs email enabled in settings and an address containing both
                ' "@" and "."; for example "a@b" leaves the button disabled.
                btnEmail.Enabled = My.Settings.EmailEnabled And EmailTextBox.Text.Contains("@") And EmailTextBox.Text.Contains(".")
                btnEmailEmp.Enabled = My.Settings.EmailEnabled And Employer_EmailTextBox.Text.Contains("@") And Employer_EmailTextBox.Text.Contains(".")
                ' The ledger is sorted newest post date first, then type ascending, then record
                ' number descending, and the sort combos are set to show Date, Descending.
                cmbSortorder.Text = "Descending"
                cmbSortField.Text = "Date"
                TChargeBindingSource.Sort = "Post_Date Desc, Type Asc, Recnum Desc"
                ' The ledger lists this tenant's items, filtered as Show Applied sets it, and the
                ' Tracking and Attachments tabs this tenant's violations and files.
                btnShowApplied_CheckedChanged(btnShowApplied, EventArgs.Empty)
                VIOLATIONSBindingSource.Filter = "Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "'"
                AttachmentsBindingSource.Filter = VIOLATIONSBindingSource.Filter
                UserFieldsBindingSource.Filter = "Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "' and tenant =true"
                ' The item-type list is rebuilt on every move. It holds 15 fixed entries, one of
                ' them built from sWord, then two entries for each OtherAccts row. For example,
                ' MasterID 3 with title Water adds "CAM 3 - Water" and "Prepaid CAM 3 - Water".
                ' The first item is then selected.
                With cmbItemType
                    .Items.Clear()
                    .Items.Add("Adjusted Balance")
                    .Items.Add("Base Charge")
                    .Items.Add("Check")
                    .Items.Add("Cleaning/Pet Deposit")
                    .Items.Add("Cleaning/Pet Deposit (paid to owner)")
                    .Items.Add("Credit")
                    .Items.Add(sWord & " Credit")
                    .Items.Add("Last Month's Deposit")
                    .Items.Add("Last Month's Deposit (paid to owner)")
                    .Items.Add("Late Charge")
                    .Items.Add("One-Time Charge")
                    .Items.Add("Payment")
                    .Items.Add("Security Deposit")
                    .Items.Add("Security Deposit (paid to owner)")
                    .Items.Add("Tax")
                    Dim drv As DataRowView
                    Dim str As String
                    Dim str2 As String
                    For Each drv In OtherAcctsBindingSource
                        str = "CAM " & drv.Item("MasterID") & " - " & drv.Item("CAM_Title")
                        str2 = "Prepaid " & str

                        .Items.Add(str)
                        .Items.Add(str2)
                    Next
                    .SelectedIndex = 0
                End With
                ' These helpers run only after the row's fields and filters are in place;
                ' DisableInterface gets True here and False when there is no row.
                SetAccrual()
                EnableChargeDue(False)
                EnableInsurance()
                ChangeTab()
                UpdateSecondName()
                DisableInterface(True)
                'this select new record if allowed
                CheckBookBindingSource.Filter = "ID ='" & TenantBindingSource.Current("GROUP_id").ToString & "'"

            Else
                'if no records
                DisableInterface(False)
            End If
            enablelease()
            EnableTaxes()
        Catch ex As Exception
            ' Any exception above goes to HandleError and skips the remaining steps; the cursor
            ' lines after the block still run.
            HandleError(ex)
        End Try
        Me.ResumeLayout()
        ' The cursor set to wait at the start is restored here whether or not an error was caught.
        Cursor = Cursors.Default
        UseWaitCursor = False
    End Sub


End Class
