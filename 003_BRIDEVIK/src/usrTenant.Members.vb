''' <summary>
''' The tenant control's tab pages, insurance fields and ledger buttons as they follow the current
''' tenant and ledger item.
''' </summary>
Partial Public Class usrTenant

    ''' <summary>
    ''' Fits the tab pages to the tenant just loaded: the Loan page shows only for a loan, and the
    ''' Insurance page lists the tenant's own policies.
    ''' </summary>
    Public Sub ChangeTab()
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        Dim bLoan As Boolean = Not IsDBNull(TenantBindingSource.Current("Loan")) AndAlso CBool(TenantBindingSource.Current("Loan"))
        If cbLoan.Checked <> bLoan Then
            cbLoan.Checked = bLoan
        ElseIf bLoan And tp IsNot Nothing AndAlso Not TabControl1.TabPages.Contains(tp) Then
            TabControl1.TabPages.Add(tp)
        End If
        InsuranceBindingSource.Filter = "Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "'"
        EnableInsurance()
    End Sub

    ''' <summary>
    ''' The insurance fields are enabled only when a current insurance row exists. Add stays off
    ''' while bNewIns is set.
    ''' </summary>
    Public Sub EnableInsurance()
        Dim enable As Boolean = InsuranceBindingSource.Current IsNot Nothing
        btnInsAdd.Enabled = Not bNewIns
        btnInsSave.Enabled = enable And (InsuranceBindingSource.Count > 0)
        btnInsDel.Enabled = enable And (InsuranceBindingSource.Count > 0)
        Insurance_CoTextBox.Enabled = enable
        Insurance_Co_PhoneTextBox.Enabled = enable
        Policy_NbrTextBox.Enabled = enable
        AgentTextBox.Enabled = enable
        Insured_ValueTextBox.Enabled = enable
        Policy_Expiration_DateDateTimePicker.Enabled = enable
    End Sub

    ''' <summary>
    ''' Edit and Delete work on the current ledger item, so they are offered only while there is
    ''' one (and the checkbook's accounting method allows ledger entry).
    ''' </summary>
    Private Sub TChargeBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TChargeBindingSource.CurrentChanged
        If frmMain.CheckBookBindingSource.Current Is Nothing Then Exit Sub
        Dim bAllow As Boolean = frmMain.CheckBookBindingSource.Current("Accounting_Method") <> 1
        btnEdit.Enabled = bAllow And TChargeBindingSource.Current IsNot Nothing
        btnDelete.Enabled = btnEdit.Enabled
    End Sub

End Class
