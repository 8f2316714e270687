' Maintains tenant ledger rows in the Tcharge table of the database at
' modGeneral.gBRIDEVIKDatabase. Each routine opens that database through its own DAO engine with
' the System.mdw workgroup file, and closes it before returning. ChargeType supplies the numeric
' Type codes stored on each row, with several names sharing one value, and TDType exposes a subset
' of them. CleanupLedger and zeroOutPrevious both read a tenant's posted rows and rewrite
' AmtApplied: the first reallocates it so that open charges plus applied prepayments match a given
' balance, and the second marks everything before a date as settled. The remaining routines rename
' ledger rows or run UpdateTenantLedgerBalance across tenants.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module modTenLedger
	
	''' <summary>
	''' Type codes as stored in Tcharge.Type. Prepaid is the only negative code, so within one
	''' Post_date it sorts first under the Type ASC ordering the ledger queries use.
	''' </summary>
	Public Enum ChargeType
		Prepaid = - 1
		Payment = 1
		Credit = 2
		OneTime = 3
        AdjustedBalance = 5
        Taxes = 6
        CAM = 8
        Base = 9
        Late = 10
        SecurityDeposit = 11
        CleaningDeposit = 12
        LastMonthDeposit = 13
        SecurityDepositToOwner = 14
        CleaningDepositToOwner = 15
        LastMonthDepositToOwner = 16
        ''' <summary>
        ''' Aliases share a value with an earlier member, so Select Case on Tax, PropertyTaxes or
        ''' Taxes matches the same rows; OtherCharges and OtherCharge both equal 7, which no other
        ''' member uses.
        ''' </summary>
        OneTimeCharges = OneTime
        PropertyTaxes = Taxes
        Tax = Taxes
        OtherCharges = 7
        OtherCharge = 7
        Rent = Base
        Charge = Base
        LateCharges = Late
        LatFeeCharge = Late
        Security = SecurityDeposit
        Cleaning = CleaningDeposit
        LastMonths = LastMonthDeposit
        Maint = 17
        Utils = 18
        NSFCharge = 19
        WriteOff = 20
        BadDebt = 21
        SecInterest = 22
        Returned = 23
	End Enum

    ''' <summary>TCharge.Type of the ledger entries PostTenantJournalEntry writes (ChargeType's values).</summary>
    Public Enum TDType
        Payment = ChargeType.Payment
        Credit = ChargeType.Credit
        OneTimeCharge = ChargeType.OneTime
        AdjustedBalance = ChargeType.AdjustedBalance
        Tax = ChargeType.Taxes
        OtherCharge = ChargeType.OtherCharge
        CAMCharge = ChargeType.CAM
        Rent = ChargeType.Base
        LateFee = ChargeType.Late
    End Enum
	
    ''' <summary>
    ''' Copies Displayname into Tenant_Name on every Tcharge row whose Tenant_ID text equals
    ''' TenID.ToString; when no rows match, the loop does nothing.
    ''' </summary>
    Public Sub UpdateTChargeName(ByVal TenID As System.Guid, ByVal Displayname As String)
        Dim rsT As DAO.Recordset
        Dim dbs As DAO.Database
        Dim dbEngine As New DAO.DBEngine
        dbEngine.SystemDB = "System.mdw"


        dbs = dbEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)

        rsT = dbs.OpenRecordset("Select * from Tcharge where Tenant_ID = '" & TenID.ToString & "'")
        Do Until rsT.EOF
            rsT.Edit()

            rsT("Tenant_Name").Value = Displayname
            rsT.Update()


            rsT.MoveNext()
        Loop

        ' A failure while closing the recordset is ignored, so the database is still closed.
        Try
            rsT.Close()
        Catch
        End Try
        dbs.Close()
        rsT = Nothing
        dbs = Nothing
        dbEngine = Nothing


    End Sub

    ''' <summary>
    ''' Runs UpdateTenantLedgerBalance, with both flags False, on each Tenant row whose Group_ID
    ''' matches, passing the open recordset positioned on that row.
    ''' </summary>
    Public Sub UpdateAllTenantLedgers(ByVal guGroupID As Guid)
        Dim dbs As DAO.Database
        Dim rsL As DAO.Recordset
        Dim dbEngine As New DAO.DBEngine

        dbEngine.SystemDB = "System.mdw"


        dbs = dbEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
        rsL = dbs.OpenRecordset("Select * from Tenant where Group_ID = '" & guGroupID.ToString & "'")
        Do Until rsL.EOF
            UpdateTenantLedgerBalance(rsL, False, False)
            rsL.MoveNext()
        Loop

        Try
            rsL.Close()
        Catch
        End Try
        dbs.Close()
        rsL = Nothing
        dbs = Nothing
        dbEngine = Nothing
    End Sub

    ''' <summary>
    ''' Opens the whole Tenant table rather than filtering by group, so every tenant row is passed
    ''' to UpdateTenantLedgerBalance.
    ''' </summary>
    Public Sub UpdateGlobalTenantLedgers()
        Dim dbs As DAO.Database
        Dim rsL As DAO.Recordset
        Dim dbEngine As New DAO.DBEngine

        dbEngine.SystemDB = "System.mdw"


        dbs = dbEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
        rsL = dbs.OpenRecordset("Tenant")
        Do Until rsL.EOF
            UpdateTenantLedgerBalance(rsL, False, False)
            rsL.MoveNext()
        Loop

        Try
            rsL.Close()
        Catch
        End Try
        dbs.Close()
        rsL = Nothing
        dbs = Nothing
        dbEngine = Nothing
    End Sub

    ''' <summary>
    ''' Reallocates AmtApplied on a tenant's posted ledger so that the open amount of charges plus
    ''' applied prepayments equals dbalance, where a positive balance is owed and a negative one is
    ''' credit. tenrow must be positioned on a Tenant row and is only read.
    ''' </summary>
    Public Sub CleanupLedger(ByVal dbalance As Decimal, ByRef tenrow As DAO.Recordset)
        ' this routine will go through the tenant's ledger and adjust the applied
        ' amount to bring the balance in bounds.

        Dim payment As Decimal
        Dim balance As Decimal
        Dim dbEngine As New DAO.DBEngine
        Dim dbs As DAO.Database
        Dim rsled As DAO.Recordset
        Dim totalcredit As Decimal
        Dim chargeamt As Decimal


        dbEngine.SystemDB = "System.mdw"
        balance = dbalance
        dbs = dbEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)

        'updates the amount applied showing credit taken and then reapplying the credit to the latest charge
        rsled = dbs.OpenRecordset("Select * from Tcharge where Tenant_ID ='" & tenrow("id").Value.ToString.Substring(7, 36) & "' and poststatus =1 ORDER BY Post_date DESC, Type ASC, Recnum DESC")
        chargeamt = 0
        totalcredit = 0

        ' First pass totals the current state: Prepaid rows add their AmtApplied, charge rows add
        ' their unpaid part (Charge minus AmtApplied), and Payment, Credit and the other codes add
        ' nothing.
        Do Until rsled.EOF
            Select Case rsled("Type").Value
                Case ChargeType.Prepaid

                    totalcredit = totalcredit + rsled("AmtApplied").Value
                Case ChargeType.Payment
                Case ChargeType.OneTime, ChargeType.Taxes, ChargeType.CAM, ChargeType.Base, ChargeType.Late, ChargeType.SecurityDeposit, ChargeType.CleaningDeposit, ChargeType.LastMonthDeposit
                    chargeamt = chargeamt + (rsled("Charge").Value - rsled("AmtApplied").Value)
            End Select


            rsled.MoveNext()
        Loop
        chargeamt = chargeamt + totalcredit
        ' Rows are rewritten only when the ledger total disagrees with dbalance; a match leaves
        ' every row untouched.
        If chargeamt <> balance Then
            rsled.MoveFirst()

            Do Until rsled.EOF
                ' chargeamt is reused here as per-row scratch for a charge's open amount.
                chargeamt = 0
                Debug.Print(rsled("Type").Value.ToString & ":" & rsled("Description").Value.ToString & ":" & rsled("chg_date").Value.ToString)

                Select Case rsled("Type").Value
                    Case ChargeType.Prepaid
                        ' A credit balance is absorbed by prepayments, newest first. payment is
                        ' Max of the remaining balance and the negated Payment, so AmtApplied
                        ' becomes zero or negative and the balance moves toward zero by that
                        ' amount. Once the balance is no longer negative, older prepayments get 0.
                        If balance < 0 Then

                            payment = Max(balance, -rsled("Payment").Value)
                            balance = balance - payment
                        Else
                            payment = 0
                        End If
                        If payment <> rsled("AmtApplied").Value Then
                            rsled.Edit()
                            rsled("AmtApplied").Value = payment
                            rsled.Update()
                        End If
                    ' Payments are always set fully applied.
                    Case ChargeType.Payment
                        payment = rsled("Payment").Value
                        If payment <> rsled("AmtApplied").Value Then
                            rsled.Edit()
                            rsled("AmtApplied").Value = payment
                            rsled.Update()
                        End If

                    Case ChargeType.Credit  'not sure about this
                        ' Credits are set fully applied only while the balance is not negative;
                        ' otherwise the row keeps its AmtApplied.
                        If balance >= 0 Then
                            payment = rsled("Payment").Value
                            If payment <> rsled("AmtApplied").Value Then
                                rsled.Edit()
                                rsled("AmtApplied").Value = payment
                                rsled.Update()
                            End If
                        End If
                    Case ChargeType.OneTime, ChargeType.Taxes, ChargeType.CAM, ChargeType.Base, ChargeType.Late, ChargeType.SecurityDeposit, ChargeType.CleaningDeposit, ChargeType.LastMonthDeposit
                        ' A positive balance is assigned to the newest charges as unpaid. A charge
                        ' smaller than the remainder stays fully open (applied 0), and the charge
                        ' that reaches the remainder is applied Charge minus balance. Example:
                        ' balance 120 with newest charges 100 then 80 gives applied 0 (balance
                        ' 20), then 60 (balance 0); every older charge is then applied in full.
                        If balance > 0 Then
                            If rsled("Charge").Value < balance Then

                                payment = 0

                                balance = balance - rsled("Charge").Value
                            Else
                                ' Charge is at least balance here, so each path below sets payment
                                ' to Charge minus balance.
                                chargeamt = (rsled("Charge").Value - rsled("AmtApplied").Value)
                                If chargeamt > balance Then
                                    payment = rsled("Charge").Value - balance
                                ElseIf chargeamt <= balance Then
                                    If balance <= rsled("Charge").Value Then
                                        payment = rsled("Charge").Value - balance
                                    Else
                                        payment = rsled("AmtApplied").Value

                                    End If

                                End If
                                ' The open part, Charge minus payment, equals the old balance, so
                                ' the balance becomes zero.
                                balance = balance - (rsled("Charge").Value - payment)


                            End If

                        ElseIf balance <= 0 Then
                            ' With nothing left owed, older charges count as fully paid.
                            payment = rsled("Charge").Value
                        End If
                        If payment <> rsled("AmtApplied").Value Then
                            rsled.Edit()
                            rsled("AmtApplied").Value = payment
                            rsled.Update()
                        End If


                End Select
                rsled.MoveNext()
            Loop
        End If

        rsled.Close()
        dbs.Close()
        rsled = Nothing
        dbs = Nothing

    End Sub

    ''' <summary>
    ''' Marks the tenant's posted rows dated strictly before chgDate as settled: charge rows get
    ''' AmtApplied equal to Charge and Prepaid rows get 0. Payment, Credit, the other codes, and
    ''' rows on or after chgDate are unchanged.
    ''' </summary>
    Public Sub zeroOutPrevious(ByVal tenrow As DAO.Recordset, ByVal chgDate As DateTime)


        ' this routine will go through the tenant's ledger and reset any before the chgdate to 0
        Dim dbEngine As New DAO.DBEngine
        Dim dbs As DAO.Database
        Dim rsled As DAO.Recordset


        dbEngine.SystemDB = "System.mdw"

        dbs = dbEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)

        ' Selects rows the same way as CleanupLedger; the sort order has no effect on the result
        ' here.
        rsled = dbs.OpenRecordset("Select * from Tcharge where Tenant_ID ='" & tenrow("id").Value.ToString.Substring(7, 36) & "' and poststatus =1 ORDER BY Post_date DESC, Type ASC, Recnum DESC")

        Do Until rsled.EOF
            If rsled("Chg_date").Value < chgDate Then
                Select Case rsled("Type").Value
                    Case ChargeType.Prepaid
                        If rsled("AmtApplied").Value <> 0 Then
                            rsled.Edit()
                            rsled("AmtApplied").Value = 0
                            rsled.Update()
                        End If
                    Case ChargeType.Payment
                    Case ChargeType.OneTime, ChargeType.Taxes, ChargeType.CAM, ChargeType.Base, ChargeType.Late, ChargeType.SecurityDeposit, ChargeType.CleaningDeposit, ChargeType.LastMonthDeposit
                        If rsled("AmtApplied").Value <> rsled("Charge").Value Then
                            rsled.Edit()
                            rsled("AmtApplied").Value = rsled("Charge").Value
                            rsled.Update()
                        End If

                End Select
            End If
            rsled.MoveNext()
        Loop
        rsled.Close()
        dbs.Close()
        rsled = Nothing
        dbs = Nothing

    End Sub


End Module
