' Handles events for the vendor form's grids and controls. When the checks grid displays a row,
' numeric codes for type and post status are turned into readable text; the stored values stay
' unchanged. Several grids' data errors are caught and dropped. Cancel clears the new-record flag.
' A change in the terms combo writes a numeric terms code into the current vendor record.
Partial Public Class frmVendor
    Inherits System.Windows.Forms.Form

#Region " General Stuff - Form Buttons etc"

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub ChecksDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentClick


    End Sub
    ''' <summary>
    ''' Runs for each cell the checks grid paints. Only display text is replaced. The code is read
    ''' from a named column of the same row, and the formatted column is chosen by fixed position.
    ''' </summary>
    Private Sub ChecksDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ChecksDataGridView.CellFormatting
        Dim strT As String

        If e.ColumnIndex = 3 Then ' Type
            ' DBNull cells are left as they are, so a code is converted only when a value is
            ' present.
            If Not (IsDBNull(ChecksDataGridView.Rows(e.RowIndex).Cells("colType").Value)) Then
                ' Choose is 1-based, so the stored code is shifted by one. Code 0 gives "Invoice"
                ' and 6 gives "Work Order". A code outside 0 to 6 makes Choose return Nothing.
                e.Value = Choose(ChecksDataGridView.Rows(e.RowIndex).Cells("colType").Value + 1, "Invoice", "Management", "Owner", "Permanent(Template)", "Regular", "Tenant", "Work Order")
            End If
        ElseIf e.ColumnIndex = 4 Then ' PostStatus
            If Not (IsDBNull(ChecksDataGridView.Rows(e.RowIndex).Cells("PostStatus").Value)) Then
                ' Codes 0 to 3 map to Unposted, Posted, Void and A/P.
                Select Case ChecksDataGridView.Rows(e.RowIndex).Cells("PostStatus").Value
                    Case 0
                        strT = "Unposted"
                    Case 1
                        strT = "Posted"
                    Case 2
                        strT = "Void"
                    Case 3
                        strT = "A/P"
                    Case 4

                End Select
                e.Value = strT
            End If
        End If
    End Sub
    Private Sub UsrAcct1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct1.Load

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub UsrAcct1_ValueChanged(ByVal Acct As String, ByVal Desc As String)
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Clearing the flag before enablebuttons lets that routine set the buttons for a record
        ' that is not new.
        bIsNew = False
        Call enablebuttons()

    End Sub
    ''' <summary>
    ''' Handling DataError keeps the DataGridView from showing its default error dialog. A bad cell
    ''' value is dropped without a message. The handlers for the checks, insurance, user fields and
    ''' attachments grids work the same way.
    ''' </summary>
    Private Sub DataGridView2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
        Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ChecksDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ChecksDataGridView.DataError
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub InsuranceDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles InsuranceDataGridView.DataError
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub UserFieldsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserFieldsDataGridView.CellContentClick

    End Sub
    Private Sub UserFieldsDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles UserFieldsDataGridView.DataError
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub AttachmentsDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles AttachmentsDataGridView.DataError
        Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Turns the combo text into the numeric Terms code stored on the current vendor row. For
    ''' example, "Net 30" stores 5. Text that matches no case stores 3, the same code as "Due on
    ''' Receipt".
    ''' </summary>
    Private Sub cmbTerms_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTerms.SelectedIndexChanged
        Dim s As String
        s = cmbTerms.Text
        Select Case s
            Case "Other"
                VendorYTDBindingSource.Current("Terms") = 0
            Case "1% Net 30"
                VendorYTDBindingSource.Current("Terms") = 1
            Case "2% Net 30"
                VendorYTDBindingSource.Current("Terms") = 2
            Case "Due on Receipt"
                VendorYTDBindingSource.Current("Terms") = 3
            Case "Net 15"
                VendorYTDBindingSource.Current("Terms") = 4
            Case "Net 30"
                VendorYTDBindingSource.Current("Terms") = 5
            Case "Net 60"
                VendorYTDBindingSource.Current("Terms") = 6
            Case Else
                VendorYTDBindingSource.Current("Terms") = 3
        End Select
    End Sub

#End Region

End Class
