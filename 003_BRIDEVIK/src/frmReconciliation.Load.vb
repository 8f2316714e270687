' Runs a bank reconciliation form. It fills a shared dataset with receipts, checks and properties,
' lets the user tick deposits and checks as cleared, and keeps the starting cash, outstanding and
' total figures current by calling CalculateOutstanding and CalculateTotals from the value-change
' handlers. The bIniting flag is set for the length of Load and makes SetStartDate return early,
' so the first balance is taken in Shown. Check ticks live in the grid's first column and reach
' the database through ReconcileChecks, and deposit ticks through ReconcileDeposit. btnOK either
' reconciles and closes, or opens pnlJE, where btnCreate posts paired journal entries and
' reconciles only if all of them succeed; btnSkip and btnCancel close the form by disposing it.
Partial Public Class frmReconciliation
    Inherits System.Windows.Forms.Form

    Private Sub Reconciliation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim D As DataRowView
        Dim p As Panel

        ' While True, SetStartDate returns at once, so value changes made below do not ask
        ' GetBalance for a balance before UsrAcct1 has its checkbook and type. Setting
        ' DateTimePicker2 fires ValueChanged, which calls SetStartDate. Shown takes the first
        ' balance after this flag is cleared.
        bIniting = True
        ' The ticks are turned by the CellClick handlers alone: Mono's check box cell turned them
        ' back when its own edit ended.
        dgChecks.Columns(0).ReadOnly = True
        dgdeposits.Columns(0).ReadOnly = True
        Prop1.Items.Clear()
        prop2.Items.Clear()

        ' The statement date defaults to one day before the date FirstOfMonth gives for
        ' gPostingDate. If that is the first of the posting month, a posting date of 15 March
        ' gives a statement date of 28 or 29 February.
        DateTimePicker2.Value = DateAdd(DateInterval.Day, -1, FirstOfMonth(gPostingDate))


        ' Both property lists on the journal-entry panel get the same names, in the order of
        ' frmMain's PropertyBindingSource. btnCreate later looks the chosen name up again in this
        ' form's own PropertyBindingSource to get the property ID.
        For Each D In frmMain.PropertyBindingSource
            Prop1.Items.Add(D.Item("Property_Name"))
            prop2.Items.Add(D.Item("Property_Name"))
        Next

        If Prop1.Items.Count > 0 Then
            Prop1.SelectedIndex = 0
            prop2.SelectedIndex = 0
        End If


        ' The panel is centred across and placed a quarter of the way down, using the form's size
        ' at load time. For an 800 by 600 form and a 400 by 200 panel, Left is 200 and Top is 100.
        p = Me.pnlJE
        p.Left = (Me.Width - p.Width) * 0.5
        p.Top = (Me.Height - p.Height) * 0.25
        p.Visible = False
        p = Nothing

        ' Constraints are switched off before the three tables are filled one at a time. Rows in
        ' Receipts or Checks are then not checked against any keys or relations of the dataset,
        ' including ones pointing at Property rows not yet loaded.
        _2008dataDataSet.EnforceConstraints = False

        ' The connection strings must be set before the Fill calls below, which use them.
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
        ChecksTableAdapter.Connection.ConnectionString = DataConnection


        ReceiptsTableAdapter.Fill(_2008dataDataSet.Receipts)
        ChecksTableAdapter.Fill(_2008dataDataSet.Checks)
        PropertyTableAdapter.Fill(_2008dataDataSet._Property)

        ' All three account pickers are scoped to the checkbook current in frmMain, with
        ' Guid.Empty as property. UsrAcct1 is the cash account whose balance SetStartDate shows.
        ' Each journal entry pair in btnCreate combines it with the expense or income account.
        UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct1.PropertyID = System.Guid.Empty
        UsrAcct1.Enable = True
        UsrAcct1.Type = usrAcct.uType.DefaultCash


        UsrAcct2.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct2.PropertyID = System.Guid.Empty
        UsrAcct2.Type = usrAcct.uType.Expense

        UsrAcct3.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct3.PropertyID = System.Guid.Empty
        UsrAcct3.Type = usrAcct.uType.Income

        ' The date given to every journal entry posted from btnCreate.
        DateTimePicker3.Value = gPostingDate

        bIniting = False

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Reconciliation_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Shown runs after Load has cleared bIniting, so SetStartDate here computes the first
        ' starting balance. The totals are then calculated for the loaded grids.
        If Cursor.Current = Cursors.WaitCursor Then
            Cursor.Current = Cursors.Default
        End If
        SetStartDate()
        ToolStripComboBox1.Text = "Unreconciled"
        ToolStripComboBox2.Text = "Unreconciled"
        CalculateTotals()

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub UsrAcct3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct3.Load

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Interest.TextChanged

        ' Interest feeds the outstanding figure and is copied to interest1, the amount btnCreate
        ' posts. The copy can still be edited on the panel before posting.
        CalculateOutstanding()
        interest1.Text = Interest.Text

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub UnRecTtl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnRecTtl.TextChanged

        CalculateOutstanding()

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartingCash.TextChanged

        CalculateOutstanding()

    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        CalculateOutstanding()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankChgs.TextChanged

        ' As with interest: recalculate, then copy to bkchg2, the bank-charge amount btnCreate
        ' posts.
        CalculateOutstanding()
        bkchg2.Text = BankChgs.Text

    End Sub


    Private Sub BANK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BANK.TextChanged

        CalculateOutstanding()

    End Sub

    Private Sub BANK_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BANK.Validated

        ' Normalises the entry to two-decimal currency text in the current culture; for example,
        ' 1234.5 becomes $1,234.50 under a US culture. Anything IsNumeric rejects, including an
        ' empty box, becomes $0.00. Changing the text fires TextChanged, so CalculateOutstanding
        ' runs again with the formatted value.
        If IsNumeric(BANK.Text) Then
            BANK.Text = CDec(BANK.Text).ToString("c2")
        Else
            BANK.Text = "$0.00"
        End If

    End Sub

    Private Sub RecU_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecU.TextChanged

        CalculateOutstanding()

    End Sub

    Private Sub ReceiptsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub dgChecks_CellBorderStyleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgChecks.CellBorderStyleChanged

    End Sub

    Private Sub ChecksDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgChecks.CellClick

        ' Only body cells of the tick column respond; RowIndex -1 is the header. Because the
        ' column is read-only, code flips the value and recalculates the totals at once. A cell
        ' holding Nothing reads as False and so becomes True.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            dgChecks.Rows(e.RowIndex).Cells(0).Value = Not CBool(dgChecks.Rows(e.RowIndex).Cells(0).Value)
            CalculateTotals()
        End If

    End Sub

    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgChecks.CellContentClick

    End Sub

    Private Sub DIFF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIFF.TextChanged

        Showtip()

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UsrAcct1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct1.Load

    End Sub

    ''' <summary>
    ''' Shows in StartingCash the GetBalance result for the UsrAcct1 account and the current
    ''' checkbook, with Guid.Empty as property, from the checkbook's Fiscal_Begin date to the
    ''' statement date in DateTimePicker2. Setting StartingCash fires its TextChanged handler, which
    ''' recalculates the outstanding figures.
    ''' </summary>
    Sub SetStartDate()

        Dim RecBal As Decimal
        Dim bReconcile As Boolean
        Dim fdate As Date

        If bIniting = True Then Exit Sub

        fdate = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")

        RecBal = GetBalance(fdate, DateTimePicker2.Value.Date, True, _
                             UsrAcct1.Account, frmMain.CheckBookBindingSource.Current("ID"), System.Guid.Empty, False)

        StartingCash.Text = RecBal.ToString("c2")

    End Sub

    Private Sub UsrAcct1_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct1.ValueChanged

        ' A new cash account changes the starting balance and the rows the grids are filtered to.
        ' The balance is recomputed first, both filters are reapplied, and ReconcileDeposit runs.
        ' The outstanding figures come last so they see all of that.
        SetStartDate()
        setDepFilter(-1)
        SetFilter()
        ReconcileDeposit()
        CalculateOutstanding()

    End Sub

    Private Sub UsrAcct1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UsrAcct1.Validating

    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus

    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

        ' The same chain as for an account change, without ReconcileDeposit, plus CalculateTotals
        ' so the ticked sums match the refiltered rows.
        SetStartDate()
        setDepFilter(-1)
        SetFilter()
        CalculateOutstanding()
        CalculateTotals()

    End Sub
    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bkchg2.TextChanged

    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlJE.Paint

    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click

    End Sub

    Private Sub btnSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkip.Click
        ' Closes the form without calling Reconcile and without posting any journal entry.
        pnlJE.Visible = False
        Dispose()

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles interest1.TextChanged


    End Sub

    Private Sub UsrAcct2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct2.Load

    End Sub

    Private Sub DateTimePicker3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3.ValueChanged

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click


    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim bHasBankChgs As Boolean
        Dim bHasInterest As Boolean
        ' CDec parses the formatted text in the current culture. The panel opens when either
        ' amount is above zero, and inside it each section is enabled when its amount is nonzero.
        ' Interest -5 with charges 3 opens the panel with both sections enabled. Interest -5 with
        ' charges 0 does not open it; the form reconciles and closes instead.
        If CDec(Interest.Text) > 0 Or CDec(BankChgs.Text) > 0 Then
            Label29.Text = "Create Journal Entries"
            bHasInterest = Not (CDec(Interest.Text) = 0)
            bHasBankChgs = Not (CDec(BankChgs.Text) = 0)
            Label31.Enabled = bHasInterest
            Label33.Enabled = bHasInterest
            Label36.Enabled = bHasInterest
            interest1.Enabled = bHasInterest
            Prop1.Enabled = bHasInterest
            UsrAcct3.Enabled = bHasInterest
            UsrAcct3.Enable = bHasInterest
            Label32.Enabled = bHasBankChgs
            Label34.Enabled = bHasBankChgs
            Label35.Enabled = bHasBankChgs
            bkchg2.Enabled = bHasBankChgs
            prop2.Enabled = bHasBankChgs
            UsrAcct2.Enabled = bHasBankChgs
            UsrAcct2.Enable = bHasBankChgs
            pnlJE.Visible = True
            ' OK and Cancel are disabled while the panel is open, leaving Button2, btnSkip and
            ' btnCreate as the ways out.
            btnOK.Enabled = False
            btnCancel.Enabled = False
        Else
            Reconcile()
            Dispose()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Leaves the panel without posting and restores OK and Cancel.
        btnOK.Enabled = True
        btnCancel.Enabled = True
        pnlJE.Visible = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub ReceiptsDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        frmMain.DisplayReceipt("All", False, ReceiptsBindingSource.Current("ID"))

    End Sub

    Private Sub ChecksDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgChecks.CellContentDoubleClick


    End Sub

    Private Sub ToolStrip2_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip2.ItemClicked

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click


        If dgdeposits.RowCount = 0 Then Exit Sub

        ' Passes the second cell of the first selected row to frmMain.DisplayDeposits; an empty
        ' grid is left alone.
        frmMain.DisplayDeposits(dgdeposits.SelectedRows.Item(0).Cells(1).Value)

    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged

        ' ReconcileDeposit runs before the deposit filter is reapplied with -1.
        ReconcileDeposit()
        setDepFilter(-1)

    End Sub

    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged

        ' The check filter is applied first, so SetCheckRec then resets the ticks of the newly
        ' shown rows to their stored Reconciled values.
        SetFilter()
        SetCheckRec()

    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub

    Private Sub bkchg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bkchg2.TextChanged

    End Sub

    ''' <summary>
    ''' Posts the adjustments chosen on the panel and calls Reconcile only if every nonzero amount
    ''' posted. The form is disposed either way.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim bInterestPosted As Boolean
        Dim bBankChgsPosted As Boolean
        Dim Pr As Integer
        Dim PropID As Guid
        Dim CheckbookID As Guid
        Dim zGuid As Guid

        pnlJE.Visible = False

        ' bInterestPosted and bBankChgsPosted become True only when their amount is zero or both of their entries succeed.
        bInterestPosted = False
        bBankChgsPosted = False
        If CDec(interest1.Text) <> 0 Then
            ' The chosen name must match a Property_Name in this form's PropertyBindingSource. If
            ' it does not, Pr is -1, nothing is posted and bInterestPosted stays False.
            Pr = PropertyBindingSource.Find("Property_Name", Prop1.Text)
            If Pr > -1 Then
                PropertyBindingSource.Position = Pr
                PropID = PropertyBindingSource.Current("ID")
                CheckbookID = frmMain.CheckBookBindingSource.Current("ID")
                ' Each adjustment is two entries with the same amount, description, date,
                ' checkbook and property. The first goes to the cash account (UsrAcct1) and the
                ' second to the income account, with the opposite fourth argument. The second is
                ' tried only if the first returns True, and a False from either leaves the flag
                ' False and blocks Reconcile.
                If CreateJournalEntry(UsrAcct1.Account, CType(interest1.Text, Decimal), "Interest Earned", True, DateTimePicker3.Value, CheckbookID, PropID, _2008dataDataSet) Then
                    If CreateJournalEntry(UsrAcct3.Account, CType(interest1.Text, Decimal), "Interest Earned", False, DateTimePicker3.Value, CheckbookID, PropID, _2008dataDataSet) Then
                        bInterestPosted = True
                    End If
                End If
            End If
        Else
            bInterestPosted = True
        End If


        ' Bank charges mirror the interest pair with the fourth argument reversed: False for the
        ' cash account, True for the expense account (UsrAcct2).
        If CDec(bkchg2.Text) <> 0 Then

            Pr = PropertyBindingSource.Find("Property_Name", prop2.Text)
            PropertyBindingSource.Position = Pr

            PropID = PropertyBindingSource.Current("ID")
            CheckbookID = frmMain.CheckBookBindingSource.Current("ID")
            If Pr > -1 Then
                If CreateJournalEntry(UsrAcct1.Account, CType(bkchg2.Text, Decimal), "Bank Charges", False, DateTimePicker3.Value, CheckbookID, PropID, _2008dataDataSet) Then
                    If CreateJournalEntry(UsrAcct2.Account, CType(bkchg2.Text, Decimal), "Bank Charges", True, DateTimePicker3.Value, CheckbookID, PropID, _2008dataDataSet) Then
                        bBankChgsPosted = True
                    End If
                End If
            End If
        Else
            bBankChgsPosted = True
        End If


        ' For example, interest 12.50 posted with charges 0 leaves both flags True and reconciles.
        ' A property name not found for a nonzero amount leaves its flag False, and the form
        ' closes unreconciled.
        If bBankChgsPosted And bInterestPosted Then


            Reconcile()

        End If
        Dispose()


    End Sub

    Private Sub Interest_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Interest.Validated

        ' Same normalisation as BANK: numeric text becomes two-decimal currency, and anything else
        ' becomes $0.00.
        If IsNumeric(Interest.Text) Then
            Interest.Text = CDec(Interest.Text).ToString("C2")
        Else
            Interest.Text = "$0.00"
        End If

    End Sub

    Private Sub BankChgs_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles BankChgs.Validated

        If IsNumeric(BankChgs.Text) Then
            BankChgs.Text = CDec(BankChgs.Text).ToString("C2")
        Else
            BankChgs.Text = "$0.00"
        End If

    End Sub

    Private Sub UnrecD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnrecD.TextChanged

        CalculateOutstanding()

    End Sub

    Private Sub UnrecD_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrecD.Validated

        ' Same normalisation as BANK, applied to the unreconciled deposits box.
        If IsNumeric(UnrecD.Text) Then
            UnrecD.Text = CDec(UnrecD.Text).ToString("C2")
        Else
            UnrecD.Text = "$0.00"
        End If

    End Sub

    Private Sub btnDrill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrill.Click

        ' Opens, through frmMain, the check whose ID is at the current position of
        ' ChecksBindingSource.
        frmMain.DisplayCheck("All", False, ChecksBindingSource.Current("ID"))

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub dgdeposits_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdeposits.CellClick


        ' Same toggle as the checks grid, applied to the deposits tick column.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            dgdeposits.Rows(e.RowIndex).Cells(0).Value = Not CBool(dgdeposits.Rows(e.RowIndex).Cells(0).Value)
            CalculateTotals()
        End If


    End Sub

    Private Sub dgdeposits_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdeposits.CellContentClick

    End Sub

    Private Sub dgdeposits_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdeposits.CellContentDoubleClick

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectDep.Click

        Dim row As DataGridViewRow

        ' Each row is made current and taken through BeginEdit/EndEdit before the tick is set, so
        ' no open edit is left; Mono's EndEdit writes the editor's old value back over a tick set
        ' during the edit.
        For Each row In dgdeposits.Rows
            dgdeposits.CurrentCell = row.Cells(0)
            dgdeposits.BeginEdit(True)
            dgdeposits.EndEdit()
            row.Cells(0).Value = True
        Next
        ' Totals are recalculated once after all rows are ticked, rather than per row.
        CalculateTotals()

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearDep.Click

        Dim row As DataGridViewRow

        For Each row In dgdeposits.Rows
            dgdeposits.CurrentCell = row.Cells(0)
            dgdeposits.BeginEdit(True)
            dgdeposits.EndEdit()
            row.Cells(0).Value = False
        Next

        CalculateTotals()

    End Sub

    Private Sub dgdeposits_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdeposits.CellDoubleClick

        ' The tick column and the header are excluded, so a double-click there does not open a
        ' deposit. Other cells pass the row's second cell to DisplayDeposits.
        If e.ColumnIndex = 0 OrElse e.RowIndex < 0 Then Exit Sub

        frmMain.DisplayDeposits(dgdeposits.Rows(e.RowIndex).Cells(1).Value)

    End Sub

    Private Sub ChecksDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgChecks.CellDoubleClick

        ' Reads the check ID from the binding source's current position rather than from
        ' e.RowIndex.
        If e.ColumnIndex = 0 Then Exit Sub

        frmMain.DisplayCheck("All", False, ChecksBindingSource.Current("ID"))

    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDeps.Click

        ' ReconcileDeposit and then RefreshDeposits run under a wait cursor. The cursor is
        ' restored only if neither throws.
        Cursor = Cursors.WaitCursor
        ReconcileDeposit()
        RefreshDeposits("")
        Cursor = Cursors.Default

    End Sub

    Private Sub ToolStripButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChecks.Click

        ' ReconcileChecks writes the ticks straight to the database through DAO, outside the
        ' dataset. Checks is refilled afterwards so the table holds the stored Reconciled values
        ' again.
        ReconcileChecks()
        ChecksTableAdapter.Fill(_2008dataDataSet.Checks)

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCkUnreconcile.Click

        Dim row As DataGridViewRow

        Cursor = Cursors.WaitCursor

        ' Clears the tick on every check row. The rows reach the database only when
        ' ReconcileChecks runs from btnSaveChecks.
        For Each row In dgChecks.Rows
            dgChecks.CurrentCell = row.Cells(0)
            dgChecks.BeginEdit(True)
            dgChecks.EndEdit()
            row.Cells(0).Value = False
        Next
        CalculateTotals()
        Cursor = Cursors.Default
    End Sub

    Private Sub btnCkReconcile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCkReconcile.Click

        Dim row As DataGridViewRow

        ' Ticks every check row, using the same edit sequence as the other select and clear loops,
        ' then recalculates the totals once.
        For Each row In dgChecks.Rows
            dgChecks.CurrentCell = row.Cells(0)
            dgChecks.BeginEdit(True)
            dgChecks.EndEdit()
            row.Cells(0).Value = True
        Next
        CalculateTotals()

    End Sub

    Private Sub SplitContainer6_Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer6.Paint

    End Sub

    Private Sub dgChecks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgChecks.CellFormatting

        If e.ColumnIndex = 0 Then
            Exit Sub

        End If

    End Sub

    Private Sub dgChecks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgChecks.DataError


        ' Handling DataError replaces the grid's default error dialog with a message box showing
        ' the exception text.
        MsgBox(e.Exception.Message)


    End Sub
    ''' <summary>
    ''' Copies each row's stored Reconciled value back into the tick column, dropping ticks not yet
    ''' saved, then recalculates the totals.
    ''' </summary>
    Private Sub SetCheckRec()

        Dim row As DataGridViewRow


        Cursor = Cursors.WaitCursor
        For Each row In dgChecks.Rows
            row.Cells(0).Value = row.Cells("Reconciled").Value
        Next
        CalculateTotals()
        Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Writes each grid row's tick to the Reconciled field of its Checks record. The database at
    ''' gBRIDEVIKDatabase is opened through DAO with System.mdw as the workgroup file.
    ''' </summary>
    Sub ReconcileChecks()

        Dim DBM As DAO.DBEngine
        Dim DB As DAO.Database
        Dim RS As DAO.Recordset
        Dim strSQL As String
        Dim RecordCount As Integer = 0
        Dim row As DataGridViewRow
        Dim ID As String
        Dim RecDate As Date
        Dim BNK As Decimal = 0
        Dim er As Exception
        Dim Bal As Boolean = False

        DBM = New DAO.DBEngine
        DBM.SystemDB = "System.mdw"

        Cursor = Cursors.WaitCursor
        DB = DBM.OpenDatabase(gBRIDEVIKDatabase)

        If dgChecks.Rows.Count > 0 Then
            For Each row In dgChecks.Rows
                ' The record is found by the ID2 cell. Single quotes are doubled so an ID
                ' containing one stays inside the SQL string literal.
                ID = row.Cells("ID2").Value.ToString

                ' A tick cell holding Nothing converts to False.
                Bal = row.Cells(0).Value
                strSQL = "Select * from Checks where Id= '" & ID.ToString.Replace("'", "''") & "'"


                RS = DB.OpenRecordset(strSQL)

                ' Only the first matching record is updated, and a check with no record is
                ' skipped. Each recordset is closed inside the loop before the next one opens.
                If RS.RecordCount > 0 Then
                    RS.Edit()
                    RS.Fields("Reconciled").Value = Bal
                    RS.Update()
                    RS.MoveNext()

                End If
                RS.Close()

            Next

        End If

        ' RS was already closed in the loop, and is Nothing when the grid has no rows. Exceptions
        ' from this Close and from DB.Close are caught into er and not rethrown.
        Try
            RS.Close()

        Catch ex As Exception
            er = ex
        End Try

        Try
            DB.Close()
        Catch ex As Exception
            er = ex

        End Try

        RS = Nothing
        DB = Nothing
        DBM = Nothing

        ' Refills only Receipts; btnSaveChecks refills Checks after this returns.
        ReceiptsTableAdapter.Fill(_2008dataDataSet.Receipts)

        Cursor = Cursors.Default

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Opens the BankRec report in the Accounting group through frmMain.DisplayReports.
        frmMain.DisplayReports("Accounting", "BankRec", "", False, 1, 2, -1, False)

    End Sub
End Class
