' Lists the checks of the current checkbook's cash account and prints the ones the user ticks. The
' checks are either unprinted, or printed within a date or check-number range. setfilter rebuilds
' the ChecksBindingSource filter whenever a selection control changes, and EnablePrint keeps the
' buttons in step with the ticks. PrepareChecks stamps the Queued checks, saves them and passes an
' ID filter string to PrintCheck. In print mode it then shows pnlPrinted, where Button1 marks the
' checks printed (and may post them) or Button4 discards the run. SetID must be called before the
' form is shown, because only the Shown handler reads it.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Windows.Forms.Control
Public Class frmPrintChecks
    Dim reportname As String = ""
    ''' <summary>
    ''' Defaults to Guid.Empty. A non-empty value makes the Shown handler list only that check.
    ''' </summary>
    Dim CKid As Guid = Nothing

    Public WriteOnly Property [SetID]() As Guid
        Set(ByVal Value As Guid)
            CKid = Value
        End Set
    End Property

    ''' <summary>
    ''' For each Queued row, in check-number order, this sets Print_Date and copies the check's
    ''' number onto any check items that differ, saving those items at once. It also appends the
    ''' row's ID to two OR-joined filter strings, one qualified with "checks." and one with
    ''' "checkitems.". It then saves and reloads Checks and calls PrintCheck once for the whole
    ''' batch. It never sets the Print flag; Button1 does that after the user confirms.
    ''' </summary>
    Public Sub PrepareChecks(ByVal bPrint As Boolean)
        Dim Printed As Integer = 0
        Dim DateMDY As Boolean
        Dim checksToUpdate As String = ""
        Dim checkItemsToUpdate As String = ""
        Dim ChkNbr As String
        Dim progress As Double

        Me.Cursor = Cursors.WaitCursor
        ToolStripStatusLabel1.Visible = True
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = True
        ToolStripStatusLabel1.Text = "Preparing checks..."
        progress = Min(100, Max(0, ChecksBindingSource.Count / 100))
        Printed = 0
        ' The sort fixes both the visiting order and the order of the ID clauses, e.g. checks 1001
        ' and 1002 become "checks.ID ='…' or checks.ID ='…'" in that sequence.
        ChecksBindingSource.Sort = "Check_Nbr ASC"
        For Each drv As DataRowView In ChecksBindingSource
            If drv.Item("Queued") = True Then
                Printed = Printed + 1

                If ckUseDueDate.Checked Then
                    drv.Item("Print_Date") = drv.Item("Due_Date")
                Else
                    ' ToShortDateString followed by CDate drops the time of day, so Print_Date
                    ' holds today's date at midnight.
                    drv.Item("Print_Date") = CDate(Now.ToShortDateString)
                End If

                ' The separator is added only once a clause exists, so the first check adds no
                ' leading " or ".
                If checksToUpdate.ToString.Trim > "" Then
                    checksToUpdate &= " or "
                    checkItemsToUpdate &= " or "
                End If


                ' Narrows the item source to this check's items. After the loop it stays filtered
                ' on the last queued check.
                CheckItemsBindingSource.Filter = "Check_ID ='" & drv.Item("ID").ToString & "'"
                If Not IsDBNull(drv.Item("Check_nbr")) Then
                    ChkNbr = drv.Item("Check_nbr")
                End If
                Dim fixed As Boolean = False
                ' The items are only checked when the check has a number, so ChkNbr is always
                ' assigned from the current row before it is read.
                If CheckItemsBindingSource.Count > 0 AndAlso Not IsDBNull(drv.Item("Check_nbr")) Then
                    For Each drvItem As DataRowView In CheckItemsBindingSource
                        If drvItem.Item("Check_nbr") <> ChkNbr.ToString.Trim Then
                            drvItem.Item("Check_nbr") = ChkNbr.ToString.Trim
                            fixed = True
                        End If
                    Next

                    ' Saving happens only when at least one item's number actually differed, which
                    ' avoids an update for checks that already match.
                    If fixed Then
                        CheckItemsBindingSource.EndEdit()
                        CheckItemsTableAdapter.Update(_2008dataDataSet.CheckItems)
                    End If

                End If

                checksToUpdate &= " checks.ID ='" & drv.Item("ID").ToString & "'"
                checkItemsToUpdate &= " checkitems.Check_ID ='" & drv.Item("ID").ToString & "'"

                ToolStripProgressBar1.Value = Min(100, ToolStripProgressBar1.Value + progress)
                Me.Refresh()

            End If

        Next

        ' A null or blank DateFormat on the current checkbook is replaced by "MM/DD/YYYY", then
        ' saved and reloaded. List-change events are suppressed during the save and reload, and
        ' the checkbooks are rebound afterwards.
        DateMDY = False
        Dim m As String = frmMain.CheckBookBindingSource.Current("DateFormat").ToString
        If IsDBNull(frmMain.CheckBookBindingSource.Current("DateFormat")) Then
            DateMDY = True
        ElseIf frmMain.CheckBookBindingSource.Current("DateFormat").ToString.Trim = "" Then
            DateMDY = True
        End If
        If DateMDY Then
            frmMain.CheckBookBindingSource.RaiseListChangedEvents = False
            frmMain.CheckBookBindingSource.Current("DateFormat") = "MM/DD/YYYY"
            frmMain.CheckBookBindingSource.EndEdit()
            frmMain.CheckBookTableAdapter.Update(frmMain._2008dataDataSet.CheckBook)
            frmMain.CheckBookTableAdapter.Fill(frmMain._2008dataDataSet.CheckBook)
            frmMain.CheckBookBindingSource.RaiseListChangedEvents = True
            frmMain.RebindCheckbooks()
        End If

        ' EndEdit commits the pending Print_Date edits so Update writes them. Fill then reloads
        ' the table before printing.
        ChecksBindingSource.EndEdit()
        ChecksTableAdapter.Update(_2008dataDataSet.Checks)
        ChecksTableAdapter.Fill(_2008dataDataSet.Checks)

        Dim leftMarg As Double
        Dim topMarg As Double

        ' Margins are the spinner value times 720, floored at -720. For example, 0.5 gives 360 and
        ' -2 gives -720.
        leftMarg = Max(-(1 * 720), (nudLeft.Value * 720))
        topMarg = Max(-(1 * 720), (nudTOP.Value * 720))

        ' Printed counts the Queued rows. When it is zero nothing is printed and only the buttons
        ' are refreshed.
        If Printed > 0 Then
            ToolStripProgressBar1.Value = 80
            Me.Refresh()


            PrintCheck(MICRBindingSource.Current("Account"), MICRBindingSource.Current, reportDocument1, bPrint, False, checksToUpdate, checkItemsToUpdate, leftMarg, topMarg)

            Try
                ToolStripProgressBar1.Value = 100
            Catch ex As Exception
            End Try


            ' In print mode pnlPrinted stays up. EnablePrint below then disables Preview, Process
            ' and Cancel (overriding the Enabled set here) until Button1 or Button4 hides the
            ' panel.
            If bPrint Then
                ToolStripStatusLabel1.Text = "Done!"
                ToolStripProgressBar1.Value = 0
                pnlPrinted.Visible = True
                Cancel.Enabled = True
            Else
                ToolStripStatusLabel1.Text = ""
                ToolStripProgressBar1.Visible = False
            End If

        End If
        EnablePrint()
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' A row with a ticked first cell enables printing. A row whose first cell is still Nothing
    ''' also counts while the Unprinted view is shown. Either way, nothing is enabled while
    ''' pnlPrinted is visible. Cancel reads "Close" when the grid is empty.
    ''' </summary>
    Public Sub EnablePrint()
        Dim enablePrinting As Boolean = False
        For Each r As DataGridViewRow In ChecksDataGridView.Rows
            If Not IsNothing(r.Cells(0).Value) Then
                If r.Cells(0).Value = True Then enablePrinting = True
            ElseIf ComboBox1.Text = "Unprinted" Then
                enablePrinting = True
            End If
        Next
        btnPreview.Enabled = (enablePrinting And pnlPrinted.Visible = False)
        btnProcess.Enabled = (enablePrinting And pnlPrinted.Visible = False)
        Cancel.Enabled = pnlPrinted.Visible = False
        If ChecksDataGridView.Rows.Count = 0 Then
            Cancel.Text = "Close"
        Else
            Cancel.Text = "Cancel"
        End If

    End Sub

    ''' <summary>
    ''' Closes every subreport and then the report, ignoring errors, and releases the reference
    ''' before re-enabling the main form's menus.
    ''' </summary>
    Private Sub frmPrintChecks_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not IsNothing(reportDocument1) Then
            Try
                For i As Integer = 0 To reportDocument1.Subreports.Count - 1
                    reportDocument1.Subreports(i).Close()
                Next
                reportDocument1.Close()
            Catch ex As Exception
            End Try
        End If
        reportDocument1 = Nothing
        frmMain.EnableMenus()
    End Sub

    Private Sub frmPrintChecks_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
    End Sub

    ''' <summary>
    ''' Connection strings must be set before the Fill calls. The MICR row for the default cash
    ''' account then supplies the check-number range and saved margins.
    ''' </summary>
    Private Sub frmPrintChecks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CenterPanel(Me, pnlPrinted, 0.25)
        pnlPrinted.Visible = False
        _2008dataDataSet.EnforceConstraints = False
        ' Mono: when the current check changes, the check items source chained to ChecksBindingSource
        ' takes the checks' own view as its list and clears its filter (the Unprinted view then
        ' listed printed checks). Nothing reads that source, so it is unchained.
        CheckItemsBindingSource1.DataSource = Nothing
        ChecksTableAdapter.Connection.ConnectionString = DataConnection
        CheckItemsTableAdapter.Connection.ConnectionString = DataConnection
        MICRTableAdapter.Connection.ConnectionString = DataConnection

        ChecksTableAdapter.Fill(_2008dataDataSet.Checks)
        CheckItemsTableAdapter.Fill(_2008dataDataSet.CheckItems)
        MICRTableAdapter.Fill(_2008dataDataSet.MICR)
        UsrAcct1.Enable = True
        ComboBox1.Text = "Unprinted"
        ComboBox2.Text = "Print Date"
        UsrAcct1.GroupID = guGroupID
        UsrAcct1.Type = usrAcct.uType.DefaultCash
        MICRBindingSource.Filter = "Group_ID = '" & guGroupID.ToString & "' and Account = " & UsrAcct1.Account
        ChecksBindingSource.Sort = "Check_Nbr ASC"

        ' The number spinners sit where the date pickers are, because setfilter shows one pair or
        ' the other.
        NumericUpDown1.Top = DateTimePicker1.Top
        NumericUpDown2.Top = DateTimePicker2.Top
        DateTimePicker1.Value = DateAdd(DateInterval.Month, -1, gPostingDate)
        DateTimePicker2.Value = gPostingDate
        ' Minimum and Maximum are set before Value so the value falls inside the range. For
        ' example, with NextCheckNbr 1250 the range is 1 to 1249, the upper spinner shows 1249 and
        ' the lower one shows max(1, 1150) = 1150. With NextCheckNbr 50 the lower spinner clamps
        ' to 1.
        NumericUpDown1.Minimum = 1
        NumericUpDown2.Minimum = 1
        NumericUpDown2.Maximum = CDec(MICRBindingSource.Current("NextCheckNbr") - 1)
        NumericUpDown1.Maximum = NumericUpDown2.Maximum
        NumericUpDown2.Value = MICRBindingSource.Current("NextCheckNbr") - 1 'default to printing next check Number
        NumericUpDown1.Value = CDec(Max(NumericUpDown1.Minimum, MICRBindingSource.Current("NextCheckNbr") - 100))

        btnPreview.Enabled = False
        btnProcess.Enabled = False
        Text = "Print Checks for Checkbook '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name") & "'"




        setfilter()



        ' Posting is offered by default only when the database default has Autopost and the user
        ' has Edit_Posting.
        ckPost.Checked = (frmMain.dbDefaultBindingSource.Current("Autopost") And gUser.Edit_Posting)
        If Not IsNothing(reportDocument1) Then reportDocument1.Close()
        reportDocument1 = Nothing
        reportDocument1 = Nothing

        ' Saved margins are restored from the MICR row. Only TopMargin is clipped to its spinner's
        ' maximum.
        If Not IsDBNull(MICRBindingSource.Current("LeftMargin")) Then nudLeft.Value = MICRBindingSource.Current("LeftMargin")
        If Not IsDBNull(MICRBindingSource.Current("TopMargin")) Then nudTOP.Value = Min(MICRBindingSource.Current("TopMargin"), nudTOP.Maximum)
    End Sub

   
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        Me.Close()
    End Sub

    Private Sub SplitContainer1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        setfilter()
    End Sub
    ''' <summary>
    ''' In the Unprinted view the filter is SystemPrint true, Print false and type not 3, with
    ''' PostStatus &lt;&gt; 3 added when the checkbook's Accounting_Method is 1; every remaining row
    ''' is then ticked. In the Printed view the filter is Print true and type not 3, limited by an
    ''' inclusive print-date or check-number range and sorted newest first. Visibility of the range
    ''' controls and grid columns follows the chosen view.
    ''' </summary>
    Sub setfilter()
        Dim bAutoSelect As Boolean = True 'always select by default
        ComboBox2.Visible = (ComboBox1.Text = "Printed")
        Dim accountFilter As String = ""
        Dim checksFilter As String
        Dim orderBY As String
        If Not IsNothing(UsrAcct1.Account) Then accountFilter = UsrAcct1.Account.ToString
        Dim Accounting_Method As Boolean
        Accounting_Method = (frmMain.CheckBookBindingSource.Current("Accounting_Method") = 1)
        If ComboBox1.Text = "Unprinted" Then
            ckPost.Visible = bAutoSelect And gUser.Edit_Posting
            checksFilter = "Cash_account = '" & accountFilter & "' and Group_ID = '" & guGroupID.ToString & "' and  SystemPrint = true and Print = false and type <> 3 "
            If Accounting_Method Then checksFilter = checksFilter & " and PostStatus <> 3"
            orderBY = "Check_Nbr Asc"

        Else
            ckPost.Visible = False
            checksFilter = "Cash_account = '" & accountFilter & "' and  Group_ID = '" & guGroupID.ToString & "' and  Print = true and type<> 3"
            If ComboBox2.Text = "Print Date" Then
                ' Dates go inside # delimiters in invariant MM/dd/yyyy form, which is the literal
                ' format DataView filter expressions read, whatever the machine's culture.
                checksFilter = checksFilter & " and Print_Date >= #" & DateTimePicker1.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Print_Date <= #" & DateTimePicker2.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# "
                orderBY = "Print_Date DESC"
            Else
                ' The check-number bounds are inclusive, so 1150 to 1249 lists 100 numbers.
                checksFilter = checksFilter & " and Check_nbr >= " & NumericUpDown1.Value.ToString & " and Check_nbr <= " & NumericUpDown2.Value.ToString & " "
                orderBY = "Check_Nbr DESC"
            End If
        End If
        ChecksBindingSource.Filter = checksFilter


        ' Ticking happens after the new filter is applied, so only the rows now listed are
        ' selected.
        If ComboBox1.Text = "Unprinted" And ChecksDataGridView.RowCount > 0 Then
            For Each r As DataGridViewRow In ChecksDataGridView.Rows
                r.Cells(0).Value = True
            Next
        End If
        ChecksBindingSource.Sort = orderBY
        Label2.Visible = ComboBox2.Visible
        Label3.Visible = Label2.Visible
        Label4.Visible = Label2.Visible
        DateTimePicker1.Visible = (ComboBox2.Text = "Print Date") And (ComboBox2.Visible)
        DateTimePicker2.Visible = DateTimePicker1.Visible
        NumericUpDown1.Visible = (DateTimePicker1.Visible = False) And (ComboBox2.Visible)
        NumericUpDown2.Visible = NumericUpDown1.Visible
        ' The columns' names as written: Mono finds a grid column by its exact name.
        ChecksDataGridView.Columns("Print_Date").Visible = (ComboBox1.Text = "Printed")
        ChecksDataGridView.Columns("Due_Date").Visible = (ComboBox1.Text = "Unprinted")
        EnablePrint()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        setfilter()
    End Sub
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        setfilter()
    End Sub
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        setfilter()
    End Sub
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        setfilter()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        setfilter()
    End Sub

    ''' <summary>
    ''' Refilters MICR by the checkbook's ID and the newly chosen account. If that leaves no row,
    ''' one is created with NextCheckNbr 1000 and Check_Style 0, then saved, reloaded and refiltered
    ''' so Current points at it. The spinners are then reset: for a new row the range is 0 to 999,
    ''' the upper spinner shows 999 and the lower one shows max(1, 900) = 900.
    ''' </summary>
    Private Sub UsrAcct1_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct1.ValueChanged
        If Not IsNothing(MICRBindingSource.Current) Then
            MICRBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and Account = " & UsrAcct1.Account
            If IsNothing(MICRBindingSource.Current) Then
                MICRBindingSource.RemoveFilter()
                With MICRBindingSource
                    .AddNew()
                    .Current("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")
                    .Current("Account") = UsrAcct1.Account
                    .Current("NextCheckNbr") = 1000
                    .Current("Check_Style") = 0
                    .EndEdit()

                End With
                MICRTableAdapter.Update(_2008dataDataSet.MICR)
                MICRTableAdapter.Fill(_2008dataDataSet.MICR)
                MICRBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and Account = " & UsrAcct1.Account
            End If
            NumericUpDown1.Minimum = 0
            NumericUpDown1.Maximum = MICRBindingSource.Current("NextCheckNbr") - 1
            NumericUpDown2.Minimum = 0
            NumericUpDown2.Maximum = MICRBindingSource.Current("NextCheckNbr") - 1
            NumericUpDown2.Value = MICRBindingSource.Current("NextCheckNbr") - 1
            NumericUpDown1.Value = Max(1, MICRBindingSource.Current("NextCheckNbr") - 100)
        End If
    End Sub

    ''' <summary>
    ''' Ticks every listed row. Unlike EnablePrint, this enables both buttons whenever the grid has
    ''' rows, without checking pnlPrinted.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each r As DataGridViewRow In ChecksDataGridView.Rows
            r.Cells(0).Value = True
        Next
        btnPreview.Enabled = ChecksDataGridView.Rows.Count > 0
        btnProcess.Enabled = btnPreview.Enabled
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each r As DataGridViewRow In ChecksDataGridView.Rows
            r.Cells(0).Value = False
        Next
        btnPreview.Enabled = False
        btnProcess.Enabled = btnPreview.Enabled
    End Sub
    
    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' The checkbox is toggled by hand. CBool of an empty cell is False, so the first click ticks
    ''' it.
    ''' </summary>
    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ChecksDataGridView.Rows(e.RowIndex).Cells(0).Value = Not CBool(ChecksDataGridView.Rows(e.RowIndex).Cells(0).Value)
            EnablePrint()
        End If
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        PrepareChecks(False)
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        PrepareChecks(True)
    End Sub


    ''' <summary>
    ''' Shows the style text for the selected MICR row. A null Check_Style leaves the text box
    ''' unchanged.
    ''' </summary>
    Private Sub MICRBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MICRBindingSource.CurrentChanged
        Dim result As String = "No Check selected"
        Dim styleName As String = ""
        If MICRBindingSource.Current IsNot Nothing Then
            If Not IsDBNull(MICRBindingSource.Current("CHeck_Style")) Then
                Check_StyleTextBox.Text = GetCheckStyle(MICRBindingSource.Current("CHeck_Style"))
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs after the user confirms a printed run. Each Queued row is unqueued, flagged Print and
    ''' dated today. When posting applies, PostPayable is called with gPostingDate, and on success
    ''' Post_date and PostStatus 1 are set. An exception on one row shows a message and the loop
    ''' moves on. All rows are saved together at the end.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pnlPrinted.Visible = False
        If ckPost.Checked And ComboBox1.Text = "Unprinted" And gUser.Edit_Posting Then frmMain.lblstatus.Text = "Posting Checks.."
        My.Application.DoEvents()
        For Each drv As DataRowView In ChecksBindingSource
            Try
                If drv.Item("Queued") = True Then
                    drv.Item("Queued") = False
                    drv.Item("Print") = True
                    drv.Item("Print_Date") = CDate(Now.ToShortDateString)
                    If ckPost.Checked And ComboBox1.Text = "Unprinted" And gUser.Edit_Posting Then
                        frmMain.lblstatus.Text &= "."
                        'post item now
                        If PostPayable(drv, gPostingDate) Then
                            drv.Item("Post_date") = CDate(gPostingDate.ToShortDateString)
                            drv.Item("PostStatus") = 1
                            frmMain.lblstatus.Text = "Posted."
                        Else
                            frmMain.lblstatus.Text = "Failed to post."
                        End If
                    End If

                End If
                ' DoEvents plus a 250 ms sleep per row lets the status text repaint, at a cost: 40
                ' rows take at least 10 seconds.
                My.Application.DoEvents()
                System.Threading.Thread.Sleep(250)
            Catch ex As Exception
                MsgBox("Error posting item. Try posting manually.")
            End Try
        Next
        ChecksBindingSource.EndEdit()
        ChecksTableAdapter.Update(_2008dataDataSet.Checks)
        ChecksTableAdapter.Fill(_2008dataDataSet.Checks)
        If ckPost.Checked And ComboBox1.Text = "Unprinted" And gUser.Edit_Posting Then frmMain.lblstatus.Text = ""


        Cancel.Enabled = True
        btnPreview.Enabled = (ChecksBindingSource.Count > 0)
        btnProcess.Enabled = (ChecksBindingSource.Count > 0)
        ToolStripProgressBar1.Visible = False
        ToolStripStatusLabel1.Visible = False
    End Sub

    ''' <summary>
    ''' Discards the run. The panel is hidden and all ticks cleared, but no Print or date fields are
    ''' changed here, so the checks stay in the Unprinted view.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        pnlPrinted.Visible = False
        For Each r As DataGridViewRow In ChecksDataGridView.Rows
            r.Cells(0).Value = False
        Next
        ToolStripProgressBar1.Visible = False
        ToolStripStatusLabel1.Visible = False
        Cancel.Enabled = True
        btnPreview.Enabled = (ChecksBindingSource.Count > 0)
        btnProcess.Enabled = (ChecksBindingSource.Count > 0)
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    ''' <summary>
    ''' The single-ID filter replaces the one applied during Load. The next setfilter call, from any
    ''' selection control, replaces it again.
    ''' </summary>
    Private Sub frmPrintChecks_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If CKid <> Guid.Empty Then
            ChecksBindingSource.Filter = "ID = '" & CKid.ToString & "'"
            EnablePrint()
        End If
    End Sub

    ''' <summary>
    ''' Calls PrintCheck with no check filters and True as its fifth argument. Its margins are
    ''' floored at 0 rather than -720, e.g. a left spinner of -0.25 gives 0.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim leftMarg As Double
        Dim topMarg As Double

        leftMarg = Max(0, (nudLeft.Value * 720))
        topMarg = Max(0, (nudTOP.Value * 720))
        PrintCheck(MICRBindingSource.Current("Account").ToString, MICRBindingSource.Current, reportDocument1, False, True, Nothing, Nothing, leftMarg, topMarg)
    End Sub

    Private Sub ckPost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckPost.CheckedChanged

    End Sub
End Class
