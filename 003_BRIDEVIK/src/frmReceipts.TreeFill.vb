' Builds the receipts form's tree of properties, units and tenants, starts a new receipt row with
' default values, keeps the distribution totals and the Save buttons in step with the check
' amount, and handles save, activation and closing. FillTree filters three binding sources in turn
' and adds nodes keyed by record ID, so each later level finds its parent node by that key.
' StartNewReceipt refills the Receipts table, adds a row and, for "Tenant Receipt", calls
' TotalDistributed, which decides whether Save is enabled. The Save click writes a new receipt
' only after CheckForDuplicates agrees, and updates an existing one directly. Initing, IsNew,
' StartNewRunning and bLoad are form-level flags shared with the rest of the class.
Imports BRIDEVIK.modGeneral
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds TreeView1 from scratch. Property nodes sit at the root, unit nodes under their
    ''' property, and tenants are merged into or hung under their unit. Every node is added with its
    ''' record ID as key, so Nodes.Item(id) finds it in the later loops.
    ''' </summary>
    Public Sub FillTree()
        Dim PropertyID As String
        Dim UnitID As String
        Dim TenantID As String
        Dim PropertyName As String
        Dim MoneyHere As Decimal
        Dim TenantName As String
        Dim DispString As String
        Dim tvPropertyRow As DataRowView
        Dim tvUnitRow As DataRowView
        Dim tvtenantrow As DataRowView
        Dim Filter As String
        Me.SuspendLayout()
        TreeView1.SuspendLayout()
        ' Initing stays True for the whole rebuild and goes back to False only after the last
        ' tenant is placed.
        Initing = True
        TreeView1.Nodes.Clear()
        ' List-changed events are off so the filter, sort and position changes below don't push
        ' updates to bound controls while the tree is built.
        TVPropBS.RaiseListChangedEvents = False
        TVUnitBS.RaiseListChangedEvents = False
        TenantBindingSource.RaiseListChangedEvents = False
        TVPropBS.RemoveFilter()
        ' With CurrentProperty checked, only the property current on frmMain is shown. Otherwise
        ' every property in Group is shown, sorted by name.
        If CurrentProperty.Checked = True Then
            Filter = "ID ='" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        Else
            Filter = "Group_ID ='" & Group.ToString & "'"
        End If
        TVPropBS.Filter = Filter
        TVPropBS.Sort = "Property_Name ASC"
        ' With list events off, Mono keeps the position the list had before the filter; moving from
        ' a row the filter removed throws, so the list is reset first.
        TVPropBS.ResetBindings(False)
        ' Moving to the last row and then the first leaves the position on the first row of the
        ' filtered, sorted list.
        TVPropBS.MoveLast()
        TVPropBS.MoveFirst()

        For Each tvPropertyRow In TVPropBS
            PropertyID = tvPropertyRow("ID").ToString
            PropertyName = CStr(tvPropertyRow("Property_Name"))
            TreeView1.Nodes.Add(PropertyID, PropertyName)
            TreeView1.Nodes(PropertyID).Expand()
        Next
        ' Units use the AllProperties box: all units in Group when checked, otherwise only units
        ' of frmMain's current property.
        If AllProperties.Checked = True Then
            TVUnitBS.Filter = "Group_ID ='" & Group.ToString & "'"
        Else
            TVUnitBS.Filter = "Group_ID ='" & Group.ToString & "' and Property_ID='" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        End If
        TVUnitBS.Sort = "Unit_Nbr Asc"
        TVUnitBS.ResetBindings(False)
        TVUnitBS.MoveFirst()

        For Each tvUnitRow In TVUnitBS
            PropertyName = CStr(tvUnitRow("Unit_Nbr"))
            PropertyID = tvUnitRow("Property_Id").ToString
            UnitID = tvUnitRow("ID").ToString
            ' A unit whose property node was not added, because its property was filtered out, is
            ' skipped.
            If Not (TreeView1.Nodes.Item(PropertyID) Is Nothing) Then
                With TreeView1.Nodes(PropertyID)
                    .Nodes.Add(UnitID, PropertyName)
                    .Expand()
                End With
            End If
        Next
        If AllProperties.Checked Then
            ' Only tenant rows with Status 0 are listed, under the same property scope as the
            ' units.
            TenantBindingSource.Filter = "Status = 0 and Group_ID ='" & Group.ToString & "'"
        Else
            TenantBindingSource.Filter = "Status = 0 and Group_ID ='" & Group.ToString & "' and Property_ID='" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        End If
        ' The picker shares the tree's filter but sorts by display name, while the tree source
        ' sorts by unit number.
        TenantPickerBindingSource.Filter = TenantBindingSource.Filter
        TenantBindingSource.Sort = "Unit_Nbr ASC"
        TenantPickerBindingSource.Sort = "DisplayName ASC"
        TenantBindingSource.ResetBindings(False)
        TenantBindingSource.MoveFirst()
        MoneyHere = 0.0
        TenantName = ""
        For Each tvtenantrow In TenantBindingSource
            ' MoneyHere is reset for each tenant, so a DBNull balance shows as zero rather than
            ' the previous tenant's amount.
            MoneyHere = 0.0
            PropertyID = tvtenantrow("Property_Id").ToString
            UnitID = tvtenantrow("Unit_Id").ToString
            TenantID = tvtenantrow("ID").ToString
            ' A missing DisplayName column value gives "(Vacant)" and a DBNull one gives
            ' "Unknown".
            If tvtenantrow("DisplayName") Is Nothing Then
                TenantName = "(Vacant)"
            ElseIf Not IsDBNull(tvtenantrow("DisplayName")) Then
                TenantName = CStr(tvtenantrow("DisplayName"))
            Else
                TenantName = "Unknown"
            End If
            If Not IsDBNull(tvtenantrow("Current_Balance")) Then
                MoneyHere = CDec(tvtenantrow("Current_Balance"))
            End If
            ' Example: a balance of 125.5 with name "(Vacant)" gives "$125.50 - (Vacant)" under a
            ' US culture, since "c2" follows the current culture.
            DispString = MoneyHere.ToString("c2") & " - " & TenantName
            ' With no property node, the tenant goes to the root keyed by tenant ID. With no unit
            ' node, the tenant is dropped. The first tenant of a unit is merged into the unit
            ' node's text and Tag, and later tenants of the same unit become child nodes. Example:
            ' unit "101" with two tenants shows "101 - $0.00 - first" with the second tenant
            ' beneath it.
            If Not (IsNothing(TreeView1.Nodes.Item(PropertyID))) Then
                If IsNothing(TreeView1.Nodes.Item(PropertyID).Nodes.Item(UnitID)) Then
                ElseIf IsNothing(TreeView1.Nodes.Item(PropertyID).Nodes.Item(UnitID).Tag) Then
                    With (TreeView1.Nodes.Item(PropertyID).Nodes.Item(UnitID))
                        ' Any non-blank Alert text turns the node red.
                        If tvtenantrow("Alert").ToString.Trim.Length > 0 Then
                            .ForeColor = Color.Red
                        End If
                        .Text = .Text & " - " & DispString
                        .Tag = TenantID
                    End With
                Else
                    With TreeView1.Nodes.Item(PropertyID).Nodes.Item(UnitID)
                        .Nodes.Add(TenantID, DispString)
                        If tvtenantrow("Alert").ToString.Trim.Length > 0 Then
                            .Nodes(TenantID).ForeColor = Color.Red
                        End If
                        .Nodes(TenantID).Tag = TenantID
                        .Expand()
                    End With
                End If
            Else
                TreeView1.Nodes.Add(TenantID, DispString)
            End If
        Next tvtenantrow
        TenantBindingSource.RaiseListChangedEvents = True
        TreeView1.ResumeLayout()
        Me.ResumeLayout()
        Initing = False
    End Sub

    ''' <summary>
    ''' Reads and writes NewType and does nothing else.
    ''' </summary>
    Public Property SetType() As String
        Get
            Return Me.NewType
        End Get
        Set(ByVal value As String)
            Me.NewType = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes bSetNew and does nothing else.
    ''' </summary>
    Public Property SetNew() As Boolean
        Get
            Return Me.bSetNew
        End Get
        Set(ByVal value As Boolean)
            Me.bSetNew = value
        End Set
    End Property
    ''' <summary>
    ''' Sets up a blank receipt of the given type. It adds a row, gives it a new GUID, fills
    ''' defaults from the form's controls and frmMain's current property and checkbook, and clears
    ''' the charge grid. StartNewRunning is True only while this setup runs.
    ''' </summary>
    Public Sub StartNewReceipt(ByVal StrType As String)
        Dim intType As Integer
        IsNew = True
        StartNewRunning = True
        ToolStripLabel4.Visible = False
        cmbStatus.Visible = False
        ToolStripTextBox2.Text = StrType
        ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        ' AddNew returns the new row, and IndexOf turns it into a position, so Current refers to
        ' the new row for every assignment below.
        ReceiptsBindingSource.Position = ReceiptsBindingSource.IndexOf(ReceiptsBindingSource.AddNew())
        ReceiptsBindingSource.Current("ID") = Guid.NewGuid
        cmbCash.Enable = True

        ' Type code: "Member Receipt" maps to 2, for example. A string matching no case leaves
        ' intType at 0, the same code as "Miscellaneous Receipt".
        Select Case StrType
            Case "Miscellaneous Receipt"
                intType = 0
            Case "Short Term Tenant Receipt", "Short Term Member Receipt"
                intType = 1
            Case "Tenant Receipt", "Member Receipt"
                intType = 2
            Case "Vendor Credit/Refund"
                intType = 3
        End Select
        ToolStripTextBox2.Text = StrType
        ReceiptsBindingSource.Current("Type") = intType
        ReceiptsBindingSource.Current("PmtType") = cmbPmtType.SelectedIndex
        ' Other_account is set only when the combo's account is not DBNull, so the column keeps
        ' its default otherwise.
        If Not IsDBNull(cmbOther.Account) Then
            ReceiptsBindingSource.Current("Other_account") = cmbOther.Account
        End If
        ReceiptsBindingSource.Current("cash_account") = cmbCash.Account
        ReceiptsBindingSource.Current("Entry_Date") = gPostingDate
        ' Tenant_ID gets a fresh GUID rather than an existing tenant's ID, and Group_ID comes from
        ' frmMain's current checkbook.
        ReceiptsBindingSource.Current("Tenant_ID") = Guid.NewGuid
        ReceiptsBindingSource.Current("Property_ID") = frmMain.PropertyBindingSource.Current("ID")
        ReceiptsBindingSource.Current("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")
        ReceiptsBindingSource.Current("Poststatus") = 0
        Entry_DateTextBox.Text = gPostingDate
        TChargeDataGridView.Rows.Clear()
        ' This is an exact match on "Tenant Receipt". Cancel is enabled
        ' only for types containing "Miscellaneous".
        If StrType = "Tenant Receipt" Then
            ' TotalDistributed works out the balance from the freshly cleared grid and sets the
            ' Save buttons accordingly.
            UpdateFormat()
            TotalDistributed()

            btnCancel.Enabled = False
        ElseIf StrType.Contains("Miscellaneous") Then
            btnCancel.Enabled = True
        End If
        ' The form's property filter is cleared before cmbProperty is given frmMain's current
        ' property name.
        PropertyBindingSource.RemoveFilter()
        cmbProperty.Text = frmMain.PropertyBindingSource.Current("Property_Name")
        ' Short-term tenant receipts start with blank address and city boxes.
        If StrType = "Short Term Tenant Receipt" Then
            AddressTextBox.Text = ""
            CityTextBox.Text = ""
        ElseIf StrType = "Miscellaneous Receipt" Then

        End If
        txtSearch.Focus()
        StartNewRunning = False
    End Sub

    ''' <summary>
    ''' Sums what has been distributed and compares it with the check amount. The sum takes the
    ''' grid's "received" column for Tenant or Member receipts, then the deposits when their group
    ''' is visible, then the other amount and taxes. Save is enabled only when the rounded
    ''' difference is zero. Any exception ends the run quietly, and bInTotal is cleared after the
    ''' Try, so a call made while a run is active returns at once.
    ''' </summary>
    Private Sub TotalDistributed()
        Static bInTotal As Boolean
        Dim Dist As Decimal
        Dim Diff As Decimal
        If bLoad Then Exit Sub
        If bInTotal Then Exit Sub
        bInTotal = True
        Try

            Dim intRow As Integer

            Dist = 0
            With Me
                If .ToolStripTextBox2.Text = "Tenant Receipt" Or .ToolStripTextBox2.Text = "Member Receipt" Then
                    For intRow = 0 To .TChargeDataGridView.RowCount - 1
                        ' Non-numeric cells, including empty ones, are skipped.
                        If IsNumeric(.TChargeDataGridView.Rows.Item(intRow).Cells.Item("received").Value) Then
                            Dist += .TChargeDataGridView.Rows.Item(intRow).Cells.Item("received").Value
                        End If
                    Next
                    ' TextBox6 shows only the grid total, before deposits, other amount and taxes
                    ' are added.
                    .TextBox6.Text = Dist.ToString("c2")
                    If IsNumeric(.TextBox6.Text) Then
                    End If
                End If
                If .gbDeposits.Visible Then
                    ' Blank or non-numeric deposit text counts as zero.
                    Dist += AmountOf(.Last_Mo_DepositTextBox.Text)
                    Dist += AmountOf(Cleaning_DepositTextBox.Text)
                    Dist += AmountOf(Security_DepositTextBox.Text)
                End If
                Dist += AmountOf(.Other_AmtTextBox.Text)
                If IsNumeric(.txtTaxes.Text) Then
                    Dist += CDec(.txtTaxes.Text)
                End If
                ' Diff is the check amount minus everything distributed, and stays 0 when the
                ' check box isn't numeric. Example: check 500, grid 450, other 50 gives Diff 0 and
                ' "Balance". Check 500 with 520 distributed gives Diff −20 and the "spread more"
                ' message.
                .TextBox1.Text = .Check_AmtTextBox.Text
                .TextBox2.Text = Dist.ToString("c2")
                .TextBox4.Text = Dist.ToString("c2")
                Diff = 0
                If IsNumeric(.TextBox1.Text) Then
                    Diff = CDec(.TextBox1.Text) - Dist
                End If
                .TextBox3.Text = Diff.ToString("c2")
                ' Short-term types also enter here because their names contain "Tenant" or
                ' "Member", though their grid is not summed above. Miscellaneous and vendor types
                ' leave the labels and Save buttons untouched.
                If .ToolStripTextBox2.Text.Contains("Member") Or .ToolStripTextBox2.Text.Contains("Tenant") Then
                    If Diff = 0.0 Then
                        .lblNot.Text = ""
                        .lblBalance.Text = "Balance"
                        .lblBalance.BackColor = SystemColors.ActiveCaption
                        .lblBalance.ForeColor = Color.Black
                        .TextBox2.ForeColor = Color.Black
                        .lblNot.Visible = False
                    Else
                        .lblBalance.Text = "Out of Balance"
                        .lblBalance.BackColor = Color.Red
                        .lblBalance.ForeColor = Color.White
                        ' Repaints the form at once so the red "Out of Balance" label shows before
                        ' the remaining colour changes.
                        Me.Refresh()
                        .TextBox2.ForeColor = Color.Red
                        .TextBox3.ForeColor = .TextBox2.ForeColor
                        If Diff < 0 Then
                            .lblNot.Text = "You have spread more than the amount received. Please correct below."
                        Else
                            .lblNot.Text = "You have not spread all the amount received. Please correct below."
                        End If
                        .lblNot.Visible = True
                    End If
                    ' Save is gated on the cents-rounded text in TextBox3, not on Diff. So a
                    ' difference under half a cent still shows "Out of Balance" but allows
                    ' saving. Example: Check 100.00, spread 99.999 gives "$0.00" and Save on.
                    Me.ReceiptsBindingNavigatorSaveItem.Enabled = (CDec(Me.TextBox3.Text) = 0)
                    ' Save-and-new always follows the plain Save button's state.
                    Me.btnSaveAndNew.Enabled = Me.ReceiptsBindingNavigatorSaveItem.Enabled
                    .TextBox3.ForeColor = .TextBox2.ForeColor
                    .Label4.ForeColor = .TextBox2.ForeColor
                    .Label5.ForeColor = .TextBox2.ForeColor
                End If
            End With

        Catch ex As Exception

        End Try

        bInTotal = False
    End Sub

    ''' <summary>
    ''' Blank or non-numeric text counts as zero instead of failing CDec.
    ''' </summary>
    Private Function AmountOf(ByVal s As String) As Decimal
        If IsNumeric(s) Then Return CDec(s)
        Return 0
    End Function

    Private Sub ReceiptsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsBindingNavigatorSaveItem.Click
        If IsNew = True Then
            ' A new receipt is written only when the duplicate check returns True, and the form is
            ' then closed. On False nothing is written and the form stays open.
            If CheckForDuplicates() = True Then
                WriteNewReceipts()
                Me.Close()
            End If
        Else
            ' Existing receipts are updated without the duplicate check, and the form stays open.
            WriteUpdateReceipts()
        End If
    End Sub

    Private Sub Receipts_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The toolbar is restyled on the first activation and when the menu check differs from
        ' the last applied state.
        Static bShowLabels As Boolean
        Static bFirst As Boolean = True
        ' Height is 525 with labels shown and 500 without, plus 25 when gSize.FontSmall is False.
        ' Example: labels on with the larger font gives 550.
        If bFirst OrElse Not bShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bFirst = False
            bShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
            For Each Item In Me.ReceiptsBindingNavigator.Items
                ' Only items whose runtime type is exactly ToolStripButton are restyled; other
                ' toolbar items keep their style.
                If Item.GetType().Name = "ToolStripButton" Then
                    If bShowLabels Then
                        Item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Else
                        Item.DisplayStyle = ToolStripItemDisplayStyle.Image
                    End If
                End If
            Next
            Dim iValue As Integer
            If bShowLabels Then
                iValue = 525
            Else
                iValue = 500
            End If

            If Not gSize.FontSmall Then
                iValue = iValue + 25
            End If
            Me.Height = iValue
        End If
    End Sub

    Private Sub frmReceipts_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        Return
    End Sub

    Private Sub Receipts_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter

    End Sub


    Private Sub Receipts_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FontChanged
        Return
    End Sub

    Private Sub Receipts_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ForeColorChanged

    End Sub

    Private Sub frmReceipts_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono validates every bound box on closing (.NET the active one), and one it can't read
        ' back would cancel the close.
        e.Cancel = False
        ' Hiding is wrapped so a failure there still lets EnableMenus run on frmMain.
        Try
            Me.Hide()
        Catch ex As Exception
        End Try
        frmMain.EnableMenus()
    End Sub

    Private Sub frmReceipts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub
End Class
