' Voids checks the user has ticked in the checks grid by posting a payable reversal for each,
' records the result, then reloads the table and reports counts in the status bar. The other
' members handle grid events and the View button, which opens a receipt or check for the current
' row depending on NewType. PostGridVoidChecks relies on ChecksBindingSource both for locating
' each check and for supplying the Current row that the posting and status calls read.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb


Partial Public Class frmPost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gathers the PostID of every row whose Post2 box is ticked, then posts each one.
    ''' SetPostStatus is called with status 2 only when PostPayableReversal returns True; a missing
    ''' row or a failed reversal adds one to sum.
    ''' </summary>
    Public Sub PostGridVoidChecks()
        Dim CheckID(), num As String
        Dim sum As Integer = 0
        Dim i As Integer
        Dim intMaxValue As Integer

        intMaxValue = ChecksDataGridView.Rows.Count - 1
        ' Math.Max keeps the maximum at 0 when the grid has no rows, where Count - 1 would be -1.
        ProgressBar1.Maximum = Math.Max(0, intMaxValue)

        ' Counter starts at -1 so it always holds the last filled index and Counter + 1 is the
        ' number selected. With nothing ticked, CheckID stays Nothing and the posting loop (0 To
        ' -1) never runs.
        Dim Counter As Integer = -1
        For i = 0 To ChecksDataGridView.Rows.Count - 1
            If ChecksDataGridView.Rows(i).Cells.Item("Post2").Value = True Then
                Counter = Counter + 1
                ReDim Preserve CheckID(Counter)
                CheckID(Counter) = ChecksDataGridView.Rows(i).Cells("PostID").Value.ToString

            End If
        Next i

        ' The filter is saved and removed so Find can reach checks hidden by it, and restored after
        ' the reload below. List-change events stay on: Mono's grid follows the position even with
        ' them off, past the rows it shows.
        Dim strFilter As String = ChecksBindingSource.Filter
        ChecksBindingSource.RemoveFilter()
        For i = 0 To Counter
            ' refers to the binding source
            Dim ChecksP As Integer = ChecksBindingSource.Find("ID", CheckID(i))
            ' Find returns -1 when no row has that ID, and that case counts as a failure.
            If ChecksP > -1 Then
                ' Setting Position makes the found row Current, which the status text, date choice
                ' and posting call all read.
                ChecksBindingSource.Position = ChecksP
                ToolStripStatusLabel1.Text = "Posting...Void to " & ChecksBindingSource.Current("Vendor_name").ToString
                Dim dtmRemittanceDate As Date
                ' With RadioButton2 checked, every check gets the picker's date; otherwise each
                ' check uses its own Entry_date.
                If RadioButton2.Checked Then
                    dtmRemittanceDate = DateTimePicker1.Value
                Else
                    dtmRemittanceDate = ChecksBindingSource.Current("Entry_date")
                End If

                If PostPayableReversal(ChecksBindingSource.Current, dtmRemittanceDate) Then
                    SetPostStatus(CheckID(i), 2, dtmRemittanceDate)
                    ToolStripStatusLabel1.Text = "Posted."
                Else
                    sum = sum + 1
                    ToolStripStatusLabel1.Text = "Failed to post."
                End If
            Else
                sum = sum + 1
            End If
            ' The bar steps once per selected check against a maximum set from all rows. With 10
            ' rows and 3 ticked, the maximum is 9 and the values run 1, 2, 3 before the jump to
            ' the maximum below.
            ProgressBar1.Value = Min(intMaxValue, i + 1)
        Next i

        num = "Item"
        ' "Items" is used only when more than one succeeded, so 0 or 1 successes read "Item". With
        ' 3 selected and 1 failure: "2 Items posted", "1 Item failed".
        If Counter + 1 - sum > 1 Then
            num = "Items"
        End If

        ProgressBar1.Value = ProgressBar1.Maximum
        ChecksBindingSource.ResetBindings(False)
        ChecksBindingSource.RaiseListChangedEvents = True
        ' Refilling from the database brings back the updated post statuses before the saved
        ' filter is reapplied.
        Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
        ChecksBindingSource.Filter = strFilter
        ToolStripStatusLabel1.Text = "Posting completed: " + (Counter + 1 - sum).ToString + " " + num.ToString + " posted successfully."
        If sum > 0 Then
            num = "Item"
            If sum > 1 Then
                num = "Items"
            End If
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text + sum.ToString + " " + num.ToString + " failed to post. Review and try again."
        End If
        btnCancel.Text = "&Close"
        ' After the reload, Post stays usable only while the grid still has rows.
        If ChecksDataGridView.RowCount = 0 Then btnPost.Enabled = False
    End Sub

    Private Sub SplitContainer2_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Paint

    End Sub

    ''' <summary>
    ''' Because a DataError handler is attached, the grid does not show its default error dialog,
    ''' and the error goes no further.
    ''' </summary>
    Private Sub ONjournalDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles ONjournalDataGridView.DataError
        Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReceiptsDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles ReceiptsDataGridView.DataError
        Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TChargeDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TChargeDataGridView.CellFormatting


    End Sub
    Private Sub TChargeDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles TChargeDataGridView.DataError
        Try

        Catch ex As Exception
        End Try

    End Sub
    Private Sub dgMiscd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgMiscd.CellContentClick
    End Sub
    Private Sub dgMiscd_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgMiscd.DataError
        Try

        Catch ex As Exception
        End Try

    End Sub

    Private Sub dgTenant_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTenant.CellContentClick

    End Sub

    Private Sub dgTenant_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgTenant.DataError
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub ONjournalDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ONjournalDataGridView.CellContentClick

    End Sub

    Private Sub ReceiptsBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReceiptsBindingSource.CurrentItemChanged
        If NewType = "Receivables" Then
            ' Only in Receivables mode is Post tied to whether any receipts remain (and the
            ' user's Edit_Posting right).
            btnPost.Enabled = gUser.Edit_Posting And (ReceiptsBindingSource.Count > 0)
        End If
    End Sub
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Me.Cursor = Cursors.WaitCursor
        ' DoEvents lets the wait cursor appear before the display call blocks the form.
        My.Application.DoEvents()

        ' Only Receivables opens a receipt, and only Payables, Disbursements and VoidChecks open a
        ' check. Both use the ID of the current row, and other types do nothing.
        Select Case NewType
            Case "MiscD"
            Case "Receivables"

                frmMain.DisplayReceipt("Tenant", False, ReceiptsBindingSource.Current("ID"))

            Case "Payables", "Disbursements", "VoidChecks"
                frmMain.DisplayCheck("All", False, ChecksBindingSource.Current("ID"))

            Case "Charges and Credits"
            Case "VoidChecks"
            Case "DirectDeposit"

        End Select

        Me.Cursor = Cursors.Default
    End Sub

End Class
