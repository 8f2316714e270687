' Copies transaction and receipt rows from a source DAO database into a new database and reports
' progress through frmImport.UpdateStep. Source keys are turned into GUID strings of the form
' "{guid {...}}" through GetID. AppendTransactions maps each "trans" row field by field.
' AppendReceipts builds one Receipts row for each source receipt and adds ReceiptItems rows for
' its rent, other, NSF and multi-item amounts. It then numbers deposits by post date. Both
' functions size the progress step from the source row count, and both close their recordsets
' before returning True.
Partial Module modImport2007

    ''' <summary>
    ''' Has no error handling, so any DAO failure propagates to the caller; when it returns, the
    ''' result is True.
    ''' </summary>
    Public Function AppendTransactions(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean

        Dim tmpIE As Double, tmpStep As Double
        Dim ret As Boolean
        ret = False

        Dim nrec As DAO.Recordset
        Dim orec As DAO.Recordset
        nrec = newdb.OpenRecordset("trans")
        orec = srcdb.OpenRecordset("trans")
        ' MoveLast then MoveFirst makes RecordCount report every row, because a DAO dynaset counts
        ' only the rows visited so far.
        If orec.RecordCount > 0 Then
            orec.MoveLast()
            orec.MoveFirst()
        End If
        frmImport.UpdateStep(0)

        If orec.RecordCount > 0 Then
            ' The progress step splits 100 across the rows, so 400 rows give 0.25 per row and the
            ' bar reaches 100 after the last one. With no rows the loop never runs and the bar
            ' stays at 0.
            tmpStep = 100 / orec.RecordCount
        Else
            tmpStep = 100
        End If
        While Not orec.EOF
            With nrec
                .AddNew()
                ' Each imported row gets a fresh random GUID rather than a key taken from the
                ' source, so running the import twice adds a second copy of every row.
                .Fields("ID").Value = "{guid {" & System.Guid.NewGuid.ToString & "}}"
                If Not IsDBNull(orec.Fields("grp_Id").Value) Then
                    ' DAO field names are not case-sensitive, so "grp_Id" and "Grp_ID" refer to
                    ' the same source column.
                    .Fields("Group_id").Value = "{guid {" & GetID(orec.Fields("Grp_ID").Value, "Checkbook").ToString & "}}"
                End If
                If Not IsDBNull(orec.Fields("Property_Id").Value) Then
                    .Fields("Property_Id").Value = "{guid {" & GetID(orec.Fields("Grp_Prop").Value, "Property").ToString & "}}"
                End If
                If Not IsDBNull(orec.Fields("Acct_Nbr").Value) Then
                    .Fields("Account").Value = orec.Fields("Acct_Nbr").Value
                End If
                If Not IsDBNull(orec.Fields("Trans_Date").Value) Then
                    .Fields("Trans_Date").Value = orec.Fields("Trans_Date").Value
                End If
                If Not IsDBNull(orec.Fields("From_To").Value) Then
                    .Fields("From_To").Value = orec.Fields("From_To").Value
                End If
                If Not IsDBNull(orec.Fields("Description").Value) Then
                    .Fields("Description").Value = orec.Fields("Description").Value
                End If
                If Not IsDBNull(orec.Fields("Check_Nbr").Value) Then
                    .Fields("Check_Nbr").Value = orec.Fields("Check_Nbr").Value
                End If
                If Not IsDBNull(orec.Fields("Debit_Credit").Value) Then
                    ' The single Amount column goes to Credit for "C" or to Debit for "D". For
                    ' example, Amount 50 with "D" sets Debit to 50. Any other code leaves both
                    ' columns empty.
                    Select Case orec.Fields("Debit_Credit").Value
                        Case "C"
                            .Fields("Credit").Value = orec.Fields("Amount").Value
                        Case "D"
                            .Fields("Debit").Value = orec.Fields("Amount").Value
                    End Select
                End If
                If Not IsDBNull(orec.Fields("Check_Amt").Value) Then
                    .Fields("Total_Amt").Value = orec.Fields("Check_Amt").Value
                End If
                If Not IsDBNull(orec.Fields("Source_Cd").Value) Then
                    .Fields("Source_Cd").Value = orec.Fields("Source_Cd").Value
                End If

                .Fields("Date_Update").Value = Now()
                .Fields("Updated_by").Value = gUser.Name

                ' The AddNew buffer must be committed here; moving the source cursor alone would
                ' not save the new row.
                .Update(, False)
            End With


            tmpIE += tmpStep
            frmImport.UpdateStep(tmpIE)
            orec.MoveNext()
        End While

        nrec.Close()
        orec.Close()
        nrec = Nothing
        orec = Nothing

        ret = True


        Return ret
    End Function

    ''' <summary>
    ''' The main loop and the deposit numbering share one Try. An exception shows a message box,
    ''' skips the remaining rows and the numbering, and the function still closes its recordsets and
    ''' returns True.
    ''' </summary>
    Public Function AppendReceipts(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean

        Dim tmpIE As Double, tmpStep As Double
        Dim i As Integer, ret As Boolean
        ret = False

        Dim nrec As DAO.Recordset
        Dim inrec As DAO.Recordset
        Dim orec As DAO.Recordset

        nrec = newdb.OpenRecordset("Receipts")
        inrec = newdb.OpenRecordset("ReceiptItems")
        orec = srcdb.OpenRecordset("Receipts")

        If orec.RecordCount > 0 Then
            orec.MoveLast()
            orec.MoveFirst()
        End If
        frmImport.UpdateStep(0)

        If orec.RecordCount > 0 Then
            tmpStep = 100 / orec.RecordCount
        Else
            tmpStep = 100
        End If
        Dim tmpProp As System.Guid, tmpGrp As System.Guid, tmpUnitName As String, tmpUnit As System.Guid
        Dim tmpTenant As System.Guid
        Dim tmpRentAcct As String, tmpOtherAcct As String
        Dim tmpID As System.Guid
        Dim reconciled As Boolean
        reconciled = False

        ' Reading the Reconciled field throws if the source table lacks that column, which leaves
        ' reconciled False. The flag therefore records whether the column exists, and later rows
        ' only copy it when it does.
        Try
            If Not IsDBNull(orec.Fields("Reconciled").Value) Then
            End If
            reconciled = True
        Catch ex As Exception

        End Try

        Try

            While Not orec.EOF

                tmpProp = GetID(orec.Fields("Grp_Prop").Value, "Property")
                tmpGrp = GetID(orec.Fields("Grp_Id").Value, "Checkbook")
                ' The unit key is the Grp_Prop text followed by UNit_Nbr, so Grp_Prop "12" and
                ' unit "3" give "123". The tenant key appends Grp_Prop_Unit_Ten to that.
                tmpUnitName = orec.Fields("Grp_Prop").Value.ToString & orec.Fields("UNit_Nbr").Value.ToString
                tmpUnit = GetID(tmpUnitName, "Unit")
                tmpTenant = GetID(tmpUnitName & orec.Fields("Grp_Prop_Unit_Ten").Value, "Tenant")

                ' Default rent and other accounts are looked up in the new database for this row's
                ' checkbook. They feed the Amt_for_Rent and Amt_for_Other_Chg items below.
                tmpRentAcct = GetImportDefaultAccount(newdb, tmpGrp, AcctType.Rent)
                tmpOtherAcct = GetImportDefaultAccount(newdb, tmpGrp, AcctType.Other)
                With nrec
                    .AddNew()
                    ' The receipt GUID is kept so that the multi-item rows written below can point
                    ' back to it through Receipt_ID.
                    tmpID = System.Guid.NewGuid
                    .Fields("ID").Value = "{guid {" & tmpID.ToString & "}}"
                    .Fields("Property_Id").Value = "{guid {" & tmpProp.ToString & "}}"
                    .Fields("Group_ID").Value = "{guid {" & tmpGrp.ToString & "}}"
                    .Fields("Unit_ID").Value = "{guid {" & tmpUnit.ToString & "}}"
                    .Fields("Tenant_ID").Value = "{guid {" & tmpTenant.ToString & "}}"
                    .Fields("Tenant_Name").Value = orec.Fields("Tenant_Name").Value
                    ' The property name is resolved from the new database, not copied from the
                    ' source row.
                    .Fields("Property_Name").Value = modDatabaseValidation.FindPropertyname(newdb, tmpProp.ToString)


                    If Not IsDBNull(orec.Fields("Entry_Date").Value) Then
                        .Fields("Entry_Date").Value = orec.Fields("Entry_Date").Value
                    End If
                    If Not IsDBNull(orec.Fields("Check_Amt").Value) Then
                        .Fields("Check_Amt").Value = orec.Fields("Check_Amt").Value
                    End If
                    If Not IsDBNull(orec.Fields("Status").Value) Then
                        ' A Status of exactly "T" is skipped. Otherwise a leading "P" sets
                        ' PostStatus 1 and parses the remaining characters with CDate, and a
                        ' longer value starting with "T" sets PostStatus 0. A CDate failure ends
                        ' the import through the outer Catch.
                        If orec.Fields("Status").Value <> "T" Then
                            Select Case orec.Fields("Status").Value.ToString.Substring(0, 1)
                                Case "P"
                                    .Fields("PostStatus").Value = 1
                                    .Fields("PostDate").Value = CDate(orec.Fields("Status").Value.Substring(1))
                                Case "T"
                                    .Fields("PostStatus").Value = 0
                            End Select
                        End If
                    End If
                    If Not IsDBNull(orec.Fields("Check_Nbr").Value) Then
                        Dim l As Integer = orec.Fields("Check_Nbr").Value.ToString.Length, tmpVal As String

                        ' The last character of Check_Nbr can override the status set above:
                        ' "1234R" gives PostStatus 2 and "1234N" gives 4. An empty check number
                        ' yields "" and leaves the status unchanged.
                        tmpVal = If(l > 0, orec.Fields("Check_Nbr").Value.ToString.Substring(l - 1, 1), "")
                        Select Case tmpVal
                            Case "N"
                                .Fields("PostStatus").Value = 4
                            Case "R"
                                .Fields("PostStatus").Value = 2
                        End Select
                        .Fields("Check_Nbr").Value = orec.Fields("Check_Nbr").Value
                    End If
                    ' Every imported receipt gets Type 2.
                    .Fields("Type").Value = 2
                    If Not IsDBNull(orec.Fields("Check_Nbr").Value) Then
                        ' Any check number containing "cash" in any letter case marks the payment
                        ' as cash, and anything else as a check. A null check number leaves
                        ' PmtType unset.
                        If orec.Fields("Check_Nbr").Value.ToString.ToUpper.Contains("CASH") Then
                            .Fields("PmtType").Value = PmtMethod.Cash
                        Else
                            .Fields("PmtType").Value = PmtMethod.Check
                        End If
                    End If

                    If Not IsDBNull(orec.Fields("Amt_for_Rent").Value) Then
                        CreateReceiptItem(inrec, nrec, tmpRentAcct, orec.Fields("Amt_for_Rent").Value, "Rent")
                    End If
                    If Not IsDBNull(orec.Fields("Other_Amt").Value) Then
                        If Not IsDBNull(orec.Fields("Other_Acct").Value) Then
                            ' An Other_Amt value is only itemised when Other_Acct holds a
                            ' non-blank account.
                            If orec.Fields("Other_Acct").Value.ToString.Trim > "" Then
                                CreateReceiptItem(inrec, nrec, orec.Fields("Other_Acct").Value, orec.Fields("Other_Amt").Value, "Other")
                            End If
                        End If
                    End If
                    If Not IsDBNull(orec.Fields("Cash_Acct").Value) Then
                        .Fields("Cash_Account").Value = orec.Fields("Cash_Acct").Value
                    End If

                    ' The inner Try keeps a bad Reconciled value from aborting the whole import.
                    ' "Y" in any case and with surrounding spaces maps to True, and every other
                    ' value maps to False.
                    Try
                        If reconciled Then
                            If Not IsDBNull(orec.Fields("Reconciled").Value) Then
                                .Fields("Reconciled").Value = IIf(orec.Fields("Reconciled").Value.ToString.Trim.ToUpper = "Y", True, False)
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                    If Not IsDBNull(orec.Fields("NSF_Charge").Value) And Not IsDBNull(orec.Fields("Check_Charge_acct").Value) Then
                        CreateReceiptItem(inrec, nrec, orec.Fields("Check_Charge_acct").Value, orec.Fields("NSF_Charge").Value, "NSF Charge")
                    End If
                    If Not IsDBNull(orec.Fields("Last_Mo_Deposit").Value) Then
                        ' CInt rounds deposit amounts to whole numbers using banker's rounding, so
                        ' 250.5 becomes 250 and 251.5 becomes 252.
                        .Fields("Last_Mo_Deposit").Value = CInt(orec.Fields("Last_Mo_Deposit").Value)
                    End If
                    If Not IsDBNull(orec.Fields("Cleaning_Deposit").Value) Then
                        .Fields("Cleaning_Deposit").Value = CInt(orec.Fields("Cleaning_Deposit").Value)
                    End If
                    If Not IsDBNull(orec.Fields("Security_Deposit").Value) Then
                        .Fields("Security_Deposit").Value = CInt(orec.Fields("Security_Deposit").Value)
                    End If
                    If Not IsDBNull(orec.Fields("Amt_for_Other_Chg").Value) Then
                        If orec.Fields("Amt_for_Other_Chg").Value <> 0 Then
                            CreateReceiptItem(inrec, nrec, tmpOtherAcct, orec.Fields("Amt_for_Other_Chg").Value, "Other")
                        End If
                    End If
                    ' Source columns Mult_Item1 through Mult_Item9 each become a CAM receipt item
                    ' when they hold a non-zero amount. The account and description come from
                    ' aryFn column i.
                    For i = 1 To 9
                        If Not IsDBNull(orec.Fields("Mult_Item" & i.ToString).Value) Then
                            If orec.Fields("Mult_Item" & i.ToString).Value <> 0 Then
                                With inrec
                                    .AddNew()
                                    Dim x As Integer
                                    ' The loop finds the aryFn row whose Group matches the
                                    ' receipt's Grp_ID. If nothing matches, the loop finishes with
                                    ' x equal to UBound(aryFn, 1), and that row is used.
                                    For x = 0 To UBound(aryFn, 1) - 1
                                        If aryFn(x, i).Group = orec.Fields("Grp_ID").Value Then
                                            Exit For
                                        End If
                                    Next x

                                    .Fields("Cam_ID").Value = "{guid {" & aryFn(x, i).CAMID.ToString & "}}"
                                    .Fields("CAM_Account").Value = aryFn(x, i).Acct
                                    If Not IsDBNull(aryFn(x, i).Desc) Then
                                        .Fields("CAM_Description").Value = aryFn(x, i).Desc
                                    End If
                                    .Fields("CAM").Value = True
                                    .Fields("CAM_Amount").Value = orec.Fields("Mult_Item" & i.ToString).Value
                                    ' The check number is copied even when it is null.
                                    .Fields("Check_Nbr").Value = orec.Fields("Check_Nbr").Value
                                    .Fields("Receipt_ID").Value = "{guid {" & tmpID.ToString & "}}"

                                    .Fields("Date_Update").Value = Now()
                                    .Fields("Updated_by").Value = gUser.Name

                                    .Update(, False)
                                End With
                            End If
                        End If
                    Next
                    ' The receipt row is committed only after all its items are written; its ID
                    ' was already fixed when tmpID was assigned.
                    .Fields("Date_Update").Value = Now()
                    .Fields("Updated_by").Value = gUser.Name

                    .Update(, False)
                End With
                tmpIE += tmpStep
                frmImport.UpdateStep(tmpIE)

                Debug.Print(orec.Fields("Tenant_Name").Value)
                orec.MoveNext()
            End While

            Dim tmpdate As Date = Nothing
            Dim tmpdepnbr = 0

            ' Setting Index on this table-type recordset makes the walk below follow PostDate
            ' order.
            nrec.Index = "PostDate" 'Ensure is sorted correctly
            If nrec.RecordCount > 0 Then
                nrec.MoveFirst()
            End If
            'Now set the Deposit Number
            While Not nrec.EOF
                With nrec
                    ' Rows without a PostDate are left untouched and get no deposit number.
                    If Not IsDBNull(.Fields("PostDate").Value) Then
                        .Edit()
                        ' tmpdate starts at Date.MinValue, so the first dated row gets deposit 1.
                        ' Rows sharing a post date share a number, so post dates A, A, B give 1,
                        ' 1, 2.
                        If .Fields("PostDate").Value > tmpdate Then
                            tmpdate = .Fields("PostDate").Value
                            tmpdepnbr += 1
                        End If
                        .Fields("DepositNumber").Value = tmpdepnbr

                        .Update(, False)
                    End If
                End With
                nrec.MoveNext()
            End While
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ' The recordsets are closed even after a caught exception, because this cleanup sits
        ' outside the Try.
        nrec.Close()
        inrec.Close()
        inrec = Nothing
        orec.Close()
        nrec = Nothing
        orec = Nothing

        ret = True


        Return ret
    End Function


End Module
