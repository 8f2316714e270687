' Copies every source checkbook that has an id into the new database's Checkbook table and adds
' one matching MICR row for each. Each source Checkbook row is merged with the source System row
' and with the Defaults row whose Grp_ID equals its id. Each new checkbook gets its Guid from the
' new row's ID field and shares that Guid with its MICR row through Group_ID. A progress value is
' pushed to frmImport before the loop and after every source row. All recordsets are closed in a
' Finally block, and errors from DAO propagate to the caller.
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb
Imports System.Math


Partial Module modImport2007


#Region "Import SMS 2000 into SMS2007"

    ''' <summary>
    ''' Returns True once all checkbooks are copied; it has no Catch, so a failure raises to the
    ''' caller instead of returning False.
    ''' </summary>
    Public Function AppendCheckbook(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        'This function Export information to UPM 2007 system next year etc..
        'It is easier to develop a separate import/create function than to recode the original
        'This function will be simpler and faster
        Dim fReturn As Boolean
        ' Holds the Defaults row for the current checkbook; it is reopened for each checkbook.
        Dim rs As DAO.Recordset
        ' Target Checkbook table in the new database; one row is added for each source checkbook
        ' that has an id.
        Dim rsn As DAO.Recordset
        ' Source System table; it is never advanced, so every checkbook copies its settings from
        ' the same current System row.
        Dim rstmp As DAO.Recordset
        ' Target MICR table; it receives one row per imported checkbook.
        Dim rsmicr As DAO.Recordset
        ' Source Checkbook rows; the main loop walks these.
        Dim rsOpen As DAO.Recordset
        ' Guid of the checkbook row being added; it is reused for that checkbook's MICR Group_ID.
        Dim bGuid As Guid
        ' Progress increment per source row, so that all rows together add up to 100.
        Dim bStep As Double
        Dim bPercent As Double
        Dim fstring As String
        Dim idGuid As Object = Guid.Empty
        ' Cash account from Defaults; the same value becomes the MICR Account for the checkbook.
        Dim sBank As String

        'to calculate progress bar step percent
        frmImport.UpdateStep(0)


        Try
        rsOpen = srcdb.OpenRecordset("Checkbook")
        rstmp = srcdb.OpenRecordset("System")

        rsn = newdb.OpenRecordset("Checkbook")
        rsmicr = newdb.OpenRecordset("MICR")


        ' MoveLast makes DAO visit every row, so RecordCount holds the full total; MoveFirst then
        ' rewinds. The EOF guard is needed because an empty recordset cannot MoveLast.
        If Not rsOpen.EOF Then
            rsOpen.MoveLast(0)
            rsOpen.MoveFirst()
        End If

        If rsOpen.RecordCount > 0 Then
            ' Example: 4 rows give a step of 25. The bar starts at 25 and rises by 25 after each
            ' row, so it stays one step ahead of the rows done.
            bStep = 100 / rsOpen.RecordCount
        Else
            bStep = 100
        End If
        bPercent = bStep
        frmImport.UpdateStep(bPercent)

        ' Rows with a null Check_Book_Id are skipped, but they still advance the cursor and the
        ' progress bar.
        Do While Not rsOpen.EOF


            If Not IsDBNull(rsOpen.Fields("Check_Book_Id").Value) Then
                ' ''Save Checkbook
                rsn.AddNew()

                bGuid = New System.Guid(rsn("ID").Value.ToString.Substring(7, 36))
                ' Passes the source checkbook id, the new Guid and the table name to AddID before
                ' any field is filled.
                AddID(rsOpen.Fields("Check_Book_Id").Value, bGuid, "Checkbook")
                rsn.Fields("Next_Dep_nbr").Value = 1000

                ' The old id becomes the checkbook name; Description falls back to the same id
                ' when the source has none.
                rsn("CheckBook_Name").Value = rsOpen.Fields("Check_Book_Id").Value

                If Not IsDBNull(rsOpen.Fields("Group_Type").Value) Then
                    rsn.Fields("Business").Value = ConvertBusiness(rsOpen.Fields("Group_Type").Value)
                End If
                If Not IsDBNull(rsOpen.Fields("Description").Value) Then
                    rsn.Fields("Description").Value = rsOpen.Fields("Description").Value
                Else
                    rsn.Fields("Description").Value = rsOpen.Fields("Check_Book_Id").Value
                End If

                If Not IsDBNull(rsOpen.Fields("Fiscal_Yr_Start_Mo").Value) Then
                    rsn.Fields("Fiscal_Yr_Start_Mo").Value = rsOpen.Fields("Fiscal_Yr_Start_Mo").Value
                End If

                If Not IsDBNull(rsOpen.Fields("Fiscal_Year").Value) Then
                    rsn.Fields("Fiscal_Year").Value = rsOpen.Fields("Fiscal_Year").Value
                End If

                If Not IsDBNull(rsOpen.Fields("Fiscal_Begin").Value) Then
                    rsn.Fields("Fiscal_Begin").Value = rsOpen.Fields("Fiscal_Begin").Value
                    ' The posting cutoff is the day before the fiscal start. For example, a
                    ' Fiscal_Begin of 1 January gives a PostAfterDate of 31 December of the prior
                    ' year.
                    rsn.Fields("PostAfterDate").Value = DateAdd(DateInterval.Day, -1, _
                                                               CDate(rsOpen.Fields("Fiscal_Begin").Value))
                End If
 
                If Not IsDBNull(rsOpen.Fields("Fiscal_End").Value) Then
                    rsn.Fields("Fiscal_End").Value = rsOpen.Fields("Fiscal_End").Value
                End If

                If Not IsDBNull(rsOpen.Fields("ChkBk_Code").Value) Then
                    rsn.Fields("ChkBk_Code").Value = rsOpen.Fields("ChkBk_Code").Value
                End If


                If Not IsDBNull(rsOpen.Fields("Bank_Id").Value) Then
                    rsn.Fields("Bank_Id").Value = rsOpen.Fields("Bank_Id").Value
                End If


                If Not IsDBNull(rsOpen.Fields("LockBox_Addr_1").Value) Then
                    rsn.Fields("LockBox_Addr_1").Value = rsOpen.Fields("LockBox_Addr_1").Value
                End If

                If Not IsDBNull(rsOpen.Fields("LockBox_Addr_2").Value) Then
                    rsn.Fields("LockBox_Addr_2").Value = rsOpen.Fields("LockBox_Addr_2").Value
                End If

                If Not IsDBNull(rsOpen.Fields("LockBox_Addr_3").Value) Then
                    rsn.Fields("LockBox_Addr_3").Value = rsOpen.Fields("LockBox_Addr_3").Value
                End If

                If Not IsDBNull(rsOpen.Fields("LockBox_Addr_4").Value) Then
                    rsn.Fields("LockBox_Addr_4").Value = rsOpen.Fields("LockBox_Addr_4").Value
                End If

                If Not IsDBNull(rsOpen.Fields("LockBox_Enabled").Value) Then
                    rsn.Fields("LockBox_Enabled").Value = rsOpen.Fields("LockBox_Enabled").Value
                End If
                If Not IsDBNull(rsOpen.Fields("Bill_Charge_Prompt").Value) Then
                    rsn.Fields("Bill_Charge_Prompt").Value = rsOpen.Fields("Bill_Charge_Prompt").Value
                End If

                If Not IsDBNull(rsOpen.Fields("Bill_Credit_Prompt").Value) Then
                    rsn.Fields("Bill_Credit_Prompt").Value = rsOpen.Fields("Bill_Credit_Prompt").Value
                End If

                ' These two settings come from the System row, so every checkbook gets the same
                ' values.
                If Not IsDBNull(rstmp.Fields("ShowIndicator").Value) Then
                    rsn.Fields("DisplayIndicator").Value = rstmp.Fields("ShowIndicator").Value
                End If

                If Not IsDBNull(rstmp.Fields("Computer_Gen").Value) Then
                    rsn.Fields("PrintChecks").Value = rstmp.Fields("Computer_Gen").Value
                End If

                ' Single quotes in the id are doubled so the SQL literal stays valid. For example,
                ' O'Neil becomes 'O''Neil'.
                fstring = "Select * from Defaults where Grp_ID= '" & Replace(rsOpen.Fields("Check_Book_Id").Value.ToString, "'", "''") & "'"

                Try
                    ' On the first checkbook rs has not been opened yet, so Close throws here and
                    ' the empty Catch absorbs it. On later passes this closes the previous
                    ' checkbook's Defaults.
                    rs.Close()
                    rs = Nothing
                Catch ex As Exception
                End Try


                ' Expects a Defaults row for this checkbook. With none, rs is at EOF and the
                ' defaults are treated as empty.
                rs = srcdb.OpenRecordset(fstring)
                ' Reset for each checkbook so the MICR Account below does not keep the previous
                ' checkbook's cash account. It stays Nothing when there is no Defaults row or when
                ' Acct_Cash is null.
                sBank = Nothing

                '' save defaults section
                If Not rs.EOF Then
                ' Work-order numbering starts at 1000 when Defaults has no value.
                If Not IsDBNull(rs.Fields("Next_WO_nbr").Value) Then
                    rsn.Fields("Next_WO_nbr").Value = rs.Fields("Next_WO_nbr").Value
                Else
                    rsn.Fields("Next_WO_nbr").Value = 1000
                End If

                If Not IsDBNull(rs.Fields("Assets_Low").Value) Then
                    rsn.Fields("Assets_Low").Value = rs.Fields("Assets_Low").Value
                End If

                If Not IsDBNull(rs.Fields("Assets_High").Value) Then
                    rsn.Fields("Assets_High").Value = rs.Fields("Assets_High").Value
                End If

                If Not IsDBNull(rs.Fields("Liab_Low").Value) Then
                    rsn.Fields("Liab_Low").Value = rs.Fields("Liab_Low").Value
                End If

                If Not IsDBNull(rs.Fields("Liab_High").Value) Then
                    rsn.Fields("Liab_High").Value = rs.Fields("Liab_High").Value
                End If

                If Not IsDBNull(rs.Fields("Equity_Low").Value) Then
                    rsn.Fields("Equity_Low").Value = rs.Fields("Equity_Low").Value
                End If

                If Not IsDBNull(rs.Fields("Equity_High").Value) Then
                    rsn.Fields("Equity_High").Value = rs.Fields("Equity_High").Value
                End If

                If Not IsDBNull(rs.Fields("Income_Low").Value) Then
                    rsn.Fields("Income_Low").Value = rs.Fields("Income_Low").Value
                End If

                If Not IsDBNull(rs.Fields("Income_High").Value) Then
                    rsn.Fields("Income_High").Value = rs.Fields("Income_High").Value
                End If

                If Not IsDBNull(rs.Fields("Expense_Low").Value) Then
                    rsn.Fields("Expense_Low").Value = rs.Fields("Expense_Low").Value
                End If

                If Not IsDBNull(rs.Fields("Expense_High").Value) Then
                    rsn.Fields("Expense_High").Value = rs.Fields("Expense_High").Value
                End If

                If Not IsDBNull(rs.Fields("Num_Digits").Value) Then
                    rsn.Fields("Num_Digits").Value = rs.Fields("Num_Digits").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Cash").Value) Then
                    ' Kept in sBank because the MICR row written after Update also needs it.
                    sBank = rs.Fields("Acct_Cash").Value
                    rsn.Fields("Acct_Cash").Value = (sBank)
                End If

                If Not IsDBNull(rs.Fields("Acct_Rent_Income").Value) Then
                    rsn.Fields("Acct_Rent_Income").Value = rs.Fields("Acct_Rent_Income").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Other_Fees").Value) Then
                    rsn.Fields("Acct_Other_Fees").Value = rs.Fields("Acct_Other_Fees").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Late_Fees").Value) Then
                    rsn.Fields("Acct_Late_Fees").Value = rs.Fields("Acct_Late_Fees").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Last_Mo_Rent").Value) Then
                    ' The source last-month-rent account is stored as the target's last-month
                    ' deposit account.
                    rsn.Fields("Acct_Last_Mo_Deposit").Value = rs.Fields("Acct_Last_Mo_Rent").Value
                End If


                If Not IsDBNull(rs.Fields("Acct_Pet_Cln_Deposit").Value) Then
                    rsn.Fields("Acct_Pet_Cln_Deposit").Value = rs.Fields("Acct_Pet_Cln_Deposit").Value
                End If


                If Not IsDBNull(rs.Fields("Acct_Security_Deposit").Value) Then
                    rsn.Fields("Acct_Security_Deposit").Value = rs.Fields("Acct_Security_Deposit").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Curr_Earnings").Value) Then
                    rsn.Fields("Acct_Curr_Earnings").Value = rs.Fields("Acct_Curr_Earnings").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Payable").Value) Then
                    rsn.Fields("Acct_Payable").Value = rs.Fields("Acct_Payable").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Receivable").Value) Then
                    rsn.Fields("Acct_Receivable").Value = rs.Fields("Acct_Receivable").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Mgmt_Fee").Value) Then
                    rsn.Fields("Acct_Mgmt_Fee").Value = rs.Fields("Acct_Mgmt_Fee").Value
                End If

                If Not IsDBNull(rs.Fields("Acct_Owner_Withdraw").Value) Then
                    rsn.Fields("Acct_Owner_Withdraw").Value = rs.Fields("Acct_Owner_Withdraw").Value
                End If

                If Not IsDBNull(rs.Fields("Next_Journal_Nbr").Value) Then
                    rsn.Fields("Next_Journal_Nbr").Value = rs.Fields("Next_Journal_Nbr").Value
                End If

                If Not IsDBNull(rs.Fields("Next_WO_Nbr").Value) Then
                    rsn.Fields("Next_WO_Nbr").Value = rs.Fields("Next_WO_Nbr").Value
                End If

                If Not IsDBNull(rs.Fields("Retained_Acct").Value) Then
                    ' The two retained accounts are renamed into the Acct_ prefix on the target.
                    rsn.Fields("Acct_Retained").Value = rs.Fields("Retained_Acct").Value
                End If

                If Not IsDBNull(rs.Fields("Retained_Deposits").Value) Then
                    rsn.Fields("Acct_Retained_Deposits").Value = rs.Fields("Retained_Deposits").Value
                End If

                ' Sales tax has no source column and is set to an empty string in both branches of
                ' the Defaults check.
                rsn.Fields("Acct_SalesTax").Value = ""

                'determine accounting method
                If Not IsDBNull(rs.Fields("Acct_Payable").Value) And _
                    Not IsDBNull(rs.Fields("Acct_Receivable").Value) Then
                    ' Both payable and receivable set gives 1. Receivable alone gives 2. Anything
                    ' else gives 0, including payable alone.
                    rsn.Fields("Accounting_Method").Value = 1
                Else
                    If Not IsDBNull(rs.Fields("Acct_Receivable").Value) Then
                        rsn.Fields("Accounting_Method").Value = 2
                    Else
                        rsn.Fields("Accounting_Method").Value = 0
                    End If
                End If
                Else
                    ' Without a Defaults row, the checkbook still gets the same fallback
                    ' work-order number, empty sales tax account and accounting method 0.
                    rsn.Fields("Next_WO_nbr").Value = 1000
                    rsn.Fields("Acct_SalesTax").Value = ""
                    rsn.Fields("Accounting_Method").Value = 0
                End If

                'determine Date Format
                If Not IsDBNull(rstmp.Fields("DateDefault").Value) Then
                    rsn.Fields("DAteFormat").Value = rstmp.Fields("DateDefault").Value
                End If

                'Automate Charges default has changed but we're using the 4.5 default.
                rsn.Fields("AutomateCharges").Value = False

                ' Stamps every new checkbook with the current time and gUser's name.
                rsn.Fields("Date_Update").Value = Now
                rsn.Fields("Updated_by").Value = gUser.Name
                ' The checkbook row is committed before its MICR row is added.
                rsn.Update()
                ' ==============================================================================================
                'micr records
                rsmicr.AddNew()
                ' Links the MICR row to the checkbook through the text form "{guid {...}}" of
                ' bGuid.
                rsmicr.Fields("Group_ID").Value = "{guid {" & bGuid.ToString & "}}"
                ' This is Nothing when the checkbook had no cash account in Defaults.
                rsmicr.Fields("Account").Value = sBank
                ' Number_Signatures and Print_Check_Amount below are likewise fixed values with no
                ' source column; the other fields are copied only when not null.
                rsmicr.Fields("Print_Check_Number").Value = True
                If Not IsDBNull(rsOpen.Fields("Acct_Name").Value) Then rsmicr.Fields("Acct_Name").Value = rsOpen.Fields("Acct_Name").Value
                If Not IsDBNull(rsOpen.Fields("Acct_Name1").Value) Then rsmicr.Fields("Acct_Name1").Value = rsOpen.Fields("Acct_Name1").Value
                If Not IsDBNull(rsOpen.Fields("Acct_Addr1").Value) Then rsmicr.Fields("Acct_Addr1").Value = rsOpen.Fields("Acct_Addr1").Value
                If Not IsDBNull(rsOpen.Fields("Acct_Addr2").Value) Then rsmicr.Fields("Acct_Addr2").Value = rsOpen.Fields("Acct_Addr2").Value
                If Not IsDBNull(rsOpen.Fields("Acct_MISC").Value) Then rsmicr.Fields("Acct_MISC").Value = rsOpen.Fields("Acct_MISC").Value
                If Not IsDBNull(rsOpen.Fields("Bank_Name").Value) Then rsmicr.Fields("Bank_Name").Value = rsOpen.Fields("Bank_Name").Value
                If Not IsDBNull(rsOpen.Fields("Bank_Addr1").Value) Then rsmicr.Fields("Bank_Addr1").Value = rsOpen.Fields("Bank_Addr1").Value
                If Not IsDBNull(rsOpen.Fields("Bank_Addr2").Value) Then rsmicr.Fields("Bank_Addr2").Value = rsOpen.Fields("Bank_Addr2").Value
                If Not IsDBNull(rsOpen.Fields("Bank_ABA_Number").Value) Then rsmicr.Fields("Bank_ABA_Number").Value = rsOpen.Fields("Bank_ABA_Number").Value
                If Not IsDBNull(rsOpen.Fields("Transit_Number").Value) Then rsmicr.Fields("Transit_Number").Value = rsOpen.Fields("Transit_Number").Value
                If Not IsDBNull(rsOpen.Fields("On_Us_Number").Value) Then rsmicr.Fields("On_Us_Number").Value = rsOpen.Fields("On_Us_Number").Value
                ' A LeadZero of 0 maps to False; any other non-null value maps to True.
                If Not IsDBNull(rstmp.Fields("LeadZero").Value) Then rsmicr.Fields("Zerofill").Value = IIf(rstmp.Fields("LeadZero").Value = 0, False, True)
                rsmicr.Fields("Number_Signatures").Value = 1
                rsmicr.Fields("Print_Check_Amount").Value = False
                If Not IsDBNull(rsOpen.Fields("MICR_Check_Width").Value) Then rsmicr.Fields("MICR_Check_Width").Value = rsOpen.Fields("MICR_Check_Width").Value
                If Not IsDBNull(rstmp.Fields("MICR_Font").Value) Then rsmicr.Fields("MICR_font").Value = rstmp.Fields("MICR_Font").Value
                ' The System CheckAlignment value is stored as Vertical_Align.
                If Not IsDBNull(rstmp.Fields("CheckAlignment").Value) Then rsmicr.Fields("Vertical_Align").Value = rstmp.Fields("CheckAlignment").Value
                If Not IsDBNull(rstmp.Fields("MICR_Skew").Value) Then rsmicr.Fields("MICR_Skew").Value = rstmp.Fields("MICR_Skew").Value
                If Not IsDBNull(rstmp.Fields("MICR_Size").Value) Then rsmicr.Fields("MICR_Size").Value = rstmp.Fields("MICR_Size").Value
                ' The System Check_Type passes through GetCheckStyle before it is stored as
                ' Check_Style.
                If Not IsDBNull(rstmp.Fields("Check_Type").Value) Then rsmicr.Fields("Check_Style").Value = GetCheckStyle(rstmp.Fields("Check_Type").Value)
                ' "R" maps to 1; any other non-null value maps to 0.
                If Not IsDBNull(rsOpen.Fields("Place_Check_Number").Value) Then rsmicr.Fields("Place_Check_Number").Value = IIf(rsOpen.Fields("Place_Check_Number").Value = "R", 1, 0)
                rsmicr.Fields("Date_Update").Value = Now
                rsmicr.Fields("Updated_by").Value = gUser.Name
                rsmicr.Update()


            End If
            ' Advances and reports progress for every source row, whether or not it was imported.
            rsOpen.MoveNext()
            bPercent = bPercent + bStep
            frmImport.UpdateStep(bPercent)

        Loop

        Finally
        ' Runs on success and on error alone; each recordset is closed only if it was opened, so a
        ' failure partway through still releases what exists.
        If Not IsNothing(rs) Then rs.Close()
        If Not IsNothing(rsOpen) Then rsOpen.Close()
        If Not IsNothing(rstmp) Then rstmp.Close()
        If Not IsNothing(rsn) Then rsn.Close()
        If Not IsNothing(rsmicr) Then rsmicr.Close()
        rsOpen = Nothing
        rstmp = Nothing
        rsn = Nothing
        rsmicr = Nothing
        End Try

        ' This is reached only when the loop and the cleanup finish without an exception.
        fReturn = True
        Return fReturn

    End Function
#End Region

End Module
