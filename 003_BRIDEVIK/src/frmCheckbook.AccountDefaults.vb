' Runs the Account Defaults tab of the checkbook form. It captions the tab with the current
' checkbook's name and, in the Express edition, locks the account-structure fields and toolbar. It
' also adds and removes the checkbook's default cash accounts. The Add, Save, Cancel and Delete
' buttons switch between an idle state, with Add enabled, and a picking state, where Label127 and
' UACash are shown with Save and Cancel enabled. Saving and deleting change MICR and GLAccts
' records through modUserFields, then refill the table adapters and reset DefaultsBindingSource
' and GLAcctsBindingSource so the grids show what was stored.
Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form

#Region "Account Defaults tab"
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        Dim sAcct As Integer

        'XXXX this event handler appears to not be used XXXXXX
        sAcct = GLAcctsDataGridView.SelectedRows(0).Cells(0).Value

        ' Find returns the index of the first bound row whose Account equals sAcct, or -1 when
        ' none matches, so the edit below runs only for an account in the list.
        i = GLAcctsBindingSource.Find("Account", sAcct)

        If i > -1 Then
            ' Position must move first because Current refers to the row at Position; writing
            ' Current without this would change whichever row was already current.
            GLAcctsBindingSource.Position = i
            GLAcctsBindingSource.Current("DefaultCash") = False
            GLAcctsBindingSource.EndEdit()
            ' Update sends every pending change in the GLAccts table to the database, not only the
            ' edited row.
            GlAcctsTableAdapter.Update(Me._2008dataDataSet.GLAccts)

            GLAcctsDataGridView.Update()
            DefaultsBindingSource.ResetBindings(False)
            GLAcctsBindingSource.ResetBindings(False)
        End If

        ' These steps run even when no row matched, so the picker is hidden and the buttons return
        ' to the idle state either way.
        Label127.Visible = False
        UACash.Visible = False
        btnAddCash.Enabled = True
        btnSaveCash.Enabled = False
        btnCancelCash.Enabled = False

    End Sub

#End Region
    ''' <summary>
    ''' Exits when no checkbook is current, leaving the captions and enabled states as they were.
    ''' </summary>
    Public Sub SetDefaultFormat()
        If CheckBookBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        lblCaption.Text = "Account Defaults for Checkbook '" & CheckBookBindingSource.Current("CheckBook_Name").ToString() & "'"
        Dim guCheckbookID As Guid = CType(CheckBookBindingSource.Current("ID"), Guid)
        Dim uDefaultCash As Guid = System.Guid.Empty

        Dim bWizardCreated As Boolean

        If gSerialrecord.Edition = Edition.EXPRESS Then
            Label112.Text = "Defaults cannot be changed in the Express Edition of BRIDEVIK. "
        Else : Label112.Text = "Identify the account numbers used for transactions throughout BRIDEVIK. "
        End If
        ' This single edition test drives Label121's extra line and the enabled state of the digit
        ' count and of the low and high bounds for all five account classes.
        bWizardCreated = gSerialrecord.Edition <> Edition.EXPRESS
        Label121.Text = "The Structure determines defaults for processing and reporting."
        If bWizardCreated = False Then
            Label121.Text = Label121.Text & vbCrLf & "It cannot be changed in BRIDEVIK Express Edition."
        End If
        numdigits.Enabled = bWizardCreated
        Assets_LowTextBox.Enabled = bWizardCreated
        Liab_LowTextBox.Enabled = bWizardCreated
        Equity_LowTextBox.Enabled = bWizardCreated
        Income_LowTextBox.Enabled = bWizardCreated
        Expense_LowTextBox.Enabled = bWizardCreated

        Assets_HighTextBox.Enabled = bWizardCreated
        Liab_HighTextBox.Enabled = bWizardCreated
        Equity_HighTextBox.Enabled = bWizardCreated
        Income_HighTextBox.Enabled = bWizardCreated
        Expense_HighTextBox.Enabled = bWizardCreated

        ToolStrip1.Enabled = gSerialrecord.Edition <> Edition.EXPRESS

    End Sub

Private Sub cmbPrinting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrinting.Click

    End Sub

    Private Sub UserFieldsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles UserFieldsDataGridView.CellFormatting
        If e.ColumnIndex = 1 Then
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem1.Click
        Dim lID As Long
        Dim sTable As String

        ' GetTable supplies the table name that DeleteUserFields receives along with the current
        ' row. The refill and UpdateUserFields then rebuild the list from the stored data.
        sTable = GetTable()
        lID = CLng(UserFieldsBindingSource.Current("ID"))
        modUserFields.DeleteUserFields(CType(UserFieldsBindingSource.Current, Data.DataRowView), sTable)
        Me.UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
        UpdateUserFields()
    End Sub

    Private Sub Label83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCash.Click
        Label127.Visible = False
        UACash.Visible = False
        Dim i As Integer
        ' When the picked account is not in GLAccts, Find returns -1 and nothing is stored, but
        ' the picker is still hidden and the buttons still return to idle.
        i = GLAcctsBindingSource.Find("Account", UACash.Account)
        If i > -1 Then

            ' For the current checkbook, a MICR record is added for the account and the account is
            ' flagged as default cash. Both tables are then refilled so the grids show the new
            ' state.
            modUserFields.AddMICR(CType(Me.CheckBookBindingSource.Current("ID"), Guid), UACash.Account)

            modUserFields.SetDefaultCash(CType(Me.CheckBookBindingSource.Current("ID"), Guid), UACash.Account, True)

            MICRTableAdapter.Fill(Me._2008dataDataSet.MICR)
            GlAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)

            DefaultsBindingSource.ResetBindings(False)
            GLAcctsBindingSource.ResetBindings(False)
        End If

        btnSaveCash.Enabled = False
        btnCancelCash.Enabled = False
        btnAddCash.Enabled = True
        btnDelete.Enabled = True
    End Sub

    Private Sub btnAddCash_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCash.Click
        Label127.Visible = True
        ' Sets both the picker's own Enable property and the standard Enabled property. Delete is
        ' disabled while a pick is pending so the two actions cannot overlap.
        UACash.Enable = True
        UACash.Enabled = True
        UACash.Visible = True

        btnAddCash.Enabled = False
        btnSaveCash.Enabled = True
        btnCancelCash.Enabled = True
        btnDelete.Enabled = False
    End Sub

    Private Sub btnCancelCash_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelCash.Click
        Label127.Visible = False
        UACash.Visible = False
        btnAddCash.Enabled = True
        btnSaveCash.Enabled = False
        btnCancelCash.Enabled = False
        btnDelete.Enabled = True
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim sAcct As String

        ' This uses the first cell of the first selected row, so a row must be selected.
        ' Nothing is done when none is.
        If GLAcctsDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' The account key is taken as text, the form SetDefaultCash and DeleteMICR receive here.
        sAcct = GLAcctsDataGridView.SelectedRows(0).Cells(0).Value.ToString

        ' The default-cash flag is cleared first, and then the MICR record for the same checkbook
        ' and account is deleted, mirroring the order used when saving.
        modUserFields.SetDefaultCash(CType(CheckBookBindingSource.Current("ID"), Guid), sAcct, False)
        GlAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        GLAcctsDataGridView.Update()

        modUserFields.DeleteMICR(CType(CheckBookBindingSource.Current("ID"), Guid), sAcct)
        MICRTableAdapter.Fill(Me._2008dataDataSet.MICR)
        GlAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)

        DefaultsBindingSource.ResetBindings(False)
        GLAcctsBindingSource.ResetBindings(False)

        ' Unlike Cancel and Save, this leaves btnDelete's enabled state unchanged.
        Label127.Visible = False
        UACash.Visible = False
        btnAddCash.Enabled = True
        btnSaveCash.Enabled = False
        btnCancelCash.Enabled = False
    End Sub

    Private Sub OtherAcctsDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OtherAcctsDataGridView.CellContentDoubleClick
        ' Any content double-click in the grid sets bEditCam and shows pnlCAM. The clicked row and
        ' column are not read here.
        bEditCam = True
        pnlCAM.Visible = True
    End Sub


    Private Sub NumericUpDown4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged

    End Sub

    Private Sub TabControl1_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.TabIndexChanged

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        enablesavecam()
    End Sub

    Private Sub TextBox8_TextAlignChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextAlignChanged

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        enablesavecam()
    End Sub
    Sub enablesavecam()
        ' Button21 is enabled only when both boxes hold non-blank text. For example, "  " and "X"
        ' trim to lengths 0 and 1, which leaves it disabled. Both TextChanged handlers call this,
        ' so it updates on every edit.
        Button21.Enabled = TextBox8.Text.Trim().Length > 0 And TextBox9.Text.Trim().Length > 0
    End Sub

    Private Sub Print_Check_NumberCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Check_NumberCheckBox.CheckedChanged
        ' Shows Yes or No as the checkbox caption, and then UpdateCheck runs on every change.
        If Print_Check_NumberCheckBox.Checked = True Then
            Print_Check_NumberCheckBox.Text = "Yes"
        Else
            Print_Check_NumberCheckBox.Text = "No"
        End If
        UpdateCheck()
    End Sub

    Private Sub OtherAcctsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherAcctsBindingSource.CurrentChanged

    End Sub
    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        With OpenFileDialog1
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Custom Check"
            .AddExtension = True
            ' The dialog opens in the User folder under guReportsPath and lists only .chk files.
            .InitialDirectory = guReportsPath & "\User"
            .Filter = "Custom Report (*.chk)|*.chk"
            ' FileName is cleared before the dialog opens because the ShowDialog result is not
            ' checked. A cancelled dialog leaves the name empty, and the exit below keeps the
            ' existing text.
            .FileName = ""
            .ShowDialog()
            If .FileName = "" Then Exit Sub
            CustomCheckTextBox.Text = .FileName
        End With
    End Sub

    Private Sub cmbTinType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTinType.SelectedIndexChanged
        ' The second = is a comparison, so TinCD is set to True when "Tax ID Nbr:" is selected and
        ' to False for any other choice.
        FKCheckBookMICRBindingSource.Current("TinCD") = cmbTinType.Text = "Tax ID Nbr:"
        If cmbTinType.Text = "Tax ID Nbr:" Then
            ' A tax ID is masked as 2 digits, a dash and 7 digits. Every other type uses 3-2-4
            ' digit groups.
            MaskedTextBox1.Mask = "00-0000000"
        Else
            MaskedTextBox1.Mask = "000-00-0000"
        End If
    End Sub

    Private Sub MiscAcctsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscAcctsBindingSource.CurrentChanged

    End Sub
End Class
