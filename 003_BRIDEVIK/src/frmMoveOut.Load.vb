' Runs a move-out wizard for one tenant. Load points every table adapter at DataConnection, fills
' the shared dataset and sets control defaults from frmMain's current rows. Picking a tree node
' filters TenantBindingSource to that node's Guid. Each change of the current tenant refilters
' charges, property and receipt items and copies the tenant's name and address into the text
' boxes. btnadd opens a new TCharge row prefilled from the tenant in pnlLedgerItem, and btnCancel
' discards it. Finish reloads the tenant, restores its deposit fields and chosen status, saves,
' and closes, while Cancel drops pending edits and closes.
Partial Public Class frmMoveOut
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menus on frmMain are re-enabled on every close, including Cancel and Finish, since both call
    ''' Close.
    ''' </summary>
    Private Sub frmMoveOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Make sure the menu items are all enabled when the user closes this form  
        frmMain.EnableMenus()
    End Sub
    Private Sub frmMoveOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadCurrencyText(Me)
        ' The second date defaults to one week after the first, so day 1 in DateTimePicker1 gives
        ' day 8 here.
        DateTimePicker2.Value = DateAdd(DateInterval.Day, 7, DateTimePicker1.Value)
        Static bLabels As Boolean
        ' The Show Labels check on frmMain is read on every load and drives both the grid height
        ' below and the toolbar labels.
        bLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
        ' A main window narrower than 1100 with normal fonts maximizes this form and leaves the
        ' grid height alone. For example, width 1024 maximizes, while width 1200 with labels shown
        ' gives a grid height of 185.
        If frmMain.Width < 1100 And gSize.FontSmall = False Then
            Me.WindowState = FormWindowState.Maximized
        ElseIf bLabels Then
            TChargeDataGridView1.Height = 185
        Else
            TChargeDataGridView1.Height = 195
        End If
        lblReceiptInfo.Text = "If you receive the entire amount owed, you will be able to delete the tenant or make him/her inactive." & vbCrLf & vbCrLf & _
            "If you receive a partial payment, BRIDEVIK will maintain the tenant as 'Inactive'. " & _
            "Once you receive payment or written off the debt, you can delete the tenant or archive the record. "
        CenterPanel(Me, pnlLedgerItem, 0.5)
        DateTimePicker3.Value = gPostingDate
        cmbPmtType.SelectedIndex = 1
        ToolStrip1.Visible = True
        ToolStrip2.Visible = True
        ' Turning constraints off lets the fills below load tables in any order, child tables such
        ' as CheckItems before Checks, without constraint checks on each row.
        Me._2008dataDataSet.EnforceConstraints = False
        UpdateToolbar(ToolStrip1, bLabels)
        UpdateToolbar(ToolStrip2, bLabels)
        ' Every adapter must get DataConnection before its Fill, otherwise Fill would use the
        ' connection string the adapter was built with.
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        TenantTableAdapter.Connection.ConnectionString = DataConnection
        UnitTableAdapter.Connection.ConnectionString = DataConnection
        ReceiptItemsTableAdapter.Connection.ConnectionString = DataConnection
        ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
        TChargeTableAdapter.Connection.ConnectionString = DataConnection
        CheckItemsTableAdapter.Connection.ConnectionString = DataConnection
        ChecksTableAdapter.Connection.ConnectionString = DataConnection

        Me.CheckItemsTableAdapter.Fill(Me._2008dataDataSet.CheckItems)
        Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
        Me.ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
        ' Charges on the same post date list by Type in descending order, and ties fall back to
        ' Recnum.
        Me.TChargeBindingSource.Sort = "Post_Date ASC, Type Desc, Recnum asc"
        Due_DateTextBox.Text = DateTimePicker1.Value.ToShortDateString
        Cursor.Current = Cursors.Default
        ' The account pickers take their group from the checkbook current on frmMain, so that
        ' binding source must have a current row when this form loads.
        UsrAcct2.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct2.Type = usrAcct.uType.DefaultCash
        UsrAcct3.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct3.Type = usrAcct.uType.DefaultCash
        UsrAcct4.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct4.Type = usrAcct.uType.Income
        ' UsrAcct4 starts on the checkbook group's default RetainedDeposits account.
        UsrAcct4.Account = GetDefaultAccount(CType(frmMain.CheckBookBindingSource.Current("ID"), Guid), AcctType.RetainedDeposits)
        ' Both post check boxes follow the Autopost setting of frmMain's current default row.
        ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")
        ckPost2.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")
        FillTree()
        ' UsrAcct5 takes its group and property from the global IDs rather than from the
        ' checkbook.
        UsrAcct5.GroupID = guGroupID
        UsrAcct5.PropertyID = guPropertyID
        UsrAcct5.Type = usrAcct.uType.DefaultCash
    End Sub

    Private Sub SplitContainer3_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer3.Paint

    End Sub


    Private Sub PropertyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        ' EndEdit commits the bound Property row first, so Update sees it as changed and writes
        ' it.
        Me.PropertyBindingSource.EndEdit()
        Me.PropertyTableAdapter.Update(Me._2008dataDataSet._Property)

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        If e Is Nothing Then Exit Sub
        If e.Node Is Nothing Then Exit Sub

        'First isolate the guid part of the node
        Dim g As String
        ' Tag wins over Name. Whichever is used must hold a Guid string, or New Guid throws a
        ' FormatException.
        If Not e.Node.Tag Is Nothing Then
            g = e.Node.Tag.ToString
        Else
            g = e.Node.Name.ToString
        End If
        Dim nodeGuid As Guid = New Guid(g)
        Dim s As String = e.Node.Text.Trim
        ' The property filter is cleared to the empty Guid here.
        ' TenantBindingSource_CurrentChanged sets it to the tenant's own property once a tenant
        ' row is current.
        Me.PropertyBindingSource.Filter = "ID = '" & Guid.Empty.ToString & "'"
        Me.TenantBindingSource.Filter = "ID = '" & nodeGuid.ToString & "'"
    End Sub

    Private Sub SplitContainer1_Panel1_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint

    End Sub

    Private Sub cmbPmtType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.ReceiptsBindingSource.Current Is Nothing Then Exit Sub
        ' The receipt stores the list index, not the text, so the order of the items in cmbPmtType
        ' fixes the stored PmtType codes.
        Me.ReceiptsBindingSource.Current("PmtType") = cmbPmtType.SelectedIndex
        ' Only Cash hides the number label and box. Cash also leaves the label text as it was.
        lblPmtType.Visible = IIf(cmbPmtType.Text = "Cash", False, True)
        Check_NbrTextBox.Visible = lblPmtType.Visible
        Select Case cmbPmtType.Text
            Case "Check"
                lblPmtType.Text = "Check Nbr:"
            Case "Cash"
                Exit Select
            Case "Money Order"
                lblPmtType.Text = "MO Nbr:"
            Case "Credit Card"
                lblPmtType.Text = "Auth Nbr:"
            Case "Other"
                lblPmtType.Text = "Description:"
        End Select
    End Sub

    Private Sub WizardTemplate1_CancelClick() Handles WizardTemplate1.CancelClick
        Me.TenantBindingSource.CancelEdit()
        Me.TChargeBindingSource.CancelEdit()
        Me.ReceiptsBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub WizardTemplate1_FinishClick() Handles WizardTemplate1.FinishClick
        ' When the tenant has been deleted there is no row to update, so only Close runs.
        If Not bDeleted Then
            ValidateActive(Me)
            ' The ledger routines rewrote the tenant's balance in the database behind this form: the
            ' row is read again and the wizard's status and remaining deposits put on it.
            Dim t As DataRowView = Me.TenantBindingSource.Current
            ' These values are copied out before Fill replaces the tenant rows. Index 4 holds the
            ' status picked in the wizard.
            Dim keep() As Object = {t("ID"), t("Security_Deposit"), t("Cleaning_Fee"), t("Last_Mo_Deposit"), cmbStatus.SelectedIndex}
            Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
            ' The tenant is found again by ID because Fill may change its position in the binding
            ' source.
            Me.TenantBindingSource.Position = Me.TenantBindingSource.Find("ID", keep(0))
            t = Me.TenantBindingSource.Current
            t("Security_Deposit") = keep(1) : t("Cleaning_Fee") = keep(2) : t("Last_Mo_Deposit") = keep(3)
            t("Status") = keep(4)
            ' A tenant made Inactive leaves the unit Vacant (status 3 of the move-in's unit tree).
            If keep(4) = 4 Then
                Dim db As DAO.Database = guDBE.OpenDatabase(gBRIDEVIKDatabase)
                Dim u As DAO.Recordset = OpenQuery(db, "Select * from Unit where ID = [p0]", ToGuid(t("Unit_ID")).ToString)
                ' The unit is changed only when exactly one row matches the tenant's Unit_ID.
                If u.RecordCount = 1 Then u.Edit() : u.Fields("Status").Value = 3 : u.Update()
                u.Close() : db.Close()
            End If
            ' EndEdit commits the restored fields, Update writes them, and the second Fill reloads
            ' the saved row.
            Me.TenantBindingSource.EndEdit()
            Me.TenantTableAdapter.Update(Me._2008dataDataSet.Tenant)
            Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        End If
        Me.Close()
    End Sub

    Private Sub WizardTemplate1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizardTemplate1.Load

    End Sub
   
    Private Sub TenantBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TenantBindingSource.CurrentChanged
        Try
            If Not IsNothing(TenantBindingSource.Current) Then
                ' Only charges of this tenant with PostStatus 1 are shown in the ledger grid.
                Me.TChargeBindingSource.Filter = "Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "' and PostStatus =1"
                Me.PropertyBindingSource.Filter = "ID = '" & TenantBindingSource.Current("Property_ID").ToString & "'"
                ' The income account picker follows the tenant's own group.
                UsrAcct1.GroupID = CType(Me.TenantBindingSource.Current("Group_ID"), System.Guid)
                UsrAcct1.Type = usrAcct.uType.Income
                btnCreate.Enabled = True
                btnReceive.Enabled = True
                Vendor_NameTextBox1.Text = CStr(TenantBindingSource.Current("DisplayName"))
                Me.Tenant_NameTextBox.Text = CStr(TenantBindingSource.Current("DisplayName"))
                If Not IsDBNull(TenantBindingSource.Current("Address")) Then Vendor_Addr1TextBox.Text = CStr(TenantBindingSource.Current("Address"))
                'Address2
                If Not IsDBNull(TenantBindingSource.Current("Address2")) Then Vendor_Addr2TextBox.Text = CStr(TenantBindingSource.Current("Address2"))
                'CityState
                If Not IsDBNull(TenantBindingSource.Current("City")) And Not IsDBNull(TenantBindingSource.Current("State")) Then Vendor_CityStateTextBox.Text = CStr(TenantBindingSource.Current("City") & ", " & TenantBindingSource.Current("State"))
                'Zipcode
                If Not IsDBNull(TenantBindingSource.Current("Zip_Code")) Then Vendor_ZipTextBox.Text = CStr(TenantBindingSource.Current("Zip_Code"))
                UpdateTenantLedgerBalance(TenantBindingSource.Current("ID"))
                ' The stored Status is used directly as the combo index, so the order of cmbStatus
                ' items must match the status codes.
                Me.cmbStatus.SelectedIndex = TenantBindingSource.Current("Status")
                Call ttldue()
                ' This line needs a current receipt row. If there is none, it throws into the
                ' Catch, after the status and totals above are set.
                ReceiptItemsBindingSource.Filter = "Receipt_ID ='" & ReceiptsBindingSource.Current("ID").ToString & "'"
            Else
                Me.PropertyBindingSource.Filter = "id = xxx"
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TChargeBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TChargeBindingSource.CurrentChanged
        If Me.TChargeBindingSource.Current Is Nothing Then Exit Sub
        If Not IsDBNull(Me.TChargeBindingSource.Current("Type")) Then
            ' The item type combo shows the selected charge's Type, and a null Type leaves the
            ' combo unchanged.
            cmbItemType.Text = CStr(Me.TChargeBindingSource.Current("Type"))
        End If
    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        ' Add new record to Tcharge
        Chg_DateTextBox.Text = CStr(DateTimePicker1.Value)
        ' AddNew returns the new row, and IndexOf turns it into a position, so the new row is
        ' current before its fields are filled. A current tenant row is needed for the copies
        ' below.
        TChargeBindingSource.Position = TChargeBindingSource.IndexOf(TChargeBindingSource.AddNew())
        TChargeBindingSource.Current("ID") = Guid.NewGuid
        TChargeBindingSource.Current("Group_ID") = TenantBindingSource.Current("Group_ID")
        TChargeBindingSource.Current("Property_ID") = TenantBindingSource.Current("Property_ID")
        TChargeBindingSource.Current("Unit_ID") = TenantBindingSource.Current("Unit_ID")
        TChargeBindingSource.Current("Tenant_ID") = TenantBindingSource.Current("ID")
        TChargeBindingSource.Current("Tenant_Name") = TenantBindingSource.Current("Displayname")
        TChargeBindingSource.Current("Unit_Nbr") = TenantBindingSource.Current("Unit_Nbr")
        ' Property_Name is looked up by the tenant's property ID rather than read from the tenant
        ' row.
        TChargeBindingSource.Current("Property_Name") = FindPropertyname(TenantBindingSource.Current("Property_ID").ToString)
        ' A new charge starts with the fifth item type selected.
        cmbItemType.SelectedIndex = 4
        Chg_DateTextBox.Text = DateTimePicker1.Value.ToShortDateString
        ' The panel is brought to the front before it is shown so it covers the grid it sits over.
        pnlLedgerItem.BringToFront()
        pnlLedgerItem.Visible = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' CancelEdit removes the row still pending from AddNew, so a cancelled charge never
        ' reaches the TCharge table.
        TChargeBindingSource.CancelEdit()
        pnlLedgerItem.Visible = False
    End Sub

End Class
