<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTenant
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Unit_NbrLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTenant))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TenantBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTree = New System.Windows.Forms.ToolStripButton
        Me.btnTable = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.notabs = New System.Windows.Forms.ToolStripButton
        Me.tabs = New System.Windows.Forms.ToolStripButton
        Me.CurrentProperty = New System.Windows.Forms.ToolStripButton
        Me.AllProperties = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnRefreshALL = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.cmbfrmStatus = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReports = New System.Windows.Forms.ToolStripButton
        Me.btnPrintDetails = New System.Windows.Forms.ToolStripButton
        Me.btnPrintLabel = New System.Windows.Forms.ToolStripButton
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.TenantDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrTenant11 = New BRIDEVIK.usrTenant
        Me.TenantAlternatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.OtherAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.pnlMove = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbPropUnit = New System.Windows.Forms.ComboBox
        Me.srcPropUnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbProp = New System.Windows.Forms.ComboBox
        Me.srcPropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Unit_NbrComboBox = New System.Windows.Forms.ComboBox
        Me.srcUnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Unit_NbrTextBox = New System.Windows.Forms.TextBox
        Me.btnMoveCancel = New System.Windows.Forms.Button
        Me.btnMoveOK = New System.Windows.Forms.Button
        Me.pnlNew = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmNewTenUnit = New System.Windows.Forms.ComboBox
        Me.btnCancelNewTen = New System.Windows.Forms.Button
        Me.btnNewTen = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Unit_NbrLabel = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        CType(Me.TenantBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TenantBindingNavigator.SuspendLayout()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TenantDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantAlternatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMove.SuspendLayout()
        CType(Me.srcPropUnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.srcPropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.srcUnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'Unit_NbrLabel
        '
        Unit_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Unit_NbrLabel, "2008Prototype_Form_frmTenant.htm#frmTenant_Unit_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Unit_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Unit_NbrLabel.Location = New System.Drawing.Point(14, 35)
        Unit_NbrLabel.Name = "Unit_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Unit_NbrLabel, True)
        Unit_NbrLabel.Size = New System.Drawing.Size(66, 13)
        Unit_NbrLabel.TabIndex = 0
        Unit_NbrLabel.Text = "Current Unit:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label6, "2008Prototype_Form_frmTenant.htm#frmTenant_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Label6, System.Windows.Forms.HelpNavigator.Topic)
        Label6.Location = New System.Drawing.Point(69, 52)
        Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Label6, True)
        Label6.Size = New System.Drawing.Size(29, 13)
        Label6.TabIndex = 12
        Label6.Text = "Unit:"
        '
        'TenantBindingNavigator
        '
        Me.TenantBindingNavigator.AddNewItem = Nothing
        Me.TenantBindingNavigator.CountItem = Nothing
        Me.TenantBindingNavigator.DeleteItem = Nothing
        Me.TenantBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.TenantBindingNavigator, "2008Prototype_Form_frmTenant.htm#frmTenant_TenantBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TenantBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.TenantBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.btnCancel, Me.btnSave, Me.BindingNavigatorDeleteItem, Me.ToolStripButton3, Me.btnTree, Me.btnTable, Me.ToolStripSeparator2, Me.notabs, Me.tabs, Me.CurrentProperty, Me.AllProperties, Me.ToolStripSeparator1, Me.btnRefreshALL, Me.ToolStripSeparator4, Me.ToolStripLabel2, Me.cmbfrmStatus, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripSeparator3, Me.btnReports, Me.btnPrintDetails, Me.btnPrintLabel})
        Me.TenantBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TenantBindingNavigator.MoveFirstItem = Nothing
        Me.TenantBindingNavigator.MoveLastItem = Nothing
        Me.TenantBindingNavigator.MoveNextItem = Nothing
        Me.TenantBindingNavigator.MovePreviousItem = Nothing
        Me.TenantBindingNavigator.Name = "TenantBindingNavigator"
        Me.TenantBindingNavigator.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.TenantBindingNavigator, True)
        Me.TenantBindingNavigator.Size = New System.Drawing.Size(1031, 25)
        Me.TenantBindingNavigator.TabIndex = 1
        Me.TenantBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "New"
        Me.BindingNavigatorAddNewItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(23, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Tag = ""
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSave.ToolTipText = "Save"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(6, 25)
        '
        'btnTree
        '
        Me.btnTree.Checked = True
        Me.btnTree.CheckOnClick = True
        Me.btnTree.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btnTree.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnTree.Image = CType(resources.GetObject("btnTree.Image"), System.Drawing.Image)
        Me.btnTree.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTree.Name = "btnTree"
        Me.btnTree.Size = New System.Drawing.Size(23, 22)
        Me.btnTree.Text = "Tree"
        Me.btnTree.ToolTipText = "View as Tree"
        '
        'btnTable
        '
        Me.btnTable.CheckOnClick = True
        Me.btnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnTable.Image = CType(resources.GetObject("btnTable.Image"), System.Drawing.Image)
        Me.btnTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTable.Name = "btnTable"
        Me.btnTable.Size = New System.Drawing.Size(23, 22)
        Me.btnTable.Text = "Table"
        Me.btnTable.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnTable.ToolTipText = "View as List"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator2.Visible = False
        '
        'notabs
        '
        Me.notabs.Checked = True
        Me.notabs.CheckOnClick = True
        Me.notabs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.notabs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.notabs.Image = CType(resources.GetObject("notabs.Image"), System.Drawing.Image)
        Me.notabs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.notabs.Name = "notabs"
        Me.notabs.Size = New System.Drawing.Size(23, 22)
        Me.notabs.Text = "One Tab"
        Me.notabs.ToolTipText = "Show One Tab"
        Me.notabs.Visible = False
        '
        'tabs
        '
        Me.tabs.CheckOnClick = True
        Me.tabs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tabs.Image = CType(resources.GetObject("tabs.Image"), System.Drawing.Image)
        Me.tabs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tabs.Name = "tabs"
        Me.tabs.Size = New System.Drawing.Size(23, 22)
        Me.tabs.Text = "Multi Tabs"
        Me.tabs.ToolTipText = "Show Multiple Tabs"
        Me.tabs.Visible = False
        '
        'CurrentProperty
        '
        Me.CurrentProperty.Checked = True
        Me.CurrentProperty.CheckOnClick = True
        Me.CurrentProperty.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CurrentProperty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CurrentProperty.Image = CType(resources.GetObject("CurrentProperty.Image"), System.Drawing.Image)
        Me.CurrentProperty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CurrentProperty.Name = "CurrentProperty"
        Me.CurrentProperty.Size = New System.Drawing.Size(23, 22)
        Me.CurrentProperty.Text = "Current"
        Me.CurrentProperty.ToolTipText = "Show Current Property"
        '
        'AllProperties
        '
        Me.AllProperties.CheckOnClick = True
        Me.AllProperties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AllProperties.Image = CType(resources.GetObject("AllProperties.Image"), System.Drawing.Image)
        Me.AllProperties.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AllProperties.Name = "AllProperties"
        Me.AllProperties.Size = New System.Drawing.Size(23, 22)
        Me.AllProperties.Text = "All"
        Me.AllProperties.ToolTipText = "Show All Properties"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnRefreshALL
        '
        Me.btnRefreshALL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRefreshALL.Image = CType(resources.GetObject("btnRefreshALL.Image"), System.Drawing.Image)
        Me.btnRefreshALL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefreshALL.Name = "btnRefreshALL"
        Me.btnRefreshALL.Size = New System.Drawing.Size(23, 22)
        Me.btnRefreshALL.Text = "Recalc All"
        Me.btnRefreshALL.ToolTipText = "Recalculate All Ledger and Financial"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripLabel2.Text = "Status:"
        '
        'cmbfrmStatus
        '
        Me.cmbfrmStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfrmStatus.Font = New System.Drawing.Font("Tahoma", 8.4!)
        Me.cmbfrmStatus.Items.AddRange(New Object() {"All", "Active", "Application", "Eviction", "Bankrupt", "Inactive"})
        Me.cmbfrmStatus.Name = "cmbfrmStatus"
        Me.cmbfrmStatus.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripLabel1.Text = "Search:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 8.4!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnReports
        '
        Me.btnReports.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnReports.Image = CType(resources.GetObject("btnReports.Image"), System.Drawing.Image)
        Me.btnReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(23, 22)
        Me.btnReports.Text = "Reports"
        '
        'btnPrintDetails
        '
        Me.btnPrintDetails.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrintDetails.Image = CType(resources.GetObject("btnPrintDetails.Image"), System.Drawing.Image)
        Me.btnPrintDetails.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintDetails.Name = "btnPrintDetails"
        Me.btnPrintDetails.Size = New System.Drawing.Size(23, 22)
        Me.btnPrintDetails.Text = "Details"
        '
        'btnPrintLabel
        '
        Me.btnPrintLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrintLabel.Image = CType(resources.GetObject("btnPrintLabel.Image"), System.Drawing.Image)
        Me.btnPrintLabel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintLabel.Name = "btnPrintLabel"
        Me.btnPrintLabel.Size = New System.Drawing.Size(23, 22)
        Me.btnPrintLabel.Text = "Label"
        '
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmTenant.htm#frmTenant_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TenantDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmTenant.htm#frmTenant_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.UsrTenant11)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmTenant.htm#frmTenant_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(1031, 520)
        Me.SplitContainer1.SplitterDistance = 259
        Me.SplitContainer1.TabIndex = 50
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.CNetHelpProvider.SetHelpKeyword(Me.TreeView1, "2008Prototype_Form_frmTenant.htm#frmTenant_TreeView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TreeView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.CNetHelpProvider.SetShowHelp(Me.TreeView1, True)
        Me.TreeView1.Size = New System.Drawing.Size(225, 520)
        Me.TreeView1.TabIndex = 0
        '
        'TenantDataGridView
        '
        Me.TenantDataGridView.AllowUserToAddRows = False
        Me.TenantDataGridView.AllowUserToDeleteRows = False
        Me.TenantDataGridView.AllowUserToResizeRows = False
        Me.TenantDataGridView.AutoGenerateColumns = False
        Me.TenantDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TenantDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.TenantDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn6})
        Me.TenantDataGridView.DataSource = Me.TenantBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TenantDataGridView.DefaultCellStyle = DataGridViewCellStyle13
        Me.TenantDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TenantDataGridView, "2008Prototype_Form_frmTenant.htm#frmTenant_TenantDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TenantDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TenantDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TenantDataGridView.Name = "TenantDataGridView"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TenantDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.TenantDataGridView.RowHeadersVisible = False
        Me.TenantDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TenantDataGridView, True)
        Me.TenantDataGridView.Size = New System.Drawing.Size(259, 520)
        Me.TenantDataGridView.TabIndex = 103
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DisplayName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Unit_Nbr"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 51
        '
        'UsrTenant11
        '
        Me.UsrTenant11.AutoSize = True
        Me.UsrTenant11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UsrTenant11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UsrTenant11.BackgroundImage = CType(resources.GetObject("UsrTenant11.BackgroundImage"), System.Drawing.Image)
        Me.UsrTenant11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UsrTenant11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.UsrTenant11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UsrTenant11.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrTenant11, "2008Prototype_Form_frmTenant.htm#frmTenant_usrTenant")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrTenant11, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrTenant11.Location = New System.Drawing.Point(0, 0)
        Me.UsrTenant11.Margin = New System.Windows.Forms.Padding(0)
        Me.UsrTenant11.Name = "UsrTenant11"
        Me.UsrTenant11.SetNew = False
        Me.CNetHelpProvider.SetShowHelp(Me.UsrTenant11, True)
        Me.UsrTenant11.Size = New System.Drawing.Size(768, 520)
        Me.UsrTenant11.TabIndex = 1
        Me.UsrTenant11.UseWaitCursor = True
        '
        'TenantAlternatesBindingSource
        '
        Me.TenantAlternatesBindingSource.DataMember = "FK_Tenant_TenantAlternates"
        Me.TenantAlternatesBindingSource.DataSource = Me.TenantBindingSource
        '
        'OtherAcctsBindingSource
        '
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'OtherAcctsTableAdapter
        '
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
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
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'pnlMove
        '
        Me.pnlMove.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlMove.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMove.Controls.Add(Me.Label4)
        Me.pnlMove.Controls.Add(Me.cmbPropUnit)
        Me.pnlMove.Controls.Add(Me.Label3)
        Me.pnlMove.Controls.Add(Me.cmbProp)
        Me.pnlMove.Controls.Add(Me.Unit_NbrComboBox)
        Me.pnlMove.Controls.Add(Me.Label2)
        Me.pnlMove.Controls.Add(Me.RadioButton2)
        Me.pnlMove.Controls.Add(Me.RadioButton1)
        Me.pnlMove.Controls.Add(Me.Unit_NbrTextBox)
        Me.pnlMove.Controls.Add(Me.btnMoveCancel)
        Me.pnlMove.Controls.Add(Me.btnMoveOK)
        Me.pnlMove.Controls.Add(Unit_NbrLabel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlMove, "2008Prototype_Form_frmTenant.htm#frmTenant_pnlMove")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlMove, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlMove.Location = New System.Drawing.Point(-1410, 0)
        Me.pnlMove.Name = "pnlMove"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlMove, True)
        Me.pnlMove.Size = New System.Drawing.Size(531, 237)
        Me.pnlMove.TabIndex = 51
        Me.pnlMove.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmTenant.htm#frmTenant_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(35, 177)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(286, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Vioations will not be moved, but associated charges will be."
        Me.Label4.Visible = False
        '
        'cmbPropUnit
        '
        Me.cmbPropUnit.DataSource = Me.srcPropUnitBindingSource
        Me.cmbPropUnit.DisplayMember = "Unit_Nbr"
        Me.cmbPropUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPropUnit.Enabled = False
        Me.cmbPropUnit.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbPropUnit, "2008Prototype_Form_frmTenant.htm#frmTenant_cmbPropUnit")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbPropUnit, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbPropUnit.Location = New System.Drawing.Point(272, 146)
        Me.cmbPropUnit.Name = "cmbPropUnit"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbPropUnit, True)
        Me.cmbPropUnit.Size = New System.Drawing.Size(215, 21)
        Me.cmbPropUnit.TabIndex = 6
        '
        'srcPropUnitBindingSource
        '
        Me.srcPropUnitBindingSource.DataMember = "Unit"
        Me.srcPropUnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmTenant.htm#frmTenant_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(14, 68)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Move Tenant to..."
        '
        'cmbProp
        '
        Me.cmbProp.DataSource = Me.srcPropertyBindingSource
        Me.cmbProp.DisplayMember = "Property_Name"
        Me.cmbProp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProp.Enabled = False
        Me.cmbProp.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbProp, "2008Prototype_Form_frmTenant.htm#frmTenant_cmbProp")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbProp, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbProp.Location = New System.Drawing.Point(272, 119)
        Me.cmbProp.Name = "cmbProp"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbProp, True)
        Me.cmbProp.Size = New System.Drawing.Size(215, 21)
        Me.cmbProp.TabIndex = 5
        '
        'srcPropertyBindingSource
        '
        Me.srcPropertyBindingSource.DataMember = "Property"
        Me.srcPropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'Unit_NbrComboBox
        '
        Me.Unit_NbrComboBox.DataSource = Me.srcUnitBindingSource
        Me.Unit_NbrComboBox.DisplayMember = "Unit_Nbr"
        Me.Unit_NbrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Unit_NbrComboBox.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Unit_NbrComboBox, "2008Prototype_Form_frmTenant.htm#frmTenant_Unit_NbrComboBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Unit_NbrComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Unit_NbrComboBox.Location = New System.Drawing.Point(272, 89)
        Me.Unit_NbrComboBox.Name = "Unit_NbrComboBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Unit_NbrComboBox, True)
        Me.Unit_NbrComboBox.Size = New System.Drawing.Size(215, 21)
        Me.Unit_NbrComboBox.TabIndex = 1
        '
        'srcUnitBindingSource
        '
        Me.srcUnitBindingSource.DataMember = "Unit"
        Me.srcUnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmTenant.htm#frmTenant_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(529, 25)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Move Tenant"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmTenant.htm#frmTenant_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(38, 118)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(234, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "A Unit in another Property in this Checkbook"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmTenant.htm#frmTenant_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(38, 89)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(156, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Another Unit in this Property"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Unit_NbrTextBox
        '
        Me.Unit_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Unit_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Unit_NbrTextBox, "2008Prototype_Form_frmTenant.htm#frmTenant_Unit_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Unit_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Unit_NbrTextBox.Location = New System.Drawing.Point(88, 32)
        Me.Unit_NbrTextBox.Name = "Unit_NbrTextBox"
        Me.Unit_NbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Unit_NbrTextBox, True)
        Me.Unit_NbrTextBox.Size = New System.Drawing.Size(184, 20)
        Me.Unit_NbrTextBox.TabIndex = 5
        '
        'btnMoveCancel
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnMoveCancel, "2008Prototype_Form_frmTenant.htm#frmTenant_btnMoveCancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnMoveCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnMoveCancel.Location = New System.Drawing.Point(272, 205)
        Me.btnMoveCancel.Name = "btnMoveCancel"
        Me.CNetHelpProvider.SetShowHelp(Me.btnMoveCancel, True)
        Me.btnMoveCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnMoveCancel.TabIndex = 3
        Me.btnMoveCancel.Text = "&Cancel"
        Me.btnMoveCancel.UseVisualStyleBackColor = True
        '
        'btnMoveOK
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnMoveOK, "2008Prototype_Form_frmTenant.htm#frmTenant_btnMoveOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnMoveOK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnMoveOK.Location = New System.Drawing.Point(191, 205)
        Me.btnMoveOK.Name = "btnMoveOK"
        Me.CNetHelpProvider.SetShowHelp(Me.btnMoveOK, True)
        Me.btnMoveOK.Size = New System.Drawing.Size(75, 23)
        Me.btnMoveOK.TabIndex = 2
        Me.btnMoveOK.Text = "&OK"
        Me.btnMoveOK.UseVisualStyleBackColor = True
        '
        'pnlNew
        '
        Me.pnlNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNew.Controls.Add(Me.Label1)
        Me.pnlNew.Controls.Add(Label6)
        Me.pnlNew.Controls.Add(Me.cmNewTenUnit)
        Me.pnlNew.Controls.Add(Me.btnCancelNewTen)
        Me.pnlNew.Controls.Add(Me.btnNewTen)
        Me.pnlNew.Controls.Add(Me.Label5)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlNew, "2008Prototype_Form_frmTenant.htm#frmTenant_pnlNew")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlNew, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlNew.Location = New System.Drawing.Point(-812, 0)
        Me.pnlNew.Name = "pnlNew"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlNew, True)
        Me.pnlNew.Size = New System.Drawing.Size(386, 191)
        Me.pnlNew.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 46)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Only the name of the new tenant will be available until you save, then BRIDEVIK creates" & _
            " all the related records and all other fields will be available."
        '
        'cmNewTenUnit
        '
        Me.cmNewTenUnit.DataSource = Me.srcUnitBindingSource
        Me.cmNewTenUnit.DisplayMember = "Unit_Nbr"
        Me.cmNewTenUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmNewTenUnit.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmNewTenUnit, "2008Prototype_Form_frmTenant.htm#frmTenant_cmNewTenUnit")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmNewTenUnit, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmNewTenUnit.Location = New System.Drawing.Point(104, 49)
        Me.cmNewTenUnit.Name = "cmNewTenUnit"
        Me.CNetHelpProvider.SetShowHelp(Me.cmNewTenUnit, True)
        Me.cmNewTenUnit.Size = New System.Drawing.Size(215, 21)
        Me.cmNewTenUnit.TabIndex = 11
        '
        'btnCancelNewTen
        '
        Me.btnCancelNewTen.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancelNewTen, "2008Prototype_Form_frmTenant.htm#frmTenant_btnCancelNewTen")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancelNewTen, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancelNewTen.Location = New System.Drawing.Point(195, 146)
        Me.btnCancelNewTen.Name = "btnCancelNewTen"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancelNewTen, True)
        Me.btnCancelNewTen.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelNewTen.TabIndex = 10
        Me.btnCancelNewTen.Text = "&Cancel"
        Me.btnCancelNewTen.UseVisualStyleBackColor = False
        '
        'btnNewTen
        '
        Me.btnNewTen.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnNewTen, "2008Prototype_Form_frmTenant.htm#frmTenant_btnNewTen")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnNewTen, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnNewTen.Location = New System.Drawing.Point(114, 146)
        Me.btnNewTen.Name = "btnNewTen"
        Me.CNetHelpProvider.SetShowHelp(Me.btnNewTen, True)
        Me.btnNewTen.Size = New System.Drawing.Size(75, 23)
        Me.btnNewTen.TabIndex = 9
        Me.btnNewTen.Text = "&OK"
        Me.btnNewTen.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmTenant.htm#frmTenant_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(384, 25)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "New Tenant"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmTenant
        '
        Me.AcceptButton = Me.btnMoveOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1031, 545)
        Me.Controls.Add(Me.pnlNew)
        Me.Controls.Add(Me.pnlMove)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TenantBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmTenant.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTenant"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tenants"
        CType(Me.TenantBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TenantBindingNavigator.ResumeLayout(False)
        Me.TenantBindingNavigator.PerformLayout()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TenantDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantAlternatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMove.ResumeLayout(False)
        Me.pnlMove.PerformLayout()
        CType(Me.srcPropUnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.srcPropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.srcUnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.srcPropUnitBindingSource.Sort = "Unit_Nbr ASC"
        Me.srcPropertyBindingSource.Sort = "Property_Name ASC"
        Me.srcUnitBindingSource.Sort = "Unit_Nbr ASC"
        Me.pnlNew.ResumeLayout(False)
        Me.pnlNew.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrefixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuffixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NicknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrganizationNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostalCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomePhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobilePhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlternativePhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompuServeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirthdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NationalityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmrgcyContactNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmrgcyContactPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateUpdatedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MembershipStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateJoinedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PledgeAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PledgePaidDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DuesAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DuesPaidDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HobbiesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HealthIssuesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhotographDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _2008dataDataSet As _2008dataDataSet
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents TenantBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OtherAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OtherAcctsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents pnlMove As System.Windows.Forms.Panel
    Friend WithEvents Unit_NbrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnMoveCancel As System.Windows.Forms.Button
    Friend WithEvents btnMoveOK As System.Windows.Forms.Button
    Friend WithEvents Unit_NbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbProp As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPropUnit As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnReports As System.Windows.Forms.ToolStripButton
    Friend WithEvents TenantAlternatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents notabs As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabs As System.Windows.Forms.ToolStripButton
    Friend WithEvents CurrentProperty As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllProperties As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmbfrmStatus As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents srcUnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents srcPropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents srcPropUnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlNew As System.Windows.Forms.Panel
    Friend WithEvents cmNewTenUnit As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancelNewTen As System.Windows.Forms.Button
    Friend WithEvents btnNewTen As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TenantDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnTree As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTable As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrintLabel As System.Windows.Forms.ToolStripButton
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsrTenant11 As usrTenant
    Friend WithEvents btnPrintDetails As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRefreshALL As System.Windows.Forms.ToolStripButton
End Class
