' Handles the check-entry form's grid clicks, buttons and printing, feeding payee details and
' expense lines into UsrCheckItems2 and saving check changes through the table adapters. Choosing
' a work order or a vendor moves VendorBindingSource (and, for work orders, PropertyBindingSource)
' to the matching record, fills the payee text boxes, and adds a line to UsrCheckItems2, whose
' TotalChanged event then rewrites the check amount. Voiding and deleting act on
' ChecksBindingSource.Current and push the Checks and CheckItems tables back to the database. The
' owner and management panels run their disbursement calculations only on OK. The printing
' handlers share the currentitem counter, which must be reset before each print run.
Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form

    Private Sub WorkOrderDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WorkOrderDataGridView.CellClick
        Dim pos As Integer, ppos As Integer
        Dim expenseacct As Long = 0, expenseamt As Decimal = 0

        ' Looks up the clicked work order's vendor by ID. Nothing on the form changes unless both
        ' the vendor and the work order's property are found, because all updates sit inside the
        ' property branch.
        pos = VendorBindingSource.Find("ID", WorkOrderBindingSource.Current("Vendor_ID"))
        If pos > -1 Then
            'ok We have a working Vendor.We show it on the top of the form
            'Now What about the property... That is where we need some work 

            ppos = PropertyBindingSource.Find("ID", WorkOrderBindingSource.Current("Property_ID"))
            If ppos > -1 Then
                Dim occ As String = ""
                Dim propname As String
                ' The property row is made current only to read its name, which goes on the
                ' expense line together with the unit number (blank when Unit_nbr is null).
                PropertyBindingSource.Position = ppos
                propname = PropertyBindingSource.Current("property_name")
                If Not IsDBNull(WorkOrderBindingSource.Current("Unit_nbr")) Then
                    occ = WorkOrderBindingSource.Current("Unit_nbr")
                End If

                VendorBindingSource.Position = pos
                Vendor_NameTextBox1.Text = VendorBindingSource.Current("Vendor_name")
                ' Each address field is checked for DBNull because assigning DBNull to a TextBox's
                ' Text would fail; null columns become empty strings.
                If Not IsDBNull(VendorBindingSource.Current("Address")) Then
                    Vendor_Addr1TextBox.Text = VendorBindingSource.Current("Address")
                Else
                    Vendor_Addr1TextBox.Text = ""
                End If

                If Not IsDBNull(VendorBindingSource.Current("Address2")) Then
                    Vendor_Addr2TextBox.Text = VendorBindingSource.Current("Address2")
                Else
                    Vendor_Addr2TextBox.Text = ""
                End If

                ' City and state are shown only when both are present, so a vendor with a city but
                ' no state gets an empty city/state box rather than a half-filled one.
                If Not IsDBNull(VendorBindingSource.Current("City")) And Not IsDBNull(VendorBindingSource.Current("State")) Then
                    Vendor_CityStateTextBox.Text = VendorBindingSource.Current("City") & ", " & VendorBindingSource.Current("State")
                Else
                    Vendor_CityStateTextBox.Text = ""
                End If

                If Not IsDBNull(VendorBindingSource.Current("Zip_Code")) Then
                    Vendor_ZipTextBox.Text = VendorBindingSource.Current("Zip_Code")
                Else
                    Vendor_ZipTextBox.Text = ""
                End If

                MemoTextBox.Text = "Work Order #" & WorkOrderBindingSource.Current("WO_nbr").ToString
                ' Stores the work order number on the check record itself as well as in the memo,
                ' linking the check to its work order.
                ChecksBindingSource.Current("WO_Number") = WorkOrderBindingSource.Current("WO_nbr")
                expenseacct = 0
                ' Missing GL account or estimated cost fall back to 0. For example, work order 57
                ' with a null Est_Cost adds the line "Work Order #57" for 0.00 against account 0.
                If Not IsDBNull(WorkOrderBindingSource.Current("GL_Account")) Then
                    expenseacct = WorkOrderBindingSource.Current("GL_Account")
                End If

                expenseamt = 0
                If Not IsDBNull(WorkOrderBindingSource.Current("Est_Cost")) Then
                    expenseamt = WorkOrderBindingSource.Current("Est_Cost")
                End If
                UsrCheckItems2.Add(expenseacct, "Work Order #" & WorkOrderBindingSource.Current("WO_nbr"), expenseamt, propname, occ)

            End If
        Else
            'ok we did not find a vendor 


        End If


    End Sub

    Private Sub WorkOrderDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WorkOrderDataGridView.CellContentClick
    End Sub

    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentClick
    End Sub

    Private Sub CheckItemsDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub UsrCheckItems2_AmountChanged(ByVal Amount As String) Handles UsrCheckItems2.AmountChanged

    End Sub
    ''' <summary>
    ''' Keeps the displayed check amount in step with the item list total, formatted as currency;
    ''' 1234.5 shows as $1,234.50 under a US culture.
    ''' </summary>
    Private Sub UsrCheckItems2_TotalChanged(ByVal TtlCheck As Decimal) Handles UsrCheckItems2.TotalChanged
        Check_AmtTextBox.Text = TtlCheck.ToString("c2")
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        DeleteRecord()
    End Sub

    ''' <summary>
    ''' OK on the owner panel: the disbursement is calculated before the panel is hidden. Button2
    ''' hides the panel without calculating.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'owner disbursement
        CalculateOwnerDisbursement()
        pnlOwner.Visible = False

    End Sub

    Private Sub Button2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        pnlOwner.Visible = False
    End Sub

    Private Sub Owner_PropertyDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Owner_PropertyDataGridView.CellContentClick

    End Sub

    Private Sub Owner_PropertyDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Owner_PropertyDataGridView.CellFormatting

        ' Column 2 holds a percentage stored as a whole number, so it is divided by 100 before
        ' "p2" formatting; a stored 12.5 displays as 12.50%.
        If e.ColumnIndex = 2 Then
            If Not IsDBNull(e.Value) Then
                e.Value = (CType(e.Value, Decimal) / 100).ToString("p2")
            End If

        End If

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvManagement.CellFormatting
        ' The management grid stores percentages the same way as the owner grid (stored 12.5 shows
        ' as 12.50%). Null percentages are left blank.
        If e.ColumnIndex = 3 Then ' percent field
            If IsDBNull(e.Value) Then Exit Sub
            e.Value = (CType(e.Value, Decimal) / 100).ToString("p2")
        ElseIf e.ColumnIndex = 2 Then
            ' Column 2 shows a name for the row's mgmt_Format code in place of the raw value. Only
            ' codes 0 to 4 are mapped; any other code, or a null code, leaves the cell's value as
            ' it is.
            If Not IsDBNull(dgvManagement.Rows(e.RowIndex).Cells("mgmt_Format").Value) Then
                Select Case dgvManagement.Rows(e.RowIndex).Cells("mgmt_Format").Value
                    Case 0 : e.Value = "Amount"
                    Case 1 : e.Value = "Plus"
                    Case 2 : e.Value = "Greater"
                    Case 3 : e.Value = "Lesser"
                    Case 4 : e.Value = "Percent"
                End Select
            End If
        End If

    End Sub

    Private Sub PropertyDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PropertyDataGridView.CellContentClick

    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMgtCancel.Click
        pnlManagement.Visible = False
    End Sub

    ''' <summary>
    ''' OK on the management panel runs the calculation first and then hides the panel; btnMgtCancel
    ''' only hides it.
    ''' </summary>
    Private Sub btnMgtOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMgtOK.Click
        'Management disbursement
        CalculateManagementDisbursement()
        pnlManagement.Visible = False

    End Sub

    Private Sub dgvManagement_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvManagement.CellContentClick

    End Sub

    Private Sub UsrCheckItems2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrCheckItems2.Load

    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.Click
        My.Forms.frmMain.DisplayVendor()
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub
    Private Sub ToolStripTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyDown
        ' Enter adds the selected vendor as a new zero-amount check line. It needs both a valid
        ' Pos and a selected row, since the row's index is used as the vendor binding position.
        If e.KeyCode = Keys.Return Then
            'Vendor Search. Add vendor to check
            Dim expenseacct As String, expdesc As String
            'add vendor to check item only if the ID is valid
            If Pos > -1 And VendorDataGridView.SelectedRows.Count > 0 Then
                expdesc = ""
                VendorBindingSource.Position = VendorDataGridView.SelectedRows(0).Index
                ' The vendor's own GL account and description are used when present; without an
                ' account, the active checkbook's Expense_Low account is used.
                If Not IsDBNull(VendorYTDBindingSource.Current("GLAccount")) Then
                    expenseacct = VendorYTDBindingSource.Current("GLAccount")
                Else
                    expenseacct = My.Forms.frmMain.CheckBookBindingSource.Current("Expense_Low")
                End If
                If Not IsDBNull(VendorYTDBindingSource.Current("Description")) Then
                    expdesc = VendorYTDBindingSource.Current("Description")
                End If
                UsrCheckItems2.Add(expenseacct, expdesc, 0, "", "")

            End If
        End If

    End Sub

    ''' <summary>
    ''' Every keystroke in the search box reruns the vendor search, so the selection follows the
    ''' text as it is typed.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        FindVendor()
    End Sub
    ''' <summary>
    ''' Selects the first vendor grid row whose first cell contains the search text, ignoring case,
    ''' and stops there. The old selection is cleared first so that only one row is selected. Empty
    ''' search text matches every row, so the first row is selected.
    ''' </summary>
    Public Sub FindVendor()
        Dim i As Integer = 0, j
        Dim str As String

        j = 0
        If VendorDataGridView.SelectedRows.Count > 0 Then
            VendorDataGridView.SelectedRows.Item(0).Selected = False
        End If

        For Each vendorRow As DataGridViewRow In VendorDataGridView.Rows
            str = vendorRow.Cells(0).Value
            ' Both sides are upper-cased so that "acme" matches "ACME Supply".
            If str.ToUpper.Contains(ToolStripTextBox1.Text.ToUpper) Then
                VendorDataGridView.Rows(i).Selected = True
                j = i
                Exit For
            Else
                i += 1
            End If

        Next


    End Sub

    ''' <summary>
    ''' Only acts while bSetNew is set. Clicking a vendor then replaces any existing check lines
    ''' with a single zero-amount line for that vendor and records the vendor's ID in VendorID.
    ''' </summary>
    Private Sub VendorDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorDataGridView.CellClick
        If bSetNew Then
            Dim expenseacct As String, expdesc As String
            If UsrCheckItems2.RowCount > 0 Then UsrCheckItems2.Clear()

            ' The CurrentChanged handler is called directly so that everything it updates is
            ' refreshed before the vendor's account and description are read below.
            Me.VendorBindingSource_CurrentChanged(Nothing, Nothing)
            expdesc = ""
            ' Uses the same account fallback as the search box: the vendor's GLAccount, or else
            ' the checkbook's Expense_Low.
            If Not IsDBNull(VendorYTDBindingSource.Current("GLAccount")) Then
                expenseacct = VendorYTDBindingSource.Current("GLAccount")
            Else
                expenseacct = My.Forms.frmMain.CheckBookBindingSource.Current("Expense_Low")
            End If
            If Not IsDBNull(VendorYTDBindingSource.Current("Description")) Then
                expdesc = VendorYTDBindingSource.Current("Description")
            End If
            VendorID = VendorBindingSource.Current("id")
            UsrCheckItems2.Add(expenseacct, expdesc, 0, "", "")
        End If
        'check items have been cleared.., so cant hurt to add this check for that vendor's primary 
        'account. If this is one check per account , then we may have to do that for every vendor ::?

    End Sub

    Private Sub VendorDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorDataGridView.CellContentClick

    End Sub

    Private Sub VendorDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorDataGridView.CellDoubleClick


    End Sub

    ''' <summary>
    ''' Asks for confirmation and then either reverses or cancels the current check. Layout is
    ''' suspended before the prompt and resumed after it whether or not the user confirms.
    ''' </summary>
    Public Sub VoidCheck()
        'if this check is posted, then we had better make a reversing entry  'if printed then we can make a reversing entry Or cancel it (unprinted)
        'if paid we can put a reversing entry in the BRIDEVIK bank account, which will stand until bank reconcilliation 
        'Want to limit this to sitaution when check is nto reconciled.. 1st audit would show check removed from a reconcilliation.
        Me.SuspendLayout()
        If MsgBox("Do you want to Void this check?", vbYesNo, "Void Check") = vbYes Then
            ' A posted check is reversed only when the user has Edit_Posting rights. Its
            ' PostStatus becomes 2 and a payable reversal is posted on gPostingDate. In every
            ' other case, including a posted check when the user lacks that right, PostStatus is
            ' set to 4 with no reversal.
            If ckPost.Checked And gUser.Edit_Posting Then
                ChecksBindingSource.Current("PostStatus") = 2
                PostPayableReversal(ChecksBindingSource.Current, gPostingDate)
            Else
                ChecksBindingSource.Current("PostStatus") = 4
            End If

            ' The form is validated and the pending edit is committed before the Checks table is
            ' written, so the new PostStatus reaches the database.
            ValidateActive(Me)
            ChecksBindingSource.EndEdit()
            ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)
        End If
        Me.ResumeLayout()

    End Sub
    ''' <summary>
    ''' Permanently removes the current check and its items, but only when PostStatus is 0 or TYpe
    ''' is 3. Any other check is left untouched and the user is not prompted.
    ''' </summary>
    Public Sub DeleteRecord()
        If ChecksBindingSource.Current("PostStatus") = 0 Or ChecksBindingSource.Current("TYpe") = 3 Then
            If MsgBox("Do you want to permanently delete this check?", vbYesNo, "Delete Unposted/Unprinted Check") = vbYes Then
                Me.SuspendLayout()
                ' Removes from the item binding source each item whose Check_ID matches the check
                ' being deleted, before the check row itself is removed.
                For Each checkItemV As DataRowView In CheckItemsBindingSource
                    If checkItemV("Check_ID") = ChecksBindingSource.Current("ID") Then
                        CheckItemsBindingSource.Remove(checkItemV)
                    End If
                Next
                ChecksBindingSource.RemoveCurrent()
                'we can not post a reversal as we dont know if the check was posted
                CheckItemsBindingSource.EndEdit()
                ChecksBindingSource.EndEdit()
                ' Item rows are written before the check row, so the database receives the
                ' deletion of the child items ahead of their parent check.
                CheckItemsTableAdapter.Update(Me._2008dataDataSet.CheckItems)
                ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)
                UsrCheckItems2.Clear()
                ' Both tables are reloaded from the database after saving, and the item control is
                ' cleared, so the form no longer shows the deleted rows.
                CheckItemsTableAdapter.Fill(Me._2008dataDataSet.CheckItems)
                ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)

                Me.ResumeLayout()
            End If

        End If
    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click
        VoidCheck()
    End Sub

    Private Sub btnRev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnReprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint.Click
        ' Only checks flagged as system printed can be queued again; for any other check, Reprint
        ' does nothing.
        If ChecksBindingSource.Current("SystemPrint") Then 'allow only system printed chechs to be reprinted
            ChecksBindingSource.Current("Queued") = True
        End If

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub UsrCheckItems2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles UsrCheckItems2.Scroll

    End Sub

    Private Sub UsrCheckItems2_CurrentChanged(ByVal Current As Integer) Handles UsrCheckItems2.CurrentChanged
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click


    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        pnlProps.Visible = False
    End Sub

    ''' <summary>
    ''' The line counter is reset before printing so each run starts at the first entry of lstNoPay
    ''' rather than where the last run stopped.
    ''' </summary>
    Private Sub btnPrintProps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintProps.Click
        PrintDialog1.Document = PrintDocument1
        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            currentitem = 0
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub pnlProps_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlProps.Paint

    End Sub

    ''' <summary>
    ''' Prints the lstNoPay entries (properties with no calculated payment) under a two-line
    ''' heading, continuing from currentitem across as many pages as needed.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim yPos As Integer
        Dim linesPerPage As Single
        Dim count As Integer
        Dim leftMargin As Integer = e.PageBounds.Top
        Dim prnFont As New Font("Arial", 10, FontStyle.Regular)


        ' Print each line of the file. 
        yPos = 48 'PrintAmount.Height / 1.5


        ' MarginBounds is in hundredths of an inch. Lines are 12 units apart and start below the
        ' 60-unit heading, so only the lines that fit above the bottom margin are counted.
        linesPerPage = Math.Floor((e.MarginBounds.Bottom - (yPos + 60)) / 12)
        ' For example, a MarginBounds.Bottom of 1000 gives floor((1000 - 108) / 12) = 74 list
        ' lines on each page.
        count = 0

        ' Print each line of the file. 

        e.Graphics.DrawString(Space(10) & "BRIDEVIK 10 Management Checks: Properties without a calculated payment", prnFont, Brushes.Black, _
                                    e.PageBounds.Left, yPos)
        yPos = yPos + 12
        e.Graphics.DrawString(Space(10) & "Printed " & Now().ToShortDateString, prnFont, Brushes.Black, _
                              e.PageBounds.Left, yPos)
        yPos = yPos + 48
        ' Stops at the page's line limit or at the end of the list. currentitem persists between
        ' PrintPage calls, so the next page carries on where this one left off.
        While count < linesPerPage And currentitem < lstNoPay.Items.Count
            e.Graphics.DrawString(Space(10) & lstNoPay.Items(currentitem).ToString, prnFont, _
                                    Brushes.Black, e.PageBounds.Left, yPos)
            yPos = yPos + 12
            count += 1
            currentitem += 1

        End While
        prnFont.Dispose()

        ' If more lines exist, print another page. 
        If currentitem < lstNoPay.Items.Count Then
            ' HasMorePages makes the print system raise PrintPage again for the rest of the list.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            PrintDocument1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Ticks the checkbox in the first column of every management row; Button5 clears every row's
    ''' checkbox the same way.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'select all
        For Each dgvRow As DataGridViewRow In dgvManagement.Rows
            dgvRow.Cells(0).Value = True
        Next

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'deselect all
        For Each dgvRow As DataGridViewRow In dgvManagement.Rows
            dgvRow.Cells(0).Value = False
        Next
    End Sub

    ''' <summary>
    ''' Tabbing out of the last field of a check line adds a new item line.
    ''' </summary>
    Private Sub UsrCheckItems2_RowTabbed() Handles UsrCheckItems2.RowTabbed
        Me.Additem()
    End Sub

    ''' <summary>
    ''' The delete-item button is enabled only while the check has at least one line.
    ''' </summary>
    Public Sub EnableDelete()
        btnDeleteItem.Enabled = (UsrCheckItems2.RowCount > 0)
    End Sub

    Private Sub UsrCheckItems2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UsrCheckItems2.KeyDown

    End Sub

    Private Sub UsrCheckItems2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UsrCheckItems2.KeyUp
    End Sub

    Private Sub Print_Acct_NbrLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid from showing its default error dialog when a cell value
    ''' cannot be displayed or committed.
    ''' </summary>
    Private Sub ChecksDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ChecksDataGridView.DataError

        Try

        Catch ex As Exception

        End Try
    End Sub
End Class
