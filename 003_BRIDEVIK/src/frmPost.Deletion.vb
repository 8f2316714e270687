' Lets the user permanently delete, select, clear and post the unposted transactions shown on the
' posting form. The string field NewType picks which grid, binding source and table adapter each
' routine works on. Deleting and posting follow the same path: collect the IDs of the grid rows
' whose Post checkbox is ticked, remove the binding source filter, locate each ID with Find,
' remove the matching row, then save with the table adapter's Update, reload with Fill and put the
' saved filter back. PostGridMiscD passes each selected journal row to PostCashMiscD and drops the
' row only when that call returns True.
Imports System.Data.Common
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports excel = Microsoft.Office.Interop.Excel
Imports outlook = Microsoft.Office.Interop.Outlook
Partial Public Class frmPost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch acts only after the user answers Yes. If no row is ticked, the removal loop runs
    ''' zero times, but Update and Fill still run.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'Permanently delete unpost transactions; no reversing entries 
        Dim selectedRow(), RefNum As String
        Dim HdrPrint As Boolean
        Dim RowCount As Integer
        Me.Cursor = Cursors.WaitCursor
        ' DoEvents lets the wait cursor appear before the loops below keep the UI thread busy.
        My.Application.DoEvents()

        ' A NewType with no matching case does nothing except restore the cursor.
        Select Case NewType
            Case "MiscD" 'Transactions-->Miscellaneous Disbursements; Banking-->Journal Entries
                HdrPrint = (MsgBox("Do you want to permanently delete the selected Miscellaneous Disbursements?", (MsgBoxStyle.YesNo), "Delete Journal Entries") = MsgBoxResult.Yes)
                If HdrPrint Then
                    ' RowCount starts at -1 so that it ends as the index of the last stored ID,
                    ' which is the upper bound of the removal loop.
                    RowCount = -1
                    For I = 0 To dgMiscd.Rows.Count - 1
                        If dgMiscd.Rows(I).Cells("Post5").Value = True Then
                            RowCount += 1 'Get number of checks to be posted to determine array size
                            ' The array is grown to the grid row index I, which is never below
                            ' RowCount. Example: ticking rows 1 and 4 gives RowCount 1 and array
                            ' bounds 0..4, with IDs in slots 0 and 1; the loop never reads the
                            ' slots after RowCount.
                            ReDim Preserve selectedRow(I)
                            selectedRow(RowCount) = dgMiscd.Rows(I).Cells("MiscID").Value.ToString 'Write check ID to array
                        End If
                    Next
                    Dim intRecord As Long
                    Dim strFilter1 As String = ONjournalBindingSource.Filter
                    ' With the filter removed, Find searches every ONjournal row, not just the
                    ' visible ones. The index it returns is then used as Position on that same
                    ' unfiltered list, so the right row is removed.
                    ONjournalBindingSource.RemoveFilter()

                    For J = 0 To RowCount
                        ' Find returns -1 for an ID that is no longer in the list; that ID is
                        ' skipped without a message.
                        intRecord = ONjournalBindingSource.Find("ID", selectedRow(J))
                        If intRecord > -1 Then
                            ONjournalBindingSource.Position = intRecord
                            ONjournalBindingSource.RemoveCurrent()
                        End If
                    Next
                    ONjournalBindingSource.EndEdit()
                    ' Update sends the removed rows to the database as deletes. Fill then reloads
                    ' the table before the user's filter is put back.
                    ONjournalTableAdapter.Update(Me._2008dataDataSet.ONjournal)
                    ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)
                    ONjournalBindingSource.Filter = strFilter1
                End If

            Case "Receivables" 'Transactions-->Receipts
                HdrPrint = (MsgBox("Do you want to permanently delete the selected " & NewType & "?", (MsgBoxStyle.YesNo), "Delete " & NewType) = MsgBoxResult.Yes)
                If HdrPrint Then
                    RowCount = -1
                    For I = 0 To ReceiptsDataGridView.Rows.Count - 1
                        If ReceiptsDataGridView.Rows(I).Cells("post1").Value = True Then
                            RowCount += 1 'Get number of checks to be posted to determine array size
                            ReDim Preserve selectedRow(I)
                            selectedRow(RowCount) = ReceiptsDataGridView.Rows(I).Cells("IDDataGridViewTextBoxColumn").Value.ToString 'Write receipts ID to array
                        End If
                    Next

                    Dim intRecord As Long
                    Dim strFilter As String = ReceiptsBindingSource.Filter
                    ' List-change events stay off while rows are removed and the table is
                    ' refilled, so the grid does not redraw after each removal; they are switched
                    ' back on once Fill has run.
                    ReceiptsBindingSource.RaiseListChangedEvents = False
                    ReceiptsBindingSource.RemoveFilter()

                    For J = 0 To RowCount
                        RefNum = selectedRow(J)
                        intRecord = ReceiptsBindingSource.Find("ID", RefNum)
                        If intRecord > -1 Then
                            ReceiptsBindingSource.Position = intRecord
                            ReceiptsBindingSource.RemoveCurrent()
                            ' The item list is narrowed to the receipt just removed; the ID is
                            ' compared as a quoted string.
                            ReceiptItemsBindingSource.Filter = "Receipt_ID = '" & RefNum & "'"
                            ' Remove all items from the receipt
                            For Each selectedAccount As DataRowView In ReceiptItemsBindingSource
                                ' An exception from removing one item is swallowed, so the other
                                ' items and receipts are still processed.
                                Try
                                    ReceiptItemsBindingSource.Remove(selectedAccount)
                                Catch ex As Exception
                                    ' probably hit on the sub-form's catch. Ignore that here
                                End Try
                            Next
                        End If
                    Next

                    ' Receipts are saved before their items, then both tables are reloaded.
                    ReceiptsTableAdapter.Update(Me._2008dataDataSet.Receipts)
                    ReceiptItemsTableAdapter.Update(Me._2008dataDataSet.ReceiptItems)
                    ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
                    ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
                    ReceiptsBindingSource.RaiseListChangedEvents = True

                    ' The item filter is cleared so that ReceiptItems is no longer limited to the
                    ' last deleted receipt.
                    ReceiptItemsBindingSource.RemoveFilter()
                    ReceiptsBindingSource.Filter = strFilter
                End If

            Case "Payables", "Disbursements", "VoidChecks" 'Transactions-->Checks
                HdrPrint = (MsgBox("Do you want to permanently delete the selected " & NewType & "?", (MsgBoxStyle.YesNo), "Delete " & NewType) = MsgBoxResult.Yes)
                If HdrPrint Then
                    RowCount = -1
                    For I = 0 To ChecksDataGridView.Rows.Count - 1
                        If ChecksDataGridView.Rows(I).Cells("Post2").Value = True Then
                            RowCount += 1 'Get number of checks to be posted to determine array size
                            ReDim Preserve selectedRow(I)
                            selectedRow(RowCount) = ChecksDataGridView.Rows(I).Cells("PostID").Value.ToString 'Write check ID to array
                        End If
                    Next

                    Dim intRecord As Long
                    Dim strFilter As String = ChecksBindingSource.Filter
                    ' List-change events stay on: Mono's grid follows the position past its rows.
                    ChecksBindingSource.RemoveFilter()

                    For J = 0 To RowCount
                        RefNum = selectedRow(J)
                        intRecord = ChecksBindingSource.Find("ID", RefNum)
                        If intRecord > -1 Then
                            ChecksBindingSource.Position = intRecord
                            ' The check's items are filtered and removed while Position still
                            ' points at the check, and only then is the check itself removed.
                            CheckItemsBindingSource.Filter = "Check_ID ='" & RefNum & "'"
                            ' Remove all items from the check
                            For Each selectedAccount As DataRowView In CheckItemsBindingSource
                                CheckItemsBindingSource.Remove(selectedAccount)
                            Next
                            ChecksBindingSource.RemoveCurrent()
                        End If
                    Next

                    ChecksBindingSource.EndEdit()
                    CheckItemsBindingSource.EndEdit()

                    ' CheckItems is saved before Checks, so item deletions reach the database
                    ' before the deletions of the checks they belong to.
                    CheckItemsTableAdapter.Update(Me._2008dataDataSet.CheckItems)
                    ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)
                    ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
                    ChecksBindingSource.RaiseListChangedEvents = True
                    ChecksBindingSource.Filter = strFilter

                    CheckItemsBindingSource.RemoveFilter()
                End If

            Case "Charges and Credits" 'Tenant-->Charges and Credits
                HdrPrint = (MsgBox("Do you want to permanently delete the selected " & NewType & "?", (MsgBoxStyle.YesNo), "Delete " & NewType) = MsgBoxResult.Yes)
                If HdrPrint Then
                    RowCount = -1
                    For I = 0 To TChargeDataGridView.Rows.Count - 1
                        If TChargeDataGridView.Rows(I).Cells("Post3").Value = True Then
                            RowCount += 1 'Get number of checks to be posted to determine array size
                            ReDim Preserve selectedRow(I)
                            selectedRow(RowCount) = TChargeDataGridView.Rows(I).Cells("ID3").Value.ToString 'Write charge ID to array
                        End If
                    Next

                    Dim intRecord As Long
                    Dim strFilter As String = ReceiptsBindingSource.Filter

                    For J = 0 To RowCount
                        ' TChargeBindingSource keeps its filter, so Find searches only the TCharge
                        ' rows in the current view.
                        intRecord = TChargeBindingSource.Find("ID", selectedRow(J))
                        If intRecord > -1 Then
                            TChargeBindingSource.Position = intRecord
                            TChargeBindingSource.RemoveCurrent()
                        End If
                    Next

                    TChargeBindingSource.EndEdit()
                    TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
                    TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)

                    ReceiptsBindingSource.Filter = strFilter
                End If

            Case "Journals", "RecurJournal" 'Banking-->Journal Entries
                ' Journals and RecurJournal share one grid, one binding source and one table
                ' adapter.
                HdrPrint = (MsgBox("Do you want to permanently delete the selected Journal Entries?", (MsgBoxStyle.YesNo), "Delete Journal Entries") = MsgBoxResult.Yes)
                If HdrPrint Then
                    RowCount = -1
                    For I = 0 To ONjournalDataGridView.Rows.Count - 1
                        If ONjournalDataGridView.Rows(I).Cells("Post").Value = True Then
                            RowCount += 1 'Get number of checks to be posted to determine array size
                            ReDim Preserve selectedRow(I)
                            selectedRow(RowCount) = ONjournalDataGridView.Rows(I).Cells("IDDataGridViewTextBoxColumn1").Value.ToString 'Write check ID to array
                        End If
                    Next
                    Dim intRecord As Long
                    Dim strFilter1 As String = ONjournalBindingSource.Filter
                    ' List-change events stay on: with them off, Mono's binding keeps the clicked
                    ' row's position past the entries left, and EndEdit below throws.
                    ONjournalBindingSource.RemoveFilter()

                    For J = 0 To RowCount
                        intRecord = ONjournalBindingSource.Find("ID", selectedRow(J))
                        If intRecord > -1 Then
                            ONjournalBindingSource.Position = intRecord
                            ONjournalBindingSource.RemoveCurrent()
                        End If
                    Next

                    ONjournalBindingSource.EndEdit()
                    ONjournalTableAdapter.Update(Me._2008dataDataSet.ONjournal)
                    ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)
                    ' Turns ONjournal list-change events on again before the saved filter is
                    ' reapplied.
                    ONjournalBindingSource.RaiseListChangedEvents = True
                    ONjournalBindingSource.Filter = strFilter1
                End If

            Case "VoidChecks"  'Void Checks...

            Case "DirectDeposit"  'Direct Deposit...

        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sets the first cell of every row in the current NewType's grid to False. For a NewType not
    ''' listed here, including VoidChecks, nothing changes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Cursor = Cursors.WaitCursor
        My.Application.DoEvents()
        Dim row As DataGridViewRow

        Select Case NewType
            Case "MiscD"
                For Each row In dgMiscd.Rows
                    row.Cells(0).Value = False
                Next

            Case "Receivables"
                For Each row In ReceiptsDataGridView.Rows
                    row.Cells(0).Value = False
                Next

            Case "Payables", "Disbursements"
                For Each row In ChecksDataGridView.Rows
                    row.Cells(0).Value = False
                Next

            Case "Charges and Credits"
                For Each row In TChargeDataGridView.Rows
                    row.Cells(0).Value = False
                Next

            Case "Journals", "RecurJournal" 'Banking-->Journal Entries
                For Each row In ONjournalDataGridView.Rows
                    row.Cells(0).Value = False
                Next

            Case "DirectDeposits"  'Direct Deposit...
                For Each row In dgTenant.Rows
                    row.Cells(0).Value = False
                Next
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Mirror of the clearing handler: sets the first cell of every row in the current grid to
    ''' True. Unlike the clearing handler, it also handles VoidChecks, using the checks grid.
    ''' </summary>
    Private Sub SelectAll()
        Me.Cursor = Cursors.WaitCursor
        My.Application.DoEvents()
        Dim row As DataGridViewRow

        Select Case NewType
            Case "MiscD"
                For Each row In dgMiscd.Rows
                    row.Cells(0).Value = True
                Next

            Case "Receivables"
                For Each row In ReceiptsDataGridView.Rows
                    row.Cells(0).Value = True
                Next

            Case "Payables", "Disbursements"
                For Each row In ChecksDataGridView.Rows
                    row.Cells(0).Value = True
                Next

            Case "Charges and Credits"
                For Each row In TChargeDataGridView.Rows
                    row.Cells(0).Value = True
                Next

            Case "Journals", "RecurJournal" 'Banking-->Journal Entries
                For Each row In ONjournalDataGridView.Rows
                    row.Cells(0).Value = True
                Next

            Case "DirectDeposits"  'Direct Deposit...
                For Each row In dgTenant.Rows
                    row.Cells(0).Value = True
                Next
            Case "VoidChecks"
                For Each row In ChecksDataGridView.Rows
                    row.Cells(0).Value = True
                Next
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Button2 handler only delegates to SelectAll.
        SelectAll()
    End Sub

    ''' <summary>
    ''' Posts each ticked miscellaneous disbursement through PostCashMiscD and removes it from
    ''' ONjournal once that call succeeds. It then saves and reloads ONjournal and reports how many
    ''' IDs could not be found.
    ''' </summary>
    Public Sub PostGridMiscD()
        ' Post misc disbursements

        Dim NullCount1, ArrayCount, ArraySize As Integer
        Dim MiscIDs(), SelDBase As String
        Dim MiscID As Guid

        Dim vdescription As String
        Dim row As Integer
        Dim RecordLocation As Integer
        NullCount1 = 0

        ArraySize = dgMiscd.Rows.Count - 1
        ' ArraySize is the last grid row index. Math.Max keeps the progress bar Maximum at 0
        ' rather than -1 when the grid is empty.
        ProgressBar1.Maximum = Math.Max(0, ArraySize)

        ' Write the Misc. ID's to consider to an array.
        ArrayCount = -1
        For row = 0 To dgMiscd.Rows.Count - 1
            If dgMiscd.Rows(row).Cells("Post5").Value = True Then
                ArrayCount = ArrayCount + 1 'Get number of checks to be posted to determine array size
                ' The array here grows to exactly ArrayCount, so its last slot holds the last
                ' ticked ID.
                ReDim Preserve MiscIDs(ArrayCount)
                MiscIDs(ArrayCount) = dgMiscd.Rows(row).Cells("MiscID").Value.ToString 'Write misc to array
            End If
        Next

        Dim strFilter1 As String = ONjournalBindingSource.Filter
        ' Events are off only while the filter is removed and are turned on again before any row
        ' is touched.
        ONjournalBindingSource.RaiseListChangedEvents = False
        ONjournalBindingSource.RemoveFilter()

        ONjournalBindingSource.RaiseListChangedEvents = True


        For row = 0 To ArrayCount
            ' Find returns -1 for an ID that is no longer in the list; such IDs are counted in
            ' NullCount1 below.
            RecordLocation = ONjournalBindingSource.Find("ID", MiscIDs(row))
            If RecordLocation > -1 Then

                ONjournalBindingSource.Position = RecordLocation
                ' Current is the row at the Position just set, read by column name.
                vdescription = ONjournalBindingSource.Current("description").ToString

                ToolStripStatusLabel1.Text = "Posting..." & "'" & vdescription & "'"
                Dim vdate As Date
                ' With RadioButton2 checked, every entry posts with the single date in
                ' DateTimePicker1; otherwise each entry keeps its own OJ_date.
                If RadioButton2.Checked Then
                    vdate = DateTimePicker1.Value
                Else
                    vdate = ONjournalBindingSource.Current("OJ_date")
                End If
                ' The entry leaves the list only when PostCashMiscD returns True. An entry that
                ' fails there stays in ONjournal and is not counted in NullCount1.
                If PostCashMiscD(ONjournalBindingSource.Current, vdate) Then ONjournalBindingSource.RemoveCurrent()
                SelDBase = SelDBase + 1
                ToolStripStatusLabel1.Text = "'" & vdescription & "'" & " " & "Posted."
            Else
                ' NullCount1 counts only the IDs that Find could not locate.
                NullCount1 = NullCount1 + 1
            End If
            ' Min keeps the bar value within ArraySize. Example: with 5 grid rows all ticked,
            ' Maximum is 4 and the values set are 1, 2, 3, 4, 4.
            ProgressBar1.Value = Min(ArraySize, row + 1)
        Next

        ' The removals are written to the database and the table is reloaded before the saved
        ' filter returns.
        ONjournalBindingSource.EndEdit()
        ONjournalTableAdapter.Update(Me._2008dataDataSet.ONjournal)
        ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)
        ONjournalBindingSource.Filter = strFilter1

        ' The count is appended to the last status text. One missing ID adds "1 item failed to
        ' post", and two add "2 items".
        If NullCount1 > 0 Then
            Dim ItemName As String = "item"
            If NullCount1 > 1 Then ItemName = "items"
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text + NullCount1.ToString + " " + ItemName.ToString + " failed to post. Review and try again."
        Else
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text
        End If

        ' The ampersand gives the button an Alt access key; relabelling it Close signals that
        ' posting is finished.
        btnCancel.Text = "&Close"
        ' Posting is disabled once the grid is empty, since no rows remain to post.
        If dgMiscd.RowCount = 0 Then btnPost.Enabled = False
    End Sub

End Class
