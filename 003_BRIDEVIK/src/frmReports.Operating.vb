' Builds the rows of a two-period operating statement for one property or a consolidated set of
' properties. OperatingContent first writes a property header row into tbloutprop. It then walks
' the chart of accounts in tblGL, keeps only accounts inside the income and expense ranges read
' from tblck, and appends detail, header, subtotal, total, operating and net rows to tblWorking.
' Balances and the top income figure come from GetBalance and GetIncomeTotal, which are summed per
' property when selected properties are consolidated. Running totals carry across the GL walk, so
' the order of tblGL rows decides every subtotal and total; other accounts and, optionally, cash
' balances are appended last.
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    Sub OperatingContent(ByVal tblWorking As DAO.Recordset, ByRef tblck As DAO.Recordset, ByRef tblGL As DAO.Recordset, _
                        ByRef srcdb As DAO.Database, ByRef tbloutprop As DAO.Recordset, ByRef tblProperties As DAO.Recordset, _
                        ByVal startdate1 As Date, ByVal startdate2 As Date, ByVal enddate1 As Date, ByVal enddate2 As Date, _
                        ByVal caption1 As String, ByVal caption2 As String, ByVal caption3 As String, ByVal caption4 As String, _
                        ByVal bsqf As Boolean, ByVal bpercentages As Boolean, ByVal ownersql As String)

        Dim account As Long
        Dim currbal1 As Decimal = 0
        Dim currbal2 As Decimal = 0
        ' Running balances per outline level: first index 1 holds the first period and 2 the
        ' second, and the second index is the level, widened whenever a deeper level or a header
        ' appears.
        Dim arytempIncome(,) As Decimal
        Dim lsqFt As Long
        Dim lLevel As Integer
        Dim prid As Guid
        Dim lasttype As String
        Dim sngPercent1 As Double, sngPercent2 As Double
        ' These hold the per-row figure written to percent_1/percent_2, which is either balance
        ' per square foot or percent of top income, depending on bsqf and bpercentages.
        Dim halfOperatingIncome1 As Decimal = 0
        Dim halfOperatingIncome2 As Decimal = 0
        lsqFt = 0
        ReDim arytempIncome(2, 1)
        Dim strPropname As String = ""
        ' Stays False until the first expense total ("ET") row is written; from then on, expense
        ' detail is summed into Ops1/Ops2 instead of topExpenses/debugTotal.
        Dim bolOnlyOperating As Boolean = False
        ' topExpenses and debugTotal are the first- and second-period expense sums gathered before
        ' the first expense total, and they feed the operating and net rows.
        Dim topExpenses As Decimal = 0
        Dim debugTotal As Decimal = 0
        Dim Ops1 As Decimal = 0
        Dim Ops2 As Decimal = 0
        Dim topIncometotal1 As Decimal
        Dim topIncometotal2 As Decimal
        Dim sngDefaultGroup As Guid
        ' Every income, balance and default-account lookup below uses the group chosen in the
        ' property selector.
        sngDefaultGroup = UsrPropSelect1.Group
        ' A consolidated run passes the empty Guid as the property id to the lookups; otherwise
        ' the id comes from the current tblProperties row, so that recordset must be positioned on
        ' a row.
        If ckConsolidate.Checked = True Then
            prid = System.Guid.Empty
        Else
            ' Takes the 36 characters starting at offset 7 of the ID text and parses them as a
            ' Guid; text that is not in Guid format raises an exception here.
            prid = New Guid(tblProperties.Fields("ID").Value.ToString.Substring(7, 36))
        End If
        lsqFt = 0

        ' When consolidated, Rent_Sq_Ft is summed over every remaining property row and null
        ' values are skipped, e.g. 1200 and 800 give 2000; tblProperties is left at EOF for the
        ' caller.
        If ckConsolidate.Checked = True Then
            Do Until tblProperties.EOF
                If IsDBNull(tblProperties.Fields("Rent_Sq_Ft").Value) = False Then
                    lsqFt = lsqFt + tblProperties.Fields("Rent_Sq_Ft").Value
                End If
                tblProperties.MoveNext()
            Loop
        Else
            ' For a single property, a null Rent_Sq_Ft falls back to 1, so per-square-foot figures
            ' then equal the raw balances.
            If IsDBNull(tblProperties.Fields("Rent_Sq_Ft").Value) = False Then
                lsqFt = tblProperties.Fields("Rent_Sq_Ft").Value
            Else
                lsqFt = 1
            End If
        End If
        If ckConsolidate.Checked <> True Then
            strPropname = tblProperties.Fields("Property_Name").Value
            ' With the owner option, one property row is written per owner linked to prid; if no
            ' owner is linked, no property row is written at all.
            If cmbopt3.Text.Contains("With Owner") = True Then
                Dim tblloc As DAO.Recordset
                Dim tblOwner As DAO.Recordset
                tblloc = srcdb.OpenRecordset(ownersql)
                Dim osql As String = "SELECT * FROM oWNER INNER JOIN oWNER_PROPERTY ON OWNER.ID = OWNER_PROPERTY.owner_Id WHERE OWNER_PROPERTY.PROPERty_ID = '" & prid.ToString & "'"
                tblOwner = srcdb.OpenRecordset(osql)
                ' MoveFirst is only called when rows exist, because DAO raises an error on
                ' MoveFirst against an empty recordset.
                If Not tblOwner.EOF Then
                    tblOwner.MoveFirst()
                End If
                Do Until tblOwner.EOF
                    With tbloutprop
                        .AddNew()
                        .Fields("Property_Name").Value = tblProperties.Fields("Property_Name").Value
                        .Fields("Address_1").Value = tblProperties.Fields("Address_1").Value
                        .Fields("Address_2").Value = tblProperties.Fields("Address_2").Value
                        .Fields("City").Value = tblProperties.Fields("City").Value
                        .Fields("State").Value = tblProperties.Fields("State").Value
                        .Fields("Zip_Code").Value = tblProperties.Fields("Zip_Code").Value
                        .Fields("Bldg_Sq_Ft").Value = tblProperties.Fields("Bldg_Sq_Ft").Value
                        ' In this branch, heading, footing and owner fields are only assigned when
                        ' the source is non-null, so null sources leave those output fields unset.
                        If IsDBNull(tblProperties.Fields("Report_Heading").Value) = False Then
                            .Fields("Heading").Value = tblProperties.Fields("Report_Heading").Value
                        End If
                        If IsDBNull(tblProperties.Fields("Report_Footing").Value) = False Then
                            .Fields("Footing").Value = tblProperties.Fields("Report_Footing").Value
                        End If
                        If IsDBNull(tblOwner.Fields("Name").Value) = False Then
                            .Fields("Owner_Name").Value = tblOwner.Fields("Name").Value
                        End If
                        If IsDBNull(tblOwner.Fields("Address_1").Value) = False Then
                            .Fields("Owner_Address1").Value = tblOwner.Fields("Address_1").Value
                        End If
                        If IsDBNull(tblOwner.Fields("Address_2").Value) = False Then
                            .Fields("Owner_Address2").Value = tblOwner.Fields("Address_2").Value
                        End If
                        If IsDBNull(tblOwner.Fields("City").Value) = False Then
                            .Fields("Owner_City").Value = tblOwner.Fields("City").Value
                        End If
                        If IsDBNull(tblOwner.Fields("State").Value) = False Then
                            .Fields("Owner_State").Value = tblOwner.Fields("State").Value
                        End If
                        If IsDBNull(tblOwner.Fields("Zip_Code").Value) = False Then
                            .Fields("Owner_Zip").Value = tblOwner.Fields("Zip_Code").Value
                        End If
                        .Fields("Col1").Value = caption1
                        .Fields("Col2").Value = caption2
                        .Fields("Col3").Value = caption3
                        .Fields("Col4").Value = caption4
                        .Update()
                    End With
                    tblOwner.MoveNext()

                Loop
                tblOwner.Close()
                tblloc.Close()
            Else
                ' Without the owner option, exactly one property row is written and heading and
                ' footing are copied as they are, nulls included.
                With tbloutprop
                    .AddNew()
                    .Fields("Property_Name").Value = tblProperties.Fields("Property_Name").Value
                    .Fields("Address_1").Value = tblProperties.Fields("Address_1").Value
                    .Fields("Address_2").Value = tblProperties.Fields("Address_2").Value
                    .Fields("City").Value = tblProperties.Fields("City").Value
                    .Fields("State").Value = tblProperties.Fields("State").Value
                    .Fields("Zip_Code").Value = tblProperties.Fields("Zip_Code").Value
                    .Fields("Bldg_Sq_Ft").Value = tblProperties.Fields("Bldg_Sq_Ft").Value
                    .Fields("Heading").Value = tblProperties.Fields("Report_Heading").Value
                    .Fields("Footing").Value = tblProperties.Fields("Report_Footing").Value
                    .Fields("Col1").Value = caption1
                    .Fields("Col2").Value = caption2
                    .Fields("Col3").Value = caption3
                    .Fields("Col4").Value = caption4
                    .Update()
                End With
            End If
        Else
            ' The consolidated header row carries only the fixed name and the four column
            ' captions.
            strPropname = "Consolidated Properties"
            With tbloutprop
                .AddNew()
                .Fields("Property_Name").Value = "Consolidated Properties"
                .Fields("Col1").Value = caption1
                .Fields("Col2").Value = caption2
                .Fields("Col3").Value = caption3
                .Fields("Col4").Value = caption4
                .Update()
            End With
        End If

        ' Preserve can resize only the last dimension, so this drops the level slots back to just
        ' level 0 while keeping period indexes 0 to 2.
        ReDim Preserve arytempIncome(2, 0)
        lLevel = 0

        topExpenses = 0
        debugTotal = 0
        Ops1 = 0
        Ops2 = 0
        Dim tempTotalIncome1 As Decimal = 0
        Dim tempTotalIncome2 As Decimal = 0
        ' The top income totals are the denominator of every percentage. For consolidated selected
        ' properties, they are the sum of GetIncomeTotal over each selected id; otherwise one call
        ' per period uses prid.
        If UsrPropSelect1.ComboBox1.Text = "Selected Properties" And ckConsolidate.Checked = True Then
            For Each strProp As String In UsrPropSelect1.Props()
                topIncometotal1 = topIncometotal1 + GetIncomeTotal(startdate1, enddate1, sngDefaultGroup, New Guid(strProp))
                topIncometotal2 = topIncometotal2 + GetIncomeTotal(startdate2, enddate2, sngDefaultGroup, New Guid(strProp))
            Next
        Else
            topIncometotal1 = GetIncomeTotal(startdate1, enddate1, sngDefaultGroup, prid)
            topIncometotal2 = GetIncomeTotal(startdate2, enddate2, sngDefaultGroup, prid)
        End If
        ' MoveFirst needs at least one GL row; the loop then visits every row in stored order.
        tblGL.MoveFirst()
        Do Until tblGL.EOF

            account = tblGL.Fields("Account").Value
            Debug.Print(account)
            ' The level only ever grows here, and the array is widened with it, so
            ' arytempIncome(.., lLevel) stays in range for deeper rows.
            If lLevel < tblGL.Fields("Level").Value Then
                lLevel = tblGL.Fields("Level").Value
                ReDim Preserve arytempIncome(2, lLevel)
            End If
            ' Only accounts inside the income range or the expense range are processed; all other
            ' rows are skipped but still advance the cursor.
            If ((account >= tblck.Fields("Income_Low").Value And account <= tblck.Fields("Income_High").Value) Or _
                (account >= tblck.Fields("Expense_Low").Value And account <= tblck.Fields("Expense_High").Value)) Then
                Debug.Print(account)
                lasttype = ""
                ' Any account up to Income_High is income and the rest in range are expense; e.g.
                ' with income 4000-4999 and expense 5000-8999, account 4500 is "I" and 6100 is
                ' "E".
                If account <= tblck.Fields("Income_High").Value Then
                    lasttype = "I"
                ElseIf account <= tblck.Fields("Expense_High").Value Then
                    lasttype = "E"
                End If
                ' The flags are tested in order and the first true one wins: Header gives "H",
                ' Subtotal gives "IS"/"ES", Total gives "IT"/"ET", Net gives "TN" and Operating
                ' gives "TO".
                If tblGL.Fields("Header").Value Then
                    lasttype = "H"
                    ' A header moves accumulation to a fresh, deeper level slot, so accounts under
                    ' it total separately from those above it.
                    lLevel = lLevel + 1
                    ReDim Preserve arytempIncome(2, lLevel)
                ElseIf tblGL.Fields("Subtotal").Value Then
                    lasttype = lasttype & "S"
                ElseIf tblGL.Fields("Total").Value Then
                    lasttype = lasttype & "T"

                ElseIf tblGL.Fields("Net").Value Then
                    lasttype = "TN"
                ElseIf tblGL.Fields("Operating").Value Then
                    lasttype = "TO"
                End If
                ' The balances and the per-row figure are reset for every processed row, so a row
                ' that matches neither percentage branch writes 0.
                currbal1 = 0
                currbal2 = 0
                halfOperatingIncome1 = 0
                halfOperatingIncome2 = 0
                ' Consolidated selected properties are summed one property at a time; any other
                ' case makes a single call per period with prid.
                If ckConsolidate.Checked = True And UsrPropSelect1.ComboBox1.Text = "Selected Properties" Then
                    For Each strProp As String In UsrPropSelect1.Props()
                        currbal1 = currbal1 + GetBalance(startdate1, enddate1, True, account, sngDefaultGroup, New Guid(strProp), False)
                        currbal2 = currbal2 + GetBalance(startdate2, enddate2, True, account, sngDefaultGroup, New Guid(strProp), False)
                    Next
                Else
                    currbal1 = GetBalance(startdate1, enddate1, True, account, sngDefaultGroup, prid, False)
                    currbal2 = GetBalance(startdate2, enddate2, True, account, sngDefaultGroup, prid, False)
                End If

                ' Per-square-foot wins over percentages when both are set and the square footage
                ' is nonzero, e.g. a balance of 5000 over 2000 sq ft gives 2.5.
                If lsqFt <> 0 And bsqf = True Then
                    halfOperatingIncome1 = currbal1 / lsqFt
                    halfOperatingIncome2 = currbal2 / lsqFt
                Else
                    ' Both income and expense rows are expressed against top income, e.g. 2500
                    ' against 10000 gives 25; a zero top income yields 0 instead of dividing. Rows
                    ' of type "H", "TN" or "TO" match neither test and keep 0.
                    If bpercentages = True Then

                        If lasttype.Contains("I") = True Then
                            If topIncometotal1 = 0 Then
                                halfOperatingIncome1 = 0
                            Else
                                halfOperatingIncome1 = (currbal1 / topIncometotal1) * 100
                            End If
                            If topIncometotal2 = 0 Then
                                halfOperatingIncome2 = 0
                            Else
                                halfOperatingIncome2 = (currbal2 / topIncometotal2) * 100
                            End If
                        ElseIf lasttype.Contains("E") = True Then

                            If topIncometotal1 = 0 Then
                                halfOperatingIncome1 = 0
                            Else
                                halfOperatingIncome1 = (currbal1 / topIncometotal1) * 100
                            End If
                            If topIncometotal2 = 0 Then
                                halfOperatingIncome2 = 0
                            Else
                                halfOperatingIncome2 = (currbal2 / topIncometotal2) * 100
                            End If
                        End If


                    End If

                End If


                ' Every processed row, including header and total rows, adds its balance to the
                ' current level slot and to the running subtotal for both periods.
                arytempIncome(1, lLevel) = arytempIncome(1, lLevel) + currbal1
                tempTotalIncome1 = tempTotalIncome1 + currbal1
                arytempIncome(2, lLevel) = arytempIncome(2, lLevel) + currbal2
                tempTotalIncome2 = tempTotalIncome2 + currbal2


                ' Only plain expense detail rows (type exactly "E") feed the expense sums that the
                ' operating and net rows use.
                If lasttype = "E" Then
                    If bolOnlyOperating = False Then
                        topExpenses = topExpenses + currbal1
                        debugTotal += currbal2
                    Else
                        Ops1 = Ops1 + currbal1
                        Ops2 = Ops2 + currbal2
                    End If
                End If

                ' Structural rows are always written. Detail rows are written under "All
                ' Accounts", or under "Only Accounts with Activity" when either period balance is
                ' nonzero, and are dropped for any other option.
                If lasttype = "H" Or lasttype = "IS" Or lasttype = "ES" Or lasttype = "ET" _
                Or lasttype = "IT" Or lasttype = "TN" Or lasttype = "TO" _
                Or ((currbal1 <> 0 Or currbal2 <> 0) And Me.cmbOpt2.Text = "Only Accounts with Activity") Or cmbOpt2.Text = "All Accounts" Then

                    With tblWorking
                        .AddNew()
                        ' RecID is numbered from the recordset's RecordCount at the moment of
                        ' insertion.
                        .Fields("RecID").Value = tblWorking.RecordCount
                        .Fields("PropertyName").Value = strPropname
                        .Fields("RecordType").Value = lasttype
                        ' A detail row is one with none of the five structural flags set; it gets
                        ' its own balances and per-row figures.
                        If Not tblGL.Fields("Header").Value And Not tblGL.Fields("Subtotal").Value _
                         And Not tblGL.Fields("Total").Value And Not tblGL.Fields("Operating").Value _
                         And Not tblGL.Fields("NET").Value Then
                            ' The account number is left blank when the first option's text
                            ' contains "No Account".
                            If Me.cmbOpt1.Text.Contains("No Account") = False Then
                                .Fields("Account").Value = tblGL.Fields("Account").Value
                            End If
                            .Fields("Total_1").Value = currbal1
                            .Fields("Total_2").Value = currbal2
                            .Fields("percent_1").Value = halfOperatingIncome1
                            .Fields("percent_2").Value = halfOperatingIncome2

                        ElseIf tblGL.Fields("Subtotal").Value Then
                            .Fields("Total_1").Value = tempTotalIncome1
                            .Fields("Total_2").Value = tempTotalIncome2
                            If tempTotalIncome1 <> 0 And topIncometotal1 <> 0 Then
                                .Fields("percent_1").Value = (tempTotalIncome1 / topIncometotal1) * 100
                            Else
                                .Fields("percent_1").Value = 0
                            End If
                            If tempTotalIncome2 <> 0 And topIncometotal2 <> 0 Then
                                .Fields("percent_2").Value = (tempTotalIncome2 / topIncometotal2) * 100
                            Else
                                .Fields("percent_2").Value = 0
                            End If
                            tempTotalIncome1 = 0
                            tempTotalIncome2 = 0

                        ElseIf tblGL.Fields("Total").Value Then
                            Dim tempTotal1 As Decimal
                            Dim tempTotal2 As Decimal
                            ' The first "ET" row reports topExpenses/debugTotal and flips
                            ' bolOnlyOperating; each later "ET" row reports Ops1/Ops2, which only
                            ' expense detail after that first total feeds.
                            If lasttype = "ET" Then


                                If bolOnlyOperating = False Then
                                    tempTotal1 = topExpenses
                                    tempTotal2 = debugTotal
                                    bolOnlyOperating = True
                                Else
                                    tempTotal1 = Ops1
                                    tempTotal2 = Ops2

                                End If

                            Else
                                tempTotal1 = arytempIncome(1, lLevel)
                                tempTotal2 = arytempIncome(2, lLevel)

                            End If
                            .Fields("Total_1").Value = tempTotal1
                            .Fields("Total_2").Value = tempTotal2
                            ' Unlike detail rows, total percentages fall back to 0 whenever top
                            ' income is zero or negative.
                            If lsqFt <> 0 And bsqf = True Then
                                .Fields("percent_1").Value = tempTotal1 / lsqFt
                                .Fields("percent_2").Value = tempTotal2 / lsqFt

                            ElseIf bpercentages = True Then

                                If topIncometotal1 > 0 Then
                                    sngPercent1 = (tempTotal1 / topIncometotal1) * 100
                                Else
                                    sngPercent1 = 0
                                End If
                                If topIncometotal2 > 0 Then
                                    sngPercent2 = (tempTotal2 / topIncometotal2) * 100
                                Else
                                    sngPercent2 = 0
                                End If
                                .Fields("percent_1").Value = sngPercent1
                                .Fields("percent_2").Value = sngPercent2
                            End If
                            ' A total also restarts the running subtotal, so the next subtotal
                            ' covers only the rows after this total.
                            tempTotalIncome1 = 0
                            tempTotalIncome2 = 0

                        ElseIf tblGL.Fields("Operating").Value Then
                            .Fields("Total_1").Value = topIncometotal1 - topExpenses
                            .Fields("Total_2").Value = topIncometotal2 - debugTotal
                            If lsqFt <> 0 And bsqf = True Then
                                .Fields("percent_1").Value = (topIncometotal1 - topExpenses) / lsqFt
                                .Fields("percent_2").Value = (topIncometotal2 - debugTotal) / lsqFt
                            Else
                                If bpercentages = True Then

                                    If topIncometotal1 > 0 Then
                                        sngPercent1 = ((topIncometotal1 - topExpenses) / topIncometotal1) * 100
                                    Else
                                        sngPercent1 = 0
                                    End If
                                    If topIncometotal2 > 0 Then
                                        sngPercent2 = ((topIncometotal2 - debugTotal) / topIncometotal2) * 100
                                    Else
                                        sngPercent2 = 0
                                    End If
                                    .Fields("percent_1").Value = sngPercent1
                                    .Fields("percent_2").Value = sngPercent2
                                End If
                            End If
                        ElseIf tblGL.Fields("Net").Value Then
                            .Fields("Total_1").Value = topIncometotal1 - topExpenses - Ops1
                            .Fields("Total_2").Value = topIncometotal2 - debugTotal - Ops2
                            If lsqFt <> 0 And bsqf = True Then
                                .Fields("percent_1").Value = (topIncometotal1 - topExpenses - Ops1) / lsqFt
                                .Fields("percent_2").Value = (topIncometotal2 - debugTotal - Ops2) / lsqFt
                            Else
                                If bpercentages = True Then
                                    If topIncometotal1 = 0 Then
                                        .Fields("percent_1").Value = 0
                                    Else
                                        .Fields("percent_1").Value = ((topIncometotal1 - topExpenses - Ops1) / topIncometotal1) * 100
                                    End If
                                    If topIncometotal2 = 0 Then
                                        .Fields("percent_2").Value = 0
                                    Else
                                        .Fields("percent_2").Value = ((topIncometotal2 - debugTotal - Ops2) / topIncometotal2) * 100
                                    End If
                                End If
                            End If
                        End If
                        ' Description and Level are copied for every written row, whatever its
                        ' type.
                        .Fields("Description").Value = tblGL.Fields("Description").Value
                        .Fields("Level").Value = tblGL.Fields("Level").Value
                        .Update()
                        ' A blank "L" row follows each subtotal, total and net row as a spacer;
                        ' headers and the operating row get none.
                        If lasttype = "ET" Or lasttype = "IT" Or lasttype = "ES" Or lasttype = "IS" _
                        Or lasttype = "TN" Then
                            With tblWorking
                                .AddNew()
                                .Fields("RecID").Value = tblWorking.RecordCount
                                .Fields("PropertyName").Value = strPropname
                                .Fields("RecordType").Value = "L"
                                .Update()
                            End With

                        End If
                    End With
                End If
            End If
            tblGL.MoveNext()
        Loop
        ' Other accounts for the selected group are appended after the GL walk.
        Dim tblOtherRent As DAO.Recordset = srcdb.OpenRecordset("Select * from OTheraccts where group_Id ='" & sngDefaultGroup.ToString & "' and Statements")
        ' DAO reports a nonzero RecordCount as soon as any row exists, so this skips the loop only
        ' for an empty result.
        If tblOtherRent.RecordCount > 0 Then

            Do Until tblOtherRent.EOF
                With tblWorking
                    .AddNew()
                    account = tblOtherRent.Fields("Account").Value


                    If ckConsolidate.Checked = True And UsrPropSelect1.ComboBox1.Text = "Selected Properties" Then
                        currbal1 = 0
                        currbal2 = 0
                        For Each strProp As String In UsrPropSelect1.Props()
                            currbal1 = currbal1 + GetBalance(startdate1, enddate1, False, account, sngDefaultGroup, New Guid(strProp), False)
                            currbal2 = currbal2 + GetBalance(startdate2, enddate2, True, account, sngDefaultGroup, New Guid(strProp), False)
                        Next
                    Else
                        currbal1 = GetBalance(startdate1, enddate1, False, account, sngDefaultGroup, prid, False)
                        currbal2 = GetBalance(startdate2, enddate2, True, account, sngDefaultGroup, prid, False)
                    End If
                    ' Each other account produces one "L" row with its description and both
                    ' balances, followed by an empty "L" spacer row.
                    .Fields("Description").Value = tblOtherRent.Fields("Description").Value.ToString.Trim
                    .Fields("Total_1").Value = currbal1
                    .Fields("Total_2").Value = currbal2
                    .Fields("RecID").Value = tblWorking.RecordCount
                    .Fields("PropertyName").Value = strPropname
                    .Fields("RecordType").Value = "L"
                    .Update()
                    .AddNew()
                    .Fields("RecID").Value = tblWorking.RecordCount
                    .Fields("PropertyName").Value = strPropname
                    .Fields("RecordType").Value = "L"
                    .Update()
                End With
                tblOtherRent.MoveNext()
            Loop

        End If
        tblOtherRent.Close()

        ' When the cash option is checked, two cash rows come from the group's default cash
        ' account.
        If Me.CheckBox1.Checked = True Then
            account = GetDefaultAccount(sngDefaultGroup, AcctType.Cash)
            If ckConsolidate.Checked = True And UsrPropSelect1.ComboBox1.Text = "Selected Properties" Then
                currbal1 = 0
                currbal2 = 0
                For Each strProp As String In UsrPropSelect1.Props()
                    ' The first figure covers startdate2 up to the day before startdate1; e.g. a
                    ' startdate1 on the first of a month ends on the last day of the previous
                    ' month.
                    currbal1 = currbal1 + GetBalance(startdate2, DateAdd(DateInterval.Day, -1, startdate1), True, account, sngDefaultGroup, New Guid(strProp), False)
                    currbal2 = currbal2 + GetBalance(startdate2, enddate2, True, account, sngDefaultGroup, New Guid(strProp), False)
                Next
            Else
                currbal1 = GetBalance(startdate2, DateAdd(DateInterval.Day, -1, startdate1), True, account, sngDefaultGroup, prid, False)
                currbal2 = GetBalance(startdate2, enddate2, True, account, sngDefaultGroup, prid, False)
            End If
            ' The "Current" row is written first with the second-period balance, then the
            ' "Starting" row with the earlier figure; both go in Total_1 with type "CC".
            With tblWorking
                .AddNew()
                .Fields("RecID").Value = tblWorking.RecordCount
                .Fields("PropertyName").Value = strPropname
                .Fields("Description").Value = "Current Cash Balance: "
                .Fields("Total_1").Value = currbal2
                .Fields("RecordType").Value = "CC"
                .Update()
                .AddNew()
                .Fields("RecID").Value = tblWorking.RecordCount
                .Fields("PropertyName").Value = strPropname
                ' The label names the month of enddate2, as returned by GetMonthName.
                .Fields("Description").Value = "Starting Cash Balance for " & GetMonthName(enddate2) & ": "
                .Fields("Total_1").Value = currbal1
                .Fields("RecordType").Value = "CC"
                .Update()
            End With
        End If


    End Sub


End Class
