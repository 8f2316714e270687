''' <summary>
''' Builds late charges for tenants chosen in a filtered tenant grid. Load fills the Tenant and
''' Property tables. SetFilter then narrows the grid by the property selector, a minimum balance,
''' the posting date and each tenant's late flags, and it runs again whenever those inputs change.
''' The radio buttons choose one of four charge methods, and setOption enables only the matching
''' input. btnProcess runs CreateLateChargesInterface, which locks the form, swaps the grid for a
''' log box, calls CreateLateCharges once per selected row and writes a summary.
''' </summary>
Public Class frmLateCharges

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        setOption()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' While True, SetFilter returns at once, so change events raised while Load is still setting
    ''' up controls cannot filter on a half-configured form.
    ''' </summary>
    Dim bLoading As Boolean = False
    ''' <summary>
    ''' Rebuilds TenantBindingSource.Filter as a data-view expression and does nothing while loading
    ''' or when the selector has no mode chosen (index -1).
    ''' </summary>
    Private Sub SetFilter()

        If bLoading = True Or UsrPropSelect1.ComboBox1.SelectedIndex = -1 Then Exit Sub

        Dim strGroup As Guid = UsrPropSelect1.Group, strfilter As String = ""
        Dim I As Integer
        Dim dtTemp As Date = gPostingDate.Date
        Dim ix As Integer = dtTemp.Day
        ' Selector index 0 filters by the whole group, 1 by the main form's current property, and
        ' 2 by the selector's own list of properties.
        Select Case UsrPropSelect1.ComboBox1.SelectedIndex
            Case 0 'Group_ID is selected
                strfilter = "Group_Id = '" & strGroup.ToString & "'"
            Case 1 'property is selected
                strfilter = "Property_Id = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
            Case 2 ' group of props selected
                strfilter = ""
                Dim strtemp As String = "", cnt As Integer = 0, str As String
                For Each str In UsrPropSelect1.Props
                    If cnt > 0 Then strtemp += " or "
                    strtemp += "Property_ID ='" & str & "'"
                    cnt += 1
                Next
                ' Props {"A","B"} gives "(Property_ID ='A' or Property_ID ='B')", while an empty
                ' list gives the literal false, so no tenant matches.
                If cnt > 0 Then strtemp = "(" & strtemp & ")" Else strtemp = "false"
                strfilter = strtemp

        End Select


        ' The date goes in as invariant MM/dd/yyyy between # marks, the literal form the filter
        ' parser reads. The filter uses gPostingDate, not the picker value.
        TenantBindingSource.Filter = strfilter & _
         " and status =0 and Current_Balance >= " & _
         Me.NumericUpDown3.Value.ToString & _
         "  and late_date < = #" & gPostingDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and NoLateFee = false"

        ' Process is enabled only when the filter leaves rows in the grid, which also keeps the
        ' progress step in CreateLateChargesInterface from dividing by zero.
        btnProcess.Enabled = TenantDataGridView.Rows.Count > 0

    End Sub


    Private Sub frmLateCharges_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Calls frmMain.EnableMenus whenever this form closes, however it is closed.
        frmMain.EnableMenus()
    End Sub


    ''' <summary>
    ''' Sets bLoading first, fills both tables, adjusts wording for business type and accounting
    ''' method, then clears bLoading before choosing selector mode 0. The final SetFilter call
    ''' applies the filter whether or not the selector raised its own change event.
    ''' </summary>
    Private Sub frmLateCharges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bLoading = True
        Me.Width = 1000
        Me.Height = 500
        Me.ckPost.Checked = CBool(frmMain.dbDefaultBindingSource.Current("Autopost"))
        ' The log box is given the grid's exact size and position, so swapping their visibility
        ' during processing shows the log in the grid's place.
        Me.TextBox1.Size = Me.TenantDataGridView.Size
        Me.TextBox1.Location = Me.TenantDataGridView.Location
        ' Constraints are switched off before the two tables are filled.
        Me._2008dataDataSet.EnforceConstraints = False
        ' The connection string must be set before Fill runs.
        TenantTableAdapter.Connection.ConnectionString = DataConnection


        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.Label11.Text = "Late Charges are calculated from the due date plus the grace days."

        If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then

            Me.lblFlat.Text = "Leave blank to use Member's Late Fee"
            Me.lblMin.Text = "Member must owe more than this amount to be billed"

        End If
        ' For any non-zero accounting method the additional-charges option is hidden and forced
        ' off, so CreateLateCharges receives False for it.
        If frmMain.CheckBookBindingSource.Current("Accounting_Method") <> 0 Then

            Me.Label13.Text = "Allow additional Late Charges can be billed this month."
            Me.Label14.Visible = False
            Me.CkAdd.Visible = False
            Me.CkAdd.Checked = False
        End If
        ' A null check cell displays as checked, which matches the processing loop treating
        ' Nothing as selected.
        Me.TenantDataGridView.Columns(0).DefaultCellStyle.NullValue = True
        CheckNullCells(Me.TenantDataGridView)
        Me.UsrPropSelect1.Group = frmMain.CheckBookBindingSource.Current("ID")
        bLoading = False
        UsrPropSelect1.ComboBox1.SelectedIndex = 0
        Me.DateTimePicker1.Value = gPostingDate

        setOption()
        SetFilter()
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TenantDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' ColProperty shows the property name looked up from the ID in DataGridViewTextBoxColumn3.
    ''' dayslate shows days from Date_Last_Charge to gPostingDate, so a last charge on the 1st with
    ''' posting on the 11th shows 10. A null last-charge date, or one on or after the posting date,
    ''' shows N/A.
    ''' </summary>
    Private Sub TenantDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TenantDataGridView.CellFormatting
        Select Case Me.TenantDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.Name

            Case "ColProperty"
                If Not Me.TenantDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn3").Value Is Nothing Then

                    e.Value = FindPropertyname(Me.TenantDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn3").Value.ToString)
                End If
            Case "dayslate"

                If Not IsDBNull(Me.TenantDataGridView.Rows(e.RowIndex).Cells("Date_Last_Charge").Value) Then
                    If Me.TenantDataGridView.Rows(e.RowIndex).Cells("Date_Last_Charge").Value < gPostingDate Then

                        e.Value = DateDiff(DateInterval.Day, CDate(Me.TenantDataGridView.Rows(e.RowIndex).Cells("Date_Last_Charge").Value), gPostingDate, FirstDayOfWeek.Sunday)
                    Else
                        e.Value = "N/A"
                    End If
                Else
                    e.Value = "N/A"
                End If
        End Select
    End Sub


    Private Sub UsrPropSelect1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrPropSelect1.Load

    End Sub

    ''' <summary>
    ''' Any change in the property selector re-filters the grid.
    ''' </summary>
    Private Sub UsrPropSelect1_SelectionChanged(ByVal Selection As Integer) Handles UsrPropSelect1.SelectionChanged
        SetFilter()

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        setOption()

    End Sub

    ''' <summary>
    ''' Enables exactly one input per checked method: 1 flat amount, 2 daily amount, 3
    ''' NumericUpDown2, 4 NumericUpDown1. Each radio handler and Load call it.
    ''' </summary>
    Public Sub setOption()


        txtFlat.Enabled = RadioButton1.Checked
        txtDaily.Enabled = RadioButton2.Checked
        NumericUpDown2.Enabled = RadioButton3.Checked
        NumericUpDown1.Enabled = RadioButton4.Checked

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        setOption()

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        setOption()
    End Sub

    ''' <summary>
    ''' Checks every row now in the grid, which after filtering means only the tenants that passed
    ''' the filter.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each i As DataGridViewRow In Me.TenantDataGridView.Rows
            i.Cells(0).Value = True
        Next
    End Sub

    ''' <summary>
    ''' Clears the check on every row now in the grid, so none are processed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each i As DataGridViewRow In Me.TenantDataGridView.Rows
            i.Cells(0).Value = False
        Next
    End Sub

    Private Sub txtDaily_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDaily.TextChanged

    End Sub

    Private Sub txtFlat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFlat.TextChanged

    End Sub

    ''' <summary>
    ''' Any non-empty text passes the string test. Text is re-shown in the current culture's
    ''' currency format only if it parses with currency style and is non-zero, since
    ''' Convert.ToBoolean of a decimal is False for 0.
    ''' </summary>
    Private Sub txtFlat_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFlat.Validated
        If txtFlat.Text > "" Then
            Dim dFlat As Decimal
            If Decimal.TryParse(txtFlat.Text, System.Globalization.NumberStyles.Currency, Nothing, dFlat) AndAlso Convert.ToBoolean(dFlat) Then
                txtFlat.Text = dFlat.ToString("c2")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same reformatting as the flat amount, but on Validating, and it never cancels focus on bad
    ''' input.
    ''' </summary>
    Private Sub txtDaily_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDaily.Validating
        If txtDaily.Text > "" Then
            Dim dDaily As Decimal
            If Decimal.TryParse(txtDaily.Text, System.Globalization.NumberStyles.Currency, Nothing, dDaily) AndAlso Convert.ToBoolean(dDaily) Then
                txtDaily.Text = dDaily.ToString("c2")
            End If
        End If

    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        CreateLateChargesInterface()

    End Sub
    ''' <summary>
    ''' Runs the whole batch. This method never turns the input controls back on, and it disables
    ''' btnProcess at the end.
    ''' </summary>
    Public Sub CreateLateChargesInterface()
        Dim uOptions As Integer
        Me.ProgressBar1.Value = 0
        Me.ProgressBar1.Visible = True

        Me.RadioButton1.Enabled = False
        Me.RadioButton2.Enabled = False
        Me.RadioButton4.Enabled = False
        Me.RadioButton3.Enabled = False
        Me.ckPost.Enabled = False
        Me.UsrPropSelect1.Enabled = False
        Me.NumericUpDown3.Enabled = False
        Me.txtFlat.Enabled = False
        Me.txtDaily.Enabled = False
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown1.Enabled = False
        Me.Button2.Enabled = False
        Me.Button3.Enabled = False
        Me.DateTimePicker1.Enabled = False
        Me.TenantDataGridView.Visible = False
        Me.TextBox1.Visible = True

        Dim Amount As Decimal = 0

        ' The option code 1 to 4 follows the checked radio. A blank flat or daily field leaves
        ' Amount at 0, and with no radio checked both the code and Amount stay 0.
        If Me.RadioButton1.Checked Then
            uOptions = 1
            If txtFlat.Text.Trim > "" Then
                Amount = CDec(txtFlat.Text)
            End If
        ElseIf Me.RadioButton2.Checked Then
            uOptions = 2
            If txtDaily.Text.Trim > "" Then
                Amount = CDec(txtDaily.Text)
            End If
        ElseIf Me.RadioButton3.Checked Then
            uOptions = 3
            Amount = Me.NumericUpDown2.Value
        ElseIf Me.RadioButton4.Checked Then
            uOptions = 4
            Amount = Me.NumericUpDown1.Value
        End If

        Dim errcnt As Integer = 0
        ' With 8 rows the step is 12.5, and CInt rounds to even, so the bar goes 12, 24, 36 and so
        ' on. Math.Min caps it at 100, and the end of the method sets it to 100.
        Dim value As Integer = 0, percentage As Double = 100 / TenantDataGridView.Rows.Count
        ' Charges are dated from the picker, not from gPostingDate.
        Dim Posteddate As Date = Me.DateTimePicker1.Value
        Me.TextBox1.Text = "Creating Late Charges..." & vbCrLf
        For Each row As DataGridViewRow In TenantDataGridView.Rows
            Try
                ' A row counts as selected when its check cell is True or was never set.
                If row.Cells(0).Value = True Or row.Cells(0).Value Is Nothing Then

                    ' Passes tenant ID, charge date, amount, option code, autopost flag, minimum
                    ' balance, other-fees flag and additional-charge flag, and a True return means
                    ' the charge was made.
                    If CreateLateCharges(row.Cells("ColID").Value, Posteddate, Amount, uOptions, Me.ckPost.Checked, _
        Me.NumericUpDown3.Value, Me.CKOtherFees.Checked, CkAdd.Checked) = True Then

                        Me.TextBox1.Text &= "     Late Charge created for " & row.Cells("DataGridViewTextBoxColumn7").Value & vbCrLf
                    Else ' problem with error
                        Me.TextBox1.Text &= "Error creating charges for charges for " & row.Cells("DataGridViewTextBoxColumn7").Value & vbCrLf
                        errcnt += 1
                    End If

                    ' value grows for every attempted row, failed ones included, and the summary
                    ' reports it as charges created.
                    value += 1
                    Me.ProgressBar1.Value = Math.Min(100, CInt(Me.ProgressBar1.Value + percentage))

                End If
            Catch ex As Exception
                ' A thrown exception counts as an error, but it writes no log line and does not
                ' advance value or the progress bar.
                errcnt += 1
            End Try

        Next
        Me.TextBox1.Text &= vbCrLf
        ' Pluralize picks the word form for the count, as in "1 Charge" against "3 Charges".
        Me.TextBox1.Text = Me.TextBox1.Text & value.ToString & " " & Pluralize("Charge", value) & " created." & vbCrLf
        Me.TextBox1.Text = Me.TextBox1.Text & errcnt.ToString & " " & Pluralize("Error", errcnt) & "."
        Me.btnProcess.Enabled = False
        Me.ProgressBar1.Value = 100
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel1.Paint

    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ' Raising the minimum balance re-filters the grid.
        SetFilter()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' The picker change re-filters the grid, though the filter itself reads gPostingDate.
        SetFilter()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKOtherFees.CheckedChanged
        ' The caption echoes the check state as Yes or No.
        If CKOtherFees.Checked Then
            CKOtherFees.Text = "Yes"
        Else
            CKOtherFees.Text = "No"
        End If

    End Sub

    Private Sub CkAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkAdd.CheckedChanged
        ' The caption echoes the check state as Yes or No.
        If CkAdd.Checked Then
            CkAdd.Text = "Yes"
        Else
            CkAdd.Text = "No"
        End If
    End Sub

    Private Sub SplitContainer2_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel2.Paint

    End Sub

    Private Sub SplitContainer2_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplitContainer2.RightToLeftChanged

    End Sub
End Class
