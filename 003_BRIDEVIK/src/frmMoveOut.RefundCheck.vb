' Builds the move-out refund check for the current tenant and works out the balance shown before
' that step. CreateCheck first uses the tenant's remaining security, cleaning and last-month
' deposits to pay off open posted charges, lowering those deposit fields as it goes. It then
' writes one check header and up to four check items from what remains, and posts a negative
' charge for each item. The deposit fields on TenantBindingSource.Current are the state the two
' phases share, so retention has to run before the items are built. ttldue works only from the
' form's text boxes and picks the prompt for the next step.
Option Explicit On
Partial Public Class frmMoveOut
    Inherits System.Windows.Forms.Form

    Sub CreateCheck()
        Dim lAmount, lRAmount, lTtlAmt As Decimal
        Dim dtDue As Date = DateTimePicker1.Value
        Dim iItemNumber As Long
        Dim drTCharge As DataRowView
        Dim sAccount As String
        Dim sAcctNbr As String
        Dim iCheckNbr As Integer
        Dim drCheckItem As DataRowView

        ' CheckID is a form-level field; each item written below copies it into Check_ID to link
        ' it to this check's header row.
        CheckID = Guid.NewGuid

        '===== New Retained Deposit Billing =======
        For Each drTCharge In TChargeBindingSource
            ' The bar advances 10 points per charge row and is capped at 100 by Min.
            ProgressBar1.Value = Min(100, ProgressBar1.Value + 10)
            ' Only posted charges of types 6 through 10 that still have an unpaid part are paid
            ' from deposits.
            If drTCharge("type") > 5 And drTCharge("type") < 11 And drTCharge("amtApplied") <> drTCharge("Charge") And drTCharge("Poststatus") = 1 Then
                sAcctNbr = drTCharge("Account")
                ' Deposits are drawn in a fixed order: security, then cleaning, then last month.
                ' Each takes the smaller of the unpaid part and what is left of that deposit.
                ' Example: a charge of 500 with 100 applied leaves 400; a 300 security deposit
                ' covers 300, leaving 100 unpaid and a zero deposit; a 250 cleaning fee then
                ' covers 100 and keeps 150.
                lRAmount = drTCharge("Charge") - drTCharge("amtApplied")
                If TenantBindingSource.Current("Security_Deposit") > 0 Then
                    lAmount = TenantBindingSource.Current("Security_Deposit")
                    lTtlAmt = Min(lRAmount, lAmount)
                    lRAmount = lRAmount - lTtlAmt
                    lAmount = lAmount - lTtlAmt
                    sAccount = GetDefaultAccount(gGroup, AcctType.Security)
                    ' Moves the retained amount between the charge's account and the deposit's
                    ' default account, then records it as a negative charge against the tenant,
                    ' dated with the picker's date.
                    TranferFromDeposits(sAcctNbr, sAccount, lTtlAmt)
                    CreateCharge(TenantBindingSource.Current, sAccount, -lTtlAmt, "Retained Security Deposit", ChargeType.SecurityDeposit, dtDue, ckPost.Checked, 0, "")
                    ' Writing the reduced balance back means the next charge row, and the refund
                    ' items later, see only what is still held.
                    TenantBindingSource.Current("Security_Deposit") = lAmount
                    ' Min keeps AmtApplied from going above the charge itself.
                    drTCharge("AmtApplied") = Min(drTCharge("Charge"), drTCharge("AmtApplied") + lTtlAmt)
                End If
                If TenantBindingSource.Current("Cleaning_Fee") > 0 Then
                    lAmount = TenantBindingSource.Current("Cleaning_Fee")
                    lTtlAmt = Min(lRAmount, lAmount)
                    lRAmount = lRAmount - lTtlAmt
                    lAmount = lAmount - lTtlAmt
                    sAccount = GetDefaultAccount(gGroup, AcctType.Cleaning)
                    TranferFromDeposits(sAcctNbr, sAccount, lTtlAmt)
                    CreateCharge(TenantBindingSource.Current, sAccount, -lTtlAmt, "Retained Cleaning/Pet Deposit", ChargeType.CleaningDeposit, dtDue, ckPost.Checked, 0, "")
                    TenantBindingSource.Current("Cleaning_Fee") = lAmount
                    drTCharge("AmtApplied") = Min(drTCharge("Charge"), drTCharge("AmtApplied") + lTtlAmt)
                End If
                If TenantBindingSource.Current("Last_Mo_Deposit") > 0 Then
                    lAmount = TenantBindingSource.Current("Last_Mo_Deposit")
                    lTtlAmt = Min(lRAmount, lAmount)
                    lRAmount = lRAmount - lTtlAmt
                    lAmount = lAmount - lTtlAmt
                    sAccount = GetDefaultAccount(gGroup, AcctType.LastMonth)
                    TranferFromDeposits(sAcctNbr, sAccount, lTtlAmt)
                    CreateCharge(TenantBindingSource.Current, sAccount, -lTtlAmt, "Retained Last Month's Deposit", ChargeType.LastMonthDeposit, dtDue, ckPost.Checked, 0, "")
                    TenantBindingSource.Current("Last_Mo_Deposit") = lAmount
                    drTCharge("AmtApplied") = Min(drTCharge("Charge"), drTCharge("AmtApplied") + lTtlAmt)
                End If
            End If
        Next

        '===================ACH Check items=========================================================================================================
        iItemNumber = 1
        '== AC BILLING CHECKS ==
        ProgressBar1.Value = Min(100, ProgressBar1.Value + 10)
        ' The check total is read from the text box through implicit conversion; whatever it holds
        ' beyond the remaining deposits ends up on the rent refund item.
        lTtlAmt = txtTtlAmount.Text
        lRAmount = lTtlAmt

        ' The header row is filled first but saved only after all its items, so Item_Count can be
        ' set from the item counter.
        With ChecksBindingSource
            ' Mono's AddNew leaves Current on the row before.
            .Position = .IndexOf(.AddNew())
            .Current("ID") = CheckID
            .Current("Group_ID") = gGroup
            .Current("Check_Amt") = lTtlAmt
            .Current("Vendor_Name") = TenantBindingSource.Current("DisplayName")
            If Not IsDBNull(TenantBindingSource.Current("Address")) Then
                .Current("Vendor_Addr1") = TenantBindingSource.Current("Address")
            End If
            If Not IsDBNull(TenantBindingSource.Current("Address2")) Then
                .Current("Vendor_Addr2") = TenantBindingSource.Current("Address2")
            End If
            If Not IsDBNull(TenantBindingSource.Current("City")) And Not IsDBNull(TenantBindingSource.Current("State")) Then
                .Current("Vendor_CityState") = TenantBindingSource.Current("City") & ", " & TenantBindingSource.Current("State")
            End If
            If Not IsDBNull(TenantBindingSource.Current("Zip_Code")) Then
                .Current("Vendor_Zip") = TenantBindingSource.Current("Zip_Code")
            End If

            .Current("Check_Nbr") = TextBox3.Text
            .Current("Vendor_ID") = TenantBindingSource.Current("ID")
            .Current("SystemPrint") = RadioButton1.Checked
            ' Round-tripping through the short date string drops the time of day from the stored
            ' dates.
            .Current("Due_Date") = CDate(dtDue.ToShortDateString)
            .Current("Entry_Date") = CDate(gPostingDate.ToShortDateString)
            .Current("Date_Update") = CDate(Now.ToShortDateString)
            .Current("Updated_By") = gUser.Name
            .Current("PostStatus") = 0
            .Current("Post") = True
            .Current("Type") = 5
            .Current("Cash_Account") = UsrAcct2.Account
        End With

        ' Each pass picks one refund source. Passes 1 to 3 subtract their deposit from lRAmount,
        ' so pass 4 gets the leftover as the rent refund. Example: a total of 450 with deposits of
        ' 0, 150 and 200 gives items of 150, 200 and 100; the zero security pass writes no row.
        For i As Integer = 1 To 4
            ProgressBar1.Value = Min(100, ProgressBar1.Value + 10)

            Dim lCharge As Decimal
            Dim sDescription As String
            Dim [cType] As ChargeType
            Select Case i
                Case 1
                    lCharge = TenantBindingSource.Current("Security_Deposit")
                    lRAmount -= lCharge
                    sDescription = "Security Deposit refund"
                    sAccount = GetDefaultAccount(gGroup, AcctType.Security)
                    [cType] = ChargeType.SecurityDeposit
                Case 2
                    lCharge = TenantBindingSource.Current("Cleaning_Fee")
                    lRAmount -= lCharge
                    sDescription = "Cleaning/Pet Deposit refund"
                    sAccount = GetDefaultAccount(gGroup, AcctType.Cleaning)
                    [cType] = ChargeType.CleaningDeposit
                Case 3
                    lCharge = TenantBindingSource.Current("Last_Mo_Deposit")
                    lRAmount -= lCharge
                    sDescription = "Last Month's Rent Deposit refund"
                    sAccount = GetDefaultAccount(gGroup, AcctType.LastMonth)
                    [cType] = ChargeType.LastMonthDeposit
                Case 4
                    ' Last CheckItem 
                    lCharge = lRAmount
                    sDescription = "Rent Refund"
                    sAccount = GetDefaultAccount(gGroup, AcctType.Rent)
                    [cType] = ChargeType.Rent
            End Select
            ' Zero amounts are skipped, so Item_Number stays consecutive over the rows actually
            ' written.
            If lCharge <> 0 Then
                ' Positioned the same way as the header, so Current is the new item row.
                CheckItemsBindingSource.Position = CheckItemsBindingSource.IndexOf(CheckItemsBindingSource.AddNew())
                With CheckItemsBindingSource
                    .Current("ID") = Guid.NewGuid
                    .Current("Check_ID") = CheckID
                    .Current("Item_Number") = iItemNumber
                    .Current("Account") = sAccount
                    .Current("Amt") = lCharge
                    .Current("Description") = sDescription
                    .Current("Cash_Account") = UsrAcct2.Account
                    .Current("Property_Name") = Property_NameTextBox.Text
                    .Current("Property_ID") = TenantBindingSource.Current("Property_ID")
                    .Current("Group_ID") = gGroup
                    ' The check number is copied only when the header has one.
                    If Not IsDBNull(ChecksBindingSource.Current("Check_nbr")) Then
                        .Current("Check_nbr") = ChecksBindingSource.Current("Check_nbr")
                    End If
                    .Current("Unit_nbr") = TenantBindingSource.Current("Unit_Nbr")
                    .Current("Unit_ID") = TenantBindingSource.Current("Unit_ID")
                End With

                CheckItemsBindingSource.EndEdit()
                iItemNumber += 1
                CheckItemsBindingSource.EndEdit()
                ' Each item is saved to the database as soon as it is finished, then mirrored by a
                ' negative charge whose description is prefixed with "Refund".
                CheckItemsTableAdapter.Update(Me._2008dataDataSet.CheckItems)
                CreateCharge(TenantBindingSource.Current, sAccount, -lCharge, "Refund " & sDescription, [cType], dtDue, ckPost.Checked, 0, "")
            End If
        Next

        ' Do checks table update
        With ChecksBindingSource
            ' iItemNumber started at 1 and was raised after each written item, so one less is the
            ' count.
            .Current("Item_Count") = iItemNumber - 1
        End With
        ChecksBindingSource.EndEdit()

        ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)
        ' Stores the next check number for the cash account. Val reads the leading digits, so
        ' "1052" yields 1053.
        UpdateCheckNumber(gGroup, UsrAcct2.Account, Val(TextBox3.Text) + 1)

        ' Forces the bar full whatever the 10-point steps reached.
        ProgressBar1.Value = 100
        ProgressBar1.Visible = True
    End Sub
    ''' <summary>
    ''' The balance is the amount in TextBox10 less the three deposit boxes, with empty boxes
    ''' counting as zero. Example: 900 less 500 security and 400 last month gives 0, which selects
    ''' the zero-balance message.
    ''' </summary>
    Sub ttldue()
        Dim ttl As Decimal = 0
        If TextBox10.Text <> "" Then ttl += CDec(TextBox10.Text)
        If Last_Mo_DepositTextBox.Text <> "" Then ttl -= CDec(Last_Mo_DepositTextBox.Text)
        If Security_DepositTextBox.Text <> "" Then ttl -= CDec(Security_DepositTextBox.Text)
        If Cleaning_FeeTextBox.Text <> "" Then ttl -= CDec(Cleaning_FeeTextBox.Text)
        txtTtlDue.Text = ttl.ToString("c2")
        ' The branch is chosen by parsing the formatted currency text back, so its sign decides
        ' which next step the label announces.
        If CDec(txtTtlDue.Text) > 0 Then
            Label20.Text = displayname.Text & " owes money. Press 'Next' to receive payment."
        ElseIf CDec(txtTtlDue.Text) < 0 Then
            Label20.Text = displayname.Text & " is owed a refund. Press 'Next' to create a check."
        ElseIf CDec(txtTtlDue.Text) = 0 Then
            Label20.Text = displayname.Text & " has a zero balance. Press 'Next' to end the tenancy."
        End If
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
