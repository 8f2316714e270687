' Controls how the options form edits user records: which navigation and editing controls are
' live, the password confirmation step, which tab is shown, and which report permissions can be
' ticked. EnablePassword opens the password box with a second confirmation box, and
' ValidatePassword compares the two. On a match, ValidatePassword keeps the value in strPwd and
' locks the password again. On a mismatch, strPwd is used to restore the record's stored password.
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every one of these controls gets the same state.
    ''' </summary>
    Public Sub EnableNew(ByVal bEnable As Boolean)
        UsersDataGridView.Enabled = bEnable
        BindingNavigatorMoveFirstItem.Enabled = bEnable
        BindingNavigatorMovePreviousItem.Enabled = bEnable
        BindingNavigatorPositionItem.Enabled = bEnable
        BindingNavigatorCountItem.Enabled = bEnable
        BindingNavigatorMoveNextItem.Enabled = bEnable
        BindingNavigatorMoveLastItem.Enabled = bEnable
        BtnCancel.Enabled = bEnable
        btnSave.Enabled = bEnable
        BindingNavigatorAddNewItem.Enabled = bEnable
    End Sub

    Public Sub EnablePassword(ByVal bEnable As Boolean)
        User_PasswordTextBox.ReadOnly = Not bEnable
        Button7.Enabled = Not bEnable
        ' Emptied on each switch so old confirmation text never carries into a new attempt.
        TextBox7.Text = ""
        TextBox7.Visible = bEnable
        Label40.Visible = bEnable
    End Sub

    Public WriteOnly Property ShowPanel() As String
        Set(ByVal value As String)
            strPanel = value
            ' Chosen at once on the window already up; a new window chooses it when it is shown.
            If Visible AndAlso Tabcontrol1.TabPages.ContainsKey("pnl" & value) Then Tabcontrol1.SelectTab("pnl" & value)
        End Set
    End Property

    Public Sub ValidatePassword()
        ' Nothing is checked until the confirmation is at least as long as the password, so typing
        ' is not rejected part-way.
        If Me.TextBox7.Text.Length >= Me.User_PasswordTextBox.Text.Length Then
            If Me.TextBox7.Text = Me.User_PasswordTextBox.Text Then
                strPwd = User_PasswordTextBox.Text
                EnablePassword(False)
            Else
                ' When the record's password is null, a mismatch shows no message and restores
                ' nothing.
                If Not IsDBNull(UserBindingSource.Current("User_Password")) Then
                    If UserBindingSource.Current("User_Password") <> strPwd Then
                        UserBindingSource.Current("User_Password") = strPwd
                        Me.User_PasswordTextBox.Text = strPwd
                        Me.TextBox7.Text = ""
                    End If
                    MsgBox("Passwords do not match. Please try again.", MsgBoxStyle.OkOnly, "BRIDEVIK Users")
                    Me.TextBox7.Focus()
                End If
            End If
        End If
    End Sub

    Public Sub EnableReports(ByVal bEnable As Boolean)
        ' Only users at level 3 get report checkboxes; passing True for a level 2 user still
        ' disables all of them.
        bEnable = bEnable And (UserBindingSource.Current("level") = 3)
        Rpt_AdHocCheckBox.Enabled = bEnable
        Rpt_AccountingCheckBox.Enabled = bEnable
        Rpt_CustomCheckBox.Enabled = bEnable And gSerialrecord.Reports And Not (gSerialrecord.Edition = Edition.EXPRESS)
        Rpt_FinancialCheckBox.Enabled = bEnable
        Rpt_PayablesCheckBox.Enabled = bEnable
        Rpt_PropertiesCheckBox.Enabled = bEnable
        Rpt_ReceivablesCheckBox.Enabled = bEnable
        Rpt_TenantsCheckBox.Enabled = bEnable
        Rpt_TicklersCheckBox.Enabled = bEnable
        Rpt_VendorsCheckBox.Enabled = bEnable
        Rpt_WorkOrdersCheckBox.Enabled = bEnable And gSerialrecord.WorkOrder And Not (gSerialrecord.Edition = Edition.EXPRESS)
    End Sub

End Class
