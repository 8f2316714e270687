''' <summary>
''' A Windows Forms window that lists the current group's tenants, or members when the checkbook's
''' business is a condo, as a tree of properties, units and tenants, and shows the chosen one in the
''' UsrTenant11 detail control. Load fills the four tables while bLoading is set, and Shown then
''' builds the tree with FillTree and clears bLoading, so selection events only act after the first
''' build. A tree click runs TreeView1_AfterSelect, which finds the tenant in TenantBindingSource
''' and moves its position; TenantBindingSource_CurrentChanged then refilters the unit, property and
''' Move-panel sources and hands the tenant's ID to the detail control. Save, name-change, move and
''' delete paths all refill the Tenant table and call FillTree again, and FillTree sets Initing so
''' the position changes during the rebuild don't drive the detail control. The flags dbNew,
''' IsATenantSelected and tnode are shared by these handlers and decide which toolbar buttons are
''' enabled and which node a search selects.
''' </summary>
Public Class frmTenant
    ''' <summary>
    ''' Looks at each root node and then its direct children, and selects the first whose text
    ''' contains the trimmed name, so a property whose name matches wins over any of its units; the
    ''' search is case-sensitive, and tenant nodes at the third level are not visited.
    ''' </summary>
    Private Sub SearchTree(ByVal Name As String)


        For Each n As TreeNode In TreeView1.Nodes
            If n.Text.Contains(Trim(Name)) Then
                n.EnsureVisible()

                TreeView1.SelectedNode = n

                Return
            Else
                For Each c As TreeNode In n.Nodes
                    If c.Text.Contains(Trim(Name)) Then
                        c.EnsureVisible()
                        TreeView1.SelectedNode = c

                        Return
                    End If
                Next

            End If
        Next

    End Sub

    ''' <summary>
    ''' Enable only ever raises IsATenantSelected; passing False keeps the current value, which is
    ''' cleared at the start of each tree selection. Save and Cancel need the Edit_Property right,
    ''' Delete needs Edit_Tenant, and Add New is off while dbNew is set.
    ''' </summary>
    Public Sub enabletoolbar(Optional ByVal Enable As Boolean = False)
        ' Cancel, Save, Delete and New Buttons with functions

        If Enable Then IsATenantSelected = True
        btnCancel.Enabled = (IsATenantSelected And gUser.Edit_Property)
        btnSave.Enabled = (IsATenantSelected And gUser.Edit_Property)
        BindingNavigatorDeleteItem.Enabled = gUser.Edit_Tenant And IsATenantSelected
        BindingNavigatorAddNewItem.Enabled = Not dbNew And gUser.Edit_Tenant

        UsrTenant11.DisableInterface(IsATenantSelected)

    End Sub

    ''' <summary>
    ''' Asks for confirmation, offers to print the ledger and the detail report while the row still
    ''' exists, then deletes; the table is refilled and the tree rebuilt whether or not the delete
    ''' succeeded, so the tree shows what the database now holds.
    ''' </summary>
    Public Sub DeleteCurrent()

        If (TenantBindingSource.Current Is Nothing) Then Exit Sub
        ' The business type of the tenant's group decides the wording, so every prompt and title
        ' says "Member" for a condo and "Tenant" otherwise.
        Dim bt As modGeneral.uBusType = GetBusiness(TenantBindingSource.Current("Group_ID"))
        Dim sName As Object = TenantBindingSource.Current("Displayname")
        Dim sMessage As String
        Dim sType As String = "Tenant"
        If bt = modGeneral.uBusType.Condo Then sType = "Member"
        sMessage = "This action will remove '" & sName & "' and his/her ledger." & vbNewLine & _
                   "It will not effect the general ledger. It cannot be reversed." & vbNewLine & vbNewLine & _
                   "Do you want to permanently delete '" & sName & "'?"

        If MsgBox(sMessage, MsgBoxStyle.YesNo, "Delete " & sType) = MsgBoxResult.Yes Then
            sMessage = "Do you want to print the " & sType & "'s Ledger before " & _
                "deleting this " & sType & "?"
            If MsgBox(sMessage, MsgBoxStyle.YesNo, "Delete " & sType) = MsgBoxResult.Yes Then
                ' The third argument is a record-selection formula matching the tenant's ID as
                ' text; for an ID of abc the formula reads cstr({tcharge.tenant_ID}) = '{guid
                ' {abc}}'.
                frmMain.DisplayReports("Tenants", "Tenant Ledger", "cstr({tcharge.tenant_ID}) = '{guid " & _
                    "{" & TenantBindingSource.Current("ID").ToString & "}}'", True, -1, -1, -1, False)
            End If

            sMessage = "Do you want to print the " & sType & "'s Detail Report before " & _
                "deleting this " & sType & "?"
            If MsgBox(sMessage, MsgBoxStyle.YesNo, "Delete " & sType) = MsgBoxResult.Yes Then

                frmMain.DisplayReports("Tenants", "TenantDetails", "cstr({Tenant.ID}) = '{guid " & _
                    "{" & TenantBindingSource.Current("ID").ToString & "}}'", True, -1, -1, -1, False)

            End If
            ' A successful delete shows nothing further; only a failed one reports.
            If DeleteTenant(TenantBindingSource.Current("ID")) Then
            Else
                sMessage = sType & " was not deleted successfully. Contact LorlaRex Software for support."
                MsgBox(sMessage, vbOKOnly, "Delete " & sType)
            End If

            TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
            FillTree()
        End If
    End Sub

    ''' <summary>
    ''' Returns a filter fragment that begins with " and ", so it can only be appended to the
    ''' Group_ID filters built in FillTree; "Eviction", for example, yields " and Status = 3". Text
    ''' matching no case falls off the end and returns Nothing, which concatenates as an empty
    ''' string, so no status restriction applies.
    ''' </summary>
    Public Function GetFilter() As String
        Select Case cmbfrmStatus.Text
            Case "All" : Return ""
            Case "Active" : Return " and Status = 0"
            Case "Application" : Return " and Status = 1"
            Case "Bankrupt" : Return " and Status = 2"
            Case "Eviction" : Return " and Status = 3"
            Case "Inactive" : Return " and Status = 4"
        End Select


    End Function

    ''' <summary>
    ''' Rebuilds the tree in three passes over the filtered sources: properties become root nodes
    ''' keyed by their ID, units become children keyed by unit ID, and tenants are attached to their
    ''' unit. It returns the number of tenant rows that pass the current filter, counted before any
    ''' are placed.
    ''' </summary>
    Public Function FillTree() As Integer
        '  Populate the tree control with all the Properties for this Checkbook and all the units, in two groups, for each property.

        Static bFillingTree As Boolean = False

        ' The static flag stops a nested rebuild started by events raised inside this one; such a
        ' nested call returns 0.
        If bFillingTree Then Exit Function

        bFillingTree = True
        TreeView1.SuspendLayout()
        ' Initing makes TenantBindingSource_CurrentChanged ignore the position moves caused by the
        ' sorts, filters and MoveFirst calls below.
        Initing = True
        TreeView1.Nodes.Clear()
        PropertyBindingSource.Sort = "Property_Name ASC"
        ' With CurrentProperty checked, all three sources are limited to the property that is
        ' current in the main window; otherwise to the whole group held in Group, which must be
        ' set before the form is shown.
        If CurrentProperty.Checked Then
            PropertyBindingSource.Filter = "Group_ID ='" & Group.ToString & "' And ID ='" & _
            frmMain.PropertyBindingSource.Current("ID").ToString & "'"
            TenantBindingSource.Filter = "Group_ID ='" & Group.ToString & "' and Property_ID ='" & _
                frmMain.PropertyBindingSource.Current("ID").ToString & "'" & GetFilter()

            UnitBindingSource.Filter = "Group_ID ='" & Group.ToString & "' and Property_ID ='" & _
                frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        Else
            PropertyBindingSource.Filter = "Group_ID ='" & Group.ToString & "'"
            TenantBindingSource.Filter = "Group_ID ='" & Group.ToString & "'" & GetFilter()
            UnitBindingSource.Filter = "Group_ID ='" & Group.ToString & "'"

        End If
        ' The Move panel's same-property unit list follows whichever property is current after the
        ' new sort and filter.
        If PropertyBindingSource.Current IsNot Nothing Then srcUnitBindingSource.Filter = "Property_ID = '" & PropertyBindingSource.Current("ID").ToString & "'"

        Dim sProperty, sUnit, sTenant, sText As String
        For Each drv As DataRowView In PropertyBindingSource
            sProperty = drv.Item("ID").ToString
            sText = drv.Item("Property_Name").ToString
            TreeView1.Nodes.Add(sProperty, sText)
            ' Property nodes are keyed by the property ID so the unit and tenant passes can look
            ' them up with Nodes(key).
            TreeView1.Nodes(sProperty).Expand()
        Next
        UnitBindingSource.Sort = "Unit_Nbr Asc"
        UnitBindingSource.MoveFirst()
        For Each r As DataRowView In UnitBindingSource
            sText = r.Item("Unit_Nbr").ToString

            sProperty = r.Item("Property_Id").ToString
            sUnit = r.Item("ID").ToString
            ' Units whose property was filtered out of the tree are skipped.
            If TreeView1.Nodes(sProperty) IsNot Nothing Then
                ' Add Unit
                With TreeView1.Nodes(sProperty)
                    .Nodes.Add(sUnit, sText)
                    .Expand()
                End With

            End If
        Next

        ' Sorting by unit number makes tenants arrive in unit order, which decides which tenant of
        ' a shared unit is merged into the unit node.
        TenantBindingSource.Sort = "Unit_Nbr ASC"
        TenantBindingSource.MoveFirst()
        Dim tenantcount As Integer = TenantBindingSource.Count
        For Each drv As DataRowView In TenantBindingSource

            sProperty = drv.Item("Property_Id").ToString
            sUnit = drv.Item("Unit_Id").ToString
            ' A string compared with Nothing in Visual Basic is compared with the empty string, so
            ' rows whose ID converts to empty text are skipped.
            sTenant = drv.Item("ID").ToString
            ' figure out what the units here are called
            If sTenant <> Nothing Then
                ' Add Tenant
                If Not IsDBNull(drv.Item("DisplayName")) Then
                    sText = drv.Item("DisplayName").ToString.Trim
                Else
                    sText = "Unknown"


                End If
                ' Tenants whose property has no node are dropped, although they were still counted
                ' in the returned total.
                If Not IsNothing(TreeView1.Nodes(sProperty)) Then

                    If Not IsNothing(TreeView1.Nodes(sProperty).Nodes(sUnit)) Then
                        ' The first tenant of a unit is folded into the unit node: unit "12" with
                        ' tenant "Ann Lee" becomes "12 - Ann Lee" and its Tag holds the tenant ID,
                        ' which AfterSelect reads in preference to the node's Name. A red fore
                        ' color marks a tenant whose Alert text is not blank.
                        If IsNothing(TreeView1.Nodes(sProperty).Nodes(sUnit).Tag) Then
                            With TreeView1.Nodes(sProperty).Nodes(sUnit)
                                .Text &= " - " & sText
                                .Tag = sTenant
                                If drv.Item("Alert").ToString.Trim.Length > 0 Then .ForeColor = Color.Red
                            End With

                        Else
                            ' Each later tenant of the same unit becomes a child node keyed by its
                            ' own ID, so AfterSelect, finding no Tag, reads the ID from the node's
                            ' Name.
                            With TreeView1.Nodes(sProperty).Nodes(sUnit)
                                .Nodes.Add(sTenant, sText)
                                If drv.Item("Alert").ToString.Trim.Length > 0 Then .Nodes(sTenant).ForeColor = Color.Red
                                .Expand()

                            End With
                        End If
                    Else

                        ' A tenant whose unit is not in the tree is added as a root node;
                        ' AfterSelect ignores root nodes, so this one cannot be loaded into the
                        ' detail control from the tree.
                        TreeView1.Nodes.Add(sTenant, sText)
                    End If


                End If

            End If
        Next
        TreeView1.ResumeLayout()
        bFillingTree = False
        Initing = False
        ' Assigning to the function name sets its return value.
        FillTree = tenantcount
        Cursor = Cursors.Default

    End Function
    ''' <summary>
    ''' Backing field of DefaultProperty; it is only read and written through that property here.
    ''' </summary>
    Private DefaultPosition As Guid

    Public Property DefaultProperty() As Guid
        Get
            Return DefaultPosition
        End Get
        Set(ByVal value As Guid)
            DefaultPosition = value
        End Set
    End Property

    Private DefaultGroup As Guid

    ''' <summary>
    ''' The group whose properties, units and tenants FillTree filters on.
    ''' </summary>
    Public Property Group() As Guid
        Get
            Return DefaultGroup
        End Get
        Set(ByVal value As Guid)
            DefaultGroup = value
        End Set
    End Property

    ''' <summary>
    ''' While set, Add New stays disabled, AfterSelect also repositions the unit source, and the
    ''' save and display-name handlers skip their refill.
    ''' </summary>
    Public dbNew As Boolean = False 'True if we are creating a new tenant
    ''' <summary>
    ''' When not empty at Shown, the tenant list is filtered to this ID and the tree is searched for
    ''' its display name.
    ''' </summary>
    Public NewTenant As Guid 'Guid of the newly created tenant


    ''' <summary>
    ''' Node found by the search box, held until the box is validated so the selection is applied
    ''' when focus leaves it.
    ''' </summary>
    Public tnode As TreeNode = Nothing

    ''' <summary>
    ''' Cleared at the start of each tree selection and raised when a tenant row is found;
    ''' enabletoolbar reads it to enable Save, Cancel and Delete.
    ''' </summary>
    Public IsATenantSelected As Boolean = False


    ''' <summary>
    ''' Raised around FillTree and the new-tenant refill so that TenantBindingSource_CurrentChanged
    ''' ignores the position changes they cause.
    ''' </summary>
    Public Initing As Boolean = False

    ''' <summary>
    ''' True from the start of Load until Shown has built the tree; while set, CurrentChanged and
    ''' AfterSelect do nothing.
    ''' </summary>
    Public bLoading As Boolean = False
    Private Sub Tenant_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

        ' Clears a wait cursor left over from work that ran before the window became active.
        If Cursor.Current Is Cursors.WaitCursor Then Cursor.Current = Cursors.Default

    End Sub

    Private Sub frmTenant_ForeColorChanged(sender As Object, e As System.EventArgs) Handles Me.ForeColorChanged

    End Sub

    ''' <summary>
    ''' Refills frmMain's tenant table so edits made here are visible there. The focused box is
    ''' written first: at File > Exit this runs before the main window validates anything.
    ''' </summary>
    Private Sub Tenant_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ValidateActive(Me)
        Me.Hide()
        UsrTenant11.Close()
        frmMain.TenantTableAdapter.Fill(frmMain._2008dataDataSet.Tenant)
        frmMain.EnableMenus()
    End Sub
    Private Sub frmTenant_Invalidated(sender As Object, e As System.Windows.Forms.InvalidateEventArgs)

    End Sub

    Private Sub Tenant_Layout(sender As Object, e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub

    Private Sub frmTenant_Leave(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub frmTenant_Leave1(sender As Object, e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Runs before the tree exists, so bLoading is raised first to keep the binding events from the
    ''' fills below from driving the selection.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        bLoading = True
        Me.Width = 1000

        ' add the scaling from frmMain
        Static fOnce As Boolean

        If fOnce <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            fOnce = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(Me.TenantBindingNavigator, fOnce)
        End If
        UsrTenant11.ShowCaption = fOnce
        ' A main window narrower than 1100 without the small-font setting maximizes this form;
        ' otherwise it gets 530 pixels of height with toolbar captions and 500 without.
        If frmMain.Width < 1100 And Not gSize.FontSmall Then
            Me.WindowState = FormWindowState.Maximized
        Else
            If fOnce Then
                Me.Height = 530
            Else
                Me.Height = 500
            End If
        End If
        Dim bt As modGeneral.uBusType = GetBusiness(frmMain.CheckBookBindingSource.Current("ID"))
        Dim sType As String = "Tenant"
        If bt = modGeneral.uBusType.Condo Then
            sType = "Member"
            Me.Text = "Members"
        End If
        Label2.Text = "Move " & sType
        ' The tree and the grid share the same panel, filling it; btnTree and btnTable switch
        ' which one is visible.
        TreeView1.Parent = SplitContainer1.Panel1
        TreeView1.Dock = DockStyle.Fill

        TenantDataGridView.Parent = SplitContainer1.Panel1
        TenantDataGridView.Dock = DockStyle.Fill
        ' With constraints off, the tables can be filled one at a time, in any order, without
        ' constraint errors between them.
        _2008dataDataSet.EnforceConstraints = False
        ' Nothing here reads the alternates; under Mono, while the tenant list has no current row,
        ' this child source takes the list itself and strips its filter (the status and Move filters).
        TenantAlternatesBindingSource.DataSource = Nothing
        ' Each adapter gets the connection string before its first Fill.
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        UnitTableAdapter.Connection.ConnectionString = DataConnection
        OtherAcctsTableAdapter.Connection.ConnectionString = DataConnection
        TenantTableAdapter.Connection.ConnectionString = DataConnection
        TenantBindingSource.Sort = "Unit_Nbr ASC"
        PropertyTableAdapter.Fill(_2008dataDataSet._Property)
        UnitTableAdapter.Fill(_2008dataDataSet.Unit)
        OtherAcctsTableAdapter.Fill(_2008dataDataSet.OtherAccts)
        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)

        pnlMove.Visible = False
        pnlNew.Visible = False
        CenterPanel(Me, pnlMove, 0.5)
        CenterPanel(Me, pnlNew, 0.5)

        ' The tree therefore opens with status filter " and Status = 0".
        cmbfrmStatus.Text = "Active"

        BindingNavigatorAddNewItem.Visible = gUser.Edit_Tenant
        BindingNavigatorDeleteItem.Visible = gUser.Edit_Tenant
        ToolStripSeparator2.Visible = gUser.Edit_Tenant

        UsrTenant11.Enabled = gUser.Edit_Tenant
        ' No tenant is selected yet, so Save, Cancel and Delete start disabled.
        enabletoolbar(False)

    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorPositionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TenantBindingNavigator_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TenantBindingNavigator.Validated


    End Sub

    ''' <summary>
    ''' Called by the binding source and also directly, with Nothing arguments, from AfterSelect and
    ''' the status handler when the position did not change.
    ''' </summary>
    Private Sub TenantBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantBindingSource.CurrentChanged
        If bLoading Or Initing Then Exit Sub
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' rfilter sources

        Dim tRow As _2008dataDataSet.TenantRow = DirectCast(DirectCast(TenantBindingSource.Current, System.Data.DataRowView).Row, _2008dataDataSet.TenantRow)

        ' The unit and property sources follow the tenant's property, and the Move panel's sources
        ' are set up: same-property units, properties of the tenant's group, and units of the
        ' property current in that list.
        UnitBindingSource.Filter = "Property_ID = '" & tRow.Property_Id.ToString & "'"
        srcUnitBindingSource.Filter = "Property_ID = '" & tRow.Property_Id.ToString & "'"
        PropertyBindingSource.Filter = "ID = '" & tRow.Property_Id.ToString & "'"
        srcPropertyBindingSource.Filter = "Group_ID = '" & tRow.Group_Id.ToString & "'"
        ' This reads srcPropertyBindingSource.Current, so at least one property must pass the
        ' group filter.
        srcPropUnitBindingSource.Filter = "Property_ID = '" & srcPropertyBindingSource.Current("ID").ToString & "'"

        ' Each Move-panel combo is reset to its first entry so the panel opens on a valid choice.
        If Unit_NbrComboBox.Items.Count > 0 Then
            Unit_NbrComboBox.SelectedIndex = 0
        End If
        If cmbProp.Items.Count > 0 Then cmbProp.SelectedIndex = 0

        ' The ID is handed to the detail control only when it differs from the one it already
        ' shows, which avoids reloading the same tenant; if the comparison throws, the ID is
        ' handed over anyway.
        Try
            If UsrTenant11.TenantBindingSource.Current Is Nothing Then
                UsrTenant11.SetGUID = TenantBindingSource.Current("ID")
            Else

                If UsrTenant11.TenantBindingSource.Current("ID") <> TenantBindingSource.Current("ID") Then
                    UsrTenant11.SetGUID = TenantBindingSource.Current("ID")

                End If

            End If

        Catch ex As Exception
            UsrTenant11.SetGUID = TenantBindingSource.Current("ID")
        End Try


        Dim s1 As String = PropertyBindingSource.Current("Property_NAme")
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UsrTenant_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only nodes with a parent are handled: a unit node uses the tenant ID in its Tag, or its own
    ''' key when empty, and a tenant child node uses its key.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        If bLoading Then Exit Sub
        Try

            IsATenantSelected = False
            If e IsNot Nothing Then
                Dim sGuid As String
                Dim sProp As String
                Dim sUnit As String
                If e.Node.Parent IsNot Nothing Then


                    If e.Node.Tag IsNot Nothing Then
                        sGuid = e.Node.Tag.ToString
                        sProp = e.Node.Parent.Name.ToString 'Property
                    Else
                        sGuid = e.Node.Name.ToString
                        sProp = e.Node.Parent.Name.ToString 'Property
                    End If

                    ' Text that is not a GUID throws here and the Catch below ends the handler
                    ' with no tenant selected.
                    Dim fGuid As New Guid(sGuid)
                    If dbNew Then
                        ' REFRESH THE NEW UNIT
                        UnitBindingSource.Position = UnitBindingSource.Find("Unit_nbr", sUnit.Trim)
                        UsrTenant11.SetUnitID = UnitBindingSource.Current("ID")
                        UsrTenant11.SetUnit = UnitBindingSource.Current("UNit_nbr")

                    End If


                    ' The status or Move filter is removed with list-change events off, so the
                    ' full tenant list is announced once rather than mid-change.
                    TenantBindingSource.RaiseListChangedEvents = False
                    TenantBindingSource.RemoveFilter()
                    TenantBindingSource.RaiseListChangedEvents = True
                    ' Mono's table view and list position still count the filtered rows (the status
                    ' filter's, or the Move panel's one tenant): they are told of the whole list.
                    TenantBindingSource.ResetBindings(False)
                    ' Find returns the row index or -1. Setting Position to the index it already
                    ' has raises no CurrentChanged, so the handler is called directly in that
                    ' case.
                    Dim iGuid As Integer = TenantBindingSource.Find("ID", fGuid)
                    If iGuid > -1 Then
                        If TenantBindingSource.Position = iGuid Then
                            TenantBindingSource_CurrentChanged(Nothing, Nothing)
                        Else
                            TenantBindingSource.Position = iGuid
                        End If
                        IsATenantSelected = True


                    Else
                        ' A unit node with no tenant uses the unit ID, which no tenant row
                        ' matches, so the detail control is cleared.
                        UsrTenant11.SetGUID = Guid.Empty
                    End If ' Find
                    ' With a single row the position cannot move, so the detail control is
                    ' refreshed directly.
                    If TenantBindingSource.Count = 1 Then TenantBindingSource_CurrentChanged(Nothing, Nothing)

                End If ' parent

            End If ' e nothing test


        Catch ex As Exception
        End Try


        ' The toolbar is refreshed on every path, including after an exception swallowed above.
        Me.Cursor = Cursors.Default
        enabletoolbar(Enable:=False)
        Me.UseWaitCursor = False
        ' No DoEvents here: under Mono the first click on the tree selects the top node as the tree
        ' takes the focus, and events handled from here took in that click, so its tenant was never
        ' selected.

    End Sub

    Private Sub tabs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmTenant_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub
    ''' <summary>
    ''' The tree is built before bLoading is cleared so the build's events are ignored; selecting
    ''' the first unit of the first property afterwards runs AfterSelect and loads that tenant.
    ''' </summary>
    Private Sub Tenant_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim Count As Integer = FillTree()
        bLoading = False
        If TenantBindingSource.Count > 0 Then
            ' The detail control is disabled while the first node is selected and enabled again
            ' afterwards.
            UsrTenant11.Enabled = False
            If TreeView1.Nodes.Count > 0 AndAlso TreeView1.Nodes(0).Nodes.Count > 0 Then
                Try
                    TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
                    TreeView1.Select()
                Catch ex As Exception


                End Try


            End If
            UsrTenant11.Enabled = True

        Else
            UsrTenant11.Enabled = False
            UsrTenant11.Dock = System.Windows.Forms.DockStyle.None
            UsrTenant11.Cursor = System.Windows.Forms.Cursors.Default
            UsrTenant11.Dock = System.Windows.Forms.DockStyle.Fill


        End If
        Me.ResumeLayout()
        My.Application.DoEvents()
        UsrTenant11.Enabled = True
        ' The ID filter stays in place until the next FillTree or tree selection replaces or
        ' removes it.
        If NewTenant <> Guid.Empty Then
            TenantBindingSource.Filter = "ID ='" & NewTenant.ToString & "'"
            If TenantBindingSource.Count > 0 Then SearchTree(TenantBindingSource.Current("DisplayName"))
        Else
        End If

        ' Count is the number of tenants passing the status filter, so a property whose tenants
        ' are all inactive still gets the offer under the default "Active" filter.
        If Count = 0 And bLoading = False Then
            Dim sProp As String = "property"
            Dim sType As String = "tenants"
            ' The Business column of the main window's current checkbook decides the wording here.
            If frmMain.CheckBookBindingSource.Current("Business") = modGeneral.uBusType.Condo Then
                sProp = "community"
                sType = "members"
            End If
            If MsgBox("There are no " & sType & " defined for this " & sProp & "." + vbCrLf + vbCrLf + "Do you want to add one now?", MsgBoxStyle.YesNo, "Add New Tenant") = MsgBoxResult.Yes Then

                pnlNew.Visible = True
            Else
                TreeView1.Focus()
            End If
        End If

        UseWaitCursor = False
        SplitContainer1.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' The first radio button takes the unit chosen from the tenant's own property, the second the
    ''' unit chosen under another property of the group; after the move, the refill and FillTree
    ''' replace the one-tenant filter set when the panel was opened.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveOK.Click
        Dim tGroup As Guid
        Dim tProperty As Guid
        Dim tUnit As Guid
        Dim sUnit As String

        If RadioButton1.Checked Then
            tUnit = srcUnitBindingSource.Current("ID")
            tProperty = srcUnitBindingSource.Current("Property_ID")
            tGroup = srcUnitBindingSource.Current("Group_ID")
            sUnit = srcUnitBindingSource.Current("Unit_nbr")
        Else
            tUnit = srcPropUnitBindingSource.Current("ID")
            tProperty = srcPropUnitBindingSource.Current("Property_ID")
            tGroup = srcPropUnitBindingSource.Current("Group_ID")
            sUnit = srcPropUnitBindingSource.Current("Unit_nbr")

        End If
        UsrTenant11.MoveTenantUnit(tGroup, tProperty, tUnit, sUnit)

        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
        FillTree()
        pnlMove.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveCancel.Click
        pnlMove.Visible = False
    End Sub

    Private Sub Unit_NbrComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Unit_NbrComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The unit list of the other property is enabled only when it has entries.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Unit_NbrComboBox.Enabled = RadioButton1.Checked
        cmbProp.Enabled = RadioButton2.Checked
        cmbPropUnit.Enabled = cmbProp.Enabled And cmbPropUnit.Items.Count > 0
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Unit_NbrComboBox.Enabled = RadioButton1.Checked
        cmbProp.Enabled = RadioButton2.Checked
        cmbPropUnit.Enabled = cmbProp.Enabled And cmbPropUnit.Items.Count > 0
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Unit_NbrComboBox.Enabled = RadioButton1.Checked
        cmbProp.Enabled = RadioButton2.Checked
        cmbPropUnit.Enabled = cmbProp.Enabled

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlMove.Paint

    End Sub


    Private Sub cmbProp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProp.SelectedIndexChanged

    End Sub
    Private Sub TenantBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles TenantBindingNavigator.RefreshItems

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        notabs.Checked = Not tabs.Checked
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tabs.Checked = Not notabs.Checked
    End Sub

    Private Sub CurrentProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AllProperties.Checked = Not CurrentProperty.Checked
        FillTree()
    End Sub

    Private Sub AllProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentProperty.Checked = Not AllProperties.Checked
        FillTree()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        pnlNew.Visible = True
        enabletoolbar(False)


    End Sub

    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        frmMain.DisplayReports("Tenants", "", "", False, -1, -1, -1, False)
    End Sub

    ''' <summary>
    ''' Setting Checked to the value it already has raises no CheckedChanged, so the pair of
    ''' handlers that mirror tabs and notabs stops after one round.
    ''' </summary>
    Private Sub notabs_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notabs.CheckedChanged
        tabs.Checked = Not notabs.Checked
    End Sub

    Private Sub notabs_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notabs.CheckStateChanged
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notabs.Click


    End Sub

    Private Sub tabs_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabs.CheckedChanged
        notabs.Checked = Not tabs.Checked
    End Sub

    Private Sub tabs_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabs.CheckStateChanged

    End Sub

    Private Sub ToolStripButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabs.Click

    End Sub

    ''' <summary>
    ''' Keeps exactly one of the two scope buttons checked before rebuilding, since FillTree reads
    ''' CurrentProperty.Checked.
    ''' </summary>
    Private Sub ToolStripButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentProperty.Click
        AllProperties.Checked = Not CurrentProperty.Checked
        FillTree()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllProperties.Click
        CurrentProperty.Checked = Not AllProperties.Checked
        FillTree()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Refills the table and rebuilds so the node shows the new name.
    ''' </summary>
    Private Sub UsrTenant11_DisplayNameChanged(ByVal NewDisplayname As String, ByVal TenantID As System.Guid) Handles UsrTenant11.DisplayNameChanged
        If dbNew Then Return ' the treeview hasn't been created yet - we are all alone.

        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
        FillTree()
    End Sub

    Private Sub UsrTenant11_MoveTenant(ByVal TenantID As System.Guid) Handles UsrTenant11.MoveTenant
        If IsNothing(TenantID) Then Exit Sub
        ' The list is narrowed to the one tenant so the Move panel works on that row; the panel
        ' opens only when the row is found.
        TenantBindingSource.Filter = "ID ='" & TenantID.ToString & "'"
        If TenantBindingSource.Count = 1 Then pnlMove.Visible = True
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbfrmStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfrmStatus.SelectedIndexChanged
        ' Fill the tree with only those tenants of the appropriate status.
        FillTree()
        ' FillTree has just cleared Initing, so the detail control is refreshed for whatever row
        ' is now current; with no rows there is nothing to show.
        If TenantBindingSource.Count = 1 Then
            TenantBindingSource_CurrentChanged(Nothing, Nothing)
        ElseIf TenantBindingSource.Count = 0 Then
            Exit Sub
        Else
            TenantBindingSource_CurrentChanged(Nothing, Nothing)

        End If


    End Sub

    Private Sub UsrTenant11_NameChange(ByVal NewDisplayname As String, ByVal TenantID As System.Guid) Handles UsrTenant11.NameChange

    End Sub

    ''' <summary>
    ''' The toolbar is refreshed after the delete and the tree rebuild.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        DeleteCurrent()
        enabletoolbar(False)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The detail control discards its pending changes before the toolbar is refreshed.
        UsrTenant11.CancelNew()
        enabletoolbar(False)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim sResult As String = Nothing

        ' Layout is suspended so the form does not redraw piecemeal while the detail control
        ' saves.
        SuspendLayout()

        UsrTenant11.SaveTenant()

        ResumeLayout()
    End Sub

    Private Sub cmbfrmStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfrmStatus.Click

    End Sub

    Private Sub srcPropertyBindingSource_CurrentChanged1(sender As System.Object, e As System.EventArgs) Handles srcPropertyBindingSource.CurrentChanged
        ' The units offered in the Move panel follow the property chosen there, and the first unit
        ' is preselected.
        If srcPropertyBindingSource.Current Is Nothing Then Exit Sub ' happens during opening.
        srcPropUnitBindingSource.Filter = "Property_ID = '" & srcPropertyBindingSource.Current("ID").ToString & "'"

        If cmbPropUnit.Items.Count > 0 Then cmbPropUnit.SelectedIndex = 0

    End Sub


    Private Sub btnCancelNewTen_Click_2(sender As System.Object, e As System.EventArgs) Handles btnCancelNewTen.Click
        pnlNew.Visible = False
    End Sub


    ''' <summary>
    ''' Find returns the first unit with that number in the current unit view, so the view's filter
    ''' decides which property is used when unit numbers repeat; the property source is then moved
    ''' to that unit's property.
    ''' </summary>
    Private Sub btnNewTen_Click_1(sender As System.Object, e As System.EventArgs) Handles btnNewTen.Click

        UnitBindingSource.Position = UnitBindingSource.Find("Unit_nbr", cmNewTenUnit.Text)
        PropertyBindingSource.Position = PropertyBindingSource.Find("ID", UnitBindingSource.Current("Property_ID"))
        UsrTenant11.SetNew = True 'tell the tab to create a new contained entry tenant record
        UsrTenant11.SetGroupID = UnitBindingSource.Current("Group_ID")
        UsrTenant11.SetUnitID = UnitBindingSource.Current("id")

        UsrTenant11.SetUnit = UnitBindingSource.Current("UNit_nbr")
        UsrTenant11.SetPropertyID = UnitBindingSource.Current("Property_ID")
        UsrTenant11.NewProperty = PropertyBindingSource
        ' The refill doesn't reload the detail control, which now holds the new tenant; its lists
        ' (the unit's leases, ...) are set again for the unit handed in above, as the refill's
        ' change of Current did under .NET.
        Initing = True
        ' The refill runs with Initing raised so TenantBindingSource_CurrentChanged does not hand
        ' an existing tenant to the detail control and replace the new one.
        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
        Initing = False
        UsrTenant11.TenantBindingSource_CurrentChanged(Nothing, Nothing)
        pnlNew.Visible = False

        ' Passing True marks a tenant as selected, enabling Save and Cancel for the new record.
        enabletoolbar(True)

    End Sub

    ''' <summary>
    ''' The pending edit is validated and ended before Update, so the table adapter writes the
    ''' edited values.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        TenantBindingSource.EndEdit()
        TenantTableAdapter.Update(Me._2008dataDataSet.Tenant)
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    ''' <summary>
    ''' Compares the search text with the start of the text after the first hyphen of each
    ''' second-level node, ignoring case. For "12 - Ann Lee", InStr gives 4, the Substring starts at
    ''' index 5 and can run 7 characters, so "ann" compares "Ann" and matches. An empty search takes
    ''' zero characters and matches the first node that has a hyphen.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Dim sSearch As String = ToolStripTextBox1.Text.Trim
        Dim iLenSS As Integer = sSearch.Length
        For Each n As TreeNode In TreeView1.Nodes 'search each property in the tree
            For Each c As TreeNode In n.Nodes ' search each tenant in the property
                Dim x As Integer = InStr(c.Text, "-")
                If c.Text.Length > x And x > 0 Then
                    If c.Text.Substring(x + 1, Min(iLenSS, c.Text.Length - x - 1)).ToUpper = sSearch.ToUpper Then  ' how many letters in the search string - up to the length of UNIT number
                        tnode = c ' set the node to select on validate
                        TreeView1.SelectedNode = c 'select it to view properties if the user leaves the text box. otherwise tnode is cleared and no change is effected.
                        Return
                    End If
                End If

            Next
        Next

    End Sub

    Private Sub ToolStripTextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ToolStripTextBox1.Validating

        ' The node already selected while typing is applied again and focus moves to the tree, and
        ' tnode is cleared so the next validation does nothing.
        If tnode IsNot Nothing Then
            TreeView1.SelectedNode = tnode
            TreeView1.Select()
            tnode = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Switches the left panel to the grid; both controls are bound to the same tenant list, so the
    ''' current tenant carries over.
    ''' </summary>
    Private Sub ToolStripButton1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTable.Click
        btnTree.Checked = Not btnTable.Checked
        TreeView1.Visible = False
        TenantDataGridView.Visible = True
        If TenantDataGridView.SelectedRows.Count > 0 Then
            If TenantDataGridView.SelectedRows(0) Is Nothing Then TenantDataGridView.Rows(0).Selected = True
        End If

    End Sub

    Private Sub ToolStripButton2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTree.Click
        ' Change to tree view
        btnTable.Checked = Not btnTree.Checked
        ' After switching back, the current tenant is looked up by display name among the
        ' second-level nodes, ignoring case; a DBNull name is searched as "Unknown", the text
        ' FillTree gives such tenants.
        TreeView1.Visible = True
        TenantDataGridView.Visible = False
        ' select this tenant in the tree view
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        Dim sSearch As String = If(IsDBNull(TenantBindingSource.Current("DisplayName")), "Unknown", TenantBindingSource.Current("DisplayName").ToString)

        For Each n As TreeNode In TreeView1.Nodes 'search each property in the tree
            For Each c As TreeNode In n.Nodes ' search each tenant in the property
                ' first do a simple contains test to narrow this search down

                If c.Text.ToUpper.Contains(sSearch.ToUpper) Then
                    tnode = c ' set the node to select on validate
                    TreeView1.SelectedNode = c
                    TreeView1.Select()

                    Return
                End If

            Next
        Next


    End Sub

    Private Sub ToolStripButton2_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLabel.Click
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        ' Unlike the delete and detail reports, this selection is passed as a SQL statement with
        ' the tenant ID quoted.
        frmMain.DisplayReports("Tenants", "Tenant Labels", "Select * from Tenant where Tenant.ID = '" & _
            TenantBindingSource.Current("ID").ToString & "'", False, -1, -1, -1, False)
    End Sub

    Private Sub srcPropUnitBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles srcPropUnitBindingSource.CurrentChanged
        ' Only writes the count of units to the debug output.
        Debug.Print(srcPropUnitBindingSource.Count.ToString)
    End Sub

    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged

    End Sub


    Private Sub UsrTenant11_SaveCompleted() Handles UsrTenant11.SaveCompleted

        ' Existing tenants are refilled and the tree rebuilt so saved changes show.
        If dbNew Then 'skip if we are creating new tenant
        Else
            TenantTableAdapter.Fill(_2008dataDataSet.Tenant)

            FillTree()
        End If

    End Sub

    Private Sub TenantDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGridView.CellContentClick
        ' The flag is raised first because enabletoolbar's default argument leaves it unchanged.
        IsATenantSelected = True
        enabletoolbar()

    End Sub

    Private Sub UsrTenant11_MoveTenant1(ByVal TenantID As System.Guid) Handles UsrTenant11.MoveTenant

    End Sub

    Private Sub SplitContainer1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitContainer1.Resize
    End Sub

    Private Sub UsrTenant11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrTenant11.Load

    End Sub


    Private Sub SplitContainer1_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplitContainer1.RightToLeftChanged

    End Sub

    Private Sub SplitContainer1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplitContainer1.SizeChanged
    End Sub

    Private Sub btnPrintDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDetails.Click
        ' Reads the ID from the detail control's own binding source, so the report is for the
        ' tenant shown there.
        frmMain.DisplayReports("Tenants", "TenantDetails", "cstr({tenant.id}) = '{guid " & _
           "{" & UsrTenant11.TenantBindingSource.Current("ID").ToString & "}}'", False, -1, -1, -1, False)

    End Sub

    Private Sub btnRefreshALL_Click(sender As System.Object, e As System.EventArgs) Handles btnRefreshALL.Click
        Cursor = Cursors.WaitCursor
        ' The main window's current checkbook ID is passed, and the wait cursor is kept until the
        ' call returns.
        modTenLedger.UpdateAllTenantLedgers(frmMain.CheckBookBindingSource.Current("ID"))
        Cursor = Cursors.Default
    End Sub
End Class
