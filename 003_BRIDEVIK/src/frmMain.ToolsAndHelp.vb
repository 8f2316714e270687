' Routes frmMain's menu, toolbar and help clicks to Display* helpers, child forms opened inside
' the MDI frame, or external documents and the updater. Most child forms are opened through their
' default instance, so repeat clicks reuse the open window, while tenant lookup and the cash list
' build a new form each time. The File menu's database entries are checked on disk and then either
' validated or, with the user's consent, removed from the menu and from the history. The current
' row of CheckBookBindingSource is shared state: selecting a checkbook moves it and filters
' properties by its ID, and CountInvoices reads the same ID for its query. Settings in My.Settings
' supply the report page setup, the background image choice and the last update time.
Imports BRIDEVIK.modGeneral
Imports BRIDEVIK.modMain
Imports BRIDEVIK.Account
Imports System.ComponentModel
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Differs from the New handler below only in the first argument passed to DisplayJournalEntry;
    ''' both pass True as the second.
    ''' </summary>
    Private Sub EditOrDeleteRecurringJournalEntriesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditOrDeleteRecurringJournalEntriesToolStripMenuItem.Click
        DisplayJournalEntry(False, True)
    End Sub

    Private Sub NewRecurringJournalEntryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewRecurringJournalEntryToolStripMenuItem.Click
        DisplayJournalEntry(True, True)
    End Sub

    ''' <summary>
    ''' The key string passed to DisplayPost picks the kind of batch to post; the other Post
    ''' handlers in this class use keys such as Disbursements, VoidChecks, DirectDeposits, MiscD and
    ''' VoidMiscD, so a new key must match what DisplayPost expects.
    ''' </summary>
    Private Sub PostRecurringJournalEntriesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostRecurringJournalEntriesToolStripMenuItem.Click
        DisplayPost("RecurJournal")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalendar.Click

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Uses the form's default instance, so a second click while the window is open shows the
        ' same window again instead of adding another.
        With frmPrintSetup
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub FileToolStripMenuItem_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles FileToolStripMenuItem.DropDownItemClicked

        ' Only items whose text contains ".mdb" in any letter case are treated as database history
        ' entries; other File items such as commands pass through untouched.
        If e.ClickedItem.Text.ToUpper.Contains(".MDB") Then
            ' The menu text is used directly as the file path, so entries must hold the full path
            ' of the database.
            If File.Exists(e.ClickedItem.Text) = True Then
                ValidateDatabase(e.ClickedItem.Text)
            Else
                Dim lMessage As String = "The file" & vbCrLf &
                        "'" & e.ClickedItem.Text & "'" & vbCrLf &
                        "does not exist or isn't available." & vbCrLf & vbCrLf &
                        "Do you want to remove it from the list?"
                ' Nothing changes unless the user answers Yes; a No leaves the missing entry in
                ' both the menu and the history.
                If MsgBox(lMessage, MsgBoxStyle.YesNo, "Remove Item") = MsgBoxResult.Yes Then
                    ' The item's Text is still readable after removal from the menu, so the
                    ' history entry is removed by the same path afterwards.
                    Me.FileToolStripMenuItem.DropDownItems.Remove(e.ClickedItem)
                    RemoveHistoryEntry(e.ClickedItem.Text)
                End If
            End If
        End If
    End Sub

    Private Sub ReportPrinterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim lResults As Windows.Forms.DialogResult
        ' Seeds the dialog from the saved report page settings when there are some, so the user
        ' edits the last choice; with none saved it starts from fresh default page and printer
        ' settings.
        With Me.CheckPageSetupDialog
            If Not My.Settings.ReportPageSettings Is Nothing Then
                .PageSettings = My.Settings.ReportPageSettings
                .PrinterSettings = My.Settings.ReportPageSettings.PrinterSettings
            Else
                .PageSettings = New System.Drawing.Printing.PageSettings()
                .PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            End If
            .ShowNetwork = True
            .AllowMargins = True
            .AllowOrientation = True
            .AllowPaper = True
            .AllowPrinter = True
            .ShowHelp = False
        End With
        lResults = Me.CheckPageSetupDialog.ShowDialog(Me)
        ' Only OK writes back to My.Settings; Cancel leaves the stored report page settings as
        ' they were.
        If lResults = Windows.Forms.DialogResult.OK Then
            My.Settings.ReportPageSettings = Me.CheckPageSetupDialog.PageSettings
        End If
    End Sub

    Private Sub JournalReportsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JournalReportsToolStripMenuItem.Click
        DisplayReports("Accounting", "ListJournals", "", False, -1, -1, -1, False)
    End Sub

    Private Sub ReceivableReportsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReceivableReportsToolStripMenuItem.Click
        DisplayReports("Receivables", "", "", False, -1, -1, -1, False)
    End Sub

    Private Sub ChargeReportsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChargeReportsToolStripMenuItem.Click
        DisplayReports("Receivables", "AllCharges", "", False, -1, -1, -1, False)
    End Sub

    Private Sub PayableReportsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayableReportsToolStripMenuItem.Click
        DisplayReports("Payables", "", "", False, -1, -1, -1, False)
    End Sub

    Private Sub TicklersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TicklersToolStripMenuItem.Click
        DisplayTicklers(0)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Default instance again, centered on the screen instead of on the frame.
        With frmNew
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Private Sub SplitContainer1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplitContainer1.Resize
        ' Centers the calendar horizontally in Panel2: with a panel width of 401 and a calendar
        ' width of 200, (401 - 200) * 0.5 = 100.5, and CInt rounds half to even, giving Left =
        ' 100.
        Me.MonthCalendar1.Left = CInt((Me.SplitContainer1.Panel2.Width - Me.MonthCalendar1.Width) * 0.5)
    End Sub

    Private Sub LogInAsAnotherUserToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogInAsAnotherUserToolStripMenuItem.Click
        Dim ltest As Boolean
        Dim lUsername As String
        Dim lPassword As String

        ' ShowLogin fills the two ByRef strings; the frame is then repainted so anything that
        ' depends on the signed-in user is redrawn.
        ltest = ShowLogin(lUsername, lPassword)
        Refresh()
    End Sub

    Private Sub StatusStrip1_ItemClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Private Sub AccountViewToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountViewToolStripMenuItem1.Click
        DisplayAccountList()
    End Sub

    Public Sub DisplayCheckMaintenance()
        ' This and the next three Display methods share the same pattern: default instance, MDI
        ' child of the frame, centered on screen, shown modeless.
        With frmCheckMaintenance
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Public Sub DisplayCheckTemplate()
        With frmCheckTemplates
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Public Sub DisplayMassMaintenance()
        With frmMassMaintenance
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Public Sub DisplayAccountList()
        With frmListAccounts
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Public Sub DisplayTenantLookup()
        ' A new frmNameLookup is created on each call, so several lookup windows can be open at
        ' once, unlike the default-instance forms above.
        With New frmNameLookup
            .StartPosition = FormStartPosition.CenterScreen
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Public Sub DisplayCashList()
        ' Builds a separate frmListAccounts with Showcash set, so the cash view opens beside the
        ' normal account list instead of replacing it.
        With New frmListAccounts
            .Showcash = True
            .StartPosition = FormStartPosition.CenterScreen
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub MailMergeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailMergeToolStripMenuItem.Click
        DisplayMailMerge()
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub VendorsToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click

        DisplayVendor()

    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click
        DisplayHistory()
    End Sub

    Private Sub ClosePreviousFiscalYearToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClosePreviousFiscalYearToolStripMenuItem.Click
        DisplayAnnualClose(False)
    End Sub

    Private Sub DefaultsBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripDropDownButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cmbCheckbook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbCheckbook_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lRowindex As Integer

        ' Find returns the index of the first row whose checkbook_Name equals the combo text, or
        ' -1 when no row matches.
        lRowindex = CheckBookBindingSource.Find("checkbook_Name", sender.text())
        If Not IsDBNull(CheckBookBindingSource) Then
            ' On -1 both the checkbook position and the property filter stay as they were.
            If lRowindex > -1 Then
                CheckBookBindingSource.Position = lRowindex
                ' Restricts the property list to the selected checkbook: a current ID of 7 yields
                ' the filter "Group_ID = '7'", compared as text.
                PropertyBindingSource.Filter = "Group_ID = '" & CheckBookBindingSource.Current("ID").ToString & "'"
            End If
        End If


    End Sub

    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmGenericDisplay.Show()
    End Sub

    Private Sub DatabasToolStripMenuItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DatabasToolStripMenuItem.TextChanged

        ' Any change to this menu item's text recomputes which menus are enabled.
        EnableMenus()

    End Sub

    Private Sub CreateLateChargesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateLateChargesToolStripMenuItem.Click
        With frmLateCharges
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Private Sub btnTips_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTips.CheckedChanged
        ' Checked shows the tips panel; unchecked collapses Panel2 so Panel1 takes the whole
        ' space.
        SplitContainer2.Panel2Collapsed = Not btnTips.Checked
    End Sub

    Private Sub MassMaintenanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassMaintenanceToolStripMenuItem.Click
        DisplayMassMaintenance()
    End Sub

    Private Sub ErrorLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorLogToolStripMenuItem.Click
        DisplayErrorLog()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click

        CheckForUpdates()

    End Sub
    ''' <summary>
    ''' Public, so it can be started from other parts of the program as well as from the Help menu.
    ''' </summary>
    Public Sub CheckForUpdates()
        Dim lMessage As String
        Dim lUpdateExe As String

        ' An INVALID edition in gSerialrecord stops the update with a message, and the updater is
        ' not started.
        If gSerialrecord.Edition = Edition.INVALID Then
            lMessage = "There is a problem with your license." & vbCrLf &
                    "BRIDEVIK cannot update until that is resolved"
            MsgBox(lMessage, MsgBoxStyle.Critical, "BRIDEVIK Update")
        Else
            ' The updater is looked for next to the running executable; if it is missing, the
            ' method does nothing and shows no message.
            lUpdateExe = Path.Combine(Application.StartupPath, "Updater.exe")
            If File.Exists(lUpdateExe) Then
                ' Process.Start does not wait, so the updater runs alongside this program.
                Process.Start(lUpdateExe)
                ' Records the time the updater was launched, not the time an update finished.
                My.Settings.DateLastUpdate = Now
            End If
        End If
    End Sub

    Private Sub CheckBookBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CheckBookBindingSource.ListChanged


    End Sub

    Private Sub btnDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetail.Click


    End Sub

    Private Sub AchiveTenants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AchiveTenants.Click

    End Sub

    Private Sub PreviousYearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousYearToolStripMenuItem.Click
        ' The key names the data set to archive; the Retrieve handlers below pass the same two
        ' keys, Tenant and Transactions, to DisplayRetrieve.
        DisplayArchives("Transactions")
    End Sub

    Private Sub TenantsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantsToolStripMenuItem1.Click
        DisplayArchives("Tenant")
    End Sub

    Private Sub TenantsToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantsToolStripMenuItem3.Click
        DisplayRetrieve("Tenant")
    End Sub

    Private Sub PreviousYearToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousYearToolStripMenuItem1.Click
        DisplayRetrieve("Transactions")
    End Sub

    Private Sub PrintChecksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintChecksToolStripMenuItem.Click
        DisplayCheckPrinting("")
    End Sub

    Private Sub PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem.Click
        DisplayPost("VoidChecks")
    End Sub

    Private Sub PostDisbursementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostDisbursementsToolStripMenuItem.Click
        DisplayPost("Disbursements")
    End Sub

    Private Sub TenantLookupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantLookupToolStripMenuItem.Click
        DisplayTenantLookup()
    End Sub

    Private Sub CashAccountViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashAccountViewToolStripMenuItem.Click
        DisplayCashList()
    End Sub

    Private Sub CheckMaintenanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayCheckMaintenance()
    End Sub

    Private Sub JournalMaintenanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem.Click
        DisplayCheckTemplate()
    End Sub

    Private Sub PostDirectDepositsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostDirectDepositsToolStripMenuItem.Click
        DisplayPost("DirectDeposits")
    End Sub

    Private Sub CheckbookToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DisplayCheckbook()

    End Sub

    Private Sub ToolStripComboBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click


    End Sub

    Private Sub ShowDatabaseUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowDatabaseUsersToolStripMenuItem.Click
        DisplayUsers()
    End Sub

    ''' <summary>
    ''' Centered on the parent rather than the screen, unlike most of the child forms in this class.
    ''' </summary>
    Public Sub DisplayUsers()
        With frmUsers
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterParent
            .Show()
        End With
    End Sub

    Public Sub DisplayBrowser(ByVal Title As String, Optional ByVal URL As String = "")
        With frmBrowser
            .MdiParent = Me
            .Text = Title
            ' Only a non-blank URL is loaded; a blank one leaves the default-instance browser on
            ' whatever page it last showed.
            If URL.Trim > "" Then
                ' New Uri throws UriFormatException for a string that is not an absolute URI, such
                ' as a bare path fragment.
                .WebBrowser1.Url = New Uri(URL)
            End If
            .StartPosition = FormStartPosition.CenterParent
            .Show()
        End With
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostMiscD.Click
        DisplayPost("MiscD")

    End Sub

    Private Sub ToolStripMenuItem7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        DisplayPost("VoidMiscD")
    End Sub

    Private Sub CheckbooksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckbooksToolStripMenuItem.Click
        DisplayCheckbook()
    End Sub

    Private Sub MoveInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveInToolStripMenuItem.Click
        DisplayMovein()
    End Sub

    Private Sub MoveOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveOToolStripMenuItem.Click
        DisplayMoveout()
    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        DisplayReports("Financial", "", "", False, -1, -1, -1, False)
    End Sub

    Private Sub VendorsToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem1.Click
        DisplayVendor()
    End Sub

    Private Sub CheckMaintenanceToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMaintenanceToolStripMenuItem.Click
        DisplayCheckMaintenance()
    End Sub

    Private Sub UpdateHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateHistoryToolStripMenuItem.Click
        Dim lFileName As String
        Dim lErr As Exception
        ' Readme.rtf is read from the application's own folder, not from the documentation folder
        ' used by the help items.
        lFileName = Path.Combine(My.Application.Info.DirectoryPath, "Readme.rtf")
        ' A load failure is caught here, so Show is never reached. A message reports the
        ' error instead.
        Try
            With frmText
                .MdiParent = Me
                .StartPosition = FormStartPosition.CenterScreen
                ' A missing file is not an error: the viewer opens with a short placeholder text.
                If File.Exists(lFileName) Then
                    .RichTextBox1.LoadFile(lFileName, RichTextBoxStreamType.RichText)
                Else
                    .RichTextBox1.Text = "No history file found."
                End If
                .Show()
            End With
        Catch ex As Exception
            lErr = ex
            MsgBox(lErr.Message, MsgBoxStyle.Exclamation, "Update History")
        End Try
    End Sub
    Private Sub UsersGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        Dim lFileName As String
        lFileName = Path.Combine(guDocumentationPath, "BRIDEVIK10UsersGuide.pdf")

        ' RunExecute hands the PDF path to modGeneral, which opens it in the viewer associated
        ' with the file type.
        modGeneral.RunExecute(lFileName, "")
    End Sub

    Private Sub ShowWelcomeScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisplayWelcome()
    End Sub

    ''' <summary>
    ''' init True disables the six link labels and hides Button1 and CheckBox1; the default call
    ''' shows those two and sets ShowWelcome.
    ''' </summary>
    Public Sub DisplayWelcome(Optional ByVal init As Boolean = False)
        With frmWelcome
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            ' Because the default instance is reused, links disabled by an init call stay disabled
            ' on a later default call: the other branch does not enable them again.
            If init Then
                .LinkLabel1.Enabled = False
                .LinkLabel2.Enabled = False
                .LinkLabel3.Enabled = False
                .LinkLabel4.Enabled = False
                .LinkLabel5.Enabled = False
                .LinkLabel6.Enabled = False

                .Button1.Visible = False
                .CheckBox1.Visible = False
            Else
                .Button1.Visible = True
                .CheckBox1.Visible = True
                .ShowWelcome = True
            End If
            .Show()
        End With
    End Sub

    Private Sub ChangeSelectionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeSelectionsToolStripMenuItem.Click
        DisplayOptions("General")
    End Sub


    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' Opens the compiled help file at its table of contents; the Unix line that follows also
        ' opens the file through RunExecute.
        Help.ShowHelp(Me, Path.Combine(guDocumentationPath, "BRIDEVIK10.chm"), HelpNavigator.TableOfContents)
        ' Mono's Help.ShowHelp shows nothing: on Linux the desktop opens the help file.
        If Environment.OSVersion.Platform = PlatformID.Unix Then RunExecute(Path.Combine(guDocumentationPath, "BRIDEVIK10.chm"), "")
    End Sub

    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        ' Same file as Contents but opened at its index tab; on Unix RunExecute opens the whole
        ' file, with no index position.
        Help.ShowHelp(Me, Path.Combine(guDocumentationPath, "BRIDEVIK10.chm"), HelpNavigator.Index)
        If Environment.OSVersion.Platform = PlatformID.Unix Then RunExecute(Path.Combine(guDocumentationPath, "BRIDEVIK10.chm"), "")
    End Sub


    Private Sub BatchJournalEntriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchJournalEntriesToolStripMenuItem.Click
        DisplayBatchJEs(True)
    End Sub

    Private Sub GeneralLedgerReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralLedgerReportToolStripMenuItem.Click
        DisplayReports("Accounting", "GeneralLedger", "", False, -1, -1, -1, False)
    End Sub

    Private Sub DateValue_gotfocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' gDateChanging is True from the moment a date field gains focus until it loses focus, so
        ' other code can tell a date edit is under way.
        gDateChanging = True

    End Sub
    Private Sub DateValue_Lostfocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

        gDateChanging = False

    End Sub

    Private Sub btnTips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTips.Click

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub MassOneTimeChareOrCreditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassOneTimeChareOrCreditToolStripMenuItem.Click
        DisplayMassCharges("")
    End Sub
    Public Sub SetupBackgroundImage()

        Dim lFilePath As String

        ' The ImageList3 indexes are bound to the style values: BRIDEVIK10=0, Condo=1, Fancy=2,
        ' Formal=3. Reordering the image list changes which picture each style shows.
        Select Case My.Settings.BackgroundImage
            Case BackGroundImageStyle.OtherImage
                lFilePath = My.Settings.BackgroundImagePath
                ' If the chosen file is missing, the current background is left as it is, not
                ' cleared.
                If File.Exists(lFilePath) Then

                    ' Image.FromFile keeps the file open while the image is in use, so the picture
                    ' cannot be replaced on disk until it is released.
                    Dim FromFile As Image = System.Drawing.Image.FromFile(lFilePath)
                    Me.BackgroundImage = FromFile
                End If
            Case BackGroundImageStyle.BRIDEVIK10
                Me.BackgroundImage = ImageList3.Images(0)
            Case BackGroundImageStyle.Condo
                Me.BackgroundImage = ImageList3.Images(1)
            Case BackGroundImageStyle.Fancy
                Me.BackgroundImage = ImageList3.Images(2)
            Case BackGroundImageStyle.Formal
                Me.BackgroundImage = ImageList3.Images(3)
            Case BackGroundImageStyle.None
                ' None clears the background so the frame's back color shows.
                Me.BackgroundImage = Nothing
        End Select
    End Sub

    Private Sub MakingTheMostOfBRIDEVIK10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakingTheMostOfBRIDEVIK10ToolStripMenuItem.Click
        RunExecute(Path.Combine(guDocumentationPath, "TrialGuide.pdf"), "")
    End Sub

    Private Sub GettingStartedWithBRIDEVIK10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GettingStartedWithBRIDEVIK10ToolStripMenuItem.Click
        RunExecute(Path.Combine(guDocumentationPath, "GettingStarted.pdf"), "")
    End Sub

    ''' <summary>
    ''' Answers whether any invoice row has a Group_ID equal to the current checkbook's ID; with no
    ''' database path set it returns the Boolean default, False.
    ''' </summary>
    Public Function CountInvoices() As Boolean
        Dim db As DAO.Database
        Dim rs As DAO.Recordset
        Dim DBEng As DAO.DBEngine
        Dim qd As DAO.QueryDef

        If gBRIDEVIKDatabase > "" Then
            DBEng = New DAO.DBEngine
            ' The workgroup file name is relative, so it is resolved against the process's current
            ' directory.
            DBEng.SystemDB = "System.mdw"
            db = DBEng.OpenDatabase(gBRIDEVIKDatabase)
            Try
            ' A temporary unnamed QueryDef with a declared Text parameter carries the ID as a
            ' value instead of splicing it into the SQL.
            qd = db.CreateQueryDef("", "PARAMETERS pGroupID Text ( 255 ); Select * from Invoices where Group_ID = pGroupID")
            ' Requires a current row in CheckBookBindingSource; without one this line throws
            ' before any recordset is opened, and Finally still closes the database.
            qd.Parameters("pGroupID").Value = CheckBookBindingSource.Current("ID").ToString
            rs = qd.OpenRecordset()
            ' RecordCount is zero only when the recordset is empty, so > 0 tests for existence
            ' without moving to the last record.
            CountInvoices = rs.RecordCount > 0
            Finally
                ' Closes in reverse order of opening: recordset, query, then database, on success
                ' and on error alike.
                If rs IsNot Nothing Then rs.Close()
                If qd IsNot Nothing Then qd.Close()
                db.Close()
            End Try
            rs = Nothing
            qd = Nothing
            db = Nothing
            DBEng = Nothing
        End If
    End Function

    Private Sub MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem.Click
        RunExecute(Path.Combine(guDocumentationPath, "MakingtheTransition.pdf"), "")
    End Sub

    Private Sub DatabaseMaintenanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatabaseMaintenanceToolStripMenuItem.Click
        With frmDataMaintenance
            .MdiParent = Me
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Four integer corner coordinates; structures use sequential layout by default, so keep the
    ''' fields in this order if the type is passed to native code.
    ''' </summary>
    Public Structure RECT
        Public x1 As Integer
        Public y1 As Integer
        Public x2 As Integer
        Public y2 As Integer
    End Structure

End Class
