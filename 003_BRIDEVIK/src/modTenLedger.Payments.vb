' Posts tenant ledger rows into the TCharge table of the DAO database named by gBRIDEVIKDatabase.
' PostTenantJournalCheck records one outgoing check item as a negative charge, and when the item's
' account is one of the group's default deposit accounts it also lowers the matching deposit on
' the Tenant row and recalculates the ledger balance. PostTenantJournalPayment writes one payment
' row for a receipt, then one row per Prepaid receipt item, then recalculates the tenant's
' balance. Each posting function opens its own DBEngine session and closes it in its Finally
' block, and GetPaymentDescription supplies the label for payment rows.
Option Strict Off
Option Explicit On
Imports DAO
Imports DAO.UpdateTypeEnum
Imports VB = Microsoft.VisualBasic
Partial Module modTenLedger

    ''' <summary>
    ''' drCheck is the check header, and its Vendor_ID, Group_ID and Vendor_Name are written as the
    ''' tenant's fields. rsCheckItem is the current item row. pdate becomes both the charge date and
    ''' the post date. Returns True only after every write has run. Any exception goes to
    ''' HandleError and leaves the result False.
    ''' </summary>
    Public Function PostTenantJournalCheck(ByRef drCheck As DataRowView, ByRef rsCheckItem As Recordset, ByVal pdate As Date) As Boolean
        Dim DBTenants As DAO.Database
        Dim DBEng As New DAO.DBEngine
        Dim oRecordSetTenant As DAO.Recordset
        Dim oRecordSetTCharge As DAO.Recordset
        Dim sItemAccount As String

        ' SystemDB has to be set before OpenDatabase so the workgroup file applies to the session.
        ' The relative name is resolved against the current directory.
        DBEng.SystemDB = "System.mdw"
        DBTenants = DBEng.OpenDatabase(gBRIDEVIKDatabase)
        Dim sSecurityAccount As String
        Dim sCleanAccount As String
        Dim sLastMonthAccount As String


        ' Set first so that every path ending in the Catch block returns False.
        PostTenantJournalCheck = False


        Try
            sItemAccount = CStr(rsCheckItem.Fields("Account").Value)

            ' The three group default accounts are compared with the item's account below to tell
            ' a deposit refund from an ordinary credit.
            sSecurityAccount = GetDefaultAccount(drCheck("Group_ID"), AcctType.Security)
            sLastMonthAccount = GetDefaultAccount(drCheck("Group_ID"), AcctType.LastMonth)
            sCleanAccount = GetDefaultAccount(drCheck("Group_ID"), AcctType.Cleaning)
            ''Create Tcharge  entries here.
            oRecordSetTCharge = DBTenants.OpenRecordset("TCharge")
            oRecordSetTCharge.AddNew()
            ' IDs are written in the "{guid {...}}" text form that Jet accepts for GUID values.
            ' The check's vendor is stored as the tenant.
            oRecordSetTCharge.Fields("Tenant_ID").Value = "{guid {" & drCheck("Vendor_ID").ToString & "}}"
            oRecordSetTCharge.Fields("Group_ID").Value = "{guid {" & drCheck("Group_ID").ToString & "}}"
            oRecordSetTCharge.Fields("Property_ID").Value = rsCheckItem.Fields("Property_ID").Value
            oRecordSetTCharge.Fields("Property_Name").Value = rsCheckItem.Fields("Property_Name").Value
            oRecordSetTCharge.Fields("Tenant_Name").Value = drCheck("Vendor_Name")
            ' The check amount is negated, so an item of 150 is posted as a charge of -150 on the
            ' tenant ledger.
            oRecordSetTCharge.Fields("Charge").Value = -rsCheckItem.Fields("Amt").Value
            ' The round trip through the short date string drops the time of day, so only the
            ' calendar date is stored.
            oRecordSetTCharge.Fields("Chg_date").Value = CDate(pdate.ToShortDateString)
            oRecordSetTCharge.Fields("Unit_ID").Value = rsCheckItem.Fields("UNit_ID").Value
            oRecordSetTCharge.Fields("Unit_Nbr").Value = rsCheckItem.Fields("Unit_Nbr").Value

            ' Select Case takes the first case that matches. If two group defaults were the same
            ' account, Cleaning would win over LastMonth, and LastMonth over Security.
            If sItemAccount = sCleanAccount Or sItemAccount = sSecurityAccount Or sItemAccount = sLastMonthAccount Then
                oRecordSetTCharge.Fields("AmtApplied").Value = -rsCheckItem.Fields("Amt").Value
                Select Case sItemAccount
                    Case sCleanAccount
                        oRecordSetTCharge.Fields("type").Value = ChargeType.CleaningDeposit
                    Case sLastMonthAccount
                        oRecordSetTCharge.Fields("type").Value = ChargeType.LastMonthDeposit
                    Case sSecurityAccount
                        oRecordSetTCharge.Fields("type").Value = ChargeType.SecurityDeposit
                End Select
            Else
                ' A non-deposit item becomes a Credit, and AmtApplied is left as the table
                ' default.
                oRecordSetTCharge.Fields("type").Value = ChargeType.Credit
            End If
            ' The text is cut to 30 characters. "chk # 1234: " uses 12 of them, which leaves 18
            ' for the item description.
            oRecordSetTCharge.Fields("Description").Value = VB.Left("chk # " & _
                                                rsCheckItem.Fields("Check_nbr").Value.ToString + ": " + rsCheckItem.Fields("Description").Value.ToString, 30)
            oRecordSetTCharge.Fields("PostStatus").Value = PostStatus.Posted
            oRecordSetTCharge.Fields("Post_date").Value = CDate(pdate.ToShortDateString)
            ' This assigns the Field object itself and relies on late binding to its default Value
            ' property under Option Strict Off.
            oRecordSetTCharge.Fields("Account").Value = rsCheckItem.Fields("Account")
            oRecordSetTCharge.Fields("Date_Update").Value = CDate(Now.ToShortDateString)
            oRecordSetTCharge.Fields("Updated_by").Value = gUser.Name
            oRecordSetTCharge.Update(dbUpdateRegular, False)


            'Update TenantInfo BAlance
            If sItemAccount = sCleanAccount Or sItemAccount = sSecurityAccount Or sItemAccount = sLastMonthAccount Then
                ' The tenant is looked up by its ID with single quotes doubled inside the literal.
                ' Edit expects the query to return a row.
                oRecordSetTenant = DBTenants.OpenRecordset("Select * from Tenant where ID = '" & Replace(drCheck("Vendor_ID").ToString, "'", "''") & "'")
                oRecordSetTenant.Edit()
                Select Case sItemAccount
                    Case sCleanAccount
                        ' Max clamps the deposit at zero. A deposit of 200 with a refund of 250
                        ' becomes 0, not -50.
                        oRecordSetTenant.Fields("Cleaning_Fee").Value = Max(0, _
                                                    oRecordSetTenant.Fields("Cleaning_Fee").Value - rsCheckItem.Fields("Amt").Value)
                    Case sLastMonthAccount
                        oRecordSetTenant.Fields("Last_Mo_Deposit").Value = Max(0, _
                                                    oRecordSetTenant.Fields("Last_Mo_Deposit").Value - rsCheckItem.Fields("Amt").Value)
                    Case sSecurityAccount
                        oRecordSetTenant.Fields("Security_Deposit").Value = Max(0, _
                                                    oRecordSetTenant.Fields("Security_Deposit").Value - rsCheckItem.Fields("Amt").Value)
                End Select
                ' Update or Close failures are swallowed here so that the balance recalculation
                ' below still runs.
                Try
                    oRecordSetTenant.Update(dbUpdateRegular, False)
                    oRecordSetTenant.Close()
                Catch exError As Exception
                End Try
                oRecordSetTenant = Nothing
                ' The ledger balance is recalculated only on the deposit path. A plain credit is
                ' posted without a recalculation here.
                UpdateTenantLedgerBalance(drCheck("Vendor_ID"))
            End If
            oRecordSetTCharge.Close()
            oRecordSetTCharge = Nothing
            PostTenantJournalCheck = True


        Catch exError As Exception
            HandleError(exError)
        Finally
            ' The database closes on both success and error, but the recordsets are closed only on
            ' the success path.
            DBTenants.Close()
        End Try

    End Function
    ''' <summary>
    ''' Posts a receipt (receiptr) and its items (ReceiptItemBS). Only receipts typed Payment or
    ''' Credit write anything. Any other type returns True with no rows added. AmtPosted caps the
    ''' amount applied on the payment row.
    ''' </summary>
    Public Function PostTenantJournalPayment(ByRef receiptr As Recordset, ByVal ReceiptItemBS As Recordset, ByVal pDATE As Date, ByVal AmtPosted As Decimal) As Boolean
        Dim DBTenants As DAO.Database
        Dim DBEng As New DAO.DBEngine
        Dim oRecordSetTCharge As DAO.Recordset
        Dim rsQuotes As DAO.Recordset
        Dim itemstatus As Boolean

        DBEng.SystemDB = "System.mdw"
        DBTenants = DBEng.OpenDatabase(gBRIDEVIKDatabase)


        PostTenantJournalPayment = False


        Try
            If receiptr.Fields("Type").Value = ChargeType.Payment Or receiptr.Fields("Type").Value = ChargeType.Credit Then
                oRecordSetTCharge = DBTenants.OpenRecordset("TCharge")
                If Not receiptr Is Nothing Then
                    oRecordSetTCharge.AddNew()

                    ' Unlike the check path, this row gets a freshly generated ID in the Jet GUID
                    ' text form.
                    oRecordSetTCharge.Fields("ID").Value = "{guid {" & System.Guid.NewGuid.ToString & "}}"
                    oRecordSetTCharge.Fields("Tenant_ID").Value = receiptr.Fields("Tenant_ID").Value
                    oRecordSetTCharge.Fields("Group_ID").Value = receiptr.Fields("Group_ID").Value
                    oRecordSetTCharge.Fields("Property_ID").Value = receiptr.Fields("Property_ID").Value
                    oRecordSetTCharge.Fields("Property_Name").Value = receiptr.Fields("Property_Name").Value
                    oRecordSetTCharge.Fields("Tenant_Name").Value = receiptr.Fields("Tenant_Name").Value
                    ' A receipt with no check number is stored with "N/A" in that field.
                    If Not IsDBNull(receiptr.Fields("Check_NbR").Value) Then
                        oRecordSetTCharge.Fields("Check_NbR").Value = receiptr.Fields("Check_NbR").Value
                    Else
                        oRecordSetTCharge.Fields("Check_NbR").Value = "N/A"
                    End If
                    oRecordSetTCharge.Fields("Check_Date").Value = receiptr.Fields("Entry_Date").Value
                    oRecordSetTCharge.Fields("Payment").Value = receiptr.Fields("Check_Amt").Value
                    oRecordSetTCharge.Fields("Unit_ID").Value = receiptr.Fields("Unit_ID").Value
                    oRecordSetTCharge.Fields("Unit_Nbr").Value = receiptr.Fields("Unit_Nbr").Value
                    ' Min caps the applied amount at the check amount. A check of 500 with
                    ' AmtPosted 420 applies 420, and with AmtPosted 600 it applies 500.
                    oRecordSetTCharge.Fields("AmtApplied").Value = Min(AmtPosted, receiptr.Fields("Check_Amt").Value)
                    oRecordSetTCharge.Fields("Charge").Value = 0
                    oRecordSetTCharge.Fields("Description").Value = GetPaymentDescription(receiptr.Fields("Pmttype").Value)
                    oRecordSetTCharge.Fields("type").Value = 1
                    oRecordSetTCharge.Fields("Post_date").Value = CDate(pDATE.ToShortDateString)
                    oRecordSetTCharge.Fields("chg_date").Value = CDate(pDATE.ToShortDateString)
                    oRecordSetTCharge.Fields("Account").Value = receiptr.Fields("Cash_Account").Value
                    oRecordSetTCharge.Fields("Poststatus").Value = PostStatus.Posted
                    oRecordSetTCharge.Fields("CAMID").Value = 0
                    ' Receipt_ID ties the row back to its receipt, and the Prepaid rows below
                    ' carry the same link.
                    oRecordSetTCharge.Fields("Receipt_ID").Value = receiptr.Fields("ID").Value
                    oRecordSetTCharge.Fields("Date_Update").Value = Now.ToShortDateString
                    oRecordSetTCharge.Fields("Updated_by").Value = gUser.Name
                    oRecordSetTCharge.Update(dbUpdateRegular, False)

                    ' The loop reads the item recordset from wherever it is currently positioned
                    ' up to EOF, so the caller must position it first. It is left at EOF
                    ' afterwards.
                    Do While ReceiptItemBS.EOF <> True
                        itemstatus = False

                        ' Only Prepaid items produce a row. For any other type AddNew is never
                        ' called, and itemstatus stays False so no Update is attempted.
                        If ReceiptItemBS.Fields("Type").Value = ChargeType.Prepaid Then
                            oRecordSetTCharge.AddNew()
                            oRecordSetTCharge.Fields("ID").Value = "{guid {" & System.Guid.NewGuid.ToString & "}}"
                            oRecordSetTCharge.Fields("Tenant_ID").Value = receiptr.Fields("Tenant_ID").Value
                            oRecordSetTCharge.Fields("Group_ID").Value = receiptr.Fields("Group_ID").Value
                            oRecordSetTCharge.Fields("Property_ID").Value = receiptr.Fields("Property_ID").Value
                            oRecordSetTCharge.Fields("Property_Name").Value = receiptr.Fields("Property_Name").Value
                            oRecordSetTCharge.Fields("Tenant_Name").Value = receiptr.Fields("Tenant_Name").Value
                            oRecordSetTCharge.Fields("Receipt_ID").Value = receiptr.Fields("ID").Value
                            If Not IsDBNull(receiptr.Fields("Check_NbR").Value) Then
                                oRecordSetTCharge.Fields("Check_NbR").Value = receiptr.Fields("Check_NbR").Value
                            Else
                                oRecordSetTCharge.Fields("Check_NbR").Value = "N/A"
                            End If
                            oRecordSetTCharge.Fields("Check_Date").Value = receiptr.Fields("Entry_Date").Value
                            oRecordSetTCharge.Fields("Payment").Value = ReceiptItemBS.Fields("CAM_AMounT").Value
                            oRecordSetTCharge.Fields("Unit_ID").Value = receiptr.Fields("Unit_ID").Value
                            oRecordSetTCharge.Fields("Unit_Nbr").Value = receiptr.Fields("Unit_Nbr").Value
                            ' Payment holds the item amount and AmtApplied holds its negative. An
                            ' item of 75 gives Payment 75 and AmtApplied -75.
                            oRecordSetTCharge.Fields("AmtApplied").Value = -ReceiptItemBS.Fields("CAM_AMounT").Value
                            oRecordSetTCharge.Fields("Charge").Value = 0
                            oRecordSetTCharge.Fields("Description").Value = ReceiptItemBS.Fields("CAM_Description").Value.ToString
                            oRecordSetTCharge.Fields("type").Value = ChargeType.Prepaid
                            oRecordSetTCharge.Fields("Post_date").Value = CDate(pDATE.ToShortDateString)
                            oRecordSetTCharge.Fields("chg_date").Value = CDate(pDATE.ToShortDateString)
                            oRecordSetTCharge.Fields("Account").Value = ReceiptItemBS.Fields("CAM_Account").Value
                            oRecordSetTCharge.Fields("Poststatus").Value = PostStatus.Posted
                            ' CAMID is 0 when CAM_ID is null, -1 when it is the empty GUID, and
                            ' otherwise the MASTERID of the matching Otheraccts row. It is left
                            ' unset when no row matches.
                            If Not IsDBNull(ReceiptItemBS.Fields("CAM_ID").Value) Then
                                If ReceiptItemBS.Fields("CAM_ID").Value = "{guid {" & System.Guid.Empty.ToString & "}}" Then
                                    oRecordSetTCharge.Fields("CAMID").Value = -1
                                Else
                                    rsQuotes = DBTenants.OpenRecordset("Select * from Otheraccts where ID =  " & _
                                                                      ReceiptItemBS.Fields("CAM_ID").Value.ToString)
                                    ' Before any MoveLast, a DAO dynaset's RecordCount is 0 or 1,
                                    ' so this test passes whenever at least one row matched.
                                    If rsQuotes.RecordCount = 1 Then
                                        oRecordSetTCharge.Fields("CAMID").Value = rsQuotes.Fields("MASTERID").Value
                                    End If
                                End If
                                itemstatus = True
                            Else
                                oRecordSetTCharge.Fields("CAMID").Value = 0
                                itemstatus = True
                            End If
                        Else
                            itemstatus = False
                        End If

                        ' Stamping the row and saving it happen only when AddNew was started for
                        ' this item.
                        If itemstatus = True Then
                            oRecordSetTCharge.Fields("Date_Update").Value = CDate(Now.ToShortDateString)
                            oRecordSetTCharge.Fields("Updated_by").Value = gUser.Name
                            oRecordSetTCharge.Update(dbUpdateRegular, False)
                        End If

                        ReceiptItemBS.MoveNext()
                    Loop

                    'Update TenantInfo BAlance

                    Dim iID As Guid = New Guid(receiptr.Fields("Tenant_ID").Value.ToString.Substring(7, 36))


                    ' The Guid above is parsed by skipping the 7-character "{guid {" prefix and
                    ' taking the 36 characters of the bare GUID text. The final True/""/False
                    ' arguments are passed through to UpdateTenantLedgerBalance unchanged.
                    UpdateTenantLedgerBalance(iID, True, "", False)


                    ' Close errors are ignored. rsQuotes is still Nothing when no item needed an
                    ' Otheraccts lookup, and that Close fails harmlessly inside its own Try.
                    Try
                        oRecordSetTCharge.Close()
                    Catch exError As Exception
                    End Try

                    Try
                        rsQuotes.Close()
                    Catch exError As Exception
                    End Try

                    DBTenants.Close()

                    oRecordSetTCharge = Nothing
                    rsQuotes = Nothing
                    ' Clearing DBTenants stops the Finally block from closing the database a
                    ' second time.
                    DBTenants = Nothing
                    DBEng = Nothing
                End If
            End If

            ' This is also reached, with nothing written, when the receipt type is neither Payment
            ' nor Credit.
            PostTenantJournalPayment = True


        Catch exError As Exception
            HandleError(exError)
        Finally
            If Not DBTenants Is Nothing Then
                DBTenants.Close()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Maps a PmtType value to the short label used as the payment row's Description. Any unmatched
    ''' value yields "Unknown".
    ''' </summary>
    Public Function GetPaymentDescription(ByVal Type As Integer) As String
        Dim RetVal As String = ""
        Select Case Type
            Case PmtType.Cash
                RetVal = "Cash"
            Case PmtType.Check
                RetVal = "Check"
            Case PmtType.Money_Order
                RetVal = "MO"
            Case PmtType.Credit_Card
                RetVal = "CC"
            Case PmtType.Other
                RetVal = "Other"
            Case PmtType.ACH
                RetVal = "ACH/EFT"
            Case Else
                RetVal = "Unknown"
        End Select
        Return RetVal
    End Function

End Module
