' Event handlers for the receipts form's tenant picker and receipt entry area. The tenant grid and
' the tenant tree are kept in step by matching the current tenant's DisplayName against the text
' of tree nodes, and the match is stored in the form-level tnode. Amount and check edits hide the
' spread panel and re-run EnableRecieving, while tax and total edits funnel into TotalDistributed.
' UpdateTreeview rewrites a tenant node's balance text after a receipt, subtracting the amount
' when ckPost is checked and otherwise marking the node with an asterisk.
Option Explicit On

Imports BRIDEVIK.Datasets
Imports System.Data.OleDb
Imports BRIDEVIK.General.UserDefined
Imports System.Math
Imports Microsoft.Office.Interop
Imports BRIDEVIK.General
Imports BRIDEVIK.General.Printing

Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    Private Sub UsrAcct1_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct1.ValueChanged

    End Sub

    Private Sub UsrAcct2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct2.Load

    End Sub

    Private Sub UsrAcct2_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct2.ValueChanged

    End Sub

    Private Sub UsrAcct3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct3.Load

    End Sub

    Private Sub UsrAcct3_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct3.ValueChanged

    End Sub

    Private Sub cmbStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.Click

    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        ' Changing the status choice re-applies the receipt filter straight away.
        Call UpdateFilter()

    End Sub

    Private Sub SplitContainer3_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer3.Paint


    End Sub

    Private Sub ckPost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckPost.CheckedChanged


    End Sub


    ''' <summary>
    ''' Prints the receipt that is current in ReceiptsBindingSource, passing its ID column value.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintReceipts.Click
        '' Calls the Print Tenant Receipt in Reports
        frmReports.PrintTenantReceipt(ReceiptsBindingSource.Current.Item("ID"))
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' After the delete, both tables are reloaded from the database so the grids and the local
        ' dataset show neither the receipt nor its items.
        DeleteReceipts(ReceiptsBindingSource.Current.Item("ID"))
        ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
    End Sub

    ''' <summary>
    ''' For a new receipt, a negative amount such as "-5" is reset to "$0.00" and focus goes back to
    ''' the box, and non-numeric text such as "abc" leaves before the spread panel or receiving
    ''' state change. For an existing receipt these checks are skipped.
    ''' </summary>
    Private Sub Check_AmtTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_AmtTextBox.Validated
        ''
        '' If you are creating a new receipt check to make sure that the value is not less than 0
        '' If the value is then notify user that it cannot be less than 0
        ''
        If IsNew = True Then
            If IsNumeric(Check_AmtTextBox.Text) = True Then
                If CDec(Check_AmtTextBox.Text) < 0 Then
                    MsgBox("Receipts cannot be written for less than zero.", vbOKOnly, "New Receipt")
                    Check_AmtTextBox.Text = "$0.00"
                    Check_AmtTextBox.Focus()
                End If
            End If
            ' Runs after any reset, so text replaced with "$0.00" is checked again here.
            If IsNumeric(Check_AmtTextBox.Text) = False Then
                Exit Sub
            End If
        End If

        pnlSpread.Visible = False
        EnableRecieving()
    End Sub

    Private Sub lblBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBalance.Click

    End Sub

    ''' <summary>
    ''' The empty handler takes the DataError event, so the grid does not show its default error
    ''' dialog for bad cell values.
    ''' </summary>
    Private Sub ReceiptsDataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ReceiptsDataGridView1.DataError
        Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes vendor grid data errors so the default error dialog is not shown.
    ''' </summary>
    Private Sub VendorDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles VendorDataGridView.DataError
        Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Takes receipts grid data errors so the default error dialog is not shown.
    ''' </summary>
    Private Sub ReceiptsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ReceiptsDataGridView.DataError
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReceiptsDataGridView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ReceiptsDataGridView.KeyDown

    End Sub

    ''' <summary>
    ''' Shows the tree and selects the first child of a root node whose text contains the current
    ''' tenant's DisplayName, ignoring case. For example, "Smith" also matches "Smithson". Unlike a
    ''' grid cell click, this does not call SelectTenant.
    ''' </summary>
    Private Sub btnTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTree.Click
        btnTable.Checked = Not (btnTree.Checked)
        TreeView1.Visible = True
        TenantDataGrid.Visible = False
        If TenantPickerBindingSource.Current IsNot Nothing Then
            Dim xname As String = TenantPickerBindingSource.Current.Item("DisplayName")
            For Each n As TreeNode In TreeView1.Nodes
                For Each t As TreeNode In n.Nodes
                    If t.Text.ToUpper.Contains(xname.ToUpper) Then
                        tnode = t
                        TreeView1.SelectedNode() = t
                        TreeView1.Select()
                        Exit Sub
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub btnTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTable.Click
        btnTree.Checked = Not (btnTable.Checked)
        TreeView1.Visible = False
        TenantDataGrid.Visible = True
        ' Only acts when the grid reports a selected row.
        If TenantDataGrid.SelectedRows.Count > 0 Then
            If TenantDataGrid.SelectedRows.Item(0) Is Nothing Then
                TenantDataGrid.Rows(0).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Looks through second-level and then third-level nodes for the current tenant's name. On a
    ''' third-level match, tnode and the tree selection point to that node, but SelectTenant is
    ''' given its parent t.
    ''' </summary>
    Private Sub TenantDataGrid_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGrid.CellClick
        If TenantPickerBindingSource.Current IsNot Nothing Then

            Dim xname As String = TenantPickerBindingSource.Current.Item("DisplayName")

            For Each n As TreeNode In TreeView1.Nodes
                For Each t As TreeNode In n.Nodes
                    If t.Text.ToUpper.Contains(xname.ToUpper) Then
                        tnode = t
                        TreeView1.SelectedNode() = t
                        TreeView1.Select()
                        SelectTenant(t)
                        Exit Sub
                    End If
                    For Each tt As TreeNode In t.Nodes
                        If tt.Text.ToUpper.Contains(xname.ToUpper) Then
                            tnode = tt
                            TreeView1.SelectedNode() = tt
                            TreeView1.Select()
                            SelectTenant(t)
                            Exit Sub
                        End If

                    Next
                Next
            Next
        End If
    End Sub



    Private Sub TenantDataGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGrid.CellContentClick

    End Sub

    ''' <summary>
    ''' Only e.Value is replaced, so the cell shows the property name while the bound TenPropID data
    ''' stays as it is. This lookup runs each time a TenProp cell is formatted.
    ''' </summary>
    Private Sub TenantDataGrid_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TenantDataGrid.CellFormatting
        ''
        '' this checks to see if the columnIndex name is equal to "TenProp" if so
        '' then it takes the information from TenPropID and matches the propertyname to the TenPropID.
        '' It then makes the information update in the TenProp instead of showing the TenPropID column.
        '' 

        If (TenantDataGrid.Columns(e.ColumnIndex).Name = "TenProp") Then
            Dim tid As String = TenantDataGrid.Rows(e.RowIndex).Cells("TenPropID").Value.ToString()
            Dim tname As String = FindPropertyname(tid)

            e.Value = tname
        End If
    End Sub

    ''' <summary>
    ''' Does nothing for an empty ID or when the tree is hidden. Root nodes are matched by Name and
    ''' their children by Tag against the ID's string form.
    ''' </summary>
    Private Sub UpdateTreeview(ByVal RID As System.Guid, ByVal Amt As Decimal)
        If RID = System.Guid.Empty Then

        Else


            If Me.TreeView1.Visible = False Then
                Exit Sub
            End If


            If Not RID = Guid.Empty Then
                Dim tnode As TreeNode = Nothing
                Dim sid As String = RID.ToString

                For Each n As TreeNode In Me.TreeView1.Nodes
                    If n.Name = sid Then
                        tnode = n
                        Exit For
                    End If
                    For Each t As TreeNode In n.Nodes

                        If t.Tag = sid Then
                            tnode = t
                            ' Leaves only the child loop, so the search carries on through the
                            ' remaining root nodes.
                            Exit For
                        End If
                    Next
                Next
                If tnode IsNot Nothing Then
                    ' Node text is expected as "name - amount - rest". For "Smith - $100.00 - Unit
                    ' 4", i is 6 and nextloc is 16 (1-based). preChar becomes "Smith -", the
                    ' amount slice is " $100.00 ", and PostChar is " Unit 4".
                    Dim i = InStr(tnode.Text, " - ")
                    Dim nextloc = InStr(i + 1, tnode.Text, " - ")
                    If i > 0 Then
                        Dim preChar As String = tnode.Text.Substring(0, i + 1)
                        Dim PostChar As String = tnode.Text.Substring(nextloc + 1)
                        If ckPost.Checked Then
                            Dim ntamt As Decimal = CDec(tnode.Text.Substring(i + 1, (nextloc - i - 1)))
                            ' Continuing the example with Amt 25, the node becomes "Smith - $75.00
                            ' - Unit 4" (currency text follows the current culture).
                            ntamt = ntamt - Amt
                            tnode.Text = preChar & " " & ntamt.ToString("c2").Trim & " - " + PostChar.Trim()
                        Else
                            ' When the receipt is not posted, the balance is left alone and an
                            ' asterisk marks the node instead.
                            tnode.Text = tnode.Text.Trim() + "*"
                        End If

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Check_NbrTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_NbrTextBox.Validated
        ' A new check number may change whether receiving can be enabled.
        EnableRecieving()
    End Sub 'Check_NbrTextBox_Validated

    Private Sub chkTax_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTax.Validated

        ' Recomputes the distributed total when the tax box loses focus.
        TotalDistributed()

    End Sub

    Private Sub Other_AmtTextBox_Validated1(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Recomputes the distributed total after the other-amount box is validated.
        TotalDistributed()

    End Sub

    Private Sub txtTaxes_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Recomputes the distributed total on each change of tax text.
        TotalDistributed()

    End Sub

    Private Sub nudTaxes_ValueChanged1(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Tenant and member receipts take their tax base from TextBox6, and other receipt types
        ' take it from Other_AmtTextBox. For example, a base of 200 at 7.5 gives 15, shown as
        ' currency. A non-numeric base leaves txtTaxes unchanged.
        If ToolStripTextBox2.Text = "Tenant Receipt" Or ToolStripTextBox2.Text = "Member Receipt" Then

            If IsNumeric(TextBox6.Text) Then

                txtTaxes.Text = (CDec(TextBox6.Text) * (nudTaxes.Value / 100)).ToString("C2")

            End If

        Else

            If IsNumeric(Other_AmtTextBox.Text) Then

                txtTaxes.Text = (CDec(Other_AmtTextBox.Text) * (nudTaxes.Value / 100)).ToString("C2")

            End If

        End If


    End Sub
    ''' <summary>
    ''' Finds the first vendor whose name contains the given text, ignoring case, then moves
    ''' Position with Find on that exact name. If several vendors share that exact name, the first
    ''' one becomes current. Any exception, including a Nothing Name, is swallowed and Position
    ''' stays where it was.
    ''' </summary>
    Public Sub SearchVendor(ByVal Name As String)
        Try
            For Each drv As System.Data.DataRowView In VendorBindingSource
                If drv("Vendor_Name").ToString.ToUpper.Contains(Name.ToUpper) Then
                    VendorBindingSource.Position = VendorBindingSource.Find("vendor_Name", drv("Vendor_Name"))
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub


    Private Sub GroupBox3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox3.Paint

    End Sub

    Private Sub GroupBox3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.Resize
        ' For tenant and member receipts, the charge grid is stretched down to the top of
        ' TableLayoutPanel1 whenever the group box resizes.
        If lblType.Text = "Tenant Receipt" Or lblType.Text = "Member Receipt" Then
            TChargeDataGridView.Height = TableLayoutPanel1.Top - TChargeDataGridView.Top

        End If
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlSpread.Paint

    End Sub

    Private Sub btnSpread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpread.Click
        ' Spreads the received amount over the current tenant's record, then hides the panel.
        SpreadAmountReceived(TenantBindingSource.Current, True)
        pnlSpread.Visible = False
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' A numeric, nonzero value hides the spread panel, while "0", blank or non-numeric text
        ' keeps it as it is. This handler can only hide the panel, never show it.
        Dim showSpreadSheet As Boolean = True
        If DBNull.Value.Equals(TextBox4.Text) = False Then
            If IsNumeric(TextBox4.Text) = True Then
                If CDec(TextBox4.Text) <> 0 Then
                    showSpreadSheet = False
                End If
            End If
        End If
        If pnlSpread.Visible = True Then
            pnlSpread.Visible = showSpreadSheet
        End If

    End Sub

End Class
