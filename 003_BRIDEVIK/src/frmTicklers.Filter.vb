' Filters the tickler list and switches which alarm and recurrence controls can be edited.
' FilterTickler builds a row filter from the period chosen in ToolStripComboBox1 and the person
' chosen in tsddAssigned. It assigns that filter to TicklerBindingSource and then calls
' EnableInterface, and a selection change in either combo box runs it again. The alarm combo
' writes a minute count into the current row. Paired radio buttons call ChangeMonthly or
' ChangeYearly to swap which date combos are enabled.
Partial Public Class frmTicklers
    Inherits System.Windows.Forms.Form

    Private Sub cmbAlarm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlarm.SelectedIndexChanged
        Dim I As Integer
        Select Case sender.text
            Case "5 Minutes"
                I = 5
            Case "10 Minutes"
                I = 10
            Case "15 Minutes"
                I = 15
            Case "30 Minutes"
                I = 30
            Case "1 Hour"
                I = 60
        End Select

        ' The value is written only when the binding source has a current row; for example, "1
        ' Hour" stores 60 in Alarmtime.
        If Not IsNothing(TicklerBindingSource.Current) Then
            TicklerBindingSource.Current("Alarmtime") = I
        End If
    End Sub

    Private Sub Panel1_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The checkbox caption follows its state, showing Yes when checked and No otherwise.
    ''' </summary>
    Private Sub CompletedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompletedCheckBox.CheckedChanged
        If CompletedCheckBox.Checked Then
            CompletedCheckBox.Text = "Yes"
        Else
            CompletedCheckBox.Text = "No"
        End If
    End Sub

    ''' <summary>
    ''' The date range labels and pickers are hidden first and shown again only for "Dates...", so
    ''' they disappear whenever another period is chosen.
    ''' </summary>
    Sub FilterTickler()

        Try
            Dim sFilter As String
            Dim strFilter As String

            strFilter = " "
            LL1.Visible = False
            LL2.Visible = False
            date1.Visible = False
            date2.Visible = False

            If Not TicklerBindingSource Is Nothing Then

                Select Case ToolStripComboBox1.Text
                    Case "All Pending"
                        strFilter = "completed=false"
                    Case "All"
                        strFilter = ""
                    Case "All Complete"
                        strFilter = "completed=true"
                    Case "Today"
                        ' Dates are inserted as current-culture short-date strings, and Today
                        ' matches one exact date.
                        strFilter = "(completed=false) and  date_event = '" & Now.ToString("d") & "'"
                    Case "This Week"
                        ' Both bounds are strict. Run on the 10th, This Week keeps events after
                        ' the 10th and before the 17th, so today itself is left out.
                        strFilter = "(completed=false) and (date_event > '" & Now.ToString("d") & "' and date_event <  '" & DateAdd(DateInterval.Day, 7, Now).ToString("d") & "')"
                    Case "This Month"
                        strFilter = "(completed=false) and (date_event > '" & Now.ToString("d") & "' and date_event <  '" & DateAdd(DateInterval.Month, 1, Now).ToString("d") & "')"
                    Case "Last Week"
                        ' The past periods mirror the future ones, running from one week or one
                        ' month back up to today, with both ends excluded.
                        strFilter = "(completed=false) and( date_event > '" & DateAdd(DateInterval.Day, -7, Now).ToString("d") & "' and date_event <  '" & Now.ToString("d") & "')"
                    Case "Last Month"
                        strFilter = "(completed=false) and (date_event > '" & DateAdd(DateInterval.Month, -1, Now).ToString("d") & "' and date_event <  '" & Now.ToString("d") & "')"
                    Case "Dates..."
                        LL1.Visible = True
                        LL2.Visible = True
                        date1.Visible = True
                        date2.Visible = True
                        ' The range uses the two pickers' current values, also with both ends
                        ' excluded.
                        strFilter = "(completed=false) and (date_event > '" & date1.DateTimePicker.Value.ToShortDateString() & "' and date_event <  '" & date2.DateTimePicker.Value.ToShortDateString() & "')"
                End Select


                ' Single quotes in the name are doubled, so a name like O'Neil stays inside the
                ' quoted literal.
                Select Case tsddAssigned.Text
                    Case "All"
                        sFilter = ""
                    Case Else
                        sFilter = " and Assigned_to = '" & tsddAssigned.Text.Replace("'", "''") & "'"
                End Select

                ' sFilter starts with " and ". With no period part, that prefix is stripped,
                ' giving for example "Assigned_to = 'Ann'". Otherwise the period part is bracketed
                ' so it stays grouped ahead of the added condition.
                If sFilter > "" Then
                    If strFilter = "" Then
                        strFilter = sFilter.Substring(" and ".Length)
                    Else
                        strFilter = "(" & strFilter & ")" & sFilter
                    End If
                End If
            End If

            ' Setting Filter re-filters the rows bound to the source, and then EnableInterface
            ' refreshes the controls.
            TicklerBindingSource.Filter = strFilter
            EnableInterface()

        Catch ex As System.Exception
            ' Any failure while building or applying the filter goes to HandleError instead of
            ' propagating.
            HandleError(ex)
        End Try
    End Sub


    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub


    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        FilterTickler()
    End Sub


    Private Sub tsddAssigned_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsddAssigned.Click

    End Sub

    Private Sub tsddAssigned_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsddAssigned.SelectedIndexChanged
        FilterTickler()
    End Sub

    ''' <summary>
    ''' Pending changes to the current row are discarded, and bNew is cleared before EnableInterface
    ''' runs.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        TicklerBindingSource.CancelEdit()
        bNew = False

        EnableInterface()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both checking and unchecking, and each handler recomputes from a
    ''' single button's state.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ChangeMonthly()
    End Sub
    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ChangeMonthly()
    End Sub
    Private Sub RadioButton7_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ChangeYearly()
    End Sub
    Private Sub RadioButton6_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ChangeYearly()
    End Sub
    ''' <summary>
    ''' When RadioButton7 is checked, cmbInterval, cmbYearDay2 and cmbYearMonth are enabled and
    ''' cmbDayYear and cmbMonths are disabled; otherwise the reverse, so only one set is active.
    ''' </summary>
    Sub ChangeYearly()
        Dim bEnabled As Boolean
        If RadioButton7.Checked Then
            bEnabled = False
        Else
            bEnabled = True
        End If
        cmbDayYear.Enabled = bEnabled
        cmbMonths.Enabled = bEnabled
        cmbInterval.Enabled = Not bEnabled
        cmbYearDay2.Enabled = Not bEnabled
        cmbYearMonth.Enabled = Not bEnabled

    End Sub

    ''' <summary>
    ''' When RadioButton1 is checked, cmbDayMon and cmbMonDay are enabled and cmbDay is disabled;
    ''' otherwise the reverse.
    ''' </summary>
    Sub ChangeMonthly()
        Dim bEnabled As Boolean
        If RadioButton1.Checked Then
            bEnabled = False
        Else
            bEnabled = True
        End If
        cmbDay.Enabled = bEnabled
        cmbDayMon.Enabled = Not bEnabled
        cmbMonDay.Enabled = Not bEnabled

    End Sub
End Class
