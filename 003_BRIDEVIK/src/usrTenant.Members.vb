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
    ''' Under Mono an emptied box bound to a number or date column doesn't parse, and keeps the
    ''' focus (the tabs then don't change): its empty text is stored as Null instead.
    ''' </summary>
    Private Sub EmptyTextIsNull(ByVal parent As Control)
        For Each b As Binding In BindingsIn(parent)
            AddHandler b.Parse, Sub(s, e) If TypeOf e.Value Is String AndAlso e.Value = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
        Next
    End Sub

    ''' <summary>
    ''' A violation added on the Tracking tab gets its key and belongs to the tenant shown, as an
    ''' attachment does, and becomes the current one (Mono's Add new leaves Current where it was).
    ''' </summary>
    Private Sub VIOLATIONSBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VIOLATIONSBindingSource.ListChanged
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse TenantBindingSource.Current Is Nothing Then Exit Sub
        Dim v As DataRowView = VIOLATIONSBindingSource(e.NewIndex)
        If Not IsDBNull(v("ID")) Then Exit Sub
        Dim t As DataRowView = TenantBindingSource.Current
        v("ID") = Guid.NewGuid : v("Tenant_ID") = t("ID") : v("Group_ID") = t("Group_ID") : v("Property_ID") = t("Property_ID")
        v("TENANT") = t("DisplayName") : v("Unit_Nbr") = t("Unit_Nbr") : v("Date_Created") = Today
        VIOLATIONSBindingSource.Position = e.NewIndex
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
