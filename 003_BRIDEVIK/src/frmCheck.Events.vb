Partial Class frmCheck
    ' The toolbar and option handlers of the check window.

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Cancel: the new check not saved yet is dropped and the window goes, as Save does it: the
        ' window hides itself while closing, and Mono then keeps it, so the menu would bring back
        ' this one (its rows, not a new check).
        ChecksBindingSource.CancelEdit()
        UsrCheckItems2.Clear()
        Me.Dispose()
    End Sub

    Private Sub btnPrintCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintCheck.Click
        If ChecksBindingSource.Current Is Nothing Then Exit Sub
        frmMain.DisplayCheckPrinting(ChecksBindingSource.Current("ID").ToString)
    End Sub

    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        frmMain.DisplayReports("Payables", "", "", False, -1, -1, -1, False)
    End Sub

    Private Sub ToolStripDropDownButton1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.SelectedIndexChanged
        ' The checks of the checkbook that the list names; Poststatus 1 is posted, 2 voided.
        If IsNew Or FrmMain.CheckBookBindingSource.Current Is Nothing Then Exit Sub
        Dim f As String = "Group_ID ='" & FrmMain.CheckBookBindingSource.Current("ID").ToString & "'"
        Select Case ToolStripDropDownButton1.Text
            Case "Permanent (Template)" : f &= " and Type = 3"
            Case "Posted Items" : f &= " and Poststatus = 1 and Type <> 3"
            Case "Unposted Items" : f &= " and (Poststatus = 0 or Poststatus is null) and Type <> 3"
            Case "Unprinted Items" : f &= " and SystemPrint = true and Print = false and Type <> 3"
            Case "Voided Items" : f &= " and Poststatus = 2 and Type <> 3"
        End Select
        ChecksBindingSource.Filter = f
        ' Mono raises no CurrentChanged when the filter leaves the list empty.
        ChecksBindingSource_CurrentChanged(Nothing, Nothing)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged, RadioButton1.CheckedChanged
        ' A manual check may be posted at once; a check to be printed is posted after printing.
        If IsNew Then ckPost.Visible = RadioButton2.Checked And gUser.Edit_Posting And Not (ComboBox1.Text = "Permanent (Template)")
    End Sub

    Private Sub cmbConsolidated_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConsolidated.SelectedIndexChanged
        If IsNew And Me.Visible Then GetCashBalances()
    End Sub
    ' The two Yes/No boxes name their state, as the checkbook's do; the vendor account number is
    ' printed or not as the new or unposted check says.
    Private Sub ReconciledCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReconciledCheckBox.CheckedChanged, CheckBox1.CheckedChanged
        sender.Text = IIf(sender.Checked, "Yes", "No")
        If sender Is CheckBox1 AndAlso CheckBox1.Enabled AndAlso ChecksBindingSource.Current IsNot Nothing Then ChecksBindingSource.Current("Print_Acct_Nbr") = CheckBox1.Checked
    End Sub

    ' A tenant refund is paid to the tenant picked in the tree: a unit's first tenant is in the
    ' unit's Tag, the others are nodes of their own.
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        If Not bSetNew Then Exit Sub
        Dim sID As String = IIf(e.Node.Tag Is Nothing, e.Node.Name, e.Node.Tag)
        Dim i As Integer = -1
        If sID Like "????????-????-????-????-????????????" Then i = TenantBindingSource.Find("ID", New Guid(sID))
        If i < 0 Then Exit Sub
        TenantBindingSource.Position = i
        Dim t As Object = TenantBindingSource.Current
        Vendor_NameTextBox1.Text = t("DisplayName").ToString
        Vendor_Addr1TextBox.Text = t("Address").ToString
        Vendor_Addr2TextBox.Text = t("Address2").ToString
        Vendor_CityStateTextBox.Text = t("City").ToString & ", " & t("State").ToString
        Vendor_ZipTextBox.Text = t("Zip_Code").ToString
        ' With a payee the item lines can be added (the type's layout turned that off).
        EnableSave()
    End Sub

    ' A property clicked on a new management check opens the fee panel again, as an owner does
    ' for an owner draw.
    Private Sub PropertyDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PropertyDataGridView.CellMouseClick
        If bSetNew And ComboBox1.Text = "Management" Then
            pnlManagement.Visible = True
            pnlManagement.BringToFront()
        End If
    End Sub

    ' A payee typed in lets the check be saved, as a payee picked does.
    Private Sub Vendor_NameTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vendor_NameTextBox1.TextChanged
        EnableSave()
    End Sub

    ' These events need no reaction: paint, clicks on labels, a group box entered, the
    ' owner grid's other clicks (CellClick reacts), the list's drop-down button (its selection
    ' filters), and boxes that only show values (balances, words, type).
    Private Sub NoReaction() Handles BindingNavigator1.RefreshItems, GroupBox2.Enter, OwnerDataGridView.CellContentClick, _
            OwnerDataGridView.CellMouseClick, Panel1.Paint, RectangleShape3.Click, SplitContainer1.Paint, TextBox1.TextChanged, _
            TextBox2.TextChanged, ToolStripDropDownButton1.Click, ToolStripLabel1.Click, UsrAcct1.Load, _
            lblwords.Click, lblwords.TextChanged, txtType.TextChanged
    End Sub
End Class
