' Drives a maintenance form for tickler records that a BindingSource binds to a typed dataset
' table. Load copies settings from frmMain, stacks the recurrence group boxes, adds a From/to date
' range to the navigator and fills the table. Shown either starts a new record or moves to the
' requested ID. CurrentChanged fills empty fields of the current row with defaults.
' EnableInterface and changescope then set which controls are enabled and visible from the bNew
' flag, the Completed box and the occurrence choice. Saving and closing commit edits, write the
' table back, reload it and tell frmMain to refresh.
Imports System.Data.SqlClient
Imports BRIDEVIK.SQL

Imports Microsoft
Imports Microsoft.Office
Imports Microsoft.Office.Interop


Partial Public Class frmTicklers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-entrancy guard. CurrentChanged sets it while it writes defaults into the row and resets
    ''' controls, so the change events those writes raise return early instead of running that logic
    ''' again.
    ''' </summary>
    Dim UPDATING As Boolean = False
    ''' <summary>
    ''' True from CreateNewTickler until the new row is saved or discarded. While it is set,
    ''' navigation and Add New stay disabled, the recurrence panel is shown, and FormClosing skips
    ''' its save.
    ''' </summary>
    Dim bNew As Boolean = False

    ''' <summary>
    ''' Recomputes the enabled state of the toolbar and editors from three inputs: whether there is
    ''' a current row, whether that row is marked completed, and bNew. Call it after any change to
    ''' those inputs.
    ''' </summary>
    Public Sub EnableInterface()

        Dim OK As Object = False
        Dim bCompleted As Boolean = False

        ' Returns while the form is hidden, so calls made during loading change nothing. The Shown
        ' handler calls it again once the form is on screen.
        If Visible = False Then Exit Sub

        ' OK becomes True only when a row is current, and the Completed box is read only then.
        ' With an empty or fully filtered table every editor is disabled.
        If Not TicklerBindingSource.Current Is Nothing Then
            OK = True
            bCompleted = CompletedCheckBox.Checked
        End If

        BindingNavigatorMoveFirstItem.Enabled = (Not bNew And OK)
        BindingNavigatorMovePreviousItem.Enabled = (Not bNew And OK)
        BindingNavigatorPositionItem.Enabled = (Not bNew And OK)
        BindingNavigatorCountItem.Enabled = (Not bNew And OK)
        BindingNavigatorMoveNextItem.Enabled = (Not bNew And OK)
        BindingNavigatorMoveLastItem.Enabled = (Not bNew And OK)
        BindingNavigatorSeparator2.Enabled = (Not bNew And OK)
        BindingNavigatorSaveItem.Enabled = OK
        BindingNavigatorAddNewItem.Enabled = Not bNew

        CheckBox1.Enabled = OK

        cmbActivity.Enabled = OK
        cmbAssigned.Enabled = OK
        ComboBox4.Enabled = OK And Not bCompleted

        DateTimePicker1.Enabled = OK

        CompletedCheckBox.Enabled = OK

        ' bCompleted can only be True when OK is True, so the details box follows OK. It stays
        ' editable on completed ticklers, whereas the title is locked.
        TextBox2.Enabled = OK Or bCompleted
        TitleTextBox.Enabled = OK And Not bCompleted

        CheckBox1.Enabled = OK And Not bCompleted
        ' CheckBox2 depends on CheckBox1 being ticked, and cmbAlarm depends on CheckBox2's
        ' computed state. They must be set in this order.
        CheckBox2.Enabled = OK And CheckBox1.Checked And Not bCompleted

        cmbAlarm.Enabled = CheckBox2.Enabled And Not bCompleted

        ' The second panel holds the recurrence options, so it is visible only while a new tickler
        ' is being entered.
        If bNew = False Then
            SplitContainer2.Panel2.Hide()
        Else
            SplitContainer2.Panel2.Show()
        End If

        tsddAssigned.Enabled = OK

        ToolStripComboBox1.Enabled = Not bNew
        date1.Enabled = OK
        date2.Enabled = OK

    End Sub

    ''' <summary>
    ''' Starts a new row. Once AddNew appends a row, IndexOf finds its index and setting Position
    ''' makes it current, so the bound editors and CurrentChanged's defaults act on that row.
    ''' </summary>
    Public Sub CreateNewTickler()
        bNew = True
        TicklerBindingSource.Position = TicklerBindingSource.IndexOf(TicklerBindingSource.AddNew())

        ' tTitle, tDetails and tActivity prefill the editors only when they hold text. A Nothing
        ' string compares equal to "", so it is skipped as well.
        If tTitle > "" Then Me.TitleTextBox.Text = tTitle
        If tDetails > "" Then TextBox2.Text = tDetails

        ' Any date later than the default Date value is used as the event date, otherwise today.
        ' For example, an unset dDate of #1/1/0001# falls back to Now.
        If Not IsNothing(dDate) And dDate > #1/1/0001 12:00:00 AM# Then
            Me.DateTimePicker1.Value = dDate
        Else
            Me.DateTimePicker1.Value = Now
        End If

        If tActivity > "" Then Me.cmbActivity.Text = tActivity

        ' The new tickler is assigned to the current user, or to "Admin" when the user has no
        ' name.
        If gUser.Name > "" Then
            Me.cmbAssigned.Text = gUser.Name
        Else
            Me.cmbAssigned.Text = "Admin"
        End If

        Me.CheckBox1.Checked = False
        CheckBox2.Checked = False
        Me.CompletedCheckBox.Checked = False

        btnCancel.Enabled = True

        BindingNavigatorSaveItem.Enabled = True
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        ' Runs last so the enabled state reflects bNew = True and the cleared check boxes set just
        ' above.
        EnableInterface()
    End Sub
    ''' <summary>
    ''' Shows the group box for the selected occurrence (1 daily, 2 weekly, 3 monthly, 4 yearly) and
    ''' seeds its controls from the event date in DateTimePicker1. It also sets a default end date
    ''' for the repetition.
    ''' </summary>
    Public Sub changescope()

        Dim Multi As Integer
        Dim Ops As DateInterval
        Dim iOccur As Integer = cmbOccur.SelectedIndex

        gbDaily.Visible = iOccur = 1
        gbWeekly.Visible = iOccur = 2
        gbMonthly.Visible = iOccur = 3
        gbYearly.Visible = iOccur = 4

        CmbUntil.Visible = iOccur > 0
        Label13.Visible = iOccur > 0
        lblinfo.Visible = iOccur > 0
        Label12.Enabled = bNew
        cmbOccur.Enabled = bNew

        ' Multi and Ops pick the default end date below. For example, daily gives today plus 7
        ' days. With index 0 or -1 no case matches, Multi stays 0 and Ops keeps its default value
        ' (DateInterval.Year), so the end date becomes today.
        Select Case iOccur

            Case 1 'daily
                Multi = 7
                Ops = DateInterval.Day

            Case 2 'weekly
                Multi = 1
                Ops = DateInterval.Month

                ' Ticks the check box for the event's weekday, where DayOfWeek 0 is Sunday. Boxes
                ' already ticked are not cleared.
                Select Case DateTimePicker1.Value.DayOfWeek
                    Case 0
                        ckSunday.Checked = True
                    Case 1
                        Me.ckMonday.Checked = True
                    Case 2
                        Me.ckTuesday.Checked = True
                    Case 3
                        Me.ckWednesday.Checked = True
                    Case 4
                        Me.ckThursday.Checked = True
                    Case 5
                        Me.ckFriday.Checked = True
                    Case 6
                        Me.ckSaturday.Checked = True
                End Select

            Case 3 'monthly

                Multi = 1
                Ops = DateInterval.Year

                ' Day is 1-based and the list index is 0-based. For example, the 15th selects
                ' index 14, so the list must hold days 1 to 31 in order.
                Me.cmbDay.SelectedIndex = DateTimePicker1.Value.Day - 1
                Me.cmbDayMon.SelectedIndex = 0
                ' The weekday list is indexed directly by DayOfWeek, so its items must run from
                ' Sunday to Saturday.
                Me.cmbMonDay.SelectedIndex = DateTimePicker1.Value.DayOfWeek

                Call ChangeMonthly()

            Case 4 'yearly
                Multi = 10
                Ops = DateInterval.Year

                Me.cmbDayYear.SelectedIndex = DateTimePicker1.Value.Day - 1
                Me.cmbMonths.SelectedIndex = DateTimePicker1.Value.Month - 1
                Me.cmbYearDay2.SelectedIndex = DateTimePicker1.Value.DayOfWeek
                Me.cmbInterval.SelectedIndex = 0
                Me.cmbYearMonth.SelectedIndex = DateTimePicker1.Value.Month - 1

                Call ChangeYearly()

        End Select

        DateTimePicker3.Value = DateAdd(Ops, Multi, Now.Date)

        ' These compare the displayed text of CmbUntil, whereas CmbUntil_SelectedIndexChanged uses
        ' its index. Both have to agree with the list's items.
        nudOccurs.Visible = iOccur > 0 And CmbUntil.Text = "Occurances"
        DateTimePicker3.Visible = iOccur > 0 And CmbUntil.Text = "Date"

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Record ID the form should open on. The Shown handler looks it up in the ID column when it is
    ''' greater than 0.
    ''' </summary>
    Public Property SetID() As Integer

        Get
            Return iID
        End Get

        Set(ByVal Value As Integer)
            iID = Value
        End Set

    End Property

    ''' <summary>
    ''' When True before the form is shown, the Shown handler starts a new tickler instead of
    ''' locating iID.
    ''' </summary>
    Public Property CreateNew() As Boolean
        Get
            Return bCreateNew
        End Get

        Set(ByVal Value As Boolean)
            bCreateNew = Value
        End Set
    End Property

    Public Property NewPosition() As Integer
        Get
            Return gPosition
        End Get

        Set(ByVal Value As Integer)
            gPosition = Value
        End Set
    End Property


    ''' <summary>
    ''' Switches the occurrence group boxes by cmbOccur's index. The button argument is not read.
    ''' </summary>
    Private Sub ShowOccurence(ByVal button As Integer)

        gbDaily.Visible = cmbOccur.SelectedIndex = 1
        gbWeekly.Visible = cmbOccur.SelectedIndex = 2
        gbMonthly.Visible = cmbOccur.SelectedIndex = 3
        gbYearly.Visible = cmbOccur.SelectedIndex = 4

    End Sub

    Private Sub frmTicklers_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Static value that persists across activations, so the toolbar is restyled and the form
        ' resized only when frmMain's Show Labels setting has changed since the last check.
        Static bToolBarStyle As Boolean

        If bToolBarStyle <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bToolBarStyle = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(BindingNavigator, bToolBarStyle)

            If bToolBarStyle = True Then
                Me.Height = 375
            Else
                Me.Height = 350
            End If
        End If

    End Sub


    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub gbYearly_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Discards uncommitted edits to the current row before the form is disposed.
        TicklerBindingSource.CancelEdit()
        Me.Dispose()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Validates the form, commits pending edits, writes the table to the database and reloads it
    ''' through frmMain's adapter before disposing.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.TicklerBindingSource.EndEdit()
        Me.TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)
        frmMain.TicklerTableAdapter.Fill(Me.TicklersDataSet.Tickler)

        Me.Dispose()

    End Sub

    Private Sub rdoOccurence2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        changescope()
    End Sub

    Private Sub rdoOccurence3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        changescope()
    End Sub

    Private Sub rdoOccurence4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        changescope()
    End Sub

    Private Sub rdoOccurence5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        changescope()
    End Sub

    ''' <summary>
    ''' RadioButton6 and RadioButton7 both apply the same rule, so whichever one raises the event,
    ''' the day-of-week yearly combos and the fixed-date yearly combos end up mutually enabled.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.cmbYearDay2.Enabled = RadioButton6.Checked
        Me.cmbInterval.Enabled = RadioButton6.Checked
        Me.cmbYearMonth.Enabled = RadioButton6.Checked


        Me.cmbDayYear.Enabled = RadioButton7.Checked
        Me.cmbMonths.Enabled = RadioButton7.Checked


    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.cmbYearDay2.Enabled = RadioButton6.Checked
        Me.cmbInterval.Enabled = RadioButton6.Checked
        Me.cmbYearMonth.Enabled = RadioButton6.Checked


        Me.cmbDayYear.Enabled = RadioButton7.Checked
        Me.cmbMonths.Enabled = RadioButton7.Checked
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If UPDATING = True Then Exit Sub

    End Sub

    ''' <summary>
    ''' Same pairing for the monthly options: RadioButton1 enables the day-number list, and
    ''' RadioButton2 enables the week and weekday lists.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.cmbDay.Enabled = RadioButton1.Checked
        Me.cmbDayMon.Enabled = RadioButton2.Checked
        Me.cmbMonDay.Enabled = RadioButton2.Checked

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.cmbDay.Enabled = RadioButton1.Checked
        Me.cmbDayMon.Enabled = RadioButton2.Checked
        Me.cmbMonDay.Enabled = RadioButton2.Checked

    End Sub


    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        changescope()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        CreateTicklers()

    End Sub

    Private Sub TicklerBindingSource1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click

        ' Mono's EndEdit doesn't pull the bound controls into the row as .NET does (the assignee
        ' set by CreateNewTickler, the text typed last), so the form's values are written first.
        WriteBindings(TicklerBindingSource)

        ' The date is written without its time before CreateTicklers saves and reloads the
        ' table, so it lands on the tickler being saved and not on the first row after the reload.
        Me.TicklerBindingSource.Current("date_event") = Me.DateTimePicker1.Value.Date

        ' Only a new tickler goes through CreateTicklers. bNew is cleared first so that
        ' EnableInterface at the end turns navigation and Add New back on.
        If bNew = True Then
            bNew = False
            Call CreateTicklers()
            btnCancel.Enabled = False
        End If

        ' Commits the edit, writes the table to the database and reloads it, so the form shows
        ' what was actually stored.
        Me.TicklerBindingSource.EndEdit()
        Me.TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)
        Me.TicklerTableAdapter.Fill(Me.TicklersDataSet.Tickler)


        EnableInterface()

    End Sub

    ''' <summary>
    ''' A new row that was never saved (bNew still True) is not committed or written here. frmMain
    ''' is refreshed either way.
    ''' </summary>
    Private Sub frmTicklers_FormClosing1(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bNew = False Then
            ValidateActive(Me)
            TicklerBindingSource.EndEdit()
            Me.TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)
            Me.TicklerTableAdapter.Fill(Me.TicklersDataSet.Tickler)
        End If
        frmMain.UpdateData()
        frmMain.EnableMenus()


    End Sub

    Private Sub frmTicklers_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub frmTicklers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Static bToolBarStyle As Boolean


        If bToolBarStyle <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bToolBarStyle = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(BindingNavigator, bToolBarStyle)

            If bToolBarStyle = True Then
                Me.Height = 525
            Else
                Me.Height = 500
            End If
        End If




        Dim i As Integer

        ' my objects

        Dim gb As GroupBox
        Dim llbl As ToolStripLabel

        Dim dtp As DateTimePicker

        ' Copies the assignee list and the selection from frmMain. The index is set only when
        ' items exist, because an index cannot be applied to an empty list.
        tsddAssigned.Items.Clear()
        For i = 0 To frmMain.tsddAssigned.Items.Count - 1
            Me.tsddAssigned.Items.Add(frmMain.tsddAssigned.Items(i).ToString)
        Next
        If tsddAssigned.Items.Count > 0 Then
            tsddAssigned.SelectedIndex = frmMain.tsddAssigned.SelectedIndex
        End If
        ToolStripComboBox1.SelectedIndex = frmMain.ToolStripComboBox1.SelectedIndex

        ' Puts the weekly, monthly and yearly boxes at the daily box's position and size, so
        ' changescope can switch between them by visibility alone.
        gb = gbWeekly
        gb.Location = gbDaily.Location
        gb.Size = gbDaily.Size

        gb = gbMonthly
        gb.Location = gbDaily.Location
        gb.Size = gbDaily.Size

        gb = gbYearly
        gb.Location = gbDaily.Location
        gb.Size = gbDaily.Size

        llbl = LL1
        llbl.Text = "From:"
        llbl.AutoSize = True

        llbl = LL2
        llbl.Text = " to "
        llbl.AutoSize = True

        ' The range defaults to one week before and one week after today. The ValueChanged
        ' handlers are attached after the values are set, so these initial values do not trigger
        ' filtering.
        dtp = date1.DateTimePicker
        dtp.Value = DateAdd(DateInterval.Day, -7, Now)
        dtp.Format = DateTimePickerFormat.Short
        dtp.Width = 85

        AddHandler date1.DateTimePicker.ValueChanged, AddressOf ticklerDateChanged

        dtp = date2.DateTimePicker
        dtp.Value = DateAdd(DateInterval.Day, 7, Now)
        dtp.Format = DateTimePickerFormat.Short
        dtp.Width = 85

        AddHandler date2.DateTimePicker.ValueChanged, AddressOf ticklerDateChanged

        ' Appends the From label, start picker, "to" label and end picker to the navigator in
        ' display order.
        BindingNavigator.Items.Add(LL1)
        BindingNavigator.Items.Add(date1)
        BindingNavigator.Items.Add(LL2)
        BindingNavigator.Items.Add(date2)

        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now

        ' The connection string must be in place before Fill. frmMain's filter is applied first so
        ' this form shows the same subset of ticklers.
        Me.TicklerTableAdapter.Connection.ConnectionString = TicklerConnection
        If Not IsDBNull(frmMain.TicklerBindingSource1.Current) Then
            If frmMain.TicklerBindingSource1.Filter > "" Then
                Debug.Print(frmMain.TicklerBindingSource1.Filter)
                Me.TicklerBindingSource.Filter = frmMain.TicklerBindingSource1.Filter

            End If
        End If
        Me.TicklerTableAdapter.Fill(Me.TicklersDataSet.Tickler)

        CmbUntil.SelectedIndex = 0
        cmbAlarm.SelectedIndex = 1
        Label12.Enabled = False
        cmbOccur.Enabled = False

        ' Hides every occurrence box at startup, and changescope then applies the current
        ' selection to the dependent controls.
        ShowOccurence(0)

        changescope()

        frmMain.Timer1.Enabled = False


    End Sub

    ''' <summary>
    ''' Called when either range picker changes, and re-applies the tickler filter.
    ''' </summary>
    Public Sub ticklerDateChanged(ByVal sender As Object, ByVal e As EventArgs)


        FilterTickler()

    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub cmbOccur_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOccur.SelectedIndexChanged

        changescope()

    End Sub

    ''' <summary>
    ''' Index 1 shows the occurrence count and index 0 shows the end date. changescope then
    ''' recomputes the default end date.
    ''' </summary>
    Private Sub CmbUntil_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbUntil.SelectedIndexChanged
        nudOccurs.Visible = CmbUntil.SelectedIndex = 1
        DateTimePicker3.Visible = CmbUntil.SelectedIndex = 0

        changescope()
    End Sub

    Private Sub frmTicklers_Shown1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim iPosition As Integer

        ' Resets a wait cursor that may still be showing from the caller while the form opened.
        If Cursor.Current = Cursors.WaitCursor Then Cursor.Current = Cursors.Default

        If CreateNew = True Then
            CreateNewTickler()
        Else
            ' Find returns -1 when the ID is absent, so only a positive match moves the position.
            If iID > 0 Then
                iPosition = TicklerBindingSource.Find("ID", iID)
                If iPosition > 0 Then TicklerBindingSource.Position = iPosition

            End If
        End If

        ' Runs after the form is visible, so the Visible check in EnableInterface no longer
        ' returns early.
        EnableInterface()


    End Sub


    Private Sub TicklerBindingSource_CurrentChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TicklerBindingSource.CurrentChanged

        ' Guards against re-entry, because writing defaults into Current and calling ResetBindings
        ' can raise more change events while this runs.
        If UPDATING = True Then Exit Sub

        UPDATING = True

        Try

            ' Resets the recurrence and alarm editors so that nothing left from the previous row
            ' carries over to the new current row.
            NumericUpDown1.Value = 1
            NumericUpDown2.Value = 1
            NumericUpDown3.Value = 1
            NumericUpDown4.Value = 1
            cmbActivity.SelectedItem = 1
            cmbAssigned.SelectedItem = 1
            CompletedCheckBox.Checked = False
            ComboBox4.SelectedItem = 1
            cmbAlarm.SelectedItem = 1
            cmbDayYear.SelectedIndex = 0
            cmbMonths.SelectedIndex = 0
            cmbInterval.SelectedIndex = 0
            cmbYearDay2.SelectedIndex = 0
            cmbYearMonth.SelectedIndex = 0
            cmbDay.SelectedIndex = 0
            cmbDayMon.SelectedIndex = 0
            cmbMonDay.SelectedIndex = 0
            cmbOccur.SelectedIndex = 0
            CmbUntil.SelectedIndex = 0

            ' Alarmtime is read as minutes. 60 shows "1 Hour" and 15 shows "15 Minutes". Zero
            ' leaves the earlier selection as it is, and DBNull clears it.
            If Not IsDBNull(TicklerBindingSource.Current("Alarmtime")) Then
                Dim value As Integer = sender.Current("Alarmtime")
                If value > 0 Then
                    If value = 60 Then
                        cmbAlarm.Text = "1 Hour"
                    Else
                        cmbAlarm.Text = value.ToString & " Minutes"
                    End If
                End If
            Else
                cmbAlarm.SelectedIndex = -1
            End If

            With TicklerBindingSource

                ' Fills null columns of the current row with defaults such as today's date,
                ' "Normal" priority, False flags, a telephone call activity and Pending
                ' resolution. These become part of the row and are saved with it.
                If IsDBNull(.Current("Date_Event")) Then
                    .Current("Date_Event") = Now.Date
                End If

                If IsDBNull(.Current("Date_Created")) Then
                    .Current("Date_Created") = Now.Date
                End If


                If IsDBNull(.Current("Priority")) Then
                    .Current("Priority") = "Normal"
                End If

                If IsDBNull(.Current("SpecificTime")) Then
                    .Current("SpecificTime") = False
                Else
                End If

                If IsDBNull(.Current("use_banner")) Then
                    .Current("use_banner") = False
                Else
                End If

                If IsDBNull(.Current("Activity")) Then
                    .Current("Activity") = "Telephone Call"
                End If

                If IsDBNull(.Current("Resolution")) Then
                    .Current("Resolution") = "Pending"
                End If


                ' Pushes the defaulted values back into the bound controls. False means the schema
                ' is not re-read.
                .ResetBindings(False)

            End With

        Catch ex As System.Exception

        End Try

        ' All exceptions are caught above, so the flag is always cleared here and later row
        ' changes keep running this handler.
        UPDATING = False

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        CreateNewTickler()
    End Sub

    ''' <summary>
    ''' Cancels the pending edit on the current row and leaves new-entry mode, which restores
    ''' navigation.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        TicklerBindingSource.CancelEdit()
        bNew = False
        EnableInterface()
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        DateTimePicker2.Enabled = CheckBox1.Checked

        CheckBox2.Enabled = CheckBox1.Checked
        cmbAlarm.Enabled = CheckBox1.Checked

        ' For a new tickler, ticking this box also enables the recurrence controls, which
        ' changescope otherwise keeps tied to bNew.
        If bNew Then
            cmbOccur.Enabled = True
            CmbUntil.Enabled = True
            DateTimePicker3.Enabled = True
            nudOccurs.Enabled = True
            Label12.Enabled = True
            Label13.Enabled = True
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        cmbAlarm.Enabled = CheckBox2.Checked

    End Sub

    ''' <summary>
    ''' Hosted calendar items that expose a DateTimePicker. They are created when the form is
    ''' constructed and added to the navigator in Load as the From/to range.
    ''' </summary>
    Dim date1 As New ToolStripMonthCalendar
    Dim date2 As New ToolStripMonthCalendar

    Dim LL1 As New ToolStripLabel
    Dim LL2 As New ToolStripLabel

End Class
