' Keeps the work-order screen in step with the main form's current checkbook and property, through
' a set of related binding sources and a property/unit tree. When the current work order changes,
' its vendor, status and linked checkbook, property, unit and tenant lists are looked up and
' shown. When the checkbook, property or unit changes, the next list down is narrowed to match.
' Setfilter narrows the work-order grid by group, property and status, or rebuilds the tree
' through FillTreeview while a new order is being entered. On the form's Shown event, SetNew,
' IncomingUnit and DefaultWO decide whether a new order starts on a chosen unit or the grid shows
' one existing order.
Partial Public Class frmWorkOrders
    Inherits System.Windows.Forms.Form

    Private bSetNew As Boolean = False

    ''' <summary>
    ''' Read only in the Shown handler: True starts a new work order when the form appears, instead
    ''' of showing existing ones.
    ''' </summary>
    Public Property SetNew() As Boolean
    Private Sub Check_Date_PaidLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub StateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StateTextBox.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub StateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GL_AcctTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GL_AcctLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Est_CostTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Est_CostLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each lookup below is skipped while a new order is being entered, so the user's choices are
    ''' not overwritten. Every step reads the current work-order row by column name, so the row must
    ''' carry Vendor_ID, Status, Group_ID, Property_ID and Unit_ID.
    ''' </summary>
    Private Sub WorkOrderBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If IsNew Then
            Exit Sub
        ElseIf IsDBNull(WorkOrderBindingSource.Current) = True Or WorkOrderBindingSource.Current Is Nothing Then
            Exit Sub
        Else
            If IsDBNull(WorkOrderBindingSource.Current("Vendor_ID").ToString) = False Then
                If WorkOrderBindingSource.Current("Vendor_ID") IsNot Nothing Then
                    Dim i As Integer
                    ' The vendor filter is removed first so that Find searches every vendor, not
                    ' just those left visible by an earlier filter.
                    VendorBindingSource.RemoveFilter()
                    i = VendorBindingSource.Find("ID", WorkOrderBindingSource.Current("Vendor_ID"))
                    ' Find returns -1 when no vendor has this ID, and the vendor box is then
                    ' blanked rather than left showing the previous order's vendor.
                    If i > -1 Then
                        VendorBindingSource.Position = i
                        cmbVendor.Text = VendorBindingSource.Current("Vendor_name").ToString
                    Else
                        cmbVendor.Text = ""
                    End If
                Else
                    cmbVendor.Text = ""
                End If
            End If
            Dim t As Object
            ' The stored codes map as 0 Closed, 1 Invoiced, 2 Open, the same as the grid's
            ' CellFormatting and Setfilter. Any other code leaves the box unchanged, and any
            ' exception from the comparison is swallowed.
            If Not IsDBNull(WorkOrderBindingSource.Current("Status")) Then
                Try
                    t = WorkOrderBindingSource.Current("Status")
                    If t = 0 Then
                        cmbStatus.Text = "Closed"
                    ElseIf t = 1 Then
                        cmbStatus.Text = "Invoiced"
                    ElseIf t = 2 Then
                        cmbStatus.Text = "Open"
                    End If
                Catch ex As Exception

                End Try
            Else
                ' A null status is shown as the third entry, which the grid also displays as Open.
                cmbStatus.SelectedIndex = 2
            End If


            If IsDBNull(WorkOrderBindingSource.Current("Group_ID").ToString) = False Then
                ' An empty Group_ID falls back to the checkbook currently selected on the main
                ' form. For example, an order saved without a group is shown against whichever
                ' checkbook the user has open there.
                If WorkOrderBindingSource.Current("Group_ID").ToString > "" Then
                    CheckBookBindingSource.Filter = "ID = '" & WorkOrderBindingSource.Current("Group_ID").ToString & "'"
                Else
                    CheckBookBindingSource.Filter = "ID = '" & BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
                End If

                If IsDBNull(WorkOrderBindingSource.Current("Property_ID")) = False Then
                    PropertyBindingSource.Filter = "ID = '" & WorkOrderBindingSource.Current("Property_ID").ToString & "'"
                Else
                    ' With no property on the order, the list is narrowed to Guid.Empty rather
                    ' than left unfiltered, so it doesn't show every property.
                    PropertyBindingSource.Filter = "ID = '" & Guid.Empty.ToString & "'"

                End If

                If IsDBNull(WorkOrderBindingSource.Current("Unit_ID")) = False Then
                    UnitBindingSource.Filter = "ID = '" & WorkOrderBindingSource.Current("Unit_ID").ToString & "'"
                    ' Units and tenants are narrowed by the same Unit_ID, so the tenant list
                    ' follows the order's unit and not the unit list's current row.
                    TenantBindingSource.Filter = "Unit_ID = '" & WorkOrderBindingSource.Current("Unit_ID").ToString & "'"
                Else
                    UnitBindingSource.Filter = "ID = '" & Guid.Empty.ToString & "'"
                    TenantBindingSource.Filter = "Unit_ID = '" & Guid.Empty.ToString & "'"
                End If

            End If
            updateFormat()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WorkOrders_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll

    End Sub

    Private Sub WorkOrders_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Clears a wait cursor that may still be showing from loading, so the user sees the normal
        ' pointer once the form is up.
        If System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
        If Me.SetNew Then
            Me.StartNewWO()
            ' Tree node keys are the property or unit ID strings set in FillTreeview, so matching
            ' Name against IncomingUnit finds either kind of node. Only two levels are searched:
            ' properties, then their units. The first match is selected and the handler returns at
            ' once, which also skips the updateFormat call at the end.
            If Me.IncomingUnit <> Guid.Empty Then
                For Each pNode As TreeNode In TreeView1.Nodes
                    If pNode.Name = Me.IncomingUnit.ToString Then
                        Me.SelectNode(pNode)
                        TreeView1.Select()
                        Exit Sub
                    End If
                    For Each cNode As TreeNode In pNode.Nodes
                        If cNode.Name = Me.IncomingUnit.ToString Then
                            SelectNode(cNode)
                            TreeView1.Select()
                            Exit Sub
                        End If
                    Next
                Next
            End If
        Else
            ' When opened for an existing order, the grid is narrowed to that single order if
            ' DefaultWO is set, and otherwise keeps its current filter.
            If Me.DefaultWO <> Guid.Empty Then
                Me.WorkOrderBindingSource.Filter = "ID = '" & Me.DefaultWO.ToString & "'"
            End If

        End If
        updateFormat()
    End Sub


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'changed to start click so set from button works
        StartNewWO()
    End Sub

    Private Sub StatusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AllProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CurrentProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub AllProperties_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CurrentProperty_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WorkOrderBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkOrderBindingNavigator.RefreshItems

    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If WorkOrderBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        ' The VendorYTD lookup runs only when the order has no GL account yet, so an account
        ' already on the order is never replaced.
        If IsDBNull(WorkOrderBindingSource.Current("GL_Account")) AndAlso VendorBindingSource.Current IsNot Nothing Then
            ' An order without a GL account takes the account of the vendor currently selected
            ' (its VendorYTD default for the order's checkbook).
            Dim db As DAO.Database = OpenBRIDEVIKDatabase()
            ' The vendor ID and the order's Group_Id are passed in that order, for [p0] and [p1]
            ' in the query text.
            Dim rs As DAO.Recordset = OpenQuery(db, "Select GLAccount from VendorYTD where Vendor_ID = [p0] and Group_ID = [p1]", VendorBindingSource.Current("ID").ToString, WorkOrderBindingSource.Current("Group_Id").ToString)
            ' Appending "" turns a Null GLAccount field into an empty string before it goes to the
            ' account control. With no matching row, the control keeps its current account.
            If rs.RecordCount > 0 Then UsrAcct1.Account = rs.Fields("GLAccount").Value & ""
            db.Close()
        End If
    End Sub

    Private Sub WorkOrderDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WorkOrderDataGridView.CellContentClick

    End Sub

    Private Sub UsrAcct1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct1.Load

    End Sub

    Private Sub Check_Date_PaidTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Check_Date_PaidLabel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBookBindingSource.Current Is Nothing Then
            Exit Sub
        End If

    End Sub

    Private Sub CheckBookBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckBookBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        ' Changing the checkbook narrows the property list to that checkbook's group, which then
        ' drives the unit and account settings through PropertyBindingSource_CurrentChanged.
        PropertyBindingSource.Filter = "Group_ID='" & CheckBookBindingSource.Current("ID").ToString & "'"
    End Sub


    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If PropertyBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        If IsNew Then
            Exit Sub
        End If
        ' Units are matched on both group and property. When none match, tenants are narrowed to
        ' Guid.Empty so the previous unit's tenants do not stay visible.
        UnitBindingSource.Filter = "Group_ID ='" & PropertyBindingSource.Current("Group_ID").ToString & "' and Property_ID ='" & PropertyBindingSource.Current("ID").ToString & "'"
        If UnitBindingSource.Count < 1 Then
            TenantBindingSource.Filter = "Unit_ID ='" & Guid.Empty.ToString & "'"
        End If
        ' CType to Guid requires both columns to hold Guid values. A DBNull or text value would
        ' throw here.
        UsrAcct1.PropertyID = CType(PropertyBindingSource.Current("ID"), Guid)
        UsrAcct1.GroupID = CType(PropertyBindingSource.Current("Group_ID"), Guid)
        UsrAcct1.Type = usrAcct.uType.Expense
    End Sub

    Private Sub WorkOrderDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' Column 2 shows status text built from the raw code in DataGridViewTextBoxColumn18. Null,
        ' 2 and any unknown code all display Open. For example, a stored 1 is shown as Invoiced.
        If e.ColumnIndex = 2 Then

            If IsDBNull(WorkOrderDataGridView.Rows(e.RowIndex).Cells.Item("DataGridViewTextBoxColumn18").Value) Then
                e.Value = "Open"
            Else
                Select Case WorkOrderDataGridView.Rows(e.RowIndex).Cells.Item("DataGridViewTextBoxColumn18").Value
                    Case 0
                        e.Value = "Closed"
                    Case 1
                        e.Value = "Invoiced"
                    Case 2
                        e.Value = "Open"
                    Case Else
                        e.Value = "Open"
                End Select
            End If
        ElseIf e.ColumnIndex = 3 Then

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The combo's selected index is written straight into Status, so its item order must match
        ' the codes 0 Closed, 1 Invoiced and 2 Open used elsewhere in this class.
        WorkOrderBindingSource.Current("Status") = cmbStatus.SelectedIndex

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub UnitBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If UnitBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        If IsNew Then
            Exit Sub

        End If
        ' Tenants follow the current unit, except while a new order is being entered.
        TenantBindingSource.Filter = "Unit_ID = '" & UnitBindingSource.Current("ID").ToString & "'"

    End Sub

    Private Sub VendorBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorBindingSource.CurrentChanged

    End Sub


    Private Sub Act_Comp_DateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Act_Comp_DateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The deleted row is written to the database by Update before Fill reloads the table.
        ' Reversing the two would reload the row and lose the deletion.
        WorkOrderBindingSource.RemoveCurrent()
        ValidateActive(Me)
        WorkOrderBindingSource.EndEdit()
        WorkOrderTableAdapter.Update(Me._2008dataDataSet.WorkOrder)
        WorkOrderTableAdapter.Fill(Me._2008dataDataSet.WorkOrder)

        IsNew = False
        updateFormat()

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CancelEdit drops uncommitted changes to the current row, including a new row not yet
        ' ended, and the form leaves new-order mode.
        WorkOrderBindingSource.CancelEdit()

        IsNew = False
        updateFormat()

    End Sub

    Private Sub CurrentProperty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CurrentProperty_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Keeps the Current and All toggles opposite each other before the filter is rebuilt.
        ' AllProperties_Click_2 does the same from the other side.
        btnAll.Checked = Not btnCurrent.Checked
        Setfilter()

    End Sub

    Private Sub AllProperties_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AllProperties_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnCurrent.Checked = Not btnAll.Checked
        Setfilter()
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click


    End Sub

    ''' <summary>
    ''' Builds the grid filter from the main form's selections. For example, checkbook X, property
    ''' Y, All unchecked and visible, and "Open" chosen give "Group_ID = 'X' and Property_ID = 'Y'
    ''' and Status = 2". "All", or any other text, adds no status clause.
    ''' </summary>
    Public Sub Setfilter()
        Dim str As String
        If Not IsNew Then
            str = "Group_ID = '" & BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
            ' A hidden All button counts as checked, so the property clause is added only when All
            ' is both visible and unchecked.
            If btnAll.Checked = True Or btnAll.Visible = False Then
            Else
                str = str & " and Property_ID = '" & BRIDEVIK.frmMain.PropertyBindingSource.Current("ID").ToString & "'"

            End If

            If ToolStripComboBox1.Text = "All" Then

            ElseIf ToolStripComboBox1.Text = "Closed" Then
                str = str & " and Status = 0"
            ElseIf ToolStripComboBox1.Text = "Open" Then
                str = str & " and Status = 2"
            ElseIf ToolStripComboBox1.Text = "Invoiced" Then
                str = str & " and Status = 1"

            End If
            WorkOrderBindingSource.Filter = str

        End If
        ' In new-order mode the grid filter is left alone and only the property/unit tree is
        ' rebuilt.
        If IsNew Then FillTreeview()

    End Sub
    Private Sub EnableButtons()

    End Sub

    Private Sub ckPrintReceipt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub FillTreeview()
        'using 2 binding sources one for property one for the unit so units only have to be set once and then 
        'the pulled out of a record
        ' Get pertinent properties and units for the group
        Static State As Boolean = False

        State = True
        ' Nothing is rebuilt while the tree is hidden, so the old nodes stay until the next call
        ' with the tree visible.
        If Not TreeView1.Visible Then
            Exit Sub
        End If

        Dim IDValue As String
        Dim TextValue As String
        TreeView1.BeginUpdate()
        TreeView1.CollapseAll()

        TreeView1.Nodes.Clear()
        TreeView1.EndUpdate()

        ' All lists every property and unit in the main form's current checkbook group. Otherwise
        ' the tree holds just the main form's current property and its units.
        If btnAll.Checked = True Then
            TreeviewPropBindingsource.Filter = "Group_ID = '" & BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
            TreeviewUnitBindingSource.Filter = "Group_ID ='" & BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID").ToString & "'"

        Else
            TreeviewPropBindingsource.Filter = "ID = '" & BRIDEVIK.frmMain.PropertyBindingSource.Current("ID").ToString & "'"
            TreeviewUnitBindingSource.Filter = "Group_ID = '" & BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID").ToString & "'and Property_ID ='" & BRIDEVIK.frmMain.PropertyBindingSource.Current("ID").ToString & "'"

        End If
        'run through properties and add each to the treeview.
        For Each prow As System.Data.DataRowView In TreeviewPropBindingsource
            ' Converting UniqueID to a string happens automatically,
            ' but it's a little cleaner to do it explicitly.
            'I switched so the property is the new parent not the group or check book
            IDValue = prow("ID").ToString
            TextValue = prow("Property_Name").ToString
            ' The property's ID string becomes the node key, which the unit loop below and the
            ' Shown handler both look up by.
            TreeView1.Nodes.Add(IDValue, TextValue)
            TreeView1.Nodes(IDValue).Expand()

        Next
        State = False
        'now go through the units and slide the units under the property tree node.
        For Each urow As System.Data.DataRowView In TreeviewUnitBindingSource

            TextValue = urow("Unit_Nbr").ToString
            ' Unit status codes 0 to 3 add a suffix to the unit number, so unit 4B with code 1
            ' shows as "4B -  Occupied". Other codes show the bare number.
            Select Case urow("Status")
                Case 0
                    TextValue += " -  Maintenance"
                Case 1
                    TextValue += " -  Occupied"
                Case 2
                    TextValue += " -  Reserved"
                Case 3
                    TextValue += " -  Vacant"
            End Select


            ' The unit's Property_Id is the key of its parent node, added in the loop above.
            IDValue = urow("Property_Id").ToString

            '** THIS MUST BE UNIQUE *** for each UNIT we will use the UNIT.ID
            '   as the key
            Dim pKey As String = urow("ID").ToString

            ' A unit whose property isn't in the tree is left out, not added at the top level.
            If TreeView1.Nodes(IDValue) Is Nothing = False Then
                Dim PNode As TreeNode = TreeView1.Nodes(IDValue)
                PNode.Nodes.Add(pKey, TextValue)
                PNode.Expand()
            Else
                'SHOULD NEVER HAPPEN
            End If
        Next 'urow
        ' Layout is resumed on the tree after the nodes have been rebuilt.
        Me.TreeView1.ResumeLayout()

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
    End Sub

    Private Sub TreeView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseClick

    End Sub


End Class
