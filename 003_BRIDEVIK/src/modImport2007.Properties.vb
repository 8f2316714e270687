' Copies every row of the source Property table into the new database's Property table, giving
' each row a fresh GUID. AddID records the source Grp_Prop key against that GUID under "Property",
' and the owning group's GUID comes from GetID under "Checkbook". For each row it also reads
' Billing_memo from the matching source Checkbook row. It calls AddIns once for each non-null
' insurance company column, adding rows through the Insurance recordset opened on the new
' database. Progress goes to frmImport.UpdateStep, and True is returned only after all recordsets
' are closed.
Imports DAO
Imports DAO.UpdateTypeEnum
Imports VB = Microsoft.VisualBasic
Partial Module modImport2007
    Function AppendProperties(ByVal srcdb, ByVal newdb) As Boolean
        ' imports the Property table

        Dim srcrst, newrstprp, newrstins As Recordset
        Dim insclass As String
        Dim field, newval As String
        Dim grpguid, prpguid As System.Guid
        Dim incr, total As Double
        Dim started As Date
        Dim rs As Recordset

        ' Stays False until the final line, so an exception part-way through leaves the result
        ' unset to True.
        AppendProperties = False


        srcrst = srcdb.OpenRecordset("Property")
        newrstprp = newdb.OpenRecordset("Property")
        newrstins = newdb.OpenRecordset("Insurance")

        ' For some DAO recordset types RecordCount only counts rows visited so far; moving to the
        ' end and back makes it the full count the progress step is divided by.
        If srcrst.RecordCount > 0 Then
            srcrst.MoveLast()
            srcrst.MoveFirst()
        End If

        With frmImport
            .UpdateStep(0)


            If srcrst.RecordCount > 0 Then
                ' With 8 source rows each row adds 12.5; with none the value is unused because the
                ' loop never runs.
                incr = 100 / srcrst.RecordCount
            Else
                incr = 100
            End If
            ' The bar starts at zero, and each row adds another step. With 4 records it reads
            ' 0 before the loop and 100 after it.
            total = 0
            .UpdateStep(total)
        End With


        If srcrst.RecordCount > 0 Then


            Do While Not srcrst.EOF
                With newrstprp

                    ' Grp_ID holds the source checkbook key that the new row's Group_ID is mapped
                    ' from.
                    field = srcrst.Fields("Grp_ID").Value
                    grpguid = GetID(field, "Checkbook")

                    ' Each property gets a new GUID, and the old Grp_Prop key is registered
                    ' against it so later lookups can translate references.
                    prpguid = System.Guid.NewGuid

                    'add guid to the lookup object (i.e. acc access)
                    AddID(srcrst.Fields("Grp_Prop").Value, prpguid, "Property")

                    .AddNew()
                    ' Both GUIDs are written as text in the "{guid {...}}" literal form.
                    .Fields("Group_ID").Value = "{guid {" & grpguid.ToString & "}}"
                    .Fields("ID").Value = "{guid {" & prpguid.ToString & "}}"

                    'truncate field to 50 char if its longer (note combining name and ID with dash between them required to fit within 50 characters of all remaining)
                    If srcrst.Fields("Property_Name").Value.ToString.Length > (50 - srcrst.Fields("Property_ID").Value.ToString.Length - 3) Then
                        field = srcrst.Fields("Property_ID").Value.ToString.Trim & " - " & srcrst.Fields("Property_Name").Value.ToString.Substring(0, (50 - srcrst.Fields("Property_ID").Value.ToString.Length - 3)).ToString.Trim
                    Else
                        field = srcrst.Fields("Property_ID").Value.ToString.Trim & " - " & srcrst.Fields("Property_Name").Value.ToString.Trim
                    End If
                    .Fields("Property_Name").Value = field
                    ' Null source values are skipped, so the destination column keeps whatever
                    ' default the new table gives it.
                    If Not IsDBNull(srcrst.Fields("Address_1").Value) Then .Fields("Address_1").Value = srcrst.Fields("Address_1").Value
                    If Not IsDBNull(srcrst.Fields("Address_2").Value) Then .Fields("Address_2").Value = srcrst.Fields("Address_2").Value
                    If Not IsDBNull(srcrst.Fields("City").Value) Then .Fields("City").Value = srcrst.Fields("City").Value
                    If Not IsDBNull(srcrst.Fields("State").Value) Then .Fields("State").Value = srcrst.Fields("State").Value
                    If Not IsDBNull(srcrst.Fields("Zip_Code").Value) Then .Fields("Zip_Code").Value = srcrst.Fields("Zip_Code").Value
                    If Not IsDBNull(srcrst.Fields("Site_Manager").Value) Then .Fields("Site_Manager").Value = srcrst.Fields("Site_Manager").Value
                    If Not IsDBNull(srcrst.Fields("Managers_Phone").Value) Then .Fields("Managers_Phone").Value = srcrst.Fields("Managers_Phone").Value
                    If Not IsDBNull(srcrst.Fields("Comments").Value) Then .Fields("Comments").Value = srcrst.Fields("Comments").Value

                    If Not IsDBNull(srcrst.Fields("Property_Desc").Value) Then .Fields("Property_Desc").Value = srcrst.Fields("Property_Desc").Value
                    If Not IsDBNull(srcrst.Fields("Minimum_Cash_Bal").Value) Then .Fields("Minimum_Cash_Bal").Value = srcrst.Fields("Minimum_Cash_Bal").Value
                    If Not IsDBNull(srcrst.Fields("Number_Units").Value) Then .Fields("Number_Units").Value = srcrst.Fields("Number_Units").Value
                    If Not IsDBNull(srcrst.Fields("Bldg_Sq_Ft").Value) Then .Fields("Bldg_Sq_Ft").Value = srcrst.Fields("Bldg_Sq_Ft").Value
                    If Not IsDBNull(srcrst.Fields("Land_Sq_Ft").Value) Then .Fields("Land_Sq_Ft").Value = srcrst.Fields("Land_Sq_Ft").Value
                    If Not IsDBNull(srcrst.Fields("Rent_Sq_Ft").Value) Then .Fields("Rent_Sq_Ft").Value = srcrst.Fields("Rent_Sq_Ft").Value
                    If Not IsDBNull(srcrst.Fields("Legal_Desc").Value) Then .Fields("Legal_Desc").Value = srcrst.Fields("Legal_Desc").Value

                    ' These columns are copied without a Null check, so a Null in the source is
                    ' written straight through.
                    .Fields("Property_Cost").Value = srcrst.Fields("Property_Cost").Value
                    .Fields("Market_Value").Value = srcrst.Fields("Market_Value").Value

                    .Fields("Lease_Agent").Value = srcrst.Fields("Lease_Agent").Value
                    .Fields("Lease_Phone").Value = srcrst.Fields("Lease_Phone").Value
                    .Fields("Parking_Spaces").Value = srcrst.Fields("Parking_Spaces").Value

                    If Not IsDBNull(srcrst.Fields("Mgmt_Name").Value) Then .Fields("Mgmt_Name").Value = srcrst.Fields("Mgmt_Name").Value
                    If Not IsDBNull(srcrst.Fields("Mgmt_Address").Value) Then .Fields("Mgmt_Address").Value = srcrst.Fields("Mgmt_Address").Value
                    If Not IsDBNull(srcrst.Fields("Mgmt_City").Value) Then .Fields("Mgmt_City").Value = srcrst.Fields("Mgmt_City").Value
                    If Not IsDBNull(srcrst.Fields("Mgmt_State").Value) Then .Fields("Mgmt_State").Value = srcrst.Fields("Mgmt_State").Value
                    If Not IsDBNull(srcrst.Fields("Mgmt_Zip").Value) Then .Fields("Mgmt_Zip").Value = srcrst.Fields("Mgmt_Zip").Value
                    If Not IsDBNull(srcrst.Fields("Mgmt_Phone").Value) Then .Fields("Mgmt_Phone").Value = srcrst.Fields("Mgmt_Phone").Value

                    ' Mgmt_Fees is free text. "12.5 %" has "%" at position 6, so Left takes "12.5
                    ' ", Val gives 12.5 into Mgmt_Percent and the format is 4. "150" goes to
                    ' Mgmt_Fixed as 150 with format 0.
                    If Not IsDBNull(srcrst.Fields("Mgmt_Fees").Value) Then
                        newval = srcrst.Fields("Mgmt_Fees").Value
                        If newval.Contains("%") Then
                            .Fields("Mgmt_Percent").Value = Val(Left(newval, InStr(newval, "%") - 1))
                            .Fields("Mgmt_Format").Value = 4
                        Else
                            .Fields("Mgmt_Fixed").Value = Val(newval)
                            .Fields("Mgmt_Format").Value = 0
                        End If
                    End If


                    If Not IsDBNull(srcrst.Fields("Total_Income").Value) Then .Fields("Total_Income").Value = srcrst.Fields("Total_Income").Value
                    If Not IsDBNull(srcrst.Fields("Report_Heading").Value) Then .Fields("Report_Heading").Value = srcrst.Fields("Report_Heading").Value
                    If Not IsDBNull(srcrst.Fields("Report_Footing").Value) Then .Fields("Report_Footing").Value = srcrst.Fields("Report_Footing").Value

                    ' On the first row rs is still Nothing, so Close throws and the exception is
                    ' swallowed. On later rows this closes the previous row's checkbook lookup
                    ' before it is reopened.
                    Try
                        rs.Close()
                    Catch ex As Exception
                    End Try

                    'what checkbook id related to current property
                    rs = srcdb.OpenRecordset("Select * from Checkbook where Check_Book_Id ='" & Replace(srcrst.Fields("Grp_ID").Value & "", "'", "''") & "'")
                    ' Only the first matching checkbook row supplies Billing_memo.
                    If rs.RecordCount > 0 Then
                        If Not IsDBNull(rs.Fields("Billing_memo").Value) Then .Fields("Billing_memo").Value = rs.Fields("Billing_memo").Value
                    End If


                    ' The audit fields are stamped per row, and Update commits the property before
                    ' any insurance rows for it are added.
                    .Fields("Date_Update").Value = Now()
                    .Fields("Updated_by").Value = gUser.Name
                    .Update(dbUpdateRegular)


                    'add ins firm
                    If (Not IsDBNull(srcrst.Fields("Insurance_Co").Value) Or _
                        Not IsDBNull(srcrst.Fields("HOA_Insurance_Co").Value) Or _
                        Not IsDBNull(srcrst.Fields("Title_Insurance_Co").Value) Or _
                        Not IsDBNull(srcrst.Fields("Warranty_Insurance_Co").Value) Or _
                        Not IsDBNull(srcrst.Fields("Rental_Insurance_Co").Value) _
                        ) Then
                        If Not IsDBNull(srcrst.Fields("Insurance_Co").Value) Then AddIns(newrstins, srcrst, "General")
                        If Not IsDBNull(srcrst.Fields("HOA_Insurance_Co").Value) Then AddIns(newrstins, srcrst, "HOA")
                        If Not IsDBNull(srcrst.Fields("Title_Insurance_Co").Value) Then AddIns(newrstins, srcrst, "Title")
                        If Not IsDBNull(srcrst.Fields("Warranty_Insurance_Co").Value) Then AddIns(newrstins, srcrst, "Warranty")
                        If Not IsDBNull(srcrst.Fields("Rental_Insurance_Co").Value) Then AddIns(newrstins, srcrst, "Rental")
                    End If
                End With

                ' The cursor advances before the progress update, so after the last row total
                ' reaches 100 and EOF ends the loop.
                srcrst.MoveNext()

                total = total + incr
                frmImport.UpdateStep(total)
            Loop

        End If

        ' rs stays Nothing when the source table is empty, hence the check before closing it.
        If Not rs Is Nothing Then
            rs.Close()
        End If
        newrstprp.Close()
        newrstins.Close()
        srcrst.Close()

        rs = Nothing
        newrstprp = Nothing
        newrstins = Nothing
        srcrst = Nothing

        ' True is reached only after every recordset has been closed and released.
        AppendProperties = True
    End Function


End Module
