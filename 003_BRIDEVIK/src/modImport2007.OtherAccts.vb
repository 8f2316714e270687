' Copies billing account definitions from a source database into the OtherAccts table of a new
' database, in four passes over the source. The Defaults table is read first into the shared aryFn
' grid. That grid has one row per Defaults record and columns 1 to 10 for the billing slots, and
' each cell holds a group, account, description and resolved group ID. The Tenant, Property and
' Checkbook passes then find their group's row in the grid and write one OtherAccts record for
' each slot with a non-blank description, all through the single open target recordset. The tenant
' pass must run before the other two, because it fills each slot's Format, which they copy.
Option Strict Off
Option Explicit On

Imports DAO
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.OleDb

Partial Module modImport2007

    'APPEND OTHER ACCT FIELDS
    Public Function AppendOtherAccts(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        ' This is set to True only at the very end, so any exception raised outside the inner Try
        ' blocks reaches the caller instead of returning False.
        Dim rtn As Boolean = False
        Dim rsTrg As DAO.Recordset
        Dim rsSrc As DAO.Recordset
        rsTrg = newdb.OpenRecordset("OtherAccts")
        rsSrc = srcdb.OpenRecordset("Defaults")
        Dim rowIdx As Integer
        Dim i As Integer, t As Integer
        ' Moving to the last record and back to the first makes DAO's RecordCount cover the whole
        ' table, which sizes the grid below.
        rsSrc.MoveLast()
        rsSrc.MoveFirst()
        t = rsSrc.RecordCount() - 1
        ' Rows run 0 to t, one per Defaults record in read order, and columns 1 to 10 mirror the
        ' Billing_Acct_n slots, so column 0 is never filled. With 4 Defaults records, t is 3 and
        ' the grid is 4 by 11.
        ReDim aryFn(t, 10)
        aryFn.Initialize()
        rowIdx = 0
        frmImport.UpdateStep(0)
        Dim pct As Double
        Dim progress As Double
        Dim strAmt As String

        Dim ngid As Guid
        Dim nid As Guid
        Dim nuid As Guid
        ' Each progress step is 100 divided by the Defaults count, and the zero branch avoids
        ' dividing by zero.
        If rsSrc.RecordCount() > 0 Then
            pct = 100 / rsSrc.RecordCount()
        Else
            pct = 100
        End If

        'ADD DEFAULT FIELDS TO ARRAY

        Do While rsSrc.EOF = False

            For i = 1 To 10
                Try
                    ' A DBNull value's ToString is empty, so blank or null account slots leave
                    ' their cell unset. Any failure, such as a missing column, is swallowed so
                    ' that one bad slot does not stop the row.
                    If rsSrc.Fields("Billing_Acct_" & i.ToString).Value.ToString().Trim > "" Then
                        aryFn(rowIdx, i).Group = rsSrc.Fields("Grp_ID").Value
                        aryFn(rowIdx, i).GroupID = GetID(rsSrc.Fields("Grp_ID").Value, "Checkbook")
                        If Not IsDBNull(rsSrc.Fields("Billing_Acct_" & i.ToString).Value) Then
                            aryFn(rowIdx, i).Acct = rsSrc.Fields("Billing_Acct_" & i.ToString).Value
                        End If
                        ' Later passes test Desc to decide whether a slot produces a record, so a
                        ' slot with an account but a null description is never written.
                        If Not IsDBNull(rsSrc.Fields("Billing_Desc_" & i.ToString).Value) Then aryFn(rowIdx, i).Desc = rsSrc.Fields("Billing_Desc_" & i.ToString).Value
                    End If
                Catch ex As Exception
                End Try

            Next


            ' rowIdx advances for every Defaults record, even one with no filled slots, which
            ' keeps rows aligned with 0 to t.
            rowIdx += 1
            rsSrc.MoveNext()
        Loop


        'ADD TENANT FIELDS TO ARRAY
        rsSrc.Close()
        rsSrc = srcdb.OpenRecordset("Tenant")
        Dim newCID As Guid, newPropID As Guid

        Dim intRowNum As Integer

        Dim re As DAO.Recordset

        Dim nguid As Guid
        Dim camFormat As String


        Do While rsSrc.EOF = False

            ' Any error on a tenant row skips that tenant's remaining slots with a message, but
            ' progress still advances below.
            Try

                'CODE FOR RECORDS WITH UNIT VALUE ONLY'
                If Not IsDBNull(rsSrc.Fields("Grp_Prop_Unit").Value) Then
                    ' re is only a second reference to the target recordset, so setting it to
                    ' Nothing later does not close rsTrg.
                    re = rsTrg
                    newCID = GetID(rsSrc.Fields("Grp_ID").Value, "Checkbook")
                    newPropID = GetID(rsSrc.Fields("Grp_Prop").Value, "Property")
                    ngid = GetID(rsSrc.Fields("Grp_Prop_Unit_Name").Value, "Tenant")

                    nuid = GetID(rsSrc.Fields("Grp_Prop_Unit").Value, "Unit")

                    intRowNum = -1
                    ' The search matches on slot 1's Group, which is set only when Billing_Acct_1
                    ' was non-blank. When no row matches, the loop ends with intRowNum at t + 1.
                    For intRowNum = 0 To t
                        If aryFn(intRowNum, 1).Group = rsSrc.Fields("Grp_ID").Value Then Exit For
                    Next

                    ' With 4 rows, a miss leaves intRowNum at 4, which fails the <= t test, so the
                    ' tenant gets no records.
                    If intRowNum > -1 And intRowNum <= t Then
                        For i = 1 To 10
                            If Not (aryFn(intRowNum, i).Desc Is Nothing) Then
                                If aryFn(intRowNum, i).Desc.Trim() > "" Then
                                    re.AddNew()
                                    nid = System.Guid.NewGuid
                                    ' Keys are written as text in the {guid {...}} form. nid is a
                                    ' fresh key for each record, while the other IDs link to the
                                    ' migrated checkbook, property, unit and tenant.
                                    re.Fields("ID").Value = "{guid {" & nid.ToString & "}}"
                                    re.Fields("Group_ID").Value = "{guid {" & newCID.ToString & "}}"
                                    re.Fields("Property_Id").Value = "{guid {" & newPropID.ToString & "}}"
                                    re.Fields("Unit_ID").Value = "{guid {" & nuid.ToString & "}}"
                                    re.Fields("Tenant_ID").Value = "{guid {" & ngid.ToString & "}}"
                                    re.Fields("Description").Value = aryFn(intRowNum, i).Desc
                                    re.Fields("Cam_Title").Value = aryFn(intRowNum, i).Desc
                                    re.Fields("CAM").Value = True
                                    re.Fields("Account").Value = aryFn(intRowNum, i).Acct
                                    ' MasterID keeps the slot number from 1 to 10, which ties the
                                    ' record back to the same Defaults column.
                                    re.Fields("MasterID").Value = i

                                    If Not IsDBNull(rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value) Then

                                        If IsNumeric(rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value) = True Then
                                            camFormat = "Fixed Amount"
                                            re.Fields("CAM_Charge").Value = rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value
                                        Else
                                            If rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value.ToString.Contains("%") Then
                                                camFormat = "Percentage"
                                                If Not IsDBNull(rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value) Then

                                                    strAmt = rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value
                                                    ' This drops the final character: "5.5%" becomes
                                                    ' "5.5", and Val gives 5.5.
                                                    strAmt = strAmt.Substring(0, strAmt.Length - 1)
                                                    re.Fields("CAM_Charge").Value = Val(strAmt)

                                                End If
                                            ElseIf rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value.ToString.Contains("S/F") Then
                                                camFormat = "Per Square Foot"
                                            ElseIf rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value.ToString.ToUpper.Contains("I") Then
                                                camFormat = "Interest"
                                            ElseIf rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value.ToString.ToUpper.Contains("P") Then
                                                camFormat = "Principal"
                                            Else
                                                camFormat = "Fixed Amount"
                                                ' This branch handles non-numeric text that carries
                                                ' none of the markers above.
                                                re.Fields("CAM_Charge").Value = Max(0, rsSrc.Fields("Billing_" & i.ToString & "_Charge").Value)
                                            End If
                                        End If
                                    Else
                                        ' A null charge becomes a fixed amount of zero.
                                        camFormat = "Fixed Amount"
                                        re.Fields("CAM_Charge").Value = 0.0
                                    End If
                                    re.Fields("Cam_Format").Value = camFormat
                                    ' Every tenant in the group overwrites CAMID, so it ends up
                                    ' holding the last tenant's record ID.
                                    aryFn(intRowNum, i).CAMID = nid
                                    ' Only the first tenant of a group sets Format. For example,
                                    ' if that tenant's slot 2 is "5%", the later property and
                                    ' checkbook records for slot 2 carry "Percentage", whatever
                                    ' other tenants hold.
                                    If (aryFn(intRowNum, i).Format = "") Then aryFn(intRowNum, i).Format = camFormat

                                    ' The due date is copied only when present, and every record
                                    ' is stamped with the import time and the current user.
                                    If Not IsDBNull(rsSrc.Fields("Billing_" & i.ToString & "_Due").Value) Then re.Fields("Cam_due").Value = rsSrc.Fields("Billing_" & i.ToString & "_Due").Value
                                    re.Fields("Date_Update").Value = Now()
                                    re.Fields("Updated_by").Value = gUser.Name
                                    re.Update()
                                End If
                            End If
                        Next
                    End If
                    re = Nothing
                End If
            Catch ex As Exception
                ' Records already added for this tenant's earlier slots stay in the target.
                MsgBox("Error importing other accounts of tenant " & rsSrc.Fields("Name").Value)
            End Try
            ' Progress grows by pct for every Tenant row, whether it was imported, skipped or
            ' failed.
            progress += pct
            frmImport.UpdateStep(progress)


            rsSrc.MoveNext()
        Loop
        rsSrc.Close()

        'START INSERT RECORDS OMD PROPERTY TO OTHER ACCTS

        rsSrc = srcdb.OpenRecordset("Property")
        rsSrc.MoveLast()
        rsSrc.MoveFirst()

        Do While rsSrc.EOF = False

            intRowNum = -1
            ' This is the same slot-1 lookup as in the tenant pass, keyed on the property's
            ' Grp_ID.
            For intRowNum = 0 To t
                If aryFn(intRowNum, 1).Group = rsSrc.Fields("Grp_ID").Value Then Exit For
            Next
            Dim re2 As DAO.Recordset
            re2 = rsTrg

            ' An upper bound of 0 makes the loop run zero times when no grid row matched, so row t
            ' + 1 is never indexed.
            For i = 1 To If(intRowNum <= t, 10, 0)
                If Not (aryFn(intRowNum, i).Desc Is Nothing) Then
                    If aryFn(intRowNum, i).Desc.Trim() > "" Then
                        re2.AddNew()
                        nguid = System.Guid.NewGuid()
                        re2.Fields("ID").Value = "{guid {" & nguid.ToString & "}}"
                        re2.Fields("Group_ID").Value = "{guid {" & aryFn(intRowNum, i).GroupID.ToString & "}}"
                        re2.Fields("Property_Id").Value = "{guid {" & GetID(rsSrc.Fields("Grp_Prop").Value, "Property").ToString & "}}"
                        ' Property-level records carry the empty GUID for unit and tenant, and no
                        ' Account is written.
                        re2.Fields("Unit_ID").Value = "{guid {" & System.Guid.Empty.ToString & "}}"
                        re2.Fields("Tenant_ID").Value = "{guid {" & System.Guid.Empty.ToString & "}}"
                        re2.Fields("Description").Value = aryFn(intRowNum, i).Desc
                        re2.Fields("CAM_Title").Value = aryFn(intRowNum, i).Desc
                        re2.Fields("CAM").Value = True
                        re2.Fields("MasterID").Value = i
                        re2.Fields("CAM_Format").Value = aryFn(intRowNum, i).Format
                        ' The amount comes from the property's Mult_Item column for the same slot
                        ' number.
                        re2.Fields("CAM_Charge").Value = rsSrc.Fields("Mult_Item" & i.ToString).Value

                        re2.Update()
                    End If

                End If

            Next i
            re2 = Nothing
            rsSrc.MoveNext()
        Loop
        rsSrc.Close()


        'END CODE TO INSERT OTHER ACCTS

        'START INSERT RECORDS OMD CHECKBOOK TO OTHER ACCTS

        rsSrc = srcdb.OpenRecordset("Checkbook")
        rsSrc.MoveLast()
        rsSrc.MoveFirst()

        Do While rsSrc.EOF = False


            intRowNum = -1
            For intRowNum = 0 To t
                ' Checkbook rows are matched by comparing Check_Book_Id with the Defaults Grp_ID
                ' stored in Group.
                If aryFn(intRowNum, 1).Group = rsSrc.Fields("Check_Book_Id").Value Then Exit For
            Next
            Dim re3 As DAO.Recordset
            re3 = rsTrg

            For i = 1 To If(intRowNum <= t, 10, 0)
                If Not (aryFn(intRowNum, i).Desc Is Nothing) Then
                    If aryFn(intRowNum, i).Desc.Trim() > "" Then
                        re3.AddNew()
                        nguid = System.Guid.NewGuid()
                        re3.Fields("ID").Value = "{guid {" & nguid.ToString & "}}"
                        re3.Fields("Group_ID").Value = "{guid {" & aryFn(intRowNum, i).GroupID.ToString & "}}"
                        ' Property_Id receives the group's own ID, and no CAM_Charge is written,
                        ' unlike in the property pass.
                        re3.Fields("Property_Id").Value = "{guid {" & aryFn(intRowNum, i).GroupID.ToString & "}}"
                        re3.Fields("Unit_ID").Value = "{guid {" & System.Guid.Empty.ToString & "}}"
                        re3.Fields("Tenant_ID").Value = "{guid {" & System.Guid.Empty.ToString & "}}"
                        re3.Fields("Description").Value = aryFn(intRowNum, i).Desc
                        re3.Fields("CAM_Title").Value = aryFn(intRowNum, i).Desc
                        re3.Fields("Account").Value = aryFn(intRowNum, i).Acct
                        re3.Fields("CAM").Value = True
                        re3.Fields("MasterID").Value = i
                        re3.Fields("CAM_Format").Value = aryFn(intRowNum, i).Format

                        re3.Update()
                    End If

                End If

            Next i
            re3 = Nothing
            rsSrc.MoveNext()
        Loop
        rsSrc.Close()


        'END CODE TO INSERT OTHER ACCTS

        rsTrg.Close()

        ' Each source recordset was already closed after its pass, and only the target was closed
        ' just above.
        rsTrg = Nothing
        rsSrc = Nothing

        rtn = True

        Return rtn
    End Function

End Module
