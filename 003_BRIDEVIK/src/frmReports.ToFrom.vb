' Sets up the "From" and "To" range combo boxes on the report form to match the chosen report,
' sort field and limit mode. Each report group binds the two combos to two separate binding
' sources over the same kind of records, so each combo keeps its own position and sort. The
' display column follows the sort field. The method then calls SetDisplayFilter, moves each
' non-empty combo to its first item, and sets the enabled state last.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    Public Sub SetToFrom()
        Dim nFrom As Boolean = False
        Dim nTo As Boolean = False

        ' Both sources are cleared first. A report name matching no case below therefore leaves
        ' both combos unbound.
        cmbTo.DataSource = Nothing
        cmbFrom.DataSource = Nothing
        Select Case ReportName.Trim
            Case "Tracking History", "Tracking Details", "Tracking Summary"
                cmbTo.DataSource = VIOLATIONSBindingSource
                cmbFrom.DataSource = VIOLATIONSBindingSource2
                ' If the sort text matches none of these four, each combo keeps whatever
                ' DisplayMember it already had.
                Select Case cmbSortField.Text
                    Case "Name"
                        cmbTo.DisplayMember = "Tenant"
                        cmbFrom.DisplayMember = "Tenant"
                    Case "Unit Number"
                        cmbTo.DisplayMember = "Unit_nbr"
                        cmbFrom.DisplayMember = "Unit_nbr"
                    Case "Item Title"
                        cmbTo.DisplayMember = "Title"
                        cmbFrom.DisplayMember = "Title"
                    Case "Item Number"
                        cmbTo.DisplayMember = "Violation_ID"
                        cmbFrom.DisplayMember = "Violation_ID"

                End Select
            Case "Owner Labels"
                cmbTo.DataSource = Owner_PropertyBindingSource
                cmbFrom.DataSource = Owner_PropertyBindingSource2
                cmbTo.DisplayMember = "Owner_name"
                cmbFrom.DisplayMember = "Owner_name"
            Case "Vendor Ledger", "Vendor Labels"
                cmbTo.DataSource = VendorBindingSource
                cmbFrom.DataSource = VendorBindingSource2
                cmbTo.DisplayMember = "Vendor_name"
                cmbFrom.DisplayMember = "Vendor_name"
            Case "Tenant List", "Tenant Labels", "Directory", _
            "Member List", "Member Labels", _
            "Rent Roll", "Rent Recap", "Rent Increases", "Rent Detail", "Rent Summary", "Security Deposits", "Lease Expiration", _
            "Billing", "Billing Register", "Billing Summary", "Comments", "Coupon Books", "Occupant Status", _
            "Delinquent Tenants", "Tenant Ledger", "Member Ledger", _
            "Unit/Resident CAM Detail", "Unit CAM/Resident Summary", _
            "Assessment Roll", "Assessment Recap", "Assessment Increases", "Assessment Detail", "Assessment Summary", _
            "Billing", "Billing Register", "Billing Summary", _
            "Details"
                cmbTo.DataSource = TenantBindingSource
                cmbFrom.DataSource = TenantBindingSource2
                If cmbSortField.Text = "Unit" Then
                    cmbTo.DisplayMember = "Unit_Nbr"
                    cmbFrom.DisplayMember = "Unit_Nbr"
                    ' The two tenant sources are sorted in opposite directions, so index 0 gives
                    ' the To combo the highest value and the From combo the lowest. For units 101
                    ' to 120, To shows 120 and From shows 101. Only this case sets a sort.
                    TenantBindingSource.Sort = "Unit_Nbr desc"
                    TenantBindingSource2.Sort = "Unit_Nbr Asc"
                Else
                    cmbTo.DisplayMember = "DisplayName"
                    cmbFrom.DisplayMember = "DisplayName"
                    TenantBindingSource.Sort = "DisplayName Desc"
                    TenantBindingSource2.Sort = "DisplayName Asc"
                End If

            ' No sort is set for charges or receipts, so their sources keep whatever order they
            ' already have.
            Case "All Charges", "Charges to be Posted", "One Time Charges", "Charges by Account"
                cmbTo.DataSource = TChargeBindingSource1
                cmbFrom.DataSource = TChargeBindingSource2
                If cmbSortField.Text = "Unit" Then
                    cmbTo.DisplayMember = "Unit_Nbr"
                    cmbFrom.DisplayMember = "Unit_Nbr"
                Else
                    cmbTo.DisplayMember = "Tenant_name"
                    cmbFrom.DisplayMember = "Tenant_name"
                End If
            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts", _
            "Receipt", "Receipts Breakdown"
                cmbTo.DataSource = ReceiptsBindingSource1
                cmbFrom.DataSource = ReceiptsBindingSource2
                If cmbSortField.Text = "Unit" Then
                    cmbTo.DisplayMember = "Unit_Nbr"
                    cmbFrom.DisplayMember = "Unit_Nbr"
                Else
                    cmbTo.DisplayMember = "Tenant_name"
                    cmbFrom.DisplayMember = "Tenant_name"
                End If

        End Select
        ' "All" and any unmatched text leave both flags False, which disables both combos. "One"
        ' enables only To, and "Some" enables both.
        Select Case cmbLimits.Text
            Case "All"
            Case "One"
                nFrom = False
                nTo = True
            Case "Some"
                nFrom = True
                nTo = True
        End Select
        ' SetDisplayFilter runs after binding and before selection, so the first-item selection
        ' uses the list as it stands after that call.
        SetDisplayFilter()
        ' The count check is needed because setting SelectedIndex to 0 on an empty list throws.
        If cmbTo.Items.Count > 0 Then cmbTo.SelectedIndex = 0
        If cmbFrom.Items.Count > 0 Then cmbFrom.SelectedIndex = 0
        ' Disabled combos still keep their binding and first-item selection.
        cmbTo.Enabled = nTo
        cmbFrom.Enabled = nFrom

    End Sub

End Class
