' Deletes a tenant together with its dependent rows, and posts late fees to a tenant's ledger,
' both through DAO against the database named by gBRIDEVIKDatabase. Each function creates its own
' DBEngine, opens the database, works through recordsets selected by the tenant's GUID, and closes
' them before returning. DeleteTenant empties each child table before deleting the Tenant row.
' CreateLateCharges computes a fee, then either adds it to this month's newest late charge or
' creates a new charge, moves the tenant's late date forward and refreshes the ledger balance.
Imports DAO
Imports Microsoft.VisualBasic.Compatibility.VB6

Imports Outlook = Microsoft.Office.Interop.Outlook

Partial Module modTenLedger

    ''' <summary>
    ''' Returns True only when the Tenant row is deleted and every recordset and the database close
    ''' without error; any failure outside the per-table blocks lands in the outer Catch and leaves
    ''' the result False.
    ''' </summary>
    Public Function DeleteTenant(ByVal TenantID As Guid) As Boolean

        Dim db As DAO.Database
        Dim Dbengine As DAO.DBEngine
        Dim TenantRS As DAO.Recordset
        Dim OccrRS As DAO.Recordset
        Dim AttachRS As DAO.Recordset
        Dim TchargeRS As DAO.Recordset
        Dim UserRS As DAO.Recordset
        Dim EmergRS As DAO.Recordset
        Dim ViolationRS As DAO.Recordset
        Dim InsuranceRS As DAO.Recordset

        Dbengine = New DAO.DBEngine
        Dbengine.SystemDB = "System.mdw"
        Try
            'get Base Tables

            DeleteTenant = False

            db = (Dbengine.OpenDatabase(gBRIDEVIKDatabase))

            OccrRS = db.OpenRecordset("Select * from OTherAccts where Tenant_ID ='" & TenantID.ToString & "' and CAM")
            UserRS = db.OpenRecordset("select * from UserFields where Tenant_ID ='" & TenantID.ToString & "' and Tenant")
            TchargeRS = db.OpenRecordset("Select * from Tcharge where Tenant_ID ='" & TenantID.ToString & "'")
            AttachRS = db.OpenRecordset("Select * from Attachments where Tenant_ID ='" & TenantID.ToString & "'")

            'Violations that belong to the tenant
            ViolationRS = db.OpenRecordset("Select* from Violations where Tenant_ID ='" & TenantID.ToString & "'")

            'Insurance that belongs to the tenant
            InsuranceRS = db.OpenRecordset("Select * from Insurance where Tenant_ID ='" & TenantID.ToString & "'")

            'Emergency contacts that belong to the tenant
            EmergRS = db.OpenRecordset("Select * from tenantalternates where Tenant_ID ='" & TenantID.ToString & "'")

            ' Opened last, but deleted only after every child table has been emptied, so no rows
            ' selected by this tenant's ID remain once the tenant is gone.
            TenantRS = db.OpenRecordset("select * from Tenant where ID ='" & TenantID.ToString & "'")

            'deleting records from violations, insurance, and emergency tables:

            'Delete Violations that belong to the tenant
            Try
                ' Each table has its own Try with an empty Catch, so an error in one table is
                ' dropped and the next table is still processed.
                If ViolationRS.RecordCount > 0 Then

                    Do While Not ViolationRS.EOF

                        ViolationRS.Delete()
                        ' After Delete the current record is gone, so MoveFirst repositions on the
                        ' first remaining row; once no rows are left, EOF turns True and the loop
                        ' ends.
                        ViolationRS.MoveFirst()

                    Loop

                End If
            Catch ex As Exception

            End Try

            'Delete Insurance that belongs to the tenant
            Try
                If InsuranceRS.RecordCount > 0 Then

                    Do While Not InsuranceRS.EOF

                        InsuranceRS.Delete()
                        InsuranceRS.MoveFirst()

                    Loop

                End If
            Catch ex As Exception

            End Try

            Try
                If AttachRS.RecordCount > 0 Then

                    Do While Not AttachRS.EOF

                        AttachRS.Delete()
                        AttachRS.MoveFirst()

                    Loop

                End If
            Catch ex As Exception

            End Try

            Try
                If OccrRS.RecordCount > 0 Then
                    Do Until OccrRS.EOF

                        OccrRS.Delete()
                        OccrRS.MoveFirst()

                    Loop

                End If
            Catch ex As Exception

            End Try

            Try
                If TchargeRS.RecordCount > 0 Then
                    Do Until TchargeRS.EOF
                        TchargeRS.Delete()
                        TchargeRS.MoveFirst()
                    Loop
                End If
            Catch ex As Exception

            End Try

            Try
                If UserRS.RecordCount > 0 Then
                    Do Until UserRS.EOF
                        UserRS.Delete()
                        UserRS.MoveFirst()
                    Loop
                End If
            Catch ex As Exception

            End Try

            'Delete Emergency contacts that belong to the tenant
            Try
                If EmergRS.RecordCount > 0 Then
                    Do Until EmergRS.EOF
                        EmergRS.Delete()
                        EmergRS.MoveFirst()
                    Loop

                    EmergRS.Update()

                End If
            Catch ex As Exception

            End Try

            ' No RecordCount check here: if no Tenant row matches, Delete raises, the outer
            ' handler returns False, and the child rows already deleted stay deleted.
            TenantRS.Delete()
            TenantRS.Close()

            EmergRS.Close()
            UserRS.Close()
            OccrRS.Close()
            TchargeRS.Close()
            AttachRS.Close()
            ViolationRS.Close()
            InsuranceRS.Close()

            db.Close()
            DeleteTenant = True

        Catch ex As Exception
            ' Recordsets are not closed on this path; they are only set to Nothing below.
            If db IsNot Nothing Then db.Close()

        End Try

        TenantRS = Nothing
        EmergRS = Nothing
        UserRS = Nothing
        OccrRS = Nothing
        TchargeRS = Nothing
        AttachRS = Nothing
        ViolationRS = Nothing
        InsuranceRS = Nothing
        db = Nothing
        Dbengine = Nothing

    End Function


    ''' <summary>
    ''' Opt picks the fee rule and Amount is its rate or fixed value; bAdd lets the fee be folded
    ''' into an existing late charge; EnableMultiples decides how far Late_date advances. Returns
    ''' True once the tenant and its property are each found exactly once, even when the fee comes
    ''' to zero.
    ''' </summary>
    Public Function CreateLateCharges(ByVal TenantID As Guid, ByVal Pdate As Date, ByVal Amount As Decimal, _
        ByVal Opt As Integer, ByVal Post As Boolean, ByVal Threshold As Decimal, ByVal EnableMultiples As Boolean, _
        Optional ByVal bAdd As Boolean = False) As Boolean

        Dim rsTenant As DAO.Recordset
        Dim rstemp As DAO.Recordset
        Dim db As DAO.Database
        Dim Dbengine As DAO.DBEngine
        Dim CreateLD As Boolean
        Dim sAcct As String
        Dim LCharge As Double
        Dim sDesc As String
        Dim LTBalance As Double
        Dim tcRS As DAO.Recordset

        Dbengine = New DAO.DBEngine
        Dbengine.SystemDB = "System.mdw"

        CreateLateCharges = False
        CreateLD = True
        Try

            db = (Dbengine.OpenDatabase(gBRIDEVIKDatabase))

            rsTenant = db.OpenRecordset("Select  * from Tenant where ID= '" & TenantID.ToString & "'")
            ' Exactly one Tenant row and one Property row must match; otherwise nothing is charged
            ' and the result stays False.
            If rsTenant.RecordCount = 1 Then

                ' Takes the 36 characters starting at offset 7 of the stored value, the length of
                ' a hyphenated GUID string, and uses them as the Property ID.
                rstemp = db.OpenRecordset("Select * from Property where ID ='" & rsTenant.Fields("Property_ID").Value.ToString.Substring(7, 36) & "'")
                If rstemp.RecordCount = 1 Then

                    'get charge amount
                    Select Case Opt
                        Case 1
                            ' A zero Amount falls back to the tenant's own Late_Fee_Charge, so
                            ' passing 0 with Opt 1 uses the fee stored on the tenant.
                            If Amount = 0 Then
                                LCharge = rsTenant.Fields("Late_Fee_Charge").Value
                            Else
                                LCharge = CDec(Amount)
                            End If
                        Case 2
                            ' (days from late_date to Pdate + GraceDays) * Amount. For example, 5
                            ' days late, 3 grace days and Amount 2 give (5 + 3) * 2 = 16.
                            LCharge = (((DateDiff(DateInterval.Day, CDate(rsTenant.Fields("late_date").Value), Pdate)) + rsTenant.Fields("GraceDays").Value) * Amount)
                        Case 3
                            ' Amount acts as a multiplier on the tenant's total charges, e.g.
                            ' totals of 1000 with Amount 0.05 give a fee of 50.
                            LCharge = TenantTotalCharges(rsTenant.Fields("ID").Value) * Amount
                        Case 4
                            ' The ledger balance is recomputed before Current_Balance is read and
                            ' multiplied by Amount. An Opt outside 1 to 4 leaves LCharge at 0, so
                            ' no charge is made.
                            Call UpdateTenantLedgerBalance(TenantID, True, "", False)
                            LCharge = rsTenant.Fields("Current_Balance").Value * Amount
                    End Select

                    ' The Group_ID is cut out the same way as Property_ID and used to look up the
                    ' group's default account for late fees.
                    sAcct = GetDefaultAccount(New Guid(rsTenant.Fields("Group_ID").Value.ToString.Substring(7, 36)), AcctType.Late)
                    sDesc = "Late Fee Charge"

                    If bAdd And (LCharge <> 0) Then 'increment charge in ledger
                        ' The date comparison includes the 1st. For a Pdate in March the
                        ' literal is #3/01/yyyy#, so a charge dated on the 1st is matched.
                        ' Newest first, so the latest late charge is the one increased.
                        tcRS = db.OpenRecordset("Select * from Tcharge where tenant_ID  ='" & TenantID.ToString & "' and Type = 10 and chg_date >= #" & Month(Pdate).ToString & "/01/" & Year(Pdate).ToString & "# order by Chg_Date Desc")
                        If tcRS.RecordCount > 0 Then 'increment charge in ledger

                            tcRS.MoveFirst()
                            With tcRS
                                .Edit()
                                ' Adds the new fee to the newest matching charge, e.g. an existing
                                ' 25 plus a fee of 10 becomes 35, and restamps its description and
                                ' post date with Pdate.
                                .Fields("Charge").Value = .Fields("Charge").Value + LCharge
                                .Fields("Description").Value = "Late Fee Charges to " & Pdate.ToShortDateString
                                .Fields("Post_Date").Value = CDate(Pdate.ToShortDateString)
                                .Update()
                            End With

                            ' Marks that an existing charge absorbed the fee, so no separate
                            ' charge is created below.
                            CreateLD = False
                        End If
                        tcRS.Close()
                        tcRS = Nothing
                    End If

                    ' A new charge is made when bAdd is False or when no late charge from this
                    ' month was found.
                    If CreateLD And (LCharge <> 0) Then
                        CreateCharge2(rsTenant, sAcct, LCharge, sDesc, ChargeType.Late, Pdate, Post, 0, "")
                    End If

                    If LCharge <> 0 Then
                        rsTenant.Edit()
                        If EnableMultiples Then
                            ' Setting Late_date to the day after Pdate, e.g. 3/10 becomes 3/11,
                            ' lets another fee be charged on the next run; ToShortDateString then
                            ' CDate drops any time part.
                            rsTenant.Fields("Late_date").Value = CDate(DateAdd(DateInterval.Day, 1, Pdate).ToShortDateString)
                        Else
                            ' Without multiples, the next late date moves to the next due date, so
                            ' the tenant is not charged again before then.
                            rsTenant.Fields("Late_date").Value = rsTenant.Fields("Date_Next_Due").Value
                        End If
                        rsTenant.Update()

                        ' Recomputed after the charge and the tenant edit, so the stored balance
                        ' includes the new fee.
                        Call UpdateTenantLedgerBalance(TenantID, True, "", False)
                    End If

                    CreateLateCharges = True
                End If

            End If

        Catch ex As Exception
            ' Any error, including a missing field or a failed CreateCharge2 call, returns False;
            ' cleanup still runs below.
            CreateLateCharges = False
        End Try

        Try
            ' Wrapped in its own Try because rstemp is still Nothing when the tenant lookup failed
            ' or threw before the property query.
            rstemp.Close()
        Catch ex As Exception

        End Try

        Try
            rsTenant.Close()
        Catch ex As Exception

        End Try

        rstemp = Nothing
        rsTenant = Nothing
        ' The database is closed only when OpenDatabase succeeded and assigned it.
        If db IsNot Nothing Then db.Close()
        db = Nothing
        Dbengine = Nothing

    End Function

End Module
