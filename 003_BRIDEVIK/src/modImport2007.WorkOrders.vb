' Copies each row of the source WorkOrder table into the destination WorkOrder table through two
' DAO recordsets, giving every new row a fresh GUID key and translating the source's group,
' property, unit and vendor keys through GetID. Non-null source columns are copied across, a short
' title is cut from the description, and the text status becomes a number. Each row is stamped
' with the current time and gUser's name before being saved.
Imports DAO

Module modImport2007

    Function AppendWorkOrders(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim rsNew As Recordset, rs As Recordset
        Dim A As Boolean
        Dim status As Integer

        A = False
        rsNew = newdb.OpenRecordset("WorkOrder")
        rs = srcdb.OpenRecordset("WorkOrder")
        ' Visiting the last row makes DAO count the whole table, so the RecordCount test below
        ' sees every record.
        If rs.RecordCount > 0 Then
            Call rs.MoveLast()
            Call rs.MoveFirst()
        End If
        If rs.RecordCount > 0 Then
            Call rs.MoveFirst()
            Do While Not rs.EOF
                With rsNew
                    .AddNew()
                    ' Keys are stored as text in the "{guid {...}}" form, and the foreign keys
                    ' below use the same wrapping so references match.
                    .Fields("ID").Value = "{guid {" & System.Guid.NewGuid().ToString & "}}"
                    If Not IsDBNull(rs.Fields("Grp_ID").Value) Then
                        ' GetID maps the old key to its new ID for the named table; the source
                        ' column Grp_ID lands in Group_ID.
                        .Fields("Group_ID").Value = "{guid {" & GetID(rs.Fields("Grp_ID").Value, "Checkbook").ToString & "}}"
                    End If
                    If Not IsDBNull(rs.Fields("Grp_Prop").Value) Then
                        .Fields("Property_Id").Value = "{guid {" & GetID(rs.Fields("Grp_Prop").Value, "Property").ToString & "}}"
                    End If
                    If Not IsDBNull(rs.Fields("Grp_Prop_Unit").Value) Then
                        .Fields("Unit_ID").Value = "{guid {" & GetID(rs.Fields("Grp_Prop_Unit").Value, "Unit").ToString & "}}"
                    End If
                    If Not IsDBNull(rs.Fields("Vendor_ID").Value) Then
                        ' The vendor key is uppercased and trimmed before lookup, so " abc" and
                        ' "ABC" resolve to the same vendor.
                        .Fields("Vendor_ID").Value = "{guid {" & GetID(rs.Fields("Vendor_ID").Value.ToString.ToUpper.Trim, "Vendor").ToString & "}}"
                    End If
                    If Not IsDBNull(rs.Fields("WO_NBR").Value) Then .Fields("WO_NBR").Value = rs.Fields("WO_NBR").Value()
                    If Not IsDBNull(rs.Fields("Unit_nbr").Value) Then .Fields("Unit_nbr").Value = rs.Fields("Unit_nbr").Value()
                    If Not IsDBNull(rs.Fields("Est_Cost").Value) Then .Fields("Est_Cost").Value = rs.Fields("Est_Cost").Value()
                    If Not IsDBNull(rs.Fields("Act_Comp_Date").Value) Then .Fields("Act_Comp_Date").Value = rs.Fields("Act_Comp_Date").Value()
                    If Not IsDBNull(rs.Fields("Description").Value) Then
                        .Fields("Description").Value = rs.Fields("Description").Value()
                        ' The title stops at the first carriage return, or for longer text at a
                        ' word break near 50 characters. With a 70-character description, no CR
                        ' and a space at position 45, l becomes 45. A CR at position 20 gives 20,
                        ' and Trim drops the CR. Text of 50 characters or fewer is kept whole.
                        Dim des As String = rs.Fields("Description").Value
                        Dim l As Integer = InStr(des, vbCr)
                        If l = 0 Then
                            l = des.Length
                            If l > 50 Then
                                ' InStr is 1-based, so this finds the first space at position 40
                                ' or later; with none, the cut falls at 50.
                                l = InStr(40, des, " ")
                                If l = 0 Then l = 50
                                l = Min(50, l)
                            End If
                        Else
                            l = Min(l, 50)
                        End If
                        des = des.Substring(0, l).Trim
                        .Fields("title").Value = des
                    End If
                    If Not IsDBNull(rs.Fields("Est_Cost").Value) Then .Fields("Est_Cost").Value = rs.Fields("Est_Cost").Value()
                    If Not IsDBNull(rs.Fields("Add_Date").Value) Then .Fields("Add_Date").Value = rs.Fields("Add_Date").Value()
                    If Not IsDBNull(rs.Fields("Est_Comp_Date").Value) Then .Fields("Est_Comp_Date").Value = rs.Fields("Est_Comp_Date").Value()
                    If Not IsDBNull(rs.Fields("Vndr_Invoice").Value) Then .Fields("Vndr_Invoice").Value = rs.Fields("Vndr_Invoice").Value()
                    If Not IsDBNull(rs.Fields("Act_Cost").Value) Then .Fields("Act_Cost").Value = rs.Fields("Act_Cost").Value()
                    If Not IsDBNull(rs.Fields("Check_Amt").Value) Then .Fields("Check_Amt").Value = rs.Fields("Check_Amt").Value()
                    If Not IsDBNull(rs.Fields("Sched_Date").Value) Then .Fields("Sched_Date").Value = rs.Fields("Sched_Date").Value()
                    If Not IsDBNull(rs.Fields("Check_Date_Paid").Value) Then .Fields("Check_Date_Paid").Value = rs.Fields("Check_Date_Paid").Value()
                    If Not IsDBNull(rs.Fields("Check_Nbr").Value) Then .Fields("Check_Nbr").Value = rs.Fields("Check_Nbr").Value()
                    If Not IsDBNull(rs.Fields("GL_Acct").Value) Then .Fields("GL_Account").Value = rs.Fields("GL_Acct").Value()
                    ' Open, any unknown text and a null status all map to 2; Invoiced maps to 1
                    ' and Closed to 0.
                    If Not IsDBNull(rs.Fields("Status").Value) Then
                        Select Case rs.Fields("Status").Value
                            Case "Open" : status = 2
                            Case "Invoiced" : status = 1
                            Case "Closed" : status = 0
                            Case Else : status = 2
                        End Select
                    Else
                        status = 2
                    End If
                    .Fields("Status").Value = status
                    .Fields("Date_Update").Value = Now()
                    .Fields("Updated_by").Value = gUser.Name
                    ' The new row is written only here; without Update the AddNew buffer would be
                    ' discarded on MoveNext.
                    Call .Update(DAO.UpdateCriteriaEnum.dbUpdateRegular, False)
                End With
                rs.MoveNext()
            Loop
        End If
        Call rsNew.Close()
        Call rs.Close()
        rsNew = Nothing
        rs = Nothing
        ' No path sets A to False, so any return value is True; errors surface as exceptions
        ' instead.
        A = True
        Return A
    End Function

End Module
