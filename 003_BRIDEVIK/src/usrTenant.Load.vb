' Loads and switches the tenant shown in a user control that binds tenant, unit, lease, account
' and violation tables from one dataset. Load prepares layout, connection strings, captions and
' status choices by business type while bLoading is set, so the write-only setters ignore writes
' until it ends. SetGUID filters the tenant list to one ID, fills every table from the database
' only when that row is not already loaded, then narrows the lease and CAM account lists and shows
' the property name. Checking CheckBox2 raises DisposeTenant, whose handler saves pending changes
' before the control is disposed.
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Writes the unit ID into the Unit_ID column of whichever tenant row is current in
    ''' TenantBindingSource.
    ''' </summary>
    Public WriteOnly Property SetUnitID() As Guid
        Set(ByVal value As Guid)
            ' bLoading stays True from the start of usrTenant_Load to its last line, so writes
            ' made during Load are dropped.
            If bLoading Then Return
            TenantBindingSource.Current("Unit_ID") = value
        End Set
    End Property
    Public WriteOnly Property SetGUID() As Guid

        Set(ByVal value As Guid)
            If bLoading Then Return
            ' bGUIDChanging is held True for the whole switch. It is cleared after the Try block,
            ' so it resets on both the normal path and the error path.
            bGUIDChanging = True
            Try
                UseWaitCursor = True
                TenantBindingSource.RaiseListChangedEvents = True
                ' For GUID g the filter is "ID='g'". Current then holds that tenant's row, or
                ' Nothing when the row is not in the loaded Tenant table.
                TenantBindingSource.Filter = "ID='" + value.ToString + "'"
                ' The full refill runs only when the filter matches no loaded row. If the tenant
                ' is already in the loaded table, only the filters and the property name change
                ' and nothing is read again.
                If TenantBindingSource.Current Is Nothing Then
                    ' Unit is filled before Tenant and the tables that refer to it. Constraints
                    ' are switched off in Load, so a fill order that leaves a parent row missing
                    ' raises no error.
                    Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
                    Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
                    Me.TenantAlternatesTableAdapter.Fill(Me._2008dataDataSet.TenantAlternates)
                    Me.UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
                    Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
                    Me.AttachmentsTableAdapter.Fill(Me._2008dataDataSet.Attachments)
                    Me.UnitLeasesTableAdapter.Fill(Me._2008dataDataSet.Leases)
                    Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
                    Me.CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)


                    Me.LeasesTableAdapter.Fill(Me._2008dataDataSet.Leases)
                    Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
                    Me.Lease_AdjustmentsTableAdapter.Fill(Me._2008dataDataSet.Lease_Adjustments)
                    Me.VIOLATIONSTableAdapter.Fill(Me._2008dataDataSet.VIOLATIONS)
                    Me.ViolationMasterTableAdapter.Fill(Me._2008dataDataSet.ViolationMaster)
                End If

                ' These filters read the current tenant row, so they must run after the Fill
                ' calls above. For tenant ID g, the second filter becomes "Tenant_ID='g' and
                ' CAM = TRUE", which shows only that tenant's CAM accounts. The tenant's own lease
                ' is the Leases list's; the unit's lease list keeps the unit CurrentChanged gave it.
                LeasesBindingSource.Filter = "ID = '" + TenantBindingSource.Current("Lease_ID").ToString + "'"
                OtherAcctsBindingSource.Filter = "Tenant_ID='" + TenantBindingSource.Current("ID").ToString + "' and CAM = TRUE"
                txtProperty.Text = FindPropertyname(TenantBindingSource.Current("Property_ID").ToString)
            Catch ex As Exception
                ' A failure anywhere in the switch is handed to HandleError. One example is a
                ' tenant still missing after the refill, where Current("Lease_ID") fails on a
                ' missing row. The cursor lines below still run afterwards.
                HandleError(ex)
            End Try
            ' Both the wait cursor and Cursor are reset, because Load sets Cursor directly to
            ' WaitCursor.
            Me.UseWaitCursor = False
            Me.Cursor = Cursors.Default
            bGUIDChanging = False

        End Set
    End Property

    ''' <summary>
    ''' ValidateActive runs first. EndEdit then commits the grid's pending edit to its row, so
    ''' Update writes it to the OtherAccts table.
    ''' </summary>
    Private Sub OtherAcctsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.OtherAcctsBindingSource.EndEdit()
        Me.OtherAcctsTableAdapter.Update(Me._2008dataDataSet.OtherAccts)
    End Sub
 
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
    Private Sub NameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    
    ''' <summary>
    ''' The event is raised before Dispose, so the save handler still works on a live dataset and
    ''' its adapters.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        RaiseEvent DisposeTenant()
        Me.Dispose()
    End Sub
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tenant.Click

    End Sub

    ''' <summary>
    ''' Runs the save check whenever DisposeTenant is raised, which happens just before the control
    ''' disposes itself.
    ''' </summary>
    Private Sub usrTenant_DisposeTenant() Handles Me.DisposeTenant
        ' Modified or deleted rows trigger a save. A dataset holding only added rows, such as a
        ' new tenant never saved, is not saved here.
        If _2008dataDataSet.HasChanges(DataRowState.Modified Or DataRowState.Deleted) Then SaveTenant()
    End Sub

   
    Private Sub usrTenant_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
 
    End Sub
    ''' <summary>
    ''' Runs with bLoading set. It fills only Unit, and leaves the other tables for SetGUID to fill.
    ''' </summary>
    Private Sub usrTenant_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            bLoading = True
            Me.Cursor = Cursors.WaitCursor
            ' Each CenterPanel call centres its second control inside the first, with a factor of
            ' 0.5.
            CenterPanel(pnlLease, pnlNewLease, 0.5)
            CenterPanel(pnlLease, pnlNewAdj, 0.5)
            CenterPanel(TabControl1, pnlTruncate, 0.5)
            UpdateToolbar(ToolStrip1, bShowCaption)
            UpdateToolbar(ToolStrip3, bShowCaption)
            pnlTruncate.Visible = False
            EmptyTextIsNull(Me)
            ReadCurrencyText(Me)



            pnlLease.AutoScroll = False
            Label97.Text = "If you have outstanding Coupons generated by BRIDEVIK 2007, select this option to import the data from your bank."
            Label97.Text = "This option will enable you to record Deposits automatically, but does not require verification from the bank. Use the Import for EFT or other transfer formats."
            Label105.Text = "This function will delete all ledger entries dated before the selected date. The balance as of that date will be maintained. This function cannot be reversed."

            ToolStrip1.Visible = True
            ToolStrip3.Visible = True
            BindingNavigator1.Visible = True
            BindingNavigator2.Visible = True
            BindingNavigator3.Visible = True
            BindingNavigator4.Visible = True
            BindingNavigator5.Visible = True
            ' With constraints off, Unit can be filled here alone, and SetGUID can fill child
            ' tables such as Leases without their foreign keys being checked against rows that are
            ' absent.
            _2008dataDataSet.EnforceConstraints = False

            CenterPanel(TabControl1, pnlVerbiage, 0.5)
            BindingNavigator2.Visible = True
            BindingNavigator4.Visible = True
            OtherAcctsDataGridView.Width = 345
            Label50.Text = "Changes made to this lease effect all the tenants listed on it."
            ComboBox1.SelectedIndex = 0
            pnlLease.Visible = False
            _2008dataDataSet.EnforceConstraints = False
            ' The user setting picks which accounts UsrAcct1 lists: all but total accounts, or
            ' income accounts only.
            If My.Settings.OpenAccounts = True Then
                UsrAcct1.Type = usrAcct.uType.AllButTotals
            Else
                UsrAcct1.Type = usrAcct.uType.Income
            End If

            bStepChange = False
            bRecordON = False
            ' Each adapter gets the shared DataConnection before any Fill runs, both the Unit fill
            ' below and the later fills in SetGUID.
            ViolationMasterTableAdapter.Connection.ConnectionString = DataConnection
            TenantTableAdapter.Connection.ConnectionString = DataConnection
            UnitTableAdapter.Connection.ConnectionString = DataConnection
            UserFieldsTableAdapter.Connection.ConnectionString = DataConnection
            VIOLATIONSTableAdapter.Connection.ConnectionString = DataConnection
            OtherAcctsTableAdapter.Connection.ConnectionString = DataConnection
            AttachmentsTableAdapter.Connection.ConnectionString = DataConnection
            UnitLeasesTableAdapter.Connection.ConnectionString = DataConnection
            LeasesTableAdapter.Connection.ConnectionString = DataConnection
            TChargeTableAdapter.Connection.ConnectionString = DataConnection
            CheckBookTableAdapter.Connection.ConnectionString = DataConnection
            InsuranceTableAdapter.Connection.ConnectionString = DataConnection
            Lease_AdjustmentsTableAdapter.Connection.ConnectionString = DataConnection
            TenantAlternatesTableAdapter.Connection.ConnectionString = DataConnection
            ' Sorts are set before filling, so the lists come up ordered by unit number, CAM title
            ' and violation ID.
            UnitBindingSource.Sort = "Unit_Nbr Asc"
            OtherAcctsBindingSource.Sort = "CAM_TITLE ASC"
            VIOLATIONSBindingSource.Sort = "VIOLATION_ID ASC"
            Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)

            ' Centres the ledger item panel horizontally and puts it 10% down the tab control. For
            ' an 800 by 600 control with a 400 by 200 panel, Left = 200 and Top = 40.
            pnlLedgerItem.Left = (TabControl1.Width - pnlLedgerItem.Width) * 0.5
            pnlLedgerItem.Top = (TabControl1.Height - pnlLedgerItem.Height) * 0.1
            ' A tenant with no occupancy type shows "Individual". Under Mono this Load runs before
            ' the tenants are filled, with no tenant current.
            If TenantBindingSource.Current IsNot Nothing AndAlso IsDBNull(TenantBindingSource.Current("Occtype")) Then
                ComboBox2.Text = "Individual"
            End If
            cmbPayment.SelectedIndex = 0
            ' The list is cleared first so that a repeated Load does not duplicate the status
            ' choices.
            cmbStatus.Items.Clear()
            ' The business type of the current checkbook row decides the wording. Condo gives
            ' assessment captions and lien or foreclosure statuses. Any other type gives rent
            ' captions and application or eviction statuses.
            If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then
                sWord = "Assessment"
                txtBaseCharge.Text = "Assessment:"
                Me.TabControl1.TabPages("LEDGER").Text = "Member Ledger"
                Me.TabControl1.TabPages("Lease").Text = "Assessment"
                Label52.Text = sWord
                ComboBox1.Visible = False
                lblOwnerOcc.Visible = True
                Tenant_OccupiedCheckBox.Visible = True
                cmbStatus.Items.Add("Active")
                cmbStatus.Items.Add("Active/Lien")
                cmbStatus.Items.Add("Active/Foreclosure")
                cmbStatus.Items.Add("Bankrupt")
                cmbStatus.Items.Add("Inactive")
                Last_Mo_DepositTextBox.Visible = False
                lblLast.Visible = False
            Else
                txtBaseCharge.Text = "Rent:"
                ' TabPages looks up keys without regard to case, so "lEDGER" finds the same page
                ' as "LEDGER" does above.
                Me.TabControl1.TabPages("lEDGER").Text = "Tenant Ledger"
                lblOwnerOcc.Visible = False
                Tenant_OccupiedCheckBox.Visible = False
                cmbStatus.Items.Add("Active")
                cmbStatus.Items.Add("Application")
                cmbStatus.Items.Add("Bankrupt")
                cmbStatus.Items.Add("Eviction")
                cmbStatus.Items.Add("Inactive")
            End If
            ComboBox4.SelectedIndex = 0

            ' The Tracking tab is removed for the EXPRESS and STANDARD editions and kept for every
            ' other edition.
            If (gSerialRecord.Edition = Edition.EXPRESS Or gSerialRecord.Edition = Edition.STANDARD) Then
                Me.TabControl1.TabPages.Remove(Tracking)
            End If
            ' The first two CAM account grid columns can be seen but not edited.
            OtherAcctsDataGridView.Columns(0).ReadOnly = True
            OtherAcctsDataGridView.Columns(1).ReadOnly = True
            ' lblName is lined up with Label17 by copying its left edge and width.
            lblName.Left = Label17.Left
            lblName.Width = Label17.Width
            cmbSortField.SelectedIndex = 1


        Catch ex As Exception
            HandleError(ex)
        End Try

        Me.ResumeLayout()

        ' This reset sits outside the Try block, so the setters start accepting writes even if
        ' Load failed partway.
        bLoading = False
    End Sub
End Class
