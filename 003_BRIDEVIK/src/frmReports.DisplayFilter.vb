' Builds a row-filter expression from the property selector and applies it, with sort orders, to
' the binding sources behind the currently named report. A first pass maps the report name to the
' group and property column names. A second pass turns the selector's mode into a filter string
' using those names. A last pass picks the binding sources for that report, sets their sort and
' assigns the filter. ReportName, UsrPropSelect1, guPropertyID and cmbSortField are all read here,
' so they must hold the user's choices before this runs.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call again whenever the report or the selection changes, because every filter is rebuilt
    ''' from scratch each time.
    ''' </summary>
    Public Sub SetDisplayFilter()

        Dim GroupField As String
        Dim PropField As String
        Dim strWhere As String = ""

        'If the user selected to include all properties in the group, the grouped records get displayed.
        'Otherwise, the grid return records according to the group and individual properties in the group selected.

        Dim G As Guid = UsrPropSelect1.Group
        Dim P As String
        Dim S As String
        Dim i2 As Integer
        Dim J As String
        Dim X As String

        ' Only the column names matter for the filter; a report not listed here leaves both names
        ' empty, so any filter built below starts with a bare operator.
        Select Case ReportName.Trim

            Case "All Charges", "One Time Charges", "Charges to be Posted", "Charges by Account"

                J = "Tcharge"
                GroupField = "group_ID"
                PropField = "Property_ID"

            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts", "Receipt", "Receipts Breakdown"

                J = "Receipts"
                GroupField = "group_ID"
                PropField = "Property_ID"

            Case "Tracking History", "Tracking Details", "Tracking Summary"

                J = "Violations"
                GroupField = "group_ID"
                PropField = "Property_ID"

            Case "Vendor Ledger", "Vendor Labels"

                J = "Vendor"
                GroupField = "group_ID"
                PropField = "Property_ID"

            Case "Tenant List", "Tenant Labels", "Directory", "Member List", "Member Labels", "Rent Roll", _
                 "Rent Recap", "Rent Increases", "Rent Detail", "Rent Summary", "Security Deposits", _
                 "Lease Expiration", "Billing", "Billing Register", "Billing Summary", "Comments", "Coupon Books", _
                 "Occupant Status", "Delinquent Tenants", "Delinquent Members", "Tenant Ledger", _
                 "Unit/Tenant CAM Detail", "Unit/Tenant CAM Summary", "Assessment Roll", "Assessment Recap", _
                 "Assessment Increases", "Assessment Detail", "Assessment Summary", "Member Ledger", "Details"

                J = "Tenant"
                GroupField = "group_ID"
                PropField = "Property_ID"

            Case "Property List"

                ' Property rows are the properties themselves, so their own ID column stands in
                ' for the property column.
                J = "Property"
                GroupField = "Group_ID"
                PropField = "ID"

            Case "Unit List", "Income Per Unit"

                J = "Unit"
                GroupField = "Group_ID"
                PropField = "Property_ID"

            Case "Owner Labels"

                J = "Owner_Property"
                GroupField = "Group_ID"
                PropField = "Property_ID"

            Case "Owner List"

                J = "Owner"
                GroupField = "Group_ID"
                PropField = "Property_ID"

        End Select

        ' Index 0 filters by the selected group, index 1 by the current property in guPropertyID,
        ' index 2 by the properties ticked in the selector, and index 3 normally applies no
        ' filter.
        Select Case UsrPropSelect1.ComboBox1.SelectedIndex

            Case 0

                strWhere = GroupField & " = '" & G.ToString & "'"

            Case 1

                strWhere = PropField & " = '" & guPropertyID.ToString & "'"

            Case 2

                strWhere = PropField & " = '" & guPropertyID.ToString & "'"

                S = ""
                i2 = 0
                ' Builds an OR chain, e.g. Props {a, b} gives "Property_ID ='a' or Property_ID
                ' ='b'"; with no ticked properties the result is empty and the sources show every
                ' row.
                For Each P In UsrPropSelect1.Props
                    ' The separator goes only between terms, never before the first.
                    If i2 > 0 Then S &= " or "
                    S &= PropField & " ='" & P & "'"
                    i2 += 1
                Next

                strWhere = S

            Case 3

                strWhere = ""
                ' For vendor labels, "all" still drops rows whose property column holds the empty
                ' Guid.
                If ReportName.Trim = "Vendor Labels" Then strWhere = "not " & PropField & " = '" & Guid.Empty.ToString & "'"

        End Select

        ' Most reports feed two binding sources, sorted in opposite directions on the same column,
        ' and both receive the same filter so they list the same rows.
        Select Case ReportName.Trim

            Case "All Charges", "One Time Charges", "Charges to be Posted", "Charges by Account"

                TChargeBindingSource1.Sort = "Tenant_Name Desc"
                TChargeBindingSource2.Sort = "Tenant_Name Asc"
                TChargeBindingSource1.Filter = strWhere
                TChargeBindingSource2.Filter = strWhere

            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts", "Receipt", "Receipts Breakdown"

                ReceiptsBindingSource1.Sort = "Tenant_Name Desc"
                ReceiptsBindingSource2.Sort = "Tenant_Name Asc"
                ReceiptsBindingSource1.Filter = strWhere
                ReceiptsBindingSource2.Filter = strWhere

            Case "Tracking History", "Tracking Details", "Tracking Summary"

                ' The sort column follows the sort combo's text rather than the report name.
                Select Case cmbSortField.Text
                    Case "Name" : X = "TENANT"
                    Case "Unit Number" : X = "Unit_Nbr"
                    Case "Item Number" : X = "VIOLATION_ID"
                    Case "Item Title" : X = "TITLE"
                End Select

                VIOLATIONSBindingSource.Sort = X & " Asc"
                VIOLATIONSBindingSource2.Sort = X & " Asc"
                VIOLATIONSBindingSource.Filter = strWhere
                VIOLATIONSBindingSource2.Filter = strWhere

            Case "Vendor Labels"

                ' Status 1 rows follow the property selection, status 0 rows follow the group, and
                ' status -1 rows always pass; e.g. selection "Property_ID = 'p'" becomes
                ' "((Property_ID = 'p') and status=1) or (group_ID = 'g' and status=0) or (status
                ' = -1)", and an empty selection keeps every status 1 row.
                strWhere = "(" & If(strWhere = "", "status=1", "(" & strWhere & ") and status=1") & ") or (" & GroupField & " = '" & G.ToString & "' and status=0) or (status = -1)"

                VendorBindingSource.Sort = "Vendor_Name DESC"
                VendorBindingSource2.Sort = "Vendor_Name ASC"
                VendorBindingSource.Filter = strWhere
                VendorBindingSource2.Filter = strWhere

            Case "Tenant List", "Tenant Labels", "Directory", "Member List", "Member Labels", "Rent Roll", _
                 "Rent Recap", "Rent Increases", "Rent Detail", "Rent Summary", "Security Deposits", _
                 "Lease Expiration", "Billing", "Billing Register", "Billing Summary", "Comments", "Coupon Books", _
                 "Occupant Status", "Delinquent Tenants", "Delinquent Members", "Tenant Ledger", _
                 "Unit/Tenant CAM Detail", "Unit/Tenant CAM Summary", "Assessment Roll", "Assessment Recap", _
                 "Assessment Increases", "Assessment Detail", "Assessment Summary", "Member Ledger"

                ' Tenant-based reports only get a filter, so whatever sort those sources already
                ' have is left in place.
                TenantBindingSource.Filter = strWhere
                TenantBindingSource2.Filter = strWhere

            Case "Owner Labels"

                Owner_PropertyBindingSource.Sort = "Owner_Name DESC"
                Owner_PropertyBindingSource2.Sort = "Owner_Name ASC"
                Owner_PropertyBindingSource.Filter = strWhere
                Owner_PropertyBindingSource2.Filter = strWhere

            Case "Vendor Ledger"

                VendorBindingSource.Sort = "Vendor_Name DESC"
                VendorBindingSource2.Sort = "Vendor_Name ASC"
                VendorBindingSource.Filter = strWhere
                VendorBindingSource2.Filter = strWhere

            Case "Property List"

                ' The filter here uses the ID column chosen for this report, not Property_ID.
                PropertyBindingSource.Filter = strWhere

            Case "Unit List", "Income Per Unit"

                UnitBindingSource.Filter = strWhere

            Case "Owner List"

                ' The owner list is filtered through the owner-property source on its Property_ID
                ' column, with no sort set.
                Owner_PropertyBindingSource.Filter = strWhere

        End Select

    End Sub

End Class
