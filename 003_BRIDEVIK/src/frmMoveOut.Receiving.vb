Partial Public Class frmMoveOut
    Inherits System.Windows.Forms.Form

    Private bCheckPrinted As Boolean = False
    Private bTotalReceived As Boolean = False
    Private bDeleted As Boolean = False
    ''' <summary>
    ''' Runs when the form is constructed, before InitializeComponent. frmMain's checkbook binding
    ''' must already have a current row.
    ''' </summary>
    Private gGroup As Guid = frmMain.CheckBookBindingSource.Current("ID")

    ''' <summary>
    ''' Enables receipting only for a non-zero amount no greater than the total due.
    ''' </summary>
    Private Sub EnableReceiving()
        Dim blnEnabled As Boolean = False
        ' allow receipting if the amount isn't zero and either the pmt type isn't cash and a check number is entered, or the pmt type is cash
        If IsNumeric(Me.Check_AmtTextBox.Text) Then
            ' txtTtlDue2 must hold a number here, because only the amount is checked with
            ' IsNumeric.
            If CDec(Me.Check_AmtTextBox.Text) > CDec(Me.txtTtlDue2.Text) Then
                lblReceiptInfo.Text = "The check amount exceeds the amount owed. The Move Out Wizard cannot accommodate that; leave the debt unpaid and use a Tenant Receipt to spread the amount received."
            Else
                If CDec(Me.Check_AmtTextBox.Text) <> 0 Then
                    ' And binds tighter than Or, so this reads (non-cash with a non-blank check
                    ' number) or cash. The "Cash" match is case-sensitive.
                    If Trim(Me.cmbPmtType.Text) <> "Cash" And Trim(Me.Check_NbrTextBox.Text) > "" Or _
                       Trim(Me.cmbPmtType.Text) = "Cash" Then
                        blnEnabled = True
                    End If
                End If
                ' This is shown for any amount up to the total due, including zero.
                lblReceiptInfo.Text = "If you receive the entire amount owed, you will be able to delete the tenant or make him/her inactive." & vbCrLf & vbCrLf & _
                                      "If you receive a partial payment, BRIDEVIK will maintain the tenant as 'Inactive'. Once you receive payment or written off the debt, you can delete the tenant or archive the record. "
            End If
        End If
        ' A non-numeric amount leaves the button disabled and the info label unchanged.
        btnReceive.Enabled = blnEnabled
    End Sub

    Private Sub Check_NbrTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NbrTextBox.TextChanged
        EnableReceiving()
    End Sub

    Private Sub cmbPmtType_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPmtType.SelectedIndexChanged
        EnableReceiving()
    End Sub
    Private Sub Panel1_MarginChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.MarginChanged

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        ' The status is stored as the combo index, so the order of cmbStatus items must match the
        ' status codes.
        Me.TenantBindingSource.Current("Status") = Me.cmbStatus.SelectedIndex
    End Sub
    Private Sub cmbItemType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItemType.SelectedIndexChanged

    End Sub
    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ckPost.Visible = RadioButton2.Checked
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Both radio handlers read RadioButton2, so ckPost is visible only while RadioButton2 is
        ' checked.
        ckPost.Visible = RadioButton2.Checked
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ' The ledger item begun by btnadd is written as a charge of the type chosen (the order of
    ' cmbItemType's items), posted when ckPost is checked; the tenant's items are then reread.
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim types() As ChargeType = {ChargeType.Base, ChargeType.CAM, ChargeType.Late, ChargeType.OneTime, ChargeType.Taxes}
        ' Read from the boxes before anything refreshes them: under Mono the grid may have made
        ' another row current, and the bindings would write the panel into it.
        Dim amt As Decimal = If(IsNumeric(ChargeTextBox.Text), CDec(ChargeTextBox.Text), 0D) - If(IsNumeric(PaymentTextBox.Text), CDec(PaymentTextBox.Text), 0D)
        Dim sDesc As String = DescriptionTextBox.Text
        Dim dt As Date = If(IsDate(Chg_DateTextBox.Text), CDate(Chg_DateTextBox.Text), DateTimePicker1.Value.Date)
        TChargeBindingSource.CancelEdit()
        CreateCharge(TenantBindingSource.Current, UsrAcct1.Account, amt, sDesc, types(Math.Max(cmbItemType.SelectedIndex, 0)), dt, ckPost.Checked)
        pnlLedgerItem.Visible = False
        Dim id As Object = TenantBindingSource.Current("ID")
        TChargeTableAdapter.Fill(_2008dataDataSet.TCharge)
        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
        TenantBindingSource.Position = TenantBindingSource.Find("ID", id)
    End Sub

    ' The refund check: deposits applied to what is owed, the rest refunded.
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        CreateCheck()
        btnCreate.Enabled = False
        btnPrint.Enabled = RadioButton1.Checked
    End Sub

    ' A check left for the system to print goes out through Print Checks.
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        frmMain.PrintChecksToolStripMenuItem.PerformClick()
        bCheckPrinted = True
    End Sub

    Private Sub btnReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceive.Click
        If CreateReceipt() Then
            btnReceive.Enabled = False
            btnREceipt.Enabled = True
        End If
    End Sub

    Private Sub btnREceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnREceipt.Click
        frmReports.PrintTenantReceipt(gRID)
    End Sub

    Private Sub btnDeleteTenant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTenant.Click
        If MsgBox("Do you want to permanently delete '" & TenantBindingSource.Current("DisplayName") & "' and his/her ledger?", MsgBoxStyle.YesNo, "Delete Tenant") = MsgBoxResult.Yes Then
            bDeleted = DeleteTenant(TenantBindingSource.Current("ID"))
            btnDeleteTenant.Enabled = Not bDeleted
        End If
    End Sub

    ' The last page offers to delete the tenant once nothing is owed: nothing was due after the
    ' deposits, or the whole of it was received (a partial payment keeps the tenant, Inactive).
    Private Sub WizardPage6_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WizardPage6.VisibleChanged
        If WizardPage6.Visible And Not bDeleted Then btnDeleteTenant.Enabled = bTotalReceived Or (IsNumeric(txtTtlDue2.Text) AndAlso CDec(txtTtlDue2.Text) = 0)
    End Sub

    Private Sub frmMoveOut_MinimumSizeChanged(sender As Object, e As System.EventArgs) Handles Me.MinimumSizeChanged

    End Sub

    Private Sub frmMoveOut_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        If TreeView1.Nodes.Count > 0 Then
            TreeView1.SelectedNode = TreeView1.Nodes(0)
            TreeView1.Select()
            ' The filter compares ID to the node's Tag as a quoted string.
            Me.PropertyBindingSource.Filter = "ID = '" & TreeView1.Nodes(0).Tag & "'"
        End If
    End Sub
End Class
