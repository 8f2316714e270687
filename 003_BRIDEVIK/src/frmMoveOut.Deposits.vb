' Settles a tenant's balance at move-out in two ways: moving an amount between a deposit account
' and a charge account through a pair of journal entries, and recording a check receipt whose
' amount is spread over the tenant's unpaid charges, earliest post date first. Both read the
' current row of TenantBindingSource, so a tenant must be selected before either is called. The
' receipt path saves its item rows and then the receipt row through table adapters into
' _2008dataDataSet. It can post the saved receipt straight away, using the new receipt ID kept in
' gRID.
Partial Public Class frmMoveOut
    Inherits System.Windows.Forms.Form

    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider

    Public Sub TranferFromDeposits(ByVal ChargeAcct As String, ByVal DepAcct As String, ByVal jeAmt As Decimal)

        ' Both entries carry the same amount, description, date and property and differ only in
        ' account and in the True/False flag, so the amount leaves one account and lands in the
        ' other.
        CreateJournalEntry(DepAcct, jeAmt, "Pay off for " & TenantBindingSource.Current("Displayname"), True, DateTimePicker1.Value, gGroup, TenantBindingSource.Current("Property_ID"), _2008dataDataSet)
        CreateJournalEntry(ChargeAcct, jeAmt, "Pay off for " & TenantBindingSource.Current("Displayname"), False, DateTimePicker1.Value, gGroup, TenantBindingSource.Current("Property_ID"), _2008dataDataSet)

    End Sub

    ''' <summary>
    ''' Returns True whenever it finishes, even when the amount box is empty and nothing is created.
    ''' Returns False without creating anything when the amount box does not hold a number.
    ''' </summary>
    Function CreateReceipt() As Boolean
        CreateReceipt = False

        Dim ires As Decimal
        ' Text is only checked for being numeric inside this branch, so a non-numeric amount
        ' returns False before any row is added.
        If Check_AmtTextBox.Text > "" Then
            If Not IsNumeric(Check_AmtTextBox.Text) Then Exit Function
            ' bTotalReceived is only ever set here, and only when both boxes hold numbers and the
            ' check covers the total due.
            If IsNumeric(txtTtlDue2.Text) AndAlso CDec(Check_AmtTextBox.Text) >= CDec(txtTtlDue2.Text) Then
                bTotalReceived = True
            End If

            Dim camItems As New Integer
            camItems = 0
            Me.SuspendLayout()
            gRID = Guid.NewGuid
            ires = Check_AmtTextBox.Text
            Dim iamt As Decimal = 0

            ' AddNew alone does not move the cursor, so the position is set to the new row's index
            ' to make Current refer to it.
            ReceiptsBindingSource.Position = ReceiptsBindingSource.IndexOf(ReceiptsBindingSource.AddNew())
            TChargeDataGridView1.Enabled = False
            With ReceiptsBindingSource
                .Current("ID") = gRID
                .Current("Group_ID") = TenantBindingSource.Current("Group_ID")
                .Current("Property_ID") = TenantBindingSource.Current("Property_ID")
                .Current("UNit_ID") = TenantBindingSource.Current("Unit_ID")
                .Current("Tenant_ID") = TenantBindingSource.Current("ID")
                .Current("Property_Name") = FindPropertyname(TenantBindingSource.Current("Property_ID").ToString)
                .Current("Tenant_NAme") = TenantBindingSource.Current("DisplayName")
                .Current("Type") = 2
                .Current("Description") = NoteTextBox.Text
                .Current("Check_nbr") = Check_NbrTextBox.Text
                .Current("Cash_account") = UsrAcct5.Account
                .Current("PostStatus") = 0
                .Current("PmtType") = 2
                .Current("Check_Amt") = ires
                .Current("Entry_Date") = DateTimePicker3.Value
                .Current("Date_Update") = Now()
                .Current("Updated_By") = gUser.Name
                TChargeBindingSource.Sort = "Post_Date ASC"
                ' Each charge still owing gets the lesser of its open balance and what is left of
                ' the check. For a check of 150 and open balances of 100 then 80, the items are
                ' 100 and 50, and any later charges get nothing.
                For Each drv As DataRowView In TChargeBindingSource
                    If Not IsDBNull(drv("Charge")) And Not IsDBNull(drv("AmtApplied")) Then
                        If drv("Charge") > drv("AmtApplied") Then
                            iamt = Min(drv("charge") - drv("AmtApplied"), ires)
                            ' Once the check is used up, iamt is 0 and no item is added.
                            If iamt > 0 Then
                                ' Counts only the charges that receive an item.
                                camItems = camItems + 1
                                ReceiptItemsBindingSource.Position = ReceiptItemsBindingSource.IndexOf(ReceiptItemsBindingSource.AddNew())
                                ReceiptItemsBindingSource.Current("Receipt_Id") = ReceiptsBindingSource.Current("ID")
                                ' The item names the charge it pays (its ID), as the receipt form's items do.
                                ReceiptItemsBindingSource.Current("CAM_Id") = drv("ID")
                                ReceiptItemsBindingSource.Current("Check_nbr") = Check_NbrTextBox.Text
                                ReceiptItemsBindingSource.Current("Cam_Description") = drv("Description")
                                ReceiptItemsBindingSource.Current("CAM_Account") = drv("Account")
                                ReceiptItemsBindingSource.Current("CAM_Amount") = iamt
                                ' Typed as the receipt window types a line paying a charge (posting reads the type).
                                ReceiptItemsBindingSource.Current("Type") = ChargeType.Payment
                                ires = ires - iamt
                                ReceiptItemsBindingSource.EndEdit()
                            End If
                        End If
                    End If
                Next
                ' Items are written before the receipt row, and the item count is stored on the
                ' receipt afterwards.
                ReceiptItemsTableAdapter.Update(_2008dataDataSet.ReceiptItems)
                .Current("CAM_Items") = camItems
            End With
            ReceiptsBindingSource.EndEdit()
            ReceiptsTableAdapter.Update(_2008dataDataSet.Receipts)
            ' Posting uses DateTimePicker1, while the receipt's entry date comes from
            ' DateTimePicker3.
            If ckPost2.Checked Then PostSavedReceipt(gRID, DateTimePicker1.Value)
        End If
        ' These lines also run when the amount box is empty, so the grid is re-enabled and True is
        ' returned either way.
        TChargeDataGridView1.Enabled = True
        Me.ResumeLayout()
        CreateReceipt = True

    End Function

End Class
