' Copies violation and user-field data from a source DAO database into a new one. AppendViolations
' fills ViolationRules from the step names on the first System row, then copies ViolationMaster
' and Violations row by row, giving each new row a fresh GUID text ID and mapping group, property
' and tenant keys through GetID. AppendUserfields first reads Defaults into an in-memory table of
' up to four field definitions per group while writing group-level UserFields rows, then uses that
' table to write per-tenant UserFields rows holding each tenant's values. Both report progress
' through frmImport.UpdateStep and stamp Date_Update and Updated_by on every row they write.
Imports VB = Microsoft.VisualBasic
Partial Module modImport2007
    ''' <summary>
    ''' Runs three copies in a fixed order, reusing rst and rstUf and closing each pair before
    ''' reopening them. It never returns False: any error before the end escapes as an exception,
    ''' and bAns becomes True only after all three tables are written.
    ''' </summary>
    Public Function AppendViolations(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim bAns As Boolean = False
        Dim rst As DAO.Recordset
        Dim X As Integer
        Dim iStep As Double
        Dim percent As Double
        Dim rstUf As DAO.Recordset
        Dim WS_Index As Integer
        rst = newdb.OpenRecordset("ViolationRules")
        rstUf = srcdb.OpenRecordset("System")
        ' Only the first System row is read, and its Step0 to Step9 columns hold the rule names.
        ' The code expects that row to exist.
        rstUf.MoveFirst()
        rstUf.MoveFirst()


        ' Each non-null step slot becomes one ViolationRules row. A System row with Step0, Step1
        ' and Step4 set gives three rules in slot order, and the null slots give nothing.
        For X = 0 To 9
            If Not IsDBNull(rstUf.Fields("Step" & X.ToString).Value) Then
                With rst
                    .AddNew()
                    .Fields("RuleName").Value = rstUf.Fields("Step" & X.ToString).Value
                    .Fields("Date_Update").Value = Now
                    .Fields("Updated_by").Value = gUser.Name
                    .Update()
                End With
            End If
        Next

        rst.Close()
        rstUf.Close()
        'Start Violation Data
        rst = newdb.OpenRecordset("ViolationMaster")
        rstUf = srcdb.OpenRecordset("ViolationMaster")
        frmImport.UpdateStep(0)
        ' Progress is spread evenly. With 4 source rows percent is 25, so the bar reads 25, 50, 75
        ' and 100 as rows are written. An empty table skips the loop and leaves the bar at 0.
        If rstUf.RecordCount > 0 Then percent = CDbl(100 / rstUf.RecordCount) Else percent = 100
        If rstUf.RecordCount > 0 Then
            rstUf.MoveFirst()
            Do While Not rstUf.EOF

                With rst
                    .AddNew()
                    ' IDs are stored as text that wraps a new Guid in {guid {…}}. Every key this
                    ' module writes uses the same wrapping.
                    .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"

                    ' Null source values are skipped rather than copied, so the new row keeps the
                    ' target field's default.
                    If Not IsDBNull(rstUf.Fields("TITLE").Value) Then
                        .Fields("TITLE").Value = rstUf.Fields("TITLE").Value
                    End If
                    If Not IsDBNull(rstUf.Fields("CITATION").Value) Then
                        .Fields("CITATION").Value = rstUf.Fields("CITATION").Value
                    End If
                    If Not IsDBNull(rstUf.Fields("VERBIAGE").Value) Then
                        .Fields("VERBIAGE").Value = rstUf.Fields("VERBIAGE").Value
                    End If
                    ' There are ten workflow slots, 0 to 9, each with Step, Days, Fine and Account
                    ' columns. Each column is copied on its own, so a slot can end up partly
                    ' filled.
                    For WS_Index = 0 To 9
                        If Not IsDBNull(rstUf.Fields("Step" & WS_Index.ToString).Value) Then
                            .Fields("Step" & WS_Index.ToString).Value = rstUf.Fields("Step" & WS_Index.ToString).Value
                        End If
                        If Not IsDBNull(rstUf.Fields("Days" & WS_Index.ToString).Value) Then
                            .Fields("Days" & WS_Index.ToString).Value = rstUf.Fields("Days" & WS_Index.ToString).Value
                        End If
                        If Not IsDBNull(rstUf.Fields("Fine" & WS_Index.ToString).Value) Then
                            .Fields("Fine" & WS_Index.ToString).Value = rstUf.Fields("Fine" & WS_Index.ToString).Value
                        End If
                        If Not IsDBNull(rstUf.Fields("Account" & WS_Index.ToString).Value) Then
                            .Fields("Account" & WS_Index.ToString).Value = rstUf.Fields("Account" & WS_Index.ToString).Value
                        End If
                    Next


                    'Save/Update
                    .Fields("Date_Update").Value = Now
                    .Fields("Updated_by").Value = gUser.Name
                    .Update()
                End With
                iStep = iStep + percent
                frmImport.UpdateStep(iStep)

                rstUf.MoveNext()
            Loop
        End If
        ' Close failures are swallowed so the Violations copy still runs.
        Try
            rst.Close()
        Catch ex11 As Exception
        End Try
        Try
            rstUf.Close()
        Catch ex2 As Exception
        End Try


        'End of Violation Master Data
        'Start Violations Data
        rst = newdb.OpenRecordset("Violations")
        rstUf = srcdb.OpenRecordset("Violations")
        iStep = 0
        frmImport.UpdateStep(0)
        If rstUf.RecordCount > 0 Then percent = CDbl(100 / rstUf.RecordCount) Else percent = 100
        ' VIOLATION_ID is renumbered 1, 2, 3… in the order the source rows are read. No source
        ' numbering is read.
        Dim counter As Integer = 1

        ' There is no RecordCount guard here. The EOF test alone ends the loop, so an empty
        ' Violations table writes nothing.
        Do While Not rstUf.EOF
            With rst
                .AddNew()
                .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
                ' Keys are translated rather than copied: GetID maps the old group, property and
                ' tenant keys to new IDs. The tenant is looked up by its Grp_Prop_Unit_Name value.
                .Fields("Group_ID").Value = "{guid {" & GetID(rstUf.Fields("Grp_ID").Value, "Checkbook").ToString & "}}"
                .Fields("Property_Id").Value = "{guid {" & GetID(rstUf.Fields("Property_ID").Value, "Property").ToString & "}}"
                .Fields("Tenant_ID").Value = "{guid {" & GetID(rstUf.Fields("Grp_Prop_Unit_Name").Value, "Tenant").ToString & "}}"

                If Not IsDBNull(rstUf.Fields("TENANT").Value) Then
                    .Fields("TENANT").Value = rstUf.Fields("TENANT").Value
                End If
                If Not IsDBNull(rstUf.Fields("TITLE").Value) Then
                    .Fields("TITLE").Value = rstUf.Fields("TITLE").Value
                End If
                If Not IsDBNull(rstUf.Fields("CITATION").Value) Then
                    .Fields("CITATION").Value = rstUf.Fields("CITATION").Value
                End If
                If Not IsDBNull(rstUf.Fields("Unit_Nbr").Value) Then
                    .Fields("Unit_Nbr").Value = rstUf.Fields("Unit_Nbr").Value
                End If
                If Not IsDBNull(rstUf.Fields("VERBIAGE").Value) Then
                    .Fields("VERBIAGE").Value = rstUf.Fields("VERBIAGE").Value
                End If
                If Not IsDBNull(rstUf.Fields("Date_Created").Value) Then
                    .Fields("Date_Created").Value = rstUf.Fields("Date_Created").Value
                End If
                If Not IsDBNull(rstUf.Fields("Date_Next_Step").Value) Then
                    .Fields("Date_Next_Step").Value = rstUf.Fields("Date_Next_Step").Value
                End If
                If Not IsDBNull(rstUf.Fields("Date_Next_Inspect").Value) Then
                    .Fields("Date_Next_Inspect").Value = rstUf.Fields("Date_Next_Inspect").Value
                End If

                If Not IsDBNull(rstUf.Fields("Fine").Value) Then
                    .Fields("Fine").Value = rstUf.Fields("Fine").Value
                End If
                If Not IsDBNull(rstUf.Fields("Step").Value) Then
                    .Fields("Step").Value = rstUf.Fields("Step").Value
                End If
                If Not IsDBNull(rstUf.Fields("Account").Value) Then
                    .Fields("Account").Value = rstUf.Fields("Account").Value
                End If
                If Not IsDBNull(rstUf.Fields("History").Value) Then
                    .Fields("History").Value = rstUf.Fields("History").Value
                End If
                If Not IsDBNull(rstUf.Fields("Comments").Value) Then
                    .Fields("Comments").Value = rstUf.Fields("Comments").Value
                End If
                If Not IsDBNull(rstUf.Fields("Status").Value) Then
                    .Fields("Status").Value = rstUf.Fields("Status").Value
                End If
                .Fields("VIOLATION_ID").Value = counter
                .Fields("Date_Update").Value = Now
                .Fields("Updated_by").Value = gUser.Name
                counter = counter + 1
                .Update()
            End With
            iStep = iStep + percent
            frmImport.UpdateStep(iStep)
            rstUf.MoveNext()
        Loop

        ' Both recordsets are released before the function reports success.
        rst.Close()
        rstUf.Close()
        rst = Nothing
        rstUf = Nothing
        bAns = True
        Return bAns

    End Function
    ''' <summary>
    ''' Two passes share usr_fld. The Defaults pass must run first, because the Tenant pass finds a
    ''' tenant's field definitions by looking up its Grp_ID in that array.
    ''' </summary>
    Public Function AppendUserfields(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim bAns As Boolean = False

        '*************************************************************************************************************************************
        'Modified to gather userField values
        '*************************************************************************************************************************************
        Dim usr_fld(,) As USRFLD

        Dim UsrGrpID As Guid
        Dim UsrPropID As Guid
        Dim UsrTenantID As Guid
        Dim X, i As Integer
        Dim iStep As Double
        Dim percent As Double
        Dim rstUf, rstNew As DAO.Recordset

        '*************************************************************************************************************************************
        'get default values
        '*************************************************************************************************************************************
        rstUf = srcdb.OpenRecordset("Defaults")

        rstNew = newdb.OpenRecordset("UserFields")
        '*************************************************************************************************************************************

        ReDim usr_fld(rstUf.RecordCount, 4)
        'Loops through each grp to 
        'determine the field type for tenant vs group vs property
        'If this is not done then the new userfield will not have a tenant 
        'id or property id
        i = 0

        ' Moving to the last row and back leaves the cursor on the first record before the EOF
        ' loop starts.
        If rstUf.RecordCount > 0 Then
            rstUf.MoveLast()
            rstUf.MoveFirst()
        End If

        frmImport.UpdateStep(0)
        If rstUf.RecordCount > 0 Then percent = CDbl(100 / rstUf.RecordCount) Else percent = 100
        ' Row i of usr_fld holds the i-th Defaults record, with columns 1 to 4 for its four
        ' fields. ReDim sized it as rows 0 to RecordCount and columns 0 to 4, so column 0 and the
        ' last row stay empty. With 3 Defaults rows, rows 0 to 2 are filled and row 3 is unused.
        Do While Not rstUf.EOF
            For X = 1 To 4
                ' A field slot counts as defined only when its FieldN_Format is non-null. An
                ' undefined slot leaves its array entry at the default and writes no row.
                If Not IsDBNull(rstUf.Fields("Field" & X.ToString & "_Format").Value) Then
                    If Not IsDBNull(rstUf.Fields("User_Field" & X.ToString).Value) Then
                        usr_fld(i, X).Description = rstUf.Fields("User_Field" & X.ToString).Value
                    End If
                    usr_fld(i, X).Format = rstUf.Fields("Field" & X.ToString & "_Format").Value
                    ' Group keeps the raw source Grp_ID for matching against Tenant rows later.
                    ' GroupID holds the translated ID that is written to the new table.
                    usr_fld(i, X).Group = rstUf.Fields("Grp_ID").Value
                    usr_fld(i, X).GroupID = GetID(rstUf.Fields("Grp_ID").Value, "Checkbook")
                    ' This is the group-level definition row. No Property_Id or Tenant_ID is set,
                    ' which sets it apart from the per-tenant rows written below.
                    With rstNew
                        .AddNew()
                        .Fields("FieldNum").Value = X
                        .Fields("Group_ID").Value = "{guid {" & usr_fld(i, X).GroupID.ToString & "}}"
                        If Not IsDBNull(usr_fld(i, X).Description) Then .Fields("Description").Value = usr_fld(i, X).Description
                        If Not IsDBNull(usr_fld(i, X).Format) Then .Fields("User_Format").Value = usr_fld(i, X).Format
                        .Fields("FieldNum").Value = X
                        ' Every field is flagged Tenant and titled by its slot, so slot 2 becomes
                        ' "Tenant Field 2".
                        .Fields("Tenant").Value = True
                        .Fields("User_Title").Value = "Tenant Field " & X.ToString
                        .Fields("Date_Update").Value = Now
                        .Fields("Updated_by").Value = gUser.Name
                        .Update()
                    End With
                End If
            Next
            i = i + 1
            rstUf.MoveNext()
        Loop
        Try
            rstUf.Close()
        Catch ex12 As Exception
        End Try
        rstUf = srcdb.OpenRecordset("Tenant")
        ' Tenant progress restarts at 0 and advances once per tenant, including tenants whose
        ' group has no definitions.
        If rstUf.RecordCount > 0 Then
            rstUf.MoveLast()
            rstUf.MoveFirst()
            percent = CDbl(100 / rstUf.RecordCount)
            iStep = 0
            frmImport.UpdateStep(0)

            Do While Not rstUf.EOF
                'find which group group matches 
                i = -1
                ' UBound(usr_fld) gives the first dimension's upper bound, which equals the
                ' Defaults count, so subtracting 1 scans only the filled rows. Only column 1's
                ' Group is compared, and it is set only when that group's Field1_Format was
                ' non-null. The first match wins.
                For X = 0 To UBound(usr_fld) - 1 'Last Record in the array is N/A
                    If usr_fld(X, 1).Group = rstUf.Fields("Grp_ID").Value Then
                        i = X 'assign grp number to i
                        Exit For
                    End If
                Next X
                ' i stays -1 when no group matches, and that tenant gets no user-field rows.
                If i > -1 Then
                    With rstNew
                        UsrGrpID = GetID(rstUf.Fields("Grp_ID").Value, "Checkbook")
                        UsrPropID = GetID(rstUf.Fields("Property_Id").Value, "Property")
                        UsrTenantID = GetID(rstUf.Fields("Grp_Prop_Unit_Name").Value, "Tenant")
                        For X = 1 To 4
                            .AddNew()
                            ' Only slots that had a format in Defaults produce a row. A group with
                            ' formats on fields 1 and 3 gives each of its tenants two rows.
                            If Not IsNothing(usr_fld(i, X).Format) Then
                                .Fields("FieldNum").Value = X
                                .Fields("Group_ID").Value = "{guid {" & UsrGrpID.ToString & "}}"
                                .Fields("Property_Id").Value = "{guid {" & UsrPropID.ToString & "}}"
                                .Fields("Tenant_ID").Value = "{guid {" & UsrTenantID.ToString & "}}"
                                'Note: property/tenant userfields are stored in group table
                                'with a blank property id for group level; add other records with same group id but with
                                'property and tenant id
                                If Not IsDBNull(usr_fld(i, X).Description) Then .Fields("Description").Value = usr_fld(i, X).Description
                                If Not IsDBNull(usr_fld(i, X).Format) Then .Fields("User_Format").Value = usr_fld(i, X).Format
                                ' The tenant's own value comes from UserFieldN. This is spelled
                                ' differently from the User_FieldN description column read from
                                ' Defaults.
                                If Not IsDBNull(rstUf.Fields("UserField" & X.ToString).Value) Then .Fields("Value").Value = rstUf.Fields("UserField" & X.ToString).Value
                                .Fields("Tenant").Value = True
                                .Fields("User_Title").Value = "Tenant Field " & X.ToString
                                .Fields("Date_Update").Value = Now
                                .Fields("Updated_by").Value = gUser.Name
                                .Update()
                            End If
                        Next
                    End With
                End If
                iStep = iStep + percent
                frmImport.UpdateStep(iStep)
                rstUf.MoveNext()
            Loop
        End If
        ' Both recordsets are closed only after the tenant pass, because rstNew stays open across
        ' both passes.
        rstNew.Close()
        rstUf.Close()

        rstNew = Nothing
        rstUf = Nothing
        bAns = True

        Return bAns

    End Function

  
End Module
