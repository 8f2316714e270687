Imports DAO
Imports DAO.DataTypeEnum

''' <summary>
''' Report-data builders of the receivables, tenant and vendor reports, the deposit numbers, and
''' the receipt and work-order printouts that other screens ask of frmReports.
''' </summary>
Partial Public Class frmReports

#Region " Receivables "
    ''' <summary>
    ''' Aged receivables as of the posting date: each tenant's open charges, after the payments and
    ''' credits are applied to the oldest first, by age (current, 31-60, 61-90, over 90 days);
    ''' unapplied credit shows as prepaid.
    ''' </summary>
    Public Function BuildAged(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        ' The trailing arguments to NewTable come in threes (column name, DAO type, size), and
        ' size is 0 for non-text types. WorkFile goes to CreateReportDb with the table spec and is
        ' what the function returns.
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Aged", "Property_Name", dbText, 120, "Unit_Nbr", dbText, 50, _
            "Tenant_Name", dbText, 120, "Phone", dbText, 25, "AsOf", dbDate, 0, "Current", dbCurrency, 0, "Days31_60", dbCurrency, 0, _
            "Days61_90", dbCurrency, 0, "Over90", dbCurrency, 0, "Prepaid", dbCurrency, 0, "Balance", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Aged")
        ' Only the date part of the posting date is used, so its time of day affects neither the
        ' charge cutoff below nor the ages of the charges.
        Dim dAsOf As Date = gPostingDate.Date
        ' ReportSections pairs a key with the property IDs of that section. This report looks up
        ' each property's name itself instead of using the key.
        For Each sec In ReportSections(src)
            For Each prop As Guid In sec.Value
                Dim ten As DAO.Recordset = OpenQuery(src, "Select * from Tenant where Property_ID = [p0] order by Unit_Nbr", prop.ToString)
                Do While Not ten.EOF
                    ' A tenant counts as active when there is no move-out date or the move-out
                    ' falls after the as-of date. A tenant moving out on the as-of date itself
                    ' counts as inactive.
                    Dim bActive As Boolean = IsDBNull(ten.Fields("MoveOutDate").Value) OrElse ten.Fields("MoveOutDate").Value > dAsOf
                    ' "All" keeps every tenant. Otherwise bActive must equal (text <> "Inactive
                    ' Only"): "Inactive Only" keeps the inactive tenants, and any other choice
                    ' keeps only the active ones.
                    If cmbOpt1.Text = "All" Or (bActive = (cmbOpt1.Text <> "Inactive Only")) Then
                        ' Dim buckets(3) gives four slots (0 to 3), one per age band. cCredit
                        ' collects payments plus any negative charges, and it is spent against the
                        ' charges below.
                        Dim buckets(3) As Decimal, cCredit As Decimal = 0
                        ' Charges are ordered by date so that the credit applied in the next loop
                        ' pays off the oldest first. Charges dated on the as-of day are included.
                        Dim chg As DAO.Recordset = OpenQuery(src, "Select * from TCharge where Tenant_ID = [p0] and Chg_Date <= [p1] order by Chg_Date", _
                            ToGuid(ten.Fields("ID").Value).ToString, dAsOf)
                        Dim charges As New List(Of KeyValuePair(Of Date, Decimal))
                        Do While Not chg.EOF
                            Dim c As Decimal = Dec(chg.Fields("Charge").Value)
                            ' A prepaid row off any CAM (CamID below 1) repeats part of the payment posted beside it:
                            ' the tenant ledger's balance leaves it out, and so does this.
                            If Dec(chg.Fields("Type").Value) <> ChargeType.Prepaid OrElse IsDBNull(chg.Fields("CamID").Value) OrElse chg.Fields("CamID").Value >= 1 Then cCredit += Dec(chg.Fields("Payment").Value)
                            ' A positive charge is queued to be aged. A negative one is a credit,
                            ' and subtracting it adds its size to cCredit. A zero charge changes
                            ' nothing.
                            If c > 0 Then charges.Add(New KeyValuePair(Of Date, Decimal)(chg.Fields("Chg_Date").Value, c)) Else cCredit -= c
                            chg.MoveNext()
                        Loop
                        chg.Close()
                        ' Worked example: charges of 500 (100 days old) and 500 (40 days old),
                        ' with cCredit 700. The first leaves cOpen 0 and cCredit 200. The second
                        ' leaves cOpen 300 and cCredit 0, and that 300 lands in the 31-60 bucket.
                        For Each c In charges
                            ' Once the credit is used up, Math.Min gives 0 and the charge stays
                            ' fully open. If cCredit is negative, cOpen exceeds the charge by that
                            ' amount and cCredit returns to 0: a charge of 100 with cCredit -50
                            ' gives cOpen 150.
                            Dim cOpen As Decimal = c.Value - Math.Min(c.Value, cCredit)
                            cCredit -= c.Value - cOpen
                            ' Days are counted from the charge's date to the as-of date.
                            Dim nDays As Integer = (dAsOf - c.Key.Date).Days
                            ' Ages of 0 to 30 days go to slot 0, 31 to 60 to slot 1, 61 to 90 to
                            ' slot 2, and anything older to slot 3. So 30 days counts as current,
                            ' 31 goes to 31-60, and 91 goes to Over90.
                            buckets(IIf(nDays <= 30, 0, IIf(nDays <= 60, 1, IIf(nDays <= 90, 2, 3)))) += cOpen
                        Next
                        ' A tenant gets a row only when something is still open or credit is left
                        ' over. A tenant whose charges and credits cancel exactly is left out.
                        If buckets(0) + buckets(1) + buckets(2) + buckets(3) <> 0 Or cCredit <> 0 Then
                            rsOut.AddNew()
                            rsOut.Fields("Property_Name").Value = PropertyName(src, prop)
                            rsOut.Fields("Unit_Nbr").Value = ten.Fields("Unit_Nbr").Value
                            rsOut.Fields("Tenant_Name").Value = ten.Fields("DisplayName").Value
                            rsOut.Fields("Phone").Value = ten.Fields("Phone_Nbr").Value
                            rsOut.Fields("AsOf").Value = dAsOf
                            rsOut.Fields("Current").Value = buckets(0)
                            rsOut.Fields("Days31_60").Value = buckets(1)
                            rsOut.Fields("Days61_90").Value = buckets(2)
                            rsOut.Fields("Over90").Value = buckets(3)
                            ' Leftover credit is stored as a negative Prepaid. With open buckets
                            ' totalling 0 and 200 of credit left, Prepaid and Balance are both
                            ' -200. With 300 open and no credit left, Balance is 300.
                            rsOut.Fields("Prepaid").Value = -cCredit
                            rsOut.Fields("Balance").Value = buckets(0) + buckets(1) + buckets(2) + buckets(3) - cCredit
                            rsOut.Update()
                        End If
                    End If
                    ten.MoveNext()
                Loop
                ten.Close()
            Next
        Next
        ' The work database and the source are closed before the path is returned, so the report
        ' reads a finished file.
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>Receipts breakdown: the items of each receipt entered from dtStart to dtEnd in the chosen properties.</summary>
    Public Function BuildBreakdown(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Receipts", "Property_Name", dbText, 120, "Unit_Nbr", dbText, 20, _
            "Tenant_Name", dbText, 120, "Entry_Date", dbDate, 0, "Check_Nbr", dbText, 25, "Check_Amt", dbCurrency, 0, "Account", dbText, 20, _
            "Description", dbText, 90, "Amount", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Receipts")
        For Each sec In ReportSections(src)
            For Each prop As Guid In sec.Value
                ' The range is half-open, running from the start date up to but not including the
                ' day after dtEnd. An entry made at any time on the dtEnd day is therefore
                ' included.
                Dim rc As DAO.Recordset = OpenQuery(src, "Select * from Receipts where Property_ID = [p0] and Entry_Date >= [p1] and Entry_Date < [p2] order by Entry_Date", _
                    prop.ToString, dtStart.Value.Date, dtEnd.Value.Date.AddDays(1))
                Do While Not rc.EOF
                    ' Each item becomes its own output row, with its receipt's header columns
                    ' repeated. A receipt with no items produces no row at all.
                    Dim it As DAO.Recordset = OpenQuery(src, "Select * from ReceiptItems where Receipt_ID = [p0]", ToGuid(rc.Fields("ID").Value).ToString)
                    Do While Not it.EOF
                        rsOut.AddNew()
                        ' These columns are copied by the same name from the Receipts row, so
                        ' Receipts must carry each of them. Unit_Nbr here is only 20 characters
                        ' wide, against 50 in the other reports.
                        For Each s As String In New String() {"Property_Name", "Unit_Nbr", "Tenant_Name", "Entry_Date", "Check_Nbr", "Check_Amt"}
                            rsOut.Fields(s).Value = rc.Fields(s).Value
                        Next
                        ' The item's CAM_Account, CAM_Description and CAM_Amount columns become
                        ' the report's Account, Description and Amount.
                        rsOut.Fields("Account").Value = it.Fields("CAM_Account").Value
                        rsOut.Fields("Description").Value = it.Fields("CAM_Description").Value
                        rsOut.Fields("Amount").Value = it.Fields("CAM_Amount").Value
                        rsOut.Update()
                        it.MoveNext()
                    Loop
                    it.Close()
                    rc.MoveNext()
                Loop
                rc.Close()
            Next
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>The checkbook's next deposit number (CheckBook.Next_Dep_Nbr), 1 when none is set.</summary>
    Public Function GetNextDepositNumber(ByVal GroupID As Guid) As Long
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Dim rs As DAO.Recordset = OpenQuery(db, "Select Next_Dep_Nbr from CheckBook where ID = [p0]", GroupID.ToString)
        ' The result stays 1 when the checkbook ID matches no row.
        GetNextDepositNumber = 1
        ' A stored value of zero or less also yields 1, so a deposit number below 1 is never
        ' handed out.
        If rs.RecordCount > 0 Then GetNextDepositNumber = Math.Max(1, CLng(Dec(rs.Fields("Next_Dep_Nbr").Value)))
        rs.Close()
        db.Close()
    End Function

    ''' <summary>Takes the next deposit number for the deposit being printed: Next_Dep_Nbr moves on by one.</summary>
    Public Function SetNextDepositNumber(ByVal GroupID As Guid) As Boolean
        ' The number being taken is the one GetNextDepositNumber reports, read through its own
        ' connection. The stored value becomes that number plus one: a stored 7 becomes 8, and a
        ' stored 0 becomes 2, because 0 reads as 1.
        Dim nNext As Long = GetNextDepositNumber(GroupID)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", GroupID.ToString)
        ' The result is False when no checkbook row has this ID, and nothing is written in that
        ' case.
        SetNextDepositNumber = False
        If rs.RecordCount > 0 Then
            rs.Edit()
            rs.Fields("Next_Dep_Nbr").Value = nNext + 1
            rs.Update()
            SetNextDepositNumber = True
        End If
        rs.Close()
        db.Close()
    End Function

    ''' <summary>The checkbook's receipts that carry no deposit number yet.</summary>
    Public Function CountUpdepositedReceipts(ByVal GroupID As Guid) As Integer
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        ' This uses the same undeposited test as UpdateReceipts (DepositNumber null or 0), so the
        ' count matches the receipts that UpdateReceipts would number.
        Dim rs As DAO.Recordset = OpenQuery(db, "Select ID from Receipts where Group_ID = [p0] and (DepositNumber is null or DepositNumber = 0)", GroupID.ToString)
        CountUpdepositedReceipts = rs.RecordCount
        rs.Close()
        db.Close()
    End Function

    ''' <summary>Gives the checkbook's undeposited receipts the deposit number DepositNumber.</summary>
    Public Sub UpdateReceipts(ByVal GroupID As Object, ByVal DepositNumber As Long)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        ' Only receipts with no deposit number or 0 are touched. A receipt already carrying a
        ' nonzero number is never renumbered.
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Receipts where Group_ID = [p0] and (DepositNumber is null or DepositNumber = 0)", ToGuid(GroupID).ToString)
        Do While Not rs.EOF
            rs.Edit()
            rs.Fields("DepositNumber").Value = DepositNumber
            rs.Update()
            rs.MoveNext()
        Loop
        rs.Close()
        db.Close()
    End Sub

    ''' <summary>Prints one receipt on the tenant receipt layout (frmReceipts' Print Receipts).</summary>
    Public Sub PrintTenantReceipt(ByVal ReceiptID As Object)
        ' The selection formula compares the string form of the record's ID with the GUID wrapped
        ' as '{guid {...}}'. ToGuid puts the ID into one consistent text form before it is
        ' embedded.
        PrintOne("Receipt", "cstr({Receipts.ID}) = '{guid {" & ToGuid(ReceiptID).ToString & "}}'")
    End Sub

    ''' <summary>Prints one work order on the work order form (frmWorkOrders' Print).</summary>
    Public Sub PrintWorkOrder(ByVal WorkOrderID As String)
        PrintOne("Work Order Form", "cstr({WorkOrder.ID}) = '{guid {" & ToGuid(WorkOrderID).ToString & "}}'")
    End Sub

    ''' <summary>Prints the report Name for the one row the selection formula names, through PreviewReport.</summary>
    Private Sub PrintOne(ByVal Name As String, ByVal Selection As String)
        ' ReportName and gSQL are form-wide state that PreviewReport reads. The Finally block
        ' restores ReportName and clears gSQL even when printing fails, so later previews are not
        ' limited to this one row. gSQL is reset to empty, not to its earlier value.
        Dim sSaved As String = ReportName
        ReportName = Name
        gSQL = Selection
        Try
            PreviewReport("Printer")
        Finally
            gSQL = ""
            ReportName = sSaved
        End Try
    End Sub
#End Region

#Region " Tenants "
    ''' <summary>Refreshes each tenant's receipts this month (Received_MTD) and this fiscal year (YTD_Rent) as of the posting date.</summary>
    Public Sub UpdateMTDYTD()
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        ' The checkbook row supplies Fiscal_Begin as the start of the year. With no row, or a null
        ' Fiscal_Begin, the year starts on 1 January of the posting date's year.
        Dim ck As DAO.Recordset = CheckBookRow(db)
        Dim dYear As Date = IIf(ck.RecordCount > 0 AndAlso Not IsDBNull(ck.Fields("Fiscal_Begin").Value), ck.Fields("Fiscal_Begin").Value, New Date(gPostingDate.Year, 1, 1))
        ck.Close()
        ' Every tenant of the current checkbook is refreshed, moved-out tenants included.
        Dim ten As DAO.Recordset = OpenQuery(db, "Select * from Tenant where Group_ID = [p0]", guGroupID.ToString)
        Do While Not ten.EOF
            Dim cMTD As Decimal = 0, cYTD As Decimal = 0
            ' The window runs from the year start through the whole posting day. If the year start
            ' falls after the posting date, the query finds nothing and both totals become 0.
            Dim rc As DAO.Recordset = OpenQuery(db, "Select * from Receipts where Tenant_ID = [p0] and PostDate >= [p1] and PostDate < [p2]", _
                ToGuid(ten.Fields("ID").Value).ToString, dYear.Date, gPostingDate.Date.AddDays(1))
            Do While Not rc.EOF
                cYTD += Dec(rc.Fields("Check_Amt").Value)
                ' Example: posting date in mid-March with a January year start. A receipt posted
                ' 20 February counts toward YTD only, while one posted 2 March counts toward both.
                ' Because the query already starts at the year start, MTD never reaches back
                ' before it.
                If rc.Fields("PostDate").Value >= StartOfMonth(gPostingDate) Then cMTD += Dec(rc.Fields("Check_Amt").Value)
                rc.MoveNext()
            Loop
            rc.Close()
            ' Both columns are overwritten on every pass, with 0 when nothing was received.
            ten.Edit()
            ten.Fields("Received_MTD").Value = cMTD
            ten.Fields("YTD_Rent").Value = cYTD
            ten.Update()
            ten.MoveNext()
        Loop
        ten.Close()
        db.Close()
    End Sub

    ''' <summary>Full rent roll: every unit of the chosen properties with its current tenant, rent, deposit and receipts.</summary>
    Public Function Buildroll(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Tenant", "Property_Name", dbText, 120, "Unit_Nbr", dbText, 50, _
            "Size_Sq_Ft", dbDouble, 0, "DisplayName", dbText, 120, "Status", dbText, 20, "MoveInDate", dbDate, 0, "Rent_Charge", dbCurrency, 0, _
            "Security_Deposit", dbCurrency, 0, "Received_MTD", dbCurrency, 0, "YTD_Rent", dbCurrency, 0, "Current_Balance", dbCurrency, 0, "Potential_Rent", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Tenant")
        For Each sec In ReportSections(src)
            For Each prop As Guid In sec.Value
                Dim un As DAO.Recordset = OpenQuery(src, "Select * from Unit where Property_ID = [p0] order by Unit_Nbr", prop.ToString)
                Do While Not un.EOF
                    ' "Current tenant" uses the same rule as the aged report: no move-out date, or
                    ' a move-out after the posting date.
                    Dim ten As DAO.Recordset = OpenQuery(src, "Select * from Tenant where Unit_ID = [p0] and (MoveOutDate is null or MoveOutDate > [p1])", _
                        ToGuid(un.Fields("ID").Value).ToString, gPostingDate.Date)
                    rsOut.AddNew()
                    ' Unlike the other builders, the property name here is the section key, not
                    ' the Property table's name.
                    rsOut.Fields("Property_Name").Value = sec.Key
                    rsOut.Fields("Unit_Nbr").Value = un.Fields("Unit_Nbr").Value
                    rsOut.Fields("Size_Sq_Ft").Value = un.Fields("Size_Sq_Ft").Value
                    rsOut.Fields("Potential_Rent").Value = un.Fields("Potential_Rent").Value
                    ' Every unit produces exactly one row. On a vacant unit the tenant columns are
                    ' left empty.
                    rsOut.Fields("Status").Value = IIf(ten.RecordCount > 0, "Occupied", "Vacant")
                    If ten.RecordCount > 0 Then
                        ' If more than one current tenant matches the unit, only the values of the
                        ' recordset's current row, the first one, are copied.
                        For Each s As String In New String() {"DisplayName", "MoveInDate", "Rent_Charge", "Security_Deposit", "Received_MTD", "YTD_Rent", "Current_Balance"}
                            rsOut.Fields(s).Value = ten.Fields(s).Value
                        Next
                    End If
                    rsOut.Update()
                    ten.Close()
                    un.MoveNext()
                Loop
                un.Close()
            Next
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>The tenants that bills, coupons and rent summaries are printed for: those of the chosen properties still in residence.</summary>
    Private Function BillingTenants(ByVal src As DAO.Database, ByVal Prop As Guid) As DAO.Recordset
        ' Rows are ordered by unit, and the active rule is the same as in the aged report and the
        ' rent roll.
        Return OpenQuery(src, "Select * from Tenant where Property_ID = [p0] and (MoveOutDate is null or MoveOutDate > [p1]) order by Unit_Nbr", Prop.ToString, gPostingDate.Date)
    End Function

    ''' <summary>
    ''' The column spec is a flat list of name, DAO type and size triples. Callers copy it into a
    ''' new list before appending their own columns, so this shared array is never changed.
    ''' </summary>
    Private Shared ReadOnly BillingFields() As Object = {"Mgmt_Name", dbText, 50, "Mgmt_Address", dbText, 50, "Mgmt_City", dbText, 80, "Mgmt_State", dbText, 2, _
        "Mgmt_Zip", dbText, 10, "Mgmt_Phone", dbText, 25, "Select_Date", dbDate, 0, "DayDue", dbLong, 0, "Unit_nbr", dbText, 50, "Name", dbText, 255, _
        "Address", dbText, 180, "Address2", dbText, 120, "City", dbText, 120, "State", dbText, 2, "Zip_Code", dbText, 12, "Phone", dbText, 25, _
        "Message", dbMemo, 0, "Tenant_ID", dbText, 50, "ShowProperty", dbBoolean, 0, "Property_Name", dbText, 120}

    ''' <summary>
    ''' Writes one BasicBilling row per billed tenant into Table; Fill adds the row's own figures
    ''' (and may add more rows, as the coupons do).
    ''' </summary>
    Private Function BuildTenantRows(ByVal ReportBase As String, ByVal Table As DAO.TableDef, ByVal Fill As Action(Of DAO.Recordset, DAO.Recordset)) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, Table)
        Dim rsOut As DAO.Recordset = db.OpenRecordset(Table.Name)
        For Each sec In ReportSections(src)
            For Each prop As Guid In sec.Value
                ' The property row is opened once per property and handed to BasicBilling for
                ' every tenant in it.
                Dim rsProp As DAO.Recordset = OpenQuery(src, "Select * from Property where ID = [p0]", prop.ToString)
                Dim ten As DAO.Recordset = BillingTenants(src, prop)
                Do While Not ten.EOF
                    ' Only the tenant's alternate contacts flagged Alternate = True are passed to
                    ' BasicBilling.
                    Dim alt As DAO.Recordset = OpenQuery(src, "Select * from TenantAlternates where Tenant_ID = [p0] and Alternate = True", ToGuid(ten.Fields("ID").Value).ToString)
                    ' AddNew comes before BasicBilling and Fill, and Update only after Fill. Fill
                    ' therefore writes into a pending row, and a Fill that adds rows must leave
                    ' one pending for this Update.
                    rsOut.AddNew()
                    BasicBilling(rsOut, ten, alt, rsProp)
                    ' The property name is written after BasicBilling, so this value is the one
                    ' the row keeps.
                    rsOut.Fields("Property_Name").Value = rsProp.Fields("Property_Name").Value
                    Fill(rsOut, ten)
                    rsOut.Update()
                    alt.Close()
                    ten.MoveNext()
                Loop
                ten.Close()
                rsProp.Close()
            Next
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>Bills, rent detail, billing register and rent summary: each tenant's address, recurring charges and amounts due.</summary>
    Public Function BuildBilling(ByVal ReportBase As String) As String
        ' The shared BillingFields array is copied before AddRange, so the billing columns never
        ' leak into the coupon table or any other spec.
        Dim spec As New List(Of Object)(BillingFields)
        spec.AddRange(New Object() {"Rent_Charge", dbCurrency, 0, "Rent_Due", dbCurrency, 0, "Late_Rent_Due", dbCurrency, 0, "Late_Fee_this_Mo", dbCurrency, 0, _
            "CAM_DUE", dbCurrency, 0, "OneTime_Due", dbCurrency, 0, "TaxesDue", dbCurrency, 0, "Prepaid", dbCurrency, 0, "Current_Balance", dbCurrency, 0, _
            "TotalPastDue", dbCurrency, 0, "Date_Next_Due", dbDate, 0})
        Return BuildTenantRows(ReportBase, NewTable("Billing", spec.ToArray), _
            Sub(w, ten)
                ' Each amount and the next due date are copied straight from the tenant row by the
                ' same column name, without recalculation.
                For Each s As String In New String() {"Rent_Charge", "Rent_Due", "Late_Rent_Due", "Late_Fee_this_Mo", "CAM_DUE", "OneTime_Due", "TaxesDue", "Prepaid", "Current_Balance", "TotalPastDue", "Date_Next_Due"}
                    w.Fields(s).Value = ten.Fields(s).Value
                Next
            End Sub)
    End Function

    ''' <summary>Coupon books: twelve monthly coupons per tenant for the rent, the first due on the tenant's next due date (or dtStart).</summary>
    Public Function BuildCoupons(ByVal ReportBase As String) As String
        Dim spec As New List(Of Object)(BillingFields)
        spec.AddRange(New Object() {"Coupon", dbLong, 0, "Due_Date", dbDate, 0, "Amount", dbCurrency, 0})
        Return BuildTenantRows(ReportBase, NewTable("Coupons", spec.ToArray), _
            Sub(w, ten)
                ' A null Date_Next_Due falls back to the date part of dtStart.
                Dim dFirst As Date = IIf(IsDBNull(ten.Fields("Date_Next_Due").Value), dtStart.Value.Date, ten.Fields("Date_Next_Due").Value)
                ' This snapshot of the pending row already holds BasicBilling's columns and
                ' Property_Name. The snapshot is copied into each later coupon row, and its coupon
                ' columns are overwritten there.
                Dim values As New Dictionary(Of String, Object)
                For Each f As DAO.Field In w.Fields
                    values(f.Name) = f.Value
                Next
                ' Coupon 1 fills the row that BuildTenantRows opened. Each later coupon saves the
                ' previous row and opens a new one, and coupon 12 is left pending for
                ' BuildTenantRows' own Update.
                For i As Integer = 1 To 12
                    If i > 1 Then
                        w.Update()
                        w.AddNew()
                        For Each kv In values
                            w.Fields(kv.Key).Value = kv.Value
                        Next
                    End If
                    w.Fields("Coupon").Value = i
                    ' Every offset is counted from dFirst rather than from the previous coupon. A
                    ' first due date of 31 January therefore gives the end of February for coupon
                    ' 2, but 31 March for coupon 3.
                    w.Fields("Due_Date").Value = dFirst.AddMonths(i - 1)
                    ' All twelve coupons carry the tenant's current rent charge.
                    w.Fields("Amount").Value = ten.Fields("Rent_Charge").Value
                Next
            End Sub)
    End Function

    ''' <summary>
    ''' CAM summary and detail: each tenant's share of the property's common-area expenses from
    ''' dtStart to dtEnd, by the unit's square feet over the property's rentable square feet.
    ''' </summary>
    Public Function BuildCamSummary(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("CAM", "Property_Name", dbText, 120, "Unit_Nbr", dbText, 50, _
            "DisplayName", dbText, 120, "Unit_sqft", dbDouble, 0, "Rent_Sq_Ft", dbDouble, 0, "Share", dbDouble, 0, "Expenses", dbCurrency, 0, _
            "CAM_Share", dbCurrency, 0, "CAM_Billed", dbCurrency, 0, "Difference", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("CAM")
        For Each sec In ReportSections(src)
            For Each prop As Guid In sec.Value
                Dim rsProp As DAO.Recordset = OpenQuery(src, "Select * from Property where ID = [p0]", prop.ToString)
                ' The rentable square feet come from the Property row and are used as the divisor
                ' for every tenant of the property.
                Dim dSqFt As Double = Dec(rsProp.Fields("Rent_Sq_Ft").Value)
                ' The expense total is computed once per property for dtStart to dtEnd, and every
                ' tenant's row shows the same figure.
                Dim cExpenses As Decimal = GetExpenseTotal(dtStart.Value, dtEnd.Value, guGroupID, prop)
                Dim ten As DAO.Recordset = BillingTenants(src, prop)
                Do While Not ten.EOF
                    ' The share is the unit's square feet over the property's rentable square
                    ' feet, and 0 when the property has no positive area. For example, 1,200 over
                    ' 24,000 gives 0.05.
                    Dim dShare As Double = IIf(dSqFt > 0, Dec(ten.Fields("Unit_sqft").Value) / dSqFt, 0)
                    Dim cBilled As Decimal = 0
                    ' Billed CAM is the sum of Charge over the tenant's TCharge rows with a CAMID
                    ' above 0, dated from dtStart through the whole dtEnd day.
                    Dim rc As DAO.Recordset = OpenQuery(src, "Select * from TCharge where Tenant_ID = [p0] and Chg_Date >= [p1] and Chg_Date < [p2] and CAMID > 0", _
                        ToGuid(ten.Fields("ID").Value).ToString, dtStart.Value.Date, dtEnd.Value.Date.AddDays(1))
                    Do While Not rc.EOF
                        cBilled += Dec(rc.Fields("Charge").Value)
                        rc.MoveNext()
                    Loop
                    rc.Close()
                    rsOut.AddNew()
                    rsOut.Fields("Property_Name").Value = rsProp.Fields("Property_Name").Value
                    rsOut.Fields("Unit_Nbr").Value = ten.Fields("Unit_Nbr").Value
                    rsOut.Fields("DisplayName").Value = ten.Fields("DisplayName").Value
                    rsOut.Fields("Unit_sqft").Value = ten.Fields("Unit_sqft").Value
                    rsOut.Fields("Rent_Sq_Ft").Value = dSqFt
                    rsOut.Fields("Share").Value = dShare
                    rsOut.Fields("Expenses").Value = cExpenses
                    ' With expenses of 10,000 and a share of 0.05, CAM_Share is 500.00. The share
                    ' is rounded to cents, and Difference below uses the same rounded value.
                    rsOut.Fields("CAM_Share").Value = Math.Round(cExpenses * CDec(dShare), 2)
                    rsOut.Fields("CAM_Billed").Value = cBilled
                    ' A positive Difference means less was billed than the share: 500.00 share
                    ' with 450 billed gives 50. Vacant units get no row, so the shares shown can
                    ' total less than the expenses.
                    rsOut.Fields("Difference").Value = Math.Round(cExpenses * CDec(dShare), 2) - cBilled
                    rsOut.Update()
                    ten.MoveNext()
                Loop
                ten.Close()
                rsProp.Close()
            Next
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Label rows for Vendor, Owner or Tenant labels in a table of that name: Skip blank labels
    ''' first (the used labels of the sheet), then one per row of the current checkbook that the
    ''' filter (a " where ..." clause) keeps. False when no row is found.
    ''' </summary>
    Public Function CopyToLabels(ByVal ReportBase As String, ByVal Table As String, ByVal Skip As Integer, ByVal Filter As String, ByRef DBase As String) As Boolean
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        ' Any table other than Owner or Tenant is read with the Vendor column names.
        Dim names() As String = {"Vendor_Name", "Address", "Address2", "City", "State", "Zip_Code"}
        If Table = "Owner" Then names = New String() {"Name", "Address_1", "Address_2", "City", "State", "Zip_Code"}
        If Table = "Tenant" Then names = New String() {"DisplayName", "Address", "Address2", "City", "State", "Zip_Code"}
        Dim sql As String = "Select * from " & Table
        ' A non-blank Filter is appended as it stands, so it must already begin with " where". A
        ' blank filter gets a plain Group_ID clause.
        If Filter.Trim > "" Then sql &= " " & Filter & " and Group_ID = [p0]" Else sql &= " where Group_ID = [p0]"
        Dim rs As DAO.Recordset = OpenQuery(src, sql & " order by " & names(0), guGroupID.ToString)
        ' When no row matches, no work database is created and DBase is left as it was.
        If rs.RecordCount = 0 Then
            MsgBox("There are no labels to print.", Title:=ReportName)
            rs.Close()
            src.Close()
            Return False
        End If
        Dim db As DAO.Database = CreateReportDb(ReportBase, DBase, NewTable(Table, "Name", dbText, 120, "Address1", dbText, 120, "Address2", dbText, 120, _
            "City", dbText, 30, "State", dbText, 2, "Zip_Code", dbText, 12))
        Dim rsOut As DAO.Recordset = db.OpenRecordset(Table)
        ' Skip blank rows come first so that the first real label lands after the sheet's used
        ' labels. A Skip of 0 or less writes none.
        For i As Integer = 1 To Skip
            rsOut.AddNew()
            rsOut.Update()
        Next
        Do While Not rs.EOF
            rsOut.AddNew()
            ' The copy is positional: output columns 0 to 5 (Name, Address1, Address2, City,
            ' State, Zip_Code) line up with the names array in order.
            For i As Integer = 0 To 5
                rsOut.Fields(i).Value = rs.Fields(names(i)).Value
            Next
            rsOut.Update()
            rs.MoveNext()
        Loop
        rs.Close()
        rsOut.Close()
        db.Close()
        src.Close()
        Return True
    End Function
#End Region

#Region " Vendors "
    ''' <summary>The Vendor SQL for a SetFilter clause: a scope and name limits, or a " where ..." clause.</summary>
    Private Shared Function VendorSql(ByVal Filter As String) As String
        Dim f As String = Filter.Trim
        ' A filter that already starts with "where" is used as it stands. Otherwise every
        ' lower-case " where " inside is turned into " and ", so "Type = 'A' where Vendor_Name >=
        ' 'M'" becomes "where Type = 'A' and Vendor_Name >= 'M'".
        If f.StartsWith("where", StringComparison.OrdinalIgnoreCase) Then Return "Select * from Vendor " & f & " order by Vendor_Name"
        If f > "" Then Return "Select * from Vendor where " & f.Replace(" where ", " and ") & " order by Vendor_Name"
        Return "Select * from Vendor order by Vendor_Name"
    End Function

    ''' <summary>
    ''' Vendor ledger: the vendors that Filter keeps and their checks posted from dtStart to dtEnd,
    ''' with each vendor's running total.
    ''' </summary>
    Public Function VendorLedger(ByVal ReportBase As String, ByVal ReportPath As String, ByVal Filter As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Vendor", "ID", dbText, 50, "Vendor_Name", dbText, 60, "Address", dbText, 30, _
            "City", dbText, 30, "State", dbText, 2, "Zip_Code", dbText, 12, "Check_Nbr", dbText, 25, "Post_Date", dbDate, 0, "Memo", dbText, 90, _
            "Check_Amt", dbCurrency, 0, "Balance", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Vendor")
        ' Vendors themselves are not limited to the current checkbook. The check query below does
        ' that limiting.
        Dim ven As DAO.Recordset = src.OpenRecordset(VendorSql(Filter))
        Do While Not ven.EOF
            Dim cTotal As Decimal = 0
            ' The status, type and group conditions match UpdateVendorYTD's, so both reports count
            ' the same checks. The date range includes the whole dtEnd day.
            Dim chk As DAO.Recordset = OpenQuery(src, "Select * from Checks where Vendor_ID = [p0] and Group_ID = [p1] and PostStatus = 1 and Type <> 3 and Post_Date >= [p2] and Post_Date < [p3] order by Post_Date, Check_Nbr", _
                ToGuid(ven.Fields("ID").Value).ToString, guGroupID.ToString, dtStart.Value.Date, dtEnd.Value.Date.AddDays(1))
            Do While Not chk.EOF
                ' The total is added to before the row is written, so Balance includes this check:
                ' checks of 100 and 250 give balances of 100 and 350. A vendor with no checks gets
                ' no rows.
                cTotal += Dec(chk.Fields("Check_Amt").Value)
                rsOut.AddNew()
                ' The vendor ID is stored as text here, while UpdateVendorYTD stores it as a GUID.
                rsOut.Fields("ID").Value = ToGuid(ven.Fields("ID").Value).ToString
                For Each s As String In New String() {"Vendor_Name", "Address", "City", "State", "Zip_Code"}
                    rsOut.Fields(s).Value = ven.Fields(s).Value
                Next
                For Each s As String In New String() {"Check_Nbr", "Post_Date", "Memo", "Check_Amt"}
                    rsOut.Fields(s).Value = chk.Fields(s).Value
                Next
                rsOut.Fields("Balance").Value = cTotal
                rsOut.Update()
                chk.MoveNext()
            Loop
            chk.Close()
            ven.MoveNext()
        Loop
        ven.Close()
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Vendor 1099: each vendor's payments of the year chosen (checks posted in it) as its calendar
    ''' year-to-date total, in Vendor and VendorYTD tables; FromText and ToText get the year's span.
    ''' </summary>
    Public Function UpdateVendorYTD(ByVal ReportBase As String, ByRef ToText As String, ByRef FromText As String) As String
        Dim WorkFile As String = ""
        ' The year follows the system clock, not the posting date. Any choice starting with
        ' "Previous" means the year before the current one.
        Dim nYear As Integer = IIf(cmbOpt1.Text.StartsWith("Previous"), Now.Year - 1, Now.Year)
        Dim dFrom As New Date(nYear, 1, 1)
        FromText = dFrom.ToShortDateString
        ' One year after 1 January, less a day, gives 31 December. FromText and ToText are display
        ' text only, and the query uses dFrom directly.
        ToText = dFrom.AddYears(1).AddDays(-1).ToShortDateString
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, _
            NewTable("Vendor", "ID", dbGUID, 0, "Group_ID", dbGUID, 0, "Vendor_Name", dbText, 30, "Address", dbText, 30, "Address2", dbText, 30, "City", dbText, 30, _
                "State", dbText, 2, "Zip_Code", dbText, 12, "TINcd", dbBoolean, 0, "TIN_Nbr", dbText, 20, "Type", dbText, 10), _
            NewTable("VendorYTD", "Group_ID", dbGUID, 0, "Vendor_ID", dbGUID, 0, "Calendar_Year", dbLong, 0, "Calendar_YTD_Pmts", dbCurrency, 0))
        Dim rsVen As DAO.Recordset = db.OpenRecordset("Vendor"), rsYTD As DAO.Recordset = db.OpenRecordset("VendorYTD")
        Dim ven As DAO.Recordset = src.OpenRecordset("Select * from Vendor order by Vendor_Name")
        Do While Not ven.EOF
            Dim cTotal As Decimal = 0
            ' The range is half-open from 1 January to the next 1 January, so every check posted
            ' on 31 December counts.
            Dim chk As DAO.Recordset = OpenQuery(src, "Select Check_Amt from Checks where Vendor_ID = [p0] and Group_ID = [p1] and PostStatus = 1 and Type <> 3 and Post_Date >= [p2] and Post_Date < [p3]", _
                ToGuid(ven.Fields("ID").Value).ToString, guGroupID.ToString, dFrom, dFrom.AddYears(1))
            Do While Not chk.EOF
                cTotal += Dec(chk.Fields("Check_Amt").Value)
                chk.MoveNext()
            Loop
            chk.Close()
            ' Vendors whose net total is exactly 0 are left out of both tables. A negative total
            ' is still written.
            If cTotal <> 0 Then
                rsVen.AddNew()
                ' Each kept vendor gets one Vendor row and one VendorYTD row, linked by the same
                ' GUID and checkbook ID.
                rsVen.Fields("ID").Value = ToGuid(ven.Fields("ID").Value)
                rsVen.Fields("Group_ID").Value = guGroupID
                For Each s As String In New String() {"Vendor_Name", "Address", "Address2", "City", "State", "Zip_Code", "TINcd", "TIN_Nbr", "Type"}
                    rsVen.Fields(s).Value = ven.Fields(s).Value
                Next
                rsVen.Update()
                rsYTD.AddNew()
                rsYTD.Fields("Group_ID").Value = guGroupID
                rsYTD.Fields("Vendor_ID").Value = ToGuid(ven.Fields("ID").Value)
                rsYTD.Fields("Calendar_Year").Value = nYear
                rsYTD.Fields("Calendar_YTD_Pmts").Value = cTotal
                rsYTD.Update()
            End If
            ven.MoveNext()
        Loop
        ven.Close()
        rsVen.Close()
        rsYTD.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function
#End Region

End Class
