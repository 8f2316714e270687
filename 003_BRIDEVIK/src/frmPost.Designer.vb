Partial Class frmPost
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPost))
        Me.btnPost = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet()
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter()
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter()
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView()
        Me.Post2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateEntered = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Print_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReceiptsDataGridView = New System.Windows.Forms.DataGridView()
        Me.post1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Entry_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Property1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tenant_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TenantIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Propertyid2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TenantNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReconciledDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TChargeDataGridView = New System.Windows.Forms.DataGridView()
        Me.Post3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Charge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Payment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TChargeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgMiscd = New System.Windows.Forms.DataGridView()
        Me.post5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MiscID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ONjournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgTenant = New System.Windows.Forms.DataGridView()
        Me.Post4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnitNbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupIdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertyIdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDEnabledDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DDDateProcessedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Posted1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ONjournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.Post = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Entry_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OJ_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupIdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertyIdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LblStatus = New System.Windows.Forms.StatusStrip()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ONjournalTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter()
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter()
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter()
        Me.ReceiptItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptItemsTableAdapter()
        Me.CheckItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckItemsTableAdapter()
        Me.Charges = New System.Windows.Forms.BindingSource(Me.components)
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.btnView = New System.Windows.Forms.Button()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.TChargeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMiscd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTenant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LblStatus.SuspendLayout()
        CType(Me.ReceiptItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Charges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPost
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnPost, "2008Prototype_Form_frmPost.htm#frmPost_btnPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPost.Location = New System.Drawing.Point(318, 1)
        Me.btnPost.Name = "btnPost"
        Me.CNetHelpProvider.SetShowHelp(Me.btnPost, True)
        Me.btnPost.Size = New System.Drawing.Size(75, 23)
        Me.btnPost.TabIndex = 0
        Me.btnPost.Text = "&Post"
        Me.btnPost.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancel, "2008Prototype_Form_frmPost.htm#frmPost_btnCancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancel.Location = New System.Drawing.Point(399, 1)
        Me.btnCancel.Name = "btnCancel"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReceiptsBindingSource
        '
        Me.ReceiptsBindingSource.DataMember = "Receipts"
        Me.ReceiptsBindingSource.DataSource = Me._2008dataDataSet
        '
        'ReceiptsTableAdapter
        '
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
        '
        'ChecksBindingSource
        '
        Me.ChecksBindingSource.DataMember = "Checks"
        Me.ChecksBindingSource.DataSource = Me._2008dataDataSet
        '
        'ChecksTableAdapter
        '
        Me.ChecksTableAdapter.ClearBeforeFill = True
        '
        'ChecksDataGridView
        '
        Me.ChecksDataGridView.AllowUserToAddRows = False
        Me.ChecksDataGridView.AllowUserToDeleteRows = False
        Me.ChecksDataGridView.AllowUserToResizeRows = False
        Me.ChecksDataGridView.AutoGenerateColumns = False
        Me.ChecksDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChecksDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ChecksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Post2, Me.DataGridViewTextBoxColumn2, Me.DateEntered, Me.Print_Date, Me.Type1, Me.DateDue, Me.PaidTo, Me.Amount1, Me.PostID, Me.DataGridViewTextBoxColumn4})
        Me.ChecksDataGridView.DataSource = Me.ChecksBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ChecksDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CNetHelpProvider.SetHelpKeyword(Me.ChecksDataGridView, "2008Prototype_Form_frmPost.htm#frmPost_ChecksDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ChecksDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ChecksDataGridView.Location = New System.Drawing.Point(365, 104)
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChecksDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.ChecksDataGridView.RowHeadersVisible = False
        Me.ChecksDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.ChecksDataGridView, True)
        Me.ChecksDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.ChecksDataGridView.TabIndex = 3
        '
        'Post2
        '
        Me.Post2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Post2.HeaderText = "Post"
        Me.Post2.Name = "Post2"
        Me.Post2.Width = 34
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Check Nbr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DateEntered
        '
        Me.DateEntered.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DateEntered.DataPropertyName = "Entry_Date"
        DataGridViewCellStyle29.Format = "d"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.DateEntered.DefaultCellStyle = DataGridViewCellStyle29
        Me.DateEntered.HeaderText = "Date Entered"
        Me.DateEntered.Name = "DateEntered"
        Me.DateEntered.ReadOnly = True
        Me.DateEntered.Width = 95
        '
        'Print_Date
        '
        Me.Print_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Print_Date.DataPropertyName = "Print_Date"
        DataGridViewCellStyle18.Format = "d"
        Me.Print_Date.DefaultCellStyle = DataGridViewCellStyle18
        Me.Print_Date.HeaderText = "Date Printed"
        Me.Print_Date.Name = "Print_Date"
        Me.Print_Date.ReadOnly = True
        Me.Print_Date.Width = 91
        '
        'Type1
        '
        Me.Type1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Type1.HeaderText = "Type"
        Me.Type1.Name = "Type1"
        Me.Type1.ReadOnly = True
        Me.Type1.Width = 56
        '
        'DateDue
        '
        Me.DateDue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCellsExceptHeader
        Me.DateDue.DataPropertyName = "Due_Date"
        DataGridViewCellStyle30.Format = "d"
        Me.DateDue.DefaultCellStyle = DataGridViewCellStyle30
        Me.DateDue.HeaderText = "Due Date"
        Me.DateDue.Name = "DateDue"
        Me.DateDue.ReadOnly = True
        Me.DateDue.Width = 5
        '
        'PaidTo
        '
        Me.PaidTo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PaidTo.DataPropertyName = "Vendor_Name"
        Me.PaidTo.HeaderText = "Paid To"
        Me.PaidTo.Name = "PaidTo"
        Me.PaidTo.ReadOnly = True
        '
        'Amount1
        '
        Me.Amount1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Amount1.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = "$0.00"
        Me.Amount1.DefaultCellStyle = DataGridViewCellStyle31
        Me.Amount1.HeaderText = "Amount"
        Me.Amount1.Name = "Amount1"
        Me.Amount1.ReadOnly = True
        Me.Amount1.Width = 68
        '
        'PostID
        '
        Me.PostID.DataPropertyName = "ID"
        Me.PostID.HeaderText = "ID"
        Me.PostID.Name = "PostID"
        Me.PostID.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'ReceiptsDataGridView
        '
        Me.ReceiptsDataGridView.AllowUserToAddRows = False
        Me.ReceiptsDataGridView.AllowUserToDeleteRows = False
        Me.ReceiptsDataGridView.AllowUserToResizeRows = False
        Me.ReceiptsDataGridView.AutoGenerateColumns = False
        Me.ReceiptsDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReceiptsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.ReceiptsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.post1, Me.Entry_Date, Me.Property1, Me.Tenant_Name, Me.Check_Nbr, Me.Type, Me.Check_Amt, Me.DescriptionDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.IDDataGridViewTextBoxColumn, Me.GroupIdDataGridViewTextBoxColumn, Me.TenantIdDataGridViewTextBoxColumn, Me.Propertyid2, Me.TenantNameDataGridViewTextBoxColumn, Me.ReconciledDataGridViewCheckBoxColumn})
        Me.ReceiptsDataGridView.DataSource = Me.ReceiptsBindingSource
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReceiptsDataGridView.DefaultCellStyle = DataGridViewCellStyle44
        Me.CNetHelpProvider.SetHelpKeyword(Me.ReceiptsDataGridView, "2008Prototype_Form_frmPost.htm#frmPost_ReceiptsDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ReceiptsDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ReceiptsDataGridView.Location = New System.Drawing.Point(23, 86)
        Me.ReceiptsDataGridView.Name = "ReceiptsDataGridView"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReceiptsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.ReceiptsDataGridView.RowHeadersVisible = False
        Me.ReceiptsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.ReceiptsDataGridView, True)
        Me.ReceiptsDataGridView.Size = New System.Drawing.Size(753, 220)
        Me.ReceiptsDataGridView.TabIndex = 3
        '
        'post1
        '
        Me.post1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.NullValue = "False"
        Me.post1.DefaultCellStyle = DataGridViewCellStyle46
        Me.post1.HeaderText = "Post"
        Me.post1.Name = "post1"
        Me.post1.Width = 34
        '
        'Entry_Date
        '
        Me.Entry_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Entry_Date.DataPropertyName = "Entry_Date"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Entry_Date.DefaultCellStyle = DataGridViewCellStyle3
        Me.Entry_Date.HeaderText = "Entry Date"
        Me.Entry_Date.Name = "Entry_Date"
        Me.Entry_Date.Width = 82
        '
        'Property1
        '
        Me.Property1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Property1.HeaderText = "Property"
        Me.Property1.MinimumWidth = 150
        Me.Property1.Name = "Property1"
        Me.Property1.Width = 150
        '
        'Tenant_Name
        '
        Me.Tenant_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Tenant_Name.DataPropertyName = "Tenant_Name"
        Me.Tenant_Name.HeaderText = "Name"
        Me.Tenant_Name.Name = "Tenant_Name"
        '
        'Check_Nbr
        '
        Me.Check_Nbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Check_Nbr.DataPropertyName = "Check_Nbr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Check_Nbr.DefaultCellStyle = DataGridViewCellStyle4
        Me.Check_Nbr.HeaderText = "Check Nbr"
        Me.Check_Nbr.Name = "Check_Nbr"
        Me.Check_Nbr.Width = 83
        '
        'Type
        '
        Me.Type.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.ReadOnly = True
        Me.Type.Width = 56
        '
        'Check_Amt
        '
        Me.Check_Amt.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "c2"
        DataGridViewCellStyle5.NullValue = "$0.00"
        Me.Check_Amt.DefaultCellStyle = DataGridViewCellStyle5
        Me.Check_Amt.HeaderText = "Amount"
        Me.Check_Amt.Name = "Check_Amt"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'GroupIdDataGridViewTextBoxColumn
        '
        Me.GroupIdDataGridViewTextBoxColumn.DataPropertyName = "Group_Id"
        Me.GroupIdDataGridViewTextBoxColumn.HeaderText = "Group_Id"
        Me.GroupIdDataGridViewTextBoxColumn.Name = "GroupIdDataGridViewTextBoxColumn"
        Me.GroupIdDataGridViewTextBoxColumn.Visible = False
        '
        'TenantIdDataGridViewTextBoxColumn
        '
        Me.TenantIdDataGridViewTextBoxColumn.DataPropertyName = "Tenant_Id"
        Me.TenantIdDataGridViewTextBoxColumn.HeaderText = "Tenant_Id"
        Me.TenantIdDataGridViewTextBoxColumn.Name = "TenantIdDataGridViewTextBoxColumn"
        Me.TenantIdDataGridViewTextBoxColumn.Visible = False
        '
        'Propertyid2
        '
        Me.Propertyid2.DataPropertyName = "Property_Id"
        Me.Propertyid2.HeaderText = "Property_Id"
        Me.Propertyid2.Name = "Propertyid2"
        Me.Propertyid2.Visible = False
        '
        'TenantNameDataGridViewTextBoxColumn
        '
        Me.TenantNameDataGridViewTextBoxColumn.DataPropertyName = "Tenant_Name"
        Me.TenantNameDataGridViewTextBoxColumn.HeaderText = "Tenant_Name"
        Me.TenantNameDataGridViewTextBoxColumn.Name = "TenantNameDataGridViewTextBoxColumn"
        Me.TenantNameDataGridViewTextBoxColumn.Visible = False
        '
        'ReconciledDataGridViewCheckBoxColumn
        '
        Me.ReconciledDataGridViewCheckBoxColumn.DataPropertyName = "Reconciled"
        Me.ReconciledDataGridViewCheckBoxColumn.HeaderText = "Reconciled"
        Me.ReconciledDataGridViewCheckBoxColumn.Name = "ReconciledDataGridViewCheckBoxColumn"
        Me.ReconciledDataGridViewCheckBoxColumn.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmPost.htm#frmPost_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.RadioButton2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RadioButton1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmPost.htm#frmPost_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmPost.htm#frmPost_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 466)
        Me.SplitContainer1.SplitterDistance = 34
        Me.SplitContainer1.TabIndex = 4
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmPost.htm#frmPost_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(270, 7)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Posting Date:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmPost.htm#frmPost_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(152, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(88, 17)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.Text = "Date Entered"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmPost.htm#frmPost_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(134, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Post Checked Items as of: "
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmPost.htm#frmPost_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(365, 5)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(102, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmPost.htm#frmPost_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmPost.htm#frmPost_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LblStatus)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnPost)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnCancel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmPost.htm#frmPost_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(992, 428)
        Me.SplitContainer2.SplitterDistance = 370
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3, "2008Prototype_Form_frmPost.htm#frmPost_SplitContainer3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.AutoScroll = True
        Me.SplitContainer3.Panel1.Controls.Add(Me.ChecksDataGridView)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ReceiptsDataGridView)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TChargeDataGridView)
        Me.SplitContainer3.Panel1.Controls.Add(Me.dgMiscd)
        Me.SplitContainer3.Panel1.Controls.Add(Me.dgTenant)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ONjournalDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel1, "2008Prototype_Form_frmPost.htm#frmPost_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel1, True)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnView)
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnDelete)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel2, "2008Prototype_Form_frmPost.htm#frmPost_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3, True)
        Me.SplitContainer3.Size = New System.Drawing.Size(992, 370)
        Me.SplitContainer3.SplitterDistance = 856
        Me.SplitContainer3.TabIndex = 5
        '
        'TChargeDataGridView
        '
        Me.TChargeDataGridView.AllowUserToAddRows = False
        Me.TChargeDataGridView.AllowUserToDeleteRows = False
        Me.TChargeDataGridView.AllowUserToResizeColumns = False
        Me.TChargeDataGridView.AllowUserToResizeRows = False
        Me.TChargeDataGridView.AutoGenerateColumns = False
        Me.TChargeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TChargeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.TChargeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Post3, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn3, Me.Charge, Me.Payment, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.ID3})
        Me.TChargeDataGridView.DataSource = Me.TChargeBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TChargeDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.CNetHelpProvider.SetHelpKeyword(Me.TChargeDataGridView, "2008Prototype_Form_frmPost.htm#frmPost_TChargeDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TChargeDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TChargeDataGridView.Location = New System.Drawing.Point(86, 47)
        Me.TChargeDataGridView.Name = "TChargeDataGridView"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TChargeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.TChargeDataGridView.RowHeadersVisible = False
        Me.TChargeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TChargeDataGridView, True)
        Me.TChargeDataGridView.Size = New System.Drawing.Size(674, 220)
        Me.TChargeDataGridView.TabIndex = 3
        '
        'Post3
        '
        Me.Post3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Post3.HeaderText = "Post"
        Me.Post3.Name = "Post3"
        Me.Post3.Width = 34
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Chg_Date"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Tenant_Name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'Charge
        '
        Me.Charge.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Charge.DataPropertyName = "Charge"
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = "$0.00"
        Me.Charge.DefaultCellStyle = DataGridViewCellStyle9
        Me.Charge.HeaderText = "Charge"
        Me.Charge.Name = "Charge"
        Me.Charge.Width = 66
        '
        'Payment
        '
        Me.Payment.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Payment.DataPropertyName = "Payment"
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = "$0.00"
        Me.Payment.DefaultCellStyle = DataGridViewCellStyle10
        Me.Payment.HeaderText = "Payment"
        Me.Payment.Name = "Payment"
        Me.Payment.Width = 73
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Property_Name"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Property"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 71
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Unit_nbr"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 51
        '
        'ID3
        '
        Me.ID3.DataPropertyName = "ID"
        Me.ID3.HeaderText = "ID3"
        Me.ID3.Name = "ID3"
        Me.ID3.Visible = False
        '
        'TChargeBindingSource
        '
        Me.TChargeBindingSource.DataMember = "TCharge"
        Me.TChargeBindingSource.DataSource = Me._2008dataDataSet
        '
        'dgMiscd
        '
        Me.dgMiscd.AllowUserToAddRows = False
        Me.dgMiscd.AllowUserToDeleteRows = False
        Me.dgMiscd.AllowUserToResizeColumns = False
        Me.dgMiscd.AllowUserToResizeRows = False
        Me.dgMiscd.AutoGenerateColumns = False
        Me.dgMiscd.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMiscd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgMiscd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.post5, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Amount, Me.MiscID, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.dgMiscd.DataSource = Me.ONjournalBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgMiscd.DefaultCellStyle = DataGridViewCellStyle21
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgMiscd, "2008Prototype_Form_frmPost.htm#frmPost_dgMiscd")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgMiscd, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgMiscd.Location = New System.Drawing.Point(553, 22)
        Me.dgMiscd.Name = "dgMiscd"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMiscd.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgMiscd.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.dgMiscd, True)
        Me.dgMiscd.Size = New System.Drawing.Size(300, 220)
        Me.dgMiscd.TabIndex = 5
        '
        'post5
        '
        Me.post5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.post5.HeaderText = "Post"
        Me.post5.Name = "post5"
        Me.post5.Width = 34
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OJ_Date"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 55
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Account"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Account"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 72
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Amount.DataPropertyName = "Debit"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle15
        Me.Amount.HeaderText = "Debit"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 57
        '
        'MiscID
        '
        Me.MiscID.DataPropertyName = "ID"
        Me.MiscID.HeaderText = "ID"
        Me.MiscID.Name = "MiscID"
        Me.MiscID.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Group_Id"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Group_Id"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Property_Id"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Property_Id"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'ONjournalBindingSource
        '
        Me.ONjournalBindingSource.DataMember = "ONjournal"
        Me.ONjournalBindingSource.DataSource = Me._2008dataDataSet
        '
        'dgTenant
        '
        Me.dgTenant.AllowUserToAddRows = False
        Me.dgTenant.AllowUserToDeleteRows = False
        Me.dgTenant.AllowUserToResizeColumns = False
        Me.dgTenant.AllowUserToResizeRows = False
        Me.dgTenant.AutoGenerateColumns = False
        Me.dgTenant.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTenant.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgTenant.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Post4, Me.UnitNbrDataGridViewTextBoxColumn, Me.DisplayNameDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn2, Me.GroupIdDataGridViewTextBoxColumn2, Me.PropertyIdDataGridViewTextBoxColumn2, Me.UnitIdDataGridViewTextBoxColumn, Me.CurrentBalanceDataGridViewTextBoxColumn, Me.DDEnabledDataGridViewCheckBoxColumn, Me.DDDateProcessedDataGridViewTextBoxColumn, Me.DDAmountDataGridViewTextBoxColumn, Me.Posted1})
        Me.dgTenant.DataSource = Me.TenantBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTenant.DefaultCellStyle = DataGridViewCellStyle13
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgTenant, "2008Prototype_Form_frmPost.htm#frmPost_dgTenant")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgTenant, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgTenant.Location = New System.Drawing.Point(0, 31)
        Me.dgTenant.Name = "dgTenant"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTenant.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgTenant.RowHeadersVisible = False
        Me.dgTenant.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgTenant, True)
        Me.dgTenant.Size = New System.Drawing.Size(329, 220)
        Me.dgTenant.TabIndex = 4
        '
        'Post4
        '
        Me.Post4.HeaderText = "Post"
        Me.Post4.Name = "Post4"
        Me.Post4.Width = 50
        '
        'UnitNbrDataGridViewTextBoxColumn
        '
        Me.UnitNbrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.UnitNbrDataGridViewTextBoxColumn.DataPropertyName = "Unit_Nbr"
        Me.UnitNbrDataGridViewTextBoxColumn.HeaderText = "Unit "
        Me.UnitNbrDataGridViewTextBoxColumn.Name = "UnitNbrDataGridViewTextBoxColumn"
        Me.UnitNbrDataGridViewTextBoxColumn.Width = 51
        '
        'DisplayNameDataGridViewTextBoxColumn
        '
        Me.DisplayNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DisplayNameDataGridViewTextBoxColumn.DataPropertyName = "DisplayName"
        Me.DisplayNameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.DisplayNameDataGridViewTextBoxColumn.Name = "DisplayNameDataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.Visible = False
        '
        'GroupIdDataGridViewTextBoxColumn2
        '
        Me.GroupIdDataGridViewTextBoxColumn2.DataPropertyName = "Group_Id"
        Me.GroupIdDataGridViewTextBoxColumn2.HeaderText = "Group_Id"
        Me.GroupIdDataGridViewTextBoxColumn2.Name = "GroupIdDataGridViewTextBoxColumn2"
        Me.GroupIdDataGridViewTextBoxColumn2.Visible = False
        '
        'PropertyIdDataGridViewTextBoxColumn2
        '
        Me.PropertyIdDataGridViewTextBoxColumn2.DataPropertyName = "Property_Id"
        Me.PropertyIdDataGridViewTextBoxColumn2.HeaderText = "Property_Id"
        Me.PropertyIdDataGridViewTextBoxColumn2.Name = "PropertyIdDataGridViewTextBoxColumn2"
        Me.PropertyIdDataGridViewTextBoxColumn2.Visible = False
        '
        'UnitIdDataGridViewTextBoxColumn
        '
        Me.UnitIdDataGridViewTextBoxColumn.DataPropertyName = "Unit_Id"
        Me.UnitIdDataGridViewTextBoxColumn.HeaderText = "Unit_Id"
        Me.UnitIdDataGridViewTextBoxColumn.Name = "UnitIdDataGridViewTextBoxColumn"
        Me.UnitIdDataGridViewTextBoxColumn.Visible = False
        '
        'CurrentBalanceDataGridViewTextBoxColumn
        '
        Me.CurrentBalanceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CurrentBalanceDataGridViewTextBoxColumn.DataPropertyName = "Current_Balance"
        DataGridViewCellStyle23.Format = "C2"
        DataGridViewCellStyle23.NullValue = "$0.00"
        Me.CurrentBalanceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.CurrentBalanceDataGridViewTextBoxColumn.HeaderText = "Balance"
        Me.CurrentBalanceDataGridViewTextBoxColumn.Name = "CurrentBalanceDataGridViewTextBoxColumn"
        Me.CurrentBalanceDataGridViewTextBoxColumn.Width = 71
        '
        'DDEnabledDataGridViewCheckBoxColumn
        '
        Me.DDEnabledDataGridViewCheckBoxColumn.DataPropertyName = "DD_Enabled"
        Me.DDEnabledDataGridViewCheckBoxColumn.HeaderText = "DD_Enabled"
        Me.DDEnabledDataGridViewCheckBoxColumn.Name = "DDEnabledDataGridViewCheckBoxColumn"
        Me.DDEnabledDataGridViewCheckBoxColumn.Visible = False
        '
        'DDDateProcessedDataGridViewTextBoxColumn
        '
        Me.DDDateProcessedDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DDDateProcessedDataGridViewTextBoxColumn.DataPropertyName = "DD_DateProcessed"
        DataGridViewCellStyle24.Format = "d"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DDDateProcessedDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.DDDateProcessedDataGridViewTextBoxColumn.HeaderText = "Last DD"
        Me.DDDateProcessedDataGridViewTextBoxColumn.Name = "DDDateProcessedDataGridViewTextBoxColumn"
        Me.DDDateProcessedDataGridViewTextBoxColumn.Width = 71
        '
        'DDAmountDataGridViewTextBoxColumn
        '
        Me.DDAmountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DDAmountDataGridViewTextBoxColumn.DataPropertyName = "DD_Amount"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "C2"
        DataGridViewCellStyle25.NullValue = "$0.00"
        Me.DDAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.DDAmountDataGridViewTextBoxColumn.HeaderText = "Direct Deposit Amount"
        Me.DDAmountDataGridViewTextBoxColumn.Name = "DDAmountDataGridViewTextBoxColumn"
        Me.DDAmountDataGridViewTextBoxColumn.Width = 138
        '
        'Posted1
        '
        Me.Posted1.DataPropertyName = "ID"
        Me.Posted1.HeaderText = "Posted1"
        Me.Posted1.Name = "Posted1"
        Me.Posted1.Visible = False
        '
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        'ONjournalDataGridView
        '
        Me.ONjournalDataGridView.AllowUserToAddRows = False
        Me.ONjournalDataGridView.AllowUserToDeleteRows = False
        Me.ONjournalDataGridView.AllowUserToResizeColumns = False
        Me.ONjournalDataGridView.AllowUserToResizeRows = False
        Me.ONjournalDataGridView.AutoGenerateColumns = False
        Me.ONjournalDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ONjournalDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.ONjournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Post, Me.Entry_Nbr, Me.OJ_Date, Me.Account, Me.Description, Me.Credit, Me.Debit, Me.IDDataGridViewTextBoxColumn1, Me.GroupIdDataGridViewTextBoxColumn1, Me.PropertyIdDataGridViewTextBoxColumn1})
        Me.ONjournalDataGridView.DataSource = Me.ONjournalBindingSource
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ONjournalDataGridView.DefaultCellStyle = DataGridViewCellStyle28
        Me.CNetHelpProvider.SetHelpKeyword(Me.ONjournalDataGridView, "2008Prototype_Form_frmPost.htm#frmPost_ONjournalDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ONjournalDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ONjournalDataGridView.Location = New System.Drawing.Point(59, 3)
        Me.ONjournalDataGridView.Name = "ONjournalDataGridView"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ONjournalDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.ONjournalDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.ONjournalDataGridView, True)
        Me.ONjournalDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.ONjournalDataGridView.TabIndex = 3
        '
        'Post
        '
        Me.Post.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Post.HeaderText = "Post"
        Me.Post.Name = "Post"
        Me.Post.Width = 34
        '
        'Entry_Nbr
        '
        Me.Entry_Nbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Entry_Nbr.DataPropertyName = "Entry_Nbr"
        Me.Entry_Nbr.HeaderText = "#"
        Me.Entry_Nbr.Name = "Entry_Nbr"
        Me.Entry_Nbr.ReadOnly = True
        Me.Entry_Nbr.Width = 39
        '
        'OJ_Date
        '
        Me.OJ_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.OJ_Date.DataPropertyName = "OJ_Date"
        Me.OJ_Date.HeaderText = "Date"
        Me.OJ_Date.Name = "OJ_Date"
        Me.OJ_Date.ReadOnly = True
        Me.OJ_Date.Width = 55
        '
        'Account
        '
        Me.Account.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Account.DataPropertyName = "Account"
        Me.Account.HeaderText = "Account"
        Me.Account.Name = "Account"
        Me.Account.ReadOnly = True
        Me.Account.Width = 72
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'Credit
        '
        Me.Credit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Credit.DataPropertyName = "Credit"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Credit.DefaultCellStyle = DataGridViewCellStyle14
        Me.Credit.HeaderText = "Credit"
        Me.Credit.Name = "Credit"
        Me.Credit.ReadOnly = True
        Me.Credit.Width = 59
        '
        'Debit
        '
        Me.Debit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Debit.DataPropertyName = "Debit"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Debit.DefaultCellStyle = DataGridViewCellStyle16
        Me.Debit.HeaderText = "Debit"
        Me.Debit.Name = "Debit"
        Me.Debit.ReadOnly = True
        Me.Debit.Width = 57
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'GroupIdDataGridViewTextBoxColumn1
        '
        Me.GroupIdDataGridViewTextBoxColumn1.DataPropertyName = "Group_Id"
        Me.GroupIdDataGridViewTextBoxColumn1.HeaderText = "Group_Id"
        Me.GroupIdDataGridViewTextBoxColumn1.Name = "GroupIdDataGridViewTextBoxColumn1"
        Me.GroupIdDataGridViewTextBoxColumn1.Visible = False
        '
        'PropertyIdDataGridViewTextBoxColumn1
        '
        Me.PropertyIdDataGridViewTextBoxColumn1.DataPropertyName = "Property_Id"
        Me.PropertyIdDataGridViewTextBoxColumn1.HeaderText = "Property_Id"
        Me.PropertyIdDataGridViewTextBoxColumn1.Name = "PropertyIdDataGridViewTextBoxColumn1"
        Me.PropertyIdDataGridViewTextBoxColumn1.Visible = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnDelete, "2008Prototype_Form_frmPost.htm#frmPost_btnDelete")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnDelete, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnDelete.Location = New System.Drawing.Point(22, 283)
        Me.btnDelete.Name = "btnDelete"
        Me.CNetHelpProvider.SetShowHelp(Me.btnDelete, True)
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 18
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmPost.htm#frmPost_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(22, 312)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "&Select All"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmPost.htm#frmPost_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(22, 341)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "&Clear "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'LblStatus
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.LblStatus, "2008Prototype_Form_frmPost.htm#frmPost_LblStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LblStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.LblStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar1, Me.ToolStripStatusLabel1})
        Me.LblStatus.Location = New System.Drawing.Point(0, 32)
        Me.LblStatus.Name = "LblStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.LblStatus, True)
        Me.LblStatus.Size = New System.Drawing.Size(992, 22)
        Me.LblStatus.TabIndex = 4
        Me.LblStatus.Text = "StatusStrip1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(250, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ONjournalTableAdapter
        '
        Me.ONjournalTableAdapter.ClearBeforeFill = True
        '
        'TChargeTableAdapter
        '
        Me.TChargeTableAdapter.ClearBeforeFill = True
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'ReceiptItemsBindingSource
        '
        Me.ReceiptItemsBindingSource.DataMember = "ReceiptItems"
        Me.ReceiptItemsBindingSource.DataSource = Me._2008dataDataSet
        '
        'ReceiptItemsTableAdapter
        '
        Me.ReceiptItemsTableAdapter.ClearBeforeFill = True
        '
        'CheckItemsBindingSource
        '
        Me.CheckItemsBindingSource.DataMember = "CheckItems"
        Me.CheckItemsBindingSource.DataSource = Me._2008dataDataSet
        '
        'CheckItemsTableAdapter
        '
        Me.CheckItemsTableAdapter.ClearBeforeFill = True
        '
        'Charges
        '
        Me.Charges.DataMember = "TCharge"
        Me.Charges.DataSource = Me._2008dataDataSet
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'btnView
        '
        Me.btnView.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnView, "2008Prototype_Form_frmPost.htm#frmPost_btnDelete")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnView, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnView.Location = New System.Drawing.Point(22, 3)
        Me.btnView.Name = "btnView"
        Me.CNetHelpProvider.SetShowHelp(Me.btnView, True)
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 19
        Me.btnView.Text = "&View"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'frmPost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmPost.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPost"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Posting form"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.TChargeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMiscd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTenant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LblStatus.ResumeLayout(False)
        Me.LblStatus.PerformLayout()
        CType(Me.ReceiptItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Charges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
