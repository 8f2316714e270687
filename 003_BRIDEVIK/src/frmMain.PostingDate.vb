Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Chnage Posting Date Sub"
    Public Sub ChangePostingDate(ByVal NewDate As Date)
        ' ======================================================
        ' This sub was created to allow the posting date to be 
        ' changed by the calender on the toolbar for which date 
        ' start dates or end dates fall within the current posting date.
        '
        ' if the user chooses a new date that is after the current fiscal
        ' year for the checkbook (Current post date is needed to find out).
        ' I am going to ask if they want the info recalculated for the next
        ' year.
        '
        ' ======================================================
        If bInitDate Then Exit Sub

        ' This flag is set before anything else runs. Any nested call while this sub runs, such as
        ' one raised by DoEvents or by setting the picker value near the end, exits at the top. It
        ' is cleared, and the wait cursor put back, even when an exception below ends the change.
        bInitDate = True
        Try
            Dim bChangeDate As Boolean = True
            My.Application.DoEvents()

            Dim bGoToAnnualClose As Boolean = False
            Dim ControlDate As Date
            Cursor = Cursors.WaitCursor

            If Not dbDefaultBindingSource.Current Is Nothing Then
                If Not CheckBookBindingSource.Current Is Nothing Then


                    ' A PostAfterDate of 1/1/1901 is treated the same as null. Either way, NewDate is
                    ' accepted with no fiscal-year check.
                    If Not IsDBNull(CheckBookBindingSource.Current("PostAfterDate")) AndAlso CheckBookBindingSource.Current("PostAfterDate") <> CDate("#01/01/1901#") Then
                        Dim CurrentPostDate As Date = CheckBookBindingSource.Current("PostAfterDate")
                        Dim CurrentEndDate As Date = CheckBookBindingSource.Current("Fiscal_End")
                        ' Column names are matched without regard to case, so fiscal_YEar and
                        ' Fiscal_Year are the same column.
                        Dim CurrentYear As Integer = CheckBookBindingSource.Current("fiscal_YEar")
                        ' The accepted window excludes PostAfterDate itself and includes Fiscal_End.
                        If NewDate > CurrentPostDate And NewDate <= CurrentEndDate Then
                            ControlDate = NewDate
                            bChangeDate = False
                        ElseIf NewDate > CurrentEndDate Then
                            My.Application.DoEvents()
                            frmChangeDate.StartPosition = FormStartPosition.CenterScreen
                            frmChangeDate.Label1.Text = "The new posting date is after the current fiscal year for checkbook '" & CheckBookBindingSource.Current("CheckBook_Name").ToString & "'." & vbCrLf & vbCrLf & "Do you want to recalculate starting totals for " & (CurrentYear + 1).ToString & " or just change the fiscal year?"
                            ' DialogResult and MsgBoxResult use the same numeric values for Yes, No
                            ' and Cancel, so these cases match the dialog's result. Yes opens the
                            ' annual close and then rolls the year forward. No only rolls the year
                            ' forward. Cancel keeps NewDate.
                            Select Case frmChangeDate.ShowDialog()
                                Case MsgBoxResult.Yes
                                    ' go to annual close form and recalculate values
                                    frmAnnualClose.SplitContainer1.Panel1Collapsed = True
                                    DisplayAnnualClose(True)

                                    bGoToAnnualClose = True


                                Case MsgBoxResult.No
                                    ' move to next average and change fiscal dates for the next year
                                    bGoToAnnualClose = True


                                Case MsgBoxResult.Cancel
                                    ' do nothing
                                    bGoToAnnualClose = False


                            End Select
                            ' Either way the date chosen becomes the posting date.
                            If bGoToAnnualClose Then

                                ' change the fiscal year on the current record
                                CheckBookBindingSource.Current("Fiscal_Year") = CurrentYear + 1
                                ' change the post after date to a date earlier to allow the posting
                                ' as it must be in the fiscal year to post.
                                CheckBookBindingSource.Current("Fiscal_Begin") = DateAdd(DateInterval.Year, 1, CheckBookBindingSource.Current("Fiscal_Begin"))
                                ' Fiscal_Begin has already moved forward at this point, and
                                ' PostAfterDate is derived from it, so these assignments must keep
                                ' this order. For example, 1/1/2020 to 12/31/2020 becomes 1/1/2021 to
                                ' 12/31/2021, with PostAfterDate 12/31/2020.
                                CheckBookBindingSource.Current("Fiscal_End") = DateAdd(DateInterval.Year, 1, CheckBookBindingSource.Current("Fiscal_End"))
                                CheckBookBindingSource.Current("PostAfterDate") = DateAdd(DateInterval.Day, -1, CheckBookBindingSource.Current("Fiscal_Begin"))
                                ' List-changed events are turned off while the row is saved and the
                                ' table is refilled. This stops bound controls from reacting to each
                                ' intermediate change.
                                CheckBookBindingSource.RaiseListChangedEvents = False
                                CheckBookBindingSource.EndEdit()
                                CheckBookTableAdapter.Update(_2008dataDataSet.CheckBook)
                                CheckBookTableAdapter.Fill(_2008dataDataSet.CheckBook)
                                CheckBookBindingSource.RaiseListChangedEvents = True
                                RebindCheckbooks()

                            End If
                            ControlDate = NewDate
                            bChangeDate = False
                        ElseIf NewDate <= CurrentPostDate Then

                            ' If the answer is No, the fiscal year stays as it is and the picker is
                            ' set back to Fiscal_Begin.
                            If MsgBox("The new posting date is before the current fiscal year for checkbook '" & CheckBookBindingSource.Current("CheckBook_Name").ToString & "'." & vbCrLf & vbCrLf & "Do you want to re-open the previous year?", MsgBoxStyle.YesNo, "Change Posting Date") = MsgBoxResult.Yes Then
                                ' re-open the previous year
                                CheckBookBindingSource.Current("Fiscal_Year") = CurrentYear - 1
                                ' This is the reverse of the forward roll. For example, a Fiscal_Begin
                                ' of 1/1/2021 becomes 1/1/2020, and PostAfterDate becomes 12/31/2019.
                                CheckBookBindingSource.Current("Fiscal_Begin") = DateAdd(DateInterval.Year, -1, CheckBookBindingSource.Current("Fiscal_Begin"))
                                CheckBookBindingSource.Current("Fiscal_End") = DateAdd(DateInterval.Year, -1, CheckBookBindingSource.Current("Fiscal_End"))
                                CheckBookBindingSource.Current("PostAfterDate") = DateAdd(DateInterval.Day, -1, CheckBookBindingSource.Current("Fiscal_Begin"))
                                CheckBookBindingSource.RaiseListChangedEvents = False
                                CheckBookBindingSource.EndEdit()
                                CheckBookTableAdapter.Update(_2008dataDataSet.CheckBook)
                                CheckBookTableAdapter.Fill(_2008dataDataSet.CheckBook)
                                CheckBookBindingSource.RaiseListChangedEvents = True
                                RebindCheckbooks()

                                ControlDate = NewDate

                            Else
                                ' set the control date back to the start date of the checkbook
                                ControlDate = CheckBookBindingSource.Current("Fiscal_Begin")

                            End If
                            bChangeDate = False

                        End If
                    Else
                        ControlDate = NewDate
                        bChangeDate = False
                    End If
                End If


            Else
                ' The short date string is converted back to a Date, which drops the time of day.
                ControlDate = Now.ToShortDateString
            End If

            ' An unassigned Date is midnight of 1/1/0001, which is what this time-only literal equals.
            ' Any path that never set ControlDate therefore ends up on today's date.
            If ControlDate = CDate("#12:00:00 AM#") Then ControlDate = Now.ToShortDateString

            ' --------Set posting date to today-------------
            If IsDate(ControlDate) Then
                gPostingDate = CDate(ControlDate.ToShortDateString)
            Else
                gPostingDate = CDate(Now.ToShortDateString)
            End If

            ' Change in dbDefault binding source so that this user line's
            ' posting date is remembered in case of shutdown and so everyone
            ' can start with a common posting date.
            If Not dbDefaultBindingSource.Current Is Nothing Then
                ' If the save fails, the error is ignored. gPostingDate and the picker still change.
                dbDefaultBindingSource.Current("Postingdate") = gPostingDate
                dbDefaultBindingSource.EndEdit()

                Try
                    dbDefaultBindingSource.RaiseListChangedEvents = False
                    dbDefaultTableAdapter.Update(_2008dataDataSet.dbDefault)
                    dbDefaultTableAdapter.Fill(_2008dataDataSet.dbDefault)
                    dbDefaultBindingSource.RaiseListChangedEvents = True

                Catch ex As Exception

                End Try

            End If

            newcal.DateTimePicker.Value = ControlDate
            ' bChangeDate stays True only when dbDefaultBindingSource or CheckBookBindingSource has no
            ' current row. CheckforAutoCharge therefore runs only when both have a current row and no
            ' database load is in progress.
            If bChangeDate Then
            Else
                If Not bDatabaseLoading Then
                    CheckforAutoCharge()
                End If
            End If
            LastPostingDate = gPostingDate
        Finally
            Cursor = Cursors.Default
            bInitDate = False
        End Try
    End Sub
#End Region

#Region "Control Date Change Events"
    Private Sub DateValue_Changed(sender As Object, e As EventArgs)

        ' The handler does nothing while no database name is set, while the form is initialising,
        ' or while a change is already in progress.
        If sender.text = "" Or gBRIDEVIKDatabase = "" Then Exit Sub
        If Initing Then Exit Sub
        If bDateChanging Then Exit Sub

        bDateChanging = True

        Try
            ' The text is converted to a Date using the current culture. Text that does not
            ' convert throws before ChangePostingDate starts. The catch then leaves the posting
            ' date unchanged, and the flag below is still reset.
            ChangePostingDate(sender.Text)

        Catch ex As Exception

        End Try

        bDateChanging = False

    End Sub
    Public Sub DisplayPost(ByVal StrType As String)
        Cursor.Current = Cursors.WaitCursor

        frmPost.MdiParent = Me
        frmPost.StartPosition = FormStartPosition.CenterScreen
        frmPost.SetType = StrType
        frmPost.Show()

    End Sub

    Public Sub DisplayRecurring()
        Cursor.Current = Cursors.WaitCursor

        frmRecurringCharges.StartPosition = FormStartPosition.CenterScreen
        frmRecurringCharges.MdiParent = Me
        frmRecurringCharges.Show()
    End Sub

    Public Sub DisplayCharges(ByVal Type As String, Optional ByVal TenantGUID As String = "", Optional ByVal Amount As Decimal = 0, Optional ByVal Description As String = "")
        Cursor.Current = Cursors.WaitCursor

        If Type = "Edit" Then
            ' nothing as yet
        Else
            ' Every Type other than "Edit" opens the form for a new charge.
            frmCharges.SetNew = True
        End If
        frmCharges.StartPosition = FormStartPosition.CenterScreen
        frmCharges.MdiParent = Me
        ' Comparing greater than an empty string is true only for non-empty text, because VB
        ' treats Nothing as empty here. A prefilled charge is passed only when a tenant is given.
        If TenantGUID > "" Then
            Dim NewCharge As New frmCharges.newCharge
            NewCharge.Amount = Amount
            NewCharge.TenantID = TenantGUID
            NewCharge.Description = Description
            frmCharges.CreateCharge = NewCharge
        End If

        frmCharges.Show()
    End Sub

    Public Sub DisplayMassCharges(ByVal Type As String)
        Cursor.Current = Cursors.WaitCursor

        If Type = "Edit" Then
            ' nothing as yet
        Else
            ' For "Edit", the form is not shown at all.
            frmMassCharges.SetNew = True
            frmMassCharges.StartPosition = FormStartPosition.CenterScreen
            frmMassCharges.MdiParent = Me
            frmMassCharges.Show()
        End If
    End Sub


    ''' <summary>
    ''' Binds the toolbar's checkbook list again after the CheckBook table was refilled with its
    ''' list events off. Mono's list keeps the removed rows until then (drawing one throws
    ''' RowNotInTableException), and a reset of the binding source reads them before it selects
    ''' none of the new ones; bound again, the list holds the new rows with the current one selected.
    ''' </summary>
    Friend Sub RebindCheckbooks()
        ddCheckbooks.ComboBox.DataSource = Nothing
        ddCheckbooks.ComboBox.DisplayMember = "Checkbook_Name"
        ddCheckbooks.ComboBox.DataSource = CheckBookBindingSource
    End Sub

    ''' <summary>
    ''' Binds the toolbar's property list again, as RebindCheckbooks does, after the Property table
    ''' was refilled or filtered to another checkbook: under Mono the list was left blank (and its
    ''' name, which closing saves as the last property, empty) or listing removed rows.
    ''' </summary>
    Friend Sub RebindProperties()
        ddProperties.ComboBox.DataSource = Nothing
        ddProperties.ComboBox.DisplayMember = "Property_Name"
        ddProperties.ComboBox.DataSource = PropertyBindingSource
    End Sub

    Private Sub CheckbookValue_Changed(sender As Object, e As EventArgs)

        If sender.text = "" Then Exit Sub
        If Initing Or bDatabaseLoading Then Exit Sub
        If dbDefaultBindingSource.Current Is Nothing Then Exit Sub
        Cursor = Cursors.WaitCursor

        If sender.TEXT > "" Then
            dbDefaultBindingSource.Current("Last_CkBook") = sender.Text
            ' Find returns -1 when no checkbook has this name. In that case the checkbook position
            ' is left where it was.
            Dim mPosition As Integer = CheckBookBindingSource.Find("Checkbook_Name", sender.text)
            If mPosition > -1 Then
                CheckBookBindingSource.Position = mPosition
            End If

        Else
            dbDefaultBindingSource.Current("Last_CkBook") = " "
        End If

        Try
            dbDefaultBindingSource.EndEdit()
            ' Only dbDefault is written here, and it is not refilled afterwards.
            dbDefaultTableAdapter.Update(_2008dataDataSet.dbDefault)

        Catch ex As Exception

        End Try
        Cursor = Cursors.Default

    End Sub

    Private Sub PropertyValue_Changed(sender As Object, e As EventArgs)

        If Initing Or bDatabaseLoading Then Exit Sub
        If dbDefaultBindingSource.Current Is Nothing Then Exit Sub

        If sender.text > "" Then
            Try
                ' Last_Property is only set on the current row here. It reaches the database the
                ' next time dbDefault is updated, for example in ChangePostingDate or
                ' CloseDatabase.
                dbDefaultBindingSource.Current("Last_Property") = sender.text
                CheckforAutoCharge()
            Catch ex As Exception

            End Try

        End If


    End Sub

    Private Sub CheckbookSelectedIndex_Changed(sender As Object, e As EventArgs)


    End Sub

    Private Sub PropertySelectedIndex_Changed(sender As Object, e As EventArgs)

        If sender.text = "" Then Exit Sub
        If Initing Then Exit Sub
        If dbDefaultBindingSource.Current Is Nothing Then Exit Sub

        ' This handler checks only Initing and not bDatabaseLoading, so it also records the
        ' property while a database is loading.
        dbDefaultBindingSource.Current("Last_Property") = sender.Text

    End Sub

#End Region

#Region "Initialize Variables"
    ''' <summary>
    ''' Only entries 1 to 99 are filled. Index 0 and anything above 99 are not set here.
    ''' </summary>
    Private Sub InitVariables()

        WrittenNumber(1) = "One"
        WrittenNumber(2) = "Two"
        WrittenNumber(3) = "Three"
        WrittenNumber(4) = "Four"
        WrittenNumber(5) = "Five"
        WrittenNumber(6) = "Six"
        WrittenNumber(7) = "Seven"
        WrittenNumber(8) = "Eight"
        WrittenNumber(9) = "Nine"
        WrittenNumber(10) = "Ten"
        WrittenNumber(11) = "Eleven"
        WrittenNumber(12) = "Twelve"
        WrittenNumber(13) = "Thirteen"
        WrittenNumber(14) = "Fourteen"
        WrittenNumber(15) = "Fifteen"
        WrittenNumber(16) = "Sixteen"
        WrittenNumber(17) = "Seventeen"
        WrittenNumber(18) = "Eighteen"
        WrittenNumber(19) = "Nineteen"
        WrittenNumber(20) = "Twenty"
        WrittenNumber(21) = "Twenty-One"
        WrittenNumber(22) = "Twenty-Two"
        WrittenNumber(23) = "Twenty-Three"
        WrittenNumber(24) = "Twenty-Four"
        WrittenNumber(25) = "Twenty-Five"
        WrittenNumber(26) = "Twenty-Six"
        WrittenNumber(27) = "Twenty-Seven"
        WrittenNumber(28) = "Twenty-Eight"
        WrittenNumber(29) = "Twenty-Nine"
        WrittenNumber(30) = "Thirty"
        WrittenNumber(31) = "Thirty-One"
        WrittenNumber(32) = "Thirty-Two"
        WrittenNumber(33) = "Thirty-Three"
        WrittenNumber(34) = "Thirty-Four"
        WrittenNumber(35) = "Thirty-Five"
        WrittenNumber(36) = "Thirty-Six"
        WrittenNumber(37) = "Thirty-Seven"
        WrittenNumber(38) = "Thirty-Eight"
        WrittenNumber(39) = "Thirty-Nine"
        WrittenNumber(40) = "Forty"
        WrittenNumber(41) = "Forty-One"
        WrittenNumber(42) = "Forty-Two"
        WrittenNumber(43) = "Forty-Three"
        WrittenNumber(44) = "Forty-Four"
        WrittenNumber(45) = "Forty-Five"
        WrittenNumber(46) = "Forty-Six"
        WrittenNumber(47) = "Forty-Seven"
        WrittenNumber(48) = "Forty-Eight"
        WrittenNumber(49) = "Forty-Nine"
        WrittenNumber(50) = "Fifty"
        WrittenNumber(51) = "Fifty-One"
        WrittenNumber(52) = "Fifty-Two"
        WrittenNumber(53) = "Fifty-Three"
        WrittenNumber(54) = "Fifty-Four"
        WrittenNumber(55) = "Fifty-Five"
        WrittenNumber(56) = "Fifty-Six"
        WrittenNumber(57) = "Fifty-Seven"
        WrittenNumber(58) = "Fifty-Eight"
        WrittenNumber(59) = "Fifty-Nine"
        WrittenNumber(60) = "Sixty"
        WrittenNumber(61) = "Sixty-One"
        WrittenNumber(62) = "Sixty-Two"
        WrittenNumber(63) = "Sixty-Three"
        WrittenNumber(64) = "Sixty-Four"
        WrittenNumber(65) = "Sixty-Five"
        WrittenNumber(66) = "Sixty-Six"
        WrittenNumber(67) = "Sixty-Seven"
        WrittenNumber(68) = "Sixty-Eight"
        WrittenNumber(69) = "Sixty-Nine"
        WrittenNumber(70) = "Seventy"
        WrittenNumber(71) = "Seventy-One"
        WrittenNumber(72) = "Seventy-Two"
        WrittenNumber(73) = "Seventy-Three"
        WrittenNumber(74) = "Seventy-Four"
        WrittenNumber(75) = "Seventy-Five"
        WrittenNumber(76) = "Seventy-Six"
        WrittenNumber(77) = "Seventy-Seven"
        WrittenNumber(78) = "Seventy-Eight"
        WrittenNumber(79) = "Seventy-Nine"
        WrittenNumber(80) = "Eighty"
        WrittenNumber(81) = "Eighty-One"
        WrittenNumber(82) = "Eighty-Two"
        WrittenNumber(83) = "Eighty-Three"
        WrittenNumber(84) = "Eighty-Four"
        WrittenNumber(85) = "Eighty-Five"
        WrittenNumber(86) = "Eighty-Six"
        WrittenNumber(87) = "Eighty-Seven"
        WrittenNumber(88) = "Eighty-Eight"
        WrittenNumber(89) = "Eighty-Nine"
        WrittenNumber(90) = "Ninety"
        WrittenNumber(91) = "Ninety-One"
        WrittenNumber(92) = "Ninety-Two"
        WrittenNumber(93) = "Ninety-Three"
        WrittenNumber(94) = "Ninety-Four"
        WrittenNumber(95) = "Ninety-Five"
        WrittenNumber(96) = "Ninety-Six"
        WrittenNumber(97) = "Ninety-Seven"
        WrittenNumber(98) = "Ninety-Eight"
        WrittenNumber(99) = "Ninety-Nine"

    End Sub

#End Region

#Region "Progressbar Helpers"
    ' --------------Update Progressbar----------------------
    Public Sub UpdateProgressbar(ByVal Percent As Double, Optional ByVal Title As String = "")
        ' CInt rounds halves to the nearest even number, so 42.5 becomes 42 and 43.5 becomes 44.
        ' The result must lie within the bar's Minimum and Maximum, or setting Value throws.
        progressbar.Value = CInt(Percent)
        lblstatus.Text = Title
        ' Refresh repaints the strip immediately, so progress shows during long work on the UI
        ' thread.
        StatusStrip1.Refresh()
    End Sub

    ' ------------------------------------------
    Public Sub AdvanceProgressbar()
        progressbar.Step = 1
    End Sub
#End Region

    Public Sub CloseDatabase()

        If Not IsDBNull(dbDefaultTableAdapter) Then
            ' Pending dbDefault edits, such as Last_Property, are written before the table
            ' adapters are disposed.
            dbDefaultTableAdapter.Update(_2008dataDataSet.dbDefault)
        End If
        If Not IsDBNull(CheckBookTableAdapter) Then
            CheckBookTableAdapter.Dispose()
        End If
        If Not IsDBNull(CheckBookTableAdapter) Then
            CheckBookTableAdapter.Dispose()
        End If

    End Sub
End Class
