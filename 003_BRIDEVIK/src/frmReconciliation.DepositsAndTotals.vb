' Manages the deposit side of a bank reconciliation form and the figures that summarize it.
' setDepFilter filters and sorts the receipts binding source, then calls RefreshDeposits, which
' builds one grid row per deposit number by totalling that deposit's receipts straight from the
' Access database through DAO. CalculateTotals sums the ticked and unticked rows of the deposit
' and check grids into labels, and CalculateOutstanding and Showtip turn those labels into an
' ending balance, a difference against the bank figure and a hint. Reconcile writes the deposit
' ticks back to every matching receipt, then saves both table adapters.
Imports System.Windows
Imports System.Windows.Forms
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports BRIDEVIK.modGeneral


Partial Public Class frmReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each deposit row's tick (cell 0) onto every Receipts record in the current checkbook
    ''' group with that deposit number, so one tick reconciles all items of a deposit.
    ''' </summary>
    Public Sub ReconcileDeposit()
        Dim r As DAO.Recordset
        Dim sSql As String

        Dim dbs As DAO.Database
        Dim db As DAO.DBEngine
        Dim ws As DAO.Workspace
        db = New DAO.DBEngine
        db.SystemDB = "System.mdw"
        Me.Cursor = Cursors.WaitCursor

        Dim ddate As Date
        Dim depositItm As DataGridViewRow
        Dim depositnumber, tmp, NumItems As Integer
        Dim datefld As String, TtlAmount As Decimal
        Dim bReconciled As Boolean

        TtlAmount = 0.0

        bReconciled = 0


        ' The edits go straight to the database file, not through the dataset, so the Fill at the
        ' end is what makes the bound Receipts table show the new Reconciled values.
        dbs = db.OpenDatabase(gBRIDEVIKDatabase)

        If dgdeposits.Rows.Count > 0 Then
            For Each depositItm In dgdeposits.Rows

                depositnumber = depositItm.Cells("DepNum").Value
                bReconciled = depositItm.Cells(0).Value

                sSql = "Select * from Receipts where Group_Id= '" & frmMain.CheckBookBindingSource.Current("ID").ToString.Replace("'", "''") & _
                    "' and DepositNumber = " & depositnumber.ToString

                r = dbs.OpenRecordset(sSql)

                If r.RecordCount > 0 Then
                    Do Until r.EOF
                        With r
                            .Edit()
                            .Fields("Reconciled").Value = bReconciled
                            .Update()
                            .MoveNext()
                        End With
                    Loop
                End If
                r.Close()
            Next
        End If
        ' Each recordset is closed inside the loop, and r is Nothing when the grid is empty, so
        ' this close can throw; the empty Catch absorbs both cases.
        Try
            r.Close()
        Catch ex As Exception
        End Try

        Try
            dbs.Close()
        Catch ex As Exception
        End Try
        r = Nothing
        dbs = Nothing
        db = Nothing
        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Builds one grid row per distinct deposit number in the filtered receipts, holding the
    ''' deposit's reconciled flag, date, item count and currency total.
    ''' </summary>
    Public Sub RefreshDeposits(Optional ByVal sql As String = "")

        Dim r As DAO.Recordset
        Dim sSql As String

        Dim dbs As DAO.Database
        Dim db As DAO.DBEngine
        Dim ws As DAO.Workspace
        db = New DAO.DBEngine
        db.SystemDB = "System.mdw"
        Me.Cursor = Cursors.WaitCursor

        Dim ddate As Date
        Dim depositItm As DataGridViewRow
        Dim depositnumber, tmp, NumItems As Integer
        Dim datefld As String, TtlAmount As Decimal
        Dim bReconciled As Boolean, UnclearedUncleared As Boolean, UnDepU As Boolean

        TtlAmount = 0.0

        bReconciled = 0
        dgdeposits.Rows.Clear()

        dbs = db.OpenDatabase(gBRIDEVIKDatabase)

        ' Grouping only notices a change from the previous receipt's number, so it relies on the
        ' DepositNumber sort set in setDepFilter. Unsorted input could give the same deposit two
        ' rows.
        If ReceiptsBindingSource.Count > 0 Then
            depositnumber = 0
            ReceiptsBindingSource.MoveFirst()

            For Each rcpt As DataRowView In ReceiptsBindingSource
                If Not IsDBNull(rcpt("DepositNumber")) Then
                    If depositnumber <> rcpt("DepositNumber") Then
                        depositnumber = rcpt("DepositNumber")
                        NumItems = 0
                        TtlAmount = 0.0
                        bReconciled = 0

                        ' The totals come from a fresh query on group and deposit number alone, so
                        ' they count every receipt of that deposit, even ones the binding source
                        ' filter hides.
                        sSql = "Select * from Receipts where Group_Id= '" & frmMain.CheckBookBindingSource.Current("ID").ToString.Replace("'", "''") & _
                            "' and DepositNumber = " & depositnumber.ToString

                        r = dbs.OpenRecordset(sSql)

                        If r.RecordCount > 0 Then

                            Do Until r.EOF

                                ' Receipts without a PostDate add nothing to the count or total.
                                ' If none of a deposit's receipts has one, ddate keeps the
                                ' previous deposit's date.
                                If Not IsDBNull(r.Fields("PostDate").Value) Then

                                    ddate = r.Fields("PostDate").Value
                                    ' The row shows as reconciled if any one of its receipts is
                                    ' reconciled.
                                    If r.Fields("Reconciled").Value = True Then bReconciled = 1
                                    TtlAmount = TtlAmount + r.Fields("Check_amt").Value

                                    NumItems = NumItems + 1
                                End If
                                r.MoveNext()
                            Loop

                            dgdeposits.Rows.Add()
                            depositItm = dgdeposits.Rows(dgdeposits.Rows.Count - 1)
                            depositItm.Cells(0).Value = bReconciled
                            depositItm.Cells("DepNum").Value = depositnumber.ToString
                            depositItm.Cells("colDate").Value = ddate.ToShortDateString
                            depositItm.Cells("NumItems").Value = NumItems.ToString
                            ' Stored as a "c2" currency string; CalculateTotals reads it back with
                            ' CDec.
                            depositItm.Cells("TtlAmount").Value = TtlAmount.ToString("c2")
                        End If
                        r.Close()
                    End If
                End If
            Next
        End If
        Try
            r.Close()
        Catch ex As Exception
        End Try

        Try
            dbs.Close()
        Catch ex As Exception
        End Try
        r = Nothing
        dbs = Nothing
        db = Nothing
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Finds the first non-null deposit number from the top of the receipts and the last from the
    ''' bottom, then queries every number from the bottom value up to the top value. Numbers with no
    ''' receipts add no row.
    ''' </summary>
    Public Sub BadRefreshDeposits(Optional ByVal sql As String = "")

        Dim r As DAO.Recordset
        Dim sSql As String

        Dim dbs As DAO.Database
        Dim db As DAO.DBEngine
        Dim ws As DAO.Workspace
        db = New DAO.DBEngine
        db.SystemDB = "System.mdw"
        Me.Cursor = Cursors.WaitCursor

        Dim ddate As Date
        Dim depositItm As DataGridViewRow
        Dim depositnumber, tmp, NumItems As Integer
        Dim datefld As String, TtlAmount As Decimal
        Dim bReconciled As Boolean, UnclearedUncleared As Boolean, UnDepU As Boolean

        TtlAmount = 0.0

        bReconciled = 0
        dgdeposits.Rows.Clear()

        dbs = db.OpenDatabase(gBRIDEVIKDatabase)

        If ReceiptsBindingSource.Count > 0 Then
            ReceiptsBindingSource.MoveFirst()
            While IsDBNull(ReceiptsBindingSource.Current("DepositNumBER"))
                ReceiptsBindingSource.MoveNext()
            End While
            If Not IsDBNull(ReceiptsBindingSource.Current("DepositNumBER")) Then
                depositnumber = ReceiptsBindingSource.Current("DepositNumber")
            Else
                depositnumber = frmMain.CheckBookBindingSource.Current("Next_Dep_Nbr")
            End If
            ReceiptsBindingSource.MoveLast()
            While IsDBNull(ReceiptsBindingSource.Current("DepositNumBER"))
                ReceiptsBindingSource.MovePrevious()
            End While

            tmp = ReceiptsBindingSource.Current("DepositNumber")
            For i = tmp To depositnumber
                NumItems = 0
                TtlAmount = 0.0
                bReconciled = 0

                sSql = "Select * from Receipts where Group_Id= '" & frmMain.CheckBookBindingSource.Current("ID").ToString.Replace("'", "''") & _
                    "' and DepositNumber = " & i.ToString

                r = dbs.OpenRecordset(sSql)

                If r.RecordCount > 0 Then

                    Do Until r.EOF

                        ' Unlike RefreshDeposits, there is no null check on PostDate here.
                        ddate = r.Fields("PostDate").Value
                        If r.Fields("Reconciled").Value = True Then bReconciled = 1
                        TtlAmount = TtlAmount + r.Fields("Check_amt").Value

                        NumItems = NumItems + 1

                        r.MoveNext()
                    Loop


                    dgdeposits.Rows.Add()
                    depositItm = dgdeposits.Rows(dgdeposits.Rows.Count - 1)
                    depositItm.Cells(0).Value = bReconciled
                    depositItm.Cells("DepNum").Value = i.ToString
                    depositItm.Cells("colDate").Value = ddate.ToShortDateString
                    depositItm.Cells("NumItems").Value = NumItems.ToString
                    depositItm.Cells("TtlAmount").Value = TtlAmount.ToString("c2")
                End If
                r.Close()
            Next
        End If
        Try
            r.Close()
        Catch ex As Exception
        End Try

        Try
            dbs.Close()
        Catch ex As Exception
        End Try
        r = Nothing
        dbs = Nothing
        db = Nothing
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Turns the status combo choice into a RowFilter for the receipts binding source. A deposit
    ''' number of zero or more limits it to that one deposit; otherwise receipts posted after the
    ''' picker date are excluded.
    ''' </summary>
    Public Sub setDepFilter(Optional ByVal intnum As Integer = -1)
        Dim strfilter As String
        If bIniting Then Exit Sub
        If ToolStripComboBox1.ComboBox.Text = "All" Then
            strfilter = ""
        ElseIf ToolStripComboBox1.ComboBox.Text = "Reconciled - Year" Then
            ' Access-style # date literals. For example, the Month choice with the picker in month
            ' 3 gives "postdate >= #3/1/<year>#". Any choice not listed falls to the
            ' unreconciled-only filter.
            strfilter = " and Reconciled = true and postdate >= #1/1/" & DateTimePicker2.Value.Year.ToString & "#"
        ElseIf ToolStripComboBox1.ComboBox.Text = "Reconciled - Quarter" Then
            strfilter = " and Reconciled = true and postdate >= #" & modGeneral.StartOfQuarter(DateTimePicker2.Value) & "# "
        ElseIf ToolStripComboBox1.ComboBox.Text = "Reconciled - Month" Then
            strfilter = " and Reconciled = true and postdate >= #" & DateTimePicker2.Value.Month.ToString & "/1/" & DateTimePicker2.Value.Year.ToString & "# "
        Else
            strfilter = " and Reconciled = False"
        End If
        ' The sort must be in place before RefreshDeposits runs, because its grouping depends on
        ' equal deposit numbers being adjacent.
        Me.ReceiptsBindingSource.Sort = "DepositNumber ASC, PostDate ASC"
        Depsql = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString() & _
        "' and  cash_account = '" & UsrAcct1.Account.ToString.Trim & _
        "' and (poststatus =1 or poststatus =3)" & strfilter
        If intnum > -1 Then
            Depsql = Depsql & " and DepositNumber = " & intnum.ToString
        Else
            Depsql = Depsql & " and postdate <= #" & DateTimePicker2.Value.Date & "#"
        End If
        Me.ReceiptsBindingSource.Filter = Depsql
        Me.ReceiptsBindingSource.MoveFirst()
        Label1.Visible = True
        ' The refresh rebuilds the grid, so the Save button state and the totals are worked out
        ' only after it.
        Me.RefreshDeposits()
        Me.ToolStripButton2.Enabled = dgdeposits.Rows.Count > 0
        ToolStripComboBox2.Visible = True
        CalculateTotals()
    End Sub
    ''' <summary>
    ''' Builds the same kind of status filter for the checks binding source, using the post_date
    ''' field, poststatus 1 only, and the cash account without trimming.
    ''' </summary>
    Public Sub SetFilter()
        Dim strfilter, strsql As String
        'Keep from undesired event firing
        If bIniting Then Exit Sub
        If ToolStripComboBox2.ComboBox.Text = "All" Then
            strfilter = ""
        ElseIf ToolStripComboBox2.ComboBox.Text = "Reconciled - Year" Then
            strfilter = " and Reconciled = true and post_date >= #1/1/" & DateTimePicker2.Value.Year.ToString & "#"
        ElseIf ToolStripComboBox2.ComboBox.Text = "Reconciled - Quarter" Then
            strfilter = " and Reconciled = true and post_date >= #" & modGeneral.StartOfQuarter(DateTimePicker2.Value) & "#"
        ElseIf ToolStripComboBox2.ComboBox.Text = "Reconciled - Month" Then
            strfilter = " and Reconciled = true and post_date >= #" & DateTimePicker2.Value.Month.ToString & "/1/" & DateTimePicker2.Value.Year.ToString & "#"
        Else
            strfilter = " and Reconciled = False"
        End If

        strsql = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString() & "' and   poststatus =1  " & strfilter
        ' The upper date bound is quoted with single quotes here rather than wrapped in # as in
        ' the receipts filter.
        strsql = strsql & " and post_date <= '" & DateTimePicker2.Value.Date & "' and Cash_account ='" & UsrAcct1.Account.ToString & "'"

        Me.ChecksBindingSource.Filter = strsql
        ' OK depends on the user's accounting edit right; drill-down needs at least one check row.
        btnOK.Enabled = gUser.Edit_Accounting
        btnDrill.Enabled = dgChecks.Rows.Count > 0

    End Sub


    Public Sub CreateJE()

    End Sub
    Public Sub Reconcile()
        ValidateActive(Me)
        ' The ticks stand in unbound columns: finishing writes them as the grids' Save buttons do.
        ReconcileDeposit()
        ReconcileChecks()
        ' EndEdit commits any pending grid edit to the dataset so the following Update sends it to
        ' the database.
        Me.ReceiptsBindingSource.EndEdit()
        Me.ChecksBindingSource.EndEdit()
        Me.ReceiptsTableAdapter.Update(Me._2008dataDataSet.Receipts)
        Me.ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)
    End Sub
    Public Sub Showtip()
        ' Comparing with "" tests for a non-empty label. The divisible-by-9 check works in cents:
        ' a 9.00 difference (143.23 keyed as 134.23) gives 900, and 900 Mod 9 is 0.
        If DIFF.Text > "" Then
            lblTip.Visible = True
            If CDec(DIFF.Text) = 0 Then
                lblTip.Text = "Congratulations! You're reconciled."
            ElseIf (CDec(DIFF.Text) * 100) Mod 9 = 0 Then
                lblTip.Text = "Tip: The difference is divisible by 9, so it can indicate a transpostion error. Look for an error like $134.23 instead of $143.23"
            Else
                lblTip.Text = "Tip: Verify your previous reconciliation, and check each Deposit and Disbursement."
            End If
        Else
            lblTip.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Ending = Starting - RecU + UnrecD + Interest - BankChgs + UnRecTtl, skipping blank boxes.
    ''' Example: 1000 - 200 + 5 - 10 + 50 = 845; a bank figure of 845 gives DIFF 0.
    ''' </summary>
    Public Sub CalculateOutstanding()
        Dim Ending As Decimal
        Try
            Ending = 0.0
            If StartingCash.Text > "" Then Ending = CDec(StartingCash.Text)
            If RecU.Text > "" Then Ending = Ending - CDec(RecU.Text)
            If UnrecD.Text > "" Then Ending = Ending + CDec(UnrecD.Text)
            If Interest.Text > "" Then Ending = Ending + CDec(Interest.Text)
            If BankChgs.Text > "" Then Ending = Ending - CDec(BankChgs.Text)
            If UnRecTtl.Text > "" Then Ending = Ending + CDec(UnRecTtl.Text)

            EndingCash.Text = Ending.ToString("c2")

            If BANK.Text > "" Then
                DIFF.Text = (Ending - CDec(BANK.Text)).ToString("C2")
            End If
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Splits both grids by the tick in cell 0 into counts and sums. The unreconciled sums feed
    ''' RecU and UnRecTtl, which CalculateOutstanding uses.
    ''' </summary>
    Public Sub CalculateTotals()

        Dim item As DataGridViewRow
        Dim item2 As DataGridViewRow
        Dim NumDisReconciled, NumDisUnreconciled, NumDepReconciled, NumDepUnreconciled As Integer
        Dim DisReconciled, DisUnReconciled, DepReconciled, DepUnReconciled As Double
        NumDisReconciled = 0
        NumDisUnreconciled = 0
        DisReconciled = 0.0
        DisUnReconciled = 0.0
        NumDepReconciled = 0
        NumDepUnreconciled = 0
        DepReconciled = 0.0
        DepUnReconciled = 0.0
        For Each item In dgdeposits.Rows
            If item.Cells(0).Value = True Then
                NumDepReconciled += 1
                DepReconciled += CDec(item.Cells("TtlAmount").Value)
            Else
                NumDepUnreconciled += 1
                DepUnReconciled += CDec(item.Cells("TtlAmount").Value)
            End If
        Next
        For Each item2 In dgChecks.Rows
            If item2.Cells(0).Value = True Then
                NumDisReconciled += 1
                ' In the checks grid the amount is taken from cell 4; null amounts still count
                ' toward the number of checks but not the sum.
                If Not IsDBNull(item2.Cells(4).Value) Then DisReconciled += CDec(item2.Cells(4).Value)
            Else
                NumDisUnreconciled += 1
                If Not IsDBNull(item2.Cells(4).Value) Then DisUnReconciled += CDec(item2.Cells(4).Value)
            End If
        Next
        NumDisR.Text = NumDisReconciled.ToString("F0")
        NumDisU.Text = NumDisUnreconciled.ToString("F0")
        DisR.Text = DisReconciled.ToString("c2")
        DisU.Text = DisUnReconciled.ToString("c2")
        DepU.Text = DepUnReconciled.ToString("c2")
        DepR.Text = DepReconciled.ToString("c2")
        NumDepR.Text = NumDepReconciled.ToString("F0")
        NumDepU.Text = NumDepUnreconciled.ToString("F0")
        UnRecTtl.Text = DisUnReconciled.ToString("c2")
        RecU.Text = DepUnReconciled.ToString("c2")

    End Sub


    ''' <summary>
    ''' Commits the open check edit and saves the Checks table. No Handles clause is shown here.
    ''' </summary>
    Private Sub ChecksBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.ChecksBindingSource.EndEdit()
        Me.ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)

    End Sub

    Private Sub frmReconciliation_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Static keeps the last label setting between activations. It starts False, so activating
        ' with labels off changes nothing.
        Static Cur_ShowLabels As Boolean
        If Cur_ShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked Then Exit Sub
        Cur_ShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
        UpdateToolbar(Me.ToolStrip1, Cur_ShowLabels)
        UpdateToolbar(Me.ToolStrip2, Cur_ShowLabels)
        If Cur_ShowLabels Then
            ' Labelled toolbars are taller, so the form grows by 25 pixels to fit.
            Me.Height = 525
        Else
            Me.Height = 500
        End If
    End Sub

    Private Sub frmReconciliation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Turns the main form's menus back on as this form closes.
        frmMain.EnableMenus()
    End Sub

End Class
