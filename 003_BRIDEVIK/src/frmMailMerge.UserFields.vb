' Adds user-defined fields from the Userfields table to mail merge data, and builds a row filter
' from the merge grids. AddUserFields appends one column per field title to a DAO table
' definition, and AddUserData then copies a record's stored values into those columns on the
' current recordset row. The two methods are linked only by the "UserFields_" prefix placed on
' each title, so a column must already exist before AddUserData writes to it, or the write fails
' silently inside its Try. BuildFilter turns the selected rows of a vendor, tenant, owner or
' property grid into an OR-joined condition string.
Partial Public Class frmMailMerge
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Although named for a radio button, this handler is wired to btnProp and only re-runs
    ''' SelectOption.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProp.CheckedChanged
        SelectOption()
    End Sub

    Private Sub AddUserFields(ByRef td As DAO.TableDef, ByRef db As DAO.Database, ByVal strType As String)
        Dim rsUser As DAO.Recordset
        Dim sql As String
        Dim strTitle As String
        Dim lngSpace, i As Integer
        Dim bFound As Boolean
        Dim f As DAO.DataTypeEnum
        sql = ""
        Select Case strType
            Case "Tenant"
                ' Each query selects rows flagged for the entity type and not tied to one specific
                ' record; "Lease" adds no columns at all.
                sql = "select * from Userfields where tenant =true and isnull(tenant_ID) "
            Case "Vendor"
                sql = "select * from Userfields where Vendor =true and isnull(Vendor_ID)"
            Case "Owner"
                sql = "select * from Userfields where Owner =true and isnull(Owner_ID)"
            Case "Property"
                sql = "select * from Userfields where Property =true and Property_ID = Group_ID"
            Case "Lease"
                Exit Sub
        End Select

        rsUser = db.OpenRecordset(sql)
        If rsUser.RecordCount > 0 Then
            rsUser.MoveFirst()
            Do Until rsUser.EOF
                If Not IsDBNull(rsUser.Fields("User_Format").Value) Then
                    strTitle = rsUser.Fields("User_Title").Value
                    ' Currency, Number and Date fields get size 16, while Text and any
                    ' unrecognised format become 120-character text fields.
                    lngSpace = 16
                    Select Case rsUser.Fields("User_Format").Value
                        Case "Text"
                            f = DAO.DataTypeEnum.dbText
                            lngSpace = 120
                        Case "Currency"
                            f = DAO.DataTypeEnum.dbCurrency
                        Case "Number"
                            f = DAO.DataTypeEnum.dbLong
                        Case "Date"
                            f = DAO.DataTypeEnum.dbDate
                        Case Else
                            f = DAO.DataTypeEnum.dbText
                            lngSpace = 120
                    End Select
                    ' Rows with an empty title add no column.
                    If strTitle > "" Then
                        bFound = False
                        strTitle = "UserFields_" & strTitle
                        ' DAO does not allow two fields with the same name, so existing fields are
                        ' scanned first. If two rows share a title, such as a Text "Color" and
                        ' then a Date "Color", only the first creates "UserFields_Color", and it
                        ' stays a text field.
                        For i = 0 To td.Fields.Count - 1
                            If td.Fields(i).Name = strTitle Then
                                bFound = True
                                Exit For
                            End If
                        Next

                        If Not bFound Then
                            td.Fields.Append(td.CreateField(strTitle, f, lngSpace))
                        End If
                    End If
                End If
                rsUser.MoveNext()
            Loop
        End If
        rsUser.Close()
        rsUser = Nothing
    End Sub
    Public Sub AddUserData(ByRef nrs As DAO.Recordset, ByRef db As DAO.Database, ByVal strType As String, ByVal ID As String)
        Dim rsUser As DAO.Recordset
        Dim sql As String
        Dim strTitle As String
        Dim key As String

        sql = ""
        Select Case strType
            Case "Tenant"
                sql = "select * from Userfields where tenant = true"
                key = "Tenant_ID"
            Case "Vendor"
                sql = "select * from Userfields where Vendor=true"
                key = "Vendor_ID"
            Case "Owner"
                sql = "select * from Userfields where Owner=true"
                key = "Owner_ID"
            Case "Property"
                sql = "select * from Userfields where Property=true"
                key = "Property_ID"
        End Select

        rsUser = db.OpenRecordset(sql)
        If rsUser.RecordCount > 0 Then
            rsUser.MoveFirst()
            Do Until rsUser.EOF
                ' This is a substring test, so an ID of "1" also matches key values "12" and "21".
                If rsUser.Fields(key).Value.ToString.Contains(ID) Then
                    If Not IsNothing(rsUser.Fields("Value").Value) Then
                        If Not IsDBNull(rsUser.Fields("Value").Value) Then
                            strTitle = "UserFields_" & rsUser.Fields("User_Title").Value
                            ' A missing column or an incompatible value raises an error that is
                            ' swallowed, so that value is skipped and the loop goes on.
                            Try
                                nrs.Fields(strTitle).Value = rsUser.Fields("Value").Value
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End If
                rsUser.MoveNext()
            Loop
        End If
        rsUser.Close()
        rsUser = Nothing
    End Sub

    Public Function BuildFilter(ByRef dg As DataGridView) As String
        Dim filteronid As String
        Dim id As String
        ' The grid name chooses both the SQL column to filter on and the grid cell that holds each
        ' row's ID.
        Select Case dg.Name.ToUpper
            Case "DGVENDOR"
                filteronid = "Vendor.ID"
                id = "IDV"
            Case "DGTENANT"
                filteronid = "Tenant.ID"
                id = "IDT"
            Case "DGOWNER"
                filteronid = "Owner_Property.ID"
                id = "IDO"
            Case "DGPROP"
                filteronid = "Property.ID"
                id = "IDP"

        End Select

        Dim filter As String = ""
        For Each row As System.Windows.Forms.DataGridViewRow In dg.Rows
            ' A row counts as selected when its first cell is True or has no value.
            If row.Cells.Item(0).Value = True Or row.Cells.Item(0).Value Is Nothing Then
                If filter.Trim.Length > 0 Then
                    filter &= "or "
                End If
                If dg.Name.ToUpper = "DGOWNER" Then
                    ' Owner IDs are written without quotes; other IDs are quoted, with embedded
                    ' quotes doubled. For example, tenant rows "A1" and "O'B" give "Tenant.ID='A1'
                    ' or Tenant.ID='O''B' ".
                    filter &= filteronid & "=" & row.Cells(id).Value.ToString & " "
                Else
                    filter &= filteronid & "='" & row.Cells(id).Value.ToString.Replace("'", "''") & "' "
                End If

            End If
        Next
        ' If no rows are selected, an empty string is returned.
        Return filter
    End Function

End Class
