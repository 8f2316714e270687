' Copies check records from a source DAO database into the "Checks" and "Checkitems" tables of a
' new database, turning each source row's flat numbered columns (Amt1 to Amt9 and their partners)
' into separate item rows linked to the new check by a generated GUID. Group, vendor, property and
' unit codes become GUIDs through GetID, and a missing cash account falls back to
' GetImportDefaultAccount for the check's group. Progress goes to frmImport as a running
' percentage, and an exception on one source row is passed to HandleError before the loop moves to
' the next row.
Imports System.Net.Mail
Partial Module modImport2007

#Region "Function AppendChecks(srcdb,newdb) As Boolean"
    ''' <summary>
    ''' Walks every source check once and writes at most one new check plus up to nine items for it;
    ''' returns True once the loop finishes and the three recordsets are closed.
    ''' </summary>
    Public Function AppendChecks(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim fFlag As Boolean = False
        Dim nrs As DAO.Recordset, naprs As DAO.Recordset, ors As DAO.Recordset
        Dim bguid As System.Guid
        Dim cashAcct As String
        Dim p_guid As System.Guid, vendor_guid As System.Guid, char_guid As System.Guid

        ' Both target recordsets stay open for the whole loop, because each item row reads the
        ' Cash_Account that the pending parent row already holds.
        nrs = newdb.OpenRecordset("Checks")
        naprs = newdb.OpenRecordset("Checkitems")

        ors = srcdb.OpenRecordset("Checks")

        ' A DAO recordset may report only the rows it has visited so far, so moving to the end and
        ' back gives the full RecordCount used for the progress step.
        If ors.RecordCount > 0 Then
            ors.MoveLast()
            ors.MoveFirst()
        End If
        frmImport.UpdateStep(0)
        Dim fPercent, fStep As Double
        fPercent = 0
        ' With 200 source rows each row adds 0.5, so the bar reaches 100 after the last one; with
        ' no rows the step is 100 but the loop never runs.
        If ors.RecordCount > 0 Then
            fStep = 100 / ors.RecordCount
        Else
            fStep = 100
        End If

        Do Until ors.EOF
            Try
                ' Only rows with a group and a non-zero check amount are imported; any other row
                ' just advances the progress and the cursor.
                If (Not IsDBNull(ors.Fields("Grp_Id").Value) And ors.Fields("Check_Amt").Value <> 0) Then
                    Dim int_n As Integer
                    Dim int_count As Integer = 0
                    'With new window arrangement
                    With nrs
                        .AddNew()

                        ' The check ID is made before any item is written, so every item from this
                        ' row can carry it in Check_ID.
                        bguid = System.Guid.NewGuid()
                        char_guid = GetID(ors.Fields("Grp_Id").Value, "Checkbook")

                        .Fields("ID").Value = "{guid {" & bguid.ToString & "}}"

                        ' Looked up for every imported row, but used only when the source row has
                        ' no Cash_Acct of its own.
                        cashAcct = GetImportDefaultAccount(newdb, char_guid, AcctType.Cash)

                        .Fields("Group_Id").Value = "{guid {" & char_guid.ToString & "}}"

                        ' The vendor code is upper-cased and trimmed before lookup so differing
                        ' case or padding resolve to one vendor, but it is written only when
                        ' Vendor_Id is not null.
                        vendor_guid = GetID(ors.Fields("Vendor_Id").Value.ToString.ToUpper.Trim, "Vendor")

                        ' The date test comes first, so a date value means posted on that date
                        ' (Poststatus 1); the literal "N" gives Poststatus 2, and "Y" gives
                        ' Poststatus 0 with Post False.
                        If Not IsDBNull(ors.Fields("Post_status").Value) Then
                            If IsDate(ors.Fields("Post_status").Value) Then
                                .Fields("Post_date").Value = CDate(ors.Fields("Post_status").Value)
                                .Fields("Poststatus").Value = 1
                                .Fields("Post").Value = True
                            ElseIf ors.Fields("Post_status").Value = "N" Then
                                .Fields("Poststatus").Value = 2
                            ElseIf ors.Fields("Post_status").Value = "Y" Then
                                .Fields("Poststatus").Value = 0
                                .Fields("Post").Value = False
                            End If
                        End If


                        ' A date value sets both Print_date and Print; "Y" and "N" only set the
                        ' Print flag.
                        If Not IsDBNull(ors.Fields("Print_status").Value) Then
                            If IsDate(ors.Fields("Print_status").Value) Then
                                .Fields("Print_date").Value = CDate(ors.Fields("Print_status").Value)
                                .Fields("Print").Value = True
                            ElseIf ors.Fields("Print_status").Value = "N" Then
                                .Fields("Print").Value = False
                            ElseIf ors.Fields("Print_status").Value = "Y" Then
                                .Fields("Print").Value = True
                            End If
                        End If


                        If Not IsDBNull(ors.Fields("Entry_Date").Value) Then
                            .Fields("Entry_Date").Value = ors.Fields("Entry_Date").Value
                        End If

                        If Not IsDBNull(ors.Fields("Due_Date").Value) Then
                            .Fields("Due_Date").Value = ors.Fields("Due_Date").Value
                        End If

                        If Not IsDBNull(ors.Fields("Check_Nbr").Value) Then
                            .Fields("Check_Nbr").Value = ors.Fields("Check_Nbr").Value
                        End If

                        If Not IsDBNull(ors.Fields("Check_Amt").Value) Then
                            .Fields("Check_Amt").Value = ors.Fields("Check_Amt").Value
                        End If

                        If Not IsDBNull(ors.Fields("Vendor_Id").Value) Then
                            .Fields("Vendor_Id").Value = "{guid {" & vendor_guid.ToString & "}}"
                        End If

                        If Not IsDBNull(ors.Fields("Vendor_Name").Value) Then
                            .Fields("Vendor_Name").Value = ors.Fields("Vendor_Name").Value
                        End If

                        If Not IsDBNull(ors.Fields("Vendor_Addr1").Value) Then
                            .Fields("Vendor_Addr1").Value = ors.Fields("Vendor_Addr1").Value
                        End If

                        If Not IsDBNull(ors.Fields("Vendor_Addr2").Value) Then
                            .Fields("Vendor_Addr2").Value = ors.Fields("Vendor_Addr2").Value
                        End If


                        If Not IsDBNull(ors.Fields("Vendor_CityState").Value) Then
                            .Fields("Vendor_CityState").Value = ors.Fields("Vendor_CityState").Value
                        End If

                        If Not IsDBNull(ors.Fields("Vendor_Zip").Value) Then
                            .Fields("Vendor_Zip").Value = ors.Fields("Vendor_Zip").Value
                        End If

                        If Not IsDBNull(ors.Fields("Reconciled").Value) Then
                            ' Stored as a Boolean that is True only when the source holds exactly
                            ' "Y".
                            .Fields("Reconciled").Value = ors.Fields("Reconciled").Value = "Y"
                        Else
                            .Fields("Reconciled").Value = False
                        End If

                        If Not IsDBNull(ors.Fields("Cash_Acct").Value) Then
                            .Fields("Cash_Account").Value = ors.Fields("Cash_Acct").Value
                        Else
                            .Fields("Cash_Account").Value = cashAcct
                        End If

                        If Not IsDBNull(ors.Fields("Print_Acct_Nbr").Value) Then
                            ' Source value -1 (the VB True value) becomes True; any other non-null
                            ' number becomes False.
                            .Fields("Print_Acct_Nbr").Value = IIf(ors.Fields("Print_Acct_Nbr").Value = -1, True, False)
                        End If

                        If Not IsDBNull(ors.Fields("Vendor_Account").Value) Then
                            .Fields("Vendor_Account").Value = ors.Fields("Vendor_Account").Value
                        End If

                        If Not IsDBNull(ors.Fields("Memo").Value) Then
                            .Fields("Memo").Value = ors.Fields("Memo").Value
                        End If

                        If Not IsDBNull(ors.Fields("WO_Number").Value) Then
                            .Fields("WO_Number").Value = ors.Fields("WO_Number").Value
                        End If

                        If Not IsDBNull(ors.Fields("Check_Type").Value) Then
                            ' "D" checks get the same Type as "O" but also force PostStatus to 2,
                            ' overriding whatever the Post_status mapping above set; "P" maps to
                            ' 3, and every other code falls back to 4.
                            Select Case ors.Fields("Check_Type").Value
                                Case "O"
                                    .Fields("Type").Value = 4
                                Case "D"
                                    .Fields("Type").Value = 4
                                    .Fields("PostStatus").Value = 2
                                Case "P"
                                    .Fields("Type").Value = 3
                                Case Else
                                    .Fields("Type").Value = 4   ' set the defauly to General.   IF A CHECK IS CREATED IN THE PROPERTY ... BELONGS TO THAT PROPERTY/OR GENERAL
                            End Select
                            .Fields("WO_Number").Value = ors.Fields("WO_Number").Value
                        End If

                        ' Item_Number keeps the source slot, so a check with only Amt1 and Amt3
                        ' filled gets items numbered 1 and 3 while Item_count becomes 2.
                        For int_n = 1 To 9

                            If Not IsDBNull(ors.Fields("Amt" & int_n.ToString).Value) Then
                                If ors.Fields("Amt" & int_n.ToString).Value <> 0 Then
                                    With naprs
                                        .AddNew()

                                        .Fields("ID").Value = "{guid {" & System.Guid.NewGuid.ToString & "}}"

                                        .Fields("Check_ID").Value = "{guid {" & bguid.ToString & "}}"

                                        .Fields("Item_Number").Value = int_n
                                        .Fields("Group_Id").Value = "{guid {" & char_guid.ToString & "}}"



                                        '-> Now with a poperty  ... only the property data will be passed. Unit ID cannot be used to group back to property
                                        If Not IsDBNull(ors.Fields("prop" & int_n.ToString()).Value) Then
                                            ' The property code is scoped by prefixing the group
                                            ' ID, e.g. group "A1" and prop "07" look up "A107".
                                            p_guid = GetID(CStr(ors.Fields("Grp_ID").Value & ors.Fields("prop" & int_n.ToString()).Value), "Property")
                                            .Fields("Property_ID").Value = "{guid {" & p_guid.ToString & "}}"
                                            .Fields("Property_Name").Value = FindPropertyname(newdb, p_guid.ToString)
                                        End If

                                        If Not IsDBNull(ors.Fields("Acct" & int_n.ToString()).Value) Then
                                            ' Val keeps only the leading numeric part of the
                                            ' account text and yields 0 when there is none.
                                            .Fields("Account").Value = Val(ors.Fields("Acct" & int_n.ToString()).Value)
                                        End If


                                        If Not IsDBNull(ors.Fields("Amt" & int_n.ToString()).Value) Then
                                            .Fields("Amt").Value = ors.Fields("Amt" & int_n.ToString()).Value
                                        End If

                                        If Not IsDBNull(ors.Fields("Desc" & int_n.ToString()).Value) Then
                                            .Fields("Description").Value = ors.Fields("Desc" & int_n.ToString()).Value
                                        End If

                                        If Not IsDBNull(ors.Fields("Amt" & int_n.ToString()).Value) Then
                                            ' The parent row's Cash_Account is set above and not
                                            ' saved until after this loop, so items copy the value
                                            ' pending in the open AddNew buffer.
                                            .Fields("Cash_Account").Value = nrs.Fields("Cash_Account").Value
                                        End If

                                        If Not IsDBNull(ors.Fields("Unit" & int_n.ToString()).Value) Then
                                            Dim pu_guid As String
                                            ' A unit key is the group, property and unit codes
                                            ' joined, so the same unit number under another
                                            ' property maps to a different GUID.
                                            pu_guid = ors.Fields("Grp_ID").Value & ors.Fields("Prop" & int_n.ToString).Value & ors.Fields("Unit" & int_n.ToString).Value
                                            .Fields("Unit_ID").Value = "{guid {" & GetID(pu_guid, "Unit").ToString() & "}}"
                                            .Fields("Unit_nbr").Value = ors.Fields("unit" & int_n.ToString).Value
                                        End If

                                        If Not IsDBNull(ors.Fields("WO_Number").Value) Then
                                            .Fields("WO_Number").Value = ors.Fields("WO_Number").Value
                                        End If

                                        If Not IsDBNull(ors.Fields("Check_Nbr").Value) Then
                                            .Fields("Check_Nbr").Value = ors.Fields("Check_Nbr").Value
                                        End If
                                        ' Items get a full timestamp, while the parent check at
                                        ' the end gets the date only.
                                        .Fields("Date_Update").Value = Now
                                        .Fields("Updated_by").Value = gUser.Name
                                        .Update()
                                        int_count = int_count + 1
                                    End With
                                End If
                            End If

                        Next int_n

                        ' The count of items actually written is stored on the parent just before
                        ' it is saved, after all its items.
                        .Fields("Item_count").Value = int_count
                        .Fields("Date_Update").Value = CDate(Now.ToShortDateString())
                        .Fields("Updated_by").Value = gUser.Name
                        .Update()
                    End With
                End If
            Catch ex As Exception
                ' The error is reported and swallowed, so the loop carries on with the progress
                ' update and the next source row.
                HandleError(ex)
            End Try
            fPercent = fPercent + fStep
            frmImport.UpdateStep(fPercent)
            ors.MoveNext()
        Loop

        ' All three recordsets are closed and released whether or not any rows were imported.
        nrs.Close()
        naprs.Close()
        ors.Close()

        nrs = Nothing
        naprs = Nothing
        ors = Nothing

        Return True

    End Function
#End Region

End Module
