#Region "Imports"
Imports BRIDEVIK.Datasets
Imports BRIDEVIK.New_Object_Classes
Imports System.Data.OleDb
#End Region
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub DisplaySupport()
        Cursor.Current = Cursors.WaitCursor
        frmSupport.StartPosition = FormStartPosition.CenterScreen
        frmSupport.MdiParent = Me
        frmSupport.Show()
    End Sub
    Public Sub DisplayUtilities()

        Cursor.Current = Cursors.WaitCursor
        frmUtilities.StartPosition = FormStartPosition.CenterScreen
        frmUtilities.MdiParent = Me
        frmUtilities.Show()

    End Sub

    Public Sub DisplayExport()
        Cursor.Current = Cursors.WaitCursor
        frmExport.StartPosition = FormStartPosition.CenterScreen
        frmExport.ShowDialog()
        ' Cancel and Finish close the dialog, which ends Mono's modal loop and enables the other
        ' windows again; disposing it then gives the next export a new form.
        frmExport.Dispose()
    End Sub
    Public Sub Displayimport()

        Cursor.Current = Cursors.WaitCursor
        ' Disposing the earlier import window makes the next use of frmImport create a fresh
        ' default instance, so each import starts from a new form.
        If Not My.Forms.m_frmImport Is Nothing Then
            frmImport.Dispose()
        End If
        With frmImport
            .StartPosition = FormStartPosition.CenterScreen
            Try
                .ShowDialog()
            Catch ex As Exception
                'Dont do anything if people close with x

            End Try
            ' The lists closing the wizard enabled were read while this window was still
            ' disabled under Mono, so they are set again now that it is enabled.
            EnableMenus()

        End With
    End Sub
    Public Sub DisplayRestore()
        Cursor.Current = Cursors.WaitCursor
        frmRestore.StartPosition = FormStartPosition.CenterScreen
        frmRestore.MdiParent = Me
        frmRestore.Show()

    End Sub
    Public Sub DisplayBackup(Optional ByVal ShowDialog As Boolean = False)
        Cursor.Current = Cursors.WaitCursor
        frmBackup.StartPosition = FormStartPosition.CenterScreen
        ' A form shown with ShowDialog cannot be an MDI child, so MdiParent is set only on the
        ' non-modal path.
        If ShowDialog Then
            frmBackup.ShowDialog()
            Enabled = True
        Else
            frmBackup.MdiParent = Me
            frmBackup.Show()
        End If


    End Sub
    Public Sub DisplayDeposits(Optional ByVal DepNum As Integer = -1)
        Cursor.Current = Cursors.WaitCursor
        frmDeposits.StartPosition = FormStartPosition.CenterScreen

        ' The default of -1 leaves whatever Deposit the window already holds.
        If DepNum > -1 Then
            frmDeposits.Deposit = DepNum
        End If
        frmDeposits.MdiParent = Me
        frmDeposits.Show()

    End Sub
    Public Sub DisplayJournalEntry(ByVal bnew As Boolean, Optional ByVal Recurring As Boolean = False)
        Cursor.Current = Cursors.WaitCursor

        frmJournal.SetNew = bnew
        frmJournal.Recurring = Recurring
        frmJournal.StartPosition = FormStartPosition.CenterScreen
        frmJournal.MdiParent = Me
        frmJournal.Show()


    End Sub
    Public Sub DisplayBatchJEs(ByVal bnew As Boolean)

        With frmBatchJE
            .MdiParent = Me
            .SetNew = bnew
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With

    End Sub
    Public Sub DisplayMovein()
        Cursor.Current = Cursors.WaitCursor
        frmMoveIn.MdiParent = Me
        frmMoveIn.StartPosition = FormStartPosition.CenterScreen
        frmMoveIn.Show()


    End Sub
    Public Sub DisplayMoveout()
        Cursor.Current = Cursors.WaitCursor
        frmMoveOut.MdiParent = Me
        frmMoveOut.StartPosition = FormStartPosition.CenterScreen
        frmMoveOut.Show()

    End Sub
    ''' <summary>
    ''' Builds the assignee list from the rows currently in TicklerBindingSource1, so it reflects
    ''' any filter already applied.
    ''' </summary>
    Public Sub InitTicklerUsers()

        ' here, we do search names in data source and add them into 
        ' toolstripcombobox. to do that, we search for datarowview in 
        ' bindingface of data relate with toolstripcombobox.
        ' so, we must change the code if you change the data queried.

        If TicklerBindingSource1 Is Nothing Then
            Exit Sub
        End If
        tsddAssigned.Items.Clear()
        ' "All" is always the first item, so FilterTickler treats index 0 as no assignee filter.
        tsddAssigned.Items.Add("All")

        For Each row As DataRowView In TicklerBindingSource1
            If Not IsDBNull(row("Assigned_to")) Then
                Dim assigneduser = CStr(row("Assigned_to"))
                Dim usernameExists = False

                ' Linear scan keeps each name once; null assignees are never listed.
                For Each obj In tsddAssigned.Items
                    Dim Sobj = CStr(obj)
                    If Sobj = assigneduser Then
                        usernameExists = True
                        Exit For
                    End If
                Next

                If usernameExists = False Then
                    tsddAssigned.Items.Add(assigneduser)
                End If
            End If
        Next
        tsddAssigned.SelectedIndex = 0

    End Sub
    Public Sub FilterTickler()

        Try
            ' Starts as a single space, so an unmatched choice still counts as empty in the Trim
            ' check below.
            Dim sFilter As String = " "
            ' get current user assigned name in tickler table if 
            ' the field is null, the value return "".
            If Not TicklerBindingSource1 Is Nothing Then
                ' The date range bar stays hidden unless "Dates..." is chosen.
                ToolStrip2.Visible = False
                ' now, we must select the combo box value, 
                'and get enum type TicklerFilter.
                Select Case ToolStripComboBox1.Text
                    Case "All Pending"
                        sFilter = "completed=false"
                    Case "All"
                        sFilter = ""
                    Case "All Complete"
                        sFilter = "completed=true"
                    Case "Today"
                        ' If date = today and complete = false then 
                        ' task pending
                        sFilter = "(completed=false) and  date_event = #" & _
                                  Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                    Case "This Week"
                        ' if current day + 7 >= date_event
                        sFilter = "(completed=false) and date_event <  #" & _
                                   DateAdd(DateInterval.Day, 7, Now).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "#"
                    Case "This Month"
                        ' if current day + 30 >= date_event
                        sFilter = "(completed=false) and  date_event <  #" & _
                                  DateAdd(DateInterval.Month, 1, Now).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "#"
                    Case "Last Week"
                        ' if current day - 7 <= date_event and current > date_event
                        sFilter = " date_event >= #" & _
                                 DateAdd(DateInterval.Day, (-7), Now).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) _
                                 + "# and date_event <  #" & _
                                   Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "#"
                    Case "Last Month"
                        ' if current day - 30 >= date_event and current date >
                        ' date_event
                        sFilter = "date_event >= #" & _
                                  DateAdd(DateInterval.Month, (-1), Now).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) _
                                  + "# and date_event <  #" & _
                                     Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "#"
                    Case "Dates..."
                        ToolStrip2.Visible = True
                        ' Both ends are exclusive, so tasks on either picked date are left out.
                        sFilter = "(completed=false) and (date_event > #" & _
                                  date1.DateTimePicker.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & _
                                      "# and date_event <  #" & _
                                      date2.DateTimePicker.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"

                End Select


                ' add assigned 
                Dim sAssinged As String
                Select Case tsddAssigned.Text
                    Case "All"
                        sAssinged = ""
                    Case Else
                        ' Single quotes are doubled so a name containing one does not end the
                        ' filter literal.
                        sAssinged = " and Assigned_to = '" & tsddAssigned.Text.Replace("'", "''") & "'"
                End Select
                ' A plain string comparison; true for any non-empty assignee clause.
                If sAssinged > "" Then
                    If Trim(sFilter) = "" Then
                        ' Mid from position 6 drops the leading " and " (5 characters), turning "
                        ' and Assigned_to = 'X'" into "Assigned_to = 'X'".
                        sFilter = Mid(sAssinged, 6)
                    Else
                        ' The status clause is wrapped in parentheses so the assignee condition
                        ' applies to all of it.
                        sFilter = "(" + sFilter + ")" + sAssinged
                    End If
                End If
            End If
            TicklerBindingSource1.Filter = sFilter
            EnableTicklers()
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

End Class
