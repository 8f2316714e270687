' Copies general-ledger accounts from a source DAO database into the GLAccts table of a new
' database, then flags each group's default cash accounts. AppendGL reads the source accounts in
' Grp_Prop_Acct order. For each one it uses the group's Checkbook row to choose a parent account,
' renumbers accounts that carry letter markers unless bRetain is set, and copies balances, budget
' and history fields. It also calls CreateStartingJE for opening balances. A second pass over the
' source defaults table marks matching accounts as DefaultCash and, when renumbering, calls
' ValidateGL. Progress is reported to frmImport throughout.
Option Strict Off
Option Explicit On
Imports DAO
Partial Module modImport2007
    Public Function AppendGL(ByVal srcdb As DAO.Database, _
                             ByVal newdb As DAO.Database, ByVal bRetain As Boolean) As Boolean
        Dim dbs As Recordset
        Dim rchkbk As Recordset
        Dim rGL As Recordset
        Dim dData As Decimal
        Dim strAccount As String
        Dim recAccts As Recordset
        Dim strWork As String
        Dim gID As Guid
        Dim pID As Guid
        Dim dTemp, dInterval As Double
        Dim i As Integer
        Dim strMonth As String
        Dim strField As String
        Dim strAcct As String
        Dim lastAcct As String

        AppendGL = False
        ' rGL starts as the whole new GLAccts table so rows can be appended to it. The defaults
        ' pass later reuses this same variable for filtered queries.
        rGL = newdb.OpenRecordset("GLAccts")

        recAccts = srcdb.OpenRecordset("GLACCTS")
        ' A DAO recordset's RecordCount only counts the rows visited so far, so the recordset
        ' moves to the last row and back before the count is read.
        If Not recAccts.EOF Then
            recAccts.MoveLast()
            recAccts.MoveFirst()
        End If
        dInterval = 0

        ' The progress bar spans 100, so each account is worth an equal share. For example, 40
        ' accounts gives 2.5 per account. An empty table gives 100 and avoids a division by zero.
        If recAccts.RecordCount > 0 Then
            dInterval = 100 / recAccts.RecordCount
        Else
            dInterval = 100
        End If

        frmImport.UpdateStep(0)
        dTemp = dInterval
        frmImport.UpdateStep(dTemp)

        ' The account recordset is reopened in Grp_Prop_Acct order because the header tracking in
        ' lastAcct assumes each header comes before the accounts that follow it.
        recAccts = srcdb.OpenRecordset("Select * From GLAccts order by Grp_Prop_Acct ASC")
        If Not recAccts.EOF Then recAccts.MoveFirst()
        lastAcct = ""
        Dim parentAcct As String
        Dim iLevel As Integer

        Do Until recAccts.EOF
            Try
                gID = GetID(recAccts.Fields("Grp_ID").Value, "Checkbook")
                ' The Checkbook row supplies the asset, liability, equity, income and expense
                ' ranges used to pick the parent. If no row matches, reading those fields throws
                ' and the outer Catch skips the account with a message.
                Try
                    ' rchkbk is Nothing on the first pass and open on later ones, so the close is
                    ' wrapped and any failure is ignored.
                    rchkbk.Close()
                Catch ex As Exception
                End Try
                rchkbk = _
                 newdb.OpenRecordset("Select * from Checkbook where id = '" & gID.ToString & "'")

                With rGL
                    ' The new row is only written by the Update near the end of this block.
                    ' Jumping to Skip leaves it unwritten.
                    .AddNew()

                    ' Ordinary accounts get level 1. Only header accounts are set to level 0
                    ' below.
                    iLevel = 1

                    pID = GetID(recAccts.Fields("Grp_Prop").Value, "Property")


                    ' Both ids are written in the Jet GUID literal form, and the defaults queries
                    ' later match Group_ID in the same form.
                    .Fields("Group_Id").Value = "{guid {" & gID.ToString & "}}"
                    .Fields("Property_Id").Value = "{guid {" & pID.ToString & "}}"

                    ' strAccount is cleared first so that an account with a null number copies no
                    ' Account value.
                    strAccount = ""
                    If Not IsDBNull(recAccts.Fields("Account_Nbr").Value) Then
                        strAccount = CStr(recAccts.Fields("Account_Nbr").Value)

                        ' The first of the five Checkbook ranges that contains the account number
                        ' supplies its low bound as the parent. If no range matches, parentAcct
                        ' keeps the value from the previous account, because it is declared
                        ' outside the loop.
                        If strAccount >= rchkbk.Fields("Assets_Low").Value And strAccount <= rchkbk.Fields("Assets_High").Value Then
                            parentAcct = rchkbk.Fields("Assets_Low").Value.ToString
                        ElseIf strAccount >= rchkbk.Fields("Liab_Low").Value And strAccount <= rchkbk.Fields("Liab_High").Value Then
                            parentAcct = rchkbk.Fields("Liab_Low").Value.ToString
                        ElseIf strAccount >= rchkbk.Fields("Equity_Low").Value And strAccount <= rchkbk.Fields("Equity_High").Value Then
                            parentAcct = rchkbk.Fields("Equity_Low").Value.ToString
                        ElseIf strAccount >= rchkbk.Fields("Income_Low").Value And strAccount <= rchkbk.Fields("Income_High").Value Then
                            parentAcct = rchkbk.Fields("Income_Low").Value.ToString
                        ElseIf strAccount >= rchkbk.Fields("Expense_Low").Value And strAccount <= rchkbk.Fields("Expense_High").Value Then
                            parentAcct = rchkbk.Fields("Expense_Low").Value.ToString
                        End If
                        ' Letter markers are tested in a fixed order: H, S, T, F, Z, R, CD, D, A.
                        ' An account holding several markers is treated by the first one in that
                        ' order. When bRetain is False, every occurrence of the marker letter is
                        ' replaced by a digit. The number is then incremented until AccountExists
                        ' no longer finds it for this group and property. For example, "10H"
                        ' becomes "100", or "101" if "100" is taken. Val drops leading zeros, so
                        ' an incremented "0100" becomes "101".
                        If strAccount.Contains("H") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("H", "0")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            ' A header starts a new branch: it sits at level 0 with parent 0 and
                            ' becomes lastAcct, which the following accounts may use as their
                            ' parent.
                            .Fields("Header").Value = True
                            iLevel = 0
                            parentAcct = 0
                            lastAcct = strAccount
                        ElseIf strAccount.Contains("S") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("S", "8")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Subtotal").Value = True
                        ElseIf strAccount.Contains("T") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("T", "9")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Total").Value = True
                        ElseIf strAccount.Contains("F") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("F", "9")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Operating").Value = True
                        ElseIf strAccount.Contains("Z") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("Z", "9")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Net").Value = True
                        ElseIf strAccount.Contains("R") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("R", "0")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Potential").Value = True
                        ElseIf strAccount.Contains("CD") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("CD", "97")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Total").Value = True
                        ElseIf strAccount.Contains("D") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("D", "9")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                            .Fields("Total").Value = True
                        ElseIf strAccount.Contains("A") Then
                            If Not bRetain Then
                                strAccount = strAccount.Replace("A", "9")
                                Do While AccountExists(strAccount, gID, pID, newdb)
                                    strAccount = (Val(strAccount) + 1).ToString
                                Loop
                            End If
                        ElseIf Not IsNumeric(strAccount) Then
                            If Not bRetain Then
                                ' Skip still advances the progress bar and moves to the next
                                ' source account.
                                GoTo Skip
                            End If
                        End If

                        strAcct = strAccount
                        .Fields("Account").Value = strAccount

                    End If

                    ' If the most recent header sorts above the range low bound, that header
                    ' becomes the parent. For example, range low "1000" with header "1100" gives
                    ' parent "1100". Headers themselves are excluded by iLevel 0, and the initial
                    ' empty lastAcct never sorts above a parent.
                    If lastAcct > parentAcct And iLevel > 0 Then
                        parentAcct = lastAcct
                    End If

                    .Fields("Level").Value = iLevel
                    .Fields("ParentAccount").Value = parentAcct

                    If Not IsDBNull(recAccts.Fields("Description").Value) Then
                        .Fields("Description").Value = recAccts.Fields("Description").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("MTD_Total").Value) Then
                        .Fields("MTD_Total").Value = recAccts.Fields("MTD_Total").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("YTD_Total").Value) Then
                        .Fields("YTD_Total").Value = recAccts.Fields("YTD_Total").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("Fiscal_Start_Balance").Value) Then
                        dData = recAccts.Fields("Fiscal_Start_Balance").Value
                        .Fields("Fiscal_Start_Balance").Value = dData
                        ' A starting journal entry is created only for numeric account numbers
                        ' above zero with a nonzero balance. A number beyond the Integer range
                        ' makes CInt throw, and the outer handler then reports the account. The
                        ' entry is created before this row's Update runs.
                        If IsNumeric(strAccount) Then
                            If CInt(strAccount) > 0 And dData <> 0 Then
                                CreateStartingJE(srcdb, newdb, gID, pID, strAccount, dData, False)
                            End If
                        End If
                    End If

                    If Not IsDBNull(recAccts.Fields("last_Budget_Update").Value) Then
                        .Fields("last_Budget_Update").Value = recAccts.Fields("last_Budget_Update").Value
                    End If

                    ' Each month builds four field names from the first three characters of
                    ' GetMonth(i). Both tables must have columns with these exact names, or
                    ' reading or writing them throws into the outer handler.
                    For i = 1 To 12
                        strMonth = GetMonth(i)
                        strField = "Budg_" & strMonth.Substring(0, 3)
                        If Not IsDBNull(recAccts.Fields(strField).Value) Then
                            .Fields(strField).Value = recAccts.Fields(strField).Value
                        End If
                        strField = "Hist_" & strMonth.Substring(0, 3)
                        If Not IsDBNull(recAccts.Fields(strField).Value) Then
                            .Fields(strField).Value = recAccts.Fields(strField).Value
                        End If
                        strField = "Prev_Budg_" & strMonth.Substring(0, 3)
                        If Not IsDBNull(recAccts.Fields(strField).Value) Then
                            .Fields(strField).Value = recAccts.Fields(strField).Value
                        End If
                        strField = "Prev_Hist_" & strMonth.Substring(0, 3)
                        If Not IsDBNull(recAccts.Fields(strField).Value) Then
                            .Fields(strField).Value = recAccts.Fields(strField).Value
                        End If
                    Next

                    If Not IsDBNull(recAccts.Fields("Last_Hist_Update").Value) Then
                        .Fields("Last_Hist_Update").Value = recAccts.Fields("Last_Hist_Update").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("Last_Update_Genl").Value) Then
                        .Fields("Last_Update_Genl").Value = recAccts.Fields("Last_Update_Genl").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("Prev_YTD").Value) Then
                        .Fields("Prev_YTD").Value = recAccts.Fields("Prev_YTD").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("Prev_Budg_Date").Value) Then
                        .Fields("Prev_Budg_Date").Value = recAccts.Fields("Prev_Budg_Date").Value
                    End If

                    If Not IsDBNull(recAccts.Fields("Prev_Hist_Update").Value) Then
                        .Fields("Prev_Hist_Update").Value = recAccts.Fields("Prev_Hist_Update").Value
                    End If

                    ' Every imported row is stamped with the current time and the importing user,
                    ' rather than with values from the source.
                    .Fields("Date_Update").Value = Now
                    .Fields("Updated_by").Value = gUser.Name

                    Try
                        ' A failed Update is passed to HandleError and the loop continues with the
                        ' next account.
                        .Update()
                    Catch ex As Exception
                        HandleError(ex)
                    End Try
                End With
            Catch ex As Exception
                ' strAccount is set near the start of the row, so this message can still show the
                ' previous account if the failure happens earlier.
                MsgBox("Error importing account " & strAccount)
            End Try
Skip:
            dTemp = dTemp + dInterval
            frmImport.UpdateStep(dTemp)
            recAccts.MoveNext()

        Loop

        Try
            ' dbs has not been opened yet, so this close fails and is ignored.
            dbs.Close()
        Catch ex As Exception
        End Try
        ' Each defaults row names up to four cash accounts for one group. Every GLAccts row in the
        ' new database that matches the group and account number gets DefaultCash set.
        dbs = srcdb.OpenRecordset("defaults")
        Do While Not dbs.EOF
            Try
                With dbs
                    gID = GetID(.Fields("Grp_ID").Value, "Checkbook")

                    ' The three alternate cash accounts are examined only when Acct_Cash is
                    ' present, because their checks are nested inside this block.
                    If Not IsDBNull(.Fields("Acct_Cash").Value) Then
                        strAcct = CStr(dbs.Fields("Acct_Cash").Value)
                        ' Single quotes in the account number are doubled so the value stays
                        ' inside the SQL string literal.
                        strWork = "Select * from GLACCTs where Group_ID ={guid {" & gID.ToString & "}} AND Account ='" & strAcct.Replace("'", "''") & "'"
                        Try
                            rGL.Close()
                        Catch ex As Exception
                        End Try
                        Try
                            rGL = newdb.OpenRecordset(strWork)
                            ' For a query recordset, a RecordCount above zero means at least one
                            ' row matched. Every matching row is edited, which covers the same
                            ' account number existing under several properties.
                            If rGL.RecordCount > 0 Then
                                Do While Not rGL.EOF
                                    rGL.Edit()
                                    ' A lookup or edit failure here is swallowed so the alternate
                                    ' cash accounts are still tried.
                                    rGL.Fields("DefaultCash").Value = True
                                    rGL.Update()
                                    rGL.MoveNext()
                                Loop
                            End If
                        Catch ex As Exception
                        End Try

                        If Not IsDBNull(.Fields("Alt_Cash_1").Value) Then
                            strAcct = CStr(dbs.Fields("Alt_Cash_1").Value)
                            strWork = "Select * from GLACCTs where Group_ID ={guid {" & gID.ToString & "}} AND Account = '" & strAcct.Replace("'", "''") & "'"

                            Try
                                Try
                                    rGL.Close()
                                Catch ex As Exception
                                End Try
                                rGL = newdb.OpenRecordset(strWork)
                                If rGL.RecordCount > 0 Then
                                    Do While Not rGL.EOF
                                        rGL.Edit()
                                        rGL.Fields("DefaultCash").Value = True
                                        rGL.Update()
                                        rGL.MoveNext()
                                    Loop
                                End If
                            Catch ex As Exception
                            End Try
                        End If

                        If Not IsDBNull(.Fields("Alt_Cash_2").Value) Then
                            strAcct = CStr(dbs.Fields("Alt_Cash_2").Value)
                            strWork _
                             = "Select * from GLACCTs where Group_ID ={guid {" & gID.ToString & "}} AND Account ='" & strAcct.Replace("'", "''") & "'"
                            Try
                                rGL.Close()
                            Catch ex As Exception
                            End Try
                            Try
                                rGL = newdb.OpenRecordset(strWork)
                                If rGL.RecordCount > 0 Then
                                    Do While Not rGL.EOF
                                        rGL.Edit()
                                        rGL.Fields("DefaultCash").Value = True
                                        rGL.Update()
                                        rGL.MoveNext()
                                    Loop
                                End If
                            Catch ex As Exception
                            End Try
                        End If

                        If Not IsDBNull(.Fields("Alt_Cash_3").Value) Then
                            strAcct = CStr(dbs.Fields("Alt_Cash_3").Value)
                            strWork _
                             = "Select * from GLACCTs where Group_ID ={guid {" & gID.ToString & "}} AND Account ='" & strAcct.Replace("'", "''") & "'"
                            Try
                                rGL.Close()
                            Catch ex As Exception
                            End Try
                            Try
                                rGL = newdb.OpenRecordset(strWork)
                                If rGL.RecordCount > 0 Then
                                    Do While Not rGL.EOF
                                        rGL.Edit()
                                        rGL.Fields("DefaultCash").Value = True
                                        rGL.Update()
                                        rGL.MoveNext()
                                    Loop
                                End If
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End With
                ' When renumbering, ValidateGL runs once for each defaults row, after that row's
                ' cash flags are set.
                If Not bRetain Then ValidateGL(newdb)
            Catch ex As Exception
                ' strWork holds the last query built, so the message names the cash-account lookup
                ' rather than a numbered account.
                MsgBox("Error importing account " & strWork)
            End Try
            dbs.MoveNext()
        Loop

        ' Each recordset may be Nothing or already closed, depending on how far the import got, so
        ' each close is wrapped separately.
        Try
            dbs.Close()
        Catch ex As Exception
        End Try
        Try
            rchkbk.Close()
        Catch ex As Exception
        End Try
        Try
            rGL.Close()
        Catch ex As Exception
        End Try
        Try
            recAccts.Close()
        Catch ex As Exception
        End Try

        ' The references are cleared after closing so that no closed recordset is left in use.
        rchkbk = Nothing
        dbs = Nothing
        rGL = Nothing
        recAccts = Nothing
        ' True is returned even when some accounts or defaults failed, because those errors are
        ' caught and reported inside the loops.
        AppendGL = True


    End Function

End Module
