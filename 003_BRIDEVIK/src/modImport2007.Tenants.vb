' Copies tenants from a legacy source database into the new schema, one tenant for each source
' Tenant row that names a unit. It first reads the source CheckBook table into an in-memory array
' of group IDs and group type codes, so each tenant can be classed as a business or personal
' occupant without reopening that table. For each qualifying tenant it writes a Tenant row, an
' optional lease and lease adjustment, a Closes row and two TenantAlternates rows, one for the
' alternate contact and one for the employer. All of these rows carry new GUIDs that GetID maps
' from legacy values, and the new tenant GUID is registered through AddID. Progress goes to
' frmImport after each source row, and the function returns True once the recordsets are closed.
Imports Microsoft.Office.Interop
Partial Module modImport2007

    ''' <summary>
    ''' Reads only from srcdb and appends rows to newdb. The tenant, group, property and unit keys
    ''' are tied together by GUIDs that are built here or fetched through GetID by legacy value and
    ''' kind. Any exception before the final Return leaves the function without returning a value,
    ''' and rows already appended stay in newdb.
    ''' </summary>
    Public Function AppendTenants(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim PaymentType As Integer, TenantType As String, Bcycle As String, OtherFee As String, param As DAO.Parameter
        Dim cnt As Integer, SQL As String, KeyAccount As String, Complement As String, PrimaryOccupant As String, StartDate As Date
        Dim FirstName As String, MI As String, LastName As String, TenantName As String, BuildingID As String, ElectricRate As Double
        Dim GarageID As String, ParkingID As String, Keys As Integer, res As Boolean = False, NextDueDate As Date, txt As String
        Dim PriorBillDate As Date, DueDate As Date, CurrentBalance As Double, InitialBalance As Double, InitialRent As Double
        Dim GarageAmount As Double, OSBalance As Double, Vacated As Boolean, GarageNbr As Integer, registerVehicle As Boolean, RentDue As Double
        Dim taxcode As String, LoanAmount As Double, InterestRate As Double, PrepayPenalty As Double, PrepayPenaltyMethod As String
        Dim DueDay As Integer, ParkingNbr As Integer, TRs As DAO.Recordset, NewTenantID As Guid, NewGroupID As Guid, Taxable As Boolean
        Dim PropertyType As String, Vacant As String, PastDueMonths As String, PastDue As String, VacateDate As String, Renewal As Date
        Dim rsListing As DAO.Recordset, rsNewTenantAlt As DAO.Recordset, NewTenantAltId As Guid, DateClosed As DateTime
        Dim Tenants As DAO.Recordset, LateFeeCode As String, TaxCodes As DAO.Recordset, UnitadjustmentDate As Date
        Dim rsCheckbook As DAO.Recordset, CheckBookID As Integer, PropertySF As Integer, UnitSF As Integer, ParkingSpacesSF As Integer
        Dim values(,) As Object, NewPropertyID As Guid, PropUnitID As Guid, UnitAdjustments As DAO.Recordset, rsTenUnit As DAO.Recordset
        Dim NewUnitID As Guid, GroupID As Guid, GrpType As String, unitValue As Double, CurrentTenant As String, TenantType1 As String
        Dim TenantID As Guid, UnitName As String, FirstoflastMonth As Date
        Dim rsChecking As DAO.Recordset, z As Integer, rsTenant As DAO.Recordset, OtherFeeDue As Double, NewCloseId As Guid
        Dim rsClose As DAO.Recordset, rsLease As DAO.Recordset, rsLeaseAdj As DAO.Recordset, HouseRules As String, TenantName1 As String
        Dim NewLeaseID As Guid, NewLease1ID As Guid, NewLeaseAdjID As Guid, ParkingGroupId As Guid, ProrationTotal As Double
        Dim RentDays As Integer, AmountOwed As Double, Terms As String, prompt As String, reply As Integer, Address As String, FullAddress As String
        Dim LowerValue As Double, ExtValue As Double, Payments As Integer, LoanAmount1 As Double, LoanAmount2 As Double
        Dim RatePer As Integer, Rate As Double, LoanAmount3 As Double, LoanAmount4 As Double
        Dim Loan1NbrPayments As Integer, Loan1PeriodPayment As Double
        Dim ProgStep As Double, ProgInc As Double

        ' MoveLast followed by MoveFirst visits every row, so RecordCount counts the whole
        ' CheckBook table before it sizes the progress step and the lookup array.
        rsCheckbook = srcdb.OpenRecordset("CheckBook")
        SQL = ""
        cnt = 0
        If rsCheckbook.RecordCount > 0 Then
            rsCheckbook.MoveLast()
            rsCheckbook.MoveFirst()
        End If
        ' These four destination recordsets stay open for the whole loop, and each tenant appends
        ' rows to them.
        rsClose = newdb.OpenRecordset("Closes")
        rsNewTenantAlt = newdb.OpenRecordset("TenantAlternates")
        rsLease = newdb.OpenRecordset("Leases")
        rsLeaseAdj = newdb.OpenRecordset("Lease_Adjustments")


        frmImport.UpdateStep(0)
        ' ProgStep is each CheckBook row's share of 100. With 4 rows each step adds 25, and an
        ' empty table gives a single step of 100. The step is then added once for each source
        ' Tenant row in the loop below.
        If rsCheckbook.RecordCount > 0 Then
            ProgStep = 100 / rsCheckbook.RecordCount
        Else
            ProgStep = 100
        End If
        ProgInc = ProgStep
        frmImport.UpdateStep(ProgInc)
        ' Using RecordCount as the upper bound gives RecordCount+1 rows, numbered 0 to
        ' RecordCount. The loop fills rows 0 to RecordCount-1 with Check_Book_ID in column 0 and
        ' Group_Type in column 1, and leaves the last row as Nothing.
        ReDim values(rsCheckbook.RecordCount, 1)
        Do While Not rsCheckbook.EOF
            values(cnt, 0) = rsCheckbook.Fields("Check_Book_ID").Value
            values(cnt, 1) = rsCheckbook.Fields("Group_Type").Value
            rsCheckbook.MoveNext()
            cnt = cnt + 1
        Loop

        ' rsTenant is the destination. rsCheckbook is reused below for the source Tenant table, so
        ' from here on it no longer holds CheckBook rows.
        rsTenant = newdb.OpenRecordset("Tenant")

        rsCheckbook = srcdb.OpenRecordset("Tenant")
        If rsCheckbook.RecordCount > 0 Then
            rsCheckbook.MoveFirst()
            Do While Not rsCheckbook.EOF
                ' A source row with a null Grp_Prop_Unit is skipped entirely, with no tenant,
                ' close or alternate rows written, but it still advances the progress bar.
                If Not IsDBNull(rsCheckbook.Fields("Grp_Prop_Unit").Value) Then

                    With rsTenant
                        .AddNew()
                        ' SQL is reused here to hold the tenant's display name. It is reset for
                        ' each tenant, so a null Name leaves it empty, and the business name or
                        ' parsed name parts then come out empty too.
                        SQL = ""
                        TenantID = Guid.NewGuid
                        ' GetID turns each legacy key into the new GUID for its kind. The unit key
                        ' is uppercased before the lookup. AddID records the new tenant GUID under
                        ' the source unit name.
                        GroupID = GetID(rsCheckbook.Fields("Grp_ID").Value, "Checkbook")
                        NewPropertyID = GetID(rsCheckbook.Fields("Grp_Prop").Value, "Property")
                        NewUnitID = GetID(rsCheckbook.Fields("Grp_Prop_Unit").Value.ToUpper, "Unit")
                        AddID(rsCheckbook.Fields("Grp_Prop_Unit_Name").Value.ToString, TenantID, "Tenant")

                        ' Every key column is written as text in the form "{guid {...}}", and the
                        ' lease, close and alternate rows below use the same form.
                        .Fields("ID").Value = "{guid {" & TenantID.ToString & "}}"
                        .Fields("Group_Id").Value = "{guid {" & GroupID.ToString & "}}"
                        .Fields("Property_Id").Value = "{guid {" & NewPropertyID.ToString & "}}"
                        .Fields("Unit_ID").Value = "{guid {" & NewUnitID.ToString & "}}"

                        ' Scans the whole array, and the last row whose ID equals Grp_ID and whose
                        ' type is R, B, C or M sets GrpType. GrpType is not cleared between
                        ' tenants, so a tenant with no matching row keeps the previous tenant's
                        ' type.
                        For z = 0 To UBound(values)
                            If values(z, 0) = rsCheckbook.Fields("Grp_ID").Value Then
                                Select Case values(z, 1)
                                    Case "R"
                                        GrpType = values(z, 1)
                                    Case "B"
                                        GrpType = values(z, 1)
                                    Case "C"
                                        GrpType = values(z, 1)
                                    Case "M"
                                        GrpType = values(z, 1)
                                End Select
                            End If
                        Next

                        If Not IsDBNull(rsCheckbook.Fields("Unit_Nbr").Value) Then
                            .Fields("Unit_Nbr").Value = rsCheckbook.Fields("Unit_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Unit_sqft").Value) Then
                            .Fields("Unit_sqft").Value = rsCheckbook.Fields("Unit_sqft").Value
                        End If

                        If Not IsDBNull(rsCheckbook.Fields("Name").Value) Then
                            SQL = rsCheckbook.Fields("Name").Value
                            .Fields("DisplayName").Value = SQL
                        End If

                        ' Only groups of type B are stored as businesses: the whole name becomes
                        ' Business_Name and OccType is 2. All other types get OccType 0. ParseName
                        ' is then given the name and five emptied strings, and those strings are
                        ' written out as the title and the name parts.
                        If GrpType = "B" Then
                            .Fields("Business_Name").Value = SQL
                            .Fields("OccType").Value = 2
                        Else
                            .Fields("OccType").Value = 0
                            FirstName = ""
                            MI = ""
                            LastName = "" : Complement = ""
                            TenantName = ""
                            ParseName(SQL, TenantName, FirstName, MI, LastName, Complement)
                            .Fields("Title").Value = TenantName
                            .Fields("First_name").Value = FirstName
                            If Not MI Is Nothing Then
                                If Not IsDBNull(MI) Then
                                    ' The middle initial is cut to the MI field's defined size.
                                    ' For example, with a size of 1, "Jo" becomes "J". cnt is
                                    ' reused here because the array counter is no longer needed.
                                    cnt = Min(.Fields("MI").Size, MI.Length)
                                    .Fields("MI").Value = MI.Substring(0, cnt)
                                End If
                            End If
                            .Fields("Surname").Value = LastName
                            .Fields("Complement").Value = Complement
                        End If

                        ' Status is set to 0 for every imported tenant.
                        .Fields("Status").Value = 0

                        ' Each copy below runs only when the source value is non-null, so a null
                        ' leaves the destination field at its default. Some fields change names on
                        ' the way, for example Base_Rent goes to Rent_Charge and Late_due goes to
                        ' Late_Fee_this_Mo.
                        If Not IsDBNull(rsCheckbook.Fields("Address").Value) Then
                            .Fields("Address").Value = rsCheckbook.Fields("Address").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("City").Value) Then
                            .Fields("City").Value = rsCheckbook.Fields("City").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("State").Value) Then
                            .Fields("State").Value = rsCheckbook.Fields("State").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Zip_Code").Value) Then
                            .Fields("Zip_Code").Value = rsCheckbook.Fields("Zip_Code").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Phone_Nbr").Value) Then
                            .Fields("Phone_Nbr").Value = rsCheckbook.Fields("Phone_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Cell_Nbr").Value) Then
                            .Fields("Cell_Nbr").Value = rsCheckbook.Fields("Cell_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Email").Value) Then
                            .Fields("Email").Value = rsCheckbook.Fields("Email").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Drivers_Lic").Value) Then
                            .Fields("Drivers_Lic").Value = rsCheckbook.Fields("Drivers_Lic").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Soc_Sec_Nbr").Value) Then
                            .Fields("Soc_Sec_Nbr").Value = rsCheckbook.Fields("Soc_Sec_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Nbr_Times_Late").Value) Then
                            .Fields("Nbr_Times_Late").Value = rsCheckbook.Fields("Nbr_Times_Late").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Nbr_non_Suff_Funds").Value) Then
                            .Fields("Nbr_non_Suff_Funds").Value = rsCheckbook.Fields("Nbr_non_Suff_Funds").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Date_Last_Delinquent").Value) Then
                            .Fields("Date_Last_Delinquent").Value = rsCheckbook.Fields("Date_Last_Delinquent").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Security_Deposit").Value) Then
                            .Fields("Security_Deposit").Value = rsCheckbook.Fields("Security_Deposit").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Date_Sec_Deposit").Value) Then
                            .Fields("Date_Sec_Deposit").Value = rsCheckbook.Fields("Date_Sec_Deposit").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Cleaning_Fee").Value) Then
                            .Fields("Cleaning_Fee").Value = rsCheckbook.Fields("Cleaning_Fee").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Last_Mo_Deposit").Value) Then
                            .Fields("Last_Mo_Deposit").Value = rsCheckbook.Fields("Last_Mo_Deposit").Value
                        End If

                        If Not IsDBNull(rsCheckbook.Fields("Base_Rent").Value) Then
                            .Fields("Rent_Charge").Value = rsCheckbook.Fields("Base_Rent").Value
                        End If

                        If Not IsDBNull(rsCheckbook.Fields("Rent_Due").Value) Then
                            .Fields("Rent_Due").Value = rsCheckbook.Fields("Rent_Due").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Late_due").Value) Then
                            .Fields("Late_Fee_this_Mo").Value = rsCheckbook.Fields("Late_due").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Other_Fee_due").Value) Then
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("OneTime_Charge").Value) Then
                            .Fields("OneTime_Charge").Value = rsCheckbook.Fields("OneTime_Charge").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Late_Date").Value) Then
                            .Fields("Late_Date").Value = rsCheckbook.Fields("Late_Date").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Late_Fee").Value) Then
                            .Fields("Late_Fee_Charge").Value = rsCheckbook.Fields("Late_Fee").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Current_Balance").Value) Then
                            .Fields("Current_Balance").Value = rsCheckbook.Fields("Current_Balance").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Late_Date").Value) Then
                            .Fields("Late_Balance").Value = rsCheckbook.Fields("Late_Date").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Receipt_MTD").Value) Then
                            .Fields("Received_MTD").Value = rsCheckbook.Fields("Receipt_MTD").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("YTD_Rent").Value) Then
                            .Fields("YTD_Rent").Value = rsCheckbook.Fields("YTD_Rent").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("PrintUnit").Value) Then
                            ' A PrintUnit of "Y" becomes True, and any other non-null value
                            ' becomes False.
                            .Fields("PrintUnit").Value = IIf(rsCheckbook.Fields("PrintUnit").Value = "Y", True, False)
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("LastRentZero").Value) Then
                            .Fields("LastRentZero").Value = rsCheckbook.Fields("LastRentZero").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("NextRentDue").Value) Then
                            .Fields("NextRentDue").Value = rsCheckbook.Fields("NextRentDue").Value
                        End If
                        ' Billing_Cycle M gives PaymentType 2 and sets NextDueDate to the first of
                        ' the month after LastAccessed, so 10 March gives 1 April. B gives 1 and W
                        ' gives 0, and neither sets NextDueDate. Any other code changes neither
                        ' variable, so both keep the values from the previous tenant.
                        If Not IsDBNull(rsCheckbook.Fields("Billing_Cycle").Value) Then
                            Payments = 0
                            Select Case rsCheckbook.Fields("Billing_Cycle").Value
                                Case "M"
                                    PaymentType = 2
                                    NextDueDate = DateAdd(DateInterval.Month, 1, FirstOfMonth(LastAccessed))
                                Case "B"
                                    PaymentType = 1
                                Case "W"
                                    PaymentType = 0
                            End Select

                            ' Date_Next_Due set here is replaced two lines below, and GraceDays is
                            ' fixed at 5 for every tenant that has a billing cycle.
                            .Fields("Date_Next_Due").Value = NextDueDate
                            .Fields("Payment_type").Value = PaymentType
                            .Fields("GraceDays").Value = 5
                            ' Builds a date string with 01 first, the tenant's day_rent_Due second
                            ' and the year 1900. A due day of 15 gives "#01/15/1900#", so the
                            ' stored value carries the rent day rather than a real next due date.
                            .Fields("Date_Next_Due").Value = CDate("#01/" & rsCheckbook.Fields("day_rent_Due").Value.ToString & "/1900#")
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Use_Alternate").Value) Then
                            ' A Use_Alternate of 0 becomes False, and any other non-null value
                            ' becomes True.
                            .Fields("Use_Alternate").Value = IIf(rsCheckbook.Fields("Use_Alternate").Value = 0, False, True)
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("MoveOut").Value) Then
                            .Fields("MoveOutDate").Value = rsCheckbook.Fields("MoveOut").Value
                        End If
                        ' Without Lease_Comm_Date, the move-in date is one month before
                        ' NextDueDate, so 1 April gives 1 March. NextDueDate is only computed for
                        ' monthly cycles, so other tenants get the value set by the last monthly
                        ' tenant.
                        If Not IsDBNull(rsCheckbook.Fields("Lease_Comm_Date").Value) Then
                            .Fields("MoveInDate").Value = rsCheckbook.Fields("Lease_Comm_Date").Value
                        Else
                            .Fields("MoveInDate").Value = DateAdd(DateInterval.Month, -1, NextDueDate)

                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alert").Value) Then
                            .Fields("Alert").Value = rsCheckbook.Fields("Alert").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Eviction_date").Value) Then
                            .Fields("Eviction_date").Value = rsCheckbook.Fields("Eviction_date").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Tenant_Occupied").Value) Then
                            .Fields("Tenant_Occupied").Value = rsCheckbook.Fields("Tenant_Occupied").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("DD_Processed").Value) Then
                            .Fields("DD_Processed").Value = rsCheckbook.Fields("DD_Processed").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("DD_Amount").Value) Then
                            .Fields("DD_Amount").Value = rsCheckbook.Fields("DD_Amount").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("DD_Enabled").Value) Then
                            .Fields("DD_Enabled").Value = rsCheckbook.Fields("DD_Enabled").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Unique_Tenant_ID").Value) Then
                            .Fields("LegacyID").Value = rsCheckbook.Fields("Unique_Tenant_ID").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Comments").Value) Then
                            .Fields("Comments").Value = rsCheckbook.Fields("Comments").Value
                        End If
                        ' A non-null Loan_1 marks the tenant as having a loan. Each loan detail is
                        ' then copied only when it is non-null itself.
                        If Not IsDBNull(rsCheckbook.Fields("Loan_1").Value) Then
                            .Fields("Loan").Value = True
                            .Fields("Loan_Amount").Value = rsCheckbook.Fields("Loan_1").Value
                            If Not IsDBNull(rsCheckbook.Fields("Rate_1").Value) Then
                                .Fields("Rate").Value = rsCheckbook.Fields("Rate_1").Value
                            End If
                            If Not IsDBNull(rsCheckbook.Fields("Months_1").Value) Then
                                .Fields("Months").Value = rsCheckbook.Fields("Months_1").Value
                            End If
                            If Not IsDBNull(rsCheckbook.Fields("Pmt_Method_1").Value) Then
                                .Fields("Pmt_Method").Value = rsCheckbook.Fields("Pmt_Method_1").Value
                            End If
                            If Not IsDBNull(rsCheckbook.Fields("Loan_1_date").Value) Then
                                .Fields("Origination_Date").Value = rsCheckbook.Fields("Loan_1_date").Value
                            End If
                            If Not IsDBNull(rsCheckbook.Fields("Interest_1_Acct").Value) Then
                                .Fields("Interest_Acct").Value = rsCheckbook.Fields("Interest_1_Acct").Value
                            End If
                            If Not IsDBNull(rsCheckbook.Fields("Principal_1_Acct").Value) Then
                                .Fields("Principal_Acct").Value = rsCheckbook.Fields("Principal_1_Acct").Value
                            End If
                        End If
                        ' The tax fields are fixed at no tax. Date_Update and Updated_by stamp the
                        ' row with the current time and gUser.Name, as every row written below
                        ' also does.
                        .Fields("Taxrate").Value = 0
                        .Fields("Taxable").Value = False
                        .Fields("Date_Update").Value = Now
                        .Fields("Updated_by").Value = gUser.Name
                        'Add Lease Expiration
                        If Not IsDBNull(rsCheckbook.Fields("Lease_Expir_Date").Value) Then
                            ' The lease is built while the tenant record is still in AddNew, so
                            ' Lease_Name reads DisplayName and Unit_nbr from the tenant's unsaved
                            ' edit buffer, for example "Name - 12".
                            Dim LeaseID As Guid
                            LeaseID = Guid.NewGuid
                            With rsLease
                                .AddNew()
                                .Fields("ID").Value = "{guid {" & LeaseID.ToString & "}}"
                                .Fields("Lease_Name").Value = rsTenant.Fields("DisplayName").Value & " - " & rsTenant.Fields("Unit_nbr").Value
                                .Fields("Group_Id").Value = "{guid {" & GroupID.ToString & "}}"
                                .Fields("Property_Id").Value = "{guid {" & NewPropertyID.ToString & "}}"
                                .Fields("Unit_ID").Value = "{guid {" & NewUnitID.ToString & "}}"
                                ' Lease_Memo and Lease_Comm_Date are copied without a null check,
                                ' unlike the tenant fields above.
                                .Fields("Terms").Value = rsCheckbook.Fields("Lease_Memo").Value
                                .Fields("Lease_Expir_Date").Value = rsCheckbook.Fields("Lease_Expir_Date").Value
                                .Fields("Lease_Start_Date").Value = rsCheckbook.Fields("Lease_Comm_Date").Value
                                .Update(1, False)
                            End With
                            ' An adjustment row is written only when Lease_Adj_Date is present. An
                            ' Adj_Type of 0 stores the source Adj_val in Adj_per, and any other
                            ' type stores it in Adj_val. A null Adj_Type leaves both fields empty.
                            If Not IsDBNull(rsCheckbook.Fields("Lease_Adj_Date").Value) Then
                                With rsLeaseAdj
                                    .AddNew()

                                    .Fields("Lease_ID").Value = "{guid {" & LeaseID.ToString & "}}"
                                    .Fields("Lease_Adj_Date").Value = rsCheckbook.Fields("Lease_Adj_Date").Value
                                    If Not IsDBNull(rsCheckbook.Fields("Adj_Type").Value) Then
                                        .Fields("Adj_Type").Value = rsCheckbook.Fields("Adj_Type").Value
                                        If rsCheckbook.Fields("Adj_Type").Value = 0 Then
                                            .Fields("Adj_per").Value = rsCheckbook.Fields("Adj_val").Value
                                        Else
                                            .Fields("Adj_val").Value = rsCheckbook.Fields("Adj_val").Value
                                        End If
                                    End If

                                    .Update(1, False)
                                End With
                            End If
                            ' After the inner With blocks end, these fields refer to the tenant
                            ' again. The lease and adjustment rows are already saved before the
                            ' tenant's own Update, and Lease_id links the tenant to the new lease.
                            .Fields("Lease").Value = True
                            .Fields("Lease_id").Value = "{guid {" & LeaseID.ToString & "}}"
                        Else
                            .Fields("Lease").Value = False

                        End If
                        ' Update(1, False) is a regular DAO update of the tenant record. It must
                        ' come after the lease fields are set, because AddNew is still pending
                        ' until this call.
                        .Update(1, False)
                    End With
                    ' Adds one Closes row for each imported tenant, linking the tenant's GUID to
                    ' its group's GUID.
                    With rsClose
                        .AddNew()
                        .Fields("Group_ID").Value = "{guid {" & GroupID.ToString & "}}"
                        .Fields("Tenant_ID").Value = "{guid {" & TenantID.ToString & "}}"
                        .Fields("Date_Update").Value = Now
                        .Fields("Updated_by").Value = gUser.Name
                        .Update(1, False)
                    End With

                    ' Adds two TenantAlternates rows per tenant, told apart by the Alternate and
                    ' Employment flags. Both are written even when all their source fields are
                    ' null. This first row holds the alternate contact and its relationship.
                    With rsNewTenantAlt
                        .AddNew()
                        .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
                        .Fields("Alternate").Value = True
                        .Fields("Group_ID").Value = "{guid {" & GroupID.ToString & "}}"
                        .Fields("Tenant_ID").Value = "{guid {" & TenantID.ToString & "}}"
                        .Fields("Property_ID").Value = "{guid {" & NewPropertyID.ToString & "}}"
                        .Fields("Unit_ID").Value = "{guid {" & NewUnitID.ToString & "}}"
                        .Fields("Date_Update").Value = Now
                        .Fields("Updated_by").Value = gUser.Name
                        If Not IsDBNull(rsCheckbook.Fields("Alt_name").Value) Then
                            .Fields("Name").Value = rsCheckbook.Fields("Alt_name").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_Address").Value) Then
                            .Fields("Address").Value = rsCheckbook.Fields("Alt_Address").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_City").Value) Then
                            .Fields("City").Value = rsCheckbook.Fields("Alt_City").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_State").Value) Then
                            .Fields("State").Value = rsCheckbook.Fields("Alt_State").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_Zip").Value) Then
                            .Fields("Zip_Code").Value = rsCheckbook.Fields("Alt_Zip").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_Phone").Value) Then
                            .Fields("Phone_Nbr").Value = rsCheckbook.Fields("Alt_Phone").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_Cell_Nbr").Value) Then
                            .Fields("Cell_Nbr").Value = rsCheckbook.Fields("Alt_Cell_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_Email").Value) Then
                            .Fields("Email").Value = rsCheckbook.Fields("Alt_Email").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Alt_Relationship").Value) Then
                            .Fields("Relationship").Value = rsCheckbook.Fields("Alt_Relationship").Value
                        End If
                        .Update(1, False)
                    End With

                    ' The second row holds the employer, and only this row receives a fax number.
                    With rsNewTenantAlt
                        .AddNew()
                        .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
                        .Fields("Employment").Value = True
                        .Fields("Group_ID").Value = "{guid {" & GroupID.ToString & "}}"
                        .Fields("Tenant_ID").Value = "{guid {" & TenantID.ToString & "}}"
                        .Fields("Property_ID").Value = "{guid {" & NewPropertyID.ToString & "}}"
                        .Fields("Unit_ID").Value = "{guid {" & NewUnitID.ToString & "}}"
                        .Fields("Date_Update").Value = Now
                        .Fields("Updated_by").Value = gUser.Name
                        If Not IsDBNull(rsCheckbook.Fields("Employer_Name").Value) Then
                            .Fields("Name").Value = rsCheckbook.Fields("Employer_Name").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_Addr").Value) Then
                            .Fields("Address").Value = rsCheckbook.Fields("Employer_Addr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_City").Value) Then
                            .Fields("City").Value = rsCheckbook.Fields("Employer_City").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_State").Value) Then
                            .Fields("State").Value = rsCheckbook.Fields("Employer_State").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_Zip_Code").Value) Then
                            .Fields("Zip_Code").Value = rsCheckbook.Fields("Employer_Zip_Code").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_Phone_Nbr").Value) Then
                            .Fields("Phone_Nbr").Value = rsCheckbook.Fields("Employer_Phone_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_Fax_Nbr").Value) Then
                            .Fields("Fax_Nbr").Value = rsCheckbook.Fields("Employer_Fax_Nbr").Value
                        End If
                        If Not IsDBNull(rsCheckbook.Fields("Employer_Email").Value) Then
                            .Fields("Email").Value = rsCheckbook.Fields("Employer_Email").Value
                        End If
                        .Update(1, False)
                    End With

                End If
                ' The progress bar advances for every source Tenant row, including skipped ones,
                ' by the step computed from the CheckBook row count.
                rsCheckbook.MoveNext()
                ProgInc = ProgInc + ProgStep
                frmImport.UpdateStep(ProgInc)
            Loop
        End If

        ' Errors while closing these four recordsets are ignored. The tenant and source recordsets
        ' are closed without a guard, so a failure there still propagates.
        Try
            rsClose.Close()
        Catch ex As Exception

        End Try
        Try
            rsNewTenantAlt.Close()
        Catch ex As Exception

        End Try
        Try
            rsLease.Close()
        Catch ex As Exception

        End Try
        Try
            rsLeaseAdj.Close()
        Catch ex As Exception

        End Try
        rsTenant.Close()
        rsCheckbook.Close()
        rsLease = Nothing
        rsLeaseAdj = Nothing
        rsTenant = Nothing
        rsCheckbook = Nothing
        ' res becomes True only here.
        res = True
        Return res
    End Function

End Module
