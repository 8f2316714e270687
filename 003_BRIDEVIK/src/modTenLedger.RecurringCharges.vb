' Generates a tenant's periodic ledger charges and one-off deposit charges through DAO recordsets.
' CreateRecurringCharges opens the database and walks the tenant's CAM rows in OtherAccts to price
' each one. It then applies any pending lease adjustment to the base rent and adds sales tax on
' the running total, handing each amount to CreateCharge2, and finally moves the tenant's due and
' late dates forward. CreateSecurityCleaningCharge copies the identity fields of a receipt record
' into a new row of a charge recordset that the caller supplies, and writes that row as posted.
' Both functions report errors through HandleError instead of throwing.
#Region " Imports "

Imports System.Windows.Forms

Imports DAO

#End Region 'Imports

Partial Module modTenLedger
#Region " Public Functions "

    ''' <summary>
    ''' Creates Recurring charges for a tenant for a specfic month.
    ''' </summary>
    ''' <param name="Pdate">Date of posting</param>
    ''' <param name="Post">Will post the charges</param>
    Public Function CreateRecurringCharges(ByVal TenantID As Guid, ByVal Pdate As DateTime, _
        ByVal Post As Boolean) As Decimal

        Dim cDb As DBEngine, Db As DAO.Database, trec As Recordset, recTenLed As Recordset
        Dim oAcctRec As Recordset, prec As Recordset, remrec As Recordset
        Dim rr As Recordset, i As Integer, Leaserec As Recordset
        Dim Acct As String, acctrent As String, Descrip As String, Charge As Double
        Dim NextDueDate As Date, LastLateDate As Date, Factor As Double
        ' TotalCharges sums the CAM amounts and the base rent but not the tax. The tax is computed
        ' from it, and it is the value returned.
        Dim TotalCharges As Decimal = -1, GroupID As Guid
        Dim RentDescr As String

        '----------------------------------------------------------------
        ' Setup the error handler
        '----------------------------------------------------------------
        Try

            '----------------------------------------------------------------
            ' Setup our DAO references
            '----------------------------------------------------------------
            cDb = New DBEngine()
            ' SystemDB must be set before OpenDatabase so that the workgroup file applies to the
            ' session that opens the database.
            cDb.SystemDB = "System.mdw"
            Db = cDb.OpenDatabase(gBRIDEVIKDatabase)
            '----------------------------------------------------------------
            ' Get the current tenant record
            '----------------------------------------------------------------
            RentDescr = "Rent" 'Assume that the tenant is paying monthly
            '----------------------------------------------------------------
            ' Determine the terms of the tenant
            '----------------------------------------------------------------

            If Not (IsDBNull(frmMain.CheckBookBindingSource.Current("Bill_Charge_Prompt"))) Then

                ' The rent label comes from the current row of the main form's binding source, not
                ' from the tenant record opened below, so the caller's selection on that form
                ' decides the wording.
                RentDescr = frmMain.CheckBookBindingSource.Current("Bill_Charge_Prompt")

            End If


            trec = Db.OpenRecordset("Select * from Tenant where ID ='" & TenantID.ToString & "'")

            ' Determine if they have a lease pull it up
            Leaserec = Db.OpenRecordset("Select * from OtherAccts where Tenant_ID = '" _
                & TenantID.ToString & "' and CAM")

            ' Substring(7, 36) takes the bare GUID out of the stored "{guid {...}}" form written
            ' at 389. "{guid {" is exactly seven characters, and a GUID string is 36, so the
            ' braces on both sides are dropped.
            prec = Db.OpenRecordset("Select * from Property where ID ='" & trec.Fields("Property_ID").Value.ToString.Substring(7, 36) & "'")

            ' TotalCharges is reset from -1 only after the lookups succeed. Any failure goes to
            ' the catch block, which returns 0.
            TotalCharges = 0
            '----------------------------------------------------------------
            ' Check if they have a lease, then apply a CAM charge to the recordset
            ' if there is one
            '----------------------------------------------------------------
            If Leaserec.RecordCount > 0 Then
                ' Each CAM row for the tenant is priced by its Cam_format: a percentage of a group
                ' amount, a per-square-foot share of a group amount, or otherwise a flat amount.
                Do Until Leaserec.EOF
                    ' Check if this is a Cam Charge
                    If Not IsDBNull(Leaserec.Fields("Cam_Charge").Value) Then
                        ' A row whose group-level amount is not found charges nothing.
                        Factor = 0
                        If Leaserec.Fields("Cam_format").Value = "Percentage" Then

                            ' The group-level row is the one with the tenant's group and property,
                            ' an empty Unit_ID, and the same MasterID as the tenant's CAM row.
                            ' That row holds the shared amount being divided.
                            oAcctRec = Db.OpenRecordset("Select * from OtherAccts where Group_ID ='" & _
                                trec.Fields("Group_ID").Value.ToString.Substring(7, 36) & _
                                "' and Property_ID ='" & trec.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' and Unit_ID ='" & Guid.Empty.ToString & _
                                "' and MasterID = " & Leaserec.Fields("MasterID").Value.ToString & " and CAM")
                            If oAcctRec.RecordCount > 0 Then

                                If Not IsDBNull(oAcctRec.Fields("Cam_Charge").Value) Then
                                    ' For example, a group Cam_Charge of 1000 and a tenant
                                    ' Cam_Charge of 12.5 give 1000 * 0.125 = 125.
                                    Factor = CDec(oAcctRec.Fields("Cam_Charge").Value) * (Leaserec.Fields("Cam_Charge").Value / 100)
                                End If

                            End If

                        ElseIf Leaserec.Fields("Cam_format").Value = "Per Square Foot" Then
                            ' Divide the Rent Per Sq foot into the units rentable sq foot
                            If prec.RecordCount > 0 Then

                                If Not IsDBNull(prec.Fields("Rent_Sq_ft").Value) Then
                                    If Not IsDBNull(trec.Fields("Unit_sqft").Value) Then
                                        oAcctRec = Db.OpenRecordset("Select * from OTheraccts where Group_ID ='" & _
                                            trec.Fields("Group_ID").Value.ToString.Substring(7, 36) & _
                                            "' and Property_ID ='" & trec.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' and Unit_ID ='" & Guid.Empty.ToString & "' and MasterID = " & _
                                            Leaserec.Fields("MasterID").Value.ToString & " and CAM")
                                        If oAcctRec.RecordCount > 0 Then
                                            ' For example, a 1200 sq ft unit in a property with
                                            ' Rent_Sq_ft of 24000 gives 0.05, and a group amount
                                            ' of 5000 then gives 250.
                                            Factor = trec.Fields("Unit_sqft").Value / prec.Fields("Rent_Sq_ft").Value
                                            Factor = CDec(oAcctRec.Fields("Cam_Charge").Value) * Factor
                                        End If

                                    End If

                                End If

                            End If
                        Else
                            ' Any other format uses the tenant row's own Cam_Charge directly as
                            ' the amount.
                            Factor = Leaserec.Fields("Cam_Charge").Value
                        End If

                        ' Add a charge for CAM
                        Acct = Leaserec.Fields("Account").Value
                        Descrip = "CAM Charge: " & Leaserec.Fields("Description").Value

                        ' The amount is added to the total even when it is zero or negative, but
                        ' only positive amounts create a ledger entry. A negative value therefore
                        ' lowers the total and the tax without producing a charge row.
                        TotalCharges += Factor
                        If Factor > 0 Then

                            ' CAM entries pass the row's MasterID, while the base rent and tax
                            ' entries below pass 0.
                            CreateCharge2(trec, Acct, Factor, Descrip, ChargeType.CAM, Pdate, Post, Leaserec.Fields("MasterID").Value, "")

                        End If

                    End If

                    Try
                        ' oAcctRec is opened only in the percentage and square-foot branches, so
                        ' this close is wrapped to tolerate a recordset that was never opened or
                        ' was already closed.
                        oAcctRec.Close()
                    Catch ex As Exception

                    End Try

                    Leaserec.MoveNext()
                Loop
            End If

            '----------------------------------------------------------------
            ' Create the Rent Charges as well
            '----------------------------------------------------------------
            If Not IsDBNull(trec.Fields("Rent_Charge").Value) Then

                Charge = trec.Fields("Rent_Charge").Value
                '----------------------------------------------------------------
                ' If they have a lease look up any adjustments to the rent then
                ' apply them create the charge
                '----------------------------------------------------------------
                If trec.Fields("Lease").Value Then

                    If Not IsDBNull(trec.Fields("Lease_ID").Value) Then
                        ' The close is wrapped because remrec may not have been opened yet.
                        Try
                            remrec.Close()
                        Catch ex As Exception

                        End Try

                        ' The date is formatted as MM/dd/yyyy with the invariant culture because
                        ' Jet reads #...# date literals in month/day order, whatever the machine's
                        ' regional settings.
                        remrec = Db.OpenRecordset("Select * from Lease_Adjustments where Lease_ID = '" & _
                            trec.Fields("Lease_Id").Value.ToString.Substring(7, 36) & "' and Lease_ADj_Date <= #" & _
                         Pdate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and not adj_Completed")

                        ' Only the current (first) matching adjustment is applied on each call.
                        ' Any others stay uncompleted and still match the query on later runs.
                        If remrec.RecordCount > 0 Then

                            If remrec.Fields("Adj_type").Value = 0 Then
                                'Unit percent adjustment
                                If Not IsDBNull(remrec.Fields("Adj_Per").Value) Then
                                    ' Adj_Per is treated as a fraction: 0.05 on a rent of 1000
                                    ' gives 1050.
                                    Charge = Charge * (1 + remrec.Fields("Adj_Per").Value)
                                End If
                            ElseIf remrec.Fields("Adj_type").Value = 1 Then
                                If Not IsDBNull(remrec.Fields("Adj_val").Value) Then
                                    ' Adj_val is a fixed amount: 1000 + 75 gives 1075.
                                    Charge = Charge + remrec.Fields("Adj_val").Value
                                End If

                            End If
                            ' The adjusted rent is written back to the tenant so it becomes the
                            ' base for future periods. Marking the adjustment completed keeps it
                            ' out of the query at 154, so it is not applied again.
                            trec.Edit()
                            trec.Fields("rent_Charge").Value = Charge
                            trec.Update()
                            remrec.Edit()
                            remrec.Fields("adj_Completed").Value = True

                            remrec.Update()

                        End If

                    End If

                End If
                ' The group GUID is unwrapped from the stored form the same way as at 61.
                GroupID = New Guid(trec.Fields("Group_ID").Value.ToString.Substring(7, 36))
                Acct = GetDefaultAccount(GroupID, AcctType.Rent)
                ' This produces text such as "Rent for <month name> <year>", using
                ' Bill_Charge_Prompt in place of "Rent" when that field is set.
                Descrip = RentDescr & " for " & GetMonthName(Pdate) & " " & Pdate.Year.ToString
                TotalCharges += Charge
                ' The base rent entry is created even when Charge is zero, because there is no
                ' positive-amount check here as there is for CAM.
                CreateCharge2(trec, Acct, Charge, Descrip, ChargeType.Base, Pdate, Post, 0, "")

            End If

            '----------------------------------------------------------------
            ' Now check for the Taxes on the Rent
            '----------------------------------------------------------------
            If Not IsDBNull(trec.Fields("Taxable").Value) And Not IsDBNull(trec.Fields("TaxRate").Value) Then

                If trec.Fields("Taxable").Value = True Then
                    ' Tax is a percentage of TotalCharges: a TaxRate of 6 on a total of 1125 gives
                    ' 67.5. The tax is not added back into TotalCharges.
                    Charge = CDec((trec.Fields("TaxRate").Value / 100) * TotalCharges)

                    Acct = GetDefaultAccount(New Guid(trec.Fields("Group_ID").Value.ToString.Substring(7, 36)), AcctType.SalesTax)
                    Descrip = "Taxes for " & GetMonthName(Pdate) & " " & Pdate.Year.ToString
                    CreateCharge2(trec, Acct, Charge, Descrip, ChargeType.Taxes, Pdate, Post, 0, "")
                End If
            End If

            '----------------------------------------------------------------
            ' What ever charges we have created we need to detemine the next due date
            ' also update todays date as a postdate for the charges
            ' we are reading fromm the receipt, meaning that if this reads true then we've posted
            ' paying this way
            '----------------------------------------------------------------
            Dim GraceDays As Integer = 3

            If Not IsDBNull(trec.Fields("GraceDays").Value) Then
                GraceDays = trec.Fields("GraceDays").Value
            End If
            ' The late date is the posting date plus the grace days, which default to 3 when
            ' GraceDays is null.
            LastLateDate = DateAdd(DateInterval.Day, GraceDays, Pdate)

            ' Payment_Type codes 0 to 6 choose the interval to the next due date. Code 9 sets no
            ' interval, and 248 skips both date fields for it.
            Select Case trec.Fields("Payment_Type").Value
                Case 0
                    ' Weekly
                    NextDueDate = DateAdd(DateInterval.Day, 7, Pdate)
                Case 1
                    ' Every two weeks
                    NextDueDate = DateAdd(DateInterval.Day, 14, Pdate)
                Case 2
                    ' Monthly
                    NextDueDate = DateAdd(DateInterval.Month, 1, Pdate)
                Case 3
                    ' Bimonthly
                    NextDueDate = DateAdd(DateInterval.Month, 2, Pdate)
                Case 4
                    ' QUaterly
                    NextDueDate = DateAdd(DateInterval.Month, 3, Pdate)
                Case 5
                    ' Semianually
                    NextDueDate = DateAdd(DateInterval.Month, 6, Pdate)
                Case 6
                    ' Annually
                    NextDueDate = DateAdd(DateInterval.Month, 12, Pdate)
                Case Is = 9


            End Select
            trec.Edit()
            ' Converting through ToShortDateString and CDate removes the time portion before the
            ' value is stored.
            trec.Fields("Date_Last_Charge").Value = CDate(Pdate.ToShortDateString)

            ' Payment type 9 records only the date of the last charge. Its late and next-due dates
            ' are left as they were.
            If trec.Fields("Payment_Type").Value <> 9 Then
                trec.Fields("late_date").Value = LastLateDate

                trec.Fields("Date_Next_Due").Value = NextDueDate

            End If

            trec.Update()
            '----------------------------------------------------------------
            ' Release our DAO references
            '----------------------------------------------------------------

            Try
                remrec.Close()
            Catch ex As Exception

            End Try


            Try
                oAcctRec.Close()
            Catch ex As Exception

            End Try


            Try
                Leaserec.Close()
            Catch ex As Exception

            End Try


            Try
                prec.Close()
            Catch ex As Exception

            End Try


            Try
                rr.Close()
            Catch ex As Exception

            End Try

            remrec = Nothing
            oAcctRec = Nothing
            Leaserec = Nothing
            prec = Nothing
            rr = Nothing
            ' The return value covers the CAM charges plus the rent, excluding tax.
            CreateRecurringCharges = TotalCharges


        Catch ex As Exception

            '----------------------------------------------------------------
            ' Release our DAO references on the error handler
            '----------------------------------------------------------------

            Try
                remrec.Close()
            Catch

            End Try


            Try
                oAcctRec.Close()
            Catch

            End Try


            Try
                Leaserec.Close()
            Catch

            End Try


            Try
                prec.Close()
            Catch

            End Try

            Try
                rr.Close()
            Catch

            End Try

            remrec = Nothing
            oAcctRec = Nothing
            Leaserec = Nothing
            prec = Nothing
            rr = Nothing
            HandleError(ex)
            ' Because a failure also returns 0, a result of 0 can mean either no charges or an
            ' error that HandleError has already reported.
            CreateRecurringCharges = 0

        End Try

    End Function
    ''' <summary>
    ''' Creates the other charges that our normally collected but not met to go out each month
    ''' </summary>
    Public Function CreateSecurityCleaningCharge(ByRef ReceiptRec As Recordset, ByRef Tchargebs As Recordset, ByVal iType As ChargeType, ByVal pdate As DateTime)
        Dim FieldName As String, Acct As String, Amt As Decimal, Descrip As String
        Dim ChgType As ChargeType


        '----------------------------------------------------------------
        ' Setup the error handler
        '----------------------------------------------------------------
        Try
            ' pdate is passed ByVal, so assigning it the short date string only strips the time
            ' locally and leaves the caller's value unchanged.
            pdate = pdate.ToShortDateString
            Descrip = ""

            '----------------------------------------------------------------
            ' Find out what type of charge is being made from the Charge type enum
            '----------------------------------------------------------------
            Select Case iType
                ' The amount and account come from the receipt's deposit columns that match iType.
                ' Any other type leaves Amt at 0 and Acct unset, with an empty description.
                Case ChargeType.LastMonths
                    Amt = ReceiptRec.Fields("Last_Mo_Deposit").Value
                    Acct = ReceiptRec.Fields("Acct_Last_Mo_Dep").Value
                    Descrip = "Last Months Deposit"
                Case ChargeType.Security
                    Amt = ReceiptRec.Fields("Security_Deposit").Value
                    Acct = ReceiptRec.Fields("Acct_Security_Dep").Value
                    Descrip = "Security Deposit"
                Case ChargeType.Cleaning
                    Amt = ReceiptRec.Fields("Cleaning_Deposit").Value
                    Acct = ReceiptRec.Fields("Acct_Cleaning_Dep").Value
                    Descrip = "Pet/Cleaning Deposit"
            End Select
            '----------------------------------------------------------------
            ' add a charge
            '----------------------------------------------------------------
            Tchargebs.AddNew()

            ' The id is stored in the "{guid {...}}" form, the same shape that
            ' CreateRecurringCharges strips with Substring(7, 36).
            Tchargebs.Fields("id").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
            Tchargebs.Fields("Tenant_ID").Value = ReceiptRec.Fields("Tenant_ID").Value
            Tchargebs.Fields("Group_ID").Value = ReceiptRec.Fields("Group_ID").Value
            Tchargebs.Fields("Property_ID").Value = ReceiptRec.Fields("Property_ID").Value
            Tchargebs.Fields("Unit_ID").Value = ReceiptRec.Fields("Unit_ID").Value
            Tchargebs.Fields("Property_Name").Value = ReceiptRec.Fields("Property_Name").Value
            Tchargebs.Fields("Tenant_Name").Value = ReceiptRec.Fields("Tenant_NAme").Value
            Tchargebs.Fields("Unit_nbr").Value = ReceiptRec.Fields("Unit_nbr").Value
            ''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Filtered stuff starts here
            ''''''''''''''''''''''''''''''''''''''''''''''''''
            Tchargebs.Fields("Charge").Value = Amt
            Tchargebs.Fields("Payment").Value = 0
            ' Setting Amtapplied equal to the charge, with a Balance of 0, records the deposit as
            ' fully applied.
            Tchargebs.Fields("Amtapplied").Value = Amt
            Tchargebs.Fields("Description").Value = Descrip
            Tchargebs.Fields("type").Value = iType
            Tchargebs.Fields("CAMID").Value = 0
            Tchargebs.Fields("Chg_date").Value = CType(pdate.ToShortDateString, Date)
            Tchargebs.Fields("Account").Value = Acct
            ' The row is always written as Posted. There is no flag like the Post parameter of
            ' CreateRecurringCharges.
            Tchargebs.Fields("PostStatus").Value = PostStatus.Posted
            Tchargebs.Fields("Balance").Value = 0
            Tchargebs.Fields("Post_Date").Value = CType(pdate.ToShortDateString, Date)
            Tchargebs.Fields("Date_Update").Value = Now()
            Tchargebs.Fields("Updated_by").Value = gUser.Name
            ' Update commits the AddNew row. The caller owns Tchargebs and ReceiptRec and is
            ' responsible for closing them.
            Tchargebs.Update()

        Catch ex As Exception

            ' Errors are reported here and not rethrown, so a failed insert leaves the caller with
            ' no signal beyond what HandleError shows.
            HandleError(ex)

        End Try

    End Function
#End Region 'Public Functions

End Module
