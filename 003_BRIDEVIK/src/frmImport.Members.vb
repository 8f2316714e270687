''' <summary>The 2007 import's owners and vendors.</summary>
Partial Public Class frmImport

    ''' <summary>
    ''' Copies each row of the first of the old tables found into newTable, field by field where the
    ''' names agree; each row gets a new ID, recorded against its old key (KeyColumns: the first of
    ''' them the old table has) for the later steps, and the checkbook its old Grp_ID maps to.
    ''' Returns the new rows' IDs with their checkbooks; Nothing when the old database has no such
    ''' table.
    ''' </summary>
    Private Function AppendByName(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database, ByVal OldTables() As String, ByVal newTable As String, _
                                  ByVal Type As String, ByVal KeyColumns() As String) As List(Of Guid())
        Dim sOld As String = ""
        For Each td As DAO.TableDef In srcdb.TableDefs
            If sOld = "" AndAlso Array.IndexOf(OldTables, td.Name.ToUpper) >= 0 Then sOld = td.Name
        Next
        If sOld = "" Then Return Nothing
        Dim added As New List(Of Guid())
        Dim src As DAO.Recordset = srcdb.OpenRecordset(sOld)
        Dim dst As DAO.Recordset = newdb.OpenRecordset(newTable)
        Dim names As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each f As DAO.Field In dst.Fields
            names(f.Name) = f.Name
        Next
        Dim srcNames As New List(Of String)
        For Each f As DAO.Field In src.Fields
            srcNames.Add(f.Name.ToUpper)
        Next
        Dim sKey As String = ""
        For Each s As String In KeyColumns
            If sKey = "" AndAlso srcNames.Contains(s.ToUpper) Then sKey = s
        Next
        Dim dStep As Double = 100
        If src.RecordCount > 0 Then
            src.MoveLast()
            src.MoveFirst()
            dStep = 100 / src.RecordCount
        End If
        UpdateStep(0)
        Dim dValue As Double = 0
        Do Until src.EOF
            Dim gid As Guid = Guid.NewGuid
            Dim gGroup As Guid = Guid.Empty
            If srcNames.Contains("GRP_ID") AndAlso Not IsDBNull(src.Fields("Grp_ID").Value) Then gGroup = GetID(CStr(src.Fields("Grp_ID").Value), "Checkbook")
            If sKey > "" AndAlso Not IsDBNull(src.Fields(sKey).Value) Then AddID(src.Fields(sKey).Value.ToString.ToUpper.Trim, gid, Type)
            dst.AddNew()
            For Each f As DAO.Field In src.Fields
                Select Case f.Name.ToUpper
                    Case "ID", "GROUP_ID", "PROPERTY_ID", "DATE_UPDATE", "UPDATED_BY"
                    Case Else
                        If names.ContainsKey(f.Name) AndAlso Not IsDBNull(f.Value) Then
                            Try
                                dst.Fields(names(f.Name)).Value = f.Value
                            Catch ex As Exception
                                ' A value the new column cannot hold is left out.
                            End Try
                        End If
                End Select
            Next
            dst.Fields("ID").Value = "{guid {" & gid.ToString & "}}"
            dst.Fields("Group_Id").Value = "{guid {" & gGroup.ToString & "}}"
            dst.Fields("Date_Update").Value = Now
            dst.Fields("Updated_by").Value = gUser.Name
            dst.Update()
            added.Add(New Guid() {gid, gGroup})
            dValue += dStep
            UpdateStep(Math.Min(100, dValue))
            src.MoveNext()
        Loop
        src.Close()
        dst.Close()
        UpdateStep(100)
        Return added
    End Function

    ''' <summary>Imports the old database's owners.</summary>
    Public Function AppendOwners(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        AppendByName(srcdb, newdb, New String() {"OWNER", "OWNERS"}, "Owner", "Owner", New String() {"Owner_ID", "Owner_Nbr", "ID"})
        Return True
    End Function

    ''' <summary>
    ''' Imports the old database's vendors; each gets its year-to-date record in its checkbook, or in
    ''' every checkbook when it belongs to none.
    ''' </summary>
    Public Function AppendVendors(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database) As Boolean
        Dim added As List(Of Guid()) = AppendByName(srcdb, newdb, New String() {"VENDOR", "VENDORS"}, "Vendor", "Vendor", New String() {"Vendor_ID", "ID"})
        If added Is Nothing Then Return True
        Dim books As New List(Of Guid)
        Dim rs As DAO.Recordset = newdb.OpenRecordset("CheckBook")
        Do While Not rs.EOF
            books.Add(ToGuid(rs.Fields("ID").Value))
            rs.MoveNext()
        Loop
        rs.Close()
        Dim rsYTD As DAO.Recordset = newdb.OpenRecordset("VendorYTD")
        For Each v As Guid() In added
            For Each gID As Guid In books
                If v(1) <> Guid.Empty And v(1) <> gID Then Continue For
                rsYTD.AddNew()
                rsYTD.Fields("Group_Id").Value = "{guid {" & gID.ToString & "}}"
                rsYTD.Fields("Vendor_Id").Value = "{guid {" & v(0).ToString & "}}"
                rsYTD.Fields("Calendar_YTD_Pmts").Value = 0
                rsYTD.Fields("Fiscal_YTD_Pmts").Value = 0
                rsYTD.Fields("Previous_FiscalYTD").Value = 0
                rsYTD.Fields("Previous_CalendarYTD").Value = 0
                rsYTD.Fields("Calendar_Year").Value = gPostingDate.Year
                rsYTD.Fields("Date_Update").Value = Now
                rsYTD.Fields("Updated_by").Value = gUser.Name
                rsYTD.Update()
            Next
        Next
        rsYTD.Close()
        Return True
    End Function

End Class
