Imports DAO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Reflection
Imports System.IO
Partial Module modTenLedger
    'Posts Receipts transactions, make required updates to Tcharge table
    'Returns the amount applied to the charge, 0 for prepaids and deposits
    Public Function PostTenantJournalCredit(ByRef transr As DAO.Recordset, ByRef receiptr As DAO.Recordset, Optional ByRef RecreiptItemr As DAO.Recordset = Nothing, Optional ByVal Type As ChargeType = 0, Optional ByVal pdate As Date = #12:00:00 AM#) As Decimal
        Dim tch As Recordset
        Dim pca As Decimal
        Dim env As New DBEngine
        Dim db As DAO.Database
        Dim clrec As Decimal
        Dim iPaid As Decimal

        Dim dAmt As Decimal
        Dim cAmt As Decimal

        ' The workgroup file must be set before OpenDatabase for it to apply.
        env.SystemDB = "System.mdw"

        db = env.OpenDatabase(gBRIDEVIKDatabase)
        'A  summary of what we need to Do with trans to determine clrec... "
        'TransType... charge or payment
        'GL to Which the charge or payment is Being applied
        'AmtApplied

        iPaid = 0

        pca = 0
        clrec = 0

        Try

            If Not RecreiptItemr Is Nothing Then


                ' Prepaid items always return 0, whether or not a CAM_ID is set.
                If RecreiptItemr.Fields("Type").Value = ChargeType.Prepaid Then
                    'There is this 1 PAYMENT record for a PRE-PAID amount.. this is the TOTAL amount of the PrePaid
                    'Later a transaction might exist for that payments Applied amount, this is expected to be the amount applied to the PrePaid 
                    If CType(RecreiptItemr.Fields("CAM_ID").Value, Guid) = Guid.Empty Then
                        'This is just the snapshot of the CAM to Be applied later and ONLY amount applied should be deducted from the user ledger balance
                        clrec = 0
                    Else
                        clrec = 0
                    End If

                Else
                    tch = db.OpenRecordset("Select * from TCHARGE  where ID =  " & RecreiptItemr.Fields("CAM_ID").Value.ToString)

                    If Not RecreiptItemr Is Nothing Then
                        ' Only an exact single match is updated. Zero or several rows show the
                        ' message and leave the return value at 0.
                        If tch.RecordCount = 1 Then  'there should ALWAYS be one and only ONE!


                            'get a dbnull get a 0.... and hence we check here
                            Dim cr As Decimal
                            Dim tch_Amtapplied As Decimal

                            cr = 0
                            cAmt = 0
                            ' A null Credit or Debit is treated as 0.
                            If Not IsDBNull(transr.Fields("Credit").Value) Then
                                cAmt = transr.Fields("Credit").Value
                            End If

                            If Not IsDBNull(transr.Fields("debit").Value) Then
                                dAmt = transr.Fields("debit").Value
                            End If


                            ' The applied amount is capped at the charge, so an overpayment is not
                            ' recorded past the charge. For example, a charge of 500 with 300
                            ' applied and a credit of 250 gives min(500, 550) = 500.
                            tch_Amtapplied = Min(tch.Fields("Charge").Value, (tch.Fields("AmtApplied").Value + cAmt) - dAmt)

                            tch.Edit()

                            ' This must read the old AmtApplied before the next line overwrites
                            ' it. In the example above, iPaid = 500 - 300 = 200, which is what
                            ' gets deducted from the ledger balance.
                            iPaid = tch_Amtapplied - tch.Fields("AmtApplied").Value

                            tch.Fields("AmtApplied").Value = tch_Amtapplied

                            'calculated cleared record.
                            'This is NOT an actual ledger balance amount, this amount is what needs to be deducted from the ledger balance
                            clrec = iPaid

                            tch.Update()

                        Else
                            MsgBox("cam id NOT FOUND")
                        End If
                    End If
                End If


            Else
                ' Without a receipt item, only the three deposit types create a charge. Every
                ' other type returns 0.
                If Type = ChargeType.SecurityDeposit Or Type = ChargeType.CleaningDeposit Or Type = ChargeType.LastMonthDeposit Then
                    tch = db.OpenRecordset("Tcharge")
                    CreateSecurityCleaningCharge(receiptr, tch, Type, pdate) 'charges ... for security clean or last month
                End If

            End If


            Try
            Catch x As Exception

            End Try


        Catch ex As Exception
            HandleError(ex)
        End Try

        ' tch is unset when no branch opened it. Each close is wrapped separately, so that failure
        ' still lets db close.
        Try
            tch.Close()
        Catch ex As Exception

        End Try
        Try
            db.Close()
        Catch ex As Exception

        End Try
        tch = Nothing
        db = Nothing
        env = Nothing

        ' Returns 0 for prepaids, deposits, missing charges and errors.
        Return clrec
    End Function



    Public Function GetChargeTotal(ByRef r As DAO.Recordset, ByRef amount As Decimal, ByRef net As Decimal, Optional ByRef PastDue As Decimal = 0.0, Optional ByRef latedate As Date = #1/1/1900#)
        'Returns the remaining balance of a single charge that can still be post against the tenants ledger balance
        'i.e Charge - AmtApplied = diff that can be posted
        Dim net1 As Decimal
        Dim past1 As Decimal
        Dim net2 As Decimal

        net1 = 0
        past1 = 0
        net2 = 0
        Try
            amount = 0
            PastDue = 0

            ' A null Charge leaves amount, net and PastDue at 0. The results come back only
            ' through the ByRef arguments.
            If Not IsDBNull(r.Fields("Charge").Value) Then
                If r.Fields("Charge").Value <> 0 Then
                    net2 = Math.Round(r.Fields("Charge").Value, 2)
                End If
                net1 = net2
                If Not IsDBNull(r.Fields("AmtApplied").Value) Then
                    ' If more was applied than charged, the open amount floors at 0. A charge of
                    ' 100 with 120 applied gives 0, and 40 applied gives 60.
                    If Math.Abs(r.Fields("AmtApplied").Value) > Math.Abs(net1) Then
                        net1 = Max(0, net1 - r.Fields("AmtApplied").Value)
                    Else
                        net1 = net1 - r.Fields("AmtApplied").Value
                    End If
                    net1 = Math.Round(net1, 2)
                End If
                ' Past due is counted only when a late date other than the 1/1/1900 default is
                ' passed and something is still open. In that case the whole open amount is past
                ' due when the charge was posted before that date.
                If latedate <> #1/1/1900# And net1 > 0 Then
                    If r.Fields("post_Date").Value < latedate Then past1 = net1
                End If

            End If
            ' A nonzero Payment replaces amount with its negative, so 50 paid gives -50. It leaves
            ' net unchanged.
            If Not IsDBNull(r.Fields("Payment").Value) Then
                If r.Fields("Payment").Value <> 0 Then
                    net2 = -r.Fields("Payment").Value
                End If
            End If
            net2 = Math.Round(net2, 2)
            'amount is the amount of this entire item--both charge and payment.
            amount = net2
            net = net1 'this is the net amount on the postStatus=1 fiels
            PastDue = past1

        Catch ex As Exception
            HandleError(ex)
        End Try
    End Function

    Public Sub BalanceTenantLedger(ByRef tenID As Guid, ByRef ds As _2008dataDataSet, ByVal Rent As Decimal, ByVal other As Decimal, ByVal Late As Decimal, ByVal One As Decimal, ByVal taxes As Decimal, ByVal cam As Decimal)
        Dim TchargeBS As New BindingSource
        Dim TchargeTA As New _2008dataDataSetTableAdapters.TChargeTableAdapter
        Dim tenantcomboBS As New BindingSource
        Dim tenantTA As New _2008dataDataSetTableAdapters.TenantTableAdapter

        Dim TapplyRowView As DataRowView
        Dim rTmp As Recordset

        Dim rentP As Decimal
        Dim otherP As Decimal
        Dim lateP As Decimal
        Dim oneP As Decimal
        Dim taxesP As Decimal
        Dim camP As Decimal

        Dim rentCh As Decimal
        Dim otherCh As Decimal
        Dim lateCh As Decimal
        Dim oneCh As Decimal
        Dim taxesCh As Decimal
        Dim camCh As Decimal

        Dim runningbal As Decimal
        Dim netbal As Decimal
        Dim netpastdue As Decimal

        Try
            TchargeBS.DataSource = ds
            TchargeBS.DataMember = "TCharge"
            ' Only posted rows for this tenant are used. The sort decides which row is left in
            ' TapplyRowView after the loop.
            TchargeBS.Filter = "Tenant_ID =" & "'" & tenID.ToString & "'" & " and poststatus =1"
            TchargeBS.Sort = "Post_Date ASC, Type Desc, Recnum asc"

            TchargeTA.Connection.ConnectionString = DataConnection
            TchargeTA.Fill(ds.TCharge)

            rentP = 0
            otherP = 0
            lateP = 0
            oneP = 0

            rentCh = 0
            otherCh = 0
            lateCh = 0
            oneCh = 0

            taxesP = 0
            camP = 0
            lateP = 0
            oneP = 0

            taxesCh = 0
            camCh = 0

            ' GetChargeTotal reads a DAO recordset: each row is read back through one.
            Dim qd As DAO.QueryDef = New DAO.DBEngine().OpenDatabase(gBRIDEVIKDatabase).CreateQueryDef("", "SELECT * FROM TCharge WHERE ID = [pID]")
            For Each TapplyRowView In TchargeBS
                qd.Parameters("pID").Value = TapplyRowView("ID")
                rTmp = qd.OpenRecordset()
                ' By position, netbal receives amount and netpastdue receives the open net.
                GetChargeTotal(rTmp, netbal, netpastdue)
                runningbal = netbal + runningbal


                Select Case TapplyRowView.Item("Type")
                    Case 3
                        ' Each type total adds amount less AmtApplied. A 500 charge with 200
                        ' applied adds 300.
                        oneP = (oneP + netbal) - TapplyRowView.Item("AmtApplied")

                    Case 6
                        taxesP = (taxesP + netbal) - TapplyRowView.Item("AmtApplied")

                    Case 7
                        otherP = (otherP + netbal) - TapplyRowView.Item("AmtApplied")

                    Case 8
                        camP = (camP + netbal) - TapplyRowView.Item("AmtApplied")

                    Case 9
                        rentP = (rentP + netbal) - TapplyRowView.Item("AmtApplied")

                    Case 10
                        lateP = (lateP + netbal) - TapplyRowView.Item("AmtApplied")
                End Select

            Next

            ' TapplyRowView here is the last row in sort order. If it has the matching type, its
            ' Charge is adjusted by the difference. Otherwise the difference is posted as a new
            ' entry, so a target of 150 against 100 found posts 50.
            If Not One = oneP Then
                If TapplyRowView IsNot Nothing AndAlso TapplyRowView.Item("Type") = 3 Then
                    TapplyRowView.Item("Charge") = TapplyRowView.Item("Charge") + (One - oneP)
                Else

                    PostTenantJournalEntry(tenID, 0, One - oneP, ChargeType.OneTimeCharges, gPostingDate, ds)

                End If


            End If

            If Not taxes = taxesP Then
                If TapplyRowView IsNot Nothing AndAlso TapplyRowView.Item("Type") = 6 Then
                    TapplyRowView.Item("Charge") = TapplyRowView.Item("Charge") + (taxes - taxesP)
                Else
                    PostTenantJournalEntry(tenID, 0, taxes - taxesP, ChargeType.PropertyTaxes, gPostingDate, ds)
                End If


            End If

            If Not other = otherP Then
                If TapplyRowView IsNot Nothing AndAlso TapplyRowView.Item("Type") = 7 Then
                    TapplyRowView.Item("Charge") = TapplyRowView.Item("Charge") + (other - otherP)
                Else
                    PostTenantJournalEntry(tenID, 0, other - otherP, ChargeType.OtherCharges, gPostingDate, ds)
                End If


            End If

            If Not cam = camP Then

            End If

            If Not Rent = rentP Then
                If TapplyRowView IsNot Nothing AndAlso TapplyRowView.Item("Type") = 9 Then
                    TapplyRowView.Item("Charge") = TapplyRowView.Item("Charge") + (Rent - rentP)
                Else
                    ' Rent and late charges post to account 4100. The other types post with 0.
                    PostTenantJournalEntry(tenID, 4100, Rent - rentP, ChargeType.Rent, gPostingDate, ds)
                End If

            End If

            If Not Late = lateP Then
                If TapplyRowView IsNot Nothing AndAlso TapplyRowView.Item("Type") = 10 Then
                    TapplyRowView.Item("Charge") = TapplyRowView.Item("Charge") + (Late - lateP)
                Else
                    PostTenantJournalEntry(tenID, 4100, Late - lateP, ChargeType.LateCharges, gPostingDate, ds)
                End If

            End If
            TchargeBS.EndEdit()

            ' Row edits reach the database only through this Update.
            TchargeTA.Update(ds.TCharge)

            TchargeTA.Dispose()
            TchargeBS.Dispose()
            tenantTA.Dispose()
            tenantcomboBS.Dispose()

        Catch ex As Exception
            HandleError(ex)
        End Try

    End Sub
    'Function updates tenant ledger balance
    'Either reads(default) balance from tenant.balance or calculates balance
    'calculates by runing through the CI file and updates tenant.balance based off of that calculation

    'Updates the ledger balance by using the ledgerItems calculated value...unposted items should be taken into consideration!
    Public Function UpdateTenantLedgerBalance(ByVal tenID As Guid, Optional bForce As Boolean = True, Optional ByVal dbPath As String = "", Optional ByVal bCleanup As Boolean = False) As Decimal
        'Forces to recalculate balance
        Dim env As New DBEngine
        Dim db As DAO.Database

        Dim TenantR As Recordset
        Dim temp As Decimal

        env.SystemDB = "System.mdw"

        Try
            ' A non-empty dbPath overrides the global database.
            If dbPath > "" Then
                db = env.OpenDatabase(dbPath)
            Else
                db = env.OpenDatabase(gBRIDEVIKDatabase)
            End If

            TenantR = db.OpenRecordset("Select * from Tenant where ID = '" & tenID.ToString & "'")

            ' Only an exact single tenant match is put in edit mode and recalculated by the
            ' recordset overload.
            If TenantR.RecordCount = 1 Then
                TenantR.Edit()
                'get the ledger balance
                temp = UpdateTenantLedgerBalance(TenantR, bForce, bCleanup, dbPath)
            End If
            ' When no row was put in edit mode, the failing Update is ignored.
            Try
                TenantR.Update()
            Catch ex As Exception

            End Try
        Catch ex As Exception
            HandleError(ex)
        End Try

        Try
            TenantR.Close()
        Catch ex As Exception

        End Try

        Try
            db.Close()
        Catch ex As Exception

        End Try
        'Cleanup
        TenantR = Nothing
        db = Nothing
        env = Nothing
        Return temp
    End Function

    Public Function UpdateAllTenantLedgers(ByRef newdb As DAO.Database, Optional bUpdateInterface As Boolean = False, Optional DBPATH As String = "") As Decimal
        Dim tenID As Guid
        Dim TenantR As Recordset
        Dim Percent As Double
        Dim Incr As Double
        Incr = 0
        Try

            TenantR = newdb.OpenRecordset("Tenant")

            If TenantR.RecordCount > 0 Then

                If bUpdateInterface Then
                    frmImport.UpdateStep(0)
                    If TenantR.RecordCount > 0 Then
                        ' Each tenant advances progress by an equal share, so 4 tenants give 25
                        ' per step.
                        Percent = 100 / (TenantR.RecordCount)
                    Else
                        Percent = 100
                    End If

                End If

                Do Until TenantR.EOF

                    ' This takes the 36-character GUID text starting at index 7 of the stored ID.
                    ' A shorter value throws, and the catch ends the loop for the remaining
                    ' tenants.
                    tenID = New Guid(TenantR.Fields("ID").Value.ToString.Substring(7, 36))
                    ' This forces recalculation without cleanup. Each call opens its own
                    ' connection through DBPATH, separate from newdb.
                    UpdateTenantLedgerBalance(tenID, , DBPATH, False) 'Force the update, just cause we told it too in other words,.. Migracion!

                    If bUpdateInterface Then
                        Incr = Incr + Percent
                        frmImport.UpdateStep(Incr)
                    End If

                    TenantR.MoveNext()
                Loop

            End If


            TenantR.Close()
        Catch ex As Exception
            HandleError(ex)
        End Try

        TenantR = Nothing

    End Function


End Module
