<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each WithEvents field below lets a handler with a Handles clause attach to whatever control
    ''' the field holds; assigning a new control to the field moves the handler to it, and assigning
    ''' Nothing detaches it.
    ''' </summary>
    Friend WithEvents AchiveTenants As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClosePreviousFiscalYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Completed, Time, Date_Event and Title are column objects separate from the similarly named
    ''' CompletedDataGridViewCheckBoxColumn, TimeDataGridViewTextBoxColumn and
    ''' TitleDataGridViewTextBoxColumn fields further down. Changing one column's settings leaves
    ''' its namesake unchanged.
    ''' </summary>
    Friend WithEvents Completed As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date_Event As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateCreatedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateEventDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AssignedtoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActivityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriorityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastUpdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' UseBanner, SpecificTime and Completed are the only checkbox columns in this group, so their
    ''' cells show a tick box instead of text; the other columns here are text columns.
    ''' </summary>
    Friend WithEvents UseBannerDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecificTimeDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AlarmTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompletedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ArchivePreviousYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' UsersBindingSource and UsersTableAdapter are separate objects. A BindingSource holds no rows
    ''' until it is given a data source, and the adapter, from the typed dataset's adapter
    ''' namespace, is what moves rows between a table and the database.
    ''' </summary>
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents CreateLateChargesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' OpenFileDialog2 keeps its own settings and last chosen file. It returns a path only when its
    ''' dialog is shown and confirmed.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' btnTips is a ToolStripButton, not a ToolStripMenuItem, so it is a toolbar button rather than
    ''' an entry in a drop-down menu.
    ''' </summary>
    Friend WithEvents btnTips As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MassMaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PreviousYearToolStripMenuItem and PreviousYearToolStripMenuItem1, like
    ''' TenantsToolStripMenuItem1 and TenantsToolStripMenuItem3, are distinct items whose numeric
    ''' suffixes only keep the field names unique. Renaming one does not affect the other.
    ''' </summary>
    Friend WithEvents PreviousYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousYearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintChecksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostDisbursementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantLookupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetUpChecksFromTemplatesPermanentChecksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PostDirectDepositsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowDatabaseUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ReporPrintDialog and ReportPageSetupDialog are independent dialogs. A printer or page choice
    ''' made in one reaches the other only if code copies it across.
    ''' </summary>
    Friend WithEvents ReporPrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents ReportPageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PostMiscD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckbooksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckMaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeSelectionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' HelpProvider1 and CNetHelpProvider each keep their own per-control help settings. A help
    ''' string set for a control on one provider cannot be read back through the other.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents BatchJournalEntriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralLedgerReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MassOneTimeChareOrCreditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ImageList3 holds images by index and key; a control that uses it shows whichever image sits
    ''' at the index or key it asks for.
    ''' </summary>
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents MakingTheMostOfBRIDEVIK10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakingTheTransitionFromBRIDEVIK2007ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem8 is declared as a ToolStripSeparator despite its name. Menu code should
    ''' treat it as a divider line, not as a selectable command.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GettingStartedWithBRIDEVIK10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabaseMaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' bDateChanging is a plain Public Boolean rather than a WithEvents control, so it starts as
    ''' False and raises no events. Any code holding a reference to the form can read or set it.
    ''' </summary>
    Public bDateChanging As Boolean
End Class
