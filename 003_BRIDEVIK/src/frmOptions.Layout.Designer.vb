' The designer body of frmOptions: it creates, places and binds the controls declared in the other pieces.
Partial Class frmOptions

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cmbMovein = New System.Windows.Forms.ComboBox
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtBackgroundImagePath = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.dbDefaultBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UsersTableAdapter
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViolationRulesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViolationRulesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ViolationRulesTableAdapter
        Me.ViolationMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViolationMasterTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ViolationMasterTableAdapter
        Me.dbDefaultTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.dbDefaultTableAdapter
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer
        Me.Tabcontrol1 = New System.Windows.Forms.TabControl
        Me.pnlGeneral = New System.Windows.Forms.TabPage
        Me.cmbNation = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.UsrState3 = New BRIDEVIK.usrState
        Me.pnlTracking = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnlStartup = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.pnlEmail = New System.Windows.Forms.TabPage
        Me.cbEnabled = New System.Windows.Forms.CheckBox
        Me.btnTest = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.pnlPaths = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.DataPathTextBox = New System.Windows.Forms.TextBox
        Me.pnlSteps = New System.Windows.Forms.TabPage
        Me.SplitContainer13 = New System.Windows.Forms.SplitContainer
        Me.ViolationRulesDataGridView = New System.Windows.Forms.DataGridView
        Me.RuleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrAcct3 = New BRIDEVIK.usrAcct
        Me.Button2 = New System.Windows.Forms.Button
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.LetterTextBox = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.FineTextBox = New System.Windows.Forms.TextBox
        Me.RuleNameTextBox = New System.Windows.Forms.TextBox
        Me.pnlEvents = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.ViolationMasterDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer
        Me.Label24 = New System.Windows.Forms.Label
        Me.TITLETextBox = New System.Windows.Forms.TextBox
        Me.CITATIONTextBox1 = New System.Windows.Forms.TextBox
        Me.VERBIAGETextBox1 = New System.Windows.Forms.TextBox
        Me.dgSteps = New System.Windows.Forms.DataGridView
        Me.Step1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rule = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Days = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Letter = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingNavigator4 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnEdit = New System.Windows.Forms.ToolStripButton
        Me.btnEventAddStep = New System.Windows.Forms.ToolStripButton
        Me.btnEventClear = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Label39 = New System.Windows.Forms.Label
        Me.pnlCover = New System.Windows.Forms.TabPage
        Me.lblCover = New System.Windows.Forms.Label
        Me.lblCoverDetail = New System.Windows.Forms.Label
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSaveItem1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.AutoPostCheckBox = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.pnlBackups = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.BackupPathTextBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.Label41 = New System.Windows.Forms.Label
        Me.LogError = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.Button8 = New System.Windows.Forms.Button
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.pnlSecurity = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.UsersDataGridView = New System.Windows.Forms.DataGridView
        Me.UserNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Active = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Level1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.lblSecInfo = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.User_PasswordTextBox = New System.Windows.Forms.TextBox
        Me.lblPwd = New System.Windows.Forms.Label
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.cmbUser = New System.Windows.Forms.ComboBox
        Me.UserNameTextBox = New System.Windows.Forms.TextBox
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.cmbPosting = New System.Windows.Forms.ComboBox
        Me.cmbTicklers = New System.Windows.Forms.ComboBox
        Me.cmbOptions = New System.Windows.Forms.ComboBox
        Me.cmbReports = New System.Windows.Forms.ComboBox
        Me.cmbAccount = New System.Windows.Forms.ComboBox
        Me.Access_CheckbookCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_AccountingCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_UnitCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_PropertyCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_OwnerCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_TenantCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_PayablesCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_ReceivablesCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_PostingCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_TicklersCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_OptionsCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_VendorCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_ReportsCheckBox = New System.Windows.Forms.CheckBox
        Me.cmbProp = New System.Windows.Forms.ComboBox
        Me.cmbCheck = New System.Windows.Forms.ComboBox
        Me.cmbVendors = New System.Windows.Forms.ComboBox
        Me.cmbOwners = New System.Windows.Forms.ComboBox
        Me.cmbTenants = New System.Windows.Forms.ComboBox
        Me.cmbUnits = New System.Windows.Forms.ComboBox
        Me.cmbPayable = New System.Windows.Forms.ComboBox
        Me.cmbReceivables = New System.Windows.Forms.ComboBox
        Me.Access_ToolsCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_ImportCheckBox = New System.Windows.Forms.CheckBox
        Me.Access_WorkOrdersCheckBox = New System.Windows.Forms.CheckBox
        Me.cmbWorkOrders = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Rpt_WorkOrdersCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_VendorsCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_ReceivablesCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_PropertiesCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_PayablesCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_AccountingCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_AdHocCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_FinancialCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_CustomCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_TicklersCheckBox = New System.Windows.Forms.CheckBox
        Me.Rpt_TenantsCheckBox = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BtnCancel = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.pnlEvent = New System.Windows.Forms.Panel
        Me.btnCancelEvent = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtLetter = New System.Windows.Forms.TextBox
        Me.txtFine = New System.Windows.Forms.TextBox
        Me.NUDDays = New System.Windows.Forms.NumericUpDown
        Me.cmbStep = New System.Windows.Forms.ComboBox
        Me.lblEvent = New System.Windows.Forms.Label
        Me.btnEventOK = New System.Windows.Forms.Button
        Me.PasswordsEnabledCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.UserTableAdapter.ClearBeforeFill = True
        Me.ViolationRulesTableAdapter.ClearBeforeFill = True
        Me.ViolationMasterTableAdapter.ClearBeforeFill = True
        Me.dbDefaultTableAdapter.ClearBeforeFill = True
        Me.dbDefaultBindingSource.DataMember = "dbDefault"
        Me.dbDefaultBindingSource.DataSource = Me._2008dataDataSet
        Me.UserBindingSource.DataMember = "Users"
        Me.UserBindingSource.DataSource = Me._2008dataDataSet
        Me.ViolationRulesBindingSource.DataMember = "ViolationRules"
        Me.ViolationRulesBindingSource.DataSource = Me._2008dataDataSet
        Me.ViolationMasterBindingSource.DataMember = "ViolationMaster"
        Me.ViolationMasterBindingSource.DataSource = Me._2008dataDataSet
        '
        'SplitContainer12
        '
        Me.SplitContainer12.Name = "SplitContainer12"
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer12.Size = New System.Drawing.Size(860, 560)
        Me.SplitContainer12.SplitterDistance = 190
        '
        'TreeView1
        '
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Size = New System.Drawing.Size(190, 560)
        Dim pnlGeneralNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General")
        pnlGeneralNode.Name = "pnlGeneral"
        Dim pnlStartupNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Startup")
        pnlStartupNode.Name = "pnlStartup"
        Dim pnlEmailNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("E-mail")
        pnlEmailNode.Name = "pnlEmail"
        Dim pnlPathsNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Paths")
        pnlPathsNode.Name = "pnlPaths"
        Dim pnlBackupsNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backups")
        pnlBackupsNode.Name = "pnlBackups"
        Dim GlobalNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Global Settings", New System.Windows.Forms.TreeNode() {pnlGeneralNode, pnlStartupNode, pnlEmailNode, pnlPathsNode, pnlBackupsNode})
        GlobalNode.Name = "Global"
        Dim pnlSecurityNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Security")
        pnlSecurityNode.Name = "pnlSecurity"
        Dim pnlTrackingNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tracking")
        pnlTrackingNode.Name = "pnlTracking"
        Dim pnlStepsNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Steps")
        pnlStepsNode.Name = "pnlSteps"
        Dim pnlEventsNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Events")
        pnlEventsNode.Name = "pnlEvents"
        Dim DataNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Database Settings", New System.Windows.Forms.TreeNode() {pnlSecurityNode, pnlTrackingNode, pnlStepsNode, pnlEventsNode})
        DataNode.Name = "Data"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {GlobalNode, DataNode})
        '
        'Tabcontrol1
        '
        Me.Tabcontrol1.Name = "Tabcontrol1"
        Me.Tabcontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabcontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Tabcontrol1.Size = New System.Drawing.Size(666, 560)
        '
        'pnlGeneral
        '
        Me.pnlGeneral.Name = "pnlGeneral"
        Me.pnlGeneral.Text = "General"
        Me.pnlGeneral.UseVisualStyleBackColor = True
        Me.pnlGeneral.Location = New System.Drawing.Point(4, 22)
        Me.pnlGeneral.Size = New System.Drawing.Size(658, 534)
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 454)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(658, 80)
        '
        'cmbMovein
        '
        Me.cmbMovein.Name = "cmbMovein"
        Me.cmbMovein.Location = New System.Drawing.Point(8, 8)
        Me.cmbMovein.Size = New System.Drawing.Size(160, 22)
        '
        'CheckBox8
        '
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Location = New System.Drawing.Point(174, 8)
        Me.CheckBox8.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox8.Text = "CheckBox8"
        '
        'Label63
        '
        Me.Label63.Name = "Label63"
        Me.Label63.Location = New System.Drawing.Point(350, 8)
        Me.Label63.Size = New System.Drawing.Size(120, 22)
        Me.Label63.Text = ""
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Name = "Label64"
        Me.Label64.Location = New System.Drawing.Point(8, 34)
        Me.Label64.Size = New System.Drawing.Size(120, 22)
        Me.Label64.Text = ""
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox9
        '
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Location = New System.Drawing.Point(134, 34)
        Me.CheckBox9.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox9.Text = "CheckBox9"
        '
        'Label67
        '
        Me.Label67.Name = "Label67"
        Me.Label67.Location = New System.Drawing.Point(310, 34)
        Me.Label67.Size = New System.Drawing.Size(120, 22)
        Me.Label67.Text = ""
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox10
        '
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Location = New System.Drawing.Point(436, 34)
        Me.CheckBox10.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox10.Text = "CheckBox10"
        '
        'ComboBox3
        '
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Location = New System.Drawing.Point(8, 60)
        Me.ComboBox3.Size = New System.Drawing.Size(160, 22)
        '
        'Label68
        '
        Me.Label68.Name = "Label68"
        Me.Label68.Location = New System.Drawing.Point(174, 60)
        Me.Label68.Size = New System.Drawing.Size(120, 22)
        Me.Label68.Text = "Background Image Path:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBackgroundImagePath
        '
        Me.txtBackgroundImagePath.Name = "txtBackgroundImagePath"
        Me.txtBackgroundImagePath.Location = New System.Drawing.Point(300, 60)
        Me.txtBackgroundImagePath.Size = New System.Drawing.Size(160, 22)
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(466, 60)
        Me.Button4.Size = New System.Drawing.Size(100, 22)
        Me.Button4.Text = "Browse..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Name = "Label70"
        Me.Label70.Location = New System.Drawing.Point(8, 86)
        Me.Label70.Size = New System.Drawing.Size(120, 22)
        Me.Label70.Text = ""
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Location = New System.Drawing.Point(134, 86)
        Me.NumericUpDown4.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Location = New System.Drawing.Point(210, 86)
        Me.UsrAcct1.Size = New System.Drawing.Size(230, 22)
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.Location = New System.Drawing.Point(8, 112)
        Me.UsrAcct2.Size = New System.Drawing.Size(230, 22)
        '
        'cmbNation
        '
        Me.cmbNation.Name = "cmbNation"
        Me.cmbNation.Location = New System.Drawing.Point(244, 112)
        Me.cmbNation.Size = New System.Drawing.Size(160, 22)
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Location = New System.Drawing.Point(410, 112)
        Me.Label34.Size = New System.Drawing.Size(120, 22)
        Me.Label34.Text = ""
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.Location = New System.Drawing.Point(8, 138)
        Me.Label38.Size = New System.Drawing.Size(120, 22)
        Me.Label38.Text = ""
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Location = New System.Drawing.Point(134, 138)
        Me.NumericUpDown3.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'UsrState3
        '
        Me.UsrState3.Name = "UsrState3"
        Me.UsrState3.Location = New System.Drawing.Point(210, 138)
        Me.UsrState3.Size = New System.Drawing.Size(60, 22)
        '
        'Label41
        '
        Me.Label41.Name = "Label41"
        Me.Label41.Location = New System.Drawing.Point(276, 138)
        Me.Label41.Size = New System.Drawing.Size(120, 22)
        Me.Label41.Text = ""
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LogError
        '
        Me.LogError.Name = "LogError"
        Me.LogError.Location = New System.Drawing.Point(402, 138)
        Me.LogError.Size = New System.Drawing.Size(170, 22)
        Me.LogError.Text = "Log errors"
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.Location = New System.Drawing.Point(8, 164)
        Me.Label42.Size = New System.Drawing.Size(120, 22)
        Me.Label42.Text = ""
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(134, 164)
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.Text = ""
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Location = New System.Drawing.Point(260, 164)
        Me.Label58.Size = New System.Drawing.Size(120, 22)
        Me.Label58.Text = ""
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Name = "Label57"
        Me.Label57.Location = New System.Drawing.Point(386, 164)
        Me.Label57.Size = New System.Drawing.Size(120, 22)
        Me.Label57.Text = ""
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Name = "Label56"
        Me.Label56.Location = New System.Drawing.Point(8, 190)
        Me.Label56.Size = New System.Drawing.Size(120, 22)
        Me.Label56.Text = ""
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox2
        '
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(134, 190)
        Me.ComboBox2.Size = New System.Drawing.Size(160, 22)
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(300, 190)
        Me.ComboBox1.Size = New System.Drawing.Size(160, 22)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Location = New System.Drawing.Point(466, 190)
        Me.DateTimePicker2.Size = New System.Drawing.Size(140, 22)
        '
        'pnlStartup
        '
        Me.pnlStartup.Name = "pnlStartup"
        Me.pnlStartup.Text = "Startup"
        Me.pnlStartup.UseVisualStyleBackColor = True
        Me.pnlStartup.Location = New System.Drawing.Point(4, 22)
        Me.pnlStartup.Size = New System.Drawing.Size(658, 534)
        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Size = New System.Drawing.Size(120, 22)
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(134, 8)
        Me.Label5.Size = New System.Drawing.Size(120, 22)
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoPostCheckBox
        '
        Me.AutoPostCheckBox.Name = "AutoPostCheckBox"
        Me.AutoPostCheckBox.Location = New System.Drawing.Point(260, 8)
        Me.AutoPostCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.AutoPostCheckBox.Text = "Post automatically"
        Me.AutoPostCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.dbDefaultBindingSource, "AutoPost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(436, 8)
        Me.Label13.Size = New System.Drawing.Size(120, 22)
        Me.Label13.Text = ""
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(8, 34)
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(134, 34)
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.Text = ""
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(260, 34)
        Me.Label22.Size = New System.Drawing.Size(120, 22)
        Me.Label22.Text = ""
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(386, 34)
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.Text = ""
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(8, 60)
        Me.Label18.Size = New System.Drawing.Size(120, 22)
        Me.Label18.Text = ""
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox1
        '
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(134, 60)
        Me.CheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox1.Text = "CheckBox1"
        '
        'pnlEmail
        '
        Me.pnlEmail.Name = "pnlEmail"
        Me.pnlEmail.Text = "E-mail"
        Me.pnlEmail.UseVisualStyleBackColor = True
        Me.pnlEmail.Location = New System.Drawing.Point(4, 22)
        Me.pnlEmail.Size = New System.Drawing.Size(658, 534)
        '
        'cbEnabled
        '
        Me.cbEnabled.Name = "cbEnabled"
        Me.cbEnabled.Location = New System.Drawing.Point(8, 8)
        Me.cbEnabled.Size = New System.Drawing.Size(170, 22)
        Me.cbEnabled.Text = "Enabled"
        '
        'btnTest
        '
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Location = New System.Drawing.Point(184, 8)
        Me.btnTest.Size = New System.Drawing.Size(100, 22)
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(290, 8)
        Me.Label33.Size = New System.Drawing.Size(120, 22)
        Me.Label33.Text = "E-mail account:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(416, 8)
        Me.TextBox5.Size = New System.Drawing.Size(160, 22)
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.BRIDEVIK.My.MySettings.Default, "EmailAccount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Location = New System.Drawing.Point(8, 34)
        Me.Label32.Size = New System.Drawing.Size(120, 22)
        Me.Label32.Text = "SMTP server:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(134, 34)
        Me.TextBox4.Size = New System.Drawing.Size(160, 22)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.BRIDEVIK.My.MySettings.Default, "EmailServer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(300, 34)
        Me.TextBox3.Size = New System.Drawing.Size(160, 22)
        Me.TextBox3.UseSystemPasswordChar = True
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.BRIDEVIK.My.MySettings.Default, "EmailPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'RadioButton10
        '
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Location = New System.Drawing.Point(466, 34)
        Me.RadioButton10.Size = New System.Drawing.Size(150, 22)
        Me.RadioButton10.Text = "Send through Outlook"
        Me.RadioButton10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.BRIDEVIK.My.MySettings.Default, "UseOutlook", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'RadioButton9
        '
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Location = New System.Drawing.Point(8, 60)
        Me.RadioButton9.Size = New System.Drawing.Size(150, 22)
        Me.RadioButton9.Text = "Send by SMTP"
        Me.RadioButton9.Checked = Not Global.BRIDEVIK.My.MySettings.Default.UseOutlook
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(164, 60)
        Me.Label12.Size = New System.Drawing.Size(120, 22)
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlPaths
        '
        Me.pnlPaths.Name = "pnlPaths"
        Me.pnlPaths.Text = "Paths"
        Me.pnlPaths.UseVisualStyleBackColor = True
        Me.pnlPaths.Location = New System.Drawing.Point(4, 22)
        Me.pnlPaths.Size = New System.Drawing.Size(658, 534)
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Location = New System.Drawing.Point(8, 8)
        Me.Button5.Size = New System.Drawing.Size(100, 22)
        Me.Button5.Text = "Browse..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Location = New System.Drawing.Point(114, 8)
        Me.btnBrowse.Size = New System.Drawing.Size(100, 22)
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Location = New System.Drawing.Point(220, 8)
        Me.Button6.Size = New System.Drawing.Size(100, 22)
        Me.Button6.Text = "Browse..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(326, 8)
        Me.TextBox6.Size = New System.Drawing.Size(160, 22)
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(8, 34)
        Me.Label1.Size = New System.Drawing.Size(120, 22)
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(134, 34)
        Me.TextBox2.Size = New System.Drawing.Size(160, 22)
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Location = New System.Drawing.Point(300, 34)
        Me.Label7.Size = New System.Drawing.Size(120, 22)
        Me.Label7.Text = "Data Path:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataPathTextBox
        '
        Me.DataPathTextBox.Name = "DataPathTextBox"
        Me.DataPathTextBox.Location = New System.Drawing.Point(426, 34)
        Me.DataPathTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'pnlBackups
        '
        Me.pnlBackups.Name = "pnlBackups"
        Me.pnlBackups.Text = "Backups"
        Me.pnlBackups.UseVisualStyleBackColor = True
        Me.pnlBackups.Location = New System.Drawing.Point(4, 22)
        Me.pnlBackups.Size = New System.Drawing.Size(658, 534)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 444)
        Me.SplitContainer4.Size = New System.Drawing.Size(658, 90)
        Me.SplitContainer4.SplitterDistance = 219
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(8, 86)
        Me.Label17.Size = New System.Drawing.Size(120, 22)
        Me.Label17.Text = ""
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(8, 34)
        Me.Label16.Size = New System.Drawing.Size(120, 22)
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.Location = New System.Drawing.Point(8, 60)
        Me.Label15.Size = New System.Drawing.Size(120, 22)
        Me.Label15.Text = ""
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(8, 8)
        Me.Button1.Size = New System.Drawing.Size(100, 22)
        Me.Button1.Text = "Browse..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BackupPathTextBox
        '
        Me.BackupPathTextBox.Name = "BackupPathTextBox"
        Me.BackupPathTextBox.Location = New System.Drawing.Point(114, 8)
        Me.BackupPathTextBox.Size = New System.Drawing.Size(100, 22)
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(8, 138)
        Me.Label9.Size = New System.Drawing.Size(120, 22)
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SplitContainer4.Panel1.AutoScroll = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Size = New System.Drawing.Size(658, 444)
        Me.SplitContainer7.SplitterDistance = 300
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Location = New System.Drawing.Point(8, 8)
        Me.Button8.Size = New System.Drawing.Size(100, 22)
        Me.Button8.Text = "Back Up Now"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Location = New System.Drawing.Point(114, 8)
        Me.CheckBox3.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox3.Text = "CheckBox3"
        '
        'CheckBox2
        '
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Location = New System.Drawing.Point(8, 34)
        Me.CheckBox2.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox2.Text = "Check for updates every"
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.BRIDEVIK.My.MySettings.Default, "CheckForUpdates", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Location = New System.Drawing.Point(184, 34)
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.BRIDEVIK.My.MySettings.Default, "DaysToUpdate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'CheckBox4
        '
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Location = New System.Drawing.Point(8, 60)
        Me.CheckBox4.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox4.Text = "Back up when closing"
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.BRIDEVIK.My.MySettings.Default, "AutoBackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'CheckBox5
        '
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Location = New System.Drawing.Point(8, 86)
        Me.CheckBox5.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox5.Text = "Ask before backing up"
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.BRIDEVIK.My.MySettings.Default, "PromptBackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Label50
        '
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(8, 112)
        Me.Label50.Size = New System.Drawing.Size(120, 22)
        Me.Label50.Text = ""
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Name = "Label51"
        Me.Label51.Location = New System.Drawing.Point(134, 112)
        Me.Label51.Size = New System.Drawing.Size(120, 22)
        Me.Label51.Text = ""
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Location = New System.Drawing.Point(8, 138)
        Me.Label49.Size = New System.Drawing.Size(120, 22)
        Me.Label49.Text = ""
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox6
        '
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Location = New System.Drawing.Point(8, 164)
        Me.CheckBox6.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox6.Text = "CheckBox6"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 190)
        Me.DateTimePicker1.Size = New System.Drawing.Size(140, 22)
        '
        'CheckBox7
        '
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Location = New System.Drawing.Point(8, 216)
        Me.CheckBox7.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox7.Text = "CheckBox7"
        '
        'pnlSecurity
        '
        Me.pnlSecurity.Name = "pnlSecurity"
        Me.pnlSecurity.Text = "Security"
        Me.pnlSecurity.UseVisualStyleBackColor = True
        Me.pnlSecurity.Location = New System.Drawing.Point(4, 22)
        Me.pnlSecurity.Size = New System.Drawing.Size(658, 534)
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BtnCancel, Me.btnSave})
        Me.BindingNavigator1.BindingSource = Me.UserBindingSource
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "Save"
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.Size = New System.Drawing.Size(658, 25)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Size = New System.Drawing.Size(658, 509)
        Me.SplitContainer1.SplitterDistance = 220
        '
        'UsersDataGridView
        '
        Me.UsersDataGridView.Name = "UsersDataGridView"
        Me.UsersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UsersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UsersDataGridView.Size = New System.Drawing.Size(220, 509)
        Me.UsersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserNameDataGridViewTextBoxColumn, Me.Active, Me.Level1, Me.Column7, Me.Status})
        Me.UserNameDataGridViewTextBoxColumn.Name = "UserNameDataGridViewTextBoxColumn"
        Me.UserNameDataGridViewTextBoxColumn.DataPropertyName = "UserName"
        Me.UserNameDataGridViewTextBoxColumn.HeaderText = "User Name"
        Me.Active.Name = "Active"
        Me.Active.DataPropertyName = "Active"
        Me.Active.HeaderText = "Active"
        Me.Level1.Name = "Level1"
        Me.Level1.HeaderText = "Level1"
        Me.Column7.Name = "Column7"
        Me.Column7.HeaderText = ""
        Me.Status.Name = "Status"
        Me.Status.HeaderText = "Status"
        Me.UsersDataGridView.DataSource = Me.UserBindingSource
        Me.UsersDataGridView.AllowUserToAddRows = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Size = New System.Drawing.Size(434, 509)
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.SplitterDistance = 130
        '
        'lblSecInfo
        '
        Me.lblSecInfo.Name = "lblSecInfo"
        Me.lblSecInfo.Location = New System.Drawing.Point(0, 8)
        Me.lblSecInfo.Size = New System.Drawing.Size(82, 22)
        Me.lblSecInfo.Text = "User Name:"
        Me.lblSecInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Location = New System.Drawing.Point(234, 34)
        Me.Button7.Size = New System.Drawing.Size(120, 22)
        Me.Button7.Text = "Change Password"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.Location = New System.Drawing.Point(0, 60)
        Me.Label40.Size = New System.Drawing.Size(82, 22)
        Me.Label40.Text = "Confirm:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Location = New System.Drawing.Point(88, 60)
        Me.TextBox7.Size = New System.Drawing.Size(140, 22)
        Me.TextBox7.UseSystemPasswordChar = True
        '
        'User_PasswordTextBox
        '
        Me.User_PasswordTextBox.Name = "User_PasswordTextBox"
        Me.User_PasswordTextBox.Location = New System.Drawing.Point(88, 34)
        Me.User_PasswordTextBox.Size = New System.Drawing.Size(140, 22)
        Me.User_PasswordTextBox.UseSystemPasswordChar = True
        Me.User_PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserBindingSource, "User_Password", True))
        '
        'lblPwd
        '
        Me.lblPwd.Name = "lblPwd"
        Me.lblPwd.Location = New System.Drawing.Point(0, 34)
        Me.lblPwd.Size = New System.Drawing.Size(82, 22)
        Me.lblPwd.Text = "Password:"
        Me.lblPwd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStatus
        '
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Location = New System.Drawing.Point(88, 86)
        Me.cmbStatus.Size = New System.Drawing.Size(140, 22)
        '
        'cmbUser
        '
        Me.cmbUser.Name = "cmbUser"
        Me.cmbUser.Location = New System.Drawing.Point(234, 8)
        Me.cmbUser.Size = New System.Drawing.Size(120, 22)
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Location = New System.Drawing.Point(88, 8)
        Me.UserNameTextBox.Size = New System.Drawing.Size(140, 22)
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserBindingSource, "UserName", True))
        '
        'PasswordsEnabledCheckBox
        '
        Me.PasswordsEnabledCheckBox.Name = "PasswordsEnabledCheckBox"
        Me.PasswordsEnabledCheckBox.Location = New System.Drawing.Point(234, 86)
        Me.PasswordsEnabledCheckBox.Size = New System.Drawing.Size(150, 22)
        Me.PasswordsEnabledCheckBox.Text = "Passwords enabled"
        Me.SplitContainer2.Panel1.AutoScroll = True
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Size = New System.Drawing.Size(434, 375)
        Me.SplitContainer6.SplitterDistance = 270
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(270, 375)
        '
        'cmbPosting
        '
        Me.cmbPosting.Name = "cmbPosting"
        Me.cmbPosting.Location = New System.Drawing.Point(8, 8)
        Me.cmbPosting.Size = New System.Drawing.Size(160, 22)
        '
        'cmbTicklers
        '
        Me.cmbTicklers.Name = "cmbTicklers"
        Me.cmbTicklers.Location = New System.Drawing.Point(8, 34)
        Me.cmbTicklers.Size = New System.Drawing.Size(160, 22)
        '
        'cmbOptions
        '
        Me.cmbOptions.Name = "cmbOptions"
        Me.cmbOptions.Location = New System.Drawing.Point(8, 60)
        Me.cmbOptions.Size = New System.Drawing.Size(160, 22)
        '
        'cmbReports
        '
        Me.cmbReports.Name = "cmbReports"
        Me.cmbReports.Location = New System.Drawing.Point(8, 86)
        Me.cmbReports.Size = New System.Drawing.Size(160, 22)
        '
        'cmbAccount
        '
        Me.cmbAccount.Name = "cmbAccount"
        Me.cmbAccount.Location = New System.Drawing.Point(8, 112)
        Me.cmbAccount.Size = New System.Drawing.Size(160, 22)
        '
        'Access_CheckbookCheckBox
        '
        Me.Access_CheckbookCheckBox.Name = "Access_CheckbookCheckBox"
        Me.Access_CheckbookCheckBox.Location = New System.Drawing.Point(8, 138)
        Me.Access_CheckbookCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_CheckbookCheckBox.Text = "Access Checkbook"
        Me.Access_CheckbookCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Checkbook", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_AccountingCheckBox
        '
        Me.Access_AccountingCheckBox.Name = "Access_AccountingCheckBox"
        Me.Access_AccountingCheckBox.Location = New System.Drawing.Point(8, 164)
        Me.Access_AccountingCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_AccountingCheckBox.Text = "Access Accounting"
        Me.Access_AccountingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Accounting", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_UnitCheckBox
        '
        Me.Access_UnitCheckBox.Name = "Access_UnitCheckBox"
        Me.Access_UnitCheckBox.Location = New System.Drawing.Point(8, 190)
        Me.Access_UnitCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_UnitCheckBox.Text = "Access Unit"
        Me.Access_UnitCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Unit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_PropertyCheckBox
        '
        Me.Access_PropertyCheckBox.Name = "Access_PropertyCheckBox"
        Me.Access_PropertyCheckBox.Location = New System.Drawing.Point(8, 216)
        Me.Access_PropertyCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_PropertyCheckBox.Text = "Access Property"
        Me.Access_PropertyCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Property", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_OwnerCheckBox
        '
        Me.Access_OwnerCheckBox.Name = "Access_OwnerCheckBox"
        Me.Access_OwnerCheckBox.Location = New System.Drawing.Point(8, 242)
        Me.Access_OwnerCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_OwnerCheckBox.Text = "Access Owner"
        Me.Access_OwnerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Owner", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_TenantCheckBox
        '
        Me.Access_TenantCheckBox.Name = "Access_TenantCheckBox"
        Me.Access_TenantCheckBox.Location = New System.Drawing.Point(8, 268)
        Me.Access_TenantCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_TenantCheckBox.Text = "Access Tenant"
        Me.Access_TenantCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Tenant", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_PayablesCheckBox
        '
        Me.Access_PayablesCheckBox.Name = "Access_PayablesCheckBox"
        Me.Access_PayablesCheckBox.Location = New System.Drawing.Point(8, 294)
        Me.Access_PayablesCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_PayablesCheckBox.Text = "Access Payables"
        Me.Access_PayablesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Payables", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_ReceivablesCheckBox
        '
        Me.Access_ReceivablesCheckBox.Name = "Access_ReceivablesCheckBox"
        Me.Access_ReceivablesCheckBox.Location = New System.Drawing.Point(8, 320)
        Me.Access_ReceivablesCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_ReceivablesCheckBox.Text = "Access Receivables"
        Me.Access_ReceivablesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Receivables", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_PostingCheckBox
        '
        Me.Access_PostingCheckBox.Name = "Access_PostingCheckBox"
        Me.Access_PostingCheckBox.Location = New System.Drawing.Point(8, 346)
        Me.Access_PostingCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_PostingCheckBox.Text = "Access Posting"
        Me.Access_PostingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Posting", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_TicklersCheckBox
        '
        Me.Access_TicklersCheckBox.Name = "Access_TicklersCheckBox"
        Me.Access_TicklersCheckBox.Location = New System.Drawing.Point(8, 372)
        Me.Access_TicklersCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_TicklersCheckBox.Text = "Access Ticklers"
        Me.Access_TicklersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Ticklers", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_OptionsCheckBox
        '
        Me.Access_OptionsCheckBox.Name = "Access_OptionsCheckBox"
        Me.Access_OptionsCheckBox.Location = New System.Drawing.Point(8, 398)
        Me.Access_OptionsCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_OptionsCheckBox.Text = "Access Options"
        Me.Access_OptionsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Options", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_VendorCheckBox
        '
        Me.Access_VendorCheckBox.Name = "Access_VendorCheckBox"
        Me.Access_VendorCheckBox.Location = New System.Drawing.Point(8, 424)
        Me.Access_VendorCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_VendorCheckBox.Text = "Access Vendor"
        Me.Access_VendorCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Vendor", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_ReportsCheckBox
        '
        Me.Access_ReportsCheckBox.Name = "Access_ReportsCheckBox"
        Me.Access_ReportsCheckBox.Location = New System.Drawing.Point(8, 450)
        Me.Access_ReportsCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_ReportsCheckBox.Text = "Access Reports"
        Me.Access_ReportsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Reports", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'cmbProp
        '
        Me.cmbProp.Name = "cmbProp"
        Me.cmbProp.Location = New System.Drawing.Point(8, 476)
        Me.cmbProp.Size = New System.Drawing.Size(160, 22)
        '
        'cmbCheck
        '
        Me.cmbCheck.Name = "cmbCheck"
        Me.cmbCheck.Location = New System.Drawing.Point(8, 502)
        Me.cmbCheck.Size = New System.Drawing.Size(160, 22)
        '
        'cmbVendors
        '
        Me.cmbVendors.Name = "cmbVendors"
        Me.cmbVendors.Location = New System.Drawing.Point(8, 528)
        Me.cmbVendors.Size = New System.Drawing.Size(160, 22)
        '
        'cmbOwners
        '
        Me.cmbOwners.Name = "cmbOwners"
        Me.cmbOwners.Location = New System.Drawing.Point(8, 554)
        Me.cmbOwners.Size = New System.Drawing.Size(160, 22)
        '
        'cmbTenants
        '
        Me.cmbTenants.Name = "cmbTenants"
        Me.cmbTenants.Location = New System.Drawing.Point(8, 580)
        Me.cmbTenants.Size = New System.Drawing.Size(160, 22)
        '
        'cmbUnits
        '
        Me.cmbUnits.Name = "cmbUnits"
        Me.cmbUnits.Location = New System.Drawing.Point(8, 606)
        Me.cmbUnits.Size = New System.Drawing.Size(160, 22)
        '
        'cmbPayable
        '
        Me.cmbPayable.Name = "cmbPayable"
        Me.cmbPayable.Location = New System.Drawing.Point(8, 632)
        Me.cmbPayable.Size = New System.Drawing.Size(160, 22)
        '
        'cmbReceivables
        '
        Me.cmbReceivables.Name = "cmbReceivables"
        Me.cmbReceivables.Location = New System.Drawing.Point(8, 658)
        Me.cmbReceivables.Size = New System.Drawing.Size(160, 22)
        '
        'Access_ToolsCheckBox
        '
        Me.Access_ToolsCheckBox.Name = "Access_ToolsCheckBox"
        Me.Access_ToolsCheckBox.Location = New System.Drawing.Point(8, 684)
        Me.Access_ToolsCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_ToolsCheckBox.Text = "Access Tools"
        Me.Access_ToolsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Tools", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_ImportCheckBox
        '
        Me.Access_ImportCheckBox.Name = "Access_ImportCheckBox"
        Me.Access_ImportCheckBox.Location = New System.Drawing.Point(8, 710)
        Me.Access_ImportCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_ImportCheckBox.Text = "Access Import"
        Me.Access_ImportCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_Import", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Access_WorkOrdersCheckBox
        '
        Me.Access_WorkOrdersCheckBox.Name = "Access_WorkOrdersCheckBox"
        Me.Access_WorkOrdersCheckBox.Location = New System.Drawing.Point(8, 736)
        Me.Access_WorkOrdersCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Access_WorkOrdersCheckBox.Text = "Access Work Orders"
        Me.Access_WorkOrdersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "Access_WorkOrders", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'cmbWorkOrders
        '
        Me.cmbWorkOrders.Name = "cmbWorkOrders"
        Me.cmbWorkOrders.Location = New System.Drawing.Point(8, 762)
        Me.cmbWorkOrders.Size = New System.Drawing.Size(160, 22)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(8, 788)
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.Text = "Access"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel1.AutoScroll = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(160, 375)
        '
        'Rpt_WorkOrdersCheckBox
        '
        Me.Rpt_WorkOrdersCheckBox.Name = "Rpt_WorkOrdersCheckBox"
        Me.Rpt_WorkOrdersCheckBox.Location = New System.Drawing.Point(8, 8)
        Me.Rpt_WorkOrdersCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_WorkOrdersCheckBox.Text = "Rpt Work Orders"
        Me.Rpt_WorkOrdersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_WorkOrders", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_VendorsCheckBox
        '
        Me.Rpt_VendorsCheckBox.Name = "Rpt_VendorsCheckBox"
        Me.Rpt_VendorsCheckBox.Location = New System.Drawing.Point(8, 34)
        Me.Rpt_VendorsCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_VendorsCheckBox.Text = "Rpt Vendors"
        Me.Rpt_VendorsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Vendors", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_ReceivablesCheckBox
        '
        Me.Rpt_ReceivablesCheckBox.Name = "Rpt_ReceivablesCheckBox"
        Me.Rpt_ReceivablesCheckBox.Location = New System.Drawing.Point(8, 60)
        Me.Rpt_ReceivablesCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_ReceivablesCheckBox.Text = "Rpt Receivables"
        Me.Rpt_ReceivablesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Receivables", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_PropertiesCheckBox
        '
        Me.Rpt_PropertiesCheckBox.Name = "Rpt_PropertiesCheckBox"
        Me.Rpt_PropertiesCheckBox.Location = New System.Drawing.Point(8, 86)
        Me.Rpt_PropertiesCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_PropertiesCheckBox.Text = "Rpt Properties"
        Me.Rpt_PropertiesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Properties", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_PayablesCheckBox
        '
        Me.Rpt_PayablesCheckBox.Name = "Rpt_PayablesCheckBox"
        Me.Rpt_PayablesCheckBox.Location = New System.Drawing.Point(8, 112)
        Me.Rpt_PayablesCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_PayablesCheckBox.Text = "Rpt Payables"
        Me.Rpt_PayablesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Payables", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_AccountingCheckBox
        '
        Me.Rpt_AccountingCheckBox.Name = "Rpt_AccountingCheckBox"
        Me.Rpt_AccountingCheckBox.Location = New System.Drawing.Point(8, 138)
        Me.Rpt_AccountingCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_AccountingCheckBox.Text = "Rpt Accounting"
        Me.Rpt_AccountingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Accounting", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_AdHocCheckBox
        '
        Me.Rpt_AdHocCheckBox.Name = "Rpt_AdHocCheckBox"
        Me.Rpt_AdHocCheckBox.Location = New System.Drawing.Point(8, 164)
        Me.Rpt_AdHocCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_AdHocCheckBox.Text = "Rpt Ad Hoc"
        Me.Rpt_AdHocCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_AdHoc", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_FinancialCheckBox
        '
        Me.Rpt_FinancialCheckBox.Name = "Rpt_FinancialCheckBox"
        Me.Rpt_FinancialCheckBox.Location = New System.Drawing.Point(8, 190)
        Me.Rpt_FinancialCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_FinancialCheckBox.Text = "Rpt Financial"
        Me.Rpt_FinancialCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Financial", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_CustomCheckBox
        '
        Me.Rpt_CustomCheckBox.Name = "Rpt_CustomCheckBox"
        Me.Rpt_CustomCheckBox.Location = New System.Drawing.Point(8, 216)
        Me.Rpt_CustomCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_CustomCheckBox.Text = "Rpt Custom"
        Me.Rpt_CustomCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Custom", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_TicklersCheckBox
        '
        Me.Rpt_TicklersCheckBox.Name = "Rpt_TicklersCheckBox"
        Me.Rpt_TicklersCheckBox.Location = New System.Drawing.Point(8, 242)
        Me.Rpt_TicklersCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_TicklersCheckBox.Text = "Rpt Ticklers"
        Me.Rpt_TicklersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Ticklers", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Rpt_TenantsCheckBox
        '
        Me.Rpt_TenantsCheckBox.Name = "Rpt_TenantsCheckBox"
        Me.Rpt_TenantsCheckBox.Location = New System.Drawing.Point(8, 268)
        Me.Rpt_TenantsCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Rpt_TenantsCheckBox.Text = "Rpt Tenants"
        Me.Rpt_TenantsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UserBindingSource, "rpt_Tenants", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(8, 294)
        Me.Label14.Size = New System.Drawing.Size(120, 22)
        Me.Label14.Text = "Reports"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Visible = False
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox1.Text = "Group Box1"
        '
        'Label59
        '
        Me.Label59.Name = "Label59"
        Me.Label59.Location = New System.Drawing.Point(8, 8)
        Me.Label59.Size = New System.Drawing.Size(120, 22)
        Me.Label59.Text = ""
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Name = "Label60"
        Me.Label60.Location = New System.Drawing.Point(8, 34)
        Me.Label60.Size = New System.Drawing.Size(120, 22)
        Me.Label60.Text = ""
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTracking
        '
        Me.pnlTracking.Name = "pnlTracking"
        Me.pnlTracking.Text = "Tracking"
        Me.pnlTracking.UseVisualStyleBackColor = True
        Me.pnlTracking.Location = New System.Drawing.Point(4, 22)
        Me.pnlTracking.Size = New System.Drawing.Size(658, 534)
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Size = New System.Drawing.Size(120, 22)
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Name = "Label39"
        Me.Label39.Location = New System.Drawing.Point(134, 8)
        Me.Label39.Size = New System.Drawing.Size(120, 22)
        Me.Label39.Text = ""
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Size = New System.Drawing.Size(658, 534)
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer3.SplitterDistance = 120
        '
        'pnlSteps
        '
        Me.pnlSteps.Name = "pnlSteps"
        Me.pnlSteps.Text = "Steps"
        Me.pnlSteps.UseVisualStyleBackColor = True
        Me.pnlSteps.Location = New System.Drawing.Point(4, 22)
        Me.pnlSteps.Size = New System.Drawing.Size(658, 534)
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorDeleteItem1, Me.ToolStripButton8, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorSaveItem})
        Me.BindingNavigator2.BindingSource = Me.ViolationRulesBindingSource
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "|<"
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "<"
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = ">|"
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Text = "Save"
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.Size = New System.Drawing.Size(658, 25)
        '
        'SplitContainer13
        '
        Me.SplitContainer13.Name = "SplitContainer13"
        Me.SplitContainer13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer13.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer13.Size = New System.Drawing.Size(658, 509)
        Me.SplitContainer13.SplitterDistance = 300
        '
        'ViolationRulesDataGridView
        '
        Me.ViolationRulesDataGridView.Name = "ViolationRulesDataGridView"
        Me.ViolationRulesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViolationRulesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ViolationRulesDataGridView.Size = New System.Drawing.Size(300, 509)
        Me.ViolationRulesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.RuleNameDataGridViewTextBoxColumn})
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Days"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Days"
        Me.RuleNameDataGridViewTextBoxColumn.Name = "RuleNameDataGridViewTextBoxColumn"
        Me.RuleNameDataGridViewTextBoxColumn.DataPropertyName = "RuleName"
        Me.RuleNameDataGridViewTextBoxColumn.HeaderText = "Rule Name"
        Me.ViolationRulesDataGridView.AutoGenerateColumns = False
        Me.ViolationRulesDataGridView.DataSource = Me.ViolationRulesBindingSource
        Me.ViolationRulesDataGridView.AllowUserToAddRows = False
        '
        'UsrAcct3
        '
        Me.UsrAcct3.Name = "UsrAcct3"
        Me.UsrAcct3.Location = New System.Drawing.Point(84, 116)
        Me.UsrAcct3.Size = New System.Drawing.Size(230, 22)
        Me.UsrAcct3.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.ViolationRulesBindingSource, "Account", True))
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(244, 142)
        Me.Button2.Size = New System.Drawing.Size(100, 22)
        Me.Button2.Text = "Browse..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Location = New System.Drawing.Point(244, 90)
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ViolationRulesBindingSource, "Days", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        '
        'LetterTextBox
        '
        Me.LetterTextBox.Name = "LetterTextBox"
        Me.LetterTextBox.Location = New System.Drawing.Point(8, 142)
        Me.LetterTextBox.Size = New System.Drawing.Size(230, 22)
        Me.LetterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViolationRulesBindingSource, "Letter", True))
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Size = New System.Drawing.Size(340, 74)
        '
        'FineTextBox
        '
        Me.FineTextBox.Name = "FineTextBox"
        Me.FineTextBox.Location = New System.Drawing.Point(8, 116)
        Me.FineTextBox.Size = New System.Drawing.Size(70, 22)
        Me.FineTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViolationRulesBindingSource, "Fine", True))
        '
        'RuleNameTextBox
        '
        Me.RuleNameTextBox.Name = "RuleNameTextBox"
        Me.RuleNameTextBox.Location = New System.Drawing.Point(8, 90)
        Me.RuleNameTextBox.Size = New System.Drawing.Size(230, 22)
        Me.RuleNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViolationRulesBindingSource, "RuleName", True))
        '
        'pnlEvents
        '
        Me.pnlEvents.Name = "pnlEvents"
        Me.pnlEvents.Text = "Events"
        Me.pnlEvents.UseVisualStyleBackColor = True
        Me.pnlEvents.Location = New System.Drawing.Point(4, 22)
        Me.pnlEvents.Size = New System.Drawing.Size(658, 534)
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorDeleteItem2, Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.BindingNavigatorSaveItem1, Me.ToolStripButton9})
        Me.BindingNavigator3.BindingSource = Me.ViolationMasterBindingSource
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.AddNewItem = Me.BindingNavigatorAddNewItem2
        Me.BindingNavigator3.CountItem = Me.BindingNavigatorCountItem2
        Me.BindingNavigator3.DeleteItem = Me.BindingNavigatorDeleteItem2
        Me.BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem2
        Me.BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.BindingNavigatorAddNewItem2.Name = "BindingNavigatorAddNewItem2"
        Me.BindingNavigatorAddNewItem2.Text = "Add new"
        Me.BindingNavigatorAddNewItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Text = "of {0}"
        Me.BindingNavigatorDeleteItem2.Name = "BindingNavigatorDeleteItem2"
        Me.BindingNavigatorDeleteItem2.Text = "Delete"
        Me.BindingNavigatorDeleteItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.Text = "|<"
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.Text = "<"
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.Text = ">"
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.Text = ">|"
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSaveItem1.Name = "BindingNavigatorSaveItem1"
        Me.BindingNavigatorSaveItem1.Text = "Save"
        Me.BindingNavigatorSaveItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.Size = New System.Drawing.Size(658, 25)
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(8, 33)
        Me.Label10.Size = New System.Drawing.Size(120, 22)
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer5.Size = New System.Drawing.Size(658, 509)
        Me.SplitContainer5.SplitterDistance = 260
        '
        'ViolationMasterDataGridView
        '
        Me.ViolationMasterDataGridView.Name = "ViolationMasterDataGridView"
        Me.ViolationMasterDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViolationMasterDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ViolationMasterDataGridView.Size = New System.Drawing.Size(260, 509)
        Me.ViolationMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TITLE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "TITLE"
        Me.ViolationMasterDataGridView.AutoGenerateColumns = False
        Me.ViolationMasterDataGridView.DataSource = Me.ViolationMasterBindingSource
        Me.ViolationMasterDataGridView.AllowUserToAddRows = False
        '
        'pnlEvent
        '
        Me.pnlEvent.Name = "pnlEvent"
        Me.pnlEvent.Visible = False
        Me.pnlEvent.Location = New System.Drawing.Point(60, 60)
        Me.pnlEvent.Size = New System.Drawing.Size(420, 190)
        Me.pnlEvent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnCancelEvent
        '
        Me.btnCancelEvent.Name = "btnCancelEvent"
        Me.btnCancelEvent.Location = New System.Drawing.Point(8, 8)
        Me.btnCancelEvent.Size = New System.Drawing.Size(100, 22)
        Me.btnCancelEvent.Text = "Cancel"
        Me.btnCancelEvent.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(114, 8)
        Me.Button3.Size = New System.Drawing.Size(100, 22)
        Me.Button3.Text = "Browse..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtLetter
        '
        Me.txtLetter.Name = "txtLetter"
        Me.txtLetter.Location = New System.Drawing.Point(220, 8)
        Me.txtLetter.Size = New System.Drawing.Size(160, 22)
        '
        'txtFine
        '
        Me.txtFine.Name = "txtFine"
        Me.txtFine.Location = New System.Drawing.Point(8, 34)
        Me.txtFine.Size = New System.Drawing.Size(160, 22)
        '
        'NUDDays
        '
        Me.NUDDays.Name = "NUDDays"
        Me.NUDDays.Location = New System.Drawing.Point(174, 34)
        Me.NUDDays.Size = New System.Drawing.Size(70, 22)
        Me.NUDDays.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'cmbStep
        '
        Me.cmbStep.Name = "cmbStep"
        Me.cmbStep.Location = New System.Drawing.Point(250, 34)
        Me.cmbStep.Size = New System.Drawing.Size(160, 22)
        '
        'lblEvent
        '
        Me.lblEvent.Name = "lblEvent"
        Me.lblEvent.Location = New System.Drawing.Point(8, 60)
        Me.lblEvent.Size = New System.Drawing.Size(120, 22)
        Me.lblEvent.Text = ""
        Me.lblEvent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEventOK
        '
        Me.btnEventOK.Name = "btnEventOK"
        Me.btnEventOK.Location = New System.Drawing.Point(134, 60)
        Me.btnEventOK.Size = New System.Drawing.Size(100, 22)
        Me.btnEventOK.Text = "OK"
        Me.btnEventOK.UseVisualStyleBackColor = True
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer11.Size = New System.Drawing.Size(394, 509)
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer11.SplitterDistance = 150
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(8, 8)
        Me.Label24.Size = New System.Drawing.Size(120, 22)
        Me.Label24.Text = "TITLE:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TITLETextBox
        '
        Me.TITLETextBox.Name = "TITLETextBox"
        Me.TITLETextBox.Location = New System.Drawing.Point(134, 8)
        Me.TITLETextBox.Size = New System.Drawing.Size(160, 22)
        Me.TITLETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViolationMasterBindingSource, "TITLE", True))
        '
        'CITATIONTextBox1
        '
        Me.CITATIONTextBox1.Name = "CITATIONTextBox1"
        Me.CITATIONTextBox1.Location = New System.Drawing.Point(8, 34)
        Me.CITATIONTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.CITATIONTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViolationMasterBindingSource, "CITATION", True))
        '
        'VERBIAGETextBox1
        '
        Me.VERBIAGETextBox1.Name = "VERBIAGETextBox1"
        Me.VERBIAGETextBox1.Location = New System.Drawing.Point(4, 66)
        Me.VERBIAGETextBox1.Size = New System.Drawing.Size(386, 60)
        Me.VERBIAGETextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.VERBIAGETextBox1.Multiline = True
        Me.VERBIAGETextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VERBIAGETextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ViolationMasterBindingSource, "VERBIAGE", True))
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnEdit, Me.btnEventAddStep, Me.btnEventClear, Me.ToolStripButton7})
        Me.BindingNavigator4.AddNewItem = Nothing
        Me.BindingNavigator4.DeleteItem = Nothing
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "Edit Step"
        Me.btnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEventAddStep.Name = "btnEventAddStep"
        Me.btnEventAddStep.Text = "Add Step"
        Me.btnEventAddStep.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEventClear.Name = "btnEventClear"
        Me.btnEventClear.Text = "Clear Steps"
        Me.btnEventClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator4.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator4.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator4.Size = New System.Drawing.Size(394, 25)
        '
        'dgSteps
        '
        Me.dgSteps.Name = "dgSteps"
        Me.dgSteps.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSteps.Location = New System.Drawing.Point(0, 25)
        Me.dgSteps.Size = New System.Drawing.Size(394, 330)
        Me.dgSteps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Step1, Me.Rule, Me.Days, Me.Fine, Me.Account, Me.Letter})
        Me.Step1.Name = "Step1"
        Me.Step1.HeaderText = "Step1"
        Me.Rule.Name = "Rule"
        Me.Rule.HeaderText = "Rule"
        Me.Days.Name = "Days"
        Me.Days.HeaderText = "Days"
        Me.Fine.Name = "Fine"
        Me.Fine.HeaderText = "Fine"
        Me.Account.Name = "Account"
        Me.Account.HeaderText = "Account"
        Me.Letter.Name = "Letter"
        Me.Letter.HeaderText = "Letter"
        Me.dgSteps.AllowUserToAddRows = False
        '
        'pnlCover
        '
        Me.pnlCover.Name = "pnlCover"
        Me.pnlCover.Text = "Options"
        Me.pnlCover.UseVisualStyleBackColor = True
        Me.pnlCover.Location = New System.Drawing.Point(4, 22)
        Me.pnlCover.Size = New System.Drawing.Size(658, 534)
        '
        'lblCover
        '
        Me.lblCover.Name = "lblCover"
        Me.lblCover.Location = New System.Drawing.Point(8, 8)
        Me.lblCover.Size = New System.Drawing.Size(400, 22)
        Me.lblCover.Text = "Global Defaults"
        Me.lblCover.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCoverDetail
        '
        Me.lblCoverDetail.Name = "lblCoverDetail"
        Me.lblCoverDetail.Location = New System.Drawing.Point(8, 34)
        Me.lblCoverDetail.Size = New System.Drawing.Size(500, 120)
        Me.lblCoverDetail.Text = ""
        Me.lblCoverDetail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SplitContainer12.Panel1.Controls.Add(Me.TreeView1)
        Me.Tabcontrol1.Controls.Add(Me.pnlGeneral)
        Me.pnlGeneral.Controls.Add(Me.TableLayoutPanel3)
        Me.pnlGeneral.Controls.Add(Me.cmbMovein)
        Me.pnlGeneral.Controls.Add(Me.CheckBox8)
        Me.pnlGeneral.Controls.Add(Me.Label63)
        Me.pnlGeneral.Controls.Add(Me.Label64)
        Me.pnlGeneral.Controls.Add(Me.CheckBox9)
        Me.pnlGeneral.Controls.Add(Me.Label67)
        Me.pnlGeneral.Controls.Add(Me.CheckBox10)
        Me.pnlGeneral.Controls.Add(Me.ComboBox3)
        Me.pnlGeneral.Controls.Add(Me.Label68)
        Me.pnlGeneral.Controls.Add(Me.txtBackgroundImagePath)
        Me.pnlGeneral.Controls.Add(Me.Button4)
        Me.pnlGeneral.Controls.Add(Me.Label70)
        Me.pnlGeneral.Controls.Add(Me.NumericUpDown4)
        Me.pnlGeneral.Controls.Add(Me.UsrAcct1)
        Me.pnlGeneral.Controls.Add(Me.UsrAcct2)
        Me.pnlGeneral.Controls.Add(Me.cmbNation)
        Me.pnlGeneral.Controls.Add(Me.Label34)
        Me.pnlGeneral.Controls.Add(Me.Label38)
        Me.pnlGeneral.Controls.Add(Me.NumericUpDown3)
        Me.pnlGeneral.Controls.Add(Me.UsrState3)
        Me.pnlGeneral.Controls.Add(Me.Label41)
        Me.pnlGeneral.Controls.Add(Me.LogError)
        Me.pnlGeneral.Controls.Add(Me.Label42)
        Me.pnlGeneral.Controls.Add(Me.Label20)
        Me.pnlGeneral.Controls.Add(Me.Label58)
        Me.pnlGeneral.Controls.Add(Me.Label57)
        Me.pnlGeneral.Controls.Add(Me.Label56)
        Me.pnlGeneral.Controls.Add(Me.ComboBox2)
        Me.pnlGeneral.Controls.Add(Me.ComboBox1)
        Me.pnlGeneral.Controls.Add(Me.DateTimePicker2)
        Me.Tabcontrol1.Controls.Add(Me.pnlStartup)
        Me.pnlStartup.Controls.Add(Me.Label8)
        Me.pnlStartup.Controls.Add(Me.Label5)
        Me.pnlStartup.Controls.Add(Me.AutoPostCheckBox)
        Me.pnlStartup.Controls.Add(Me.Label13)
        Me.pnlStartup.Controls.Add(Me.Label6)
        Me.pnlStartup.Controls.Add(Me.Label19)
        Me.pnlStartup.Controls.Add(Me.Label22)
        Me.pnlStartup.Controls.Add(Me.Label21)
        Me.pnlStartup.Controls.Add(Me.Label18)
        Me.pnlStartup.Controls.Add(Me.CheckBox1)
        Me.Tabcontrol1.Controls.Add(Me.pnlEmail)
        Me.pnlEmail.Controls.Add(Me.cbEnabled)
        Me.pnlEmail.Controls.Add(Me.btnTest)
        Me.pnlEmail.Controls.Add(Me.Label33)
        Me.pnlEmail.Controls.Add(Me.TextBox5)
        Me.pnlEmail.Controls.Add(Me.Label32)
        Me.pnlEmail.Controls.Add(Me.TextBox4)
        Me.pnlEmail.Controls.Add(Me.TextBox3)
        Me.pnlEmail.Controls.Add(Me.RadioButton10)
        Me.pnlEmail.Controls.Add(Me.RadioButton9)
        Me.pnlEmail.Controls.Add(Me.Label12)
        Me.Tabcontrol1.Controls.Add(Me.pnlPaths)
        Me.pnlPaths.Controls.Add(Me.Button5)
        Me.pnlPaths.Controls.Add(Me.btnBrowse)
        Me.pnlPaths.Controls.Add(Me.Button6)
        Me.pnlPaths.Controls.Add(Me.TextBox6)
        Me.pnlPaths.Controls.Add(Me.Label1)
        Me.pnlPaths.Controls.Add(Me.TextBox2)
        Me.pnlPaths.Controls.Add(Me.Label7)
        Me.pnlPaths.Controls.Add(Me.DataPathTextBox)
        Me.Tabcontrol1.Controls.Add(Me.pnlBackups)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label16)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label15)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.BackupPathTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Button8)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox3)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox2)
        Me.SplitContainer7.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox4)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox5)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label50)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label51)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label49)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox6)
        Me.SplitContainer7.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBox7)
        Me.pnlBackups.Controls.Add(Me.SplitContainer7)
        Me.pnlBackups.Controls.Add(Me.SplitContainer4)
        Me.Tabcontrol1.Controls.Add(Me.pnlSecurity)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UsersDataGridView)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblSecInfo)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label40)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.User_PasswordTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblPwd)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbStatus)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbUser)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UserNameTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PasswordsEnabledCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbPosting)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbTicklers)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbOptions)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbReports)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbAccount)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_CheckbookCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_AccountingCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_UnitCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_PropertyCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_OwnerCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_TenantCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_PayablesCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_ReceivablesCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_PostingCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_TicklersCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_OptionsCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_VendorCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_ReportsCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbProp)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbCheck)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbVendors)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbOwners)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbTenants)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbUnits)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbPayable)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbReceivables)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_ToolsCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_ImportCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.Access_WorkOrdersCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbWorkOrders)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4)
        Me.SplitContainer6.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_WorkOrdersCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_VendorsCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_ReceivablesCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_PropertiesCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_PayablesCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_AccountingCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_AdHocCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_FinancialCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_CustomCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_TicklersCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Rpt_TenantsCheckBox)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14)
        Me.SplitContainer6.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.pnlSecurity.Controls.Add(Me.GroupBox1)
        Me.pnlSecurity.Controls.Add(Me.SplitContainer1)
        Me.pnlSecurity.Controls.Add(Me.BindingNavigator1)
        Me.Tabcontrol1.Controls.Add(Me.pnlTracking)
        Me.pnlTracking.Controls.Add(Me.SplitContainer3)
        Me.pnlTracking.Controls.Add(Me.Label2)
        Me.pnlTracking.Controls.Add(Me.Label39)
        Me.Tabcontrol1.Controls.Add(Me.pnlSteps)
        Me.SplitContainer13.Panel1.Controls.Add(Me.ViolationRulesDataGridView)
        Me.SplitContainer13.Panel2.Controls.Add(Me.UsrAcct3)
        Me.SplitContainer13.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer13.Panel2.Controls.Add(Me.NumericUpDown2)
        Me.SplitContainer13.Panel2.Controls.Add(Me.LetterTextBox)
        Me.SplitContainer13.Panel2.Controls.Add(Me.Label25)
        Me.SplitContainer13.Panel2.Controls.Add(Me.FineTextBox)
        Me.SplitContainer13.Panel2.Controls.Add(Me.RuleNameTextBox)
        Me.pnlSteps.Controls.Add(Me.SplitContainer13)
        Me.pnlSteps.Controls.Add(Me.BindingNavigator2)
        Me.Tabcontrol1.Controls.Add(Me.pnlEvents)
        Me.pnlEvent.Controls.Add(Me.btnCancelEvent)
        Me.pnlEvent.Controls.Add(Me.Button3)
        Me.pnlEvent.Controls.Add(Me.txtLetter)
        Me.pnlEvent.Controls.Add(Me.txtFine)
        Me.pnlEvent.Controls.Add(Me.NUDDays)
        Me.pnlEvent.Controls.Add(Me.cmbStep)
        Me.pnlEvent.Controls.Add(Me.lblEvent)
        Me.pnlEvent.Controls.Add(Me.btnEventOK)
        Me.SplitContainer5.Panel1.Controls.Add(Me.ViolationMasterDataGridView)
        Me.SplitContainer11.Panel1.Controls.Add(Me.Label24)
        Me.SplitContainer11.Panel1.Controls.Add(Me.TITLETextBox)
        Me.SplitContainer11.Panel1.Controls.Add(Me.CITATIONTextBox1)
        Me.SplitContainer11.Panel1.Controls.Add(Me.VERBIAGETextBox1)
        Me.SplitContainer11.Panel2.Controls.Add(Me.dgSteps)
        Me.SplitContainer11.Panel2.Controls.Add(Me.BindingNavigator4)
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer11)
        Me.pnlEvents.Controls.Add(Me.pnlEvent)
        Me.pnlEvents.Controls.Add(Me.SplitContainer5)
        Me.pnlEvents.Controls.Add(Me.Label10)
        Me.pnlEvents.Controls.Add(Me.BindingNavigator3)
        Me.Tabcontrol1.Controls.Add(Me.pnlCover)
        Me.pnlCover.Controls.Add(Me.lblCover)
        Me.pnlCover.Controls.Add(Me.lblCoverDetail)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Tabcontrol1)
        Me.Controls.Add(Me.SplitContainer12)
        AddHandler Me.BindingNavigatorSaveItem.Click, AddressOf Me.BindingNavigatorSaveItem_Click
        AddHandler Me.FineTextBox.DataBindings("Text").Parse, AddressOf Me.FineTextBox_Parse
        AddHandler Me.NumericUpDown2.DataBindings("Value").Parse, AddressOf Me.NumericUpDown2_Parse
        '
        'frmOptions
        '
        Me.ClientSize = New System.Drawing.Size(860, 560)
        Me.Text = "Options"
        Me.Name = "frmOptions"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
