' Builds a tickler and its recurring copies from the form's controls. CreateTicklers either saves
' the current row once, or turns the recurrence choice into a step unit, a step size and a day
' code and passes them to createiteration. createiteration walks dates from DateTimePicker1 until
' an end date or an occurrence count is reached, and calls clonetickler for each date that passes
' its weekday filter. clonetickler adds and saves one row through TicklerBindingSource and
' TicklerTableAdapter, setting the shared UPDATING flag while it works. XDay supplies "nth weekday
' of a month" dates for the monthly and yearly patterns.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.Outlook
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmTicklers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These write-only setters only store the value in class fields. Nothing in this file reads
    ''' those fields back.
    ''' </summary>
    Public WriteOnly Property Activity As String
        Set(ByVal value As String)
            tActivity = value
        End Set
    End Property
    Public WriteOnly Property NewDate As Date
        Set(value As Date)
            dDate = value
        End Set
    End Property
    Public WriteOnly Property Title As String
        Set(value As String)
            tTitle = value
        End Set
    End Property
    Public WriteOnly Property Details As String
        Set(value As String)
            tDetails = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the date of a chosen weekday in a chosen week of the month that lies Interval months
    ''' after indate. DayofWeek uses the DayOfWeek numbering, and WeekofMonth is zero-based, so 0 is
    ''' the first occurrence. For example, indate 15 Jan 2024, DayofWeek 2, WeekofMonth 1 and
    ''' Interval 1 give sKeep 15 Feb. sKeep2 is 1 Feb, a Thursday (4). nOff is (2-4) Mod 7 = -2,
    ''' which becomes 5. The result is 1 Feb + 5 + 7 = 13 Feb, the second Tuesday.
    ''' </summary>
    Function XDay(ByVal indate As Date, ByVal DayofWeek As Integer, ByVal WeekofMonth As Integer, ByVal Interval As Integer) As Date
        Dim xDOW As Integer
        Dim sKeep As Date
        Dim sKeep2 As Date
        Dim nOff As Object
        Dim TDay As Integer
        If DayofWeek > 0 And DayofWeek < 7 Then
            xDOW = DayofWeek
        ElseIf DayofWeek = 0 Then
            ' Sunday is held as 7, so 7 minus the first day's weekday stays in 0..7 before Mod 7
            ' brings it into 0..6.
            xDOW = 7
        End If
        sKeep = DateAdd(DateInterval.Month, Interval, indate)

        ' Steps back to day 1 of the target month.
        sKeep2 = DateAdd(DateInterval.Day, (0 - sKeep.Day) + 1, sKeep)
        nOff = (xDOW - sKeep2.DayOfWeek) Mod 7
        TDay = WeekofMonth
        ' VB's Mod keeps the sign of the dividend, so a negative offset is moved into 0..6 here.
        If nOff < 0 Then nOff = nOff + 7
        ' Index 4 on either combo is read straight from the form, whichever combo the caller
        ' passed. In that case the fifth occurrence is tried first, and if it falls in the next
        ' month the fourth is used instead.
        If cmbDayMon.SelectedIndex = 4 Or cmbInterval.SelectedIndex = 4 Then
            TDay = 4
            XDay = DateAdd(DateInterval.Day, nOff + (7 * TDay), sKeep2)
            If XDay.Month <> sKeep.Month Then TDay = 3
        End If
        XDay = DateAdd(DateInterval.Day, nOff + (7 * TDay), sKeep2)
        ' Only the date part is returned, so any time on indate is dropped.
        Return XDay.Date
    End Function
    ''' <summary>
    ''' Each occurrence is saved before the next one is added, so a series costs one database
    ''' round trip per record. The row that was Current is made Current again, so the bound
    ''' controls that the next weekday's series reads keep the series' values and start date.
    ''' </summary>
    Sub clonetickler(ByVal Newdate As Date, ByVal Assigned As String, ByVal Details As String, ByVal resolution As Boolean, ByVal Activity As String, ByVal title As String, ByVal Priority As String, ByVal Banner As Boolean, ByVal Time As Date, ByVal SpecTime As Boolean, ByVal Alarm As Integer)
        ' UPDATING keeps CurrentChanged from resetting the series' settings between clones, and
        ' the new row is made Current (Mono's AddNew leaves Current where it was).
        UPDATING = True
        With TicklerBindingSource
            Dim first As Object = .Current
            .Position = .IndexOf(.AddNew())
            ' Date_Created takes today's date without the time, while Date_Event takes the
            ' generated date.
            .Current("Date_Created") = Now.Date
            .Current("Date_Event") = Newdate
            .Current("Assigned_to") = Assigned
            .Current("Details") = Details
            .Current("Completed") = resolution
            .Current("Activity") = Activity
            .Current("Title") = title
            .Current("Priority") = Priority
            .Current("Use_Banner") = Banner
            ' SpecificTime, AlarmTime and Time are written only when SpecTime is set. Otherwise the new
            ' row keeps whatever defaults the table gives it.
            If SpecTime = True Then
                .Current("SpecificTime") = SpecTime
                .Current("AlarmTime") = Alarm
                .Current("Time") = Time
            End If
            .EndEdit()
            TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)
            .Position = .IndexOf(first)
        End With
        UPDATING = False
    End Sub
    ''' <summary>
    ''' The day code sets the pattern: 0 steps plainly, 9 keeps only Monday to Friday, 1..7 keeps
    ''' only the weekday equal to day Mod 7, -1 is a monthly nth weekday, -2 is a fixed month and
    ''' day each year, and -3 is a yearly nth weekday of a month.
    ''' </summary>
    Sub createiteration(ByVal nint As Integer, ByVal ntype As DateInterval, ByVal day As Integer)
        Dim intervalcount As Integer
        Dim assigned As String = cmbAssigned.Text
        Dim details As String = TextBox2.Text
        Dim enddate As Date
        Dim endoccur As Integer
        Dim x As Integer
        Dim ndate As Date
        ' The name says activity, but this holds the Completed check box and is passed as
        ' clonetickler's resolution argument.
        Dim activity As Boolean = CompletedCheckBox.Checked
        Dim typeact As String = cmbActivity.Text
        Dim titletext As String = TitleTextBox.Text
        Dim banner As Boolean
        Dim priority As String
        Dim spctime As Boolean
        Dim spctime2 As Date
        Dim alm As Integer
        priority = ComboBox4.Text
        banner = CheckBox2.Checked
        spctime = CheckBox1.Checked
        spctime2 = DateTimePicker2.Value
        alm = 0
        ' Any non-empty text passes this test. Other than "1 Hour", the two characters starting at
        ' index 1 are read with Val, so the text needs at least three characters. Val gives 0 if
        ' those characters aren't numeric.
        If cmbAlarm.Text > "" Then
            Select Case cmbAlarm.Text
                Case "1 Hour"
                    alm = 60
                Case Else
                    alm = Val(cmbAlarm.Text.Substring(1, 2))
            End Select
        End If

        If CmbUntil.Text = "Date" Then
            enddate = DateTimePicker3.Value
            If day = -1 Then
                ndate = XDay(DateTimePicker1.Value, cmbMonDay.SelectedIndex, cmbDayMon.SelectedIndex, CInt(NumericUpDown3.Value))
            ElseIf day = -2 Then
                ' The month and day come from zero-based combo indexes plus one, and the year from
                ' DateTimePicker1. The first occurrence is then moved one interval later.
                ndate = "#" & cmbMonths.SelectedIndex + 1 & "/" & cmbDayYear.SelectedIndex + 1 & "/" & DateTimePicker1.Value.Year & "#"
                ndate = DateAdd(ntype, nint, ndate)
            ElseIf day = -3 Then
                ' cmbYearMonth is zero-based, so one is added to its index to give the month, and
                ' Interval 0 keeps that month.
                ndate = XDay("# " & cmbYearMonth.SelectedIndex + 1 & "/01/" & DateAdd(DateInterval.Year, NumericUpDown4.Value, DateTimePicker1.Value).Year & "#", cmbYearDay2.SelectedIndex, cmbInterval.SelectedIndex, 0)
            Else
                ' The series starts one step after DateTimePicker1, not on that date.
                ndate = DateAdd(ntype, nint, DateTimePicker1.Value)
            End If
            ' The end date is compared against the date part only.
            If ndate.Date > enddate Then
                MsgBox("The first occurance of this tickler is after the end date." & vbNewLine & "Please change the end date or the settings and try again.", , "Ticklers")
                Exit Sub
            End If
            While ndate.Date <= enddate
                ' Round-tripping through a short date string drops any time part before the date
                ' is stored.
                ndate = ndate.ToShortDateString
                If day = 9 Then
                    If ndate.DayOfWeek <> DayOfWeek.Saturday And ndate.DayOfWeek <> DayOfWeek.Sunday Then _
                    clonetickler(ndate, assigned, details, activity, typeact, titletext, priority, banner, spctime2, spctime, alm)
                ElseIf day > 0 And day < 8 Then
                    ' Sunday arrives as 7, and 7 Mod 7 = 0 matches DayOfWeek.Sunday. Dates on any
                    ' other weekday are stepped over without being saved.
                    If ndate.DayOfWeek = day Mod 7 Then _
                    clonetickler(ndate, assigned, details, activity, typeact, titletext, priority, banner, spctime2, spctime, alm)
                Else
                    clonetickler(ndate, assigned, details, activity, typeact, titletext, priority, banner, spctime2, spctime, alm)
                End If

                If day = -1 Then
                    ndate = XDay(ndate, cmbMonDay.SelectedIndex, cmbDayMon.SelectedIndex, CInt(NumericUpDown3.Value))
                ElseIf day = -3 And RadioButton6.Checked = True Then
                    ndate = XDay(DateAdd(DateInterval.Year, NumericUpDown4.Value, ndate), cmbYearDay2.SelectedIndex, cmbInterval.SelectedIndex, 0)

                Else
                    ' x stays 0, so each step advances nint units of ntype. With a weekday filter
                    ' and a day step of 2, the matching weekday recurs every 14 days.
                    ndate = DateAdd(ntype, x + nint, ndate)
                End If
            End While
        Else
            endoccur = CInt(nudOccurs.Value)
            x = 0
            ' In count mode, -2 starts one interval after the chosen month and day in
            ' DateTimePicker1's year.
            If day = -1 Then
                ndate = XDay(DateTimePicker1.Value, cmbMonDay.SelectedIndex, cmbDayMon.SelectedIndex, CInt(NumericUpDown3.Value))
            ElseIf day = -2 Then
                ndate = "#" & cmbMonths.SelectedIndex + 1 & "/" & cmbDayYear.SelectedIndex + 1 & "/" & DateTimePicker1.Value.Year & "#"
                ndate = DateAdd(ntype, nint, ndate)
            ElseIf day = -3 Then
                ndate = XDay("# " & cmbYearMonth.SelectedIndex + 1 & "/01/" & DateAdd(DateInterval.Year, NumericUpDown4.Value, DateTimePicker1.Value).Year & "#", cmbYearDay2.SelectedIndex, cmbInterval.SelectedIndex, 0)
            Else
                ndate = DateAdd(ntype, x + nint, DateTimePicker1.Value)
            End If
            ' Only saved rows count toward nudOccurs, so dates skipped by the weekday filters
            ' don't use up occurrences.
            intervalcount = 1
            ndate = ndate.ToShortDateString
            While intervalcount <= endoccur
                If day = 9 Then
                    If ndate.DayOfWeek <> DayOfWeek.Saturday And ndate.DayOfWeek <> DayOfWeek.Sunday Then
                        clonetickler(ndate, assigned, details, activity, typeact, titletext, priority, banner, spctime2, spctime, alm)
                        intervalcount = intervalcount + 1
                    End If
                ElseIf day > 0 And day < 8 Then
                    If ndate.DayOfWeek = day Mod 7 Then
                        clonetickler(ndate, assigned, details, activity, typeact, titletext, priority, banner, spctime2, spctime, alm)
                        intervalcount = intervalcount + 1
                    End If

                Else
                    clonetickler(ndate, assigned, details, activity, typeact, titletext, priority, banner, spctime2, spctime, alm)
                    intervalcount = intervalcount + 1
                End If
                If day = -1 Then
                    ' Monthly nth-weekday dates are recomputed from the last date rather than
                    ' added, so each lands on the right weekday.
                    ndate = XDay(ndate, cmbMonDay.SelectedIndex, cmbDayMon.SelectedIndex, CInt(NumericUpDown3.Value))
                ElseIf day = -3 And RadioButton6.Checked = True Then
                    ' A yearly series only follows the nth-weekday rule when RadioButton6 is
                    ' checked. Otherwise it falls back to plain DateAdd steps.
                    ndate = XDay(DateAdd(DateInterval.Year, NumericUpDown4.Value, ndate), cmbYearDay2.SelectedIndex, cmbInterval.SelectedIndex, 0)
                Else
                    ndate = DateAdd(ntype, x + nint, ndate)
                End If
            End While
        End If
    End Sub
    Public Sub CreateTicklers()
        Dim ntype As DateInterval
        Dim nint As Integer
        Dim day As Integer
        ' A single tickler is validated, saved and then reloaded with Fill. The repeating branches
        ' only add clones and don't reload.
        If cmbOccur.Text = "Once" Then
            ValidateActive(Me)
            TicklerBindingSource.EndEdit()
            TicklerTableAdapter.Update(Me.TicklersDataSet.Tickler)
            TicklerTableAdapter.Fill(Me.TicklersDataSet.Tickler)
        Else
            ' Index 1 is daily (every N days, or weekdays only), 2 is weekly, 3 is monthly and 4
            ' is yearly. Any other index creates nothing.
            Select Case cmbOccur.SelectedIndex
                Case 1
                    If RadioButton4.Checked Then
                        nint = CInt(NumericUpDown2.Value)
                        day = 0
                        ntype = DateInterval.Day
                        createiteration(nint, ntype, day)
                    Else
                        nint = 1
                        ntype = DateInterval.Day
                        day = 9
                        createiteration(nint, ntype, day)
                    End If
                Case 2
                    nint = CInt(NumericUpDown1.Value)
                    ' Each checked weekday runs its own series with its own filter. The Day and
                    ' Weekday units both make DateAdd step in days, so NumericUpDown1 days per
                    ' step yields a match every NumericUpDown1 weeks.
                    If ckSunday.Checked = True Then
                        ntype = DateInterval.Day
                        day = 7
                        createiteration(nint, ntype, day)
                    End If
                    If ckMonday.Checked = True Then
                        ntype = DateInterval.Weekday
                        day = 1
                        createiteration(nint, ntype, day)
                    End If
                    If ckTuesday.Checked = True Then
                        ntype = DateInterval.Day
                        day = 2
                        createiteration(nint, ntype, day)
                    End If
                    If ckWednesday.Checked = True Then
                        ntype = DateInterval.Weekday
                        day = 3
                        createiteration(nint, ntype, day)
                    End If
                    If ckThursday.Checked = True Then
                        ntype = DateInterval.Weekday
                        day = 4
                        createiteration(nint, ntype, day)
                    End If
                    If ckFriday.Checked = True Then
                        ntype = DateInterval.Weekday
                        day = 5
                        createiteration(nint, ntype, day)
                    End If
                    If ckSaturday.Checked = True Then
                        ntype = DateInterval.Weekday
                        day = 6
                        createiteration(nint, ntype, day)
                    End If
                Case 3
                    If RadioButton1.Checked Then
                        ' With RadioButton1 the same day of the month repeats every N months.
                        ' Otherwise XDay picks the nth weekday.
                        ntype = DateInterval.Month
                        nint = CInt(NumericUpDown3.Value)
                        day = 0
                        createiteration(nint, ntype, day)
                    Else
                        ntype = DateInterval.Month
                        nint = CInt(NumericUpDown3.Value)
                        day = -1
                        createiteration(nint, ntype, day)
                    End If
                Case 4 'month of year 
                    If RadioButton7.Checked = True Then
                        ntype = DateInterval.Year
                        nint = CInt(NumericUpDown4.Value)
                        day = -2
                        createiteration(nint, ntype, day) 'day of year
                    Else
                        ntype = DateInterval.Year
                        nint = CInt(NumericUpDown4.Value)
                        day = -3
                        createiteration(nint, ntype, day)
                    End If
            End Select
        End If

    End Sub

End Class
