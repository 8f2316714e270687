' Runs the main window's startup and shutdown, and routes its menu items and toolbar buttons to
' shared Display routines. Load swaps in a pending updater executable, restores settings, checks
' the screen, reads variables, paths and license, then builds the toolbar's checkbook, property
' and posting-date controls bound to the dbDefault row. Closing writes those same selections back
' into that row and saves it, then backs up the database according to the settings and records
' demo use. Load sets the shared Initing flag, which Closing and the tickler handler test, and
' Resize sizes the dropdowns that Load adds.
Imports BRIDEVIK.modGeneral
Imports ICSharpCode.SharpZipLib
Imports System.IO

Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Windows.Forms


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Mono validates every control of every open window before the main window closes, and stays
    ''' open when one fails, as an empty number box (a property's square feet) does; .NET validates
    ''' only the focused control (Validate), whose edit ValidateActive writes.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        ' A False result here is what keeps the window from closing.
        Return ValidateActive(Me)
    End Function

    ''' <summary>
    ''' The steps run in this order: commit the focused edit, save the dbDefault row, back up, then
    ''' write the license. Only a Cancel in the backup prompt keeps the window open. Any exception
    ''' ends the process through End.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As DialogResult
        Dim backupName As String
        Dim sEbackupPath As String

        Try

            ' Pushes the focused control's pending edit into its data source before the row below
            ' is read and saved.
            ValidateActive(Me)

            'save back changes to last_ckbook
            If Not dbDefaultBindingSource.Current Is Nothing Then
                ' Formatting to a short date string and parsing it back drops the time part, so
                ' 3:45 PM on a day is stored as midnight of that day.
                dbDefaultBindingSource.Current("PostingDate") = CDate(gPostingDate.ToShortDateString)
                dbDefaultBindingSource.Current("version") = My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
                ' These two names feed the Last_Ckbook and Last_Property bindings that Load
                ' attaches to the dropdowns, which restores the selection on the next start.
                dbDefaultBindingSource.Current("Last_Ckbook") = ddCheckbooks.Text
                dbDefaultBindingSource.Current("Last_Property") = ddProperties.Text

                ' Commits the assignments above to the underlying row so the adapter's Update sees
                ' it as modified.
                dbDefaultBindingSource.EndEdit()

                Try
                    ' Suspends change notices so bound controls are not refreshed while the table
                    ' is written and reloaded during shutdown.
                    dbDefaultBindingSource.RaiseListChangedEvents = False
                    ' Update writes the row, and Fill reloads the table. Any error is swallowed so
                    ' saving can never stop the close.
                    dbDefaultTableAdapter.Update(_2008dataDataSet.dbDefault)
                    dbDefaultTableAdapter.Fill(_2008dataDataSet.dbDefault)
                    dbDefaultBindingSource.RaiseListChangedEvents = True

                Catch ex As Exception

                End Try


            End If


            ' Starts as Yes, so when backups run without a prompt the DisplayBackup step below
            ' still runs.
            result = System.Windows.Forms.DialogResult.Yes
            If Not gBRIDEVIKDatabase Is Nothing Then

                ' Computed once and reused by both the normal backup and the emergency backup.
                backupName = GetBackupName(gBRIDEVIKDatabase)


                'AutoBackup File if its availalbe or promtp if required
                If My.Settings.AutoBackup And gBRIDEVIKDatabase.Trim > "" Then

                    ' When prompting, this block does not call BackupFile. A Yes reaches
                    ' DisplayBackup below, and a No skips the backup.
                    If My.Settings.PromptBackup Then
                        result = frmBackupPrompt.ShowDialog

                        Select Case result
                            Case System.Windows.Forms.DialogResult.Yes

                            Case System.Windows.Forms.DialogResult.No

                            Case System.Windows.Forms.DialogResult.Cancel
                                ' Keeps the application open and skips the emergency backup and
                                ' the license write.
                                e.Cancel = True
                                Exit Sub

                        End Select

                    Else

                        BackupFile(gBRIDEVIKDatabase, guBackupPath, backupName, Nothing, False)

                    End If

                    ' Runs after a Yes in the prompt, and also after the unprompted BackupFile
                    ' call, because result keeps its Yes default.
                    If result = System.Windows.Forms.DialogResult.Yes Then
                        DisplayBackup(True)
                    End If

                End If

                'Emergency backup Every 7 days if user doesn't close but leaves open
                If Now >= DateAdd(DateInterval.Day, 7, My.Settings.LastEmergencyBackup.Date) Then
                    ' Hiding the window and pumping messages takes it off screen before the
                    ' synchronous backup runs.
                    Me.Hide()
                    My.Application.DoEvents()
                    ' The EBackup folder sits under guSystemPath and is created on first use.
                    sEbackupPath = guSystemPath & "\" & "EBackup"
                    If Not System.IO.Directory.Exists(sEbackupPath) Then
                        System.IO.Directory.CreateDirectory(sEbackupPath)
                    End If
                    BackupFile(gBRIDEVIKDatabase, sEbackupPath, backupName, Nothing, True)
                    ' Stores only the date, so the seven days count from midnight. Load turned on
                    ' saving settings at exit, which persists this value.
                    My.Settings.LastEmergencyBackup = Now.Date
                End If

            End If

            ' For the demonstration edition, each close stamps the run date and rewrites the
            ' license.
            If gSerialrecord.Edition = modActivation.Edition.DEMONSTRATION Then
                gSerialrecord.LastRunDate = Now.Date.ToShortDateString
                WriteLicense()
            End If

            guDBE = Nothing



            ' A close that arrives while Initing is still set ends the process at once instead of
            ' finishing normally.
            If Initing Then
                End
            End If

        Catch ex As Exception
            End
        End Try


    End Sub

    ''' <summary>
    ''' Hides and disposes each child form in a fixed order, moving the splash bar from 0 up to 95.
    ''' Update repaints the bar immediately because the UI thread stays busy until the sub returns.
    ''' </summary>
    Public Sub initforms()
        frmSplashScreen.ProgressBar1.Value = 0
        frmReports.Hide()
        frmReports.Dispose()
        frmSplashScreen.ProgressBar1.Value = 15
        frmSplashScreen.ProgressBar1.Update()
        frmCheckbook.Hide()
        frmCheckbook.Dispose()
        frmSplashScreen.ProgressBar1.Value = 25
        frmSplashScreen.ProgressBar1.Update()
        frmProperties.Hide()
        frmProperties.Dispose()
        frmSplashScreen.ProgressBar1.Value = 35
        frmSplashScreen.ProgressBar1.Update()
        frmUnits.Hide()
        frmUnits.Dispose()
        frmSplashScreen.ProgressBar1.Value = 45
        frmSplashScreen.ProgressBar1.Update()
        frmTenant.Hide()
        frmTenant.Dispose()
        frmSplashScreen.ProgressBar1.Value = 55
        frmSplashScreen.ProgressBar1.Update()
        frmGL.Hide()
        frmGL.Dispose()
        frmSplashScreen.ProgressBar1.Value = 65
        frmSplashScreen.ProgressBar1.Update()
        frmCheck.Hide()
        frmCheck.Dispose()
        frmSplashScreen.ProgressBar1.Value = 75
        frmSplashScreen.ProgressBar1.Update()
        frmReceipts.Hide()
        frmReceipts.Dispose()
        frmSplashScreen.ProgressBar1.Value = 85
        frmSplashScreen.ProgressBar1.Update()
        frmReports.Hide()
        frmReports.Dispose()
        frmSplashScreen.ProgressBar1.Value = 95
        frmSplashScreen.ProgressBar1.Update()
    End Sub

    Private Sub gdticklers_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gdticklers.CellDoubleClick

        ' Uses the binding source's current row, which the grid has moved to the clicked row, and
        ' passes its ID.
        DisplayTicklers(TicklerBindingSource1.Current("ID"))

    End Sub


    Private Sub TicklerBindingSource1_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TicklerBindingSource1.CurrentChanged
        ' Skips enabling while Load is still filling data.
        If Initing Then Exit Sub
        EnableTicklers()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reloads the tickler table from the database through the adapter.
        Me.TicklerTableAdapter.Fill(Me.TicklersDataSet1.Tickler)

    End Sub

    Private Sub ToolStrip1_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs)
        Me.ToolStripComboBox1.Text = "All"
    End Sub

    Private Sub TenantToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayTenant("")
    End Sub

    Private Sub CheckbookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayCheckbook()
    End Sub

    Private Sub PropertyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayProperty()

    End Sub

    Private Sub UnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayUnits()
    End Sub

    ''' <summary>
    ''' With MdiParent set, About opens inside the main window's client area.
    ''' </summary>
    Private Sub AboutBRIDEVIKToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutBRIDEVIKToolStripMenuItem.Click
        frmAbout.MdiParent = Me
        frmAbout.Show()
    End Sub

    Private Sub GeneralLedgerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralLedgerToolStripMenuItem.Click
        DisplayGL()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        DisplayOptions("")
    End Sub

    ''' <summary>
    ''' Same call and arguments as btnCheck_Click, so the menu item and the button open the same
    ''' check entry.
    ''' </summary>
    Private Sub WriteCheckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteCheckToolStripMenuItem.Click
        DisplayCheck("Check", True, Guid.Empty)
    End Sub

    Private Sub BankReconciliationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankReconciliationToolStripMenuItem.Click
        DisplayBankReconciliation()

    End Sub

    Private Sub ReceiveTenantPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveTenantPaymentToolStripMenuItem.Click
        ' Same call and arguments as btnReceipt_Click.
        DisplayReceipt("Tenant Receipt", True, Guid.Empty)
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayVendor()

    End Sub

    Private Sub frmMain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub frmMain_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Later steps depend on earlier ones: paths and license are read before history, ticklers and
    ''' the update check, and the toolbar is built before EnableInterface. An exception shows its
    ''' message and skips the rest of setup.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sTempFileName As String
        Dim sPath As String

        Dim dDateUpdate As Date


        Try

            ' Stays set during setup. Closing ends the process outright while it is set, and the
            ' tickler CurrentChanged handler ignores changes.
            Initing = True

            sTempFileName = Path.Combine( _
            My.Application.Info.DirectoryPath, "updater.exe.new")

            ' A downloaded "updater.exe.new" in the application folder replaces "updater.exe", but
            ' only when the old file exists. Otherwise the new file is left in place.
            If System.IO.File.Exists(sTempFileName) Then
                Try
                    sPath = Path.Combine( _
                    My.Application.Info.DirectoryPath, "updater.exe")

                    If System.IO.File.Exists(sPath) Then
                        Try
                            Dim p() As Process = Process.GetProcessesByName("updater")

                            ' The inner loop spins until ten seconds pass, then the process list
                            ' is read again. This repeats until no process named updater remains,
                            ' so the old file is not in use when it is deleted.
                            While p.Length > 0
                                Dim dStart As Date = Now

                                While Now < DateAdd(DateInterval.Second, 10, dStart)

                                End While

                                p = Process.GetProcessesByName("updater")
                            End While

                            ' If the delete or the move fails, the error is ignored and the .new
                            ' file is still there at the next start.
                            System.IO.File.Delete(sPath)
                            System.IO.File.Move(sTempFileName, sPath)

                        Catch ex As Exception
                            ' Nothing to Do here
                        End Try
                    End If
                Catch e1 As Exception
                    MsgBox(Err.Description)
                End Try
            End If

            ' See if we need to upgrade
            If My.Settings.NewVersion Then
                ' read the last updated settings
                My.Settings.Upgrade()
                ' The flag is cleared and saved at once, so Upgrade runs only once while it stays
                ' False.
                My.Settings.NewVersion = False
                My.Settings.Save()
            End If

            SetupBackgroundImage()

            History.Initialize()


            ' Settings changed later, such as LastEmergencyBackup during Closing, are written when
            ' the application exits.
            My.Application.SaveMySettingsOnExit = True

            ' Creates default page settings the first time, so the dialogs below never receive
            ' Nothing.
            If My.Settings.CheckPageSettings Is Nothing Then
                Dim check As New System.Drawing.Printing.PageSettings
                My.Settings.CheckPageSettings = check
            End If

            If My.Settings.ReportPageSettings Is Nothing Then
                Dim rept As New System.Drawing.Printing.PageSettings
                My.Settings.ReportPageSettings = rept
            End If

            ' Each print dialog and its page-setup dialog share one PrinterSettings object, so a
            ' printer chosen in either is seen by both.
            ReporPrintDialog.PrinterSettings = My.Settings.ReportPageSettings.PrinterSettings
            CheckPrintDialog.PrinterSettings = My.Settings.CheckPageSettings.PrinterSettings
            ReportPageSetupDialog.PrinterSettings = My.Settings.ReportPageSettings.PrinterSettings
            CheckPageSetupDialog.PrinterSettings = My.Settings.CheckPageSettings.PrinterSettings


            '' Check the screen resolution and make sure we support it.
            GetScreenResolution()


            Me.Text = "Investment Property Manager " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString

            ' Either dimension at or below the limit ends the program: 1024x600 and 800x1024 both
            ' fail, and 801x601 passes.
            If gSize.Width <= 800 Or gSize.Height <= 600 Then
                MsgBox("BRIDEVIK does not support " & gSize.Width.ToString & "x" & gSize.Height.ToString & " screen resolution." & vbCrLf & _
                        vbCrLf & " Please increase your screen resolution and try again.", MsgBoxStyle.OkOnly, "Screen Resolution")
                End
            ElseIf gSize.Width < 1100 And (gSize.FontExtraLarge = True Or gSize.FontLarge = True) _
                And gSize.DPI > 96 Then
                ' A warning only. For example, 1024 wide at 120 DPI with large fonts warns, while
                ' 1280 wide does not.
                MsgBox("WARNING: Your current Windows Font settings may make some BRIDEVIK Screens awkward." & vbCrLf & vbCrLf & "Change to 'Normal' fonts to improve appearance.", MsgBoxStyle.OkOnly, "Screen Resolution")
            End If

            'Read Registry and set variables
            InitVariables()

            'set app and data paths
            InitPaths()

            'Read license
            Readlicense()

            SetupVersion()

            '' DEMO edition show splash screen automatically.
            If gSerialrecord.Demo Then
                ' The demo first shows the splash modally as a trial notice. The Show call below
                ' shows it again, without blocking, as the loading display.
                frmSplashScreen.Trial = True
                frmSplashScreen.ShowDialog()
            End If

            frmSplashScreen.Show()
            ' Pumps messages so the splash paints before the slower history and tickler steps.
            My.Application.DoEvents()

            ReadHistory()
            SetHistoryMenu()

            SetTicklers()



            If My.Settings.CheckForUpdates And (gSerialrecord.Edition <> Edition.INVALID Or gSerialrecord.Demo) Then

                ' With DaysToUpdate at 14 and the last update on the 1st, the check runs from the
                ' 15th. Only the date parts are compared.
                dDateUpdate = DateAdd(DateInterval.Day, CDbl(My.Settings.DaysToUpdate), My.Settings.DateLastUpdate)
                If Now.Date >= dDateUpdate.Date Then
                    CheckForUpdates()
                End If
            End If

            With newcal
                .Alignment = ToolStripItemAlignment.Right
                .DateTimePicker.Format = DateTimePickerFormat.Short
                ' Binds the picker to PostingDate and writes back on validation. A null
                ' PostingDate shows today's date.
                .DateTimePicker.DataBindings.Add(New Binding("Value", dbDefaultBindingSource, "PostingDate", True, DataSourceUpdateMode.OnValidation, Date.Today))
                .AutoSize = False
                .Width = 90
                .ControlAlign = ContentAlignment.MiddleLeft
                .ToolTipText = "Select a Post Date"
            End With
            ' Attached after the binding and setup, so the setup itself does not reach
            ' DateValue_Changed.
            AddHandler newcal.ValueChanged, AddressOf DateValue_Changed
            AddHandler newcal.GotFocus, AddressOf DateValue_gotfocus
            AddHandler newcal.LostFocus, AddressOf DateValue_Lostfocus

            With lblSpace
                .Text = ""
                .Width = 12
                .TextAlign = ContentAlignment.MiddleRight
                .Alignment = ToolStripItemAlignment.Right
                .AutoSize = False
            End With

            ' Right-aligned items are placed from the right edge in the order they are added. The
            ' strip therefore reads "Checkbook: [list] Property: [list] Posting Date: [date]
            ' [space]", with each label added after its control so it lands to the control's left.
            ToolStrip1.Items.Add(lblSpace)

            ToolStrip1.Items.Add(newcal)

            With lblDate
                .Text = "  Posting Date:"
                .Font = btnAccount.Font
                .TextAlign = ContentAlignment.MiddleRight
                .Alignment = ToolStripItemAlignment.Right
                .AutoSize = True
            End With

            ToolStrip1.Items.Add(lblDate)

            'Add dropdown labels and add ckbk dropdowns

            With ddProperties


                .AutoSize = False
                .Name = "PropertyDropDown"
                ' A drop-down list cannot hold free text, so the bound Last_Property restores a
                ' selection only when a matching Property_Name exists.
                .ComboBox.DropDownStyle = ComboBoxStyle.DropDownList
                .ComboBox.DataSource = PropertyBindingSource
                .ComboBox.DisplayMember = "Property_Name"
                ' Uses the default update mode, so Last_Property changes on validation. Closing
                ' writes both names explicitly anyway.
                .ComboBox.DataBindings.Add(New Binding("Text", dbDefaultBindingSource, "Last_Property", True))
                .Alignment = ToolStripItemAlignment.Right
                .ToolTipText = "Select a Property"
            End With

            AddHandler ddProperties.ValueChanged, AddressOf PropertyValue_Changed


            With lblCkbk
                .Text = "Checkbook:"
                .Font = btnAccount.Font
                .TextAlign = ContentAlignment.MiddleRight
                .Alignment = ToolStripItemAlignment.Right
                .AutoSize = True
            End With


            With ddCheckbooks
                .AutoSize = False
                .Name = "CheckbookDropDown"
                .ComboBox.DropDownStyle = ComboBoxStyle.DropDownList
                .ComboBox.DataSource = CheckBookBindingSource
                .ComboBox.DataBindings.Add(New Binding("Text", dbDefaultBindingSource, "Last_Ckbook", True))
                ' Makes Last_Ckbook follow each checkbook selection immediately rather than on
                ' validation.
                .ComboBox.DataBindings.Item(0).DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                .ComboBox.DisplayMember = "Checkbook_Name"
                .Alignment = ToolStripItemAlignment.Right
                .ToolTipText = "Select a Checkbook"
            End With

            AddHandler ddCheckbooks.ValueChanged, AddressOf CheckbookValue_Changed

            With lblProp
                .Text = "  Property:"
                .Font = btnAccount.Font
                .TextAlign = ContentAlignment.MiddleRight
                .Alignment = ToolStripItemAlignment.Right
                .AutoSize = True
            End With

            ToolStrip1.Items.Add(ddProperties)
            ToolStrip1.Items.Add(lblProp)

            ToolStrip1.Items.Add(ddCheckbooks)
            ToolStrip1.Items.Add(lblCkbk)

            'Setup Ticklers Toolstrip
            Me.ToolStripComboBox1.Text = "This Month"

            Dim dStartDate As ToolStripLabel = New ToolStripLabel
            Dim dEndDate As ToolStripLabel = New ToolStripLabel

            With dStartDate
                .Text = "From "
                .AutoSize = True
            End With

            With dEndDate
                .Text = " to "
                .AutoSize = True
            End With

            ' The tickler range defaults to one week before through one week after the current
            ' time.
            With date1.DateTimePicker
                .Value = DateAdd(DateInterval.Day, -7, Now)
                .Format = DateTimePickerFormat.Short
                .Width = 85
            End With
            ' Added after Value is set, so the initial values do not fire ticklerDateChanged.
            AddHandler date1.DateTimePicker.ValueChanged, AddressOf ticklerDateChanged

            With date2.DateTimePicker
                .Value = DateAdd(DateInterval.Day, 7, Now)
                .Format = DateTimePickerFormat.Short
                .Width = 85
            End With
            AddHandler date2.DateTimePicker.ValueChanged, AddressOf ticklerDateChanged

            ToolStrip2.Items.Add(dStartDate)
            ToolStrip2.Items.Add(date1)
            ToolStrip2.Items.Add(dEndDate)
            ToolStrip2.Items.Add(date2)

            ' 300000 ms is five minutes.
            Timer1.Interval = 300000
            Timer1.Enabled = True

            ' Needs both the setting and a width over 1152, so a 1152-pixel-wide screen hides the
            ' panel even with ShowTicklers on. The menu text then offers "Show".
            pnlTickler.Visible = gSize.Width > 1152 And My.Settings.ShowTicklers
            If pnlTickler.Visible = False Then
                ShowToolStripMenuItem.Text = "Show"
            End If

            If My.Settings.TicklerRight Then
                pnlTickler.Dock = DockStyle.Right
            Else
                pnlTickler.Dock = DockStyle.Left
            End If

            ' Starts with the calendar half collapsed.
            SplitContainer1.Panel2Collapsed = True

            TableLayoutPanel1.ColumnStyles(0).SizeType = SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(1).SizeType = SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(2).SizeType = SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(3).SizeType = SizeType.Absolute

            ' Fixes the first four columns at 60, 70, 100 and 26 pixels, 256 in total.
            TableLayoutPanel1.ColumnStyles(0).Width = 60
            TableLayoutPanel1.ColumnStyles(1).Width = 70
            TableLayoutPanel1.ColumnStyles(2).Width = 100
            TableLayoutPanel1.ColumnStyles(3).Width = 26

            If pnlTickler.Visible Then
                gdticklers.Refresh()
                pnlTickler.Refresh()
                pnlDetail.Refresh()
            End If

            EnableInterface()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub frmMain_MenuComplete(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MenuComplete

    End Sub

    Private Sub frmMain_RegionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.RegionChanged

    End Sub

    ''' <summary>
    ''' Divides the toolbar space to the right of btnReceipt among the dropdowns. Any error stops
    ''' the sizing quietly.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim steps As Double
        Dim isMaxWindow As Boolean
        Dim adj As Integer
        Dim seg As Double
        Try

            MonthCalendar1.Top = 0
            ' Centers the calendar horizontally in Panel2, and the Double result is converted to
            ' Integer on assignment.
            MonthCalendar1.Left = (SplitContainer1.Panel2.Width - MonthCalendar1.Width) * 0.5

            ' Align the ticklers panel
            pnlTickler.Left = Me.Width - pnlTickler.Width
            pnlTickler.Top = ToolStrip1.Location.Y + ToolStrip1.Height
            pnlTickler.Height = StatusStrip1.Top - pnlTickler.Top

            isMaxWindow = False
            seg = ToolStrip1.Width - btnReceipt.Bounds.Right - newcal.Width
            adj = 0
            ' Example with newcal at its fixed 90 pixels: a 1400-pixel strip with btnReceipt
            ' ending at 500 gives seg 810. That is at least 720, so the labels show.
            isMaxWindow = seg >= newcal.Width * 8

            lblCkbk.Visible = isMaxWindow
            lblDate.Visible = isMaxWindow
            lblProp.Visible = isMaxWindow

            ' The large-font branch takes priority at any width and reserves two picker widths.
            ' For seg 810 it gives (810-180)/4 = 157.5.
            If (gSize.FontExtraLarge = True Or gSize.FontLarge = True) _
                 And gSize.DPI > 96 Then
                steps = (seg - newcal.Width * 2) / 4
            ElseIf isMaxWindow Then
                adj = 3
                ' For seg 810, steps = (810-270)/4 = 135, giving ddCheckbooks CInt(121.5) = 122
                ' and ddProperties CInt(202.5) = 202, since CInt rounds halves to even.
                steps = (seg - newcal.Width * adj) / 4
            ElseIf seg > 7 * newcal.Width Then
                ' Here adj is still 0, so seg 700 gives steps 175, ddCheckbooks 158 and
                ' ddProperties 262.
                steps = (seg - newcal.Width * adj) / 4
            Else
                steps = seg / 5
            End If

            ddCheckbooks.Width = CInt(steps * 0.9)
            ddProperties.Width = CInt(steps * 1.5)

        Catch ex As Exception
            Exit Sub
        End Try


    End Sub

    Private Sub ToolbarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolbarToolStripMenuItem.Click
        ' Toggles the check mark and the toolbar's visibility together, so the two stay in step.
        ToolbarToolStripMenuItem.Checked = Not ToolbarToolStripMenuItem.Checked
        ToolStrip1.Visible = ToolbarToolStripMenuItem.Checked
    End Sub

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        DisplayCheck("Check", True, Guid.Empty)
    End Sub

    Private Sub btnAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccount.Click
        DisplayGL()
    End Sub

    Private Sub btnCheckbook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckbook.Click
        DisplayCheckbook()

    End Sub

    Private Sub btnProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperty.Click
        DisplayProperty()
    End Sub

    Private Sub btnTenant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTenant.Click
        DisplayTenant("")
    End Sub

    Private Sub btnReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceipt.Click
        DisplayReceipt("Tenant Receipt", True, Guid.Empty)

    End Sub

    Private Sub btnUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnit.Click
        DisplayUnits()

    End Sub

    Private Sub btnVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.Click
        DisplayVendor()
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click

        Dim copied As Boolean

        With SaveFileDialog1
            .CheckFileExists = False
            .SupportMultiDottedExtensions = False
            .Title = "Save Database As..."
            .AddExtension = True
            .Filter = "BRIDEVIK Databases (*.mdb)|*.mdb"
            ' Cleared first so a cancelled dialog leaves it empty and nothing is copied. The
            ' dialog result itself is not checked.
            .FileName = ""
            .ShowDialog()

            If .FileName > "" Then
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                copied = True
                ' A case-insensitive comparison, so "C:\Data\X.MDB" matches "c:\data\x.mdb", and
                ' copying the open database over itself is refused.
                If .FileName.ToUpper = gBRIDEVIKDatabase.ToUpper Then
                    MsgBox("You can't 'Save As' to a file with the same name and" & vbCrLf & "location as your current database. This would destroy your database." & vbCrLf & vbCrLf & "Please change the name or location and try again.", MsgBoxStyle.OkOnly, "Save Database As...")
                Else
                    ' The target is deleted first because File.Copy without the overwrite flag
                    ' throws when the target exists.
                    If File.Exists(.FileName) Then File.Delete(.FileName)
                    File.Copy(gBRIDEVIKDatabase, .FileName)

                    If MsgBox("Do you want to make '" + .FileName + "' your current database?", MsgBoxStyle.YesNo, "Save Database As...") = MsgBoxResult.Yes Then
                        ' The copy becomes the current database only after a Yes. Otherwise the
                        ' open database is unchanged.
                        ValidateDatabase(.FileName)
                    End If
                End If
            End If
        End With
        ' Restores the cursor on every path out of the dialog, including cancel and the refusal
        ' above.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

End Class
