' Rebuilds one tenant's ledger from its posted Tcharge rows, read in date order. Along the way it
' rewrites each row's running Balance and sorts the outstanding amount into rent, one-time, tax,
' CAM, late and deposit buckets. The totals go back to the tenant recordset row and to that
' tenant's OTherAccts rows. The rebuild runs only when the last stored Balance differs from the
' tenant's Current_Balance, or when it is forced. GetChargeTotal supplies each row's figures,
' zeroOutPrevious is called when a bucket is cleared at a zero balance, and CleanupLedger may run
' once before the whole pass is repeated.
Partial Module modTenLedger
    ''' <summary>
    ''' tenrow must already be positioned on the tenant, because its id, GraceDays and
    ''' Current_Balance feed the queries and the comparison. The row is also edited and updated in
    ''' place. bCleanup allows one CleanupLedger retry when the buckets disagree with the running
    ''' balance.
    ''' </summary>
    Public Function UpdateTenantLedgerBalance(ByRef tenrow As DAO.Recordset, Optional ByVal bForce As Boolean = False, Optional ByVal bCleanup As Boolean = False, Optional ByVal dbPath As String = "") As Decimal
        Dim dBal As Decimal
        Dim wrk As DAO.DBEngine = New DAO.DBEngine
        wrk.SystemDB = "System.mdw"
        Dim dbs As DAO.Database
        Dim tencurbal As Decimal
        Dim rsOther As DAO.Recordset, rsTen As DAO.Recordset
        Dim bTemp As Boolean = False
' Target of the single retry after CleanupLedger: Current_Balance is read again and the database
' and both recordsets are reopened before the ledger is walked a second time.
Rebalance:
        Try
            tencurbal = tenrow.Fields("Current_Balance").Value
            ' The charges are read from the database the tenant row came from (dbPath: the 2007 import's new one).
            dbs = wrk.OpenDatabase(If(dbPath > "", dbPath, gBRIDEVIKDatabase))
            ' The tenant key is the 36 characters starting at index 7 of the id text. If the id is
            ' shorter than that, Substring throws and the Catch below handles it. These OTherAccts
            ' rows only receive per-CAM figures at the end.
            rsOther = dbs.OpenRecordset("Select * from OTherAccts where Tenant_ID ='" & tenrow.Fields("id").Value.ToString.Substring(7, 36).Replace("'", "''") & "' and CAM")
            ' Running balances depend on this order: oldest Post_date first, higher Type first
            ' within a date, then Recnum, so each row's Balance includes every earlier row.
            rsTen = dbs.OpenRecordset("Select * from Tcharge where Tenant_ID ='" & tenrow.Fields("id").Value.ToString.Substring(7, 36).Replace("'", "''") & "' and poststatus =1 ORDER BY Post_date ASC, Type Desc, Recnum asc")
            ' With no posted charges the expected balance is 0, so any nonzero Current_Balance
            ' still triggers a rebuild.
            If rsTen.RecordCount = 0 Then
                dBal = 0
            Else
                ' This compares the latest row's stored running Balance with the tenant's
                ' Current_Balance. A null Balance forces a full rebuild.
                rsTen.MoveLast()
                If Not IsDBNull(rsTen.Fields("Balance").Value) Then
                    dBal = rsTen.Fields("Balance").Value
                Else
                    bForce = True
                End If
            End If
            ' Example: last stored Balance 120.50 against Current_Balance 100 starts a rebuild,
            ' while equal values leave everything untouched unless bForce is set.
            If dBal <> tencurbal Or bForce Then
                frmMain.lblstatus.Visible = True
                frmMain.lblstatus.Text = "Updating Balances...."
                Dim nGraceDays As Integer = 0
                If Not tenrow Is Nothing Then
                    If Not IsDBNull(tenrow.Fields("GraceDays").Value) Then nGraceDays = tenrow.Fields("GraceDays").Value
                End If

                Dim dPostingDate As Date
                ' An unset gPostingDate equals the Date default of midnight, so the current time
                ' is used instead. Either date is pulled back by the grace days: posting date the
                ' 15th with GraceDays 5 gives the 10th.
                If gPostingDate <> CDate("#12:00:00 AM#") Then
                    dPostingDate = DateAdd(DateInterval.Day, -1 * nGraceDays, gPostingDate)
                Else
                    dPostingDate = (DateAdd(DateInterval.Day, -1 * nGraceDays, Now))
                End If
                Dim tenLastbalance As Decimal = 0
                Dim dCredit As Decimal = 0
                Dim dRentDiscount As Decimal = 0
                Dim dOneTime As Decimal = 0
                Dim tenDueOneTime As Decimal = 0
                Dim dBase As Decimal = 0
                Dim tenDueRent As Decimal = 0
                Dim dTaxes As Decimal = 0
                Dim dCAM As Decimal = 0
                Dim tenDueTaxes As Decimal = 0
                Dim tenDueCAM As Decimal = 0
                Dim tenDueLate As Decimal = 0
                Dim dLate As Decimal = 0
                '   Security and cleaning deposit variables
                Dim dLastMoDepDue As Decimal = 0
                Dim dSecDepositDue As Decimal = 0
                Dim dCleaningDue As Decimal = 0
                Dim dLastMoDep As Decimal = 0
                Dim dDeposit As Decimal = 0
                Dim dCleaningDeposit As Decimal = 0
                Dim dPrepaid As Decimal = 0
                Dim dAmtDue As Decimal = 0
                Dim bal As Decimal
                Dim tntPmt As Decimal
                Dim tenLastRentZeroed As Date
                Dim dSecDepositDate As Date
                Dim ayTenCams() As Decimal
                Dim ayTenCamAdjs() As Decimal
                Dim nCamID As Integer
                Dim NSFCount As Integer = 0
                Dim YTDRENT As Decimal = 0
                Dim CurMonRcvd As Decimal = 0
                Dim NbrLate As Integer = 0
                Dim dtempDate As Date

                ' Both per-CAM arrays start with only index 0 and grow as larger CamIDs appear.
                ' Index n holds CAM n's amount due and its past-due part.
                ReDim ayTenCams(0)
                ReDim ayTenCamAdjs(0)
                If rsTen.RecordCount > 0 Then rsTen.MoveFirst()
                ' 1900 serves as a marker for "no deposit date seen", tested again before
                ' Date_Sec_Deposit is written.
                dSecDepositDate = "01/01/1900"
                System.Diagnostics.Debug.Print("ledger start")
                While Not rsTen.EOF
                    System.Diagnostics.Debug.Print(rsTen.Fields("Description").Value.ToString)
                    ' After this call the loop treats bal as the row's effect on the running
                    ' balance, dAmtDue as its amount still due, and tntPmt as its past-due part
                    ' measured against dPostingDate.
                    GetChargeTotal(rsTen, bal, dAmtDue, tntPmt, dPostingDate)
                    If Not IsDBNull(rsTen.Fields("CamID").Value) Then
                        System.Diagnostics.Debug.Print(rsTen.Fields("type").Value.ToString & ":" & rsTen.Fields("CamID").Value.ToString)
                        ' A row of type -1 whose CamID is below 1 is left out of the running
                        ' balance. Every other row, including those with no CamID, adds its bal.
                        If Not (rsTen.Fields("type").Value = -1 And rsTen.Fields("CamID").Value < 1) Then tenLastbalance = tenLastbalance + bal
                    Else
                        tenLastbalance = tenLastbalance + bal
                    End If
                    ' Records the latest Post_Date at which the running balance stood at zero or
                    ' in credit. The Date default start means the first such row always sets it.
                    If tenLastbalance <= 0 Then
                        If rsTen.Fields("Post_Date").Value > tenLastRentZeroed Then tenLastRentZeroed = rsTen.Fields("Post_Date").Value
                    End If
                    If Not IsDBNull(rsTen.Fields("NSF_Flag").Value) Then
                        If rsTen.Fields("NSF_Flag").Value = True Then NSFCount = NSFCount + 1
                    End If
                    ' Rows whose type is at or above SecurityDepositToOwner in the ChargeType
                    ' order reset the running balance to zero before being bucketed.
                    If rsTen.Fields("Type").Value >= ChargeType.SecurityDepositToOwner Then tenLastbalance = 0
                    Select Case rsTen.Fields("type").Value
                        Case ChargeType.Prepaid
                            If Not IsDBNull(rsTen.Fields("CAMID").Value) Then
                                ' A positive CAMID puts a prepaid row into that CAM's slot and the
                                ' CAM total. CAMID -1 counts it as base rent instead.
                                If rsTen.Fields("CAMID").Value > 0 Then
                                    nCamID = rsTen.Fields("CAMID").Value
                                    If nCamID > 0 Then
                                        ' Example: with only index 0 present, CAMID 3 grows both
                                        ' arrays to 0..3, keeping existing values, before adding
                                        ' to slot 3.
                                        If nCamID > UBound(ayTenCams) Then
                                            ReDim Preserve ayTenCams(nCamID)
                                            ReDim Preserve ayTenCamAdjs(nCamID)
                                        End If
                                        ayTenCams(nCamID) += rsTen.Fields("AmtApplied").Value
                                        ayTenCamAdjs(nCamID) += tntPmt
                                    End If
                                    dCAM += rsTen.Fields("AmtApplied").Value
                                    If bal < 0 Then
                                        dCredit += bal
                                    End If
                                    tenDueCAM += tntPmt
                                ElseIf rsTen.Fields("CAMID").Value = -1 Then
                                    dBase += rsTen.Fields("AmtApplied").Value
                                End If
                            End If
                        Case ChargeType.Payment
                            If Not IsDBNull(rsTen.Fields("Post_Date").Value) Then
                                dtempDate = rsTen.Fields("Post_Date").Value
                                ' Only payments in the posting year and not after the posting date
                                ' count. Payments carry a negative bal, so bal -500 adds 500 to
                                ' YTDRENT.
                                If dtempDate.Year = gPostingDate.Year And dtempDate.Year = gPostingDate.Year And dtempDate <= gPostingDate Then
                                    YTDRENT -= bal
                                End If
                                ' Same test limited to the posting month gives the amount received
                                ' this month.
                                If dtempDate.Month = gPostingDate.Month And dtempDate.Year = gPostingDate.Year And dtempDate <= gPostingDate Then
                                    CurMonRcvd -= bal
                                End If
                            End If
                            dCredit += bal
                        Case ChargeType.Credit
                            dCredit = dCredit + bal + rsTen.Fields("AmtApplied").Value
                            ' For a credit, a positive CAMID holds the Recnum of the charge it was
                            ' applied to. That charge's type decides whether the applied amount
                            ' lands in its CAM slot or in base rent.
                            If Not IsDBNull(rsTen.Fields("CAMID").Value) AndAlso rsTen.Fields("CAMID").Value > 0 Then
                                Dim rsCredttenRow As DAO.Recordset = dbs.OpenRecordset("Select * from Tcharge where Recnum = " & rsTen.Fields("CAMID").Value.ToString)
                                If rsCredttenRow.RecordCount > 0 Then
                                    Select Case rsCredttenRow.Fields("Type").Value
                                        Case ChargeType.CAM
                                            ayTenCams(rsCredttenRow.Fields("CamID").Value) += rsTen.Fields("AmtApplied").Value
                                        Case ChargeType.Base
                                            dBase += rsTen.Fields("AmtApplied").Value
                                    End Select
                                End If
                                rsCredttenRow.Close()
                                rsCredttenRow = Nothing
                            Else
                                ' A credit not tied to a charge goes entirely to base rent, as bal
                                ' plus the applied amount.
                                dBase += bal + rsTen.Fields("AmtApplied").Value
                            End If
                        ' One-time, tax, CAM, base and late rows share one pattern: the amount
                        ' still due goes to the bucket, the past-due part to the matching late
                        ' total, and a negative bal to dCredit.
                        Case ChargeType.OneTime
                            dOneTime += dAmtDue
                            tenDueOneTime += tntPmt
                            If bal < 0 Then
                                dCredit += bal
                            End If
                            If dOneTime > 0 Then Debug.Print(dOneTime.ToString)
                        Case ChargeType.Taxes
                            dTaxes += dAmtDue
                            tenDueTaxes += tntPmt
                            If bal < 0 Then
                                dCredit += bal
                            End If
                        Case ChargeType.CAM
                            If Not IsDBNull(rsTen.Fields("CAMID").Value) Then
                                nCamID = rsTen.Fields("CAMID").Value
                                If nCamID > 0 Then
                                    If nCamID > UBound(ayTenCams) Then
                                        ReDim Preserve ayTenCams(nCamID)
                                        ReDim Preserve ayTenCamAdjs(nCamID)
                                    End If
                                    Debug.Print(dAmtDue)
                                    ayTenCams(nCamID) += dAmtDue
                                    ayTenCamAdjs(nCamID) += tntPmt
                                End If
                            End If
                            dCAM += dAmtDue
                            If bal < 0 Then
                                dCredit += bal
                            End If
                            tenDueCAM += tntPmt
                        Case ChargeType.Base
                            dBase += dAmtDue
                            If bal < 0 Then
                                dCredit += bal
                            End If
                            tenDueRent += tntPmt
                        Case ChargeType.Late
                            dLate += dAmtDue
                            tenDueLate += tntPmt
                            If bal < 0 Then
                                dCredit += bal
                            End If
                            NbrLate = NbrLate + 1
                        ' Deposit rows count what was actually applied as the deposit held, and
                        ' charge minus applied as still due.
                        Case ChargeType.SecurityDeposit
                            dDeposit += rsTen.Fields("AmtApplied").Value
                            If bal < 0 Then
                                dCredit += rsTen.Fields("AmtApplied").Value
                            End If
                            dSecDepositDue = dSecDepositDue + rsTen.Fields("Charge").Value - rsTen.Fields("AmtApplied").Value
                            If rsTen.Fields("Chg_Date").Value > dSecDepositDate Then dSecDepositDate = rsTen.Fields("Chg_Date").Value
                            ' A fully applied negative deposit charge adds its size back to the
                            ' running balance. Charge -200 raises tenLastbalance by 200.
                            If rsTen.Fields("Charge").Value = rsTen.Fields("AmtApplied").Value And rsTen.Fields("Charge").Value < 0 Then
                                tenLastbalance -= rsTen.Fields("Charge").Value
                            End If
                        Case ChargeType.CleaningDeposit
                            dCleaningDeposit += rsTen.Fields("AmtApplied").Value
                            dCleaningDue = dCleaningDue + rsTen.Fields("Charge").Value - rsTen.Fields("AmtApplied").Value
                            If bal < 0 Then
                                dCredit += rsTen.Fields("AmtApplied").Value
                            End If
                            If rsTen.Fields("Charge").Value = rsTen.Fields("AmtApplied").Value And rsTen.Fields("Charge").Value < 0 Then
                                tenLastbalance -= rsTen.Fields("Charge").Value
                            End If
                        Case ChargeType.LastMonthDeposit
                            dLastMoDep += rsTen.Fields("AmtApplied").Value
                            dLastMoDepDue = dLastMoDepDue + rsTen.Fields("Charge").Value - rsTen.Fields("AmtApplied").Value
                            If bal < 0 Then
                                dCredit += rsTen.Fields("AmtApplied").Value
                            End If
                            If rsTen.Fields("Charge").Value = rsTen.Fields("AmtApplied").Value And rsTen.Fields("Charge").Value < 0 Then
                                tenLastbalance -= rsTen.Fields("Charge").Value
                            End If
                        ' Deposits turned over to the owner change the deposit held by their
                        ' Charge, with nothing added to the amount due.
                        Case ChargeType.LastMonthDepositToOwner
                            dLastMoDep += rsTen.Fields("Charge").Value
                        Case ChargeType.CleaningDepositToOwner
                            dCleaningDeposit += rsTen.Fields("Charge").Value
                        Case ChargeType.SecurityDepositToOwner
                            dDeposit += rsTen.Fields("Charge").Value
                            If rsTen.Fields("Chg_Date").Value > dSecDepositDate Then dSecDepositDate = rsTen.Fields("Chg_Date").Value
                        ' An adjusted-balance row restarts the ledger: base rent becomes charge
                        ' minus applied, the running balance is set to it, and all charge buckets
                        ' and CAM slots are cleared. Deposit amounts due are kept. A negative
                        ' result is recorded as credit.
                        Case ChargeType.AdjustedBalance
                            dBase = rsTen.Fields("Charge").Value - rsTen.Fields("AmtApplied").Value
                            dRentDiscount = 0
                            tenLastbalance = dBase
                            dCredit = 0
                            dRentDiscount = 0
                            dOneTime = 0
                            tenDueOneTime = 0
                            tenDueRent = 0
                            dTaxes = 0
                            dCAM = 0
                            Dim x As Integer
                            For x = 0 To UBound(ayTenCams)
                                ayTenCams(x) = 0
                                ayTenCamAdjs(x) = 0
                            Next
                            tenDueCAM = 0
                            tenDueLate = 0
                            dPrepaid = 0
                            tenDueTaxes = 0
                            dLate = 0
                            If dBase < 0 Then
                                dCredit = dBase
                            End If
                    End Select
                    ' Rounding to cents before the zero test keeps small decimal leftovers from
                    ' blocking the reset below.
                    tenLastbalance = Math.Round(tenLastbalance, 2)
                    ' When the running balance returns to exactly zero, every earlier bucket,
                    ' including deposit dues, is cleared so later rows start fresh.
                    ' zeroOutPrevious is called only if something was still outstanding.
                    If tenLastbalance = 0 Then
                        If dBase <> 0 Or dCredit <> 0 Or dRentDiscount <> 0 Or dOneTime <> 0 Or dCAM <> 0 Then
                            Debug.Print(rsTen.Fields("CHg_date").Value)
                            zeroOutPrevious(tenrow, rsTen.Fields("CHg_date").Value)
                        End If
                        dBase = 0
                        dCredit = 0
                        dRentDiscount = 0
                        dOneTime = 0
                        tenDueOneTime = 0
                        tenDueRent = 0
                        dTaxes = 0
                        dCAM = 0
                        Dim x As Integer
                        For x = 0 To UBound(ayTenCams)
                            ayTenCams(x) = 0
                            ayTenCamAdjs(x) = 0
                        Next
                        tenDueCAM = 0
                        tenDueLate = 0
                        dPrepaid = 0
                        tenDueTaxes = 0
                        dLate = 0
                        dLastMoDepDue = 0
                        dSecDepositDue = 0
                        dCleaningDue = 0
                        dAmtDue = 0
                    End If
                    ' The running balance is stored on each row. The last row's Balance is what
                    ' the next call compares against Current_Balance.
                    rsTen.Edit()
                    rsTen.Fields("Balance").Value = tenLastbalance
                    rsTen.Update()
                    rsTen.MoveNext()
                End While
                '   update the balance on the tenant record
                If Math.Round(dOneTime + dCleaningDue + dSecDepositDue + dLastMoDepDue + dPrepaid + dCAM + dTaxes + dBase + dLate, 2) <> tenLastbalance Then
                    If bCleanup And Not bTemp Then
                        CleanupLedger(tenLastbalance, tenrow)
                        bTemp = True
                        GoTo Rebalance
                    Else
                        ' Otherwise base rent absorbs the difference: running balance 300 with
                        ' other buckets totalling 250 sets dBase to 50.
                        dBase = tenLastbalance - (dOneTime + dCleaningDue + dSecDepositDue + dLastMoDepDue + dPrepaid + dCAM + dTaxes + dLate)
                    End If
                End If
                ' Each past-due figure is limited to between 0 and its bucket: dBase 400 with
                ' tenDueRent 600 gives 400, and a negative past-due amount gives 0.
                tenDueRent = Max(0, Min(dBase, tenDueRent))
                tenDueOneTime = Max(0, Min(dOneTime, tenDueOneTime))
                tenDueTaxes = Max(0, Min(dTaxes, tenDueTaxes))
                tenDueCAM = Max(0, Min(dCAM, tenDueCAM))
                tenrow.Edit()
                tenrow.Fields("Rent_Due").Value = Math.Round(dBase, 2)
                ' The tenant's one-time figure also carries the cleaning, security and last-month
                ' deposit amounts still due.
                tenrow.Fields("OneTime_Due").Value = Math.Round(dOneTime + dCleaningDue + dSecDepositDue + dLastMoDepDue + dPrepaid, 2)
                tenrow.Fields("late_Fee_this_Mo").Value = Math.Round(dLate, 2)
                tenrow.Fields("TaxesDue").Value = Math.Round(dTaxes, 2)
                tenrow.Fields("CAm_Due").Value = Math.Round(dCAM, 2)
                tenrow.Fields("prepaid").Value = Math.Round(dPrepaid, 2)
                ' Because dBase was adjusted above, this sum matches the running balance apart
                ' from rounding.
                dBal = dCAM + dTaxes + dLate + dOneTime + dBase + dCleaningDue + dSecDepositDue + dLastMoDepDue + dPrepaid
                dBal = Math.Round(dBal, 2)
                tenrow.Fields("Current_Balance").Value = dBal
                ' Only this branch assigns the result. When no rebuild is needed, or an exception
                ' is caught, the function returns the Decimal default of 0.
                UpdateTenantLedgerBalance = dBal
                Debug.Print(tenrow.Fields("Current_Balance").Value.ToString)
                tenrow.Fields("YTD_Rent").Value = YTDRENT
                tenrow.Fields("Received_MTD").Value = CurMonRcvd
                tenrow.Fields("Nbr_Times_Late").Value = NbrLate
                tenrow.Fields("Nbr_non_Suff_Funds").Value = NSFCount
                ' Formatting to a short date and converting back drops the time part before
                ' storing.
                tenrow.Fields("LastRentZero").Value = CDate(tenLastRentZeroed.ToShortDateString)
                ' Deposit totals can go negative after owner transfers, so the stored figures are
                ' floored at 0.
                tenrow.Fields("Security_Deposit").Value = Max(0, CDbl(dDeposit))
                If dSecDepositDate <> "01/01/1900" Then tenrow.Fields("Date_Sec_Deposit").Value = CDate(dSecDepositDate.ToShortDateString)
                tenrow.Fields("Cleaning_Fee").Value = Max(0, CDbl(dCleaningDeposit))
                tenrow.Fields("Last_Mo_Deposit").Value = Max(0, CDbl(dLastMoDep))
                tenrow.Fields("Late_Rent_Due").Value = tenDueRent
                tenrow.Fields("Late_OneTime").Value = tenDueOneTime
                tenrow.Fields("late_Fee_this_Mo").Value = dLate
                tenrow.Fields("Latetaxes").Value = tenDueTaxes
                tenrow.Fields("Late_CAm_Due").Value = tenDueCAM
                tenrow.Fields("Late_Balance").Value = tenDueCAM + tenDueTaxes + dLate + tenDueOneTime + tenDueRent
                ' Each OTherAccts row whose MasterID falls within the CAM arrays gets that CAM's
                ' due and past-due amounts. Rows with larger IDs are left unchanged.
                While Not rsOther.EOF
                    Dim tmpCamID As Integer
                    tmpCamID = rsOther.Fields("MasterID").Value
                    If tmpCamID <= UBound(ayTenCams) Then
                        rsOther.Edit()
                        rsOther.Fields("CAM_DUE").Value = ayTenCams(tmpCamID)
                        rsOther.Fields("CAM_PastDUE").Value = ayTenCamAdjs(tmpCamID)
                        rsOther.Update()
                    End If
                    rsOther.MoveNext()
                End While
                ' The tenant row stays in edit mode through the OTherAccts loop and is saved only
                ' here.
                tenrow.Update()
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
        ' The status label is cleared whatever happened, including when it was never shown.
        frmMain.lblstatus.Text = ""
        frmMain.lblstatus.Visible = False
        ' Each close is guarded on its own, because a recordset or the database can still be
        ' Nothing if the failure happened before it was opened.
        Try
            rsOther.Close()
        Catch

        End Try
        Try
            rsTen.Close()
        Catch

        End Try

        ' The database is closed after its recordsets, and every object is released so the engine
        ' can let go of the file.
        If Not dbs Is Nothing Then dbs.Close()
        rsOther = Nothing
        rsTen = Nothing
        dbs = Nothing
        wrk = Nothing
    End Function
End Module
