' Part of a data import that copies records from a source DAO database into a new one and then
' makes sure the new general ledger has top-level header accounts. New IDs are written as text of
' the form "{guid {...}}". ValidateGL later cuts the bare 36-character guid back out of that text
' and passes it to ModifyGL, which wraps it again. AppendONJOURNAL reports progress through
' frmImport.UpdateStep. The routines that add rows stamp Updated_by with gUser.Name. With Option
' Strict Off, DAO field values can be assigned to and compared with typed variables without casts,
' which the code here relies on throughout.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module modImport2007

    ''' <summary>
    ''' Groups an account number, description and format with the group they belong to, keyed by
    ''' both name and Guid.
    ''' </summary>
    Public Structure Defs
        Public Group As String
        Public GroupID As Guid
        Public Acct As String
        Public Desc As String
        Public Format As String
        Public CAMID As Guid
    End Structure

    ''' <summary>
    ''' Describes a user field by its description and format, and the group it belongs to.
    ''' </summary>
    Public Structure UsrFld
        Public Description As String
        Public Format As String
        Public Group As String
        Public GroupID As Guid
    End Structure

    ''' <summary>
    ''' Pairs an old string ID from the source data with its new Guid, labelled with a type string.
    ''' </summary>
    Public Structure colIDs
        Public OldID As String
        Public NewID As Guid
        Public Type As String
    End Structure

    ''' <summary>
    ''' Maps a one-letter source business code to uBusType. The comparison ignores case, so "b" and
    ''' "B" both give Commercial. Any other value, including an empty string, falls through to
    ''' Other. A Nothing argument throws at ToUpper.
    ''' </summary>
    Function ConvertBusiness(ByVal Type As String) As modGeneral.uBusType
        Dim busType As String
        busType = Type.ToUpper
        If busType = "B" Then
            Return modGeneral.uBusType.Commercial
        ElseIf busType = "C" Then
            Return modGeneral.uBusType.Condo
        ElseIf busType = "R" Then
            Return modGeneral.uBusType.Residential
        ElseIf busType = "M" Then
            Return modGeneral.uBusType.SelfStorage
        Else
            Return modGeneral.uBusType.Other
        End If


    End Function
    ''' <summary>
    ''' Copies every ONJournal row that has a group from the source database into the new one. Old
    ''' group and property IDs are translated through GetID. Only True is ever returned; an
    ''' exception escapes to the caller after the Finally block has closed both recordsets.
    ''' </summary>
    Function AppendONJOURNAL(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim rslt As Boolean = False
        Dim newrs As DAO.Recordset = newdb.OpenRecordset("ONJournal")
        Dim srcrs As DAO.Recordset = srcdb.OpenRecordset("ONJournal")
        Try
        If srcrs.RecordCount > 0 Then
            srcrs.MoveFirst()
            Dim pct As Double
            Dim stp As Double
            frmImport.UpdateStep(0)
            If srcrs.RecordCount > 0 Then
                ' Each source row advances the progress bar by an equal share, so 200 rows add 0.5
                ' each and the total reaches 100 after the last row.
                pct = 100 / srcrs.RecordCount
            Else
                pct = 100
            End If

            ' Rows with a null Grp_Id are not copied, but they still advance the progress so the
            ' bar ends at 100.
            While Not srcrs.EOF
                ' this is based on group not being nothing
                If Not IsDBNull(srcrs.Fields("Grp_Id").Value) Then
                    With newrs
                        .AddNew()
                        ' "{guid {" is seven characters, so the 36-character guid starts at offset
                        ' 7, which is what ValidateGL's Substring(7, 36) relies on.
                        .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
                        ' GetID is given the old source value and a table label; its Guid result
                        ' is stored in the same wrapped form.
                        .Fields("Group_ID").Value = "{guid {" & GetID(srcrs.Fields("Grp_Id").Value, "Checkbook").ToString & "}}"
                        .Fields("Property_ID").Value = "{guid {" & GetID(srcrs.Fields("Grp_Prop").Value, "Property").ToString & "}}"
                        If Not IsDBNull(srcrs.Fields("Entry_Nbr").Value) Then
                            .Fields("Entry_Nbr").Value = srcrs.Fields("Entry_Nbr").Value
                        End If
                        If Not IsDBNull(srcrs.Fields("Acct_Nbr").Value) Then .Fields("Account").Value = srcrs.Fields("Acct_Nbr").Value
                        If Not IsDBNull(srcrs.Fields("Debit_Credit").Value) Then
                            ' "C" puts the amount in Credit with Type 1. Any other non-null code
                            ' puts it in Debit with Type 0. A null code leaves Credit, Debit and
                            ' Type unset.
                            If srcrs.Fields("Debit_Credit").Value = "C" Then
                                .Fields("Credit").Value = srcrs.Fields("Amount").Value
                                .Fields("Type").Value = 1
                            Else
                                .Fields("Debit").Value = srcrs.Fields("Amount").Value
                                .Fields("Type").Value = 0
                            End If
                        End If
                        ' Recur defaults to False and becomes True only when JE_Type is "OG".
                        .Fields("Recur").Value = False
                        If Not IsDBNull(srcrs.Fields("JE_Type").Value) Then
                            If srcrs.Fields("JE_Type").Value = "OG" Then
                                .Fields("Recur").Value = True
                            End If
                        End If

                        If Not IsDBNull(srcrs.Fields("Description").Value) Then .Fields("Description").Value = srcrs.Fields("Description").Value
                        If Not IsDBNull(srcrs.Fields("OJ_Date").Value) Then .Fields("OJ_Date").Value = srcrs.Fields("OJ_Date").Value
                        .Fields("Date_Update").Value = Now
                        .Fields("Updated_by").Value = gUser.Name
                        .Update()
                    End With
                End If
                stp += pct
                frmImport.UpdateStep(stp)
                srcrs.MoveNext()
            End While
        End If
        Finally
        ' Both recordsets are closed here whether the loop finishes or throws.
        newrs.Close()
        srcrs.Close()
        End Try
        newrs = Nothing
        srcrs = Nothing
        rslt = True
        Return rslt
    End Function

    ''' <summary>
    ''' Adds one line item for a receipt. tblReceipt must already be on the saved receipt row,
    ''' because its current Check_Nbr and ID are copied into the new item.
    ''' </summary>
    Public Sub CreateReceiptItem(ByRef Items As DAO.Recordset, ByRef tblReceipt As DAO.Recordset, ByVal Account As String, ByVal Amount As Decimal, ByVal Description As String)
        With Items
            .AddNew()
            .Fields("CAM_Account").Value = Account
            .Fields("CAM_Description").Value = Description
            .Fields("CAM_Amount").Value = Amount
            .Fields("Check_Nbr").Value = tblReceipt.Fields("Check_Nbr").Value
            .Fields("Receipt_ID").Value = tblReceipt.Fields("ID").Value
            .Fields("Date_Update").Value = Now
            .Fields("Updated_by").Value = gUser.Name
            .Update()
        End With

    End Sub
    ''' <summary>
    ''' Returns the default account number of the requested kind from the Checkbook row whose ID
    ''' matches the bare GroupID string. An AcctType not listed in the Select Case leaves the result
    ''' Nothing. Any error while reading, such as no matching row or a null column that cannot
    ''' become a String, returns an empty string instead.
    ''' </summary>
    Function GetImportDefaultAccount(ByRef newdb As DAO.Database, ByVal GroupID As Guid, ByVal Type As AcctType) As String
        Dim rs As DAO.Recordset = newdb.OpenRecordset(" Select * from Checkbook where ID = '" & GroupID.ToString & "'")

        Try
            Select Case Type
                Case AcctType.Cash
                    GetImportDefaultAccount = rs.Fields("ACCT_CASH").Value
                Case AcctType.Income
                    GetImportDefaultAccount = rs.Fields("Acct_rent_income").Value
                Case AcctType.LateCharge
                    GetImportDefaultAccount = rs.Fields("Acct_Late_Fees").Value
                Case AcctType.LastMonth
                    GetImportDefaultAccount = rs.Fields("Acct_Last_Mo_Deposit").Value
                Case AcctType.Pet
                    GetImportDefaultAccount = rs.Fields("Acct_Pet_Cln_Deposit").Value
                Case AcctType.SecDep
                    GetImportDefaultAccount = rs.Fields("Acct_Security_Deposit").Value
                Case AcctType.RetEarnings
                    GetImportDefaultAccount = rs.Fields("Acct_Curr_Earnings").Value
                Case AcctType.AcctsPay
                    GetImportDefaultAccount = rs.Fields("Acct_Payable").Value
                Case AcctType.AcctsRec
                    GetImportDefaultAccount = rs.Fields("Acct_Receivable").Value
                Case AcctType.MgtFee
                    GetImportDefaultAccount = rs.Fields("Acct_Mgmt_Fee").Value
                Case AcctType.OwnerWith
                    GetImportDefaultAccount = rs.Fields("Acct_Owner_Withdraw").Value
                Case AcctType.RetainedEarnings
                    GetImportDefaultAccount = rs.Fields("Acct_Retained").Value
                Case AcctType.SecDepRet
                    GetImportDefaultAccount = rs.Fields("Acct_Retained_Deposits").Value
                Case AcctType.SalesTax
                    GetImportDefaultAccount = rs.Fields("Acct_SalesTax").Value
                Case AcctType.OtherFees
                    GetImportDefaultAccount = rs.Fields("Acct_Other_fees").Value
                Case AcctType.SecDepCash
                    GetImportDefaultAccount = rs.Fields("Acct_Dep_Cash").Value
                Case AcctType.Prepaid
                    GetImportDefaultAccount = rs.Fields("Acct_Prepaid").Value

            End Select
        Catch ex As Exception
            GetImportDefaultAccount = ""
        End Try

        ' Closing is wrapped separately so a failure here does not replace the value already
        ' chosen.
        Try
            rs.Close()
        Catch ex As Exception
        End Try

        rs = Nothing
    End Function
    ''' <summary>
    ''' True only when GLAccts has a row matching all three of group, property and account. Quotes
    ''' in Acct are doubled, so O'Neil is sent as 'O''Neil'. If the query fails, the result stays
    ''' False.
    ''' </summary>
    Function AccountExists(ByVal Acct As String, ByVal Group As Guid, ByVal prop As Guid, ByVal NewDb As DAO.Database) As Boolean
        Dim rslt As Boolean = False
        Dim qStr As String
        Dim glrs As DAO.Recordset = Nothing
        qStr = "Select * from GLAccts where Group_ID = '" & Group.ToString & "' and Property_ID = '" & prop.ToString & "' and Account = '" & Replace(Acct, "'", "''") & "'"
        Try
            glrs = NewDb.OpenRecordset(qStr)
            rslt = (glrs.RecordCount > 0)
        Catch ex As Exception

        End Try
        ' glrs is still Nothing if OpenRecordset threw, so Close must be guarded.
        Try
            glrs.Close()
        Catch ex As Exception

        End Try

        glrs = Nothing
        Return rslt
    End Function
    ''' <summary>
    ''' Makes LowAccount the header for the property's accounts between LowAccount and HighAccount.
    ''' GroupID and PRopertyID arrive as bare guids and are wrapped only for the new row. Errors are
    ''' swallowed, so a failure while re-parenting also means no header row is added.
    ''' </summary>
    Public Sub ModifyGL(ByVal NewDb As DAO.Database, ByVal GroupID As String, ByVal PRopertyID As String, ByVal LowAccount As String, ByVal HighAccount As String, ByVal Descr As String)
        Dim qstr As String
        Dim glrs As DAO.Recordset = Nothing
        ' The bounds are compared as text, not numbers: with "1000" to "1999", account "15" is
        ' included because "15" sorts after "1000" and before "1999".
        qstr = "Select * from GlAccts where Property_ID = '" & Replace(PRopertyID, "'", "''") & "' and Account >= '" & Replace(LowAccount, "'", "''") & "' and Account <= '" & Replace(HighAccount, "'", "''") & "'"
        Try
            glrs = NewDb.OpenRecordset(qstr)
            If glrs.RecordCount > 0 Then
                glrs.MoveFirst()
                While Not glrs.EOF
                    ' Re-parenting stops at the first header row reached, leaving it and every
                    ' later row unchanged.
                    If glrs.Fields("Header").Value = True Then
                        Exit While
                    End If
                    If glrs.Fields("ParentAccount").Value <> LowAccount Then
                        glrs.Edit()
                        glrs.Fields("ParentAccount").Value = LowAccount
                        glrs.Update()
                    End If

                    glrs.MoveNext()
                End While

            End If
            ' The header row is appended to the same recordset after the loop, with ParentAccount
            ' "0" marking it as top level.
            With glrs
                .AddNew()
                .Fields("Account").Value = LowAccount
                .Fields("ParentAccount").Value = "0"
                .Fields("Description").Value = Descr
                .Fields("Header").Value = True
                .Fields("Group_ID").Value = "{guid {" & GroupID & "}}"
                .Fields("Property_id").Value = "{guid {" & PRopertyID & "}}"
                .Update()
            End With

        Catch ex As Exception


        End Try

        Try
            glrs.Close()
        Catch ex As Exception

        End Try

        glrs = Nothing
    End Sub

    ''' <summary>
    ''' For each Property row, looks up its Checkbook by group. It then checks the five ranges in
    ''' order: assets, liability, equity, income and expense. For each range whose low-bound account
    ''' does not yet exist for that property, ModifyGL is called to create the header. An error on
    ''' one property is caught, and the loop moves on to the next.
    ''' </summary>
    Sub ValidateGL(ByVal NewDb As DAO.Database)

        Dim acctrs As DAO.Recordset = Nothing, glrs As DAO.Recordset = Nothing
        Dim prprs As DAO.Recordset
        Dim Group, Prop As String
        Dim cnt As Integer
        Dim strLow As String = ""
        Dim strHigh As String = ""

        prprs = NewDb.OpenRecordset("Property")
        If prprs.RecordCount > 0 Then


            While Not prprs.EOF
                Try
                    Debug.Print(prprs.Fields("Property_Name").Value)
                    ' Takes the bare guid out of "{guid {...}}" text. A shorter or empty value
                    ' makes Substring throw, so that property is skipped.
                    Group = prprs.Fields("Group_ID").Value.ToString.Substring(7, 36)
                    Prop = prprs.Fields("ID").Value.ToString.Substring(7, 36)
                    ' Closes the previous property's Checkbook recordset before reopening it. On
                    ' the first pass it is Nothing, and the resulting error is ignored.
                    Try
                        acctrs.Close()
                    Catch ex As Exception

                    End Try
                    acctrs = NewDb.OpenRecordset("Select * from Checkbook where ID = '" & Group & "'")
                    ' The range headers are checked only when exactly one Checkbook row is
                    ' reported for the group.
                    If acctrs.RecordCount = 1 Then
                        Try
                            glrs.Close()
                        Catch ex As Exception

                        End Try

                        ' A null bound cannot be assigned to a String. The error is caught by the
                        ' outer Try, so the remaining ranges for this property are also skipped.
                        strLow = acctrs.Fields("Assets_Low").Value
                        strHigh = acctrs.Fields("Assets_High").Value
                        glrs = NewDb.OpenRecordset("Select * from GLAccts where Property_ID = '" & Prop & "' and Account = '" & Replace(strLow, "'", "''") & "'")
                        cnt = glrs.RecordCount
                        ' Existence is tested by property and account only, unlike AccountExists,
                        ' which also matches the group.
                        If cnt = 0 Then
                            ModifyGL(NewDb, Group, Prop, strLow, strHigh, "ASSETS")
                        End If
                        Try
                            glrs.Close()
                        Catch ex As Exception

                        End Try

                        strLow = acctrs.Fields("Liab_Low").Value
                        strHigh = acctrs.Fields("Liab_High").Value
                        glrs = NewDb.OpenRecordset("Select * from GLAccts where Property_ID = '" & Prop & "' and Account = '" & Replace(strLow, "'", "''") & "'")
                        cnt = glrs.RecordCount
                        If cnt = 0 Then
                            ModifyGL(NewDb, Group, Prop, strLow, strHigh, "LIABILITY")
                        End If
                        Try
                            glrs.Close()
                        Catch ex As Exception

                        End Try

                        strLow = acctrs.Fields("Equity_Low").Value
                        strHigh = acctrs.Fields("Equity_High").Value
                        glrs = NewDb.OpenRecordset("Select * from GLAccts where Property_ID = '" & Prop & "' and Account = '" & Replace(strLow, "'", "''") & "'")
                        cnt = glrs.RecordCount
                        If cnt = 0 Then
                            ModifyGL(NewDb, Group, Prop, strLow, strHigh, "EQUITY")
                        End If

                        Try
                            glrs.Close()
                        Catch ex As Exception

                        End Try

                        strLow = acctrs.Fields("Income_Low").Value
                        strHigh = acctrs.Fields("Income_High").Value
                        glrs = NewDb.OpenRecordset("Select * from GLAccts where Property_ID = '" & Prop & "' and Account = '" & Replace(strLow, "'", "''") & "'")
                        cnt = glrs.RecordCount
                        If cnt = 0 Then
                            ModifyGL(NewDb, Group, Prop, strLow, strHigh, "INCOME")
                        End If
                        Try
                            glrs.Close()
                        Catch ex As Exception

                        End Try

                        strLow = acctrs.Fields("Expense_Low").Value
                        strHigh = acctrs.Fields("Expense_High").Value
                        glrs = NewDb.OpenRecordset("Select * from GLAccts where Property_ID = '" & Prop & "' and Account = '" & Replace(strLow, "'", "''") & "'")
                        cnt = glrs.RecordCount
                        If cnt = 0 Then
                            ModifyGL(NewDb, Group, Prop, strLow, strHigh, "EXPENSE")
                        End If

                        Try
                            glrs.Close()
                        Catch ex As Exception

                        End Try
                    End If

                Catch ex As Exception

                End Try
                prprs.MoveNext()

            End While

        End If
        ' Each recordset is closed separately, since any of them may be Nothing or already closed.
        Try
            acctrs.Close()
        Catch ex As Exception

        End Try
        Try
            glrs.Close()
        Catch ex As Exception

        End Try
        Try
            prprs.Close()
        Catch ex As Exception

        End Try
        acctrs = Nothing
        glrs = Nothing
        prprs = Nothing

    End Sub
End Module
