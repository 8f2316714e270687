Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Module modImport2007

    Dim dbe As DAO.DBEngine
    Dim iddb As DAO.Database
    Dim idrs As DAO.Recordset
    Public aryFn(,) As Defs
    Public LastAccessed As DateTime
    Public aryIDS() As colIDs
    'this routine adds an Ins
    Public Sub AddIns(ByRef NewTbl As DAO.Recordset, ByRef SrcTbl As DAO.Recordset, ByVal Type As String)
        'tenantinsurance' is the new table
        'tenant is the source table for the inusrance in old bridevik
        Dim Cmpy As String, mPhone As String, Disc As String
        Dim mValue As String, mExpire As String, mPolicy As String
        Dim Inscode As Integer
        With NewTbl
            .AddNew()
            ' Any other Type leaves Inscode at 0.
            Select Case Type
                Case "General"
                    Inscode = 2
                Case "HOA"
                    Inscode = 3
                Case "Rental"
                    Inscode = 7
                Case "Warranty"
                    Inscode = 4
                Case "Title"
                    Inscode = 8
            End Select
            If Type = "General" Then
                Cmpy = "Insurance_Co"

                mPhone = "Insurance_Co_Phone"
                mValue = "Insured_Value"
                mExpire = "Policy_Expiration_Date"
                mPolicy = "Policy_Nbr"

            Else
                ' Other types read columns named after the type. Example: "HOA" reads
                ' HOA_Insurance_Co, HOA_Phone, HOA_Value, HOA_Expiration and HOA_Policy. These
                ' columns must exist in the source row, or Fields throws.
                Cmpy = Type & "_" & "Insurance_Co"
                mPhone = Type & "_" & "Phone"
                mValue = Type & "_" & "Value"
                mExpire = Type & "_" & "Expiration"
                mPolicy = Type & "_" & "Policy"
            End If
            ' IDs are stored as text in the form "{guid {...}}", which later code reads back with
            ' Substring(7, 36).
            .Fields("ID").Value = "{guid {" & System.Guid.NewGuid().ToString() & "}}"
            ' Old group IDs map through the "Checkbook" entries and property IDs through the
            ' "Property" entries added with AddID.
            .Fields("Group_ID").Value = "{guid {" & GetID(SrcTbl.Fields("grp_ID").Value, "Checkbook").ToString() & "}}"
            .Fields("Property_ID").Value = "{guid {" & GetID(SrcTbl.Fields("Property_ID").Value, "Property").ToString() & "}}"
            .Fields("Type").Value = Inscode
            ' A null source value leaves the field unset in the new row.
            If Not IsDBNull(SrcTbl.Fields.Item(Cmpy).Value) Then .Fields("Company").Value = SrcTbl.Fields.Item(Cmpy).Value
            If Not IsDBNull(SrcTbl.Fields.Item(mPhone).Value) Then .Fields("Phone").Value = SrcTbl.Fields.Item(mPhone).Value
            If Not IsDBNull(SrcTbl.Fields(mValue).Value) Then .Fields("Value").Value = SrcTbl.Fields(mValue).Value
            If Not IsDBNull(SrcTbl.Fields(mExpire).Value) Then .Fields("Expiration").Value = SrcTbl.Fields(mExpire).Value
            If Not IsDBNull(SrcTbl.Fields(mPolicy).Value) Then .Fields("Policy_Number").Value = SrcTbl.Fields(mPolicy).Value
            .Fields("Date_Update").Value = Now
            .Fields("Updated_by").Value = gUser.Name
            .Update()
        End With
    End Sub
    'this routine gets the access id from the ID file based on the type and property id
    Public Function GetID(ByVal ID As String, ByVal Type As String) As Guid

        ' A linear search over all mappings, in which the first entry matching both Type and old
        ' ID wins. With no match the loop ends without setting the result, so the Guid default is
        ' returned.
        For j As Int64 = 0 To UBound(aryIDS)
            If aryIDS(j).Type = Type Then
                If aryIDS(j).OldID = ID Then
                    GetID = aryIDS(j).NewID
                    Exit For
                End If
            End If
        Next
    End Function
    Public Function AddID(ByVal OldID As String, ByVal NewID As Guid, ByVal Type As String)
        Dim usize As Int64
        ' The array must already be dimensioned, since UBound fails on an array that was never
        ' sized. Each call grows it by one and copies the existing entries.
        usize = UBound(aryIDS) + 1
        ReDim Preserve aryIDS(usize)
        With aryIDS(usize)
            .OldID = OldID
            .NewID = NewID
            .Type = Type
        End With

    End Function
    ''' <summary>
    ''' Rewrites Balance and AmtApplied on each tenant's tcharge rows and resets due dates for
    ''' Payment_type 2 tenants. It also posts owner charges for deposits that payments do not cover.
    ''' </summary>
    Public Function CalculateTenantLedgers(ByRef newdb As DAO.Database) As Boolean
        'function to calculate the project ledger
        'calculates tenant ledger based on going thru the tenat table, getting each tenant and create a running ledger for them
        Dim SecCharges As Control, CleanCharges As Control, ChgType As Integer, secamt As Decimal, applyamt As Decimal, currbal As Decimal
        Dim cl As Control, ttenant As Guid, tunit As Guid, tgroup As Guid
        Dim strsql As String, nextdue As Date, secdep As Decimal, cleandep As Decimal, Lastmo As Decimal
        Dim prevAmounttoApply As Decimal, lastchargedate As Date, Prevlastchargedate As Date
        Dim nextduedate As Date, Account As String, tAccount As Array, ChargePerc As Double
        Dim prevnextduedate As Date
        Dim applicants As Integer, tprop As Guid, tnextdue As Date
        Dim cancharge As Boolean, prevcancharge As Boolean
        Dim chargedate As Date
        Dim DueDay As Integer
        Dim secbal As Decimal, cleanbal As Decimal, CleanAcct As String, petbal As Decimal
        Dim strid As String, tid As Guid
        Dim ctprcnt As Double, rtprcnt As Double
        Dim WriteAmt As Decimal, TotWriteAmt As Decimal
        Dim TWriteAmt As Decimal
        Dim rsTenant As DAO.Recordset
        Dim rsLedger As DAO.Recordset
        Dim rsTCS As DAO.Recordset
        Dim rtype As String
        Dim chgs As Boolean
        Dim TAmtApp As Decimal, BadDebtCharge As Decimal
        Dim results As Boolean = False
        Dim dtype As Integer
        Dim rTran As Decimal
        Dim FirstPaymentDate As Date
        Dim oldLCdate As Date
        Dim FirstPayment As Boolean
        Dim Step1 As Double
        Dim Progress As Double
        Dim vacdate As Date
        Dim rsbadcharge As DAO.Recordset
        Dim badcharge As Decimal


        WriteAmt = 0
        rsTenant = newdb.OpenRecordset("Tenant")
        'step through each tenant
        frmImport.UpdateStep(0)
        ' Each tenant adds Step1 to the progress value. Example: 40 tenants gives 2.5 each,
        ' reaching 100 after the last one.
        If rsTenant.RecordCount > 0 Then Step1 = 100 / rsTenant.RecordCount Else Step1 = 100

        If rsTenant.RecordCount Then
            While Not rsTenant.EOF
                ' An exception ends only this tenant's work, with a message. MoveNext sits outside
                ' the Try, so the loop moves on. Progress is not advanced when the failure comes
                ' before the ledger pass ends.
                Try
                    'get the first charge input the first due date as the first charge +1 month
                    'get the security charge
                    ' get the cleaning charge
                    'get the last month charge
                    'get the apply yto rent values and last charge date from ledger and next due as last charge plus a month

                    'initialize variables
                    WriteAmt = Nothing
                    badcharge = Nothing
                    lastchargedate = Nothing
                    chargedate = Nothing
                    'set the security deposit fields
                    secdep = Nothing
                    If Not IsDBNull(rsTenant.Fields("Security_Deposit").Value) Then
                        secdep = rsTenant.Fields("Security_Deposit").Value
                    End If
                    'cleaning fee
                    cleandep = Nothing
                    If Not IsDBNull(rsTenant.Fields("Cleaning_Fee").Value) Then
                        cleandep = rsTenant.Fields("Cleaning_Fee").Value
                    End If
                    'last month charge
                    Lastmo = Nothing
                    If Not IsDBNull(rsTenant.Fields("Last_Mo_Deposit").Value) Then
                        Lastmo = rsTenant.Fields("Last_Mo_Deposit").Value
                    End If
                    'applied to rent amt
                    applyamt = Nothing
                    secamt = Nothing

                    'get the tenant and group id for the next operations
                    tid = New Guid(rsTenant.Fields("ID").Value.ToString.Substring(7, 36))
                    tgroup = New Guid(rsTenant.Fields("Group_ID").Value.ToString.Substring(7, 36))

                    Account = GetImportDefaultAccount(newdb, tgroup, AcctType.Security)
                    ' For the first tenant rsLedger has not been opened, so Close throws and the
                    ' error is ignored. For later tenants it closes the previous tenant's ledger.
                    Try
                        rsLedger.Close()
                    Catch ex As Exception

                    End Try

                    ' The running balances written below depend on this order: post date, then
                    ' higher Type codes first within a date, then record number.
                    rsLedger = newdb.OpenRecordset("Select * from  tcharge where Tenant_ID ='" & tid.ToString & "' order by Post_date ASC, Type Desc, Recnum asc")

                    rTran = Nothing
                    Prevlastchargedate = Nothing
                    'gather changes and daye applied
                    'steps thru the tenant file and gathers the security,clean and last month chgs, amount chgd to rent, apply to rent
                    Dim tai As Decimal = Nothing
                    Dim tupd As Date = Nothing
                    Dim tupa As Decimal = Nothing
                    Dim oldcurrbal As Decimal = Nothing
                    chgs = False
                    Dim tRNT As Double = Nothing
                    Dim cdebug As String
                    currbal = Nothing
                    With rsLedger
                        cdebug = rsTenant.Fields("DisplayName").Value
                        Debug.Print(cdebug)
                        If .RecordCount > 0 Then
                            .MoveFirst()
                            If Not IsDBNull(rsLedger.Fields("Post_Date").Value) Then
                                chargedate = rsLedger.Fields("Post_Date").Value
                            ElseIf Not IsDBNull(rsLedger.Fields("Chg_Date").Value) Then

                                chargedate = rsLedger.Fields("Chg_Date").Value
                            End If
                            ' The first pass only gathers totals. tai sums payments on posted
                            ' Credit and Charge rows, and tupa keeps the payment of the last
                            ' posted security-deposit row rather than a sum.
                            While Not .EOF
                                ChgType = .Fields("Type").Value
                                'credits for charges and credits
                                If .Fields("PostStatus").Value = 1 And (ChgType = modTenLedger.ChargeType.Credit Or ChgType = modTenLedger.ChargeType.Charge) Then
                                    tai += .Fields("payment").Value
                                ElseIf .Fields("PostStatus").Value = 1 And ChgType = modTenLedger.ChargeType.SecurityDeposit Then
                                    'security dep
                                    tupa = .Fields("Payment").Value
                                ElseIf .Fields("PostStatus").Value = 1 And (ChgType >= modTenLedger.ChargeType.BadDebt And ChgType <= modTenLedger.ChargeType.SecurityDepositToOwner) Then
                                    'chgtype od 5 thru 13 is bad debts
                                End If
                                .MoveNext()
                            End While
                            .MoveFirst()

                            While Not .EOF
                                ChgType = .Fields("Type").Value

                                secamt = 0#
                                'process here
                                frmImport.UpdateStep(Progress)
                                If .Fields("postStatus").Value = PostStatus.Posted Then
                                    Select Case ChgType
                                        Case modTenLedger.ChargeType.Credit
                                            currbal -= .Fields("payment").Value
                                        Case modTenLedger.ChargeType.SecurityDeposit
                                            'security dep
                                            currbal += .Fields("Charge").Value
                                            secamt = currbal - rsTenant.Fields("Current_Balance").Value
                                        Case modTenLedger.ChargeType.Tax, modTenLedger.ChargeType.Charge, modTenLedger.ChargeType.Maint, modTenLedger.ChargeType.LatFeeCharge, modTenLedger.ChargeType.Utils, modTenLedger.ChargeType.NSFCharge, modTenLedger.ChargeType.OtherCharge, modTenLedger.ChargeType.WriteOff
                                            'Apply charges to rent
                                            secamt = Min(.Fields("Charge").Value, tai)
                                            tai -= secamt

                                            'add the balance back
                                            currbal += .Fields("charge").Value

                                            'set the nest duedate	
                                            If .Fields("Post_date").Value > lastchargedate Then lastchargedate = .Fields("Post_date").Value

                                            tRNT += .Fields("Charge").Value
                                            If ChgType = modTenLedger.ChargeType.BadDebt Then
                                                BadDebtCharge += .Fields("Charge").Value
                                            ElseIf ChgType = modTenLedger.ChargeType.WriteOff Then
                                                TotWriteAmt += .Fields("Charge").Value
                                            ElseIf ChgType = modTenLedger.ChargeType.SecInterest Then
                                                secbal += .Fields("Charge").Value
                                            ElseIf ChgType = modTenLedger.ChargeType.LatFeeCharge Then
                                                petbal += .Fields("Charge").Value
                                            End If
                                        Case modTenLedger.ChargeType.Returned
                                            'check for return check
                                    End Select
                                End If
                                ' Every row is rewritten, posted or not. An unposted row gets the
                                ' running balance so far and an applied amount of 0, because
                                ' secamt is reset for each row.
                                .Edit()
                                .Fields("Balance").Value = currbal
                                .Fields("AmtApplied").Value = secamt
                                .Update()
                                .MoveNext()
                            End While
                        End If

                    End With
                    Progress += Step1

                    'step handle the income
                    'steps thru the tenant file and gathers the security,clean and last month chgs, amount chgd to rent, apply to rent
                    dtype = rsTenant.Fields("Payment_type").Value
                    'set the due dates
                    If dtype = 2 Then
                        prevnextduedate = rsTenant.Fields("Date_Next_Due").Value
                        ' The sentinel tested here means no due day was set, so the 1st is used.
                        If rsTenant.Fields("Date_Next_Due").Value = ("#1/1/1900#") Then
                            DueDay = 1
                        Else
                            DueDay = DateAndTime.Day(rsTenant.Fields("Date_Next_Due").Value)
                        End If
                        ' The next due date keeps the tenant's due day and moves to the month
                        ' after the last charge. Example: a last charge in month 3 with due day 10
                        ' gives day 10 of month 4. A due day past the month's end uses its last day.
                        nextduedate = DateAdd(DateInterval.Month, 1, New Date(Year(lastchargedate), Month(lastchargedate), 1))

                        nextduedate = nextduedate.AddDays(Math.Min(DueDay, Date.DaysInMonth(nextduedate.Year, nextduedate.Month)) - 1)
                        'save the record

                        'write the due date to the next due date member
                        'write the last charge date
                        'write the Late Date
                        With rsTenant
                            .Edit()


                            .Fields("Date_Last_Charge").Value = lastchargedate
                            .Fields("Date_Next_Due").Value = nextduedate
                            ' Late_Date is five days past the due date, moved back one month.
                            ' Example: a due date of day 1 of month 4 gives a late date of day 6
                            ' of month 3.
                            .Fields("Late_Date").Value = DateAdd(DateInterval.Month, -1, DateAdd(DateInterval.Day, 5, nextduedate))
                            .Update()
                        End With

                    End If

                    'secur dep adjustment
                    If secdep > tai Then
                        'if they don't pay the secur dep, we need to create the secur dep description
                        Account = GetImportDefaultAccount(newdb, tgroup, AcctType.Security)
                        ' These owner charges go into tcharge after this tenant's ledger pass, so
                        ' they are not in the balances just written. They are dated with
                        ' chargedate, which the ledger pass takes from the first row's Post_Date,
                        ' or from Chg_Date when that is null.
                        Call CreateSecurityCharge(rsTenant, secdep - tai, "Sec. Dep. (pd to owner)", modTenLedger.ChargeType.SecurityDepositToOwner, chargedate, Account, newdb)
                    End If

                    ' tupa is the payment on the last posted security-deposit row, so the
                    ' last-month shortfall is measured against that and not against tai.
                    If Lastmo > tupa Then
                        'if they don't pay the last month , we need to create the last month  description
                        Account = GetImportDefaultAccount(newdb, tgroup, AcctType.Cleaning)
                        Call CreateSecurityCharge(rsTenant, Lastmo - tupa, "Last Mo (pd to owner)", modTenLedger.ChargeType.LastMonthDepositToOwner, chargedate, Account, newdb)
                    End If
                    If cleandep > TAmtApp Then
                        'if they don't pay the Cleaning deposit , we need to create the cleaning deposit to owner description
                        Account = GetImportDefaultAccount(newdb, tgroup, AcctType.Cleaning)
                        Call CreateSecurityCharge(rsTenant, cleandep - TAmtApp, "Clean/Pet (pd to owner)", modTenLedger.ChargeType.CleaningDepositToOwner, chargedate, Account, newdb)
                    End If

                    'update the frmoldimport progress bar
                    frmImport.UpdateStep(Progress)

                Catch ex As Exception
                    MsgBox("Error calculating the ledger of tenant " & rsTenant.Fields("DisplayName").Value)
                End Try

                rsTenant.MoveNext()
            End While

        End If
        Try
            rsLedger.Close()
        Catch ex As Exception
        End Try
        Try
            rsTenant.Close()
        Catch ex As Exception
        End Try
        rsTenant = Nothing
        rsLedger = Nothing

        ' Always returns True: per-tenant failures are reported by a message in the loop, not
        ' to the caller.
        Return True    'return true

    End Function
    ''' <summary>
    ''' Adds one posted tcharge row for a tenant from the old data, mapping its old keys through
    ''' aryIDS.
    ''' </summary>
    Public Sub CreateDummyCharge(ByRef TenantTbl As DAO.Recordset, ByVal Amount As Decimal, ByVal Description As String, ByVal itype As modTenLedger.ChargeType, ByVal pdate As Date, ByVal Account As String, ByVal CamID As Integer, ByRef newdb As DAO.Database)
        'free charge for rent
        'or for cam
        'if camid is 0, then its free rent
        'otherwise its cam
        Dim GroupID As Guid
        Dim tChgs As DAO.Recordset = Nothing
        Dim PropID As Guid
        Dim unitid As Guid
        Dim tenantid As Guid
        Try
            tChgs = newdb.OpenRecordset("Tcharge")
            PropID = GetID(TenantTbl.Fields("Grp_Prop").Value, "Property")
            GroupID = GetID(TenantTbl.Fields("Grp_Id").Value, "Checkbook")
            ' The same Grp_Prop_Unit_Name key looks up both the tenant and the unit, under
            ' different mapping types.
            tenantid = GetID(TenantTbl.Fields("Grp_Prop_Unit_Name").Value, "Tenant")
            unitid = GetID(TenantTbl.Fields("Grp_Prop_Unit_Name").Value, "UNit")
            With tChgs
                .AddNew()
                .Fields("id").Value = "{guid {" & System.Guid.NewGuid().ToString() & "}}"
                .Fields("Tenant_ID").Value = "{guid {" & tenantid.ToString & "}}"
                .Fields("Group_ID").Value = "{guid {" & GroupID.ToString & "}}"
                .Fields("Property_ID").Value = "{guid {" & PropID.ToString & "}}"
                .Fields("Unit_ID").Value = "{guid {" & unitid.ToString & "}}"


                .Fields("Property_Name").Value = FindPropertyname(newdb, PropID.ToString)
                .Fields("Tenant_Name").Value = TenantTbl.Fields("name").Value
                .Fields("Unit_nbr").Value = TenantTbl.Fields("Unit_nbr").Value
                .Fields("Charge").Value = Amount
                ' Only Charge carries the amount and Payment is 0, so this row stays an open
                ' charge.
                .Fields("Payment").Value = 0
                .Fields("Amtapplied").Value = 0
                ' Descriptions are cut to 30 characters, and shorter text is kept whole.
                .Fields("Description").Value = Description.Substring(0, Min(Description.Length, 30))
                .Fields("type").Value = itype
                .Fields("CAMID").Value = CamID
                .Fields("Chg_date").Value = pdate
                .Fields("Account").Value = Account
                .Fields("PostStatus").Value = 1
                .Fields("Balance").Value = 0
                .Fields("Post_Date").Value = pdate
                .Fields("Date_Update").Value = Now
                .Fields("Updated_by").Value = gUser.Name
                .Update()
            End With
        Catch ex As Exception
            ' Errors go to HandleError and are not passed to the caller.
            Call HandleError(ex)
        Finally
            If tChgs IsNot Nothing Then tChgs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Adds a posted tcharge row for a deposit sent to the owner, using the new tenant row's IDs.
    ''' </summary>
    Public Sub CreateSecurityCharge(ByRef TenantTbl As DAO.Recordset, ByVal Amount As Decimal, ByVal Description As String, ByVal itype As modTenLedger.ChargeType, _
                                    ByVal pdate As Date, ByVal Account As String, ByRef newdb As DAO.Database)
        'secur charge to rent'
        'or last month to rent
        'o clean/pet to rent

        Dim tChgs As DAO.Recordset = Nothing

        Try
            tChgs = newdb.OpenRecordset("Tcharge")
            With tChgs
                .AddNew()
                .Fields("id").Value = "{guid {" & System.Guid.NewGuid().ToString() & "}}"
                ' The tenant row's IDs are copied as they stand, already in "{guid {...}}" form,
                ' unlike CreateDummyCharge, which wraps mapped GUIDs.
                .Fields("Tenant_ID").Value = TenantTbl.Fields("ID").Value
                .Fields("Group_ID").Value = TenantTbl.Fields("Group_ID").Value
                .Fields("Property_ID").Value = TenantTbl.Fields("Property_ID").Value
                .Fields("Unit_ID").Value = TenantTbl.Fields("Unit_ID").Value


                ' Property_ID must be in "{guid {...}}" form, since Substring(7, 36) takes the
                ' bare GUID for the name lookup.
                .Fields("Property_Name").Value = FindPropertyname(newdb, TenantTbl.Fields("Property_ID").Value.ToString.Substring(7, 36))
                .Fields("Tenant_Name").Value = TenantTbl.Fields("DisplayName").Value
                .Fields("Unit_nbr").Value = TenantTbl.Fields("Unit_nbr").Value
                .Fields("Charge").Value = Amount
                ' Charge, Payment and AmtApplied all get the same amount, so the row is fully paid
                ' and Balance is stored as 0.
                .Fields("Payment").Value = Amount
                .Fields("Amtapplied").Value = Amount
                .Fields("Description").Value = Description.Substring(0, Min(Description.Length, 30))
                .Fields("type").Value = itype
                .Fields("CAMID").Value = 0
                .Fields("Chg_date").Value = pdate
                .Fields("Account").Value = Account
                .Fields("PostStatus").Value = 1
                .Fields("Balance").Value = 0
                .Fields("Post_Date").Value = pdate
                .Fields("Date_Update").Value = Now
                .Fields("Updated_by").Value = gUser.Name
                .Update()
            End With
        Catch ex As Exception
            Call HandleError(ex)
        Finally
            If tChgs IsNot Nothing Then tChgs.Close()
        End Try
    End Sub

End Module
