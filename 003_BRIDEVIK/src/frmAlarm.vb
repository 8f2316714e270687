''' <summary>
''' Shows today's unfinished banner reminders from the tickler table, lets the user open one for
''' editing, mark selected ones completed, or snooze by resetting the main form's timer interval.
''' Load saves and disables frmMain.Timer1, then fills and filters the table; FormClosing saves
''' edits, refreshes frmMain's copy of the table and restores the timer's saved state. Every close
''' path, including snoozing, runs through FormClosing, so changes are only written there.
''' </summary>
Public Class frmAlarm
    ''' <summary>
    ''' Holds frmMain.Timer1.Enabled as it was on Load, so closing can put it back.
    ''' </summary>
    Dim TimerStatus As Boolean

    Public Sub SelectRecord()
        Dim X As Integer
        X = TicklerDataGridView.SelectedRows.Count
        If X > 0 Then
            'Use You want to update the one selected by default so set newPosition.Position 
            With New frmTicklers
                .MdiParent = frmMain
                ' Hands the editor the current binding position and that row's ID, not the grid
                ' selection, so with several rows selected only the current one is opened.
                .NewPosition = TicklerBindingSource.Position

                .SetID = TicklerBindingSource.Current("ID")
                .Show()
            End With
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub TicklerBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        ValidateActive(Me)
        Me.TicklerBindingSource.EndEdit()
        Me.TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)

    End Sub

    Private Sub Alarm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ValidateActive(Me)
        Me.TicklerBindingSource.EndEdit()
        Me.TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)

        ' Refills the main form's table so it sees the Completed flags just saved here.
        frmMain.TicklerTableAdapter.Fill(frmMain.TicklersDataSet1.Tickler)
        frmMain.Timer1.Enabled = TimerStatus
    End Sub

    Private Sub Alarm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TimerStatus = frmMain.Timer1.Enabled
        ' Stops the main timer from ticking while this form is open.
        frmMain.Timer1.Enabled = False
        TicklerTableAdapter.Connection.ConnectionString = TicklerConnection
        Me.TicklerTableAdapter.Fill(Me.TicklersDataSet.Tickler)

        ' Keeps only rows dated today, not completed, with Use_Banner true; the date uses
        ' invariant MM/dd/yyyy inside # delimiters, the date literal form filter expressions
        ' expect.
        Me.TicklerBindingSource.Filter() = "Date_event = #" + Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "#  and Completed=false and Use_Banner "
        ' Gives Button2 an interval text to parse even if the user never picks one.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TicklerDataGridView.SelectAll()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim dgvr As DataGridViewRow
        ' The tickler table marks a reminder done in its Completed column (it has no Resolution
        ' column, and the grid no such cell); closing the form saves it.
        For Each dgvr In TicklerDataGridView.SelectedRows
            ' Changes only the bound row in memory; nothing reaches the database until FormClosing
            ' calls Update.
            dgvr.DataBoundItem("Completed") = True
        Next
        TicklerDataGridView.Update()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SelectRecord()
    End Sub

    Private Sub TicklerDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TicklerDataGridView.CellContentDoubleClick
        SelectRecord()
    End Sub

    Private Sub TicklerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TicklerDataGridView.SelectionChanged
        ' Opening applies to a single record, so the button is off for multi-row selections.
        If TicklerDataGridView.SelectedRows.Count > 1 Then
            Button3.Enabled = False
        Else
            Button3.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim a As Integer
        If ComboBox1.Text.Contains("Minutes") Then
            ' The first two characters are the count, e.g. "15 Minutes" gives 15 * 60000 = 900000
            ' ms.
            a = CInt(ComboBox1.Text.Substring(0, 2)) * 60000
        Else
            a = CInt(ComboBox1.Text.Substring(0, 2)) * 3600000 'Hours
        End If
        frmMain.Timer1.Interval = a
        ' Closing restores the timer's Enabled state but keeps this new Interval.
        Me.Close()
    End Sub

    Private Sub TicklerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TicklerDataGridView.CellContentClick

    End Sub

    Private Sub TicklerBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicklerBindingSource.CurrentChanged

    End Sub
End Class
