' Drives the main MDI window's interface. It refreshes the title bar and the toolbar label style,
' keeps a most-recent-first list of opened databases in the shared History array, and rebuilds the
' File menu from that list. SetTicklers points the tickler table at the path in guTicklerPath,
' normalises stored event dates and loads the rows. UpdateData refills those rows with Timer1
' paused, and CheckEvents scans them to open frmAlarm windows for today's banner ticklers and then
' sets the timer interval. The Display methods open history, work order and report windows as
' children of this form.
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the label setting last applied to the toolbar, so the buttons are restyled only when
    ''' the menu check changes. It starts False, so an unchecked box on the first call leaves the
    ''' buttons as they are.
    ''' </summary>
    Dim s As Boolean
    Dim t As Boolean

    ''' <summary>
    ''' Builds the title from the major and minor version numbers plus the edition text, applies any
    ''' change in label display, then finishes with EnableMenus.
    ''' </summary>
    Sub EnableInterface()
        ' set current version in the title bar
        Me.Text = "Investment Property Manager " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & " " & StrVersion(gSerialrecord.Edition) & " Edition"
        'show/hide toolstrip labels
        If s <> ShowMainLabelsToolStripMenuItem.Checked Then
            s = ShowMainLabelsToolStripMenuItem.Checked
            Try
                ' Items are late-bound Objects. The exact type-name match means only plain
                ' ToolStripButtons are restyled, not separators, labels or subclasses.
                For Each tsItem As Object In ToolStrip1.Items
                    If tsItem.GetType.Name = "ToolStripButton" Then
                        If s = True Then
                            tsItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                        Else
                            tsItem.DisplayStyle = ToolStripItemDisplayStyle.Image
                        End If

                    End If
                Next
            Catch ex As Exception
                HandleError(ex)

            End Try
        End If
        'Show/hide menu items
        EnableMenus()
    End Sub

    ''' <summary>
    ''' Each call creates a new frmHistory, so repeated calls leave several windows open inside this
    ''' form.
    ''' </summary>
    Sub DisplayDatabases(ByRef Strout As String)
        ' show a frmHistory window
        Dim frmNew As New frmHistory

        With frmNew
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With

    End Sub

    Sub UpdateHistory(ByVal NewDatabase As String)
        ' check to see if the database
        ' is already in the history
        Try
            ' Looks for NewDatabase. Empty slots are skipped, since a String compared with Nothing
            ' treats "" as equal. When the path is found, every later entry moves down one slot to
            ' close the gap. For example, with NumHistory 10 and a match at 3, slots 3 to 8 take
            ' slots 4 to 9, and slot 9 keeps its value.
            For i As Integer = 0 To My.Settings.NumHistory - 1
                If History(i).FullPath <> Nothing Then
                    ' Database is already in History _
                    ' list.  remove it from the _
                    ' list at a higher index
                    If History(i).FullPath = NewDatabase Then
                        For ii As Integer = i To My.Settings.NumHistory - 2
                            History(ii).FullPath = History(ii + 1).FullPath
                            History(ii).LastAccessed = History(ii + 1).LastAccessed
                        Next
                        Exit For
                    End If
                End If
            Next

            ' Move all databases ahead one _
            ' index in the history, pushing the _
            ' last database out of the stack
            For i As Integer = 8 To 0 Step -1
                ' The copy runs from the top down, so each entry is copied before it is
                ' overwritten. With an upper bound of 9, the i = 8 step fails the guard, so slot 8
                ' receives slot 7 and slot 9 is not written here.
                If i + 1 < UBound(History) Then
                    History(i + 1).FullPath = History(i).FullPath
                    History(i + 1).LastAccessed = History(i).LastAccessed
                End If
            Next

            ' Add new database to the history array
            History(0).FullPath = NewDatabase
            ' The timestamp comes from the local clock at the moment of opening.
            History(0).LastAccessed = Now

            ' Reset History menu
            SetHistoryMenu()

            ' Save the history array
            WriteHistory()
        Catch ex As Exception
            HandleError(ex)
            ' The error is passed to HandleError and also shown in a message box titled with the
            ' exception's source.
            MsgBox(ex.Message, , ex.Source.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The Jet connection string is rebuilt from guTicklerPath, and gTicklerPath is kept in step
    ''' with it.
    ''' </summary>
    Sub SetTicklers()
        Dim gsInputDir = guTicklerPath
        TicklerConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & _
         gsInputDir & "';Jet OLEDB:System Database=system.mdw"
        gTicklerPath = gsInputDir

        Dim bRefresh As Boolean = False, bFound As Boolean
        Dim drv As DataRowView

        Try
            ' load Tickler table


            bFound = System.IO.File.Exists(ExtractDataPath(TicklerConnection))
            ' When the file is missing, the method leaves before validation, and EnableTicklers is
            ' not called.
            If Not bFound Then
                MsgBox("Ticklers.mdb not found at " & ExtractDataPath(TicklerConnection))
                Exit Sub
            End If

            bRefresh = False

            If modDatabaseValidation.ValidateTickler(ExtractDataPath(TicklerConnection)) Then

                Me.TicklerTableAdapter.ClearBeforeFill = True
                Me.TicklerTableAdapter.Connection.ConnectionString = TicklerConnection
                ' Sorts the bound view newest event first. CheckEvents walks the rows in this same
                ' order.
                Me.TicklerBindingSource1.Sort = "Date_Event DESC"
                Me.TicklerTableAdapter.Fill(Me.TicklersDataSet1.Tickler)

                For Each drv In TicklerBindingSource1
                    ' Finds rows whose stored Date_Event text differs from its short-date text,
                    ' for example a value carrying a time part. These rows are rewritten as a
                    ' #-delimited short date and flag a write-back.
                    If drv.Item("Date_Event").ToString <> (CDate(drv.Item("date_Event").ToString)).ToShortDateString Then
                        drv.BeginEdit()
                        drv.Item("Date_Event") = "#" & (CDate(drv.Item("date_Event").ToString)).ToShortDateString & "#"
                        drv.EndEdit()
                        bRefresh = True
                    End If
                Next

                If bRefresh Then
                    ' Saves the rewritten dates, then refills so the bound view reflects the
                    ' stored values.
                    Me.TicklerTableAdapter.Update(Me.TicklersDataSet1.Tickler)
                    Me.TicklerTableAdapter.Fill(Me.TicklersDataSet1.Tickler)
                End If

                InitTicklerUsers()
            Else
                MsgBox("Problem validating Ticklers")
            End If

            ' Runs after a successful load and also after the validation failure message.
            EnableTicklers()


        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Sub SetHistoryMenu()
        ' Set custom menu items for each entry in the history
        Dim i As Integer

        Try
            ' remove menu items from submenu
            For i = FileToolStripMenuItem.DropDownItems.Count - 1 To 0 Step -1
                ' Removes items from the bottom of the File menu upward until ToolStripSeparator17
                ' is reached, so everything below that separator is treated as history. If the
                ' separator is absent, every item is removed.
                If FileToolStripMenuItem.DropDownItems(i).Name = "ToolStripSeparator17" Then
                    Exit For
                Else
                    FileToolStripMenuItem.DropDownItems.Remove(FileToolStripMenuItem.DropDownItems(i))
                End If
            Next

            If History(0).FullPath.Trim.Length > 0 Then
                Me.ToolStripSeparator17.Visible = True
            Else
                Me.ToolStripSeparator17.Visible = False
            End If

            If History(0).FullPath.Trim.Length > 0 Then
                ' Reads a fixed ten slots, so History must hold at least ten entries. A slot whose
                ' FullPath is Nothing raises on Trim, and the handler below ends the rebuild.
                For i = 0 To 9
                    If History(i).FullPath.Trim.Length > 0 Then
                        FileToolStripMenuItem.DropDownItems.Add(History(i).FullPath)

                    End If

                Next
            Else
            End If

        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Sub UpdateData()
        ' stop the Timer 
        Timer1.Enabled = False
        ' Finally re-enables the timer even when Fill throws. The exception still reaches the
        ' caller.
        Try
            Me.TicklerTableAdapter.Connection.ConnectionString = TicklerConnection
            Me.TicklerTableAdapter.Fill(Me.TicklersDataSet1.Tickler)
        Finally
            ' start it up again
            Timer1.Enabled = True
        End Try
    End Sub

    Private Sub CheckEvents()
        ' look for this mornings ticklers
        Dim drv As DataRowView
        Dim dtevent As DateTime
        Dim frmNew As frmAlarm
        Dim dtTickTime As DateTime

        ' Skips the scan while Initing is set.
        If Initing Then
            Exit Sub
        End If
        Try
            For Each drv In TicklerBindingSource1
                ' "And" evaluates both fields every time. An error from a row is reported and
                ' the pass goes on with the next row.
                Try
                If drv.Item("Completed") = False And _
                 drv.Item("Use_Banner") Then
                    If Not IsDBNull(drv.Item("Date_Event")) Then
                        dtevent = drv.Item("Date_Event")
                        If (dtevent.Date = Now.Date) Then
                            frmNew = New frmAlarm
                            frmNew.MdiParent = Me
                            If drv.Item("SpecificTime") And _
                             Not IsDBNull(drv.Item("Time")) Then
                                ' The alarm moment is Time minus AlarmTime minutes. For example,
                                ' Time 9:00 with AlarmTime 15 gives 8:45, so the window is shown
                                ' once the current time reaches 8:45. Each pass can open another
                                ' window for the same row.
                                dtTickTime = "#" & (DateAdd(DateInterval.Minute,
                                 -drv.Item("AlarmTime"), drv.Item("Time"))).ToString("t") & "#"
                                If ("#" & Now.ToString("t") & "#" >= dtTickTime) Then
                                    frmNew.Show()
                                End If
                            Else
                                frmNew.Show()
                            End If
                        End If
                    End If
                End If
                Catch rowEx As Exception
                    HandleError(rowEx)
                End Try
            Next
            ' Sets the timer to five minutes (300000 ms), but only when the scan ends without an
            ' outer exception.
            Timer1.Interval = 300000
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Sub DisplayWorkOrder(ByVal bNew As Boolean, Optional ByVal ShowWO As String = "", Optional ByVal UnitID As String = "")
        ' show a frmWorkOrders window
        Dim frmNew As New frmWorkOrders
        Cursor.Current = Cursors.WaitCursor
        With frmNew
            .MdiParent = Me
            .SetNew = bNew
            ' A comparison with "" that is true for any non-empty text, so an empty UnitID leaves
            ' SetUnit untouched.
            If UnitID > "" Then .SetUnit = UnitID
            .ShowWO = ShowWO
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Sub DisplayReports(ByVal Type As String, Optional ByVal Subtype As String = "", _
           Optional ByVal SQL As String = "", Optional ByVal bModal As Boolean = False, _
            Optional ByVal Opt As Integer = -1, Optional ByVal Optval As Integer = -1, _
                  Optional ByVal PropertyIndex As Integer = -1, Optional ByVal bCons As Boolean = False)

        ' show a frmReports window
        Cursor.Current = Cursors.WaitCursor
        ' This uses the default frmReports instance, so a value set by an earlier call stays when
        ' its argument here is empty or -1. A modal request can't show the instance an earlier
        ' request left in the main window as an MDI child: that one is closed and made anew.
        If bModal AndAlso frmReports.IsMdiChild Then frmReports.Dispose()
        With frmReports
            ' Only the width depends on the separate-preview setting. The splitter position is the
            ' same in both cases.
            If My.Settings.UseSeparatePreview Then
                .Width = 580
                .SplitContainer2.SplitterDistance = 317
            Else
                .Width = 1000
                .SplitContainer2.SplitterDistance = 317
            End If
            ' A modal report is shown as a top-level dialog rather than an MDI child.
            If Not bModal Then .MdiParent = Me


            .SetType = Type
            .StartPosition = FormStartPosition.CenterScreen
            If Subtype > "" Then .SetSubType = Subtype
            If SQL > "" Then .Sql = SQL
            ' The option is applied only when both Opt and Optval are given.
            If Opt > -1 Then
                If Optval > -1 Then
                    .SetOpt = Opt
                    .SetOptInd = Optval
                End If
            End If

            ' Consolidated is set only together with a property index, so bCons alone has no
            ' effect.
            If PropertyIndex > -1 Then
                .PropSelect = PropertyIndex
                .Consolidated = bCons
            End If

            If bModal Then
                .ShowDialog()
            Else
                .Show()
            End If
        End With
    End Sub
End Class
