' Runs the main window's menus, toolbar buttons and tickler panel, mostly by passing a mode string
' or flag to a shared Display routine that opens the matching screen. Selecting a checkbook sets
' guGroupID and filters properties to that group. Selecting a property then sets guPropertyID and
' filters units and tenants, so the binding sources form a chain from checkbook to property to
' tenant. The Initing and bDatabaseLoading flags stop that chain from writing or refiltering
' during start-up and database loads. The Shown handler clears Initing, opens the database named
' on the command line or the last one used, and then checks tickler events.
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	Friend ddCheckbooks As New ToolStripBoundDropdown
	Friend ddProperties As New ToolStripBoundDropdown
	Private date1 As New ToolStripMonthCalendar
	Private date2 As New ToolStripMonthCalendar
	Private newcal As New ToolStripMonthCalendar
	Private lblSpace As New ToolStripLabel
	Private lblDate As New ToolStripLabel
	Private lblProp As New ToolStripLabel
	Private lblCkbk As New ToolStripLabel
	''' <summary>
	''' Not read anywhere in this file.
	''' </summary>
	Friend bInitDate As Boolean = False
	''' <summary>
	''' While True, a property change still sets guPropertyID but does not write Last_property or
	''' refilter units and tenants.
	''' </summary>
	Public bDatabaseLoading As Boolean = False
	''' <summary>
	''' Set while the form starts up and cleared in frmMain_Shown. Both CurrentChanged handlers test
	''' it so binding events during start-up do not refilter or move the posting date.
	''' </summary>
	Public Initing As Boolean = False

	Private Sub OpenDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDatabaseToolStripMenuItem.Click
		Opendatabase()
	End Sub

	Private Sub PayablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
	End Sub

	''' <summary>
	''' Chooses a screen by matching the node's display text exactly, so renaming a tree node
	''' quietly breaks its link. A node whose text matches no case does nothing.
	''' </summary>
	Private Sub TreeView1_AfterSelect_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
		Dim sText As String
		sText = e.Node.Text

		Select Case sText
			Case "Vendor"
				DisplayVendor()
			Case "Property"
				DisplayProperty()
			Case "Tenant"
				' An empty string is passed as the argument, as the Tenants menu item also does.
				DisplayTenant("")
			Case "General Ledger"
				DisplayGL()
			Case "Checkbook"
				DisplayCheckbook()
		End Select
	End Sub

	Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
		' Opens reports on the "Financial" category, the same call as the Financial menu item.
		DisplayReports("Financial", "", "", False, -1, -1, -1, False)
	End Sub

	''' <summary>
	''' The menu text names the action the next click will take, not the current state. It flips
	''' together with the panel's dock side, and the choice is saved in TicklerRight.
	''' </summary>
	Private Sub DockRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DockRightToolStripMenuItem.Click
		If DockRightToolStripMenuItem.Text = "Dock Left" Then
			DockRightToolStripMenuItem.Text = "Dock Right"
			pnlTickler.Dock = DockStyle.Left
			My.Settings.TicklerRight = False
		Else
			DockRightToolStripMenuItem.Text = "Dock Left"
			pnlTickler.Dock = DockStyle.Right
			My.Settings.TicklerRight = True
		End If
	End Sub

	Private Sub InfoPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoPanelToolStripMenuItem.Click

	End Sub

	Private Sub Panel1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' A minimized form reports near-zero sizes, so layout is skipped to keep the splitter from
		' being pushed to 0.
		If WindowState = FormWindowState.Minimized Then Exit Sub
		If Not SplitContainer1.Panel2Collapsed Then
			' Sizes the top pane so the calendar fits in the bottom pane with a 5-pixel margin.
			' With a height of 600 and a calendar of 162, the distance is 433. Max keeps it from
			' going negative on a very short container.
			SplitContainer1.SplitterDistance = Max(0, SplitContainer1.Height - MonthCalendar1.Height - 5)
			MonthCalendar1.Top = 0
			' Centres the calendar horizontally. The product is a Double that is converted back to
			' Integer, so a width of 300 and a calendar of 227 give 36.5, which rounds to 36.
			MonthCalendar1.Left = (SplitContainer1.Width - MonthCalendar1.Width) * 0.5
		End If
	End Sub

	Private Sub ToolStripButton7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Keeps this default when there are no tenant rows or when the selected text matches no
		' case.
		Dim Filter As String = " "
		ToolStrip2.Visible = False
		If TenantBindingSource.Count > 0 Then
			' Late-bound: sender must expose SelectedItem at run time. The ranges compare
			' date_event against dates in the current culture's short date format.
			Select Case sender.Selecteditem.ToString
				Case "All"
					Filter = "date_event >= '" & Now.ToString("d") & "'"
				Case "Today"
					Filter = "date_event = '" & Now.ToString("d") & "'"
				Case "This Week"
					' Both ends are strict. With today as T, this keeps events after T and before
					' T plus 7 days, so neither T nor the seventh day appears. "All" and "Today"
					' are the only choices that include T.
					Filter = "date_event > '" & Now.ToString("d") & "' and date_event <  '" & DateAdd(DateInterval.Day, 7, Now).ToString("d") & "'"
				Case "This Month"
					Filter = "date_event > '" & Now.ToString("d") & "' and date_event <  '" & DateAdd(DateInterval.Month, 1, Now).ToString("d") & "'"
				Case "Last Week"
					Filter = "date_event > '" & DateAdd(DateInterval.Day, -7, Now).ToString("d") & "' and date_event <  '" & Now.ToString("d") & "'"
				Case "Last Month"
					Filter = "date_event > '" & DateAdd(DateInterval.Month, -1, Now).ToString("d") & "' and date_event <  '" & Now.ToString("d") & "'"
				Case "Dates..."
					' Only shows the second tool strip for picking a custom range. The filter
					' stays at its default until another handler sets it.
					ToolStrip2.Visible = True
			End Select
		End If
		' The filter is set before the refill so the refilled table is shown through the new
		' filter.
		TicklerBindingSource1.Filter = Filter
		TicklerTableAdapter.Fill(TicklersDataSet1.Tickler)

	End Sub

	Private Sub DatabasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatabasToolStripMenuItem.Click
		DisplayHistory()
	End Sub

	Private Sub GenerateMonthlyChargesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateMonthlyChargesToolStripMenuItem.Click
		DisplayRecurring()
	End Sub

	Private Sub ShortTermReceiptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortTermReceiptsToolStripMenuItem.Click
		DisplayReceipt("Short Term Tenant Receipt", True, Guid.Empty)
	End Sub

	Private Sub SecurityUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub
	''' <summary>
	''' Uses the default form instance, so repeated calls reuse and reshow the same history window
	''' as a child of this MDI form.
	''' </summary>
	Private Sub DisplayHistory()
		frmHistory.MdiParent = Me
		frmHistory.Show()

	End Sub

	''' <summary>
	''' Keeps the global group ID and the property list in step with the chosen checkbook. It also
	''' moves the posting date when it falls outside that checkbook's fiscal year.
	''' </summary>
	Private Sub CheckBookBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBookBindingSource.CurrentChanged
		Dim sDate As String
		Dim gID As Guid

		gID = Guid.Empty
		sDate = gID.ToString
		If Not (Me.CheckBookBindingSource.Current Is Nothing) Then
			' Current is a data row view, and its ID column becomes the group that every property,
			' unit and tenant filter below depends on.
			guGroupID = Me.CheckBookBindingSource.Current.Item("ID")
			PropertyBindingSource.Filter = "Group_ID ='" & guGroupID.ToString & "'"
			' The property filter changes before rebinding, so the property dropdown lists only
			' this group's properties.
			RebindProperties()
			Try
				' Only runs once gBRIDEVIKDatabase holds text and start-up has finished. The check
				' runs only after the form leaves Initing.
				If gBRIDEVIKDatabase > "" And Not Initing Then
					' Fiscal_begin and Fiscal_end are inclusive. An empty Then branch means a date
					' inside the range is left alone.
					If gPostingDate >= Me.CheckBookBindingSource.Current.Item("Fiscal_begin") And gPostingDate <= Me.CheckBookBindingSource.Current.Item("Fiscal_end") Then

					Else
						' The current posting date is passed back in. Any exception here, such as
						' a null fiscal date, is caught and ignored so EnableInterface still runs.
						ChangePostingDate(gPostingDate)
					End If
				End If
			Catch ex As Exception

			End Try
		Else
			' With no checkbook selected the group falls back to Guid.Empty and the property
			' filter is not changed.
			guGroupID = Guid.Empty
		End If
		EnableInterface()
	End Sub

	Public Sub New()
		MyBase.New()

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		TicklerConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + IO.Path.Combine(guBasePath, "system\ticklers.mdb") + "';Jet OLEDB:System Database=system.mdw"
		' Both connection strings are built from guBasePath and its system subfolder, and both
		' name the same workgroup file by a relative path.
		DataConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + IO.Path.Combine(guBasePath, "system\model.mdb") + "';Jet OLEDB:System Database=system.mdw"

	End Sub

	Private Sub WorkOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkOrdersToolStripMenuItem.Click
		DisplayWorkOrder(False, "", "")
	End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		' CheckEvents runs on every timer tick as well as once at the end of frmMain_Shown.
		CheckEvents()
	End Sub

	Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub

	Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		FilterTickler()
	End Sub

	Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
		DisplayTickler(True, #1/1/1900#, "", "", "")
	End Sub

	Private Sub gdticklers_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles gdticklers.CellFormatting

	End Sub

	Private Sub DataGridViewTextBoxColumn2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

	End Sub

	''' <summary>
	''' Shows an overdue, unfinished tickler's selected row in red and every other row in black.
	''' </summary>
	Private Sub gdticklers_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gdticklers.SelectionChanged
		Dim dtFind As Date
		Dim bCompleted As Boolean
		Try
			' If no row is current or the column holds DBNull, the read throws and the exception
			' goes to HandleError instead of changing the colour.
			dtFind = TicklerBindingSource1.Current("DATE_EVENT")
			bCompleted = TicklerBindingSource1.Current("completed")
			' Only the date part is compared, so an event due earlier today is not overdue.
			' Completed events are never red.
			If dtFind.Date < Now.Date And bCompleted = False Then
				gdticklers.DefaultCellStyle.SelectionForeColor = Color.Red
			Else
				gdticklers.DefaultCellStyle.SelectionForeColor = Color.Black
			End If
		Catch ex As Exception
			HandleError(ex)
		End Try

	End Sub

	Private Sub RectangleShape1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
	End Sub

	Private Sub MenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked
		' Any click on the top-level menu refreshes the enabled state of its items before the
		' drop-down opens.
		EnableMenus()
	End Sub

	Private Sub HistoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim path As String
		DisplayDatabases(path)
	End Sub

	''' <summary>
	''' Drives the unit and tenant lists from the selected property and records the property name in
	''' the defaults row.
	''' </summary>
	Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged
		' Ignored during start-up, so guPropertyID keeps its previous value until the form is
		' shown.
		If Initing Then Exit Sub
		If PropertyBindingSource.Current Is Nothing Then
			guPropertyID = Guid.Empty
			' With no property selected, both filters match only rows keyed to Guid.Empty, which
			' normally empties the unit and tenant lists. EnableInterface is not called on this
			' path.
			UnitBindingSource.Filter = "PROPERTY_id ='" + Guid.Empty.ToString + "'"
			TenantBindingSource.Filter = "PROPERTY_id ='" + Guid.Empty.ToString + "' and Unit_Nbr ='" + Guid.Empty.ToString + "'"
		Else
			guPropertyID = Me.PropertyBindingSource.Current.item("ID")
			If Not dbDefaultBindingSource.Current Is Nothing And Not bDatabaseLoading Then
				If Not IsDBNull(Me.PropertyBindingSource.Current.Item("Property_Name").ToString) Then
					' A null Last_property is written straight away. A non-null one is only
					' overwritten when the name differs, which avoids needlessly dirtying the
					' defaults row.
					If Not IsDBNull(Me.dbDefaultBindingSource.Current.Item("Last_property")) Then
						If Not Me.dbDefaultBindingSource.Current.Item("Last_property") = Me.PropertyBindingSource.Current.Item("Property_Name") Then
							Me.dbDefaultBindingSource.Current.Item("Last_property") = Me.PropertyBindingSource.Current.Item("Property_Name")
						End If
					Else
						Me.dbDefaultBindingSource.Current.Item("Last_property") = Me.PropertyBindingSource.Current.Item("Property_Name")
					End If
				End If
				' Units and tenants are filtered on both group and property, so a property ID seen
				' under another group does not match.
				UnitBindingSource.Filter = "Group_ID = '" & Me.PropertyBindingSource.Current.Item("Group_ID").ToString & "' and Property_ID = '" & Me.PropertyBindingSource.Current.Item("ID").ToString & "'"
				TenantBindingSource.Filter = "Group_ID = '" & Me.PropertyBindingSource.Current.Item("Group_ID").ToString & "' and Property_ID = '" & Me.PropertyBindingSource.Current.Item("ID").ToString & "'"
			End If
			EnableInterface()
		End If
	End Sub

	Private Sub ManageUserFieldsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub


	Private Sub MiscellaneousPaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscellaneousPaymentsToolStripMenuItem.Click
		DisplayReceipt("Miscellaneous Receipt", True, Guid.Empty)
	End Sub

	Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editdeletereceipts.Click
		DisplayReceipt("Tenant Receipt", False, Guid.Empty)
	End Sub

	Private Sub CreditMemoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditMemoToolStripMenuItem.Click
		DisplayCheck("Credit", True, Guid.Empty)
	End Sub

	Private Sub EditDisbursementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDisbursementsToolStripMenuItem.Click
		DisplayCheck("Check", False, Guid.Empty)
	End Sub

	Private Sub MiscellenaeousDisbursementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscellenaeousDisbursementsToolStripMenuItem.Click
		DisplayMiscDisb(True)
	End Sub

	Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Runs after the form first appears, so the splash screen and welcome screen can be handled
	''' once the main window is visible.
	''' </summary>
	Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		If Initing Then
			' DoEvents lets the window repaint after the splash closes and before the slower
			' database open begins.
			frmSplashScreen.Dispose()
			Application.DoEvents()
			Initing = False
			If My.Settings.ShowWelcome Then
				DisplayWelcome(True)
				Application.DoEvents()
			End If
		End If

		' A command-line database takes priority. The last database is reopened only when no
		' command line was given and OpenLastDatabase is set.
		If guCommandline > "" Then
			ValidateDatabase(guCommandline.Trim)
		ElseIf My.Settings.OpenLastDatabase Then
			' If reopening fails, the database is closed and the interface is refreshed so no
			' half-loaded data stays bound.
			If Not ValidateDatabase("") Then
				CloseDatabase()
				EnableInterface()
			End If
		End If
		' Tests the backing field instead of frmWelcome itself, because reading the default
		' instance would create the form. The links and button are turned on only after the
		' database attempt above has finished.
		If Not My.Forms.m_frmWelcome Is Nothing Then
			With frmWelcome
				.LinkLabel1.Enabled = True
				.LinkLabel2.Enabled = True
				.LinkLabel3.Enabled = True
				.LinkLabel4.Enabled = True
				.LinkLabel5.Enabled = True
				.LinkLabel6.Enabled = True
				.Button1.Visible = True
				.CheckBox1.Visible = True
				.Button1.Focus()
			End With
		End If
		CheckEvents()
		' Passes Nothing for both arguments, so the resize handler must not use sender or e.
		frmMain_Resize(Nothing, Nothing)
	End Sub

	Private Sub BillsInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillsInvoicesToolStripMenuItem.Click
		' The create item passes True and the edit or delete item below passes False. The same
		' pattern holds for receipts, journal entries and checks in this file.
		DisplayInvoices(True)
	End Sub

	Private Sub EditOrDeleteBillsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditOrDeleteBillsToolStripMenuItem.Click
		DisplayInvoices(False)
	End Sub

	Private Sub AccountingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountingToolStripMenuItem1.Click
		DisplayReports("Accounting", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub AdHocToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdHocToolStripMenuItem.Click
		DisplayReports("Adhoc", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub CustomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomToolStripMenuItem.Click
		DisplayReports("Custom", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub FinancialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinancialToolStripMenuItem.Click
		DisplayReports("Financial", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub PayablesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayablesToolStripMenuItem1.Click
		DisplayReports("Payables", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub ReceivablesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceivablesToolStripMenuItem1.Click
		DisplayReports("Receivables", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
		DisplayReports("Properties", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub FinancialsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinancialsToolStripMenuItem.Click
		' Despite the item's name, this opens the "Ticklers" report category.
		DisplayReports("Ticklers", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub TenantsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantsToolStripMenuItem.Click
		DisplayReports("Tenants", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub VendorsToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click
		DisplayReports("Vendors", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub WorkOrdersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkOrdersToolStripMenuItem1.Click
		DisplayReports("Work Orders", "", "", False, -1, -1, -1, False)
	End Sub

	Private Sub ShowLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		ShowLabelsToolStripMenuItem.Checked = Not ShowLabelsToolStripMenuItem.Checked
	End Sub

	Private Sub OneTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneTToolStripMenuItem.Click
		' Uses the same dialog as the edit item below. Only the mode string differs, and the other
		' arguments are empty or zero.
		DisplayCharges("OneTime", "", 0D, "")
	End Sub

	Private Sub ToolStripMenuItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
		DisplayCharges("Edit", "", 0D, "")

	End Sub

	Private Sub PostPayablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostPayablesToolStripMenuItem.Click
		' The string chooses which kind of entry the posting screen handles. This file uses
		' "Payables", "Receivables", "Journals" and "Charges and Credits".
		DisplayPost("Payables")
	End Sub

	Private Sub PostReceivablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostReceivablesToolStripMenuItem.Click
		DisplayPost("Receivables")
	End Sub

	Private Sub dbDefaultBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbDefaultBindingSource.CurrentChanged
	End Sub

	Private Sub MoveIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveIn.Click
		DisplayMovein()
	End Sub

	Private Sub MoveOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveOut.Click
		DisplayMoveout()
	End Sub

	Private Sub JournalEntriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalEntriesToolStripMenuItem.Click
		DisplayJournalEntry(True, False)
	End Sub

	Private Sub PostJournalEntriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostJournalEntriesToolStripMenuItem.Click
		DisplayPost("Journals")
	End Sub

	Private Sub DepositsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositsToolStripMenuItem.Click
		DisplayDeposits(-1)
	End Sub

	Private Sub BackupDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
		DisplayBackup(False)
	End Sub

	Private Sub RestoreDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDatabaseToolStripMenuItem.Click
		DisplayRestore()
	End Sub

	Private Sub ImportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem1.Click
		Displayimport()
	End Sub

	Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
		DisplayExport()
	End Sub

	Private Sub ContactSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactSupportToolStripMenuItem.Click
		If Not IsDBNull(My.Settings.SupportURL) Then
			' The support address comes from application settings.
			DisplayBrowser("Support", My.Settings.SupportURL.ToString)
		Else
			MsgBox("Support URL not set.")
		End If
	End Sub

	Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
		DisplayBrowser("Forums", "http://www.vendor-forums.example/phpnuke/modules.php?name=Forums")
	End Sub

	Private Sub RepairDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepairDatabaseToolStripMenuItem.Click
		DisplayUtilities()
	End Sub

	''' <summary>
	''' Both the CheckedChanged and Click handlers call EnableInterface, so a single click can run
	''' it twice.
	''' </summary>
	Private Sub ShowMainLabelsToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMainLabelsToolStripMenuItem.CheckedChanged
		EnableInterface()

	End Sub

	Private Sub ShowMainLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMainLabelsToolStripMenuItem.Click
		EnableInterface()
	End Sub

	Private Sub PropertiesToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem2.Click
		DisplayProperty()
	End Sub

	Private Sub UnitsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsToolStripMenuItem1.Click
		DisplayUnits()
	End Sub

	Private Sub TenantsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantsToolStripMenuItem2.Click
		DisplayTenant("")
	End Sub

	Private Sub PostChargesAndCreditsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostChargesAndCreditsToolStripMenuItem.Click
		DisplayPost("Charges and Credits")
	End Sub

	Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
		DisplayReceipt("Vendor Credit/Refund", True, Guid.Empty)
	End Sub

	Private Sub EditOrDeleteJournalEntriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditOrDeleteJournalEntriesToolStripMenuItem.Click
		DisplayJournalEntry(False, False)
	End Sub

	''' <summary>
	''' Deletes the selected tickler and saves it to the tickler database at once, with no
	''' confirmation and no undo. EndEdit commits pending edits before Update sends the deletion.
	''' </summary>
	Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
		TicklerBindingSource1.RemoveCurrent()
		TicklerBindingSource1.EndEdit()
		TicklerTableAdapter.Update(TicklersDataSet1.Tickler)
	End Sub

	Private Sub tsddAssigned_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsddAssigned.SelectedIndexChanged
		' The assigned-person dropdown and the combo box both refilter through FilterTickler, so
		' the filters they share are applied in one place.
		FilterTickler()
	End Sub

	Private Sub ToolStripComboBox1_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
		FilterTickler()
	End Sub

	Private Sub CompletedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompletedCheckBox.CheckedChanged
		If CompletedCheckBox.Checked Then
			' The check box caption shows its own state as Yes or No.
			CompletedCheckBox.Text = "Yes"
		Else
			CompletedCheckBox.Text = "No"
		End If
	End Sub

	Private Sub btnCalendar_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalendar.CheckedChanged
		' Collapsing Panel2 hides the calendar. The calendar is then centred on Panel2's width,
		' while Panel1_Resize centres it on the whole container.
		Me.SplitContainer1.Panel2Collapsed = Not btnCalendar.Checked
		MonthCalendar1.Left = (Me.SplitContainer1.Panel2.Width - MonthCalendar1.Width) * 0.5
	End Sub

	Private Sub btnDetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetail.CheckedChanged
		Me.pnlDetail.Visible = btnDetail.Checked
	End Sub

	Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
	End Sub
	Private Sub tsddAssigned_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsddAssigned.Click

	End Sub

	Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
		' Uses the same pattern as the dock item: the caption names the next action, and
		' visibility is saved in ShowTicklers.
		If ShowToolStripMenuItem.Text = "Show" Then
			ShowToolStripMenuItem.Text = "Hide"
			pnlTickler.Visible = True
			My.Settings.ShowTicklers = True
		Else

			ShowToolStripMenuItem.Text = "Show"
			pnlTickler.Visible = False
			My.Settings.ShowTicklers = False
		End If

	End Sub
End Class
