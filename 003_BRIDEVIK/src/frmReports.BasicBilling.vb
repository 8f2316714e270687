' Copies one tenant's billing details into the current row of a working recordset, so a report can
' later print that row as a bill. The caller passes four recordsets: tenant, property and
' alternate-address rows are only read, and only tblworking is written. The form's state steers
' what gets copied: ReportName, the rbLastname option and TextBox3, plus the global gPostingDate.
' The caller must position the tenant, property and alternate rows on matching records and put
' tblworking into add or edit mode beforehand, because this method never calls Update.
Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmReports


#Region "Objects Level Variables"
#End Region

    ''' <summary>
    ''' Fills one working row field by field; most fields are written only when the source value is
    ''' not DBNull, so those targets keep whatever the row already held.
    ''' </summary>
    Public Sub BasicBilling(ByRef tblworking As DAO.Recordset, _
       ByRef tblTenant As DAO.Recordset, _
       ByRef tblalt As DAO.Recordset, _
       ByRef tblProperty As DAO.Recordset)

        Dim memberName, altName As String

        With tblworking

            ' The Contains test is case-sensitive. "Detail" reports take the property's own street
            ' address, and Mgmt_Name is not set on this path; all other reports copy the
            ' property's Mgmt_* fields, including name and phone.
            If ReportName.Contains("Detail") = True Then
                If Not IsDBNull(tblProperty.Fields("Address_1").Value) Then .Fields("Mgmt_Address").Value = tblProperty.Fields("Address_1").Value
                ' Mgmt_City receives a whole city line: City "Springfield " with State "il" and
                ' Zip "62701" gives "Springfield, IL 62701". Only City is checked for null here.
                If Not IsDBNull(tblProperty.Fields("City").Value) Then .Fields("Mgmt_City").Value = tblProperty.Fields("City").Value.ToString.Trim + ", " + tblProperty.Fields("State").Value.ToString.ToUpper + " " & tblProperty.Fields("Zip_Code").Value
                If Not IsDBNull(tblProperty.Fields("State").Value) Then .Fields("Mgmt_State").Value = tblProperty.Fields("State").Value
                If Not IsDBNull(tblProperty.Fields("Zip_Code").Value) Then .Fields("Mgmt_Zip").Value = tblProperty.Fields("Zip_Code").Value
            Else
                If Not IsDBNull(tblProperty.Fields("Mgmt_Name").Value) Then .Fields("Mgmt_Name").Value = tblProperty.Fields("Mgmt_Name").Value
                If Not IsDBNull(tblProperty.Fields("Mgmt_Address").Value) Then .Fields("Mgmt_Address").Value = tblProperty.Fields("Mgmt_Address").Value
                If Not IsDBNull(tblProperty.Fields("Mgmt_City").Value) Then .Fields("Mgmt_City").Value = tblProperty.Fields("Mgmt_City").Value
                If Not IsDBNull(tblProperty.Fields("Mgmt_State").Value) Then .Fields("Mgmt_State").Value = tblProperty.Fields("Mgmt_State").Value
                If Not IsDBNull(tblProperty.Fields("Mgmt_Zip").Value) Then .Fields("Mgmt_Zip").Value = tblProperty.Fields("Mgmt_Zip").Value
                If Not IsDBNull(tblProperty.Fields("Mgmt_Phone").Value) Then .Fields("Mgmt_Phone").Value = tblProperty.Fields("Mgmt_Phone").Value
            End If

            ' Select_Date is always stamped, whatever the report type.
            .Fields("Select_Date").Value = gPostingDate

            ' Only the day of the month is kept; a next-due date on the 15th stores 15.
            If Not IsDBNull(tblTenant.Fields("Date_Next_Due").Value) Then .Fields("DayDue").Value = CDate(tblTenant.Fields("Date_Next_Due").Value).Day
            If Not IsDBNull(tblTenant.Fields("Unit_Nbr").Value) Then .Fields("Unit_nbr").Value = tblTenant.Fields("Unit_Nbr").Value

            ' With the last-name option selected, the stored Displayname is used as is; otherwise
            ' the name is assembled from its parts.
            If rbLastname.Checked = True Then
                .Fields("Name").Value = tblTenant.Fields("Displayname").Value
            Else
                memberName = ""
                altName = ""
                ' Each part is added only when present, and separators come before MI, Surname and
                ' Complement; Title "Dr", First_name "Jo", Surname "Roe" gives "Dr Jo Roe".
                If Not IsDBNull(tblTenant.Fields("Title").Value) Then memberName = tblTenant.Fields("Title").Value.ToString.Trim + " "
                If Not IsDBNull(tblTenant.Fields("First_name").Value) Then memberName = memberName + tblTenant.Fields("First_name").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("MI").Value) Then memberName = memberName + " " + tblTenant.Fields("MI").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("Surname").Value) Then memberName = memberName + " " + tblTenant.Fields("Surname").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("Complement").Value) Then memberName = memberName + " " + tblTenant.Fields("Complement").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("Title2").Value) Then altName = tblTenant.Fields("Title2").Value.ToString.Trim + " "
                If Not IsDBNull(tblTenant.Fields("First_name2").Value) Then altName = altName + tblTenant.Fields("First_name2").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("MI2").Value) Then altName = altName + " " + tblTenant.Fields("MI2").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("Surname2").Value) Then altName = altName + " " + tblTenant.Fields("Surname2").Value.ToString.Trim
                If Not IsDBNull(tblTenant.Fields("Complement2").Value) Then altName = altName + " " + tblTenant.Fields("Complement2").Value.ToString.Trim

                ' Trimming means an alternate name made only of spaces is dropped, giving "Dr Jo
                ' Roe and/or Mr Al Roe" only when a second name really exists.
                If altName.Trim.Length > 0 Then
                    .Fields("Name").Value = memberName + " and/or " + altName
                Else
                    .Fields("Name").Value = memberName
                End If
            End If

            ' Unless Use_Alternate is True, the mailing address comes from the tenant row itself.
            If Not tblTenant.Fields("Use_Alternate").Value = True Then
                If Not IsDBNull(tblTenant.Fields("Address").Value) Then
                    ' With PrintUnit set, the unit is appended, so "12 Main St" and unit "4B"
                    ' become "12 Main St - 4B".
                    If tblTenant.Fields("PrintUnit").Value = True Then
                        .Fields("Address").Value = tblTenant.Fields("Address").Value & " - " & tblTenant.Fields("Unit_Nbr").Value
                    Else
                        .Fields("Address").Value = tblTenant.Fields("Address").Value
                    End If
                End If
                If Not IsDBNull(tblTenant.Fields("Address2").Value) Then .Fields("Address2").Value = tblTenant.Fields("Address2").Value
                If Not IsDBNull(tblTenant.Fields("City").Value) Then .Fields("City").Value = tblTenant.Fields("City").Value
                If Not IsDBNull(tblTenant.Fields("State").Value) Then .Fields("State").Value = tblTenant.Fields("State").Value
                If Not IsDBNull(tblTenant.Fields("Zip_Code").Value) Then .Fields("Zip_Code").Value = tblTenant.Fields("Zip_Code").Value
            Else
                ' With no alternate records, the address fields are left unset. When the alternate
                ' row has a Name, it overrides the name built above.
                If tblalt.RecordCount <> 0 Then
                    If Not IsDBNull(tblalt.Fields("Name").Value) Then .Fields("Name").Value = tblalt.Fields("Name").Value
                    If Not IsDBNull(tblalt.Fields("Address").Value) Then
                        If tblTenant.Fields("PrintUnit").Value = True Then
                            ' The unit suffix still comes from the tenant row, not the alternate
                            ' one.
                            .Fields("Address").Value = tblalt.Fields("Address").Value & " - " & tblTenant.Fields("Unit_Nbr").Value
                        Else
                            .Fields("Address").Value = tblalt.Fields("Address").Value
                        End If
                    End If
                    If Not IsDBNull(tblalt.Fields("Address2").Value) Then .Fields("Address2").Value = tblalt.Fields("Address2").Value
                    If Not IsDBNull(tblalt.Fields("City").Value) Then .Fields("City").Value = tblalt.Fields("City").Value
                    If Not IsDBNull(tblalt.Fields("State").Value) Then .Fields("State").Value = tblalt.Fields("State").Value
                    If Not IsDBNull(tblalt.Fields("Zip_Code").Value) Then .Fields("Zip_Code").Value = tblalt.Fields("Zip_Code").Value
                End If
            End If


            If Not IsDBNull(tblTenant.Fields("Phone_nbr").Value) Then .Fields("Phone").Value = tblTenant.Fields("Phone_nbr").Value
            ' Detail reports print their own report name as the message. Other reports use
            ' TextBox3 only when it is non-empty, and otherwise leave Message as it was.
            If ReportName.Contains("Detail") = True Then
                .Fields("Message").Value = ReportName
            Else
                If TextBox3.Text > "" Then
                    .Fields("Message").Value = TextBox3.Text
                End If
            End If

            ' Tenant_ID and ShowProperty are copied without a DBNull check, unlike the fields
            ' above.
            .Fields("Tenant_ID").Value = tblTenant.Fields("LegacyID").Value
            .Fields("ShowProperty").Value = tblTenant.Fields("PrintProperty").Value
        End With

    End Sub

   
End Class
