' Copies the admin password and the tenant ledger from an older source DAO database into the new
' database during import. AppendUsers reads the first row of the source System table and, if that
' row has a password, puts it on the Admin user and turns on PasswordsEnabled in dbDefault.
' AppendTCharge writes into the new Tcharge table in one of two ways. With IgnoreTenantLedger set,
' it turns each Tenant row's outstanding balances into balance-forward charges through
' CreateDummyCharge; otherwise it copies each source Tcharge row across and maps its letter codes
' to numeric Type values. Both functions report progress through frmImport.UpdateStep in steps of
' 100 divided by the source record count, and both set their result to True only after reaching
' the end.
Partial Module modImport2007

    ''' <summary>
    ''' Only the first System record is examined, and the result is True whether or not a password
    ''' was found.
    ''' </summary>
    Public Function AppendUsers(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean

        Dim rs As DAO.Recordset
        Dim rs_s As DAO.Recordset
        Dim z As Double
        Dim i As Double

        ' Stays False only if an uncaught error escapes before the end; the True at the bottom is
        ' the only other assignment.
        AppendUsers = False


        rs = srcdb.OpenRecordset("System")
        frmImport.UpdateStep(0)

        'Adjust Import for files from another path
        If rs.RecordCount > 0 Then
            ' Moving to the last row and back makes DAO load the whole recordset, so RecordCount
            ' gives the real total instead of only the rows visited so far.
            rs.MoveLast()
            rs.MoveFirst()
        End If


        If rs.RecordCount > 0 Then
            ' The progress step is 100 divided by the row count; for example, 4 rows give 25 per
            ' step. An empty table uses a single step of 100.
            z = 100 / rs.RecordCount
        Else
            z = 100#
        End If
        If rs.RecordCount > 0 Then


            ' Runs only for a password that is not null and is not all spaces.
            If Not IsDBNull(rs.Fields("Password").Value) AndAlso rs.Fields("Password").Value.ToString.Trim > "" Then

                ' Expects an Admin row to exist; Edit acts on the first matching row and raises an
                ' error if there is none, and this function does not catch that error.
                rs_s = newdb.OpenRecordset("Select * from Users where UserName = 'Admin'")

                With rs_s
                    .Edit()
                    ' The source password is copied as stored, with no conversion.
                    .Fields("USER_Password").Value = rs.Fields("Password").Value
                    .Update(DAO.UpdateTypeEnum.dbUpdateRegular)
                End With

                rs_s.Close()

                ' dbDefault is opened as a table, and Edit changes its current, first record.
                rs_s = newdb.OpenRecordset("dbDefault")

                rs_s.Edit()
                rs_s.Fields("PasswordsEnabled").Value = True
                rs_s.Update(DAO.UpdateTypeEnum.dbUpdateRegular)

            Else

            End If

        End If

        i += z
        frmImport.UpdateStep(i)

        ' When no password was copied, rs_s was never assigned, and the error raised by Close is
        ' absorbed by the empty Catch.
        Try
            rs_s.Close()
        Catch ex As Exception

        End Try

        Try
            rs.Close()
        Catch ex As Exception

        End Try

        rs_s = Nothing
        rs = Nothing
        AppendUsers = True


    End Function

    ''' <summary>
    ''' Returns True after processing every source row. Errors on individual rows are swallowed, so
    ''' a True result does not mean every row was imported.
    ''' </summary>
    Public Function AppendTCharge(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database, ByVal IgnoreTenantLedger As Boolean) As Boolean

        Dim rs As DAO.Recordset
        Dim z As Double
        Dim i As Double

        Dim sPropKey As String
        Dim sUnitKey As String

        Dim sPropId As System.Guid
        Dim sGroupId As System.Guid
        Dim sTenantId As System.Guid
        Dim sUnitId As System.Guid
        Dim sCode As String
        Dim sAcctType As String
        Dim sPropname As String
        Dim iLoop As Integer
        Dim sCCode As String
        Dim dChargeDate As Date

        Dim rs_d As DAO.Recordset
        Dim qdDefaults As DAO.QueryDef
        Dim dTotal As Decimal

        Dim rs_res As DAO.Recordset

        Dim JoinId As Guid


        AppendTCharge = False

        ' The destination table is opened once for both branches. The ledger branch adds rows to
        ' it directly, while the other branch writes through CreateDummyCharge against newdb.
        rs_res = newdb.OpenRecordset("Tcharge")

        ' In this mode the detailed ledger is skipped, and each tenant's current balances become
        ' opening charges.
        If IgnoreTenantLedger Then

            rs = srcdb.OpenRecordset("Tenant") 'Find Tenant table in old database

            'Adjust Import for files from another path
            If rs.RecordCount > 0 Then
                rs.MoveLast()
                rs.MoveFirst()
            End If
            frmImport.UpdateStep(0)

            'Get Step Length
            If rs.RecordCount > 0 Then
                z = 100 / rs.RecordCount
            Else
                z = 100#
            End If


            ' Every balance-forward charge gets the global posting date as its charge date.
            dChargeDate = gPostingDate 'Seed charge and post date with posting date

            'Loop thru tenants.  We will make dummy entries for Amon A/R
            Do While Not rs.EOF

                ' One Try covers a whole tenant, so the first error ends that tenant's remaining
                ' charges and moves on to the next tenant.
                Try
                    'Determine group ID for current tenant
                    sGroupId = GetID(rs.Fields("Grp_Id").Value, "Checkbook")


                    'Load the account stuff to get the default account for rent at this location.
                    qdDefaults = srcdb.CreateQueryDef("", "PARAMETERS pGrpID Text ( 255 ); Select * from Defaults where Grp_ID = [pGrpID]")
                    ' Grp_Id is passed as a query parameter instead of being placed in the SQL
                    ' text. The resulting Defaults row supplies the Billing_Acct_n and
                    ' Billing_Desc_n values used in the loop below.
                    qdDefaults.Parameters("pGrpID").Value = rs.Fields("Grp_Id").Value.ToString
                    rs_d = qdDefaults.OpenRecordset()

                    'Store assoc accounts in variables to pass out
                    If rs.Fields("Rent_Due").Value > 0 Then
                        ' Each fixed balance creates a charge only when it is positive. The
                        ' account comes from the new database's defaults for the tenant's group,
                        ' and the CAM index is 0.
                        sAcctType = GetImportDefaultAccount(newdb, sGroupId, AcctType.Rent)
                        CreateDummyCharge(rs, rs.Fields("Rent_Due").Value, "Bal Forward: Base Charge", ChargeType.Base, dChargeDate, sAcctType, 0, newdb)
                    End If

                    If rs.Fields("Late_Due").Value > 0 Then
                        sAcctType = GetImportDefaultAccount(newdb, sGroupId, AcctType.Late)
                        CreateDummyCharge(rs, rs.Fields("Late_Due").Value, "Bal Forward: Late", ChargeType.Base, dChargeDate, sAcctType, 0, newdb)
                    End If

                    If rs.Fields("Other_fee_Due").Value > 0 Then
                        sAcctType = GetImportDefaultAccount(newdb, sGroupId, AcctType.Other)
                        CreateDummyCharge(rs, rs.Fields("Other_fee_Due").Value, "Bal Forward: Other", ChargeType.Base, dChargeDate, sAcctType, 0, newdb)
                    End If

                    If rs.Fields("OneTime_Charge").Value > 0 Then
                        ' One-time balances are posted to the rent account, not to a separate
                        ' account type.
                        sAcctType = GetImportDefaultAccount(newdb, sGroupId, AcctType.Rent)
                        CreateDummyCharge(rs, rs.Fields("OneTime_Charge").Value, "Bal Forward: One Time", ChargeType.Base, dChargeDate, sAcctType, 0, newdb)
                    End If


                    ' There are ten numbered billing slots. For example, iLoop = 3 reads
                    ' Billing_3_Due from the tenant, and reads Billing_Acct_3 and Billing_Desc_3
                    ' from the group's Defaults row.
                    For iLoop = 1 To 10

                        'Construct field strings to hold billing account number and possibly description.
                        sCCode = "Billing_" + iLoop.ToString + "_Due"
                        sCode = "Billing_Acct_" + iLoop.ToString
                        sPropname = "Billing_Desc_" + iLoop.ToString

                        'See if billing is found
                        If Not IsDBNull(rs.Fields(sCCode).Value) Then

                            'See if not zero
                            If rs.Fields(sCCode).Value <> 0 Then
                                'construct account type
                                sAcctType = rs_d.Fields(sCode).Value.ToString
                                ' Unlike the fixed balances above, any nonzero amount, including a
                                ' negative one, creates a CAM charge. The account number is taken
                                ' directly from the Defaults row, and the slot number is passed as
                                ' the CAM index.
                                CreateDummyCharge(rs, rs.Fields(sCCode).Value, "Bal Forward: " & rs_d.Fields(sPropname).Value, ChargeType.CAM, dChargeDate, sAcctType, iLoop, newdb)
                            End If

                        End If

                    Next


                Catch ex As Exception

                End Try

                Try
                    ' Closes the per-tenant defaults recordset. If the Try above failed before
                    ' rs_d was opened, the error raised here is absorbed.
                    rs_d.Close()
                Catch ex As Exception

                End Try

                'Advance to the next property.
                i += z
                ' Progress moves forward once per tenant, whether or not that tenant produced any
                ' charges.
                frmImport.UpdateStep(i)

                rs.MoveNext()

            Loop

            rs_d = Nothing

        Else


            'We are creating transaction data for each tenant.
            rs = srcdb.OpenRecordset("Tcharge")

            'Adjust Import for files from another path
            If rs.RecordCount > 0 Then
                rs.MoveLast()
                rs.MoveFirst()
            End If
            frmImport.UpdateStep(0)


            'Get step length
            If rs.RecordCount > 0 Then
                z = 100 / rs.RecordCount
            Else
                z = 100#
            End If

            'Initialize running total
            dTotal = 0


            ' Each source Tcharge row produces at most one destination row.
            Do While Not rs.EOF

                Try

                    ' Rows with a null group, property or tenant name are skipped without notice.
                    ' Rows where these fields are present but blank reach the message box further
                    ' down.
                    If Not IsDBNull(rs.Fields("Grp_Id").Value) And Not IsDBNull(rs.Fields("Prop_ID").Value) And Not IsDBNull(rs.Fields("Tenant_Name").Value) Then

                        'Validate the Group and Property numbers.  Save them as checking and working variables
                        If rs.Fields("Grp_Id").Value.ToString.Trim > "" And rs.Fields("Prop_ID").Value.ToString.Trim > "" And rs.Fields("Tenant_Name").Value.ToString.Trim > "" Then


                            'Concatenate the Group and Property numbers.  This should be the key to selecting the correct property.
                            sPropKey = rs.Fields("Grp_Id").Value & rs.Fields("Prop_ID").Value

                            'Find property ID based on concatenated group and prop ID key
                            'appendNewProps bunches up props alphabeticly, messing up unit count towards table end when
                            'evaluating Grp_ID.  To avoid a problem, the GroupID was added to the property.
                            'So this part finds PN and GroupID for the Current Property in the system table.
                            sPropId = GetID(sPropKey, "Property")

                            'Find Current Group ID using property table
                            sGroupId = GetID(rs.Fields("Grp_Id").Value, "Checkbook")

                            'Find Unit
                            'If they hit a tenant before its unit, handle it.
                            'Used same method as property.
                            sUnitKey = sPropKey & rs.Fields("Tenant_Unit").Value.ToString
                            ' The unit key joins group, property and unit and is then uppercased.
                            ' For example, group "01", property "A" and unit "5b" give "01A5B".
                            ' The property key is not uppercased.
                            sUnitId = GetID(sUnitKey.ToUpper, "Unit")

                            'find tenant
                            'Test to see if the Group_Prop_Unit finds the tenant
                            sTenantId = GetID(rs.Fields("Grp_Prop_Unit_Name").Value, "Tenant")

                            ' Rows without a CRB_Code produce nothing.
                            If Not IsDBNull(rs.Fields("CRB_Code").Value) Then

                                rs_res.AddNew()
                                ' GUIDs are stored in the text form "{guid {...}}" rather than as
                                ' plain GUID strings.
                                rs_res.Fields("ID").Value = "{guid {" & System.Guid.NewGuid.ToString & "}}"
                                rs_res.Fields("Property_Id").Value = "{guid {" & sPropId.ToString & "}}"
                                rs_res.Fields("Group_ID").Value = "{guid {" & sGroupId.ToString & "}}"
                                rs_res.Fields("Unit_ID").Value = "{guid {" & sUnitId.ToString & "}}"
                                rs_res.Fields("Tenant_ID").Value = "{guid {" & sTenantId.ToString & "}}"
                                ' The property name is looked up in the new database from the
                                ' resolved property ID, not copied from the source row.
                                rs_res.Fields("Property_Name").Value = modDatabaseValidation.FindPropertyname(newdb, sPropId.ToString)
                                If Not IsDBNull(rs.Fields("Tenant_Name").Value) Then rs_res.Fields("Tenant_Name").Value = rs.Fields("Tenant_Name").Value
                                If Not IsDBNull(rs.Fields("Tenant_Unit").Value) Then rs_res.Fields("Unit_nbr").Value = rs.Fields("Tenant_Unit").Value

                                ' K becomes a payment of Type 1, and C becomes a charge whose Type
                                ' depends on chg_type. R becomes a payment of Type 2, and B
                                ' becomes a charge of Type 5. Any other code leaves Type and the
                                ' amount fields unset.
                                Select Case rs.Fields("CRB_Code").Value

                                    Case "K"

                                        rs_res.Fields("Payment").Value = rs.Fields("Chg_amt").Value
                                        rs_res.Fields("Type").Value = 1

                                        'If this is a deposit, increment deposit total
                                        dTotal += rs.Fields("Chg_amt").Value

                                    Case "C"

                                        rs_res.Fields("Charge").Value = rs.Fields("Chg_amt").Value
                                        rs_res.Fields("Payment").Value = 0
                                        If Not IsDBNull(rs.Fields("chg_type").Value) Then
                                            ' A null chg_type, or an unlisted one, leaves Type
                                            ' unset on a C row.
                                            Select Case rs.Fields("chg_type").Value

                                                Case "R" 'Rent
                                                    rs_res.Fields("Type").Value = 11
                                                    'If this is rent, increment deposit total
                                                    dTotal += rs.Fields("Chg_amt").Value

                                                Case "B" 'Base Rent
                                                    rs_res.Fields("Type").Value = 9

                                                Case "L" 'Late Fee
                                                    rs_res.Fields("Type").Value = 10

                                                Case "O" 'Other
                                                    rs_res.Fields("Type").Value = 3

                                                ' This range compares strings, so a value such as
                                                ' "10" also falls between "1" and "9", and CAMID
                                                ' then becomes 10.
                                                Case "1" To "9" 'CAM CODES
                                                    rs_res.Fields("Type").Value = 8
                                                    rs_res.Fields("CAMID").Value = CInt(rs.Fields("chg_type").Value)

                                            End Select
                                        End If

                                    Case "R"


                                        rs_res.Fields("Type").Value = 2
                                        rs_res.Fields("Payment").Value = rs.Fields("Chg_amt").Value

                                    Case "B"

                                        'Reverse signs on chg and bal fwd amount.  This preserves the structure of the charges.
                                        If rs.Fields("Chg_amt").Value < 0 Then
                                            ' The stored charge is the absolute amount. For
                                            ' example, -50 and 50 both become 50.
                                            rs_res.Fields("Charge").Value = -rs.Fields("Chg_amt").Value
                                        Else
                                            rs_res.Fields("Charge").Value = rs.Fields("Chg_amt").Value
                                        End If

                                        rs_res.Fields("Type").Value = 5
                                End Select

                                If Not IsDBNull(rs.Fields("Acct_Nbr").Value) Then rs_res.Fields("Account").Value = rs.Fields("Acct_Nbr").Value
                                If Not IsDBNull(rs.Fields("Tenant_Other").Value) Then rs_res.Fields("Tenant_Other").Value = rs.Fields("Tenant_Other").Value
                                If Not IsDBNull(rs.Fields("Description").Value) Then rs_res.Fields("Description").Value = rs.Fields("Description").Value
                                If Not IsDBNull(rs.Fields("Chg_Date").Value) Then
                                    rs_res.Fields("Chg_Date").Value = rs.Fields("Chg_Date").Value
                                Else
                                    Debug.Print(rs.Fields("Description").Value)
                                    ' When the charge date is missing, a fixed default date is
                                    ' used, so later steps that copy Chg_Date always have a value.
                                    rs_res.Fields("Chg_Date").Value = CDate("#01/01/1995#")
                                End If

                                If Not IsDBNull(rs.Fields("Check_date").Value) Then
                                    rs_res.Fields("Check_date").Value = rs.Fields("Check_date").Value
                                ElseIf Not IsDBNull(rs.Fields("Chg_Date").Value) And rs.Fields("CRB_Code").Value = "K" Then
                                    rs_res.Fields("Check_date").Value = rs_res.Fields("Chg_Date").Value
                                End If


                                If Not IsDBNull(rs.Fields("Check_Nbr").Value) Then
                                    ' Check numbers are copied for every code except C.
                                    If rs.Fields("CRB_code").Value <> "C" Then
                                        rs_res.Fields("Check_Nbr").Value = rs.Fields("Check_Nbr").Value
                                    End If
                                End If
                                If Not IsDBNull(rs.Fields("NSF_Flag").Value) Then rs_res.Fields("NSF_Flag").Value = rs.Fields("NSF_Flag").Value

                                'post date
                                If Not IsDBNull(rs.Fields("Post_Date").Value) And Trim(rs.Fields("Post_Date").Value.ToString) > "" Then
                                    ' A post date that is present but cannot be parsed leaves both
                                    ' Post_Date and PostStatus unset.
                                    If IsDate(rs.Fields("Post_Date").Value) Then
                                        rs_res.Fields("Post_Date").Value = CDate(rs.Fields("Post_Date").Value)
                                        rs_res.Fields("PostStatus").Value = 1 'if there is a post date, set status to posted
                                    End If
                                    'There is no post date, post deposits,  charges
                                Else
                                    ' With no post date, K and C rows are marked posted on their
                                    ' charge date, while R, B and other codes stay unposted with
                                    ' status 0.
                                    Select Case rs.Fields("CRB_Code").Value
                                        Case "K"

                                            rs_res.Fields("Post_Date").Value = rs_res.Fields("Chg_Date")
                                            rs_res.Fields("PostStatus").Value = 1

                                        Case "C"

                                            rs_res.Fields("Post_Date").Value = rs_res.Fields("Chg_Date")
                                            rs_res.Fields("PostStatus").Value = 1


                                        Case Else
                                            rs_res.Fields("PostStatus").Value = 0

                                    End Select

                                End If

                                ' Every imported row is stamped with the current time and the
                                ' logged-in user.
                                rs_res.Fields("Date_Update").Value = Now
                                rs_res.Fields("Updated_by").Value = gUser.Name

                                ' If an error occurs anywhere before this line, the new row is
                                ' never saved, and the Catch below moves on to the next source
                                ' row.
                                rs_res.Update(DAO.UpdateTypeEnum.dbUpdateRegular)

                            Else

                            End If

                        Else

                            'The property ID is not populated or blank.
                            Dim sVoid As String = ""
                            ' Builds a message from whichever of group, property and tenant are
                            ' not null, and shows it. The import waits until the user dismisses
                            ' it.
                            If Not IsDBNull(rs.Fields("Grp_Id").Value) Then sVoid = rs.Fields("Grp_Id").Value
                            If Not IsDBNull(rs.Fields("Prop_ID").Value) Then sVoid = sVoid & " " & rs.Fields("Prop_ID").Value
                            If Not IsDBNull(rs.Fields("Tenant_Name").Value) Then sVoid = sVoid & " " & rs.Fields("Tenant_Name").Value
                            MsgBox(sVoid)

                        End If
                    End If

                Catch ex As Exception

                End Try

                ' Progress moves forward once for every source row, including rows that were
                ' skipped.
                i += z
                frmImport.UpdateStep(i)
                rs.MoveNext()
            Loop
        End If

        Try
            ' Errors on close are ignored, so a recordset that was never opened does not stop the
            ' function from returning True.
            rs_res.Close()
        Catch ex As Exception
        End Try

        Try
            rs.Close()
        Catch ex As Exception
        End Try

        rs_res = Nothing
        rs = Nothing

        AppendTCharge = True

    End Function

End Module
