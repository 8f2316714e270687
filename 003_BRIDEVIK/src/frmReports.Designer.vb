Partial Class frmReports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReports))
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bank Reconciliation Summary")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chart of Accounts")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Consolidated Account Balance")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Consolidated Account Journal")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Consolidated Cash Journal")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Ledger")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("List Journals")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Accounting", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ad Hoc")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Custom Reports")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Balance Sheet")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Budgeting")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cash Flow Statement")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ledger Budget Figures")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ledger History Figures")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Potential Income Profit and Loss")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Operating Statement")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trial Balance")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Twelve Month Profit and Loss")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Financial", New System.Windows.Forms.TreeNode() {TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Favorite Reports")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Disbursements ")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Disbursements to be Posted")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Checks by Number")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Check Templates (Permanent Checks)")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Checks to be Printed")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Checks to be Posted")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print Checks")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unreconciled Checks")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Voided and Deleted Checks")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payables", New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32})
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Comments")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Future Vacancies")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Income Per Unit")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insurance")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Management Fees")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Owner Directory")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Owner List")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Owner Labels")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Owners Profit Report")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Owner 1099")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Property List")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vacancy Loss")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vacant Units")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unit List")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unit Maintenance")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Properties", New System.Windows.Forms.TreeNode() {TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aged Accounts Receivable")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Charges")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Receipts")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Charges by Account")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Charges to be Posted")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deposit Slips")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NSF/Reversed Receipts")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("One Time Charges")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Receipt")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Receipts Breakdown")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Receipts to be Posted")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Receivables", New System.Windows.Forms.TreeNode() {TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60})
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Alerts")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billing")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billing Register")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billing Summary")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Comments")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Coupon Books")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delinquent Tenants")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Details")
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Directory")
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insurance")
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lease Expiration")
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Occupant Status")
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rent Detail")
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rent Increases")
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rent Recap")
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rent Roll")
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rent Summary")
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Security Deposits")
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tenant Labels")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tenant Ledger")
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tenant List")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tracking Details")
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tracking History")
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tracking Summary")
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unit/Tenant CAM Detail")
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unit/Tenant CAM Summary")
        Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tenants", New System.Windows.Forms.TreeNode() {TreeNode62, TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69, TreeNode70, TreeNode71, TreeNode72, TreeNode73, TreeNode74, TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83, TreeNode84, TreeNode85, TreeNode86, TreeNode87})
        Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ticklers")
        Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor 1099")
        Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor 1099 Summary")
        Dim TreeNode92 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Insurance")
        Dim TreeNode93 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Labels")
        Dim TreeNode94 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Ledger ")
        Dim TreeNode95 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor List")
        Dim TreeNode96 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendors", New System.Windows.Forms.TreeNode() {TreeNode90, TreeNode91, TreeNode92, TreeNode93, TreeNode94, TreeNode95})
        Dim TreeNode97 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Order Form")
        Dim TreeNode98 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Order Status")
        Dim TreeNode99 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Order Summary")
        Dim TreeNode100 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Orders", New System.Windows.Forms.TreeNode() {TreeNode97, TreeNode98, TreeNode99})
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.pnlFavorites = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtDescription2 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtGroup2 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtReportName2 = New System.Windows.Forms.TextBox
        Me.btnAddToGroup2 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ReportNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.btnDown1 = New System.Windows.Forms.ToolStripButton
        Me.btnUp1 = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteReport2 = New System.Windows.Forms.ToolStripButton
        Me.ReportsDataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button7 = New System.Windows.Forms.Button
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.btnDeleteGroup2 = New System.Windows.Forms.ToolStripButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.UsrPropSelect1 = New BRIDEVIK.usrPropSelect
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblSql = New System.Windows.Forms.Label
        Me.cmbSortField = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbSortOrder = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSql = New System.Windows.Forms.Button
        Me.cmbLimits = New System.Windows.Forms.ComboBox
        Me.cmbTo = New System.Windows.Forms.ComboBox
        Me.lblOption1 = New System.Windows.Forms.Label
        Me.lblOption2 = New System.Windows.Forms.Label
        Me.cmbFrom = New System.Windows.Forms.ComboBox
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnAdHoc = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblExtra = New System.Windows.Forms.Label
        Me.cmbOpt5 = New System.Windows.Forms.ComboBox
        Me.lblOpt5 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ckConsolidate = New System.Windows.Forms.CheckBox
        Me.cmbOpt4 = New System.Windows.Forms.ComboBox
        Me.lblOpt4 = New System.Windows.Forms.Label
        Me.lblEnd = New System.Windows.Forms.Label
        Me.dtEnd = New System.Windows.Forms.DateTimePicker
        Me.lblStart = New System.Windows.Forms.Label
        Me.dtStart = New System.Windows.Forms.DateTimePicker
        Me.lblopt3 = New System.Windows.Forms.Label
        Me.cmbopt3 = New System.Windows.Forms.ComboBox
        Me.lblOpt1 = New System.Windows.Forms.Label
        Me.cmbOpt1 = New System.Windows.Forms.ComboBox
        Me.lblOpt2 = New System.Windows.Forms.Label
        Me.cmbOpt2 = New System.Windows.Forms.ComboBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button2 = New System.Windows.Forms.Button
        Me.ckSeparatePreview = New System.Windows.Forms.CheckBox
        Me.ckPageBreak = New System.Windows.Forms.CheckBox
        Me.lblinfo = New System.Windows.Forms.Label
        Me.lblReport = New System.Windows.Forms.Label
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.reportDocument1 = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.Owner_PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.Owner_PropertyTableAdapter
        Me.TenantBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
        Me.VendorBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_PropertyBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VIOLATIONSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VIOLATIONSTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VIOLATIONSTableAdapter
        Me.VIOLATIONSBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Me.ReceiptsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TChargeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
        Me.TChargeBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlbilling = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.rbFirstName = New System.Windows.Forms.RadioButton
        Me.rbLastname = New System.Windows.Forms.RadioButton
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.TenantTableAdapter1 = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.btnPrintFavorites = New System.Windows.Forms.Button
        Me.btnAddToGroup = New System.Windows.Forms.Button
        Me.btnCancelFavorites = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.gbPrint = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbPrint = New System.Windows.Forms.ComboBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.gbAdd = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtReportName = New System.Windows.Forms.TextBox
        Me.ReportsDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.btnDown = New System.Windows.Forms.ToolStripButton
        Me.btnUp = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteReport = New System.Windows.Forms.ToolStripButton
        Me.ReportsDataGridView = New System.Windows.Forms.DataGridView
        Me.Group = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.btnDeleteGroup = New System.Windows.Forms.ToolStripButton
        Me.ReportsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReportsTableAdapter
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.pnlFavorites.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.ReportsDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_PropertyBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VIOLATIONSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VIOLATIONSBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChargeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChargeBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlbilling.SuspendLayout()
        Me.gbPrint.SuspendLayout()
        Me.gbAdd.SuspendLayout()
        CType(Me.ReportsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.ReportsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TreeView1, "2008Prototype_Form_frmReports.htm#frmReports_TreeView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TreeView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode2.Name = "BankRec"
        TreeNode2.Text = "Bank Reconciliation Summary"
        TreeNode3.Name = "Node19"
        TreeNode3.Text = "Chart of Accounts"
        TreeNode4.Name = "Node24"
        TreeNode4.Text = "Consolidated Account Balance"
        TreeNode5.Name = "Node22"
        TreeNode5.Text = "Consolidated Account Journal"
        TreeNode6.Name = "ConsCash"
        TreeNode6.Text = "Consolidated Cash Journal"
        TreeNode7.Name = "GeneralLedger"
        TreeNode7.Text = "General Ledger"
        TreeNode8.Name = "ListJournals"
        TreeNode8.Text = "List Journals"
        TreeNode9.Name = "Accounting"
        TreeNode9.Text = "Accounting"
        TreeNode10.Name = "Adhoc"
        TreeNode10.Text = "Ad Hoc"
        TreeNode11.Name = "Custom"
        TreeNode11.Text = "Custom Reports"
        TreeNode12.Name = "Node12"
        TreeNode12.Text = "Balance Sheet"
        TreeNode13.Name = "Node17"
        TreeNode13.Text = "Budgeting"
        TreeNode14.Name = "Node13"
        TreeNode14.Text = "Cash Flow Statement"
        TreeNode15.Name = "Node18"
        TreeNode15.Text = "Ledger Budget Figures"
        TreeNode16.Name = "Node21"
        TreeNode16.Text = "Ledger History Figures"
        TreeNode17.Name = "Node15"
        TreeNode17.Text = "Potential Income Profit and Loss"
        TreeNode18.Name = "Node11"
        TreeNode18.Text = "Operating Statement"
        TreeNode19.Name = "Node16"
        TreeNode19.Text = "Trial Balance"
        TreeNode20.Name = "Node20"
        TreeNode20.Text = "Twelve Month Profit and Loss"
        TreeNode21.Name = "Financial"
        TreeNode21.Text = "Financial"
        TreeNode22.Name = "Favorites"
        TreeNode22.Text = "Favorite Reports"
        TreeNode23.Name = "Disbursements"
        TreeNode23.Text = "All Disbursements "
        TreeNode24.Name = "Node5"
        TreeNode24.Text = "Disbursements to be Posted"
        TreeNode25.Name = "Node9"
        TreeNode25.Text = "Checks by Number"
        TreeNode26.Name = "Node6"
        TreeNode26.Text = "Check Templates (Permanent Checks)"
        TreeNode27.Name = "Node7"
        TreeNode27.Text = "Checks to be Printed"
        TreeNode28.Name = "Node8"
        TreeNode28.Text = "Checks to be Posted"
        TreeNode29.Name = "Invoices"
        TreeNode29.Text = "Invoices"
        TreeNode30.Name = "PrintChecks"
        TreeNode30.Text = "Print Checks"
        TreeNode31.Name = "Unreconciled"
        TreeNode31.Text = "Unreconciled Checks"
        TreeNode32.Name = "VoidedChecks"
        TreeNode32.Text = "Voided and Deleted Checks"
        TreeNode33.Name = "Payables"
        TreeNode33.Text = "Payables"
        TreeNode34.Name = "Node0"
        TreeNode34.Text = "Comments"
        TreeNode35.Name = "futurevacancies"
        TreeNode35.Text = "Future Vacancies"
        TreeNode36.Name = "incomeperunit"
        TreeNode36.Text = "Income Per Unit"
        TreeNode37.Name = "PropInsurance"
        TreeNode37.Text = "Insurance"
        TreeNode38.Name = "Management"
        TreeNode38.Text = "Management Fees"
        TreeNode39.Name = "OwnerDirectory"
        TreeNode39.Text = "Owner Directory"
        TreeNode40.Name = "Ownerlist"
        TreeNode40.Text = "Owner List"
        TreeNode41.Name = "OwnerLabels"
        TreeNode41.Text = "Owner Labels"
        TreeNode42.Name = "Node37"
        TreeNode42.Text = "Owners Profit Report"
        TreeNode43.Name = "Node38"
        TreeNode43.Text = "Owner 1099"
        TreeNode44.Name = "propertylist"
        TreeNode44.Text = "Property List"
        TreeNode45.Name = "Node33"
        TreeNode45.Text = "Vacancy Loss"
        TreeNode46.Name = "vacantunits"
        TreeNode46.Text = "Vacant Units"
        TreeNode47.Name = "unitlist"
        TreeNode47.Text = "Unit List"
        TreeNode48.Name = "unitmaintenance"
        TreeNode48.Text = "Unit Maintenance"
        TreeNode49.Name = "Properties"
        TreeNode49.Text = "Properties"
        TreeNode50.Name = "Aged"
        TreeNode50.Text = "Aged Accounts Receivable"
        TreeNode51.Name = "AllCharges"
        TreeNode51.Text = "All Charges"
        TreeNode52.Name = "AllReceipts"
        TreeNode52.Text = "All Receipts"
        TreeNode53.Name = "ChargeAccounts"
        TreeNode53.Text = "Charges by Account"
        TreeNode54.Name = "ChargesToPost"
        TreeNode54.Text = "Charges to be Posted"
        TreeNode55.Name = "DepositSlips"
        TreeNode55.Text = "Deposit Slips"
        TreeNode56.Name = "NSFReceipts"
        TreeNode56.Text = "NSF/Reversed Receipts"
        TreeNode57.Name = "OneTimeCharges"
        TreeNode57.Text = "One Time Charges"
        TreeNode58.Name = "TenantReceipt"
        TreeNode58.Text = "Receipt"
        TreeNode59.Name = "ReceiptsBreakdown"
        TreeNode59.Text = "Receipts Breakdown"
        TreeNode60.Name = "Node41"
        TreeNode60.Text = "Receipts to be Posted"
        TreeNode61.Name = "Receivables"
        TreeNode61.Text = "Receivables"
        TreeNode62.Name = "Alerts"
        TreeNode62.Text = "Alerts"
        TreeNode63.Name = "Node56"
        TreeNode63.Text = "Billing"
        TreeNode64.Name = "Node58"
        TreeNode64.Text = "Billing Register"
        TreeNode65.Name = "BillingSummary"
        TreeNode65.Text = "Billing Summary"
        TreeNode66.Name = "Node1"
        TreeNode66.Text = "Comments"
        TreeNode67.Name = "Node57"
        TreeNode67.Text = "Coupon Books"
        TreeNode68.Name = "Delinquent"
        TreeNode68.Text = "Delinquent Tenants"
        TreeNode69.Name = "TenantDetails"
        TreeNode69.Text = "Details"
        TreeNode70.Name = "Directory"
        TreeNode70.Text = "Directory"
        TreeNode71.Name = "TenantInsurance"
        TreeNode71.Text = "Insurance"
        TreeNode72.Name = "LeaseExpiration"
        TreeNode72.Text = "Lease Expiration"
        TreeNode73.Name = "Node63"
        TreeNode73.Text = "Occupant Status"
        TreeNode74.Name = "Detail"
        TreeNode74.Text = "Rent Detail"
        TreeNode75.Name = "Increases"
        TreeNode75.Text = "Rent Increases"
        TreeNode76.Name = "Recap"
        TreeNode76.Text = "Rent Recap"
        TreeNode77.Name = "Roll"
        TreeNode77.Text = "Rent Roll"
        TreeNode78.Name = "Summary"
        TreeNode78.Text = "Rent Summary"
        TreeNode79.Name = "SecurityDeposits"
        TreeNode79.Text = "Security Deposits"
        TreeNode80.Name = "Tenant Labels"
        TreeNode80.Text = "Tenant Labels"
        TreeNode81.Name = "Tenant Ledger"
        TreeNode81.Text = "Tenant Ledger"
        TreeNode82.Name = "TenantList"
        TreeNode82.Text = "Tenant List"
        TreeNode83.Name = "TrackingDetails"
        TreeNode83.Text = "Tracking Details"
        TreeNode84.Name = "TrackingHistory"
        TreeNode84.Text = "Tracking History"
        TreeNode85.Name = "TrackingSummary"
        TreeNode85.Text = "Tracking Summary"
        TreeNode86.Name = "UnitCamDetail"
        TreeNode86.Text = "Unit/Tenant CAM Detail"
        TreeNode87.Name = "UnitCam"
        TreeNode87.Text = "Unit/Tenant CAM Summary"
        TreeNode88.Name = "Tenants"
        TreeNode88.Text = "Tenants"
        TreeNode89.Name = "Node26"
        TreeNode89.Text = "Ticklers"
        TreeNode90.Name = "Vendor1099"
        TreeNode90.Text = "Vendor 1099"
        TreeNode91.Name = "Vendor1099Summary"
        TreeNode91.Text = "Vendor 1099 Summary"
        TreeNode92.Name = "VendorIns"
        TreeNode92.Text = "Vendor Insurance"
        TreeNode93.Name = "VendorLabel"
        TreeNode93.Text = "Vendor Labels"
        TreeNode94.Name = "VendorLedger"
        TreeNode94.Text = "Vendor Ledger "
        TreeNode95.Name = "VendorList"
        TreeNode95.Text = "Vendor List"
        TreeNode96.Name = "Vendors"
        TreeNode96.Text = "Vendors"
        TreeNode97.Name = "Node69"
        TreeNode97.Text = "Work Order Form"
        TreeNode98.Name = "WOStatus"
        TreeNode98.Text = "Work Order Status"
        TreeNode99.Name = "WOSummary"
        TreeNode99.Text = "Work Order Summary"
        TreeNode100.Name = "Work Orders"
        TreeNode100.Text = "Work Orders"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode21, TreeNode22, TreeNode33, TreeNode49, TreeNode61, TreeNode88, TreeNode89, TreeNode96, TreeNode100})
        Me.CNetHelpProvider.SetShowHelp(Me.TreeView1, True)
        Me.TreeView1.Size = New System.Drawing.Size(250, 510)
        Me.TreeView1.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmReports.htm#frmReports_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmReports.htm#frmReports_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmReports.htm#frmReports_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(994, 510)
        Me.SplitContainer1.SplitterDistance = 250
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmReports.htm#frmReports_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.pnlFavorites)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblinfo)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblReport)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmReports.htm#frmReports_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.CrystalReportViewer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmReports.htm#frmReports_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(740, 510)
        Me.SplitContainer2.SplitterDistance = 317
        Me.SplitContainer2.TabIndex = 1
        '
        'pnlFavorites
        '
        Me.pnlFavorites.BackgroundImage = My.Resources.Resources.backgrounda
        Me.pnlFavorites.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlFavorites.Controls.Add(Me.GroupBox1)
        Me.pnlFavorites.Controls.Add(Me.GroupBox2)
        Me.pnlFavorites.Controls.Add(Me.DataGridView1)
        Me.pnlFavorites.Controls.Add(Me.ToolStrip3)
        Me.pnlFavorites.Controls.Add(Me.ReportsDataGridView2)
        Me.pnlFavorites.Controls.Add(Me.Button7)
        Me.pnlFavorites.Controls.Add(Me.ToolStrip4)
        Me.pnlFavorites.Controls.Add(Me.Label18)
        Me.pnlFavorites.Location = New System.Drawing.Point(0, -2000)
        Me.pnlFavorites.Name = "pnlFavorites"
        Me.pnlFavorites.Size = New System.Drawing.Size(303, 592)
        Me.pnlFavorites.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ListBox2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 390)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 74)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Print Favorite Reports"
        Me.GroupBox1.UseCompatibleTextRendering = True
        Me.GroupBox1.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmPost.htm#frmPost_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(112, 46)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(78, 23)
        Me.Button5.TabIndex = 40
        Me.Button5.Text = "&Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(25, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Send to:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"PDF", "Preview", "Printer"})
        Me.ComboBox1.Location = New System.Drawing.Point(73, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(215, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 1
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.IntegralHeight = False
        Me.ListBox2.Location = New System.Drawing.Point(12, 74)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(276, 56)
        Me.ListBox2.TabIndex = 0
        Me.ListBox2.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtDescription2)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtGroup2)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtReportName2)
        Me.GroupBox2.Controls.Add(Me.btnAddToGroup2)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(0, 298)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(303, 92)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Add Report"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(8, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Description:"
        '
        'txtDescription2
        '
        Me.txtDescription2.Location = New System.Drawing.Point(73, 66)
        Me.txtDescription2.MaxLength = 90
        Me.txtDescription2.Name = "txtDescription2"
        Me.txtDescription2.Size = New System.Drawing.Size(223, 20)
        Me.txtDescription2.TabIndex = 39
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(33, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Group:"
        '
        'txtGroup2
        '
        Me.txtGroup2.Location = New System.Drawing.Point(74, 41)
        Me.txtGroup2.MaxLength = 60
        Me.txtGroup2.Name = "txtGroup2"
        Me.txtGroup2.Size = New System.Drawing.Size(138, 20)
        Me.txtGroup2.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(30, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Report:"
        '
        'txtReportName2
        '
        Me.txtReportName2.Location = New System.Drawing.Point(73, 17)
        Me.txtReportName2.MaxLength = 60
        Me.txtReportName2.Name = "txtReportName2"
        Me.txtReportName2.ReadOnly = True
        Me.txtReportName2.Size = New System.Drawing.Size(223, 20)
        Me.txtReportName2.TabIndex = 35
        '
        'btnAddToGroup2
        '
        Me.btnAddToGroup2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnAddToGroup2, "2008Prototype_Form_frmPost.htm#frmPost_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnAddToGroup2, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnAddToGroup2.Location = New System.Drawing.Point(218, 39)
        Me.btnAddToGroup2.Name = "btnAddToGroup2"
        Me.CNetHelpProvider.SetShowHelp(Me.btnAddToGroup2, True)
        Me.btnAddToGroup2.Size = New System.Drawing.Size(78, 23)
        Me.btnAddToGroup2.TabIndex = 34
        Me.btnAddToGroup2.Text = "&Add to Group"
        Me.btnAddToGroup2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportNameDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.ReportsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView1.Location = New System.Drawing.Point(0, 179)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(303, 119)
        Me.DataGridView1.TabIndex = 31
        '
        'ReportNameDataGridViewTextBoxColumn
        '
        Me.ReportNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ReportNameDataGridViewTextBoxColumn.DataPropertyName = "ReportName"
        Me.ReportNameDataGridViewTextBoxColumn.HeaderText = "ReportName"
        Me.ReportNameDataGridViewTextBoxColumn.Name = "ReportNameDataGridViewTextBoxColumn"
        Me.ReportNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReportNameDataGridViewTextBoxColumn.Width = 92
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ReportsBindingSource
        '
        Me.ReportsBindingSource.DataMember = "Reports"
        Me.ReportsBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip3
        '
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.btnDown1, Me.btnUp1, Me.btnDeleteReport2})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 154)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(303, 25)
        Me.ToolStrip3.TabIndex = 35
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel3.Text = "Favorite Reports"
        '
        'btnDown1
        '
        Me.btnDown1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDown1.Image = CType(resources.GetObject("btnDown1.Image"), System.Drawing.Image)
        Me.btnDown1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDown1.Name = "btnDown1"
        Me.btnDown1.Size = New System.Drawing.Size(23, 22)
        Me.btnDown1.Text = "Down"
        Me.btnDown1.ToolTipText = "Move Report Down"
        '
        'btnUp1
        '
        Me.btnUp1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUp1.Image = CType(resources.GetObject("btnUp1.Image"), System.Drawing.Image)
        Me.btnUp1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUp1.Name = "btnUp1"
        Me.btnUp1.Size = New System.Drawing.Size(23, 22)
        Me.btnUp1.Text = "Up"
        Me.btnUp1.ToolTipText = "Move Report Up"
        '
        'btnDeleteReport2
        '
        Me.btnDeleteReport2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteReport2.Image = CType(resources.GetObject("btnDeleteReport2.Image"), System.Drawing.Image)
        Me.btnDeleteReport2.Name = "btnDeleteReport2"
        Me.btnDeleteReport2.RightToLeftAutoMirrorImage = True
        Me.btnDeleteReport2.Size = New System.Drawing.Size(23, 22)
        Me.btnDeleteReport2.Text = "Delete"
        Me.btnDeleteReport2.ToolTipText = "Delete Report"
        '
        'ReportsDataGridView2
        '
        Me.ReportsDataGridView2.AllowUserToAddRows = False
        Me.ReportsDataGridView2.AllowUserToDeleteRows = False
        Me.ReportsDataGridView2.AllowUserToResizeColumns = False
        Me.ReportsDataGridView2.AllowUserToResizeRows = False
        Me.ReportsDataGridView2.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ReportsDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.ReportsDataGridView2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReportsDataGridView2.Location = New System.Drawing.Point(0, 45)
        Me.ReportsDataGridView2.MultiSelect = False
        Me.ReportsDataGridView2.Name = "ReportsDataGridView2"
        Me.ReportsDataGridView2.ReadOnly = True
        Me.ReportsDataGridView2.RowHeadersVisible = False
        Me.ReportsDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportsDataGridView2.Size = New System.Drawing.Size(303, 109)
        Me.ReportsDataGridView2.TabIndex = 4
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Button7
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button7, "2008Prototype_Form_frmReports.htm#frmReports_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button7.Location = New System.Drawing.Point(114, 464)
        Me.Button7.Name = "Button7"
        Me.CNetHelpProvider.SetShowHelp(Me.Button7, True)
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "&Cancel"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ToolStrip4
        '
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.btnDeleteGroup2})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 20)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(303, 25)
        Me.ToolStrip4.TabIndex = 34
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel4.Text = "Favorite Groups"
        Me.ToolStripLabel4.ToolTipText = "Favorite Groups"
        '
        'btnDeleteGroup2
        '
        Me.btnDeleteGroup2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteGroup2.Image = CType(resources.GetObject("btnDeleteGroup2.Image"), System.Drawing.Image)
        Me.btnDeleteGroup2.Name = "btnDeleteGroup2"
        Me.btnDeleteGroup2.RightToLeftAutoMirrorImage = True
        Me.btnDeleteGroup2.Size = New System.Drawing.Size(23, 22)
        Me.btnDeleteGroup2.Text = "Delete"
        Me.btnDeleteGroup2.ToolTipText = "Delete Group"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label18, "2008Prototype_Form_frmReports.htm#frmReports_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label18, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.CNetHelpProvider.SetShowHelp(Me.Label18, True)
        Me.Label18.Size = New System.Drawing.Size(303, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Manage Favorite Reports"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.SplitContainer5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmReports.htm#frmReports_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(0, 23)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(317, 487)
        Me.Panel1.TabIndex = 1
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer5, "2008Prototype_Form_frmReports.htm#frmReports_SplitContainer5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer5, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer5.IsSplitterFixed = True
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer5.Panel1, "2008Prototype_Form_frmReports.htm#frmReports_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer5.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer5.Panel1, True)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnAdd)
        Me.SplitContainer5.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer5.Panel2.Controls.Add(Me.ckSeparatePreview)
        Me.SplitContainer5.Panel2.Controls.Add(Me.ckPageBreak)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer5.Panel2, "2008Prototype_Form_frmReports.htm#frmReports_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer5.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer5.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer5, True)
        Me.SplitContainer5.Size = New System.Drawing.Size(317, 487)
        Me.SplitContainer5.SplitterDistance = 400
        Me.SplitContainer5.TabIndex = 16
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4, "2008Prototype_Form_frmReports.htm#frmReports_SplitContainer4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel1, "2008Prototype_Form_frmReports.htm#frmReports_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel1, True)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel2, "2008Prototype_Form_frmReports.htm#frmReports_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4, True)
        Me.SplitContainer4.Size = New System.Drawing.Size(317, 400)
        Me.SplitContainer4.SplitterDistance = 147
        Me.SplitContainer4.TabIndex = 15
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SplitContainer3)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox4, "2008Prototype_Form_frmReports.htm#frmReports_GroupBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox4, True)
        Me.GroupBox4.Size = New System.Drawing.Size(317, 147)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Data Setup"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3, "2008Prototype_Form_frmReports.htm#frmReports_SplitContainer3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 16)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UsrPropSelect1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel1, "2008Prototype_Form_frmReports.htm#frmReports_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel1, True)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.lblSql)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbSortField)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbSortOrder)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnSql)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbLimits)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbTo)
        Me.SplitContainer3.Panel2.Controls.Add(Me.lblOption1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.lblOption2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbFrom)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel2, "2008Prototype_Form_frmReports.htm#frmReports_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3, True)
        Me.SplitContainer3.Size = New System.Drawing.Size(311, 128)
        Me.SplitContainer3.SplitterDistance = 25
        Me.SplitContainer3.TabIndex = 15
        '
        'UsrPropSelect1
        '
        Me.UsrPropSelect1.Group = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrPropSelect1, "2008Prototype_Form_frmReports.htm#frmReports_usrPropSelect")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrPropSelect1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrPropSelect1.HideSelect = False
        Me.UsrPropSelect1.Location = New System.Drawing.Point(82, 3)
        Me.UsrPropSelect1.Name = "UsrPropSelect1"
        Me.UsrPropSelect1.ShowGlobal = False
        Me.CNetHelpProvider.SetShowHelp(Me.UsrPropSelect1, True)
        Me.UsrPropSelect1.Size = New System.Drawing.Size(225, 22)
        Me.UsrPropSelect1.TabIndex = 10
        '
        'Label1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmReports.htm#frmReports_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Property:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSql
        '
        Me.lblSql.AutoEllipsis = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblSql, "2008Prototype_Form_frmReports.htm#frmReports_lblSql")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblSql, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblSql.Location = New System.Drawing.Point(188, 136)
        Me.lblSql.Name = "lblSql"
        Me.CNetHelpProvider.SetShowHelp(Me.lblSql, True)
        Me.lblSql.Size = New System.Drawing.Size(119, 22)
        Me.lblSql.TabIndex = 15
        '
        'cmbSortField
        '
        Me.cmbSortField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSortField.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbSortField, "2008Prototype_Form_frmReports.htm#frmReports_cmbSortField")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbSortField, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbSortField.Location = New System.Drawing.Point(82, 1)
        Me.cmbSortField.Name = "cmbSortField"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbSortField, True)
        Me.cmbSortField.Size = New System.Drawing.Size(225, 21)
        Me.cmbSortField.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmReports.htm#frmReports_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(21, 107)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Sort Order:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmReports.htm#frmReports_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(3, 31)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Include:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbSortOrder
        '
        Me.cmbSortOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSortOrder.FormattingEnabled = True
        Me.cmbSortOrder.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbSortOrder, "2008Prototype_Form_frmReports.htm#frmReports_cmbSortOrder")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbSortOrder, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbSortOrder.Location = New System.Drawing.Point(82, 103)
        Me.cmbSortOrder.Name = "cmbSortOrder"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbSortOrder, True)
        Me.cmbSortOrder.Size = New System.Drawing.Size(224, 21)
        Me.cmbSortOrder.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmReports.htm#frmReports_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(18, 135)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Advanced:"
        '
        'Label3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmReports.htm#frmReports_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(3, 4)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Sort by:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSql
        '
        Me.btnSql.BackColor = System.Drawing.Color.Transparent
        Me.btnSql.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnSql, "2008Prototype_Form_frmReports.htm#frmReports_btnSql")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnSql, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnSql.Location = New System.Drawing.Point(82, 131)
        Me.btnSql.Name = "btnSql"
        Me.CNetHelpProvider.SetShowHelp(Me.btnSql, True)
        Me.btnSql.Size = New System.Drawing.Size(100, 23)
        Me.btnSql.TabIndex = 7
        Me.btnSql.Text = "&Query Builder"
        Me.btnSql.UseVisualStyleBackColor = False
        '
        'cmbLimits
        '
        Me.cmbLimits.FormattingEnabled = True
        Me.cmbLimits.Items.AddRange(New Object() {"All", "One", "Some"})
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbLimits, "2008Prototype_Form_frmReports.htm#frmReports_cmbLimits")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbLimits, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbLimits.Location = New System.Drawing.Point(82, 25)
        Me.cmbLimits.Name = "cmbLimits"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbLimits, True)
        Me.cmbLimits.Size = New System.Drawing.Size(224, 21)
        Me.cmbLimits.TabIndex = 13
        '
        'cmbTo
        '
        Me.cmbTo.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbTo, "2008Prototype_Form_frmReports.htm#frmReports_cmbTo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbTo, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbTo.Location = New System.Drawing.Point(82, 74)
        Me.cmbTo.Name = "cmbTo"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbTo, True)
        Me.cmbTo.Size = New System.Drawing.Size(224, 21)
        Me.cmbTo.TabIndex = 12
        '
        'lblOption1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblOption1, "2008Prototype_Form_frmReports.htm#frmReports_lblOption1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblOption1, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblOption1.Location = New System.Drawing.Point(3, 55)
        Me.lblOption1.Name = "lblOption1"
        Me.CNetHelpProvider.SetShowHelp(Me.lblOption1, True)
        Me.lblOption1.Size = New System.Drawing.Size(79, 13)
        Me.lblOption1.TabIndex = 9
        Me.lblOption1.Text = "From:"
        Me.lblOption1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOption2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblOption2, "2008Prototype_Form_frmReports.htm#frmReports_lblOption2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblOption2, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblOption2.Location = New System.Drawing.Point(3, 80)
        Me.lblOption2.Name = "lblOption2"
        Me.CNetHelpProvider.SetShowHelp(Me.lblOption2, True)
        Me.lblOption2.Size = New System.Drawing.Size(79, 13)
        Me.lblOption2.TabIndex = 10
        Me.lblOption2.Text = "To:"
        Me.lblOption2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbFrom
        '
        Me.cmbFrom.DataSource = Me.TenantBindingSource
        Me.cmbFrom.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbFrom, "2008Prototype_Form_frmReports.htm#frmReports_cmbFrom")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbFrom, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbFrom.Location = New System.Drawing.Point(82, 49)
        Me.cmbFrom.Name = "cmbFrom"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbFrom, True)
        Me.cmbFrom.Size = New System.Drawing.Size(224, 21)
        Me.cmbFrom.TabIndex = 11
        '
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnAdHoc)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.lblExtra)
        Me.GroupBox3.Controls.Add(Me.cmbOpt5)
        Me.GroupBox3.Controls.Add(Me.lblOpt5)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.UsrAcct2)
        Me.GroupBox3.Controls.Add(Me.UsrAcct1)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.ckConsolidate)
        Me.GroupBox3.Controls.Add(Me.cmbOpt4)
        Me.GroupBox3.Controls.Add(Me.lblOpt4)
        Me.GroupBox3.Controls.Add(Me.lblEnd)
        Me.GroupBox3.Controls.Add(Me.dtEnd)
        Me.GroupBox3.Controls.Add(Me.lblStart)
        Me.GroupBox3.Controls.Add(Me.dtStart)
        Me.GroupBox3.Controls.Add(Me.lblopt3)
        Me.GroupBox3.Controls.Add(Me.cmbopt3)
        Me.GroupBox3.Controls.Add(Me.lblOpt1)
        Me.GroupBox3.Controls.Add(Me.cmbOpt1)
        Me.GroupBox3.Controls.Add(Me.lblOpt2)
        Me.GroupBox3.Controls.Add(Me.cmbOpt2)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox3, "2008Prototype_Form_frmReports.htm#frmReports_GroupBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox3, True)
        Me.GroupBox3.Size = New System.Drawing.Size(317, 249)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Report Options"
        '
        'btnAdHoc
        '
        Me.btnAdHoc.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnAdHoc, "2008Prototype_Form_frmReports.htm#frmReports_btnAdHoc")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnAdHoc, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnAdHoc.Location = New System.Drawing.Point(96, 247)
        Me.btnAdHoc.Name = "btnAdHoc"
        Me.CNetHelpProvider.SetShowHelp(Me.btnAdHoc, True)
        Me.btnAdHoc.Size = New System.Drawing.Size(75, 23)
        Me.btnAdHoc.TabIndex = 35
        Me.btnAdHoc.Text = "&New"
        Me.btnAdHoc.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmReports.htm#frmReports_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(218, 202)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(94, 23)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "More Options"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "2008Prototype_Form_frmReports.htm#frmReports_TextBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox3.Location = New System.Drawing.Point(88, 202)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(124, 20)
        Me.TextBox3.TabIndex = 33
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "2008Prototype_Form_frmReports.htm#frmReports_TextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox2.Location = New System.Drawing.Point(88, 179)
        Me.TextBox2.Name = "TextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(225, 20)
        Me.TextBox2.TabIndex = 32
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmReports.htm#frmReports_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(88, 155)
        Me.TextBox1.Name = "TextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(225, 20)
        Me.TextBox1.TabIndex = 31
        Me.TextBox1.Visible = False
        '
        'lblExtra
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblExtra, "2008Prototype_Form_frmReports.htm#frmReports_lblExtra")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblExtra, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblExtra.Location = New System.Drawing.Point(3, 205)
        Me.lblExtra.Name = "lblExtra"
        Me.CNetHelpProvider.SetShowHelp(Me.lblExtra, True)
        Me.lblExtra.Size = New System.Drawing.Size(80, 13)
        Me.lblExtra.TabIndex = 30
        Me.lblExtra.Text = "Ending Date:"
        Me.lblExtra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblExtra.Visible = False
        '
        'cmbOpt5
        '
        Me.cmbOpt5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpt5.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbOpt5, "2008Prototype_Form_frmReports.htm#frmReports_cmbOpt5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbOpt5, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbOpt5.Location = New System.Drawing.Point(88, 128)
        Me.cmbOpt5.Name = "cmbOpt5"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbOpt5, True)
        Me.cmbOpt5.Size = New System.Drawing.Size(225, 21)
        Me.cmbOpt5.Sorted = True
        Me.cmbOpt5.TabIndex = 29
        Me.cmbOpt5.Visible = False
        '
        'lblOpt5
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblOpt5, "2008Prototype_Form_frmReports.htm#frmReports_lblOpt5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblOpt5, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblOpt5.Location = New System.Drawing.Point(3, 133)
        Me.lblOpt5.Name = "lblOpt5"
        Me.CNetHelpProvider.SetShowHelp(Me.lblOpt5, True)
        Me.lblOpt5.Size = New System.Drawing.Size(82, 13)
        Me.lblOpt5.TabIndex = 28
        Me.lblOpt5.Text = "Report Format:"
        Me.lblOpt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOpt5.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckBox1, "2008Prototype_Form_frmReports.htm#frmReports_CheckBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckBox1.Location = New System.Drawing.Point(89, 224)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckBox1, True)
        Me.CheckBox1.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "Consolidate All Properties"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.Enable = False
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct2, "2008Prototype_Form_frmReports.htm#frmReports_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct2, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct2.Location = New System.Drawing.Point(88, 46)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct2, True)
        Me.UsrAcct2.Size = New System.Drawing.Size(225, 21)
        Me.UsrAcct2.TabIndex = 26
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmReports.htm#frmReports_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(88, 73)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(225, 21)
        Me.UsrAcct1.TabIndex = 25
        '
        'NumericUpDown2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown2, "2008Prototype_Form_frmReports.htm#frmReports_NumericUpDown2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown2, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown2.Location = New System.Drawing.Point(176, 177)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown2, True)
        Me.NumericUpDown2.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown2.TabIndex = 24
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Visible = False
        '
        'NumericUpDown1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown1, "2008Prototype_Form_frmReports.htm#frmReports_NumericUpDown1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown1.Location = New System.Drawing.Point(176, 155)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown1, True)
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown1.TabIndex = 23
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        '
        'ckConsolidate
        '
        Me.ckConsolidate.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckConsolidate, "2008Prototype_Form_frmReports.htm#frmReports_ckConsolidate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckConsolidate, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckConsolidate.Location = New System.Drawing.Point(89, 201)
        Me.ckConsolidate.Name = "ckConsolidate"
        Me.CNetHelpProvider.SetShowHelp(Me.ckConsolidate, True)
        Me.ckConsolidate.Size = New System.Drawing.Size(145, 17)
        Me.ckConsolidate.TabIndex = 22
        Me.ckConsolidate.Text = "Consolidate All Properties"
        Me.ckConsolidate.UseVisualStyleBackColor = True
        '
        'cmbOpt4
        '
        Me.cmbOpt4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpt4.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbOpt4, "2008Prototype_Form_frmReports.htm#frmReports_cmbOpt4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbOpt4, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbOpt4.Location = New System.Drawing.Point(88, 101)
        Me.cmbOpt4.Name = "cmbOpt4"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbOpt4, True)
        Me.cmbOpt4.Size = New System.Drawing.Size(225, 21)
        Me.cmbOpt4.Sorted = True
        Me.cmbOpt4.TabIndex = 21
        '
        'lblOpt4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblOpt4, "2008Prototype_Form_frmReports.htm#frmReports_lblOpt4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblOpt4, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblOpt4.Location = New System.Drawing.Point(3, 104)
        Me.lblOpt4.Name = "lblOpt4"
        Me.CNetHelpProvider.SetShowHelp(Me.lblOpt4, True)
        Me.lblOpt4.Size = New System.Drawing.Size(82, 13)
        Me.lblOpt4.TabIndex = 20
        Me.lblOpt4.Text = "Report Format:"
        Me.lblOpt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEnd
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblEnd, "2008Prototype_Form_frmReports.htm#frmReports_lblEnd")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblEnd, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblEnd.Location = New System.Drawing.Point(3, 179)
        Me.lblEnd.Name = "lblEnd"
        Me.CNetHelpProvider.SetShowHelp(Me.lblEnd, True)
        Me.lblEnd.Size = New System.Drawing.Size(80, 13)
        Me.lblEnd.TabIndex = 19
        Me.lblEnd.Text = "Ending Date:"
        Me.lblEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtEnd
        '
        Me.dtEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.dtEnd, "2008Prototype_Form_frmReports.htm#frmReports_dtEnd")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dtEnd, System.Windows.Forms.HelpNavigator.Topic)
        Me.dtEnd.Location = New System.Drawing.Point(86, 175)
        Me.dtEnd.Name = "dtEnd"
        Me.CNetHelpProvider.SetShowHelp(Me.dtEnd, True)
        Me.dtEnd.Size = New System.Drawing.Size(100, 20)
        Me.dtEnd.TabIndex = 18
        '
        'lblStart
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblStart, "2008Prototype_Form_frmReports.htm#frmReports_lblStart")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblStart, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblStart.Location = New System.Drawing.Point(3, 157)
        Me.lblStart.Name = "lblStart"
        Me.CNetHelpProvider.SetShowHelp(Me.lblStart, True)
        Me.lblStart.Size = New System.Drawing.Size(80, 13)
        Me.lblStart.TabIndex = 17
        Me.lblStart.Text = "Starting Date:"
        Me.lblStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtStart
        '
        Me.dtStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.dtStart, "2008Prototype_Form_frmReports.htm#frmReports_dtStart")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dtStart, System.Windows.Forms.HelpNavigator.Topic)
        Me.dtStart.Location = New System.Drawing.Point(87, 156)
        Me.dtStart.Name = "dtStart"
        Me.CNetHelpProvider.SetShowHelp(Me.dtStart, True)
        Me.dtStart.Size = New System.Drawing.Size(100, 20)
        Me.dtStart.TabIndex = 16
        '
        'lblopt3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblopt3, "2008Prototype_Form_frmReports.htm#frmReports_lblopt3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblopt3, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblopt3.Location = New System.Drawing.Point(3, 77)
        Me.lblopt3.Name = "lblopt3"
        Me.CNetHelpProvider.SetShowHelp(Me.lblopt3, True)
        Me.lblopt3.Size = New System.Drawing.Size(82, 13)
        Me.lblopt3.TabIndex = 15
        Me.lblopt3.Text = "Report Format:"
        Me.lblopt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbopt3
        '
        Me.cmbopt3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbopt3.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbopt3, "2008Prototype_Form_frmReports.htm#frmReports_cmbopt3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbopt3, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbopt3.Location = New System.Drawing.Point(88, 73)
        Me.cmbopt3.Name = "cmbopt3"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbopt3, True)
        Me.cmbopt3.Size = New System.Drawing.Size(224, 21)
        Me.cmbopt3.Sorted = True
        Me.cmbopt3.TabIndex = 14
        '
        'lblOpt1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblOpt1, "2008Prototype_Form_frmReports.htm#frmReports_lblOpt1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblOpt1, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblOpt1.Location = New System.Drawing.Point(3, 22)
        Me.lblOpt1.Name = "lblOpt1"
        Me.CNetHelpProvider.SetShowHelp(Me.lblOpt1, True)
        Me.lblOpt1.Size = New System.Drawing.Size(82, 13)
        Me.lblOpt1.TabIndex = 1
        Me.lblOpt1.Text = "What to  Report"
        Me.lblOpt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOpt1
        '
        Me.cmbOpt1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbOpt1, "2008Prototype_Form_frmReports.htm#frmReports_cmbOpt1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbOpt1, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbOpt1.Location = New System.Drawing.Point(88, 19)
        Me.cmbOpt1.Name = "cmbOpt1"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbOpt1, True)
        Me.cmbOpt1.Size = New System.Drawing.Size(225, 21)
        Me.cmbOpt1.Sorted = True
        Me.cmbOpt1.TabIndex = 0
        '
        'lblOpt2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblOpt2, "2008Prototype_Form_frmReports.htm#frmReports_lblOpt2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblOpt2, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblOpt2.Location = New System.Drawing.Point(3, 50)
        Me.lblOpt2.Name = "lblOpt2"
        Me.CNetHelpProvider.SetShowHelp(Me.lblOpt2, True)
        Me.lblOpt2.Size = New System.Drawing.Size(82, 13)
        Me.lblOpt2.TabIndex = 6
        Me.lblOpt2.Text = "Report Format:"
        Me.lblOpt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOpt2
        '
        Me.cmbOpt2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpt2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbOpt2, "2008Prototype_Form_frmReports.htm#frmReports_cmbOpt2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbOpt2, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbOpt2.Location = New System.Drawing.Point(88, 46)
        Me.cmbOpt2.Name = "cmbOpt2"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbOpt2, True)
        Me.cmbOpt2.Size = New System.Drawing.Size(224, 21)
        Me.cmbOpt2.Sorted = True
        Me.cmbOpt2.TabIndex = 5
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnAdd, "2008Prototype_Form_frmReports.htm#frmReports_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnAdd, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnAdd.Location = New System.Drawing.Point(191, 39)
        Me.btnAdd.Name = "btnAdd"
        Me.CNetHelpProvider.SetShowHelp(Me.btnAdd, True)
        Me.btnAdd.Size = New System.Drawing.Size(118, 23)
        Me.btnAdd.TabIndex = 16
        Me.btnAdd.Text = "&Add to Favorites"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmReports.htm#frmReports_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 68)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(317, 15)
        Me.ProgressBar1.TabIndex = 15
        Me.ProgressBar1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmReports.htm#frmReports_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(110, 39)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "&Preview"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ckSeparatePreview
        '
        Me.ckSeparatePreview.AutoSize = True
        Me.ckSeparatePreview.Checked = True
        Me.ckSeparatePreview.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckSeparatePreview, "2008Prototype_Form_frmReports.htm#frmReports_ckSeparatePreview")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckSeparatePreview, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckSeparatePreview.Location = New System.Drawing.Point(3, 23)
        Me.ckSeparatePreview.Name = "ckSeparatePreview"
        Me.CNetHelpProvider.SetShowHelp(Me.ckSeparatePreview, True)
        Me.ckSeparatePreview.Size = New System.Drawing.Size(149, 17)
        Me.ckSeparatePreview.TabIndex = 14
        Me.ckSeparatePreview.Text = "Preview in Separate Page"
        Me.ckSeparatePreview.UseVisualStyleBackColor = True
        '
        'ckPageBreak
        '
        Me.ckPageBreak.AutoSize = True
        Me.ckPageBreak.Checked = True
        Me.ckPageBreak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPageBreak, "2008Prototype_Form_frmReports.htm#frmReports_ckPageBreak")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPageBreak, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPageBreak.Location = New System.Drawing.Point(3, 2)
        Me.ckPageBreak.Name = "ckPageBreak"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPageBreak, True)
        Me.ckPageBreak.Size = New System.Drawing.Size(169, 17)
        Me.ckPageBreak.TabIndex = 13
        Me.ckPageBreak.Text = "New page after every property"
        Me.ckPageBreak.UseVisualStyleBackColor = True
        '
        'lblinfo
        '
        Me.lblinfo.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblinfo, "2008Prototype_Form_frmReports.htm#frmReports_lblinfo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblinfo, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblinfo.Location = New System.Drawing.Point(15, 36)
        Me.lblinfo.Name = "lblinfo"
        Me.CNetHelpProvider.SetShowHelp(Me.lblinfo, True)
        Me.lblinfo.Size = New System.Drawing.Size(73, 13)
        Me.lblinfo.TabIndex = 15
        Me.lblinfo.Text = "blah blah blah"
        '
        'lblReport
        '
        Me.lblReport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblReport.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblReport, "2008Prototype_Form_frmReports.htm#frmReports_lblReport")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblReport, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblReport.Location = New System.Drawing.Point(0, 0)
        Me.lblReport.Name = "lblReport"
        Me.CNetHelpProvider.SetShowHelp(Me.lblReport, True)
        Me.lblReport.Size = New System.Drawing.Size(317, 23)
        Me.lblReport.TabIndex = 14
        Me.lblReport.Text = "Report name"
        Me.lblReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.CrystalReportViewer1, "2008Prototype_Form_frmReports.htm#frmReports_CrystalReportViewer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CrystalReportViewer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CNetHelpProvider.SetShowHelp(Me.CrystalReportViewer1, True)
        Me.CrystalReportViewer1.ShowParameterPanelButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(419, 510)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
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
        'UnitBindingSource
        '
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'Owner_PropertyBindingSource
        '
        Me.Owner_PropertyBindingSource.DataMember = "Owner_Property"
        Me.Owner_PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'Owner_PropertyTableAdapter
        '
        Me.Owner_PropertyTableAdapter.ClearBeforeFill = True
        '
        'TenantBindingSource2
        '
        Me.TenantBindingSource2.DataMember = "Tenant"
        Me.TenantBindingSource2.DataSource = Me._2008dataDataSet
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'VendorBindingSource2
        '
        Me.VendorBindingSource2.DataMember = "Vendor"
        Me.VendorBindingSource2.DataSource = Me._2008dataDataSet
        '
        'Owner_PropertyBindingSource2
        '
        Me.Owner_PropertyBindingSource2.DataMember = "Owner_Property"
        Me.Owner_PropertyBindingSource2.DataSource = Me._2008dataDataSet
        '
        'VIOLATIONSBindingSource
        '
        Me.VIOLATIONSBindingSource.DataMember = "VIOLATIONS"
        Me.VIOLATIONSBindingSource.DataSource = Me._2008dataDataSet
        '
        'VIOLATIONSTableAdapter
        '
        Me.VIOLATIONSTableAdapter.ClearBeforeFill = True
        '
        'VIOLATIONSBindingSource2
        '
        Me.VIOLATIONSBindingSource2.DataMember = "VIOLATIONS"
        Me.VIOLATIONSBindingSource2.DataSource = Me._2008dataDataSet
        '
        'ReceiptsBindingSource1
        '
        Me.ReceiptsBindingSource1.DataMember = "Receipts"
        Me.ReceiptsBindingSource1.DataSource = Me._2008dataDataSet
        '
        'ReceiptsTableAdapter
        '
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
        '
        'ReceiptsBindingSource2
        '
        Me.ReceiptsBindingSource2.DataMember = "Receipts"
        Me.ReceiptsBindingSource2.DataSource = Me._2008dataDataSet
        '
        'TChargeBindingSource1
        '
        Me.TChargeBindingSource1.AllowNew = False
        Me.TChargeBindingSource1.DataMember = "TCharge"
        Me.TChargeBindingSource1.DataSource = Me._2008dataDataSet
        '
        'TChargeTableAdapter
        '
        Me.TChargeTableAdapter.ClearBeforeFill = True
        '
        'TChargeBindingSource2
        '
        Me.TChargeBindingSource2.AllowNew = False
        Me.TChargeBindingSource2.DataMember = "TCharge"
        Me.TChargeBindingSource2.DataSource = Me._2008dataDataSet
        '
        'pnlbilling
        '
        Me.pnlbilling.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlbilling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlbilling.Controls.Add(Me.Label8)
        Me.pnlbilling.Controls.Add(Me.rbFirstName)
        Me.pnlbilling.Controls.Add(Me.rbLastname)
        Me.pnlbilling.Controls.Add(Me.TextBox4)
        Me.pnlbilling.Controls.Add(Me.Label7)
        Me.pnlbilling.Controls.Add(Me.Button4)
        Me.pnlbilling.Controls.Add(Me.Button3)
        Me.pnlbilling.Controls.Add(Me.Label5)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlbilling, "2008Prototype_Form_frmReports.htm#frmReports_pnlbilling")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlbilling, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlbilling.Location = New System.Drawing.Point(-1448, 0)
        Me.pnlbilling.Name = "pnlbilling"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlbilling, True)
        Me.pnlbilling.Size = New System.Drawing.Size(342, 286)
        Me.pnlbilling.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmReports.htm#frmReports_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(0, 173)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(340, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Name Format"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbFirstName
        '
        Me.rbFirstName.AutoSize = True
        Me.rbFirstName.Location = New System.Drawing.Point(13, 219)
        Me.rbFirstName.Name = "rbFirstName"
        Me.rbFirstName.Size = New System.Drawing.Size(187, 17)
        Me.rbFirstName.TabIndex = 6
        Me.rbFirstName.Text = "Firstname Last Name (Mary Jones)"
        Me.rbFirstName.UseVisualStyleBackColor = True
        '
        'rbLastname
        '
        Me.rbLastname.AutoSize = True
        Me.rbLastname.Checked = True
        Me.rbLastname.Location = New System.Drawing.Point(13, 199)
        Me.rbLastname.Name = "rbLastname"
        Me.rbLastname.Size = New System.Drawing.Size(196, 17)
        Me.rbLastname.TabIndex = 5
        Me.rbLastname.TabStop = True
        Me.rbLastname.Text = "Last Name, Firstname  (Jones, Mary)"
        Me.rbLastname.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox4, "2008Prototype_Form_frmReports.htm#frmReports_TextBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox4.Location = New System.Drawing.Point(13, 53)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox4, True)
        Me.TextBox4.Size = New System.Drawing.Size(313, 116)
        Me.TextBox4.TabIndex = 4
        '
        'Label7
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmReports.htm#frmReports_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(10, 25)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(327, 38)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Enter the text you want to show on the report. (To save changes, make them on the" & _
            " Com Screen)"
        '
        'Button4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmReports.htm#frmReports_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(173, 249)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(80, 25)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "&Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmReports.htm#frmReports_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(87, 249)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(80, 25)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "&OK"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmReports.htm#frmReports_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(340, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Billing Message"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TenantTableAdapter1
        '
        Me.TenantTableAdapter1.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'btnPrintFavorites
        '
        Me.btnPrintFavorites.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnPrintFavorites, "2008Prototype_Form_frmPost.htm#frmPost_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnPrintFavorites, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPrintFavorites.Location = New System.Drawing.Point(112, 46)
        Me.btnPrintFavorites.Name = "btnPrintFavorites"
        Me.CNetHelpProvider.SetShowHelp(Me.btnPrintFavorites, True)
        Me.btnPrintFavorites.Size = New System.Drawing.Size(78, 23)
        Me.btnPrintFavorites.TabIndex = 40
        Me.btnPrintFavorites.Text = "&Print"
        Me.btnPrintFavorites.UseVisualStyleBackColor = True
        '
        'btnAddToGroup
        '
        Me.btnAddToGroup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnAddToGroup, "2008Prototype_Form_frmPost.htm#frmPost_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnAddToGroup, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnAddToGroup.Location = New System.Drawing.Point(218, 39)
        Me.btnAddToGroup.Name = "btnAddToGroup"
        Me.CNetHelpProvider.SetShowHelp(Me.btnAddToGroup, True)
        Me.btnAddToGroup.Size = New System.Drawing.Size(78, 23)
        Me.btnAddToGroup.TabIndex = 34
        Me.btnAddToGroup.Text = "&Add to Group"
        Me.btnAddToGroup.UseVisualStyleBackColor = True
        '
        'btnCancelFavorites
        '
        Me.btnCancelFavorites.BackColor = System.Drawing.Color.Red
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancelFavorites, "2008Prototype_Form_frmReports.htm#frmReports_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancelFavorites, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancelFavorites.Location = New System.Drawing.Point(114, 464)
        Me.btnCancelFavorites.Name = "btnCancelFavorites"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancelFavorites, True)
        Me.btnCancelFavorites.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelFavorites.TabIndex = 4
        Me.btnCancelFavorites.Text = "&Cancel"
        Me.btnCancelFavorites.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmReports.htm#frmReports_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(303, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Manage Favorite Reports"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbPrint
        '
        Me.gbPrint.Controls.Add(Me.btnPrintFavorites)
        Me.gbPrint.Controls.Add(Me.Label11)
        Me.gbPrint.Controls.Add(Me.cmbPrint)
        Me.gbPrint.Controls.Add(Me.ListBox1)
        Me.gbPrint.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbPrint.Location = New System.Drawing.Point(0, 390)
        Me.gbPrint.Name = "gbPrint"
        Me.gbPrint.Size = New System.Drawing.Size(303, 177)
        Me.gbPrint.TabIndex = 37
        Me.gbPrint.TabStop = False
        Me.gbPrint.Text = "Print Favorite Reports"
        Me.gbPrint.UseCompatibleTextRendering = True
        Me.gbPrint.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(25, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Send to:"
        '
        'cmbPrint
        '
        Me.cmbPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrint.FormattingEnabled = True
        Me.cmbPrint.Items.AddRange(New Object() {"PDF", "Preview", "Printer"})
        Me.cmbPrint.Location = New System.Drawing.Point(73, 19)
        Me.cmbPrint.Name = "cmbPrint"
        Me.cmbPrint.Size = New System.Drawing.Size(215, 21)
        Me.cmbPrint.Sorted = True
        Me.cmbPrint.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(12, 74)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(276, 56)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.Visible = False
        '
        'gbAdd
        '
        Me.gbAdd.Controls.Add(Me.Label14)
        Me.gbAdd.Controls.Add(Me.txtDescription)
        Me.gbAdd.Controls.Add(Me.Label13)
        Me.gbAdd.Controls.Add(Me.txtGroup)
        Me.gbAdd.Controls.Add(Me.Label10)
        Me.gbAdd.Controls.Add(Me.txtReportName)
        Me.gbAdd.Controls.Add(Me.btnAddToGroup)
        Me.gbAdd.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbAdd.Location = New System.Drawing.Point(0, 298)
        Me.gbAdd.Name = "gbAdd"
        Me.gbAdd.Size = New System.Drawing.Size(303, 92)
        Me.gbAdd.TabIndex = 36
        Me.gbAdd.TabStop = False
        Me.gbAdd.Text = "Add Report"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(8, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(73, 68)
        Me.txtDescription.MaxLength = 90
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(223, 20)
        Me.txtDescription.TabIndex = 39
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(33, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Group:"
        '
        'txtGroup
        '
        Me.txtGroup.Location = New System.Drawing.Point(74, 41)
        Me.txtGroup.MaxLength = 60
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New System.Drawing.Size(138, 20)
        Me.txtGroup.TabIndex = 37
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(30, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Report:"
        '
        'txtReportName
        '
        Me.txtReportName.Location = New System.Drawing.Point(74, 15)
        Me.txtReportName.MaxLength = 60
        Me.txtReportName.Name = "txtReportName"
        Me.txtReportName.ReadOnly = True
        Me.txtReportName.Size = New System.Drawing.Size(223, 20)
        Me.txtReportName.TabIndex = 35
        '
        'ReportsDataGridView1
        '
        Me.ReportsDataGridView1.AllowUserToAddRows = False
        Me.ReportsDataGridView1.AllowUserToDeleteRows = False
        Me.ReportsDataGridView1.AllowUserToResizeColumns = False
        Me.ReportsDataGridView1.AllowUserToResizeRows = False
        Me.ReportsDataGridView1.AutoGenerateColumns = False
        Me.ReportsDataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ReportsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.Description})
        Me.ReportsDataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReportsDataGridView1.Location = New System.Drawing.Point(0, 179)
        Me.ReportsDataGridView1.Name = "ReportsDataGridView1"
        Me.ReportsDataGridView1.ReadOnly = True
        Me.ReportsDataGridView1.RowHeadersVisible = False
        Me.ReportsDataGridView1.Size = New System.Drawing.Size(303, 119)
        Me.ReportsDataGridView1.TabIndex = 31
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ReportName"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ReportName"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.btnDown, Me.btnUp, Me.btnDeleteReport})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 154)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(303, 25)
        Me.ToolStrip2.TabIndex = 35
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel2.Text = "Favorite Reports"
        '
        'btnDown
        '
        Me.btnDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(23, 22)
        Me.btnDown.Text = "Down"
        Me.btnDown.ToolTipText = "Move Report Down"
        '
        'btnUp
        '
        Me.btnUp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(23, 22)
        Me.btnUp.Text = "Up"
        Me.btnUp.ToolTipText = "Move Report Up"
        '
        'btnDeleteReport
        '
        Me.btnDeleteReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteReport.Image = CType(resources.GetObject("btnDeleteReport.Image"), System.Drawing.Image)
        Me.btnDeleteReport.Name = "btnDeleteReport"
        Me.btnDeleteReport.RightToLeftAutoMirrorImage = True
        Me.btnDeleteReport.Size = New System.Drawing.Size(23, 22)
        Me.btnDeleteReport.Text = "Delete"
        Me.btnDeleteReport.ToolTipText = "Delete Report"
        '
        'ReportsDataGridView
        '
        Me.ReportsDataGridView.AllowUserToAddRows = False
        Me.ReportsDataGridView.AllowUserToDeleteRows = False
        Me.ReportsDataGridView.AllowUserToResizeColumns = False
        Me.ReportsDataGridView.AllowUserToResizeRows = False
        Me.ReportsDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ReportsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Group})
        Me.ReportsDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReportsDataGridView.Location = New System.Drawing.Point(0, 45)
        Me.ReportsDataGridView.MultiSelect = False
        Me.ReportsDataGridView.Name = "ReportsDataGridView"
        Me.ReportsDataGridView.ReadOnly = True
        Me.ReportsDataGridView.RowHeadersVisible = False
        Me.ReportsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportsDataGridView.Size = New System.Drawing.Size(303, 109)
        Me.ReportsDataGridView.TabIndex = 4
        '
        'Group
        '
        Me.Group.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Group.HeaderText = "Group"
        Me.Group.Name = "Group"
        Me.Group.ReadOnly = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.btnDeleteGroup})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 20)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(303, 25)
        Me.ToolStrip1.TabIndex = 34
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel1.Text = "Favorite Groups"
        Me.ToolStripLabel1.ToolTipText = "Favorite Groups"
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteGroup.Image = CType(resources.GetObject("btnDeleteGroup.Image"), System.Drawing.Image)
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.RightToLeftAutoMirrorImage = True
        Me.btnDeleteGroup.Size = New System.Drawing.Size(23, 22)
        Me.btnDeleteGroup.Text = "Delete"
        Me.btnDeleteGroup.ToolTipText = "Delete Group"
        '
        'ReportsTableAdapter
        '
        Me.ReportsTableAdapter.ClearBeforeFill = True
        '
        'frmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(994, 510)
        Me.Controls.Add(Me.pnlbilling)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmReports.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReports"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reports"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.pnlFavorites.ResumeLayout(False)
        Me.pnlFavorites.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportsBindingSource.Sort = "Order ASC"
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        CType(Me.ReportsDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.Panel2.PerformLayout()
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_PropertyBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VIOLATIONSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VIOLATIONSBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChargeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChargeBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlbilling.ResumeLayout(False)
        Me.pnlbilling.PerformLayout()
        Me.gbPrint.ResumeLayout(False)
        Me.gbPrint.PerformLayout()
        Me.gbAdd.ResumeLayout(False)
        Me.gbAdd.PerformLayout()
        CType(Me.ReportsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.ReportsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
