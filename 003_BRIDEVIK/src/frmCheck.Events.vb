Partial Class frmCheck
    ' The toolbar and option handlers of the check window (J024, J026).

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Cancel: the new check not saved yet is dropped and the window closes.
        ChecksBindingSource.CancelEdit()
        UsrCheckItems2.Clear()
        Me.Close()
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
            Case "Voided Items" : f &= " and Poststatus = 2"
        End Select
        ChecksBindingSource.Filter = f
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' A manual check may be posted at once; a check to be printed is posted after printing.
        If IsNew Then ckPost.Visible = RadioButton2.Checked And gUser.Edit_Posting And Not (ComboBox1.Text = "Permanent (Template)")
    End Sub

    Private Sub cmbConsolidated_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConsolidated.SelectedIndexChanged
        If IsNew And Me.Visible Then GetCashBalances()
    End Sub
End Class
