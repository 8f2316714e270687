''' <summary>The options form's user rights and violation event steps.</summary>
Partial Public Class frmOptions

    ''' <summary>
    ''' Users are maintained by an administrator only. A user's rights are set one by one only at
    ''' the custom level; the other levels carry their rights with them.
    ''' </summary>
    Public Sub EnableUser()
        Dim bAdmin As Boolean = gUser.Level = gLevel.Administrator
        EnableNew(bAdmin)
        BindingNavigatorDeleteItem.Enabled = bAdmin
        Dim bCustom As Boolean = False
        If UserBindingSource.Current IsNot Nothing AndAlso Not IsDBNull(UserBindingSource.Current("Level")) Then
            bCustom = CInt(UserBindingSource.Current("Level")) = gLevel.Custom
        End If
        For Each c As Control In New Control() {Access_CheckbookCheckBox, Access_AccountingCheckBox, Access_UnitCheckBox, Access_PropertyCheckBox, _
                Access_OwnerCheckBox, Access_TenantCheckBox, Access_PayablesCheckBox, Access_ReceivablesCheckBox, Access_PostingCheckBox, _
                Access_TicklersCheckBox, Access_OptionsCheckBox, Access_VendorCheckBox, Access_ReportsCheckBox, Access_ToolsCheckBox, _
                Access_ImportCheckBox, Access_WorkOrdersCheckBox, cmbPosting, cmbTicklers, cmbOptions, cmbReports, cmbAccount, cmbProp, cmbCheck, _
                cmbVendors, cmbOwners, cmbTenants, cmbUnits, cmbPayable, cmbReceivables, cmbWorkOrders, Rpt_WorkOrdersCheckBox, Rpt_VendorsCheckBox, _
                Rpt_ReceivablesCheckBox, Rpt_PropertiesCheckBox, Rpt_PayablesCheckBox, Rpt_AccountingCheckBox, Rpt_AdHocCheckBox, _
                Rpt_FinancialCheckBox, Rpt_CustomCheckBox, Rpt_TicklersCheckBox, Rpt_TenantsCheckBox}
            If c IsNot Nothing Then c.Enabled = bAdmin And bCustom
        Next
        UserNameTextBox.Enabled = bAdmin
        cmbUser.Enabled = bAdmin
        cmbStatus.Enabled = bAdmin
        ShowRights()
    End Sub

    ''' <summary>
    ''' Lists the steps of the current violation event: each STEPn (n 0 to 9) that is set, with its
    ''' days, fine, account and letter.
    ''' </summary>
    Public Sub UpdateEvents()
        dgSteps.Rows.Clear()
        If ViolationMasterBindingSource.Current Is Nothing Then Exit Sub
        Dim ev As Object = ViolationMasterBindingSource.Current
        For i As Integer = 0 To 9
            If IsDBNull(ev("STEP" & i)) OrElse ev("STEP" & i).ToString.Trim = "" Then Continue For
            dgSteps.Rows.Add(i + 1, ev("STEP" & i), ev("Days" & i), ev("FINE" & i), ev("Account" & i), ev("Letter" & i))
        Next
    End Sub

End Class
