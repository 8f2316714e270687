' Handles a tenant's charges: it uses open credit rows against a new charge, totals a tenant's
' rent and CAM (common area maintenance) amounts, and maps charge type codes to labels. Each
' database function opens its own DAO engine on gBRIDEVIKDatabase with the System.mdw workgroup
' file and closes it before returning, so no connection is shared between calls or kept open after
' them. UseTenantCredit writes to Tcharge credit rows and to the caller's charge record, and it
' may add a Trans row. The two TenantTotalCharges overloads only read. Both follow the same
' per-format CAM rules, one starting from a tenant ID and the other from a bound row view.
Partial Module modTenLedger

    ''' <summary>
    ''' Returns True for Nothing, for an empty string and for a string of only whitespace, because
    ''' Trim then leaves a length of 0. Any other text returns False.
    ''' </summary>
    Function IsStringNull(ByVal inStr As String) As Boolean
        Dim ReturnValue As Boolean

        ReturnValue = True
        If IsDBNull(inStr) Then
        Else
                If Len(Trim(inStr)) > 0 Then ReturnValue = False
        End If
        IsStringNull = ReturnValue
    End Function

    ''' <summary>
    ''' Covers the charge in TchargeRec from the tenant's open credits and writes the covered total
    ''' to its AmtApplied. When the checkbook uses an accounting method above 0, it also posts that
    ''' total to the group's receivable account. It returns True only on the success path; any
    ''' exception closes the database and leaves the result False.
    ''' </summary>
    Function UseTenantCredit(ByRef TchargeRec As DAO.Recordset) As Boolean
        Dim newTrans As DAO.Recordset
        Dim dbLocal1 As DAO.Database
        Dim dbLocal As DAO.DBEngine
        Try


            ' The credit updates go through this function's own engine and database connection,
            ' which is closed before the function returns.
            dbLocal = New DAO.DBEngine
            dbLocal.SystemDB = "System.mdw"
            dbLocal1 = dbLocal.OpenDatabase(gBRIDEVIKDatabase)
            newTrans = dbLocal1.OpenRecordset("Trans")
            Dim Tamtapplied As Decimal
            Dim remain As Decimal

            Dim mtrecordset As DAO.Recordset
            Dim mysql As String
            Dim amountApplied As Decimal
            ' Base charges draw only on credits with CAMID -1, and CAM charges only on credits
            ' whose CAMID matches the charge's CAmID. Any other Type skips both branches and
            ' leaves Tamtapplied at 0.
            If TchargeRec.Fields("Type").Value = ChargeType.Base Then

                ' Substring(7, 36) takes the 36-character GUID text that starts at position 7 of
                ' the field's string form. A credit counts as open while its AmtApplied is
                ' negative, and Type -1 credits are used before Type 2 credits.
                mysql = "Select * from Tcharge  where Tenant_ID = '" & TchargeRec.Fields("Tenant_ID").Value.ToString.Substring(7, 36) &
                    "' and Type =-1 and CAMID =-1 and Amtapplied <0"
                mtrecordset = dbLocal1.OpenRecordset(mysql)
                While mtrecordset.EOF = False
                    ' Each row gives the smaller of its open credit and the part of the charge not
                    ' yet covered. With
                    ' AmtApplied -150 and a charge of 100, remain is 100 and AmtApplied becomes
                    ' -50.
                    remain = Min(-mtrecordset.Fields("AmtApplied").Value, TchargeRec.Fields("Charge").Value - amountApplied)
                    amountApplied += remain
                    mtrecordset.Edit()
                    mtrecordset.Fields("AmtApplied").Value += +remain
                    mtrecordset.Update()
                    mtrecordset.MoveNext()
                End While
                ' amountApplied carries over from the first loop, so Type 2 credits only cover
                ' what the Type -1 credits left. Once the charge is fully covered, remain is 0 and
                ' each later row is rewritten unchanged.
                mysql = "Select * from Tcharge  where Tenant_ID = '" & TchargeRec.Fields("Tenant_ID").Value.ToString.Substring(7, 36) &
                    "' and Type =2 and CAMID =-1 and Amtapplied <0"
                mtrecordset = dbLocal1.OpenRecordset(mysql)
                While mtrecordset.EOF = False
                    remain = Min(-mtrecordset.Fields("AmtApplied").Value, TchargeRec.Fields("Charge").Value - amountApplied)
                    amountApplied += remain
                    mtrecordset.Edit()
                    mtrecordset.Fields("AmtApplied").Value += +remain
                    mtrecordset.Update()
                    mtrecordset.MoveNext()
                End While
                Tamtapplied = amountApplied
            ElseIf TchargeRec.Fields("Type").Value = ChargeType.CAM Then
                ' Runs the same two passes as the base branch, but only over credits tied to this
                ' charge's CAmID, so a CAM charge never uses credits with CAMID -1.
                mysql = "Select * from Tcharge  where Tenant_ID = '" & TchargeRec.Fields("Tenant_ID").Value.ToString.Substring(7, 36) &
                    "' and Type =-1 and CAMID =" & TchargeRec.Fields("CAmID").Value.ToString & " and Amtapplied <0"
                mtrecordset = dbLocal1.OpenRecordset(mysql)
                While mtrecordset.EOF = False
                    remain = Min(-mtrecordset.Fields("AmtApplied").Value, TchargeRec.Fields("Charge").Value - amountApplied)
                    amountApplied += remain
                    mtrecordset.Edit()
                    mtrecordset.Fields("AmtApplied").Value += +remain
                    mtrecordset.Update()
                    mtrecordset.MoveNext()
                End While
                mysql = "Select * from Tcharge  where Tenant_ID = '" & TchargeRec.Fields("Tenant_ID").Value.ToString.Substring(7, 36) &
                    "' and Type =2 and CAMID =" & TchargeRec.Fields("CAmID").Value.ToString & " and Amtapplied <0"
                mtrecordset = dbLocal1.OpenRecordset(mysql)
                While mtrecordset.EOF = False
                    remain = Min(-mtrecordset.Fields("AmtApplied").Value, TchargeRec.Fields("Charge").Value - amountApplied)
                    amountApplied += remain
                    mtrecordset.Edit()
                    mtrecordset.Fields("AmtApplied").Value += +remain
                    mtrecordset.Update()
                    mtrecordset.MoveNext()
                End While
                Tamtapplied = amountApplied
            End If
            ' At this point mtrecordset holds the last query's recordset. When Type matched
            ' neither branch it was never assigned, and the resulting error is swallowed.
            Try
                mtrecordset.Close()
            Catch ex As Exception

            End Try
            ' The field is assigned without Edit or Update, so DAO requires TchargeRec to be in
            ' edit or add mode already, and the caller must save it.
            TchargeRec.Fields("AmtApplied").Value = Tamtapplied

            ' When the current checkbook's Accounting_Method is 0 or less, only the credit rows
            ' and TchargeRec change and no Trans row is written.
            If frmMain.CheckBookBindingSource.Current("Accounting_Method") > 0 Then
                Dim gstrAcctID As String = GetDefaultAccount(TchargeRec.Fields("Group_ID").Value, AcctType.Receivable)
                ' AddNew has to come before newTrans is passed to CreatePostRecord, and Update
                ' afterwards saves the new row with the applied total.
                newTrans.AddNew()
                CreatePostRecord(TchargeRec, newTrans, gstrAcctID, Tamtapplied, True, Nothing, -1, "", False)
                newTrans.Update()

            End If
            Try
                newTrans.Close()
            Catch ex As Exception

            End Try
            newTrans = Nothing


            dbLocal1.Close()
            dbLocal1 = Nothing
            dbLocal = Nothing
            UseTenantCredit = True

        Catch ex As Exception
            ' Credit rows already updated before the failure keep their new AmtApplied values;
            ' only the database is closed here.
            Try
                dbLocal1.Close()
            Catch
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Returns the tenant's Rent_Charge plus the CAM amounts from the tenant's OtherAccts rows
    ''' flagged CAM, loading the tenant by ID. If an exception occurs before the result is assigned,
    ''' HandleError is called and the function returns 0.
    ''' </summary>
    Function TenantTotalCharges(ByVal TenantID As System.Guid) As Decimal
        Dim CAMRECORDSET As DAO.Recordset
        Dim Propertyrecordset As DAO.Recordset
        Dim tfactor As Double
        Dim dblocal1 As DAO.Database
        Dim dblocal As DAO.DBEngine
        Dim TenantCharge As Decimal = 0
        Dim camamount As Decimal = 0
        Dim TenantRec As DAO.Recordset
        Dim oTHeraccts As DAO.Recordset
        ' The engine and database are opened before the Try, so a failure to open reaches the
        ' caller instead of HandleError.
        dblocal = New DAO.DBEngine
        dblocal.SystemDB = "System.mdw"
        dblocal1 = dblocal.OpenDatabase(gBRIDEVIKDatabase)
        Try

            TenantRec = dblocal1.OpenRecordset("Select * from Tenant where ID ='" & TenantID.ToString & "'")

            CAMRECORDSET = dblocal1.OpenRecordset("Select * from OtherAccts where Tenant_ID = '" & TenantID.ToString & "' and CAM")
            ' Takes the GUID text from the tenant's Property_ID; the property row supplies
            ' Rent_Sq_ft for per-square-foot CAM.
            Propertyrecordset = dblocal1.OpenRecordset("Select * from Property where ID ='" & TenantRec.Fields("Property_ID").Value.ToString.Substring(7, 36) & "'")

            If CAMRECORDSET.RecordCount > 0 Then
                While CAMRECORDSET.EOF = False
                    If Not IsDBNull(CAMRECORDSET.Fields("Cam_Charge").Value) Then
                        ' A Percentage row scales the property-level CAM row (same group, property
                        ' and MasterID, with Unit_ID equal to Guid.Empty) by its own Cam_Charge
                        ' read as a percent. A property amount of 2000 and a tenant value of 15
                        ' add 300.
                        If CAMRECORDSET.Fields("Cam_format").Value = "Percentage" Then
                            oTHeraccts = dblocal1.OpenRecordset("Select * from OtherAccts where Group_ID ='" & TenantRec.Fields("Group_ID").Value.ToString.Substring(7, 36) & "' and Property_ID ='" & TenantRec.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' and Unit_ID ='" & System.Guid.Empty.ToString & "' and MasterID = " & CAMRECORDSET.Fields("MasterID").Value.ToString & " and CAM")
                            If oTHeraccts.RecordCount > 0 Then
                                camamount += CDec(oTHeraccts.Fields("Cam_Charge").Value) * (CAMRECORDSET.Fields("Cam_Charge").Value / 100)

                            End If
                            oTHeraccts.Close()
                        ElseIf CAMRECORDSET.Fields("Cam_format").Value = "Per Square Foot" Then
                            If Propertyrecordset.RecordCount > 0 Then
                                If Not IsDBNull(Propertyrecordset.Fields("Rent_Sq_ft").Value) Then
                                    If Not IsDBNull(TenantRec.Fields("Unit_sqft").Value) Then
                                        oTHeraccts = dblocal1.OpenRecordset("Select * from OTheraccts where Group_ID ='" & TenantRec.Fields("Group_ID").Value.ToString.Substring(7, 36) & "' and Property_ID ='" & TenantRec.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' and Unit_ID ='" & System.Guid.Empty.ToString & "' and MasterID = " & CAMRECORDSET.Fields("MasterID").Value.ToString & " and CAM")
                                        If oTHeraccts.RecordCount > 0 Then
                                            tfactor = TenantRec.Fields("Unit_sqft").Value / Propertyrecordset.Fields("Rent_Sq_ft").Value
                                            camamount = camamount + (CDec(oTHeraccts.Fields("Cam_Charge").Value) * tfactor)

                                        End If
                                        oTHeraccts.Close()
                                    End If
                                End If
                            End If
                        Else
                            ' Any other format adds the tenant row's Cam_Charge as a fixed amount.
                            camamount = CDec(camamount + CAMRECORDSET.Fields("Cam_Charge").Value)

                        End If
                    End If
                    CAMRECORDSET.MoveNext()
                End While
            End If
            ' These prints only write to the debug output and do not change the total.
            Debug.Print(TenantRec.Fields("Displayname").Value)
            If TenantRec.Fields("Displayname").Value.ToString.Contains("HARTWELL") Then
                Debug.Print(TenantRec.Fields("Displayname").Value)
            End If
            ' A null Rent_Charge leaves the total equal to the CAM amount alone.
            If Not IsDBNull(TenantRec.Fields("Rent_Charge").Value) Then
                TenantCharge = CDec(TenantCharge + TenantRec.Fields("Rent_Charge").Value)
            End If
            TenantCharge = TenantCharge + camamount
            TenantTotalCharges = TenantCharge

        Catch ex As Exception
            HandleError(ex)
        End Try
        ' Each close has its own Try because a recordset may never have been opened, or, for
        ' oTHeraccts, may already be closed in the loop. Ignoring that error lets the later closes
        ' still run.
        Try
            Propertyrecordset.Close()
        Catch ex As Exception
        End Try
        Try
            oTHeraccts.Close()
        Catch ex As Exception
        End Try
        Try
            CAMRECORDSET.Close()

        Catch ex As Exception

        End Try
        Try
            TenantRec.Close()

        Catch ex As Exception

        End Try
        Try
            dblocal1.Close()
        Catch ex As Exception

        End Try
        Propertyrecordset = Nothing
        oTHeraccts = Nothing
        CAMRECORDSET = Nothing
        TenantRec = Nothing
        dblocal1 = Nothing
        dblocal = Nothing
    End Function

    ''' <summary>
    ''' Gives the same kind of total from a bound DataRowView, whose ID, Group_ID and Property_ID
    ''' are used directly as strings. Unlike the Guid overload, it adds OneTime_Charge, and for
    ''' per-square-foot CAM it reads Unit_sqft, Group_ID and Property_ID from the CAM row, not the
    ''' tenant.
    ''' </summary>
    Function TenantTotalCharges(ByVal TenantRec As DataRowView) As Decimal
        Dim CAMRECORDSET As DAO.Recordset
        Dim Propertyrecordset As DAO.Recordset
        Dim tfactor As Double
        Dim dblocal1 As DAO.Database
        Dim dblocal As DAO.DBEngine
        Dim TenantCharge As Decimal = 0
        Dim combinedcam As Decimal = 0
        Dim oTHeraccts As DAO.Recordset

        dblocal = New DAO.DBEngine
        dblocal.SystemDB = "System.mdw"
        dblocal1 = dblocal.OpenDatabase(gBRIDEVIKDatabase)

        Try

            CAMRECORDSET = dblocal1.OpenRecordset("Select * from OtherAccts where Tenant_ID = '" & TenantRec("ID").ToString & "' and CAM")
            ' No tenant recordset is opened, because the row view supplies the tenant fields
            ' directly.
            Propertyrecordset = dblocal1.OpenRecordset("Select * from Property where ID ='" & TenantRec("Property_ID").ToString & "'")

            If CAMRECORDSET.RecordCount > 0 Then
                While CAMRECORDSET.EOF = False
                    If Not IsDBNull(CAMRECORDSET.Fields("Cam_Charge").Value) Then
                        If CAMRECORDSET.Fields("Cam_format").Value = "Percentage" Then
                            oTHeraccts = dblocal1.OpenRecordset("Select * from OtherAccts where Group_ID ='" & TenantRec("Group_ID").ToString & "' and Property_ID ='" & TenantRec("Property_ID").ToString & "' and Unit_ID ='" & System.Guid.Empty.ToString & "' and MasterID = " & CAMRECORDSET.Fields("MasterID").Value.ToString & " and CAM")

                            If oTHeraccts.RecordCount > 0 Then
                                combinedcam = combinedcam + (CDec(oTHeraccts.Fields("Cam_Charge").Value) * (CAMRECORDSET.Fields("Cam_Charge").Value / 100))
                            End If

                            oTHeraccts.Close()
                        ElseIf CAMRECORDSET.Fields("Cam_format").Value = "Per Square Foot" Then
                            If Propertyrecordset.RecordCount > 0 Then
                                If Not IsDBNull(Propertyrecordset.Fields("Rent_Sq_ft").Value) Then
                                    ' The square footage comes from the CAM row itself, so a CAM
                                    ' row with a null Unit_sqft adds nothing.
                                    If Not IsDBNull(CAMRECORDSET.Fields("Unit_sqft").Value) Then
                                        oTHeraccts = dblocal1.OpenRecordset("Select * from OTheraccts where Group_ID ='" & CAMRECORDSET.Fields("Group_ID").Value.ToString.Substring(7, 36) & "' and Property_ID ='" & CAMRECORDSET.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' and Unit_ID ='" & System.Guid.Empty.ToString & "' and MasterID = " & CAMRECORDSET.Fields("MasterID").Value.ToString & " and CAM")
                                        If oTHeraccts.RecordCount > 0 Then
                                            tfactor = CAMRECORDSET.Fields("Unit_sqft").Value / Propertyrecordset.Fields("Rent_Sq_ft").Value
                                            combinedcam = combinedcam + (CDec(oTHeraccts.Fields("Cam_Charge").Value) * tfactor)


                                        End If
                                        oTHeraccts.Close()
                                    End If
                                End If
                            End If
                        Else
                            combinedcam = CDec(combinedcam + CAMRECORDSET.Fields("Cam_Charge").Value)

                        End If
                    End If
                    CAMRECORDSET.MoveNext()
                End While
            End If

            If Not IsDBNull(TenantRec("Rent_Charge")) Then
                ' Rent_Charge is assigned rather than added; the result is the same because
                ' TenantCharge starts at 0.
                TenantCharge = CDec(TenantRec("Rent_Charge"))

            End If
            ' OneTime_Charge is counted in this overload but not in the Guid overload.
            If Not IsDBNull(TenantRec("OneTime_Charge")) Then
                TenantCharge = CDec(TenantCharge + TenantRec("OneTime_Charge"))

            End If
            TenantCharge = TenantCharge + combinedcam
            TenantTotalCharges = TenantCharge

        Catch ex As Exception
            HandleError(ex)
        End Try
        ' As in the other overload, oTHeraccts may be unopened or already closed, and the ignored
        ' error lets the later closes run.
        Try
            oTHeraccts.Close()
        Catch ex As Exception
        End Try
        Try
            Propertyrecordset.Close()
        Catch ex As Exception
        End Try
        Try
            CAMRECORDSET.Close()
        Catch ex As Exception
        End Try
        Try
            dblocal1.Close()
        Catch ex As Exception

        End Try
        oTHeraccts = Nothing

        CAMRECORDSET = Nothing
        dblocal1 = Nothing
        dblocal = Nothing
    End Function
  
    ''' <summary>
    ''' Maps numeric charge type codes to display labels. Any code not listed, such as 0, 3 to 5, 7
    ''' or a negative value, returns Nothing because no Case Else sets the result.
    ''' </summary>
    Function getchargetype(ByVal Type As Integer) As String

        Select Case Type
            Case 1
                getchargetype = "Payment"
            Case 2
                getchargetype = "Credit"
            Case 6
                getchargetype = "Taxes"
            Case 8
                getchargetype = "CAM Charge"
            Case 9
                getchargetype = "Base Charge"
            Case 10
                getchargetype = "Late Charge"
            Case 11
                getchargetype = "Security Deposit"
            Case 12
                getchargetype = "Cleaning Deposit"
            Case 13
                getchargetype = "Last Month's Rent"

        End Select
    End Function
    
End Module
