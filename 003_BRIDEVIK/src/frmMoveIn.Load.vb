' Runs the move-in wizard: on load it fills the tenant, unit, property, lease, receipt and
' alternate tables, adds a new tenant row and a linked alternate row, and builds a property/unit
' tree for the current checkbook group. Clicking a unit node copies that unit into the new tenant
' row, filters leases to the unit and enables the lease inputs only when leases exist. The name
' fields and tenant type feed CreateDisplayName, whose result gates the tenant page's Next button.
' Finish hands off to ReceiveMoveIn(False) and refreshes the main form's tenant table; Load must
' run first because every handler writes to the tenant row it adds.
Partial Public Class frmMoveIn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label43's visibility is computed once from the tenant type and copied to the other
    ''' second-person labels and boxes, so the whole set shows only for "Couple" and hides for the
    ''' other types.
    ''' </summary>
    Sub UpdateSecondName()
        Label43.Visible = cmbTenType.Text = "Couple"
        TextBox5.Visible = Label43.Visible
        Label46.Visible = Label43.Visible
        TextBox36.Visible = Label43.Visible
        Label45.Visible = Label43.Visible
        TextBox4.Visible = Label43.Visible
        Label47.Visible = Label43.Visible
        TextBox11.Visible = Label43.Visible
        Label44.Visible = Label43.Visible
        TextBox2.Visible = Label43.Visible
        If cmbTenType.Text = "Business" Then
            lblName.Text = "Name:"
        Else
            lblName.Text = "Title:"
        End If

        Business_NameTextBox.Visible = cmbTenType.Text = "Business"

    End Sub

    ''' <summary>
    ''' Builds displayname from the name fields; for "Business" it is the trimmed business name, and
    ''' for "Individual" or any other text it is "Last Comp, First MI", e.g. Smith, Jr, Ann, B gives
    ''' "Smith Jr, Ann B".
    ''' </summary>
    Sub CreateDisplayName()
        Dim DName As String

        If cmbTenType.Text = "Business" Then
            displayname.Text = Business_NameTextBox.Text.Trim
        ElseIf cmbTenType.Text = "Couple" Then
            DName = Trim(LastName.Text.Trim & " " & comp.Text.Trim) & _
            ", " & FirstName.Text.Trim & " " & MiddleInitial.Text.Trim
            ' The second person is added only when TextBox36 holds non-blank text; otherwise a
            ' couple's display name is the same as an individual's.
            If TextBox36.Text.Trim > "" Then
                ' TextBox11 and TextBox2 sit in the second name where LastName and comp sit in the
                ' first, and TextBox36 and TextBox4 where FirstName and MiddleInitial sit.
                If TextBox11.Text > "" Then

                    ' When TextBox11 matches the first last name and TextBox2 is blank, the
                    ' surname is shared: "Smith, Ann B & Tom C"; otherwise the full second name
                    ' follows, e.g. "Smith, Ann B & Jones, Tom C".
                    If TextBox11.Text.Trim = LastName.Text.Trim And _
                TextBox2.Text.Trim = "" Then
                        DName = DName & " & " & Trim(TextBox36.Text.Trim & " " & TextBox4.Text.Trim)
                    Else
                        DName = DName & " & " & Trim(TextBox11.Text.Trim & " " & TextBox2.Text.Trim) & ", " & _
                        TextBox36.Text.Trim & " " & TextBox4.Text.Trim
                    End If
                Else
                    ' With TextBox11 empty, the second person's two parts are appended without a
                    ' surname.
                    DName = Trim(LastName.Text.Trim & " " & comp.Text.Trim) & _
                    ", " & FirstName.Text.Trim & " " & MiddleInitial.Text.Trim
                    DName = DName & " & " & TextBox36.Text.Trim & " " & TextBox4.Text.Trim
                End If

            End If
            displayname.Text = DName
        Else
            displayname.Text = Trim(LastName.Text.Trim & " " & comp.Text.Trim) & _
            ", " & FirstName.Text.Trim & " " & MiddleInitial.Text.Trim
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the tree: properties become top-level nodes keyed by their ID, and units become
    ''' child nodes keyed by unit ID under the node whose key equals their Property_Id.
    ''' </summary>
    Sub FillTreeview()
        Dim r As DataRowView
        Dim ru As _2008dataDataSet.UnitRow
        Dim rp As _2008dataDataSet.PropertyRow

        Dim nodTxt As String
        Dim nodName As String  'holds the text to be displayed on a node
        Dim nodKey As String

        TreeView1.SuspendLayout()
        TreeView1.Nodes.Clear()

        ' "All" shows every property and unit of the main form's current checkbook group;
        ' otherwise only the main form's current property and its units in that group.
        If btnAll.Checked = True Then
            PropertyBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
            UnitBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
        Else
            PropertyBindingSource.Filter = "ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
            UnitBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString _
             & "'and Property_ID ='" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        End If

        For Each r In PropertyBindingSource
            nodKey = r("ID").ToString
            nodName = r("Property_Name").ToString
            With TreeView1.Nodes
                .Add(nodKey, nodName)
            End With
            ' Each property node is looked up by its key and expanded as it is added.
            TreeView1.Nodes.Item(nodKey).Expand()
        Next
        For Each r In UnitBindingSource
            nodName = r("Unit_Nbr").ToString
            nodKey = r("Property_Id").ToString
            nodTxt = r("ID").ToString
            ' Status 0 to 3 adds a text suffix, e.g. unit "12" with status 1 shows "12 -
            ' Occupied"; any other status leaves the bare unit number.
            Select Case r("Status")
                Case 0
                    nodName &= " - Maintenance"
                Case 1
                    nodName &= " - Occupied"
                Case 2
                    nodName &= " - Reserved"
                Case 3
                    nodName &= " - Vacant"
            End Select
            ' A unit whose property has no top-level node is left out of the tree.
            If Not TreeView1.Nodes.Item(nodKey) Is Nothing Then
                With TreeView1.Nodes.Item(nodKey)
                    .Nodes.Add(nodTxt, nodName)
                    .Expand()
                End With
            End If
        Next

        TreeView1.ResumeLayout()
    End Sub

    ''' <summary>
    ''' A binding Format handler that acts only when the target type is String, formatting the
    ''' decimal as currency in the current culture.
    ''' </summary>
    Private Sub DecimalToCurrencyString(ByVal sender As Object, _
                                     ByVal cevent As ConvertEventArgs)
        ' Set the ConvertEventHandler delegate to convert the decimal value to a string.
        If cevent.DesiredType IsNot GetType(String) Then Return

        ' Use the ToString method to format the value as currency ("c").
        cevent.Value = CDec(cevent.Value).ToString("c")
    End Sub

    ''' <summary>
    ''' Marks L1 as the active label in bold blue and resets L2 and L3 to regular black.
    ''' </summary>
    Public Sub highlight(ByRef L1 As Label, ByRef L2 As Label, ByRef L3 As Label)
        L1.Font = New Font(L1.Font, FontStyle.Bold)
        L1.ForeColor = Color.MediumBlue
        L2.Font = New Font(L2.Font, FontStyle.Regular)
        L2.ForeColor = Color.Black
        L3.Font = New Font(L2.Font, FontStyle.Regular)
        L3.ForeColor = Color.Black
    End Sub

    Private Sub frmMoveIn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono validates every bound box on closing and cancels the close when an empty amount box
        ' doesn't parse; Finish and Cancel close the wizard.
        e.Cancel = False
        ' Runs on every close path, Finish and Cancel included, so the main form's menus come
        ' back.
        frmMain.EnableMenus()
    End Sub


    Private Sub MoveIn_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main form's "show labels" setting is passed to UpdateToolbar for both toolbars.
        w = frmMain.ShowLabelsToolStripMenuItem.Checked
        ' A main window narrower than 1100 without the small-font setting maximizes this form;
        ' otherwise the width is fixed at 777.
        If frmMain.Width < 1100 And Not gSize.FontSmall Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.Width = 777
        End If
        UpdateToolbar(ToolStrip1, w)
        UpdateToolbar(ToolStrip3, w)
        ToolStrip2.Visible = False
        pnlNewLease.Visible = False
        ' Centers the new-lease panel over the lease panel, e.g. pnlLease Left 10, Width 500 and a
        ' 300-wide panel give Left 10 + 200 * 0.5 = 110.
        pnlNewLease.Left = pnlLease.Left + (pnlLease.Width - pnlNewLease.Width) * 0.5
        pnlNewLease.Top = pnlLease.Top
        CenterPanel(Me, pnlOneTime, 0.5)
        MoveInDateTimePicker.Value = gPostingDate
        DateTimePicker9.Value = gPostingDate
        Cursor.Current = Cursors.Default
        ' Constraint checking is turned off for the whole dataset, so the tables below can load in
        ' any order and new rows can be added before their required fields are set.
        Me._2008dataDataSet.EnforceConstraints = False
        ' Every adapter gets the shared connection string before its Fill runs.
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.UnitTableAdapter.Connection.ConnectionString = DataConnection
        Me.TenantTableAdapter.Connection.ConnectionString = DataConnection
        Me.LeasesTableAdapter.Connection.ConnectionString = DataConnection
        Me.ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
        Me.ReceiptItemsTableAdapter.Connection.ConnectionString = DataConnection

        Me.TenantAlternatesTableAdapter.Connection.ConnectionString = DataConnection

        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.LeasesTableAdapter.Fill(Me._2008dataDataSet.Leases)
        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        Me.ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
        Me.TenantAlternatesTableAdapter.Fill(Me._2008dataDataSet.TenantAlternates)

        ' The sorts are set before FillTreeview, so units appear in unit-number order and
        ' properties in name order.
        UnitBindingSource.Sort = "Unit_Nbr ASC"

        PropertyBindingSource.Sort = "Property_Name ASC"
        FillTreeview()

        ' Preselects the first unit under the first property node when that property has any
        ' units.
        If TreeView1.Nodes(0).Nodes.Count > 0 Then
            TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
            TreeView1.Select()
        End If
        TGroup = frmMain.CheckBookBindingSource.Current("ID")

        ' AddNew returns the new row and IndexOf moves the position onto it, so every later
        ' Current("...") write goes to the new tenant.
        TenantBindingSource.Position = TenantBindingSource.IndexOf(TenantBindingSource.AddNew())
        Dim tenantId As New Guid
        tenantId = Guid.NewGuid()
        TenantBindingSource.Current("ID") = tenantId
        TenantBindingSource.Current("Group_ID") = TGroup
        TenantBindingSource.Current("Property_ID") = frmMain.PropertyBindingSource.Current("ID")
        TenantBindingSource.Current("Unit_ID") = UnitBindingSource.Current("ID")
        TenantBindingSource.Current("Unit_Nbr") = UnitBindingSource.Current("Unit_Nbr")

        Business_NameTextBox.BringToFront()

        ' The alternate row is tied to the new tenant through the same Guid kept in tenantId.
        TenantAlternatesBindingSource.Position = TenantAlternatesBindingSource.IndexOf(TenantAlternatesBindingSource.AddNew())
        TenantAlternatesBindingSource.Current("ID") = Guid.NewGuid()
        TenantAlternatesBindingSource.Current("Tenant_ID") = tenantId
        TenantAlternatesBindingSource.Current("Employment") = True

        cmbTenType.Text = "Individual"

        ' The MoveInApplication setting decides whether the tenant starts as an application or as
        ' active.
        If My.Settings.MoveInApplication Then
            cmbStatus.Text = "Application"
        Else
            cmbStatus.Text = "Active"

        End If
        cmbRent.SelectedIndex = 0
        cmbTin.SelectedIndex = 0
        ComboBox5.Text = "Monthly"
        cmbPmtLease.Text = "Monthly"
        cmbPmtType.Text = "Check"

        ' The default state is copied to both state pickers only when the defaults row has one.
        If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("DefaultState")) Then
            UsrState1.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
            UsrState3.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
        End If

        ' Security, last-month and cleaning accounts default to the group's configured accounts.
        UsrAcct2.Account = GetDefaultAccount(TGroup, AcctType.Security)
        UsrAcct3.Account = GetDefaultAccount(TGroup, AcctType.LastMonth)
        UsrAcct4.Account = GetDefaultAccount(TGroup, AcctType.Cleaning)

        UsrAcct4.Enabled = True
        ' The lease list is filtered to the empty Guid until a unit click refilters it by Unit_ID.
        LeasesBindingSource.Filter = "ID = '" & System.Guid.Empty.ToString & "'"
        ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")
        TGroup = frmMain.CheckBookBindingSource.Current("ID")
        SetAccts(True)
        WizardTemplate1.GotoPage(0) 'this recalculates all the totals and dates for non-VB runtime binding
        Me.bInit = False
        Exit Sub
    End Sub

    Private Sub Business_NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TreeView2_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comp.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub LastName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastName.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enables the lease inputs only when the filtered lease list has at least one row, and
    ''' disables them when it is empty.
    ''' </summary>
    Sub EnableLease()
        Dim En As Boolean = False
        En = LeasesBindingSource.Count > 0
        TextBox46.Enabled = En
        cmbPmtLease.Enabled = En
        DateTimePicker8.Enabled = En
        Date_Next_DueDateTimePicker1.Enabled = En
        DateTimePicker9.Enabled = En
        TextBox41.Enabled = En
        Button19.Enabled = En
        TextBox10.Enabled = En
        TextBox26.Enabled = En
        TextBox14.Enabled = En
        TextBox15.Enabled = En
        NumericUpDown3.Enabled = En

    End Sub

    ''' <summary>
    ''' Shows the lease panel only for "Lease" and sets the splitter to 32 when the panel shows or
    ''' 111 when it hides; GotoPage(1) redisplays the page after the change, and Label60 shows only
    ''' for "Month-to-Month".
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRent.SelectedIndexChanged

        SplitContainer2.IsSplitterFixed = True
        SplitContainer2.Panel1.AutoScroll = False
        pnlLease.Visible = cmbRent.Text = "Lease"
        If pnlLease.Visible Then
            SplitContainer2.SplitterDistance = 32
            EnableLease()
        Else
            SplitContainer2.SplitterDistance = 111
        End If
        WizardTemplate1.GotoPage(1)
        Label60.Visible = cmbRent.Text = "Month-to-Month"

    End Sub

    ''' <summary>
    ''' A unit-number change, including the one NodeMouseClick makes, reruns CalcProrate.
    ''' </summary>
    Private Sub Unit_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unit_NbrTextBox.TextChanged
        CalcProrate()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Unit_NbrLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Pending edits to the tenant and lease rows are dropped before the form closes.
    ''' </summary>
    Private Sub WizardTemplate1_CancelClick() Handles WizardTemplate1.CancelClick
        TenantBindingSource.CancelEdit()
        LeasesBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub WizardTemplate1_FinishClick() Handles WizardTemplate1.FinishClick
        ' The new tenant and its charges are written, unless Receive already wrote them; the first
        ' receipt is written by Receive alone, as the move-out's is.
        ReceiveMoveIn(False)
        ' The main form's tenant table is refilled so it lists the tenant just added.
        frmMain.TenantTableAdapter.Fill(frmMain._2008dataDataSet.Tenant)
        Me.Close()
    End Sub

    Private Sub WizardTemplate1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizardTemplate1.Load
    End Sub

    ''' <summary>
    ''' Opens the new-lease panel with the first choice selected and OK disabled.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbNewLease.SelectedIndex = 0
        btnLeaseOK.Enabled = False
        pnlNewLease.Visible = True
    End Sub

    Private Sub Label64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UsrAcct2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct2.Load

    End Sub
    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WizardPage5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub WizardPage5_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Each received-amount box reruns TotalDistributed whenever its text changes.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles feesrcvd.TextChanged
        TotalDistributed()
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles apprcvd.TextChanged
        TotalDistributed()
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles secRcvd.TextChanged
        TotalDistributed()
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lastmoRcvd.TextChanged
        TotalDistributed()
    End Sub

    Private Sub TextBox34_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cleaningrcvd.TextChanged
        TotalDistributed()
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ttlrcvd.TextChanged
        ' The total received is mirrored into amtspread.
        amtspread.Text = ttlrcvd.Text
    End Sub

    ''' <summary>
    ''' The type is stored as OccType codes Individual 0, Couple 1 and Business 2; visibility is
    ''' updated before the display name is rebuilt.
    ''' </summary>
    Private Sub cmbTenType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTenType.SelectedIndexChanged
        Select Case cmbTenType.Text
            Case "Individual"
                TenantBindingSource.Current("OccType") = 0
            Case "Business"
                TenantBindingSource.Current("OccType") = 2
            Case "Couple"
                TenantBindingSource.Current("OccType") = 1
        End Select
        UpdateSecondName()
        CreateDisplayName()
    End Sub

    Private Sub btnCurrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrent.Click
        ' The two buttons are kept opposite, then the tree is rebuilt under the new filter.
        btnAll.Checked = Not btnCurrent.Checked
        FillTreeview()
    End Sub

    Private Sub TreeView1_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

    End Sub

    Private Sub displayname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayname.TextChanged
        ' Next needs at least two non-blank characters; an Individual with empty name fields
        ' yields ", ", which trims to "," (length 1), so Next stays off.
        wpTenant.HasNextButton = displayname.Text.Trim.Length > 1

    End Sub

    Private Sub Business_NameTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Business_NameTextBox.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub MiddleInitial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiddleInitial.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub FirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstName.TextChanged
        CreateDisplayName()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TreeView1_BeforeCollapse(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeCollapse


    End Sub

    ''' <summary>
    ''' Maps a clicked unit node back to its unit row and writes that unit into the new tenant row.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim rowIndex As Int32
        Dim index As Int32

        Dim tmpKey As String = ""

        If Not e Is Nothing Then
            If Not e.Node.Tag Is Nothing Then
                ' The node's Tag is used when set, otherwise its Name, which FillTreeview sets to
                ' the row's ID.
                tmpKey = e.Node.Tag.ToString
            Else : tmpKey = e.Node.Name.ToString
            End If
            Dim ID As New Guid(tmpKey)
            ' A property node's key is a property ID, so Find returns -1 and only EnableLease
            ' runs.
            index = UnitBindingSource.Find("ID", ID)
            If index > -1 Then
                UnitBindingSource.Position = index
                TenantBindingSource.Current("Unit_ID") = ID
                TenantBindingSource.Current("Unit_Nbr") = UnitBindingSource.Current("Unit_Nbr")
                TenantBindingSource.Current("Property_ID") = UnitBindingSource.Current("Property_ID")
                Unit_NbrTextBox.Text = UnitBindingSource.Current("Unit_Nbr")
                ' The lease list now shows only this unit's leases, and the lease inputs follow
                ' through EnableLease below.
                LeasesBindingSource.Filter = "Unit_ID = '" & ID.ToString & "'"
                My.Application.DoEvents()
                SetAccts(False)
            End If

            EnableLease()
        End If

    End Sub

End Class
