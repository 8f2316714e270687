Partial Public Class frmOptions
    ' The violation rule's letter and the Back Up Now button.

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The letter sent for a violation of the current rule.
        If ViolationRulesBindingSource.Current Is Nothing Then Exit Sub
        OpenFileDialog1.FileName = LetterTextBox.Text
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            ViolationRulesBindingSource.Current("Letter") = OpenFileDialog1.FileName
            LetterTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        frmMain.DisplayBackup(False)
    End Sub
#Region " Users and rights "
    Private bShowingRights As Boolean

    ' Each area's access box, the combo beside it that says whether the area may also be changed,
    ' and the Users column that combo keeps.
    Private Function RightsCombos() As Object()
        Return New Object() {Access_CheckbookCheckBox, cmbCheck, "Edit_Checkbook", Access_AccountingCheckBox, cmbAccount, "Edit_Accounting", _
            Access_UnitCheckBox, cmbUnits, "Edit_Unit", Access_PropertyCheckBox, cmbProp, "Edit_Property", Access_OwnerCheckBox, cmbOwners, "Edit_Owner", _
            Access_TenantCheckBox, cmbTenants, "Edit_Tenant", Access_PayablesCheckBox, cmbPayable, "Edit_Payables", _
            Access_ReceivablesCheckBox, cmbReceivables, "Edit_Receivables", Access_PostingCheckBox, cmbPosting, "Edit_Posting", _
            Access_TicklersCheckBox, cmbTicklers, "Edit_Ticklers", Access_OptionsCheckBox, cmbOptions, "Edit_Options", _
            Access_VendorCheckBox, cmbVendors, "Edit_Vendor", Access_ReportsCheckBox, cmbReports, "Edit_Reports", _
            Access_WorkOrdersCheckBox, cmbWorkOrders, "Edit_WorkOrders"}
    End Function

    Private Sub FillOnce(ByVal cmb As ComboBox, ByVal ParamArray Items() As String)
        If cmb.Items.Count = 0 Then cmb.Items.AddRange(Items)
    End Sub

    ''' <summary>
    ''' Shows the current user's level, status and change rights in the combos. A change right can
    ''' be set only where the area may be opened.
    ''' </summary>
    Private Sub ShowRights()
        Dim row As Object = UserBindingSource.Current
        If row Is Nothing Then Exit Sub
        bShowingRights = True
        FillOnce(cmbUser, "Administrator", "Custom")
        FillOnce(cmbStatus, "Active", "Inactive")
        cmbUser.SelectedIndex = IIf(IsDBNull(row("Level")) OrElse row("Level") = gLevel.Administrator, 0, 1)
        cmbStatus.SelectedIndex = IIf(Not IsDBNull(row("Active")) AndAlso row("Active"), 0, 1)
        Dim r() As Object = RightsCombos()
        For i As Integer = 0 To r.Length - 1 Step 3
            FillOnce(r(i + 1), "View only", "View and change")
            r(i + 1).SelectedIndex = IIf(Not IsDBNull(row(r(i + 2))) AndAlso row(r(i + 2)), 1, 0)
            r(i + 1).Enabled = r(i).Enabled And r(i).Checked
        Next
        bShowingRights = False
    End Sub

    ' An access box takes effect in the user's row at once, and opens or closes the change right beside it.
    Private Sub AccessCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Access_AccountingCheckBox.CheckedChanged, _
            Access_CheckbookCheckBox.CheckedChanged, Access_OptionsCheckBox.CheckedChanged, Access_OwnerCheckBox.CheckedChanged, _
            Access_PayablesCheckBox.CheckedChanged, Access_PostingCheckBox.CheckedChanged, Access_PropertyCheckBox.CheckedChanged, _
            Access_ReceivablesCheckBox.CheckedChanged, Access_ReportsCheckBox.CheckStateChanged, Access_TenantCheckBox.CheckedChanged, _
            Access_TicklersCheckBox.CheckedChanged, Access_UnitCheckBox.CheckedChanged, Access_VendorCheckBox.CheckedChanged, _
            Access_WorkOrdersCheckBox.CheckedChanged
        If bInit Or UserBindingSource.Current Is Nothing Then Exit Sub
        For Each b As Binding In sender.DataBindings
            b.WriteValue()
        Next
        ShowRights()
    End Sub

    Private Sub EditCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAccount.SelectedIndexChanged, _
            cmbCheck.SelectedIndexChanged, cmbOptions.SelectedIndexChanged, cmbOwners.SelectedIndexChanged, cmbPayable.SelectedIndexChanged, _
            cmbPosting.SelectedIndexChanged, cmbProp.SelectedIndexChanged, cmbReceivables.SelectedIndexChanged, cmbReports.SelectedIndexChanged, _
            cmbTenants.SelectedIndexChanged, cmbTicklers.SelectedIndexChanged, cmbUnits.SelectedIndexChanged, cmbVendors.SelectedIndexChanged, _
            cmbWorkOrders.SelectedIndexChanged
        If bInit Or bShowingRights Or UserBindingSource.Current Is Nothing Then Exit Sub
        Dim r() As Object = RightsCombos()
        For i As Integer = 0 To r.Length - 1 Step 3
            If r(i + 1) Is sender Then UserBindingSource.Current(r(i + 2)) = (sender.SelectedIndex = 1)
        Next
    End Sub

    ' An administrator has every right; a custom user's rights are then set one by one.
    Private Sub cmbUser_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbUser.SelectedIndexChanged
        If bInit Or bShowingRights Or UserBindingSource.Current Is Nothing Or cmbUser.SelectedIndex < 0 Then Exit Sub
        Dim row As Object = UserBindingSource.Current
        row("Level") = IIf(cmbUser.SelectedIndex = 0, gLevel.Administrator, gLevel.Custom)
        If cmbUser.SelectedIndex = 0 Then
            For Each c As DataColumn In _2008dataDataSet.Users.Columns
                If c.ColumnName Like "Access_*" Or c.ColumnName Like "Edit_*" Or c.ColumnName Like "rpt_*" Then row(c.ColumnName) = True
            Next
        End If
        UserBindingSource.ResetCurrentItem()
        EnableUser()
    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbStatus.SelectedIndexChanged
        If bInit Or bShowingRights Or UserBindingSource.Current Is Nothing Or cmbStatus.SelectedIndex < 0 Then Exit Sub
        UserBindingSource.Current("Active") = (cmbStatus.SelectedIndex = 0)
        UserBindingSource.ResetCurrentItem()
    End Sub

    ' The grid names each user's level and status.
    Private Sub UsersDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles UsersDataGridView.CellFormatting
        If e.RowIndex < 0 Or e.RowIndex >= UserBindingSource.Count Then Exit Sub
        Dim row As DataRowView = UserBindingSource(e.RowIndex)
        Select Case UsersDataGridView.Columns(e.ColumnIndex).Name
            Case "Level1"
                If Not IsDBNull(row("Level")) Then e.Value = CType(CInt(row("Level")), gLevel).ToString
            Case "Status"
                e.Value = IIf(Not IsDBNull(row("Active")) AndAlso row("Active"), "Active", "Inactive")
        End Select
    End Sub

    ' Add new: a custom-level user with no rights yet, whose name and password are entered next.
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Dim row As DataRowView = UserBindingSource.AddNew()
        For Each c As DataColumn In _2008dataDataSet.Users.Columns
            If c.DataType Is GetType(Boolean) Then row(c.ColumnName) = False
        Next
        row("ID") = Guid.NewGuid
        row("UserName") = "New User"
        row("Level") = gLevel.Custom
        row("Active") = True
        UserBindingSource.Position = UserBindingSource.IndexOf(row)
        EnableUser()
        EnablePassword(True)
        UserNameTextBox.Focus()
    End Sub

    ' Leaving the confirmation while it is shorter than the new password keeps it open.
    Private Sub TextBox7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox7.Validating
        If TextBox7.Visible AndAlso TextBox7.Text.Length < User_PasswordTextBox.Text.Length Then
            MsgBox("Passwords do not match. Please try again.", MsgBoxStyle.OkOnly, "BRIDEVIK Users")
            e.Cancel = True
        End If
    End Sub
#End Region

#Region " Database defaults and settings "
    ' A database default changed on the screen goes to the dbDefault row, saved when the window closes.
    Private Sub SetDefault(ByVal Column As String, ByVal Value As Object)
        If bInit Or dbDefaultBindingSource.Current Is Nothing Then Exit Sub
        dbDefaultBindingSource.Current(Column) = Value
    End Sub

    ' The defaults that unbound boxes show follow the dbDefault row.
    Private Sub dbDefaultBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dbDefaultBindingSource.CurrentChanged
        Dim d As Object = dbDefaultBindingSource.Current
        If d Is Nothing Then Exit Sub
        Dim b As Boolean = bInit
        bInit = True
        PasswordsEnabledCheckBox.Checked = Not IsDBNull(d("PasswordsEnabled")) AndAlso d("PasswordsEnabled")
        LogError.Checked = Not IsDBNull(d("LogError")) AndAlso d("LogError")
        FillOnce(cmbNation, "United States", "Canada")
        cmbNation.SelectedIndex = IIf(Not IsDBNull(d("Canada")) AndAlso d("Canada"), 1, 0)
        If Not IsDBNull(d("DefaultState")) Then UsrState3.State = d("DefaultState")
        bInit = b
    End Sub

    Private Sub PasswordsEnabledCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PasswordsEnabledCheckBox.CheckedChanged
        SetDefault("PasswordsEnabled", PasswordsEnabledCheckBox.Checked)
    End Sub

    Private Sub LogError_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LogError.CheckedChanged
        If Not bInit Then My.Settings.LogErrors = LogError.Checked
        SetDefault("LogError", LogError.Checked)
    End Sub

    Private Sub cmbNation_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbNation.SelectedIndexChanged
        SetDefault("Canada", cmbNation.Text = "Canada")
    End Sub

    Private Sub UsrState3_StateChanged(ByVal NewState As String) Handles UsrState3.StateChanged
        SetDefault("DefaultState", NewState)
    End Sub

    ' An option shown by a check or radio box takes effect at once: its value goes to the setting or
    ' row the box is bound to, without waiting for the box to lose the focus.
    Private Sub OptionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AutoPostCheckBox.CheckedChanged, CheckBox1.CheckedChanged, _
            CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, _
            CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, _
            RadioButton9.CheckedChanged, RadioButton10.CheckedChanged
        If bInit Then Exit Sub
        For Each b As Binding In sender.DataBindings
            b.WriteValue()
        Next
    End Sub

    ' The settings shown here are put on the screen once it is up; Tools > Change Selections opens
    ' on the panel it names.
    Private Sub frmOptions_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        bInit = True
        FillOnce(cmbMovein, "Active", "Application")
        cmbMovein.SelectedIndex = cmbMovein.FindStringExact(cmbMovein.Text)
        FillOnce(ComboBox3, "Default", "BRIDEVIK 2007", "BRIDEVIK Classic", "Gray", "Custom")
        ComboBox3.SelectedIndex = ComboBox3.FindStringExact(ComboBox3.Text)
        txtBackgroundImagePath.Text = My.Settings.BackgroundImagePath
        cbEnabled.Checked = My.Settings.EmailEnabled
        DataPathTextBox.Text = guDataPath
        BackupPathTextBox.Text = guBackupPath
        cbEnabled_CheckedChanged(Nothing, Nothing)
        ComboBox3_SelectedIndexChanged(Nothing, Nothing)
        bInit = False
        ShowPanel = strPanel
    End Sub

    Private Sub cmbMovein_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbMovein.SelectedIndexChanged
        If Not bInit Then My.Settings.MoveInApplication = (cmbMovein.Text = "Application")
    End Sub

    ' The main window's background: one of the pictures, none (gray), or a picture file (custom).
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        txtBackgroundImagePath.Enabled = ComboBox3.Text = "Custom"
        Button4.Enabled = txtBackgroundImagePath.Enabled
        If bInit Or ComboBox3.SelectedIndex < 0 Then Exit Sub
        My.Settings.BackgroundImage = New Integer() {tBackgroundImage.BRIDEVIKDefault, tBackgroundImage.BRIDEVIK2007, _
            tBackgroundImage.BRIDEVIKClassic, tBackgroundImage.gray, tBackgroundImage.custom}(ComboBox3.SelectedIndex)
        frmMain.SetupBackgroundImage()
    End Sub

    Private Sub txtBackgroundImagePath_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtBackgroundImagePath.TextChanged
        If bInit Then Exit Sub
        My.Settings.BackgroundImagePath = txtBackgroundImagePath.Text
        If ComboBox3.Text = "Custom" Then frmMain.SetupBackgroundImage()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenFileDialog1.FileName = txtBackgroundImagePath.Text
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then txtBackgroundImagePath.Text = OpenFileDialog1.FileName
    End Sub

    ' Browse... puts the folder chosen in the path box beside it; the data and backup folders take
    ' effect when the window closes (InitPaths).
    Private Sub PathBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click, Button1.Click, Button5.Click, Button6.Click
        Dim box As TextBox = If(sender Is btnBrowse, DataPathTextBox, If(sender Is Button1, BackupPathTextBox, If(sender Is Button5, TextBox2, TextBox6)))
        FolderBrowserDialog1.SelectedPath = box.Text
        If FolderBrowserDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        box.Text = FolderBrowserDialog1.SelectedPath
        If box Is DataPathTextBox Then My.Settings.DataPath = box.Text
        If box Is BackupPathTextBox Then My.Settings.BackupPath = box.Text
    End Sub

    ' E-mail is sent only when enabled; its other settings are open only then.
    Private Sub cbEnabled_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbEnabled.CheckedChanged
        For Each c As Control In New Control() {TextBox3, TextBox4, TextBox5, RadioButton9, RadioButton10, btnTest}
            c.Enabled = cbEnabled.Checked
        Next
        If Not bInit Then My.Settings.EmailEnabled = cbEnabled.Checked
    End Sub

    ' Test: a message to the e-mail account itself, through Outlook or the SMTP server as set.
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        ValidateActive(Me)
        If My.Settings.EmailAccount.Trim = "" Then
            MsgBox("Enter the e-mail account first.", MsgBoxStyle.OkOnly, "E-mail")
            Exit Sub
        End If
        Try
            If sendemail(My.Settings.EmailAccount, "BRIDEVIK test message", "This message tests the e-mail settings of BRIDEVIK.", False) Then
                MsgBox("A test message was sent to " & My.Settings.EmailAccount & ".", MsgBoxStyle.OkOnly, "E-mail")
            End If
        Catch ex As Exception
            MsgBox("The test message could not be sent:" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "E-mail")
        End Try
    End Sub

    ' The checkbook, property and posting date chosen here are the main window's (Tools > Change Selections).
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If bInit Or ComboBox1.SelectedIndex < 0 Then Exit Sub
        frmMain.ddCheckbooks.ComboBox.SelectedIndex = ComboBox1.SelectedIndex
        ' The properties listed follow the checkbook.
        Dim i2 As Integer = frmMain.PropertyBindingSource.Position
        ComboBox2.Items.Clear()
        For Each rvProperty As DataRowView In frmMain.PropertyBindingSource
            ComboBox2.Items.Add(rvProperty.Item("Property_Name"))
        Next
        frmMain.PropertyBindingSource.Position = i2
        ComboBox2.Text = frmMain.ddProperties.ComboBox.Text
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If bInit Or ComboBox2.SelectedIndex < 0 Then Exit Sub
        frmMain.ddProperties.ComboBox.SelectedIndex = ComboBox2.SelectedIndex
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DateTimePicker2.ValueChanged
        If Not bInit Then frmMain.ChangePostingDate(DateTimePicker2.Value.Date)
    End Sub
#End Region

#Region " Event steps "
    ' The steps offered for an event are the rules of the Steps panel.
    Private Sub FillSteps()
        cmbStep.Items.Clear()
        For Each rv As DataRowView In ViolationRulesBindingSource
            If Not IsDBNull(rv("RuleName")) Then cmbStep.Items.Add(rv("RuleName"))
        Next
    End Sub

    Private Sub ViolationRulesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ViolationRulesBindingSource.CurrentChanged
        If Not bInit Then FillSteps()
    End Sub

    ' Shows step NumEvent of the current event on the step panel, blank when it is not set yet.
    Private Sub ShowEventPanel()
        Dim ev As Object = ViolationMasterBindingSource.Current
        FillSteps()
        lblEvent.Text = "Step " & (NumEvent + 1) & ":"
        cmbStep.Text = ev("STEP" & NumEvent).ToString
        NUDDays.Value = If(IsDBNull(ev("Days" & NumEvent)), 0, ev("Days" & NumEvent))
        txtFine.Text = ev("FINE" & NumEvent).ToString
        txtLetter.Text = ev("Letter" & NumEvent).ToString
        pnlEvent.Visible = True
        pnlEvent.BringToFront()
    End Sub

    ' Add Step: the first of the event's ten steps that is not set yet.
    Private Sub btnEventAddStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEventAddStep.Click
        If ViolationMasterBindingSource.Current Is Nothing Then Exit Sub
        Dim i As Integer
        For i = 0 To 9
            If ViolationMasterBindingSource.Current("STEP" & i).ToString.Trim = "" Then Exit For
        Next
        If i > 9 Then
            MsgBox("An event has at most 10 steps.", MsgBoxStyle.OkOnly, "Events")
            Exit Sub
        End If
        NumEvent = i
        ShowEventPanel()
    End Sub

    ' Edit Step: the step chosen in the list.
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If ViolationMasterBindingSource.Current Is Nothing Or dgSteps.CurrentRow Is Nothing Then Exit Sub
        NumEvent = dgSteps.CurrentRow.Cells(0).Value - 1
        ShowEventPanel()
    End Sub

    ' OK: the step takes the rule chosen, with its account, and the days, fine and letter entered.
    Private Sub btnEventOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEventOK.Click
        If ViolationMasterBindingSource.Current Is Nothing Or cmbStep.Text.Trim = "" Then Exit Sub
        Dim ev As Object = ViolationMasterBindingSource.Current
        ev("STEP" & NumEvent) = cmbStep.Text.Trim
        ev("Days" & NumEvent) = NUDDays.Value
        ev("FINE" & NumEvent) = If(IsNumeric(txtFine.Text), CDec(txtFine.Text), 0)
        ev("Letter" & NumEvent) = txtLetter.Text
        ev("Account" & NumEvent) = DBNull.Value
        For Each rv As DataRowView In ViolationRulesBindingSource
            If rv("RuleName").ToString = cmbStep.Text.Trim Then ev("Account" & NumEvent) = rv("Account")
        Next
        ViolationMasterBindingSource.EndEdit()
        pnlEvent.Visible = False
        UpdateEvents()
    End Sub

    Private Sub btnCancelEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelEvent.Click
        pnlEvent.Visible = False
    End Sub

    ' The letter of the step, on the step panel.
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFileDialog1.FileName = txtLetter.Text
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then txtLetter.Text = OpenFileDialog1.FileName
    End Sub

    ' Clear Steps: the event keeps its title and text, without steps.
    Private Sub btnEventClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEventClear.Click
        If ViolationMasterBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Clear every step of this event?", MsgBoxStyle.YesNo, "Events") <> MsgBoxResult.Yes Then Exit Sub
        For i As Integer = 0 To 9
            For Each s As String In New String() {"STEP", "Days", "FINE", "Account", "Letter"}
                ViolationMasterBindingSource.Current(s & i) = DBNull.Value
            Next
        Next
        ViolationMasterBindingSource.EndEdit()
        UpdateEvents()
    End Sub
#End Region

    ' These events need no reaction: the paint of split panels, clicks on labels, a panel and grid
    ' cells that only show values, the bound user name and password boxes (their binding carries
    ' the value; the confirmation is checked as it is typed and when it is left), an account box
    ' nothing stores, and the window closing down (FormClosing has saved everything).
    Private Sub NoReaction() Handles BindingNavigator1.RefreshItems, Label17.Click, Label50.Click, Me.Disposed, Me.FormClosed, _
            SplitContainer4.Paint, SplitContainer7.Paint, TextBox7.LostFocus, TextBox7.Validated, UserNameTextBox.LostFocus, _
            UserNameTextBox.TextChanged, UserNameTextBox.Validated, User_PasswordTextBox.LostFocus, User_PasswordTextBox.Validated, _
            ViolationRulesDataGridView.CellContentClick, dgSteps.CellContentClick, pnlGeneral.Click, UsrAcct1.ValueChanged
    End Sub
End Class
