' Builds a tree of the current checkbook group's properties, units and active tenants, and fills a
' new check from a chosen invoice. FillTree filters three binding sources by the group ID from
' frmMain's current checkbook row. It then adds property root nodes, unit child nodes and tenant
' names, each keyed by its ID. Changing the current invoice refilters the invoice item source, and
' a click on the invoice grid reads that filtered list. When bSetNew is set, that click copies
' vendor details and loads each item's unpaid balance into UsrCheckItems2, and an account change
' starts a new disbursement.
Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns TenantBindingSource.Count taken right after filtering, so tenants whose property or
    ''' unit has no node still count; a call that is skipped returns 0, the Integer default.
    ''' </summary>
    Public Function FillTree() As Integer

        ' A Static local keeps its value between calls, so a call made while an earlier one is
        ' still running skips all the work.
        Static InCallFillTree As Boolean = False

        Dim GroupID As Guid
        Dim PropertyID As String
        Dim UnitID As String
        Dim PersonID As String
        Dim PropertyName As String
        Dim UnitName As String
        Dim DisplayName As String
        Dim h, i, s As Object
        Dim Units As BRIDEVIK._2008dataDataSet.UnitRow
        Dim Person As BRIDEVIK._2008dataDataSet.TenantRow
        Dim Prop As BRIDEVIK._2008dataDataSet.PropertyRow


        If InCallFillTree Then
            'don't allow this more than once at a time

        Else
            InCallFillTree = True
            ' The Guid's string form is quoted inside each of the three filter expressions below.
            GroupID = frmMain.CheckBookBindingSource.Current("ID")

            ' Initing stays True while the tree is rebuilt and is reset just before the return.
            Initing = True
            TreeView1.Nodes.Clear()
            PropertyBindingSource.Sort = "Property_Name ASC"
            PropertyBindingSource.Filter = "Group_ID ='" & GroupID.ToString & "'"
            ' Tenants are further limited to status = 0, so any other status is left out of both
            ' the tree and the returned count.
            TenantBindingSource.Filter = "Group_ID ='" & GroupID.ToString & "' and status = 0"
            UnitBindingSource.Filter = "Group_ID ='" & GroupID.ToString & "'"

            'add a root node for each Property
            For Each drv As DataRowView In PropertyBindingSource
                PropertyID = drv("ID").ToString
                PropertyName = drv("Property_Name").ToString

                With TreeView1.Nodes
                    ' The property ID is the node key, so the later Nodes(PropertyID) lookups find
                    ' this node by key.
                    .Add(PropertyID, PropertyName)
                End With

                TreeView1.Nodes(PropertyID).Expand()
            Next drv

            Dim r As DataRowView
            UnitBindingSource.Sort = "Unit_Nbr Asc"
            UnitBindingSource.MoveFirst()
            For Each r In UnitBindingSource
                UnitName = r("Unit_Nbr").ToString()
                PropertyID = r("Property_Id").ToString
                UnitID = r("ID").ToString

                ' Looking up an unknown key returns Nothing, so a unit whose property has no root
                ' node is skipped.
                If Not (TreeView1.Nodes(PropertyID) Is Nothing) Then
                    With TreeView1.Nodes(PropertyID)
                        ' Because units were sorted by Unit_Nbr first, the unit nodes under each
                        ' property appear in unit-number order.
                        .Nodes.Add(UnitID, UnitName)
                        .Expand()
                    End With
                End If
            Next

            Dim person_cnt As Integer

            TenantBindingSource.Sort = "Unit_Nbr ASC"
            TenantBindingSource.MoveFirst()
            person_cnt = TenantBindingSource.Count
            For Each r In TenantBindingSource
                PropertyID = r("Property_Id").ToString
                UnitID = r("Unit_Id").ToString

                PersonID = r("ID").ToString

                ' In Visual Basic, comparing a String with Nothing treats Nothing as an empty
                ' string, so rows with an empty ID are skipped.
                If PersonID <> Nothing Then
                    If Not IsDBNull(r.Item("DisplayName")) Then
                        DisplayName = r.Item("DisplayName").ToString.Trim
                    Else
                        DisplayName = "Unknown"
                    End If

                    If Not IsNothing(TreeView1.Nodes(PropertyID)) Then
                        If Not IsNothing(TreeView1.Nodes(PropertyID).Nodes(UnitID)) Then
                            ' The first tenant found for a unit is shown in the unit's own text,
                            ' with its ID in Tag, and later tenants become child nodes. For
                            ' example, unit 101 with tenants A then B shows as "101 - A" with a
                            ' child node B.
                            If IsNothing(TreeView1.Nodes(PropertyID).Nodes(UnitID).Tag) Then
                                With TreeView1.Nodes(PropertyID).Nodes(UnitID)
                                    .Text &= " - " & DisplayName
                                    .Tag = PersonID
                                    ' Any non-blank Alert value colours the node red.
                                    If r("Alert").ToString.Trim.Length > 0 Then
                                        .ForeColor = Color.Red
                                    End If
                                End With
                            Else
                                With TreeView1.Nodes(PropertyID).Nodes(UnitID)
                                    .Nodes.Add(PersonID, DisplayName)
                                    If r("Alert").ToString.Trim.Length > 0 Then
                                        .Nodes(PersonID).ForeColor = Color.Red
                                    End If
                                    .Expand()
                                End With
                            End If
                        Else ' It is possible for the tenant to move to a unit not owned by this customer so we have to look by ID
                            ' The tenant becomes a top-level node keyed by its own ID, beside the
                            ' property roots.
                            TreeView1.Nodes.Add(PersonID, DisplayName)
                        End If
                    End If
                End If
            Next

            Refresh()
            InCallFillTree = False
            Initing = False
            Return person_cnt
        End If
    End Function

    Private Sub RectangleShape1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles RectangleShape1.Paint

    End Sub

    ''' <summary>
    ''' Keeps RectangleShape3 inset by 5 on every side, so an outer shape of 200 by 100 gives an
    ''' inner one of 190 by 90 at (5, 5).
    ''' </summary>
    Private Sub RectangleShape1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape1.Resize
        With RectangleShape3
            .Left = 5
            .Width = RectangleShape1.Width - 10
            .Top = 5
            .Height = RectangleShape1.Height - 10
        End With
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

    End Sub

    Private Sub InvoicesDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellClick
        If bSetNew Then
            Dim Amt, AmtPaid As Decimal
            Dim Prop_Name, Unit_Nbr As String
            Dim Account As String
            Dim Descrip As String


            ' Clears the earlier items so that clicking another invoice replaces the list instead
            ' of adding to it.
            If UsrCheckItems2.RowCount > 0 Then UsrCheckItems2.Clear()
            ' With no vendor ID, the boxes are blanked and then filled only from the invoice's
            ' non-null vendor columns, and the account box stays blank.
            If IsDBNull(InvoicesBindingSource.Current("Vendor_id")) Then
                Vendor_NameTextBox1.Text = ""
                Vendor_Addr1TextBox.Text = ""
                Vendor_Addr2TextBox.Text = ""
                Vendor_CityStateTextBox.Text = ""
                Vendor_ZipTextBox.Text = ""
                Vendor_AccountTextBox.Text = ""

                If Not IsDBNull(InvoicesBindingSource.Current("Vendor_Name")) Then _
                   Vendor_NameTextBox1.Text = InvoicesBindingSource.Current("Vendor_Name")
                If Not IsDBNull(InvoicesBindingSource.Current("Vendor_Addr1")) Then _
                   Vendor_Addr1TextBox.Text = InvoicesBindingSource.Current("Vendor_Addr1")
                If Not IsDBNull(InvoicesBindingSource.Current("Vendor_Addr2")) Then _
                   Vendor_Addr2TextBox.Text = InvoicesBindingSource.Current("Vendor_Addr2")
                If Not IsDBNull(InvoicesBindingSource.Current("Vendor_CityState")) Then _
                   Vendor_CityStateTextBox.Text = InvoicesBindingSource.Current("Vendor_CityState")
                If Not IsDBNull(InvoicesBindingSource.Current("Vendor_Zip")) Then _
                   Vendor_ZipTextBox.Text = InvoicesBindingSource.Current("Vendor_Zip")
            Else
                VendorID = InvoicesBindingSource.Current("Vendor_id")
                ' Moves the vendor source to the row whose ID matches, then calls its
                ' CurrentChanged handler directly so its work runs for that row.
                VendorBindingSource.Position = VendorBindingSource.Find("ID", VendorID)

                VendorBindingSource_CurrentChanged(Nothing, Nothing)
                ' The check is linked to the invoice ID only in this branch, where the invoice has
                ' a vendor ID.
                ChecksBindingSource.Current("Invoice_ID") = InvoicesBindingSource.Current("ID")
            End If
            Descrip = ""
            For Each r As DataRowView In InvoiceItemsBindingSource
                Account = ""
                Descrip = ""

                Amt = 0 : AmtPaid = 0
                Prop_Name = "" : Unit_Nbr = ""

                If Not IsDBNull(r("Account")) Then
                    Account = r("Account")
                Else
                    ' An item with no account falls back to the checkbook's Expense_Low value.
                    Account = frmMain.CheckBookBindingSource.Current("Expense_Low")
                End If

                If Not IsDBNull(r("Description")) Then _
                    Descrip = r("Description")

                If Not IsDBNull(r("Amt")) Then _
                    Amt = r("Amt")

                If Not IsDBNull(r("Amount_Paid")) Then _
                    AmtPaid = r("Amount_Paid")

                If Not IsDBNull(r("Property_Name")) Then _
                    Prop_Name = r("Property_Name")
                If Not IsDBNull(r("Unit_Nbr")) Then _
                    Unit_Nbr = r("Unit_Nbr")

                ' Each line carries the unpaid balance, never below zero: Amt 150 and paid 40
                ' gives 110, while Amt 150 and paid 200 gives 0.
                UsrCheckItems2.Add(Account, Descrip, Max(0, Amt - AmtPaid), Prop_Name, Unit_Nbr)
            Next
            ' The memo and the check's Invoice_Number both come from the invoice's Invoice_nbr.
            MemoTextBox.Text = "Invoice #" & InvoicesBindingSource.Current("Invoice_nbr").ToString
            ChecksBindingSource.Current("Invoice_Number") = InvoicesBindingSource.Current("Invoice_nbr")
        End If

    End Sub

    Private Sub InvoicesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellContentClick

    End Sub

    Private Sub InvoicesDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicesDataGridView.Click

    End Sub

    Private Sub InvoicesBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicesBindingSource.CurrentChanged
        ' Returns without changing the filter when no invoice is current. The item list may be
        ' empty, as it is after an invoice with no items.
        If InvoicesBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        ' This filter decides which items the cell-click loop reads for the current invoice.
        InvoiceItemsBindingSource.Filter = "Invoice_ID ='" & InvoicesBindingSource.Current("ID").ToString & "'"

    End Sub

    Private Sub UsrAcct1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsrAcct1.Validated

    End Sub

    Private Sub Check_NbrTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_NbrTextBox.Validated
    End Sub

    Private Sub UsrAcct1_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct1.ValueChanged
        ' Only a form opened for a new check starts one; editing keeps the checks listed.
        If bSetNew Then StartNewDisbursement(ComboBox1.Text)
    End Sub
End Class
