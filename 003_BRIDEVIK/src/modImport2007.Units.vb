' Copies every row of the source database's Unit table into the new database's Unit table, giving
' each copied unit a freshly generated Guid as its ID. The old 15-byte string key is passed with
' the new Guid to AddID. The group and property keys are turned into Guids through GetID lookups
' under "Checkbook" and "Property". Import progress is reported to frmImport as a running
' percentage while the rows are walked. Null source fields are skipped, so the destination column
' keeps whatever default it has.
Option Explicit On

Imports DAO

Partial Module modImport2007
    ''' <summary>
    ''' Returns True only after every source row has been written and both recordsets closed.
    ''' Nothing here catches errors, so a DAO or lookup failure partway through surfaces to the
    ''' caller as an exception rather than a False result.
    ''' </summary>
    Public Function AppendUnits(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim Success As Boolean = False

        Dim rst2007 As DAO.Recordset
        ' step_size is the percentage each source row adds to the progress bar, and step_cnt is
        ' the running total sent to UpdateStep.
        Dim step_size As Double
        Dim step_cnt As Double

        Dim t_AT As DAO.Recordset
        Dim Table_Name As String

        ' Unit - Units
        ' Grp_Prop_Unit (15-byte string) --> ID (Guid); check modIDConversion
        ' Grp_ID (15-byte string) --> Group_Id (Guid)
        ' Grp_Prop  (15-byte string) --> Property_Id (Guid)
        ' Unit_Nbr (long integer) --> Unit_Nbr (Double)
        ' Size_Sq_Ft (long integer) --> Size_Sq_Ft (Double)
        ' Description (text) --> Description (text)
        ' Available_Date (date) --> Available_Date (date)
        ' Comments (text, 255) --> Comments (text, 255)
        ' Date_Vacated (date/time) --> Date_Vacated (date)
        ' Sec_Dep (text, 255) --> n/a
        ' Potential_Rent (currency) --> Potential_Rent (Double)
        ' lowercase rent_cycle --> n/a
        ' Rent_Percent (double) --> n/a
        ' Picture (OLE Object) --> n/a
        ' sync_id (text, 255) --> n/a
        ' sync_cycle_id (long integer) --> n/a

        Dim gid As Guid
        Dim newfield As String

        ' |
        ' | Units
        ' |

        Table_Name = "Unit"

        ' rst2007 is the destination recordset, filled through AddNew/Update, while t_AT is read
        ' forward as the source.
        rst2007 = newdb.OpenRecordset(Table_Name)
        t_AT = srcdb.OpenRecordset(Table_Name)

        With t_AT
            ' Moving to the last record and back forces DAO to count all rows, so RecordCount is
            ' complete before step_size is derived from it.
            If .RecordCount > 0 Then
                .MoveLast()
                .MoveFirst()
            End If
            frmImport.UpdateStep(0)
            If .RecordCount > 0 Then
                ' With 200 source rows each row adds 100 / 200 = 0.5 to the progress value.
                step_size = 100 / .RecordCount
            Else
                ' An empty table would otherwise divide by zero; the loop below does not run, so
                ' the bar is simply set once.
                step_size = 100
            End If
            step_cnt = step_size
            frmImport.UpdateStep(step_cnt)

            Do Until .EOF
                With rst2007
                    .AddNew()
                    ' A new Guid is made per row, so the source key never survives as the ID.
                    gid = Guid.NewGuid

                    ' The old key is uppercased before it is handed to AddID, so keys differing
                    ' only in letter case map to the same entry.
                    AddID(t_AT("Grp_Prop_Unit").Value.ToString.ToUpper, gid, Table_Name)

                    ' The Guid is written in the "{guid {...}}" text form that Jet accepts for a
                    ' GUID-typed field.
                    .Fields("ID").Value = "{guid {" & gid.ToString & "}}"
                    ' Group_Id and Property_Id are not copied but resolved from the old string
                    ' keys, looked up under the "Checkbook" and "Property" tables respectively.
                    .Fields("Group_Id").Value = "{guid {" & GetID(CStr(t_AT("Grp_ID").Value), "Checkbook").ToString & "}}"
                    .Fields("Property_Id").Value = "{guid {" & GetID(CStr(t_AT("Grp_Prop").Value), "Property").ToString & "}}"

                    ' Next is needed, as list of units can be single "Commercial (single)"
                    If Not IsDBNull(t_AT("Unit_Nbr").Value) Then
                        .Fields("Unit_Nbr").Value = t_AT("Unit_Nbr").Value
                    End If
                    If Not IsDBNull(t_AT("Size_Sq_Ft").Value) Then
                        .Fields("Size_Sq_Ft").Value = t_AT("Size_Sq_Ft").Value
                    End If
                    If Not IsDBNull(t_AT("Description").Value) Then
                        .Fields("Description").Value = t_AT("Description").Value
                    End If
                    If Not IsDBNull(t_AT("Available_Date").Value) Then
                        .Fields("Available_Date").Value = t_AT("Available_Date").Value
                    End If
                    If Not IsDBNull(t_AT("Comments").Value) Then
                        .Fields("Comments").Value = t_AT("Comments").Value
                    End If
                    If Not IsDBNull(t_AT("Status").Value) Then
                        ' Status is uppercased so that "Occupied" and "OCCUPIED" match alike.
                        newfield = t_AT("Status").Value.ToString.ToUpper
                        Select Case newfield
                            ' An occupied unit becomes 1; any other non-null text, such as
                            ' "Vacant", becomes 3, and a null Status leaves the field unset.
                            Case "OCCUPIED"
                                .Fields("Status").Value = 1
                            Case Else
                                .Fields("Status").Value = 3
                        End Select
                    End If
                    If Not IsDBNull(t_AT("Date_Vacated").Value) Then
                        .Fields("Date_Vacated").Value = t_AT("Date_Vacated").Value
                    End If
                    If Not IsDBNull(t_AT("Description").Value) Then
                        .Fields("Description").Value = t_AT("Description").Value
                    End If
                    If Not IsDBNull(t_AT("Potential_Rent").Value) Then
                        ' The source currency value is stored into the Double column listed in the
                        ' mapping above.
                        .Fields("Potential_Rent").Value = t_AT("Potential_Rent").Value
                    End If
                    ' The twelve monthly rent columns are copied one-for-one with the same null
                    ' guard.
                    If Not IsDBNull(t_AT("Rent_Jan").Value) Then
                        .Fields("Rent_Jan").Value = t_AT("Rent_Jan").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Feb").Value) Then
                        .Fields("Rent_Feb").Value = t_AT("Rent_Feb").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Mar").Value) Then
                        .Fields("Rent_Mar").Value = t_AT("Rent_Mar").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Apr").Value) Then
                        .Fields("Rent_Apr").Value = t_AT("Rent_Apr").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_May").Value) Then
                        .Fields("Rent_May").Value = t_AT("Rent_May").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Jun").Value) Then
                        .Fields("Rent_Jun").Value = t_AT("Rent_Jun").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Jul").Value) Then
                        .Fields("Rent_Jul").Value = t_AT("Rent_Jul").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Aug").Value) Then
                        .Fields("Rent_Aug").Value = t_AT("Rent_Aug").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Sep").Value) Then
                        .Fields("Rent_Sep").Value = t_AT("Rent_Sep").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Oct").Value) Then
                        .Fields("Rent_Oct").Value = t_AT("Rent_Oct").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Nov").Value) Then
                        .Fields("Rent_Nov").Value = t_AT("Rent_Nov").Value
                    End If
                    If Not IsDBNull(t_AT("Rent_Dec").Value) Then
                        .Fields("Rent_Dec").Value = t_AT("Rent_Dec").Value
                    End If
                    If Not IsDBNull(t_AT("Bedrooms").Value) Then
                        .Fields("Bedrooms").Value = t_AT("Bedrooms").Value
                    End If
                    If Not IsDBNull(t_AT("Bathrooms").Value) Then
                        .Fields("Bathrooms").Value = t_AT("Bathrooms").Value
                    End If
                    If Not IsDBNull(t_AT("Parking_Spaces").Value) Then
                        .Fields("Parking_Spaces").Value = t_AT("Parking_Spaces").Value
                    End If
                    If Not IsDBNull(t_AT("Garages").Value) Then
                        .Fields("Garages").Value = t_AT("Garages").Value
                    End If
                    If Not IsDBNull(t_AT("Total_rooms").Value) Then
                        .Fields("Total_rooms").Value = t_AT("Total_rooms").Value
                    End If
                    If Not IsDBNull(t_AT("Pets_Allowed").Value) Then
                        ' Only a value equal to "Y" gives True; "N" or any other text gives False.
                        ' The same rule is applied to the four flag fields that follow.
                        .Fields("Pets_Allowed").Value = IIf(t_AT("Pets_Allowed").Value = "Y", True, False)
                    End If
                    If Not IsDBNull(t_AT("ADA_Accessible").Value) Then
                        .Fields("ADA_Accessible").Value = IIf(t_AT("ADA_Accessible").Value = "Y", True, False)
                    End If
                    If Not IsDBNull(t_AT("Elevator").Value) Then
                        .Fields("Elevator").Value = IIf(t_AT("Elevator").Value = "Y", True, False)
                    End If
                    If Not IsDBNull(t_AT("Basement").Value) Then
                        .Fields("Basement").Value = IIf(t_AT("Basement").Value = "Y", True, False)
                    End If
                    If Not IsDBNull(t_AT("Washer_Dryer").Value) Then
                        .Fields("Washer_Dryer").Value = IIf(t_AT("Washer_Dryer").Value = "Y", True, False)
                    End If
                    If Not IsDBNull(t_AT("Floors").Value) Then
                        .Fields("Floors").Value = t_AT("Floors").Value
                    End If
                    If Not IsDBNull(t_AT("EntryLevel").Value) Then
                        .Fields("EntryLevel").Value = t_AT("EntryLevel").Value
                    End If

                    ' Every imported row is stamped with the import time and the current user
                    ' rather than any timestamp from the source.
                    .Fields("Date_Update").Value = Now()
                    .Fields("Updated_by").Value = gUser.Name()

                    ' Update commits the buffered AddNew row; moving on without it would discard
                    ' the new record.
                    .Update()
                End With
                ' This advances the source recordset, since the inner With block refers only to
                ' the destination.
                t_AT.MoveNext()

                ' The increment follows each row, so after the last row the total has grown by one
                ' step beyond the initial step_cnt.
                step_cnt += step_size
                frmImport.UpdateStep(step_cnt)
            Loop
        End With
        ' Both recordsets are closed here and released below.
        rst2007.Close()
        t_AT.Close()

        rst2007 = Nothing
        t_AT = Nothing

        ' Success is set only here, after every row has been processed.
        Success = True

        Return Success
    End Function

End Module
