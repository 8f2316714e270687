Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ActivityLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim DetailsLabel As System.Windows.Forms.Label
        Dim ResolutionLabel As System.Windows.Forms.Label
        Dim Assigned_toLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.gdticklers = New System.Windows.Forms.DataGridView
        Me.Completed = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Date_Event = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateCreatedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateEventDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssignedtoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TenantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ActivityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriorityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastUpdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UseBannerDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpecificTimeDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AlarmTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompletedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TicklerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicklersDataSet1 = New BRIDEVIK.TicklersDataSet
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TimeDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Assigned_toTextBox = New System.Windows.Forms.TextBox
        Me.ActivityTextBox = New System.Windows.Forms.TextBox
        Me.DetailsTextBox = New System.Windows.Forms.TextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.Date_EventDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CompletedCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDetail = New System.Windows.Forms.ToolStripButton
        Me.btnCalendar = New System.Windows.Forms.ToolStripButton
        Me.btnTips = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tsddAssigned = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.Label3 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.LogInAsAnotherUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.PayablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.EditOrDeleteBillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BillsInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.EditDisbursementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiscellenaeousDisbursementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.PostPayablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostDisbursementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostMiscD = New System.Windows.Forms.ToolStripMenuItem
        Me.PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.PayableReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintChecksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AdHocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FinancialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PayablesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceivablesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FinancialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TenantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorkOrdersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.ChangeSelectionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MailMergeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewDatabaseWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewCheckbookWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TicklersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckbooksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PropertiesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TenantsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.UnitsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewScreensToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CashAccountViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TenantLookupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorkOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.AchiveTenants = New System.Windows.Forms.ToolStripMenuItem
        Me.TenantsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviousYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabaseMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArchivePreviousYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TenantsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviousYearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowDatabaseUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowMainLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.InfoPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DockRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.ErrorLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.GettingStartedWithBRIDEVIK10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MakingTheMostOfBRIDEVIK10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutBRIDEVIKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabaseSampleMDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.AccountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GeneralLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClosePreviousFiscalYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.BankReconciliationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DepositsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.JournalEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BatchJournalEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditOrDeleteJournalEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.NewRecurringJournalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditOrDeleteRecurringJournalEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.PostJournalEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostRecurringJournalEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.GeneralLedgerReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JournalReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceivablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.editdeletereceipts = New System.Windows.Forms.ToolStripMenuItem
        Me.MiscellaneousPaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShortTermReceiptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceiveTenantPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateLateChargesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GenerateMonthlyChargesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassOneTimeChareOrCreditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OneTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.PostReceivablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostChargesAndCreditsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostDirectDepositsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ChargeReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceivableReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnCheckbook = New System.Windows.Forms.ToolStripButton
        Me.btnProperty = New System.Windows.Forms.ToolStripButton
        Me.btnUnit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTenant = New System.Windows.Forms.ToolStripButton
        Me.MoveIn = New System.Windows.Forms.ToolStripButton
        Me.MoveOut = New System.Windows.Forms.ToolStripButton
        Me.btnReceipt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAccount = New System.Windows.Forms.ToolStripButton
        Me.btnVendor = New System.Windows.Forms.ToolStripButton
        Me.btnCheck = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReport = New System.Windows.Forms.ToolStripButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripDropDown1 = New System.Windows.Forms.ToolStripDropDown
        Me.ToolStripDropDownMenu1 = New System.Windows.Forms.ToolStripDropDownMenu
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.progressbar = New System.Windows.Forms.ToolStripProgressBar
        Me.lblstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblLogin = New System.Windows.Forms.ToolStripStatusLabel
        Me.pnlTickler = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckPageSetupDialog = New System.Windows.Forms.PageSetupDialog
        Me.CheckPrintDialog = New System.Windows.Forms.PrintDialog
        Me.lblNAG = New System.Windows.Forms.Label
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.CheckBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.CheckBookTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.dbDefaultBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbDefaultTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.dbDefaultTableAdapter
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UsersTableAdapter
        Me.TicklerTableAdapter = New BRIDEVIK.TicklersDataSetTableAdapters.TicklerTableAdapter
        Me.ReporPrintDialog = New System.Windows.Forms.PrintDialog
        Me.ReportPageSetupDialog = New System.Windows.Forms.PageSetupDialog
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        ActivityLabel = New System.Windows.Forms.Label
        TitleLabel = New System.Windows.Forms.Label
        DetailsLabel = New System.Windows.Forms.Label
        ResolutionLabel = New System.Windows.Forms.Label
        Assigned_toLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.gdticklers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicklerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicklersDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDetail.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlTickler.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.CheckBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbDefaultBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ActivityLabel
        '
        ActivityLabel.AutoSize = True
        ActivityLabel.BackColor = System.Drawing.Color.Transparent
        ActivityLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(ActivityLabel, "2008Prototype_Form_frmMain.htm#frmMain_ActivityLabel")
        Me.CNetHelpProvider.SetHelpNavigator(ActivityLabel, System.Windows.Forms.HelpNavigator.Topic)
        ActivityLabel.Location = New System.Drawing.Point(13, 50)
        ActivityLabel.Name = "ActivityLabel"
        Me.CNetHelpProvider.SetShowHelp(ActivityLabel, True)
        ActivityLabel.Size = New System.Drawing.Size(44, 25)
        ActivityLabel.TabIndex = 4
        ActivityLabel.Text = "Activity:"
        ActivityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.BackColor = System.Drawing.Color.Transparent
        TitleLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(TitleLabel, "2008Prototype_Form_frmMain.htm#frmMain_TitleLabel")
        Me.CNetHelpProvider.SetHelpNavigator(TitleLabel, System.Windows.Forms.HelpNavigator.Topic)
        TitleLabel.Location = New System.Drawing.Point(27, 75)
        TitleLabel.Name = "TitleLabel"
        Me.CNetHelpProvider.SetShowHelp(TitleLabel, True)
        TitleLabel.Size = New System.Drawing.Size(30, 25)
        TitleLabel.TabIndex = 6
        TitleLabel.Text = "Title:"
        TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DetailsLabel
        '
        DetailsLabel.AutoSize = True
        DetailsLabel.BackColor = System.Drawing.Color.Transparent
        DetailsLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(DetailsLabel, "2008Prototype_Form_frmMain.htm#frmMain_DetailsLabel")
        Me.CNetHelpProvider.SetHelpNavigator(DetailsLabel, System.Windows.Forms.HelpNavigator.Topic)
        DetailsLabel.Location = New System.Drawing.Point(3, 100)
        DetailsLabel.Name = "DetailsLabel"
        Me.CNetHelpProvider.SetShowHelp(DetailsLabel, True)
        DetailsLabel.Size = New System.Drawing.Size(54, 13)
        DetailsLabel.TabIndex = 8
        DetailsLabel.Text = "Details:"
        DetailsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResolutionLabel
        '
        ResolutionLabel.AutoSize = True
        ResolutionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(ResolutionLabel, "2008Prototype_Form_frmMain.htm#frmMain_ResolutionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(ResolutionLabel, System.Windows.Forms.HelpNavigator.Topic)
        ResolutionLabel.Location = New System.Drawing.Point(3, 0)
        ResolutionLabel.Name = "ResolutionLabel"
        Me.CNetHelpProvider.SetShowHelp(ResolutionLabel, True)
        ResolutionLabel.Size = New System.Drawing.Size(54, 25)
        ResolutionLabel.TabIndex = 13
        ResolutionLabel.Text = "Done:"
        ResolutionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Assigned_toLabel
        '
        Assigned_toLabel.AutoSize = True
        Assigned_toLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(Assigned_toLabel, "2008Prototype_Form_frmMain.htm#frmMain_Assigned_toLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Assigned_toLabel, System.Windows.Forms.HelpNavigator.Topic)
        Assigned_toLabel.Location = New System.Drawing.Point(32, 25)
        Assigned_toLabel.Name = "Assigned_toLabel"
        Me.CNetHelpProvider.SetShowHelp(Assigned_toLabel, True)
        Assigned_toLabel.Size = New System.Drawing.Size(25, 25)
        Assigned_toLabel.TabIndex = 14
        Assigned_toLabel.Text = "For:"
        Assigned_toLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.ForeColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmMain.htm#frmMain_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.gdticklers)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlDetail)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmMain.htm#frmMain_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel2.Controls.Add(Me.MonthCalendar1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmMain.htm#frmMain_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(244, 388)
        Me.SplitContainer1.SplitterDistance = 256
        Me.SplitContainer1.TabIndex = 0
        '
        'gdticklers
        '
        Me.gdticklers.AllowUserToAddRows = False
        Me.gdticklers.AllowUserToDeleteRows = False
        Me.gdticklers.AllowUserToResizeColumns = False
        Me.gdticklers.AllowUserToResizeRows = False
        Me.gdticklers.AutoGenerateColumns = False
        Me.gdticklers.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.gdticklers.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gdticklers.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.gdticklers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gdticklers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Completed, Me.Time, Me.Date_Event, Me.Title, Me.DateCreatedDataGridViewTextBoxColumn, Me.DateEventDataGridViewTextBoxColumn, Me.AssignedtoDataGridViewTextBoxColumn, Me.DetailsDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.TenantDataGridViewTextBoxColumn, Me.ActivityDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.PriorityDataGridViewTextBoxColumn, Me.LastUpdateDataGridViewTextBoxColumn, Me.UseBannerDataGridViewCheckBoxColumn, Me.TimeDataGridViewTextBoxColumn, Me.SpecificTimeDataGridViewCheckBoxColumn, Me.AlarmTimeDataGridViewTextBoxColumn, Me.CompletedDataGridViewCheckBoxColumn})
        Me.gdticklers.DataSource = Me.TicklerBindingSource1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gdticklers.DefaultCellStyle = DataGridViewCellStyle2
        Me.gdticklers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.gdticklers, "2008Prototype_Form_frmMain.htm#frmMain_gdticklers")
        Me.CNetHelpProvider.SetHelpNavigator(Me.gdticklers, System.Windows.Forms.HelpNavigator.Topic)
        Me.gdticklers.Location = New System.Drawing.Point(0, 50)
        Me.gdticklers.Name = "gdticklers"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gdticklers.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.gdticklers.RowHeadersVisible = False
        Me.gdticklers.RowTemplate.DividerHeight = 1
        Me.gdticklers.RowTemplate.Height = 24
        Me.gdticklers.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gdticklers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.gdticklers, True)
        Me.gdticklers.Size = New System.Drawing.Size(244, 17)
        Me.gdticklers.TabIndex = 17
        '
        'Completed
        '
        Me.Completed.DataPropertyName = "Completed"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.NullValue = False
        Me.Completed.DefaultCellStyle = DataGridViewCellStyle4
        Me.Completed.FillWeight = 40.0!
        Me.Completed.HeaderText = "Done"
        Me.Completed.Name = "Completed"
        Me.Completed.Width = 40
        '
        'Time
        '
        Me.Time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Time.DataPropertyName = "Time"
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.Format = "t"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Time.DefaultCellStyle = DataGridViewCellStyle5
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Time.Width = 55
        '
        'Date_Event
        '
        Me.Date_Event.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Date_Event.DataPropertyName = "Date_Event"
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Date_Event.DefaultCellStyle = DataGridViewCellStyle8
        Me.Date_Event.HeaderText = "Date"
        Me.Date_Event.Name = "Date_Event"
        Me.Date_Event.Width = 55
        '
        'Title
        '
        Me.Title.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Title.DataPropertyName = "Title"
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Title.DefaultCellStyle = DataGridViewCellStyle6
        Me.Title.HeaderText = "Title"
        Me.Title.Name = "Title"
        '
        'DateCreatedDataGridViewTextBoxColumn
        '
        Me.DateCreatedDataGridViewTextBoxColumn.DataPropertyName = "Date_Created"
        Me.DateCreatedDataGridViewTextBoxColumn.HeaderText = "Date_Created"
        Me.DateCreatedDataGridViewTextBoxColumn.Name = "DateCreatedDataGridViewTextBoxColumn"
        Me.DateCreatedDataGridViewTextBoxColumn.Visible = False
        '
        'DateEventDataGridViewTextBoxColumn
        '
        Me.DateEventDataGridViewTextBoxColumn.DataPropertyName = "Date_Event"
        Me.DateEventDataGridViewTextBoxColumn.HeaderText = "Date_Event"
        Me.DateEventDataGridViewTextBoxColumn.Name = "DateEventDataGridViewTextBoxColumn"
        Me.DateEventDataGridViewTextBoxColumn.Visible = False
        '
        'AssignedtoDataGridViewTextBoxColumn
        '
        Me.AssignedtoDataGridViewTextBoxColumn.DataPropertyName = "Assigned_to"
        Me.AssignedtoDataGridViewTextBoxColumn.HeaderText = "Assigned_to"
        Me.AssignedtoDataGridViewTextBoxColumn.Name = "AssignedtoDataGridViewTextBoxColumn"
        Me.AssignedtoDataGridViewTextBoxColumn.Visible = False
        '
        'DetailsDataGridViewTextBoxColumn
        '
        Me.DetailsDataGridViewTextBoxColumn.DataPropertyName = "Details"
        Me.DetailsDataGridViewTextBoxColumn.HeaderText = "Details"
        Me.DetailsDataGridViewTextBoxColumn.Name = "DetailsDataGridViewTextBoxColumn"
        Me.DetailsDataGridViewTextBoxColumn.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'TenantDataGridViewTextBoxColumn
        '
        Me.TenantDataGridViewTextBoxColumn.DataPropertyName = "Tenant"
        Me.TenantDataGridViewTextBoxColumn.HeaderText = "Tenant"
        Me.TenantDataGridViewTextBoxColumn.Name = "TenantDataGridViewTextBoxColumn"
        Me.TenantDataGridViewTextBoxColumn.Visible = False
        '
        'ActivityDataGridViewTextBoxColumn
        '
        Me.ActivityDataGridViewTextBoxColumn.DataPropertyName = "Activity"
        Me.ActivityDataGridViewTextBoxColumn.HeaderText = "Activity"
        Me.ActivityDataGridViewTextBoxColumn.Name = "ActivityDataGridViewTextBoxColumn"
        Me.ActivityDataGridViewTextBoxColumn.Visible = False
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.Visible = False
        '
        'PriorityDataGridViewTextBoxColumn
        '
        Me.PriorityDataGridViewTextBoxColumn.DataPropertyName = "Priority"
        Me.PriorityDataGridViewTextBoxColumn.HeaderText = "Priority"
        Me.PriorityDataGridViewTextBoxColumn.Name = "PriorityDataGridViewTextBoxColumn"
        Me.PriorityDataGridViewTextBoxColumn.Visible = False
        '
        'LastUpdateDataGridViewTextBoxColumn
        '
        Me.LastUpdateDataGridViewTextBoxColumn.DataPropertyName = "Last_Update"
        Me.LastUpdateDataGridViewTextBoxColumn.HeaderText = "Last_Update"
        Me.LastUpdateDataGridViewTextBoxColumn.Name = "LastUpdateDataGridViewTextBoxColumn"
        Me.LastUpdateDataGridViewTextBoxColumn.Visible = False
        '
        'UseBannerDataGridViewCheckBoxColumn
        '
        Me.UseBannerDataGridViewCheckBoxColumn.DataPropertyName = "Use_Banner"
        Me.UseBannerDataGridViewCheckBoxColumn.HeaderText = "Use_Banner"
        Me.UseBannerDataGridViewCheckBoxColumn.Name = "UseBannerDataGridViewCheckBoxColumn"
        Me.UseBannerDataGridViewCheckBoxColumn.Visible = False
        '
        'TimeDataGridViewTextBoxColumn
        '
        Me.TimeDataGridViewTextBoxColumn.DataPropertyName = "Time"
        Me.TimeDataGridViewTextBoxColumn.HeaderText = "Time"
        Me.TimeDataGridViewTextBoxColumn.Name = "TimeDataGridViewTextBoxColumn"
        Me.TimeDataGridViewTextBoxColumn.Visible = False
        '
        'SpecificTimeDataGridViewCheckBoxColumn
        '
        Me.SpecificTimeDataGridViewCheckBoxColumn.DataPropertyName = "SpecificTime"
        Me.SpecificTimeDataGridViewCheckBoxColumn.HeaderText = "SpecificTime"
        Me.SpecificTimeDataGridViewCheckBoxColumn.Name = "SpecificTimeDataGridViewCheckBoxColumn"
        Me.SpecificTimeDataGridViewCheckBoxColumn.Visible = False
        '
        'AlarmTimeDataGridViewTextBoxColumn
        '
        Me.AlarmTimeDataGridViewTextBoxColumn.DataPropertyName = "AlarmTime"
        Me.AlarmTimeDataGridViewTextBoxColumn.HeaderText = "AlarmTime"
        Me.AlarmTimeDataGridViewTextBoxColumn.Name = "AlarmTimeDataGridViewTextBoxColumn"
        Me.AlarmTimeDataGridViewTextBoxColumn.Visible = False
        '
        'CompletedDataGridViewCheckBoxColumn
        '
        Me.CompletedDataGridViewCheckBoxColumn.DataPropertyName = "Completed"
        Me.CompletedDataGridViewCheckBoxColumn.HeaderText = "Completed"
        Me.CompletedDataGridViewCheckBoxColumn.Name = "CompletedDataGridViewCheckBoxColumn"
        Me.CompletedDataGridViewCheckBoxColumn.Visible = False
        '
        'TicklerBindingSource1
        '
        Me.TicklerBindingSource1.DataMember = "Tickler"
        Me.TicklerBindingSource1.DataSource = Me.TicklersDataSet1
        '
        'TicklersDataSet1
        '
        Me.TicklersDataSet1.DataSetName = "TicklersDataSet"
        Me.TicklersDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlDetail
        '
        Me.pnlDetail.AutoScroll = True
        Me.pnlDetail.BackColor = System.Drawing.Color.Transparent
        Me.pnlDetail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlDetail.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlDetail.Controls.Add(Me.Label1)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDetail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlDetail, "2008Prototype_Form_frmMain.htm#frmMain_pnlDetail")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlDetail, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlDetail.Location = New System.Drawing.Point(0, 67)
        Me.pnlDetail.Name = "pnlDetail"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlDetail, True)
        Me.pnlDetail.Size = New System.Drawing.Size(244, 189)
        Me.pnlDetail.TabIndex = 22
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Assigned_toLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(ResolutionLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TimeDateTimePicker, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(ActivityLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(TitleLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(DetailsLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Assigned_toTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ActivityTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DetailsTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TitleTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Date_EventDateTimePicker, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CompletedCheckBox, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TableLayoutPanel1, "2008Prototype_Form_frmMain.htm#frmMain_TableLayoutPanel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TableLayoutPanel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.CNetHelpProvider.SetShowHelp(Me.TableLayoutPanel1, True)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(244, 169)
        Me.TableLayoutPanel1.TabIndex = 19
        '
        'TimeDateTimePicker
        '
        Me.TimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TicklerBindingSource1, "Time", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.TimeDateTimePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TimeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.CNetHelpProvider.SetHelpKeyword(Me.TimeDateTimePicker, "2008Prototype_Form_frmMain.htm#frmMain_TimeDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TimeDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.TimeDateTimePicker.Location = New System.Drawing.Point(143, 28)
        Me.TimeDateTimePicker.Name = "TimeDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.TimeDateTimePicker, True)
        Me.TimeDateTimePicker.ShowUpDown = True
        Me.TimeDateTimePicker.Size = New System.Drawing.Size(96, 20)
        Me.TimeDateTimePicker.TabIndex = 18
        '
        'Assigned_toTextBox
        '
        Me.Assigned_toTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Assigned_toTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource1, "Assigned_to", True))
        Me.Assigned_toTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.Assigned_toTextBox, "2008Prototype_Form_frmMain.htm#frmMain_Assigned_toTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Assigned_toTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Assigned_toTextBox.Location = New System.Drawing.Point(63, 28)
        Me.Assigned_toTextBox.MaxLength = 30
        Me.Assigned_toTextBox.Name = "Assigned_toTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Assigned_toTextBox, True)
        Me.Assigned_toTextBox.Size = New System.Drawing.Size(74, 20)
        Me.Assigned_toTextBox.TabIndex = 15
        '
        'ActivityTextBox
        '
        Me.ActivityTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.SetColumnSpan(Me.ActivityTextBox, 2)
        Me.ActivityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource1, "Activity", True))
        Me.ActivityTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.ActivityTextBox, "2008Prototype_Form_frmMain.htm#frmMain_ActivityTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ActivityTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ActivityTextBox.Location = New System.Drawing.Point(63, 53)
        Me.ActivityTextBox.MaxLength = 60
        Me.ActivityTextBox.Name = "ActivityTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.ActivityTextBox, True)
        Me.ActivityTextBox.Size = New System.Drawing.Size(176, 20)
        Me.ActivityTextBox.TabIndex = 5
        '
        'DetailsTextBox
        '
        Me.DetailsTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.SetColumnSpan(Me.DetailsTextBox, 2)
        Me.DetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource1, "Title", True))
        Me.DetailsTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.DetailsTextBox, "2008Prototype_Form_frmMain.htm#frmMain_DetailsTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DetailsTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DetailsTextBox.Location = New System.Drawing.Point(63, 78)
        Me.DetailsTextBox.MaxLength = 50
        Me.DetailsTextBox.Name = "DetailsTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DetailsTextBox, True)
        Me.DetailsTextBox.Size = New System.Drawing.Size(176, 20)
        Me.DetailsTextBox.TabIndex = 9
        '
        'TitleTextBox
        '
        Me.TitleTextBox.AcceptsReturn = True
        Me.TitleTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.SetColumnSpan(Me.TitleTextBox, 2)
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource1, "Details", True))
        Me.TitleTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TitleTextBox, "2008Prototype_Form_frmMain.htm#frmMain_TitleTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TitleTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.TitleTextBox.Location = New System.Drawing.Point(63, 103)
        Me.TitleTextBox.MaxLength = 179
        Me.TitleTextBox.Multiline = True
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TableLayoutPanel1.SetRowSpan(Me.TitleTextBox, 2)
        Me.CNetHelpProvider.SetShowHelp(Me.TitleTextBox, True)
        Me.TitleTextBox.Size = New System.Drawing.Size(176, 65)
        Me.TitleTextBox.TabIndex = 7
        '
        'Date_EventDateTimePicker
        '
        Me.Date_EventDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TicklerBindingSource1, "Date_Event", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Date_EventDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Date_EventDateTimePicker, "2008Prototype_Form_frmMain.htm#frmMain_Date_EventDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Date_EventDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Date_EventDateTimePicker.Location = New System.Drawing.Point(143, 3)
        Me.Date_EventDateTimePicker.Name = "Date_EventDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Date_EventDateTimePicker, True)
        Me.Date_EventDateTimePicker.Size = New System.Drawing.Size(94, 20)
        Me.Date_EventDateTimePicker.TabIndex = 17
        '
        'CompletedCheckBox
        '
        Me.CompletedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TicklerBindingSource1, "Completed", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CompletedCheckBox, "2008Prototype_Form_frmMain.htm#frmMain_CompletedCheckBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CompletedCheckBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CompletedCheckBox.Location = New System.Drawing.Point(63, 3)
        Me.CompletedCheckBox.Name = "CompletedCheckBox"
        Me.CNetHelpProvider.SetShowHelp(Me.CompletedCheckBox, True)
        Me.CompletedCheckBox.Size = New System.Drawing.Size(61, 19)
        Me.CompletedCheckBox.TabIndex = 19
        Me.CompletedCheckBox.Text = "No  "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmMain.htm#frmMain_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(244, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Details"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip2, "2008Prototype_Form_frmMain.htm#frmMain_ToolStrip2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 50)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip2, True)
        Me.ToolStrip2.Size = New System.Drawing.Size(244, 25)
        Me.ToolStrip2.TabIndex = 18
        Me.ToolStrip2.Text = "ToolStrip2"
        Me.ToolStrip2.Visible = False
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TicklerBindingSource1
        Me.BindingNavigator1.CanOverflow = False
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator1, "2008Prototype_Form_frmMain.htm#frmMain_BindingNavigator1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator8, Me.btnDetail, Me.btnCalendar, Me.btnTips})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 25)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Padding = New System.Windows.Forms.Padding(0)
        Me.BindingNavigator1.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(244, 25)
        Me.BindingNavigator1.TabIndex = 19
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "New"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.ForeColor = System.Drawing.Color.Black
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'btnDetail
        '
        Me.btnDetail.Checked = True
        Me.btnDetail.CheckOnClick = True
        Me.btnDetail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btnDetail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDetail.ForeColor = System.Drawing.Color.Black
        Me.btnDetail.Image = CType(resources.GetObject("btnDetail.Image"), System.Drawing.Image)
        Me.btnDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDetail.Name = "btnDetail"
        Me.btnDetail.Size = New System.Drawing.Size(23, 22)
        Me.btnDetail.Text = "Details"
        Me.btnDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDetail.ToolTipText = "Show or Hide Details"
        '
        'btnCalendar
        '
        Me.btnCalendar.CheckOnClick = True
        Me.btnCalendar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCalendar.ForeColor = System.Drawing.Color.Black
        Me.btnCalendar.Image = CType(resources.GetObject("btnCalendar.Image"), System.Drawing.Image)
        Me.btnCalendar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCalendar.Name = "btnCalendar"
        Me.btnCalendar.Size = New System.Drawing.Size(23, 22)
        Me.btnCalendar.Text = "Calendar"
        Me.btnCalendar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCalendar.ToolTipText = "Show or Hide Calendar"
        '
        'btnTips
        '
        Me.btnTips.Checked = True
        Me.btnTips.CheckOnClick = True
        Me.btnTips.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btnTips.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnTips.ForeColor = System.Drawing.Color.Black
        Me.btnTips.Image = CType(resources.GetObject("btnTips.Image"), System.Drawing.Image)
        Me.btnTips.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTips.Name = "btnTips"
        Me.btnTips.Size = New System.Drawing.Size(23, 22)
        Me.btnTips.Text = "Tips"
        Me.btnTips.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnTips.ToolTipText = "Show or Hide Tips"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip3, "2008Prototype_Form_frmMain.htm#frmMain_ToolStrip3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip3, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tsddAssigned, Me.ToolStripLabel3, Me.ToolStripComboBox1})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Padding = New System.Windows.Forms.Padding(0)
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip3, True)
        Me.ToolStrip3.Size = New System.Drawing.Size(244, 25)
        Me.ToolStrip3.TabIndex = 21
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(26, 22)
        Me.ToolStripLabel1.Text = "For "
        '
        'tsddAssigned
        '
        Me.tsddAssigned.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsddAssigned.Font = New System.Drawing.Font("Tahoma", 8.400001!)
        Me.tsddAssigned.Name = "tsddAssigned"
        Me.tsddAssigned.Size = New System.Drawing.Size(85, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel3.Text = "View"
        Me.ToolStripLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Tahoma", 8.400001!)
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "All Pending", "All Complete", "Today", "This Week", "This Month", "Last Week", "Last Month", "Dates..."})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(75, 25)
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BoldedDates = New Date() {New Date(2007, 7, 8, 0, 0, 0, 0), New Date(2007, 7, 9, 0, 0, 0, 0)}
        Me.MonthCalendar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MonthCalendar1, "2008Prototype_Form_frmMain.htm#frmMain_MonthCalendar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MonthCalendar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.MonthCalendar1.Location = New System.Drawing.Point(16, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.CNetHelpProvider.SetShowHelp(Me.MonthCalendar1, True)
        Me.MonthCalendar1.ShowWeekNumbers = True
        Me.MonthCalendar1.TabIndex = 18
        Me.MonthCalendar1.TitleBackColor = System.Drawing.Color.LightSteelBlue
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmMain.htm#frmMain_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(244, 31)
        Me.Label3.TabIndex = 19
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "blank.ico")
        Me.ImageList1.Images.SetKeyName(1, "rec.ico")
        Me.ImageList1.Images.SetKeyName(2, "t.ico")
        Me.ImageList1.Images.SetKeyName(3, "u.ico")
        Me.ImageList1.Images.SetKeyName(4, "v.ico")
        Me.ImageList1.Images.SetKeyName(5, "ca.ico")
        Me.ImageList1.Images.SetKeyName(6, "chk.ico")
        Me.ImageList1.Images.SetKeyName(7, "mi.ico")
        Me.ImageList1.Images.SetKeyName(8, "mo.ico")
        Me.ImageList1.Images.SetKeyName(9, "p.ico")
        Me.ImageList1.Images.SetKeyName(10, "rpt.ico")
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.OpenDatabaseToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripMenuItem1, Me.BackupDatabaseToolStripMenuItem, Me.RestoreDatabaseToolStripMenuItem, Me.ToolStripSeparator4, Me.LogInAsAnotherUserToolStripMenuItem, Me.ToolStripSeparator5, Me.ImportToolStripMenuItem1, Me.ExportToolStripMenuItem, Me.ToolStripSeparator12, Me.PrintToolStripMenuItem, Me.ToolStripSeparator22, Me.ExitToolStripMenuItem, Me.ToolStripSeparator17})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItem2.Text = "&New BRIDEVIK Database..."
        '
        'OpenDatabaseToolStripMenuItem
        '
        Me.OpenDatabaseToolStripMenuItem.Image = CType(resources.GetObject("OpenDatabaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenDatabaseToolStripMenuItem.Name = "OpenDatabaseToolStripMenuItem"
        Me.OpenDatabaseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenDatabaseToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.OpenDatabaseToolStripMenuItem.Text = "&Open BRIDEVIK Database..."
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(236, 6)
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BackupDatabaseToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.BackupDatabaseToolStripMenuItem.Text = "&Backup BRIDEVIK Database..."
        '
        'RestoreDatabaseToolStripMenuItem
        '
        Me.RestoreDatabaseToolStripMenuItem.Name = "RestoreDatabaseToolStripMenuItem"
        Me.RestoreDatabaseToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RestoreDatabaseToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.RestoreDatabaseToolStripMenuItem.Text = "&Restore BRIDEVIK Backup..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(236, 6)
        '
        'LogInAsAnotherUserToolStripMenuItem
        '
        Me.LogInAsAnotherUserToolStripMenuItem.Name = "LogInAsAnotherUserToolStripMenuItem"
        Me.LogInAsAnotherUserToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.LogInAsAnotherUserToolStripMenuItem.Text = "&Log In as another User..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(236, 6)
        '
        'ImportToolStripMenuItem1
        '
        Me.ImportToolStripMenuItem1.Name = "ImportToolStripMenuItem1"
        Me.ImportToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.ImportToolStripMenuItem1.Text = "&Import..."
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ExportToolStripMenuItem.Text = "&Export..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(236, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.PrintToolStripMenuItem.Text = "&Printer Setup...."
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(236, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(236, 6)
        '
        'PayablesToolStripMenuItem
        '
        Me.PayablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripSeparator25, Me.EditOrDeleteBillsToolStripMenuItem, Me.BillsInvoicesToolStripMenuItem, Me.ToolStripSeparator9, Me.EditDisbursementsToolStripMenuItem, Me.MiscellenaeousDisbursementsToolStripMenuItem, Me.WriteCheckToolStripMenuItem, Me.CreditMemoToolStripMenuItem, Me.SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem, Me.ToolStripSeparator10, Me.PostPayablesToolStripMenuItem, Me.PostDisbursementsToolStripMenuItem, Me.PostMiscD, Me.PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem, Me.ToolStripMenuItem7, Me.ToolStripSeparator24, Me.PayableReportsToolStripMenuItem, Me.PrintChecksToolStripMenuItem})
        Me.PayablesToolStripMenuItem.Name = "PayablesToolStripMenuItem"
        Me.PayablesToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.PayablesToolStripMenuItem.Text = "&Payables"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(282, 22)
        Me.ToolStripMenuItem5.Text = "Edit or Delete &Vendors"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(279, 6)
        '
        'EditOrDeleteBillsToolStripMenuItem
        '
        Me.EditOrDeleteBillsToolStripMenuItem.Name = "EditOrDeleteBillsToolStripMenuItem"
        Me.EditOrDeleteBillsToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.EditOrDeleteBillsToolStripMenuItem.Text = "Edit or &Delete Invoices"
        '
        'BillsInvoicesToolStripMenuItem
        '
        Me.BillsInvoicesToolStripMenuItem.Name = "BillsInvoicesToolStripMenuItem"
        Me.BillsInvoicesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.BillsInvoicesToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.BillsInvoicesToolStripMenuItem.Text = "New &Invoices"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(279, 6)
        Me.ToolStripSeparator9.Visible = False
        '
        'EditDisbursementsToolStripMenuItem
        '
        Me.EditDisbursementsToolStripMenuItem.Name = "EditDisbursementsToolStripMenuItem"
        Me.EditDisbursementsToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.EditDisbursementsToolStripMenuItem.Text = "&Edit, Delete or Void Checks"
        '
        'MiscellenaeousDisbursementsToolStripMenuItem
        '
        Me.MiscellenaeousDisbursementsToolStripMenuItem.Name = "MiscellenaeousDisbursementsToolStripMenuItem"
        Me.MiscellenaeousDisbursementsToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.MiscellenaeousDisbursementsToolStripMenuItem.Text = "&Miscellaneous Disbursements"
        '
        'WriteCheckToolStripMenuItem
        '
        Me.WriteCheckToolStripMenuItem.Image = CType(resources.GetObject("WriteCheckToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WriteCheckToolStripMenuItem.Name = "WriteCheckToolStripMenuItem"
        Me.WriteCheckToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.WriteCheckToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.WriteCheckToolStripMenuItem.Text = "New &Checks"
        '
        'CreditMemoToolStripMenuItem
        '
        Me.CreditMemoToolStripMenuItem.Name = "CreditMemoToolStripMenuItem"
        Me.CreditMemoToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.CreditMemoToolStripMenuItem.Text = "New C&redit Memos"
        Me.CreditMemoToolStripMenuItem.Visible = False
        '
        'SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem
        '
        Me.SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem.Name = "SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem"
        Me.SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem.Text = "Set Up &Template (Permanent) Checks"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(279, 6)
        '
        'PostPayablesToolStripMenuItem
        '
        Me.PostPayablesToolStripMenuItem.Name = "PostPayablesToolStripMenuItem"
        Me.PostPayablesToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.PostPayablesToolStripMenuItem.Text = "Post &Accounts Payable"
        '
        'PostDisbursementsToolStripMenuItem
        '
        Me.PostDisbursementsToolStripMenuItem.Name = "PostDisbursementsToolStripMenuItem"
        Me.PostDisbursementsToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.PostDisbursementsToolStripMenuItem.Text = "Post &Checks"
        '
        'PostMiscD
        '
        Me.PostMiscD.Name = "PostMiscD"
        Me.PostMiscD.Size = New System.Drawing.Size(282, 22)
        Me.PostMiscD.Text = "Post Mi&scellaneous Disbursements"
        '
        'PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem
        '
        Me.PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem.Name = "PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem"
        Me.PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem.Text = "Post &Voided Checks"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(282, 22)
        Me.ToolStripMenuItem7.Text = "Post Voided Miscellane&ous Disbursements"
        Me.ToolStripMenuItem7.Visible = False
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(279, 6)
        '
        'PayableReportsToolStripMenuItem
        '
        Me.PayableReportsToolStripMenuItem.Image = CType(resources.GetObject("PayableReportsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PayableReportsToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.PayableReportsToolStripMenuItem.Name = "PayableReportsToolStripMenuItem"
        Me.PayableReportsToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.PayableReportsToolStripMenuItem.Text = "Payable &Reports"
        '
        'PrintChecksToolStripMenuItem
        '
        Me.PrintChecksToolStripMenuItem.Image = CType(resources.GetObject("PrintChecksToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintChecksToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.PrintChecksToolStripMenuItem.Name = "PrintChecksToolStripMenuItem"
        Me.PrintChecksToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.PrintChecksToolStripMenuItem.Text = "Print &Checks"
        '
        'JournalToolStripMenuItem
        '
        Me.JournalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountingToolStripMenuItem1, Me.AdHocToolStripMenuItem, Me.CustomToolStripMenuItem, Me.FinancialToolStripMenuItem, Me.PayablesToolStripMenuItem1, Me.PropertiesToolStripMenuItem, Me.ReceivablesToolStripMenuItem1, Me.FinancialsToolStripMenuItem, Me.TenantsToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.WorkOrdersToolStripMenuItem1})
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.JournalToolStripMenuItem.Text = "Rep&orts"
        '
        'AccountingToolStripMenuItem1
        '
        Me.AccountingToolStripMenuItem1.Name = "AccountingToolStripMenuItem1"
        Me.AccountingToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.AccountingToolStripMenuItem1.Text = "&Accounting"
        '
        'AdHocToolStripMenuItem
        '
        Me.AdHocToolStripMenuItem.Name = "AdHocToolStripMenuItem"
        Me.AdHocToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.AdHocToolStripMenuItem.Text = "Ad &Hoc"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CustomToolStripMenuItem.Text = "&Custom"
        '
        'FinancialToolStripMenuItem
        '
        Me.FinancialToolStripMenuItem.Name = "FinancialToolStripMenuItem"
        Me.FinancialToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FinancialToolStripMenuItem.Text = "&Financial"
        '
        'PayablesToolStripMenuItem1
        '
        Me.PayablesToolStripMenuItem1.Name = "PayablesToolStripMenuItem1"
        Me.PayablesToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.PayablesToolStripMenuItem1.Text = "&Payables"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PropertiesToolStripMenuItem.Text = "Pr&operties"
        '
        'ReceivablesToolStripMenuItem1
        '
        Me.ReceivablesToolStripMenuItem1.Name = "ReceivablesToolStripMenuItem1"
        Me.ReceivablesToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.ReceivablesToolStripMenuItem1.Text = "&Receivables"
        '
        'FinancialsToolStripMenuItem
        '
        Me.FinancialsToolStripMenuItem.Name = "FinancialsToolStripMenuItem"
        Me.FinancialsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FinancialsToolStripMenuItem.Text = "&Ticklers"
        '
        'TenantsToolStripMenuItem
        '
        Me.TenantsToolStripMenuItem.Name = "TenantsToolStripMenuItem"
        Me.TenantsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.TenantsToolStripMenuItem.Text = "Te&nants"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.VendorsToolStripMenuItem.Text = "&Vendors"
        '
        'WorkOrdersToolStripMenuItem1
        '
        Me.WorkOrdersToolStripMenuItem1.Name = "WorkOrdersToolStripMenuItem1"
        Me.WorkOrdersToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.WorkOrdersToolStripMenuItem1.Text = "&Work Orders"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MassMaintenanceToolStripMenuItem, Me.ToolStripSeparator27, Me.ChangeSelectionsToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.MailMergeToolStripMenuItem, Me.NewDatabaseWizardToolStripMenuItem, Me.NewCheckbookWizardToolStripMenuItem, Me.TicklersToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.ViewScreensToolStripMenuItem2, Me.WorkOrdersToolStripMenuItem, Me.ToolStripSeparator11, Me.AchiveTenants, Me.DatabaseMaintenanceToolStripMenuItem, Me.RepairDatabaseToolStripMenuItem, Me.ArchivePreviousYearToolStripMenuItem, Me.ShowDatabaseUsersToolStripMenuItem, Me.ToolStripSeparator14, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools "
        '
        'MassMaintenanceToolStripMenuItem
        '
        Me.MassMaintenanceToolStripMenuItem.Name = "MassMaintenanceToolStripMenuItem"
        Me.MassMaintenanceToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.MassMaintenanceToolStripMenuItem.Text = "&Mass Maintenance"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(217, 6)
        '
        'ChangeSelectionsToolStripMenuItem
        '
        Me.ChangeSelectionsToolStripMenuItem.Name = "ChangeSelectionsToolStripMenuItem"
        Me.ChangeSelectionsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ChangeSelectionsToolStripMenuItem.Text = "Change Selections"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HistoryToolStripMenuItem.Text = "&History"
        '
        'MailMergeToolStripMenuItem
        '
        Me.MailMergeToolStripMenuItem.Name = "MailMergeToolStripMenuItem"
        Me.MailMergeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.MailMergeToolStripMenuItem.Text = "Mail Mer&ge"
        '
        'NewDatabaseWizardToolStripMenuItem
        '
        Me.NewDatabaseWizardToolStripMenuItem.Image = CType(resources.GetObject("NewDatabaseWizardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewDatabaseWizardToolStripMenuItem.Name = "NewDatabaseWizardToolStripMenuItem"
        Me.NewDatabaseWizardToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.NewDatabaseWizardToolStripMenuItem.Text = "New &Database Wizard"
        Me.NewDatabaseWizardToolStripMenuItem.Visible = False
        '
        'NewCheckbookWizardToolStripMenuItem
        '
        Me.NewCheckbookWizardToolStripMenuItem.Image = CType(resources.GetObject("NewCheckbookWizardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewCheckbookWizardToolStripMenuItem.Name = "NewCheckbookWizardToolStripMenuItem"
        Me.NewCheckbookWizardToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.NewCheckbookWizardToolStripMenuItem.Text = "New Checkbook &Wizard"
        Me.NewCheckbookWizardToolStripMenuItem.Visible = False
        '
        'TicklersToolStripMenuItem
        '
        Me.TicklersToolStripMenuItem.Image = CType(resources.GetObject("TicklersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TicklersToolStripMenuItem.Name = "TicklersToolStripMenuItem"
        Me.TicklersToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.TicklersToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TicklersToolStripMenuItem.Text = "&Ticklers"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckbooksToolStripMenuItem, Me.MoveInToolStripMenuItem, Me.MoveOToolStripMenuItem, Me.PropertiesToolStripMenuItem2, Me.ReportsToolStripMenuItem, Me.TenantsToolStripMenuItem2, Me.UnitsToolStripMenuItem1, Me.VendorsToolStripMenuItem1})
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.UpdateToolStripMenuItem.Text = "&Updates"
        '
        'CheckbooksToolStripMenuItem
        '
        Me.CheckbooksToolStripMenuItem.Image = CType(resources.GetObject("CheckbooksToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckbooksToolStripMenuItem.Name = "CheckbooksToolStripMenuItem"
        Me.CheckbooksToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.CheckbooksToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CheckbooksToolStripMenuItem.Text = "Checkbooks"
        '
        'MoveInToolStripMenuItem
        '
        Me.MoveInToolStripMenuItem.Image = CType(resources.GetObject("MoveInToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MoveInToolStripMenuItem.Name = "MoveInToolStripMenuItem"
        Me.MoveInToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.MoveInToolStripMenuItem.Text = "Move In"
        '
        'MoveOToolStripMenuItem
        '
        Me.MoveOToolStripMenuItem.Image = CType(resources.GetObject("MoveOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MoveOToolStripMenuItem.Name = "MoveOToolStripMenuItem"
        Me.MoveOToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.MoveOToolStripMenuItem.Text = "Move Out"
        '
        'PropertiesToolStripMenuItem2
        '
        Me.PropertiesToolStripMenuItem2.Image = CType(resources.GetObject("PropertiesToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.PropertiesToolStripMenuItem2.Name = "PropertiesToolStripMenuItem2"
        Me.PropertiesToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.PropertiesToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.PropertiesToolStripMenuItem2.Text = "Properties"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.Image = CType(resources.GetObject("ReportsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'TenantsToolStripMenuItem2
        '
        Me.TenantsToolStripMenuItem2.Image = CType(resources.GetObject("TenantsToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.TenantsToolStripMenuItem2.Name = "TenantsToolStripMenuItem2"
        Me.TenantsToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.TenantsToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.TenantsToolStripMenuItem2.Text = "Tenants"
        '
        'UnitsToolStripMenuItem1
        '
        Me.UnitsToolStripMenuItem1.Image = CType(resources.GetObject("UnitsToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.UnitsToolStripMenuItem1.Name = "UnitsToolStripMenuItem1"
        Me.UnitsToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.UnitsToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.UnitsToolStripMenuItem1.Text = "Units"
        '
        'VendorsToolStripMenuItem1
        '
        Me.VendorsToolStripMenuItem1.Image = CType(resources.GetObject("VendorsToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.VendorsToolStripMenuItem1.Name = "VendorsToolStripMenuItem1"
        Me.VendorsToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.VendorsToolStripMenuItem1.Text = "Vendors"
        '
        'ViewScreensToolStripMenuItem2
        '
        Me.ViewScreensToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountViewToolStripMenuItem1, Me.CashAccountViewToolStripMenuItem, Me.TenantLookupToolStripMenuItem})
        Me.ViewScreensToolStripMenuItem2.Name = "ViewScreensToolStripMenuItem2"
        Me.ViewScreensToolStripMenuItem2.Size = New System.Drawing.Size(220, 22)
        Me.ViewScreensToolStripMenuItem2.Text = "&View Screens"
        '
        'AccountViewToolStripMenuItem1
        '
        Me.AccountViewToolStripMenuItem1.Name = "AccountViewToolStripMenuItem1"
        Me.AccountViewToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.AccountViewToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.AccountViewToolStripMenuItem1.Text = "C/A Balances"
        '
        'CashAccountViewToolStripMenuItem
        '
        Me.CashAccountViewToolStripMenuItem.Name = "CashAccountViewToolStripMenuItem"
        Me.CashAccountViewToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.CashAccountViewToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CashAccountViewToolStripMenuItem.Text = "Cash Account"
        '
        'TenantLookupToolStripMenuItem
        '
        Me.TenantLookupToolStripMenuItem.Name = "TenantLookupToolStripMenuItem"
        Me.TenantLookupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.TenantLookupToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TenantLookupToolStripMenuItem.Text = "Name Lookup"
        '
        'WorkOrdersToolStripMenuItem
        '
        Me.WorkOrdersToolStripMenuItem.Name = "WorkOrdersToolStripMenuItem"
        Me.WorkOrdersToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.WorkOrdersToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.WorkOrdersToolStripMenuItem.Text = "&Work Orders"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(217, 6)
        '
        'AchiveTenants
        '
        Me.AchiveTenants.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TenantsToolStripMenuItem1, Me.PreviousYearToolStripMenuItem})
        Me.AchiveTenants.Name = "AchiveTenants"
        Me.AchiveTenants.Size = New System.Drawing.Size(220, 22)
        Me.AchiveTenants.Text = "&Archive..."
        '
        'TenantsToolStripMenuItem1
        '
        Me.TenantsToolStripMenuItem1.Name = "TenantsToolStripMenuItem1"
        Me.TenantsToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.TenantsToolStripMenuItem1.Text = "Inactive &Tenants"
        '
        'PreviousYearToolStripMenuItem
        '
        Me.PreviousYearToolStripMenuItem.Name = "PreviousYearToolStripMenuItem"
        Me.PreviousYearToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.PreviousYearToolStripMenuItem.Text = "&Previous Year's Transactions"
        '
        'DatabaseMaintenanceToolStripMenuItem
        '
        Me.DatabaseMaintenanceToolStripMenuItem.Name = "DatabaseMaintenanceToolStripMenuItem"
        Me.DatabaseMaintenanceToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DatabaseMaintenanceToolStripMenuItem.Text = "Database Maintenance"
        '
        'RepairDatabaseToolStripMenuItem
        '
        Me.RepairDatabaseToolStripMenuItem.Image = CType(resources.GetObject("RepairDatabaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RepairDatabaseToolStripMenuItem.Name = "RepairDatabaseToolStripMenuItem"
        Me.RepairDatabaseToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RepairDatabaseToolStripMenuItem.Text = "&Repair && Compact Database"
        '
        'ArchivePreviousYearToolStripMenuItem
        '
        Me.ArchivePreviousYearToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TenantsToolStripMenuItem3, Me.PreviousYearToolStripMenuItem1})
        Me.ArchivePreviousYearToolStripMenuItem.Name = "ArchivePreviousYearToolStripMenuItem"
        Me.ArchivePreviousYearToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ArchivePreviousYearToolStripMenuItem.Text = "Retrieve..."
        '
        'TenantsToolStripMenuItem3
        '
        Me.TenantsToolStripMenuItem3.Name = "TenantsToolStripMenuItem3"
        Me.TenantsToolStripMenuItem3.Size = New System.Drawing.Size(222, 22)
        Me.TenantsToolStripMenuItem3.Text = "Inactive &Tenants"
        '
        'PreviousYearToolStripMenuItem1
        '
        Me.PreviousYearToolStripMenuItem1.Name = "PreviousYearToolStripMenuItem1"
        Me.PreviousYearToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.PreviousYearToolStripMenuItem1.Text = "&Previous Year's Transactions"
        '
        'ShowDatabaseUsersToolStripMenuItem
        '
        Me.ShowDatabaseUsersToolStripMenuItem.Name = "ShowDatabaseUsersToolStripMenuItem"
        Me.ShowDatabaseUsersToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ShowDatabaseUsersToolStripMenuItem.Text = "Show &Database Users"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(217, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = CType(resources.GetObject("OptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.OptionsToolStripMenuItem.Text = "&Preferences"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripSeparator6, Me.InfoPanelToolStripMenuItem})
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.WindowsToolStripMenuItem.Text = "&Windows"
        '
        'ToolbarToolStripMenuItem
        '
        Me.ToolbarToolStripMenuItem.Checked = True
        Me.ToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        Me.ToolbarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ToolbarToolStripMenuItem.Text = "Toolbar"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowMainLabelsToolStripMenuItem, Me.ShowLabelsToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(150, 22)
        Me.ToolStripMenuItem4.Text = "Button Labels"
        '
        'ShowMainLabelsToolStripMenuItem
        '
        Me.ShowMainLabelsToolStripMenuItem.Checked = True
        Me.ShowMainLabelsToolStripMenuItem.CheckOnClick = True
        Me.ShowMainLabelsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowMainLabelsToolStripMenuItem.Name = "ShowMainLabelsToolStripMenuItem"
        Me.ShowMainLabelsToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShowMainLabelsToolStripMenuItem.Text = "Show on Main Toobar"
        '
        'ShowLabelsToolStripMenuItem
        '
        Me.ShowLabelsToolStripMenuItem.Checked = True
        Me.ShowLabelsToolStripMenuItem.CheckOnClick = True
        Me.ShowLabelsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowLabelsToolStripMenuItem.Name = "ShowLabelsToolStripMenuItem"
        Me.ShowLabelsToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShowLabelsToolStripMenuItem.Text = "Show on Other Toolbars"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(147, 6)
        '
        'InfoPanelToolStripMenuItem
        '
        Me.InfoPanelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.DockRightToolStripMenuItem})
        Me.InfoPanelToolStripMenuItem.Name = "InfoPanelToolStripMenuItem"
        Me.InfoPanelToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.InfoPanelToolStripMenuItem.Text = "Tickler Panel"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ShowToolStripMenuItem.Text = "Hide"
        '
        'DockRightToolStripMenuItem
        '
        Me.DockRightToolStripMenuItem.Name = "DockRightToolStripMenuItem"
        Me.DockRightToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.DockRightToolStripMenuItem.Text = "Dock Left"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator20, Me.CheckForUpdatesToolStripMenuItem, Me.UpdateHistoryToolStripMenuItem, Me.ToolStripSeparator28, Me.ErrorLogToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.ContactSupportToolStripMenuItem, Me.ToolStripMenuItem8, Me.GettingStartedWithBRIDEVIK10ToolStripMenuItem, Me.MakingTheMostOfBRIDEVIK10ToolStripMenuItem, Me.MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem, Me.UsersGuideToolStripMenuItem, Me.ToolStripSeparator26, Me.AboutBRIDEVIKToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(257, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for &Updates"
        '
        'UpdateHistoryToolStripMenuItem
        '
        Me.UpdateHistoryToolStripMenuItem.Name = "UpdateHistoryToolStripMenuItem"
        Me.UpdateHistoryToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.UpdateHistoryToolStripMenuItem.Text = "Update &History"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(257, 6)
        '
        'ErrorLogToolStripMenuItem
        '
        Me.ErrorLogToolStripMenuItem.Name = "ErrorLogToolStripMenuItem"
        Me.ErrorLogToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ErrorLogToolStripMenuItem.Text = "Error Log"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.WebsiteToolStripMenuItem.Text = "&Forums"
        '
        'ContactSupportToolStripMenuItem
        '
        Me.ContactSupportToolStripMenuItem.Name = "ContactSupportToolStripMenuItem"
        Me.ContactSupportToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ContactSupportToolStripMenuItem.Text = "Su&pport"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(257, 6)
        '
        'GettingStartedWithBRIDEVIK10ToolStripMenuItem
        '
        Me.GettingStartedWithBRIDEVIK10ToolStripMenuItem.Name = "GettingStartedWithBRIDEVIK10ToolStripMenuItem"
        Me.GettingStartedWithBRIDEVIK10ToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.GettingStartedWithBRIDEVIK10ToolStripMenuItem.Text = "Getting Started with BRIDEVIK &10"
        '
        'MakingTheMostOfBRIDEVIK10ToolStripMenuItem
        '
        Me.MakingTheMostOfBRIDEVIK10ToolStripMenuItem.Name = "MakingTheMostOfBRIDEVIK10ToolStripMenuItem"
        Me.MakingTheMostOfBRIDEVIK10ToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.MakingTheMostOfBRIDEVIK10ToolStripMenuItem.Text = "Making the Most of &Your Trial"
        '
        'MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem
        '
        Me.MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem.Name = "MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem"
        Me.MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem.Text = "Making the Transition from BRIDEVIK 200&7"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.UsersGuideToolStripMenuItem.Text = "&User's Guide"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(257, 6)
        '
        'AboutBRIDEVIKToolStripMenuItem
        '
        Me.AboutBRIDEVIKToolStripMenuItem.Name = "AboutBRIDEVIKToolStripMenuItem"
        Me.AboutBRIDEVIKToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AboutBRIDEVIKToolStripMenuItem.Text = "&About BRIDEVIK"
        '
        'DatabaseSampleMDBToolStripMenuItem
        '
        Me.DatabaseSampleMDBToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.DatabaseSampleMDBToolStripMenuItem.Name = "DatabaseSampleMDBToolStripMenuItem"
        Me.DatabaseSampleMDBToolStripMenuItem.Size = New System.Drawing.Size(12, 20)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AccountingToolStripMenuItem, Me.PayablesToolStripMenuItem, Me.ReceivablesToolStripMenuItem, Me.JournalToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.DatabaseSampleMDBToolStripMenuItem, Me.DatabasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.WindowsToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AccountingToolStripMenuItem
        '
        Me.AccountingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralLedgerToolStripMenuItem, Me.ClosePreviousFiscalYearToolStripMenuItem, Me.ToolStripSeparator19, Me.BankReconciliationToolStripMenuItem, Me.CheckMaintenanceToolStripMenuItem, Me.DepositsToolStripMenuItem, Me.ToolStripSeparator16, Me.JournalEntriesToolStripMenuItem, Me.BatchJournalEntriesToolStripMenuItem, Me.EditOrDeleteJournalEntriesToolStripMenuItem, Me.ToolStripSeparator13, Me.NewRecurringJournalEntryToolStripMenuItem, Me.EditOrDeleteRecurringJournalEntriesToolStripMenuItem, Me.ToolStripSeparator23, Me.PostJournalEntriesToolStripMenuItem, Me.PostRecurringJournalEntriesToolStripMenuItem, Me.ToolStripSeparator15, Me.GeneralLedgerReportToolStripMenuItem, Me.JournalReportsToolStripMenuItem})
        Me.AccountingToolStripMenuItem.Name = "AccountingToolStripMenuItem"
        Me.AccountingToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.AccountingToolStripMenuItem.Text = "&Accounting"
        '
        'GeneralLedgerToolStripMenuItem
        '
        Me.GeneralLedgerToolStripMenuItem.Image = CType(resources.GetObject("GeneralLedgerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GeneralLedgerToolStripMenuItem.Name = "GeneralLedgerToolStripMenuItem"
        Me.GeneralLedgerToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.GeneralLedgerToolStripMenuItem.Text = "Chart of &Accounts"
        '
        'ClosePreviousFiscalYearToolStripMenuItem
        '
        Me.ClosePreviousFiscalYearToolStripMenuItem.Name = "ClosePreviousFiscalYearToolStripMenuItem"
        Me.ClosePreviousFiscalYearToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.ClosePreviousFiscalYearToolStripMenuItem.Text = "Close Previous &Fiscal Year"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(270, 6)
        '
        'BankReconciliationToolStripMenuItem
        '
        Me.BankReconciliationToolStripMenuItem.Name = "BankReconciliationToolStripMenuItem"
        Me.BankReconciliationToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.BankReconciliationToolStripMenuItem.Text = "&Bank Reconciliation"
        '
        'CheckMaintenanceToolStripMenuItem
        '
        Me.CheckMaintenanceToolStripMenuItem.Name = "CheckMaintenanceToolStripMenuItem"
        Me.CheckMaintenanceToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.CheckMaintenanceToolStripMenuItem.Text = "&Check Journal Maintenance"
        '
        'DepositsToolStripMenuItem
        '
        Me.DepositsToolStripMenuItem.Name = "DepositsToolStripMenuItem"
        Me.DepositsToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.DepositsToolStripMenuItem.Text = "&Deposits"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(270, 6)
        '
        'JournalEntriesToolStripMenuItem
        '
        Me.JournalEntriesToolStripMenuItem.Name = "JournalEntriesToolStripMenuItem"
        Me.JournalEntriesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.JournalEntriesToolStripMenuItem.Text = "New &Journal Entries"
        '
        'BatchJournalEntriesToolStripMenuItem
        '
        Me.BatchJournalEntriesToolStripMenuItem.Name = "BatchJournalEntriesToolStripMenuItem"
        Me.BatchJournalEntriesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.BatchJournalEntriesToolStripMenuItem.Text = "Batch J&ournal Entries"
        '
        'EditOrDeleteJournalEntriesToolStripMenuItem
        '
        Me.EditOrDeleteJournalEntriesToolStripMenuItem.Name = "EditOrDeleteJournalEntriesToolStripMenuItem"
        Me.EditOrDeleteJournalEntriesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.EditOrDeleteJournalEntriesToolStripMenuItem.Text = "&Edit or Delete Journal Entries"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(270, 6)
        '
        'NewRecurringJournalEntryToolStripMenuItem
        '
        Me.NewRecurringJournalEntryToolStripMenuItem.Name = "NewRecurringJournalEntryToolStripMenuItem"
        Me.NewRecurringJournalEntryToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.NewRecurringJournalEntryToolStripMenuItem.Text = "New &Recurring Journal Entry"
        '
        'EditOrDeleteRecurringJournalEntriesToolStripMenuItem
        '
        Me.EditOrDeleteRecurringJournalEntriesToolStripMenuItem.Name = "EditOrDeleteRecurringJournalEntriesToolStripMenuItem"
        Me.EditOrDeleteRecurringJournalEntriesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.EditOrDeleteRecurringJournalEntriesToolStripMenuItem.Text = "Edi&t or Delete Recurring Journal Entries"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(270, 6)
        '
        'PostJournalEntriesToolStripMenuItem
        '
        Me.PostJournalEntriesToolStripMenuItem.Name = "PostJournalEntriesToolStripMenuItem"
        Me.PostJournalEntriesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.PostJournalEntriesToolStripMenuItem.Text = "&Post Journal Entries"
        '
        'PostRecurringJournalEntriesToolStripMenuItem
        '
        Me.PostRecurringJournalEntriesToolStripMenuItem.Name = "PostRecurringJournalEntriesToolStripMenuItem"
        Me.PostRecurringJournalEntriesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.PostRecurringJournalEntriesToolStripMenuItem.Text = "Po&st Recurring Journal Entries"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(270, 6)
        '
        'GeneralLedgerReportToolStripMenuItem
        '
        Me.GeneralLedgerReportToolStripMenuItem.Name = "GeneralLedgerReportToolStripMenuItem"
        Me.GeneralLedgerReportToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.GeneralLedgerReportToolStripMenuItem.Text = "&General Ledger Report"
        '
        'JournalReportsToolStripMenuItem
        '
        Me.JournalReportsToolStripMenuItem.Image = CType(resources.GetObject("JournalReportsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JournalReportsToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.JournalReportsToolStripMenuItem.Name = "JournalReportsToolStripMenuItem"
        Me.JournalReportsToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.JournalReportsToolStripMenuItem.Text = "Journal Rep&orts"
        '
        'ReceivablesToolStripMenuItem
        '
        Me.ReceivablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.editdeletereceipts, Me.MiscellaneousPaymentsToolStripMenuItem, Me.ShortTermReceiptsToolStripMenuItem, Me.ReceiveTenantPaymentToolStripMenuItem, Me.ToolStripMenuItem6, Me.ToolStripSeparator7, Me.ToolStripMenuItem3, Me.CreateLateChargesToolStripMenuItem, Me.GenerateMonthlyChargesToolStripMenuItem, Me.MassOneTimeChareOrCreditToolStripMenuItem, Me.OneTToolStripMenuItem, Me.ToolStripSeparator18, Me.PostReceivablesToolStripMenuItem, Me.PostChargesAndCreditsToolStripMenuItem, Me.PostDirectDepositsToolStripMenuItem, Me.ToolStripSeparator21, Me.ChargeReportsToolStripMenuItem, Me.ReceivableReportsToolStripMenuItem})
        Me.ReceivablesToolStripMenuItem.Name = "ReceivablesToolStripMenuItem"
        Me.ReceivablesToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.ReceivablesToolStripMenuItem.Text = "&Receivables"
        '
        'editdeletereceipts
        '
        Me.editdeletereceipts.Name = "editdeletereceipts"
        Me.editdeletereceipts.Size = New System.Drawing.Size(252, 22)
        Me.editdeletereceipts.Text = "Edit, NSF or Reverse &Receipts"
        '
        'MiscellaneousPaymentsToolStripMenuItem
        '
        Me.MiscellaneousPaymentsToolStripMenuItem.Name = "MiscellaneousPaymentsToolStripMenuItem"
        Me.MiscellaneousPaymentsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.MiscellaneousPaymentsToolStripMenuItem.Text = "New &Miscellaneous Receipts"
        '
        'ShortTermReceiptsToolStripMenuItem
        '
        Me.ShortTermReceiptsToolStripMenuItem.Name = "ShortTermReceiptsToolStripMenuItem"
        Me.ShortTermReceiptsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.ShortTermReceiptsToolStripMenuItem.Text = "New  &Short-Term Receipts"
        '
        'ReceiveTenantPaymentToolStripMenuItem
        '
        Me.ReceiveTenantPaymentToolStripMenuItem.Image = CType(resources.GetObject("ReceiveTenantPaymentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReceiveTenantPaymentToolStripMenuItem.Name = "ReceiveTenantPaymentToolStripMenuItem"
        Me.ReceiveTenantPaymentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReceiveTenantPaymentToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.ReceiveTenantPaymentToolStripMenuItem.Text = "New &Tenant Receipts"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(252, 22)
        Me.ToolStripMenuItem6.Text = "New &Vendor Refund or Credit"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(249, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(252, 22)
        Me.ToolStripMenuItem3.Text = "Edit or Reverse &Charges or Credits"
        '
        'CreateLateChargesToolStripMenuItem
        '
        Me.CreateLateChargesToolStripMenuItem.Name = "CreateLateChargesToolStripMenuItem"
        Me.CreateLateChargesToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.CreateLateChargesToolStripMenuItem.Text = "Create &Late Charges"
        '
        'GenerateMonthlyChargesToolStripMenuItem
        '
        Me.GenerateMonthlyChargesToolStripMenuItem.Name = "GenerateMonthlyChargesToolStripMenuItem"
        Me.GenerateMonthlyChargesToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.GenerateMonthlyChargesToolStripMenuItem.Text = "Manage &Recurring (Rent) Charges"
        '
        'MassOneTimeChareOrCreditToolStripMenuItem
        '
        Me.MassOneTimeChareOrCreditToolStripMenuItem.Name = "MassOneTimeChareOrCreditToolStripMenuItem"
        Me.MassOneTimeChareOrCreditToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.MassOneTimeChareOrCreditToolStripMenuItem.Text = "&Mass One-Time Charge or Credit"
        '
        'OneTToolStripMenuItem
        '
        Me.OneTToolStripMenuItem.Name = "OneTToolStripMenuItem"
        Me.OneTToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.OneTToolStripMenuItem.Text = "New &One-Time Charge or Credits"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(249, 6)
        '
        'PostReceivablesToolStripMenuItem
        '
        Me.PostReceivablesToolStripMenuItem.Name = "PostReceivablesToolStripMenuItem"
        Me.PostReceivablesToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.PostReceivablesToolStripMenuItem.Text = "&Post Receipts"
        '
        'PostChargesAndCreditsToolStripMenuItem
        '
        Me.PostChargesAndCreditsToolStripMenuItem.Name = "PostChargesAndCreditsToolStripMenuItem"
        Me.PostChargesAndCreditsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.PostChargesAndCreditsToolStripMenuItem.Text = "Post Char&ges and Credits"
        '
        'PostDirectDepositsToolStripMenuItem
        '
        Me.PostDirectDepositsToolStripMenuItem.Enabled = False
        Me.PostDirectDepositsToolStripMenuItem.Name = "PostDirectDepositsToolStripMenuItem"
        Me.PostDirectDepositsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.PostDirectDepositsToolStripMenuItem.Text = "Post &Direct Deposits"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(249, 6)
        '
        'ChargeReportsToolStripMenuItem
        '
        Me.ChargeReportsToolStripMenuItem.Image = CType(resources.GetObject("ChargeReportsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChargeReportsToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ChargeReportsToolStripMenuItem.Name = "ChargeReportsToolStripMenuItem"
        Me.ChargeReportsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.ChargeReportsToolStripMenuItem.Text = "Ch&arge Reports"
        '
        'ReceivableReportsToolStripMenuItem
        '
        Me.ReceivableReportsToolStripMenuItem.Image = CType(resources.GetObject("ReceivableReportsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReceivableReportsToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ReceivableReportsToolStripMenuItem.Name = "ReceivableReportsToolStripMenuItem"
        Me.ReceivableReportsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.ReceivableReportsToolStripMenuItem.Text = "Recei&vable Reports"
        '
        'DatabasToolStripMenuItem
        '
        Me.DatabasToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.DatabasToolStripMenuItem.Name = "DatabasToolStripMenuItem"
        Me.DatabasToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.DatabasToolStripMenuItem.Text = "Database:"
        Me.DatabasToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmMain.htm#frmMain_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCheckbook, Me.btnProperty, Me.btnUnit, Me.ToolStripSeparator1, Me.btnTenant, Me.MoveIn, Me.MoveOut, Me.btnReceipt, Me.ToolStripSeparator2, Me.btnAccount, Me.btnVendor, Me.btnCheck, Me.ToolStripSeparator3, Me.btnReport})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(992, 46)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnCheckbook
        '
        Me.btnCheckbook.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckbook.Image = CType(resources.GetObject("btnCheckbook.Image"), System.Drawing.Image)
        Me.btnCheckbook.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCheckbook.Name = "btnCheckbook"
        Me.btnCheckbook.Size = New System.Drawing.Size(70, 43)
        Me.btnCheckbook.Text = "Checkbooks"
        Me.btnCheckbook.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnProperty
        '
        Me.btnProperty.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProperty.Image = CType(resources.GetObject("btnProperty.Image"), System.Drawing.Image)
        Me.btnProperty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnProperty.Name = "btnProperty"
        Me.btnProperty.Size = New System.Drawing.Size(60, 43)
        Me.btnProperty.Text = "Properties"
        Me.btnProperty.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnUnit
        '
        Me.btnUnit.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnUnit.Image = CType(resources.GetObject("btnUnit.Image"), System.Drawing.Image)
        Me.btnUnit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUnit.Name = "btnUnit"
        Me.btnUnit.Size = New System.Drawing.Size(35, 43)
        Me.btnUnit.Text = "Units"
        Me.btnUnit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 46)
        '
        'btnTenant
        '
        Me.btnTenant.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnTenant.Image = CType(resources.GetObject("btnTenant.Image"), System.Drawing.Image)
        Me.btnTenant.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTenant.Name = "btnTenant"
        Me.btnTenant.Size = New System.Drawing.Size(50, 43)
        Me.btnTenant.Text = "Tenants"
        Me.btnTenant.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MoveIn
        '
        Me.MoveIn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MoveIn.Image = CType(resources.GetObject("MoveIn.Image"), System.Drawing.Image)
        Me.MoveIn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MoveIn.Name = "MoveIn"
        Me.MoveIn.Size = New System.Drawing.Size(48, 43)
        Me.MoveIn.Text = "Move In"
        Me.MoveIn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MoveOut
        '
        Me.MoveOut.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MoveOut.Image = CType(resources.GetObject("MoveOut.Image"), System.Drawing.Image)
        Me.MoveOut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MoveOut.Name = "MoveOut"
        Me.MoveOut.Size = New System.Drawing.Size(57, 43)
        Me.MoveOut.Text = "Move Out"
        Me.MoveOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnReceipt
        '
        Me.btnReceipt.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnReceipt.Image = CType(resources.GetObject("btnReceipt.Image"), System.Drawing.Image)
        Me.btnReceipt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReceipt.Name = "btnReceipt"
        Me.btnReceipt.Size = New System.Drawing.Size(53, 43)
        Me.btnReceipt.Text = "Receipts"
        Me.btnReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 46)
        '
        'btnAccount
        '
        Me.btnAccount.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnAccount.Image = CType(resources.GetObject("btnAccount.Image"), System.Drawing.Image)
        Me.btnAccount.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(58, 43)
        Me.btnAccount.Text = "Accounts"
        Me.btnAccount.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnVendor
        '
        Me.btnVendor.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnVendor.Image = CType(resources.GetObject("btnVendor.Image"), System.Drawing.Image)
        Me.btnVendor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(53, 43)
        Me.btnVendor.Text = "Vendors"
        Me.btnVendor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnCheck
        '
        Me.btnCheck.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(47, 43)
        Me.btnCheck.Text = "Checks"
        Me.btnCheck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 46)
        '
        'btnReport
        '
        Me.btnReport.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnReport.Image = CType(resources.GetObject("btnReport.Image"), System.Drawing.Image)
        Me.btnReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(49, 43)
        Me.btnReport.Text = "Reports"
        Me.btnReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolStripDropDown1
        '
        Me.ToolStripDropDown1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStripDropDown1.Name = "ToolStripDropDown1"
        Me.ToolStripDropDown1.Size = New System.Drawing.Size(2, 4)
        '
        'ToolStripDropDownMenu1
        '
        Me.ToolStripDropDownMenu1.Name = "ToolStripDropDownMenu1"
        Me.ToolStripDropDownMenu1.Size = New System.Drawing.Size(61, 4)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300000
        '
        'StatusStrip1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.StatusStrip1, "2008Prototype_Form_frmMain.htm#frmMain_StatusStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.StatusStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.progressbar, Me.lblstatus, Me.lblLogin})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 535)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 25)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.StatusStrip1, True)
        Me.StatusStrip1.Size = New System.Drawing.Size(992, 25)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'progressbar
        '
        Me.progressbar.Name = "progressbar"
        Me.progressbar.Size = New System.Drawing.Size(300, 19)
        Me.progressbar.Visible = False
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = False
        Me.lblstatus.BackColor = System.Drawing.Color.Transparent
        Me.lblstatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.lblstatus.Size = New System.Drawing.Size(476, 20)
        Me.lblstatus.Text = "Status"
        Me.lblstatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblstatus.Visible = False
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = False
        Me.lblLogin.BackColor = System.Drawing.Color.Transparent
        Me.lblLogin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.lblLogin.Size = New System.Drawing.Size(977, 20)
        Me.lblLogin.Spring = True
        Me.lblLogin.Text = "Login: "
        Me.lblLogin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTickler
        '
        Me.pnlTickler.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlTickler.BackgroundImage = My.Resources.Resources.backgrounda
        Me.pnlTickler.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTickler.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlTickler.Controls.Add(Me.SplitContainer2)
        Me.pnlTickler.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlTickler, "2008Prototype_Form_frmMain.htm#frmMain_pnlTickler")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlTickler, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlTickler.Location = New System.Drawing.Point(744, 70)
        Me.pnlTickler.Name = "pnlTickler"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlTickler, True)
        Me.pnlTickler.Size = New System.Drawing.Size(248, 465)
        Me.pnlTickler.TabIndex = 15
        Me.pnlTickler.Visible = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SplitContainer2.BackgroundImage = My.Resources.Resources.backgrounda
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmMain.htm#frmMain_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmMain.htm#frmMain_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.WebBrowser1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmMain.htm#frmMain_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(244, 461)
        Me.SplitContainer2.SplitterDistance = 388
        Me.SplitContainer2.TabIndex = 19
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.WebBrowser1, "2008Prototype_Form_frmMain.htm#frmMain_WebBrowser1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WebBrowser1, System.Windows.Forms.HelpNavigator.Topic)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 20)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.CNetHelpProvider.SetShowHelp(Me.WebBrowser1, True)
        Me.WebBrowser1.Size = New System.Drawing.Size(244, 49)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.vendor-site.example/bridevik10/tips.htm", System.UriKind.Absolute)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmMain.htm#frmMain_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(244, 20)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Tips"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckPrintDialog
        '
        Me.CheckPrintDialog.UseEXDialog = True
        '
        'lblNAG
        '
        Me.lblNAG.BackColor = System.Drawing.Color.Gold
        Me.lblNAG.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblNAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblNAG, "2008Prototype_Form_frmMain.htm#frmMain_lblNAG")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblNAG, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblNAG.Location = New System.Drawing.Point(0, 511)
        Me.lblNAG.Name = "lblNAG"
        Me.CNetHelpProvider.SetShowHelp(Me.lblNAG, True)
        Me.lblNAG.Size = New System.Drawing.Size(744, 24)
        Me.lblNAG.TabIndex = 19
        Me.lblNAG.Text = "Beta Edition: for Testing Only.  Use at your own risk."
        Me.lblNAG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNAG.Visible = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'CheckBookBindingSource
        '
        Me.CheckBookBindingSource.DataMember = "CheckBook"
        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBookTableAdapter
        '
        Me.CheckBookTableAdapter.ClearBeforeFill = True
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'dbDefaultBindingSource
        '
        Me.dbDefaultBindingSource.DataMember = "dbDefault"
        Me.dbDefaultBindingSource.DataSource = Me._2008dataDataSet
        '
        'dbDefaultTableAdapter
        '
        Me.dbDefaultTableAdapter.ClearBeforeFill = True
        '
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'UnitBindingSource
        '
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me._2008dataDataSet
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'TicklerTableAdapter
        '
        Me.TicklerTableAdapter.ClearBeforeFill = True
        '
        'ReporPrintDialog
        '
        Me.ReporPrintDialog.UseEXDialog = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "background11.jpg")
        Me.ImageList3.Images.SetKeyName(1, "gray.jpg")
        Me.ImageList3.Images.SetKeyName(2, "background2007.jpg")
        Me.ImageList3.Images.SetKeyName(3, "background.jpg")
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 560)
        Me.Controls.Add(Me.lblNAG)
        Me.Controls.Add(Me.pnlTickler)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmMain.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Investment Property Manager 10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.gdticklers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicklerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicklersDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetail.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlTickler.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.CheckBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbDefaultBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
