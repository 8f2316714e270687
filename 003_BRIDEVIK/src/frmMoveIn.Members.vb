''' <summary>The move-in wizard's accounts, prorated rent and amounts received.</summary>
Partial Public Class frmMoveIn

    ' Whether the toolbars show their labels (frmMain's Show Labels menu).
    Private w As Boolean

    Private Shared Function TextAmount(ByVal tb As TextBox) As Decimal
        If tb Is Nothing OrElse Not IsNumeric(tb.Text) Then Return 0
        Return CDec(tb.Text)
    End Function

    ''' <summary>The total received is the sum of the amounts received for each item.</summary>
    Private Sub TotalDistributed()
        If ttlrcvd Is Nothing Then Exit Sub
        Dim total As Decimal = 0
        For Each tb As TextBox In New TextBox() {rentrcvd, feesrcvd, apprcvd, secRcvd, lastmoRcvd, cleaningrcvd, taxesrcvd}
            total += TextAmount(tb)
        Next
        ttlrcvd.Text = total.ToString("c2")
    End Sub

    ''' <summary>
    ''' Points every account picker at the checkbook and, once the unit is chosen, at the tenant's
    ''' property. The first call (bInit) also starts the deposit pickers on the checkbook's default
    ''' deposit accounts.
    ''' </summary>
    Private Sub SetAccts(ByVal bInit As Boolean)
        Dim pID As Guid = Guid.Empty
        If TenantBindingSource.Current IsNot Nothing Then pID = ToGuid(TenantBindingSource.Current("Property_ID"))
        For Each ua As usrAcct In New usrAcct() {UsrAcct1, UsrAcct2, UsrAcct3, UsrAcct4, UsrAcct5, UsrAcct6, UsrAcct7, UsrAcct8, UsrAcct9}
            If ua Is Nothing Then Continue For
            ua.GroupID = TGroup
            ua.PropertyID = pID
        Next
        If bInit Then
            UsrAcct2.Account = GetDefaultAccount(TGroup, AcctType.Security)
            UsrAcct3.Account = GetDefaultAccount(TGroup, AcctType.LastMonth)
            UsrAcct4.Account = GetDefaultAccount(TGroup, AcctType.Cleaning)
            ' The receipt goes to the checkbook's cash account; the application fee to its fees account.
            UsrAcct6.Account = GetDefaultAccount(TGroup, AcctType.Cash)
            UsrAcct1.Account = GetDefaultAccount(TGroup, AcctType.OtherFees)
        End If
    End Sub

    ''' <summary>
    ''' The rent for the rest of the move-in month: the monthly rent times the days from the move-in
    ''' date to the month's end over the days of the month (e.g. $900 from the 21st of a 30-day month
    ''' gives $300.00).
    ''' </summary>
    Private Sub CalcProrate()
        If txtProratedRent Is Nothing OrElse MoveInDateTimePicker Is Nothing Then Exit Sub
        Dim d As Date = MoveInDateTimePicker.Value.Date
        Dim iDays As Integer = Date.DaysInMonth(d.Year, d.Month)
        txtProratedRent.Text = Math.Round(TextAmount(Rent_ChargeTextBox) * (iDays - d.Day + 1) / iDays, If(ckRounding IsNot Nothing AndAlso ckRounding.Checked, 0, 2)).ToString("c2")
        If lblDailyrate IsNot Nothing Then lblDailyrate.Text = Math.Round(TextAmount(Rent_ChargeTextBox) / iDays, 2).ToString("c2")
        If TxtDaystoDue IsNot Nothing Then TxtDaystoDue.Text = Math.Max(DateDiff(DateInterval.Day, d, Date_Next_DueDateTimePicker1.Value.Date), 0)
    End Sub

    ''' <summary>
    ''' The total due at move-in: the prorated rent, the application and other fees, the one-time
    ''' charges, the three deposits and the tax.
    ''' </summary>
    Private Sub CalcTotalDue()
        If TextBox22 Is Nothing Or ttlDuetxt Is Nothing Then Exit Sub
        Dim ttl As Decimal = 0
        For Each tb As TextBox In New TextBox() {txtProratedRent, TextBox21, TextBox18, txtOneTime, TextBox20, TextBox19, TextBox17, TextBox42}
            ttl += TextAmount(tb)
        Next
        TextBox22.Text = ttl.ToString("c2")
        ttlDuetxt.Text = TextBox22.Text
    End Sub

    ''' <summary>The one-time charges' total, shown on the fees page.</summary>
    Private Sub OneTimeTotal()
        Dim ttl As Decimal = 0
        For Each r As DataGridViewRow In DGOneTime.Rows
            ttl += CDec(r.Cells(1).Value)
        Next
        txtOneTime.Text = ttl.ToString("c2")
        CalcTotalDue()
    End Sub

    ''' <summary>
    ''' Writes the new tenant (with the deposits received, which the move-out later refunds or
    ''' retains) and its alternate contact.
    ''' </summary>
    Private Sub SaveTenant()
        ValidateActive(Me)
        With TenantBindingSource
            .Current("Rent_Charge") = TextAmount(Rent_ChargeTextBox)
            ' A new tenant's ledger starts at zero (the ledger routines read the balance before adding).
            If IsDBNull(.Current("Current_Balance")) Then .Current("Current_Balance") = 0
            .Current("MoveInDate") = MoveInDateTimePicker.Value.Date
            ' The name built from the name fields is set in code, which doesn't commit its binding.
            .Current("DisplayName") = displayname.Text
            ' The status is stored as the index of cmbStatus, in GetFilter's order, as the move-out does.
            .Current("Status") = Math.Max(cmbStatus.SelectedIndex, 0)
            .Current("Date_Next_Due") = Date_Next_DueDateTimePicker1.Value.Date
            ' The rent period, coded as the tenant screen codes it (Monthly 2, Other 9), and the
            ' grace days: the tenant screen reads both.
            Dim iPeriod As Integer = cmbRentType.Items.IndexOf(ComboBox5.Text)
            .Current("Payment_type") = If(iPeriod < 0, 2, If(iPeriod = 7, 9, iPeriod))
            .Current("GraceDays") = NumericUpDown1.Value
            .Current("Security_Deposit") = TextAmount(secRcvd)
            .Current("Last_Mo_Deposit") = TextAmount(lastmoRcvd)
            .Current("Cleaning_Fee") = TextAmount(cleaningrcvd)
            .Current("Date_Sec_Deposit") = MoveInDateTimePicker.Value.Date
            .EndEdit()
        End With
        TenantAlternatesBindingSource.EndEdit()
        TenantTableAdapter.Update(_2008dataDataSet.Tenant)
        TenantAlternatesTableAdapter.Update(_2008dataDataSet.TenantAlternates)
        ' The unit moved into shows as Occupied (status 1 of the unit tree) from now on.
        Dim u As Integer = UnitBindingSource.Find("ID", TenantBindingSource.Current("Unit_ID"))
        If u >= 0 Then UnitBindingSource(u)("Status") = 1 : UnitBindingSource.EndEdit() : UnitTableAdapter.Update(_2008dataDataSet.Unit)
    End Sub

    ''' <summary>
    ''' Saves the tenant, puts what is due at move-in on its ledger (prorated rent, fees, one-time
    ''' charges, tax) and, when bReceipt (Receive), writes the first receipt: the deposits on the
    ''' receipt itself, the other amounts received as its items against those charges. Posted when
    ''' Post is ticked.
    ''' </summary>
    Public Sub ReceiveMoveIn(Optional ByVal bReceipt As Boolean = True)
        If bReceived Then Exit Sub
        SaveTenant()
        Dim t As DataRowView = TenantBindingSource.Current
        Dim dt As Date = MoveInDateTimePicker.Value.Date
        ' Each charge: description, account, amount due, amount received, rent, one-time, type.
        Dim items As New List(Of Object())
        items.Add(New Object() {"Prorated rent", GetDefaultAccount(TGroup, AcctType.Rent), TextAmount(txtProratedRent), TextAmount(rentrcvd), True, False, ChargeType.Base})
        items.Add(New Object() {"Application fee", UsrAcct1.Account, TextAmount(TextBox21), TextAmount(apprcvd), False, True, ChargeType.OneTime})
        items.Add(New Object() {"Move-in fees", GetDefaultAccount(TGroup, AcctType.OtherFees), TextAmount(TextBox18), TextAmount(feesrcvd), False, True, ChargeType.OneTime})
        items.Add(New Object() {"Taxes", GetDefaultAccount(TGroup, AcctType.SalesTax), TextAmount(TextBox42), TextAmount(taxesrcvd), False, False, ChargeType.Taxes})
        For Each r As DataGridViewRow In dgOneTimePaid.Rows
            items.Add(New Object() {r.Cells(0).Value, r.Cells(3).Value, CDec(r.Cells(1).Value), CDec(Val(r.Cells(2).Value)), False, True, ChargeType.OneTime})
        Next
        Dim ids As New List(Of Guid)
        For Each it As Object() In items
            Dim id As Guid = Guid.NewGuid
            ids.Add(id)
            CreateCharge(t, it(1).ToString, it(2), it(0).ToString, it(6), dt, ckPost.Checked, 0, id.ToString)
        Next
        ' Read before the new receipt row takes over the boxes bound to it.
        Dim sCheck As String = If(cmbPmtType.Text = "Cash", "Cash", Check_NbrTextBox.Text)
        If bReceipt And TextAmount(ttlrcvd) <> 0 Then
            gRID = Guid.NewGuid
            ReceiptsBindingSource.Position = ReceiptsBindingSource.IndexOf(ReceiptsBindingSource.AddNew())
            With ReceiptsBindingSource
                .Current("ID") = gRID
                .Current("Group_ID") = TGroup
                .Current("Property_ID") = t("Property_ID")
                .Current("Unit_ID") = t("Unit_ID")
                .Current("Unit_Nbr") = t("Unit_Nbr")
                .Current("Tenant_ID") = t("ID")
                .Current("Property_Name") = FindPropertyname(t("Property_ID").ToString)
                .Current("Tenant_Name") = t("DisplayName")
                .Current("Type") = 2
                .Current("Description") = If(NoteTextBox.Text > "", NoteTextBox.Text, "Move-in")
                .Current("Check_Nbr") = sCheck
                .Current("PmtType") = Math.Max(cmbPmtType.SelectedIndex, 0)
                .Current("Check_Amt") = TextAmount(ttlrcvd)
                .Current("Cash_Account") = UsrAcct6.Account
                .Current("Security_Deposit") = TextAmount(secRcvd)
                .Current("Acct_Security_Dep") = UsrAcct2.Account
                If TextAmount(lastmoRcvd) <> 0 Then .Current("Last_Mo_Deposit") = TextAmount(lastmoRcvd)
                .Current("Acct_Last_Mo_Dep") = UsrAcct3.Account
                .Current("Cleaning_Deposit") = TextAmount(cleaningrcvd)
                .Current("Acct_Cleaning_Dep") = UsrAcct4.Account
                .Current("PostStatus") = 0
                .Current("Entry_Date") = dt
                .Current("Date_Update") = Now
                .Current("Updated_By") = gUser.Name
            End With
            ' The amounts received other than the deposits become the receipt's items, each
            ' against the charge it pays.
            Dim cnt As Long = 0
            For i As Integer = 0 To items.Count - 1
                If items(i)(3) > 0 Then
                    AddCharge(gRID, items(i)(0).ToString, Val(items(i)(1)), items(i)(3), items(i)(4), items(i)(5), cnt, ids(i))
                    ReceiptItemsBindingSource.Current("Check_nbr") = sCheck
                    ReceiptItemsBindingSource.EndEdit()
                    cnt += 1
                End If
            Next
            ReceiptsBindingSource.Current("CAM_Items") = cnt
            ReceiptsBindingSource.EndEdit()
            ReceiptsTableAdapter.Update(_2008dataDataSet.Receipts)
            ReceiptItemsTableAdapter.Update(_2008dataDataSet.ReceiptItems)
            If ckPost.Checked Then PostSavedReceipt(gRID, dt)
        End If
        UpdateTenantLedgerBalance(t("ID"))
        bReceived = True
        lblStatus.Text = If(gRID = Guid.Empty, "Charges written.", "Receipt written" & If(ckPost.Checked, " and posted.", "."))
    End Sub

End Class
