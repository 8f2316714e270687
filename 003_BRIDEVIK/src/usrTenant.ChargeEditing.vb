' Turns the ledger-item panel into rows of the TCharge table: a new row for a new item, or changes
' to the row that is current. The add button creates a row with AddNew and sets bNewCharge. The
' edit button fills the panel from the current row. The OK button reads bNewCharge and calls
' AddCharge or EditCharge. Both of those map the item-type combo text to a type code and CAMID,
' place the amount in Charge or Payment, fill in default fields, and write the table through
' TChargeTableAdapter. Cancel discards the pending row edit and clears the flag.
Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    Sub EditCharge()

        ' ListChanged events stay off while the fields are set one at a time, so bound controls do
        ' not refresh partway through. The Finally block turns them back on even if a conversion
        ' throws.
        TChargeBindingSource.RaiseListChangedEvents = False
        Try

        With TChargeBindingSource.Current
            ' Converting to a short date string and back drops the time of day, so 3:45 PM on a
            ' date is stored as midnight of that date.
            .Item("Post_date") = CDate(Chg_DateDateTimePicker.Value.ToShortDateString)
            .Item("Chg_date") = CDate(Chg_DateDateTimePicker.Value.ToShortDateString)
        End With
        Dim s As String = cmbItemType.Text
        ' ReturnType's code is only a starting value; for CAM items the branch below replaces it.
        Dim iType As Integer = ReturnType(s)
        Dim CAMID As Integer
        If cmbItemType.Text.Contains("CAM ") Then
            ' The CAM number is the text between "CAM " and the first "-" after it. For example,
            ' "CAM 12-Roof" gives Substring(4, 2) = "12", which becomes 12. Val ignores
            ' surrounding spaces, so "CAM 12 - Roof" also gives 12.
            Dim iCamAt As Integer = cmbItemType.Text.IndexOf("CAM ") + 4
            CAMID = Val(cmbItemType.Text.Substring(iCamAt, cmbItemType.Text.IndexOf("-", iCamAt) - iCamAt))
            If cmbItemType.Text.Contains("Prepaid") Then
                iType = PostType.PrepaidCAM
            Else
                iType = PostType.CAMReimCreditAccrual
            End If

            ' CAMID is written only for CAM items, so any other type keeps whatever CAMID the row
            ' already held.
            TChargeBindingSource.Current.Item("CAMID") = CAMID
        End If

        TChargeBindingSource.Current.Item("Type") = iType
        ' Types above 2 are debits. The amount goes to Charge and Payment is cleared. Type 1
        ' keeps its existing Charge and Payment.
        If iType > 2 Then
            'debits
            TChargeBindingSource.Current.Item("Charge") = CDec(ChargeTextBox.Text)
            TChargeBindingSource.Current.Item("Payment") = 0

        ElseIf iType = 1 Then

            'ok


        ElseIf iType = PostType.PrepaidCAM Or iType = 2 Then

            'credits
            TChargeBindingSource.Current.Item("Payment") = CDec(ChargeTextBox.Text)
            TChargeBindingSource.Current.Item("Charge") = 0


        End If
        ' An AmtApplied that is null in the row becomes 0 and the text box is ignored; otherwise
        ' the text box value is stored.
        If IsDBNull(TChargeBindingSource.Current.Item("amtApplied")) Then

            TChargeBindingSource.Current.Item("AmtApplied") = 0
        Else
            TChargeBindingSource.Current.Item("AmtApplied") = CDec(AmtAppliedTextBox.Text)
        End If

        'debit only items
        If iType > PostType.LastMonthDeposit Then

            ' This runs after the AmtApplied step, so for debit-only types both fields end up
            ' equal to the entered amount. For example, a Charge of 100 and an Applied of 40 save
            ' as 100 and 100.
            TChargeBindingSource.Current.Item("Charge") = CDec(ChargeTextBox.Text)
            TChargeBindingSource.Current.Item("AmtApplied") = CDec(ChargeTextBox.Text)

        End If


        TChargeBindingSource.Current.Item("Description") = DescriptionTextBox.Text
        ' An empty description falls back to at most 30 characters of the combo text. For example,
        ' "Security Deposit (paid to owner)" has 32 characters and is stored as "Security Deposit
        ' (paid to owne".
        If IsDBNull(TChargeBindingSource.Current.Item("Description")) _
                    Or TChargeBindingSource.Current.Item("Description") = "" Then TChargeBindingSource.Current.Item("Description") = cmbItemType.Text.Substring(0, Math.Min(30, cmbItemType.Text.Length))


        TChargeBindingSource.Current.Item("PostSTatus") = 1
        TChargeBindingSource.Current.Item("Account") = UsrAcct2.Account
        TChargeBindingSource.Current.Item("Updated_by") = gUser.Name
        TChargeBindingSource.Current.Item("DAte_Update") = Now


        ' EndEdit commits the row's pending edit into the table, so the Update that follows sends
        ' it.
        ValidateActive(Me)
        Me.TChargeBindingSource.EndEdit()
        Try
            ' A failed update is only shown in a message box. Execution continues, and btnOK_Click
            ' still goes on to updatefromUSR.
            Me.TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' DoEvents lets queued UI messages run before list-change events are turned back on in
        ' Finally.
        My.Application.DoEvents()
        Finally
        TChargeBindingSource.RaiseListChangedEvents = True
        End Try
    End Sub

    Sub AddCharge()

        With TChargeBindingSource.Current

            ' Each new ledger row gets a fresh GUID key. Its group, property, unit and tenant
            ' fields are copied from the tenant row that is current.
            .Item("ID") = System.Guid.NewGuid
            .Item("Group_ID") = TenantBindingSource.Current("Group_ID")
            .Item("Property_ID") = TenantBindingSource.Current("Property_ID")
            .Item("Unit_ID") = TenantBindingSource.Current("Unit_ID")
            .Item("Tenant_ID") = TenantBindingSource.Current("ID")
            .Item("Property_Name") = FindPropertyname(TenantBindingSource.Current("Property_ID").ToString)
            .Item("Unit_Nbr") = TenantBindingSource.Current("UNit_Nbr")
            .Item("Tenant_Name") = TenantBindingSource.Current("DisplayName")
            .Item("Post_date") = CDate(Chg_DateDateTimePicker.Value.ToShortDateString)
            .Item("Chg_date") = CDate(Chg_DateDateTimePicker.Value.ToShortDateString)
            ' CAMID starts at 0 and is replaced only when the item is a CAM item.
            .Item("CAMID") = 0
        End With
        Dim s As String = cmbItemType.Text
        Dim iType As Integer = ReturnType(s)
        Dim CAMID As Integer
        If cmbItemType.Text.Contains("CAM ") Then
            Dim iCamAt As Integer = cmbItemType.Text.IndexOf("CAM ") + 4
            CAMID = Val(cmbItemType.Text.Substring(iCamAt, cmbItemType.Text.IndexOf("-", iCamAt) - iCamAt))

            If cmbItemType.Text.Contains("Prepaid") Then
                iType = PostType.PrepaidCAM

            Else

                iType = PostType.CAMReimCreditAccrual
            End If

            TChargeBindingSource.Current.Item("CAMID") = CAMID
        End If

        TChargeBindingSource.Current.Item("Type") = iType
        If iType > 2 Then
            'debits
            TChargeBindingSource.Current.Item("Charge") = CDec(ChargeTextBox.Text)
            TChargeBindingSource.Current.Item("Payment") = 0

        Else
            ' Unlike EditCharge, every type of 2 or below, including 1, puts the amount into
            ' Payment and clears Charge.
            TChargeBindingSource.Current.Item("Payment") = CDec(ChargeTextBox.Text)
            TChargeBindingSource.Current.Item("Charge") = 0

        End If

        If iType > PostType.LastMonthDeposit Then
            'debit only items
            TChargeBindingSource.Current.Item("Charge") = CDec(ChargeTextBox.Text)
            TChargeBindingSource.Current.Item("AmtApplied") = CDec(ChargeTextBox.Text)
        End If

        TChargeBindingSource.Current.Item("Description") = DescriptionTextBox.Text
        If IsDBNull(TChargeBindingSource.Current.Item("amtApplied")) Then TChargeBindingSource.Current.Item("AmtApplied") = 0
        ' Here the fallback description is the full combo text, not cut to 30 characters as in
        ' EditCharge.
        If IsDBNull(TChargeBindingSource.Current.Item("Description")) _
                Or TChargeBindingSource.Current.Item("Description") = "" Then TChargeBindingSource.Current.Item("Description") = s

        ' A nonzero Applied entry overrides AmtApplied even for debit-only types. For example, a
        ' charge of 100 with an Applied of 40 saves an AmtApplied of 40, but an Applied of 0
        ' leaves it at 100.
        If CDec(AmtAppliedTextBox.Text) <> 0 Then TChargeBindingSource.Current.Item("AmtApplied") = CDec(AmtAppliedTextBox.Text)
        ' New rows always start with a Balance of 0.
        TChargeBindingSource.Current.Item("Balance") = 0
        TChargeBindingSource.Current.Item("PostStatus") = 1
        TChargeBindingSource.Current.Item("Account") = UsrAcct2.Account
        TChargeBindingSource.Current.Item("Updated_by") = gUser.Name
        TChargeBindingSource.Current.Item("DAte_Update") = Now
        ValidateActive(Me)
        Me.TChargeBindingSource.EndEdit()
        ' This Update is not wrapped in Try, so an error propagates to btnOK_Click and skips its
        ' updatefromUSR call. Fill then reloads TCharge from the database.
        Me.TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
        Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
    End Sub

    Private Sub ToolStripButton20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnadd.Click
        ' bNewCharge tells btnOK_Click to call AddCharge instead of EditCharge.
        bNewCharge = True

        UsrAcct2.GroupID = CType(TenantBindingSource.Current("Group_ID"), Guid)
        ' The account selector starts at the rent account returned by GetDefaultAccount for the
        ' tenant's group.
        UsrAcct2.Account = GetDefaultAccount(CType(TenantBindingSource.Current("Group_ID"), Guid), AcctType.Rent)
        ' The new row becomes Current, and AddCharge later fills it through Current.
        TChargeBindingSource.Position = TChargeBindingSource.IndexOf(TChargeBindingSource.AddNew())
        Label69.Text = "Add New Ledger Item"
        cmbItemType.SelectedIndex = 0
        ChargeTextBox.Text = "$0.00"
        AmtAppliedTextBox.Text = "$0.00"

        DescriptionTextBox.Text = ""
        Chg_DateDateTimePicker.Value = gPostingDate
        ' The accrual label is shown only when the current checkbook's Accounting_Method is 2.
        lblAccrual.Visible = frmMain.CheckBookBindingSource.Current("Accounting_Method") = 2
        pnlLedgerItem.Visible = True

    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' The amount is read from the same field that saving writes to: Charge for types above 2,
        ' Payment otherwise.
        If TChargeBindingSource.Current("Type") > 2 Then
            'debits
            ChargeTextBox.Text = CType(TChargeBindingSource.Current("Charge"), Decimal).ToString("c2")
        Else
            ChargeTextBox.Text = CType(TChargeBindingSource.Current("payment"), Decimal).ToString("c2")

        End If

        Dim sDescrip As String
        Try
            sDescrip = TChargeDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn30").Value.ToString
        Catch ex As Exception
        End Try

        lblAccrual.Visible = frmMain.CheckBookBindingSource.Current("Accounting_Method") = 2
        Dim ic As Integer
        Dim s As String
        ic = TChargeBindingSource.Current("Type")

        ' Each stored type is turned into the leading text of a combo item. For example, type 8
        ' with CAMID 12 gives "CAM 12", and type -1 with CAMID 0 or -1 gives "Rent Credit".
        Select Case ic
            Case 0
                s = "Unknown"
            Case -1
                If TChargeBindingSource.Current("CAMID") = -1 _
                    Or TChargeBindingSource.Current("CAMID") = 0 Then
                    s = "Rent Credit"
                Else
                    s = "Prepaid CAM " & TChargeBindingSource.Current("CAMID").ToString
                End If
            Case 1
                s = "Payment"
            Case 2
                s = "Credit"
            Case 3
                s = "One-Time Charge"
            Case 5
                s = "Adj. Balance"
            Case 8
                s = "CAM " & TChargeBindingSource.Current("CAMID").ToString
            Case 9
                s = "Base Charge"
            Case 10
                s = "Late Charge"
            Case 11
                s = "Security Deposit"
            Case 12
                s = "Cleaning/Pet Deposit"
            Case 13
                s = "Last Month's Deposit"
            Case 14
                s = "Security Deposit (paid to owner)"
            Case 15
                s = "Cleaning/Pet Deposit (paid to owner)"
            Case 16
                s = "Last Month's Deposit (paid to owner)"

        End Select

        ' Only types above 1 let the user change item type, amount, date and account; description
        ' and applied amount stay editable for every type.
        cmbItemType.Enabled = TChargeBindingSource.Current("Type") > 1
        ChargeTextBox.Enabled = cmbItemType.Enabled
        Chg_DateDateTimePicker.Enabled = cmbItemType.Enabled
        UsrAcct2.Enabled = cmbItemType.Enabled

        Dim istrLen = s.Length

        ' The first item that starts with the label text is selected. Items shorter than the label
        ' are skipped so that Substring does not throw.
        For i As Integer = 0 To cmbItemType.Items.Count - 1

            If cmbItemType.Items(i).ToString.Length >= istrLen Then

                Debug.Print(cmbItemType.Items(i).ToString)

                If cmbItemType.Items(i).ToString.Substring(0, istrLen) = s Then
                    cmbItemType.SelectedIndex = i
                    Exit For
                End If


            End If

        Next
        Label69.Text = "Edit Item"

        ' A null AmtApplied is shown as "$0.00", the same text the add button uses.
        If Not IsDBNull(TChargeBindingSource.Current("Description")) Then DescriptionTextBox.Text = TChargeBindingSource.Current("Description")
        If Not IsDBNull(TChargeBindingSource.Current("AmtApplied")) Then

            AmtAppliedTextBox.Text = CType(TChargeBindingSource.Current("AmtApplied"), Decimal).ToString("c2")
        Else
            AmtAppliedTextBox.Text = "$0.00"
        End If
        btnOK.Enabled = True
        pnlLedgerItem.Visible = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        pnlLedgerItem.Visible = False
        ' CancelEdit discards uncommitted changes to the current row. Clearing bNewCharge makes
        ' the next OK click edit instead of add unless the add button sets it again.
        TChargeBindingSource.CancelEdit()
        bNewCharge = False
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        pnlLedgerItem.Visible = False

        ' The flag, set only by the add button and cleared after AddCharge or Cancel, picks the
        ' save path.
        If bNewCharge Then

            AddCharge()
            bNewCharge = False
        Else
            EditCharge()
        End If
        ' This also runs after EditCharge when its update failed, because that error is only
        ' reported.
        updatefromUSR(True, True)

    End Sub

End Class
