<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeposits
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeposits))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me._2008dataDataSet = New _2008dataDataSet()
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter()
        Me.ReceiptsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ReceiptsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDrill = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ReceiptsDataGridView = New System.Windows.Forms.DataGridView()
        Me.dgDeposits = New System.Windows.Forms.DataGridView()
        Me.DepNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumItems = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TtlAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.Include = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DepositNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Property_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReceiptsBindingNavigator.SuspendLayout()
        CType(Me.ReceiptsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDeposits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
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
        'ReceiptsBindingNavigator
        '
        Me.ReceiptsBindingNavigator.AddNewItem = Nothing
        Me.ReceiptsBindingNavigator.BindingSource = Me.ReceiptsBindingSource
        Me.ReceiptsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ReceiptsBindingNavigator.DeleteItem = Nothing
        Me.ReceiptsBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ReceiptsBindingNavigator, "2008Prototype_Form_frmDeposits.htm#frmDeposits_ReceiptsBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ReceiptsBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.ReceiptsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ReceiptsBindingNavigatorSaveItem, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripSeparator1, Me.btnDrill, Me.ToolStripButton3})
        Me.ReceiptsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ReceiptsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ReceiptsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ReceiptsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ReceiptsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ReceiptsBindingNavigator.Name = "ReceiptsBindingNavigator"
        Me.ReceiptsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CNetHelpProvider.SetShowHelp(Me.ReceiptsBindingNavigator, True)
        Me.ReceiptsBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.ReceiptsBindingNavigator.TabIndex = 0
        Me.ReceiptsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        Me.BindingNavigatorMoveFirstItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Previous"
        Me.BindingNavigatorMovePreviousItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        Me.BindingNavigatorMoveNextItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        Me.BindingNavigatorMoveLastItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ReceiptsBindingNavigatorSaveItem
        '
        Me.ReceiptsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReceiptsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ReceiptsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ReceiptsBindingNavigatorSaveItem.Name = "ReceiptsBindingNavigatorSaveItem"
        Me.ReceiptsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ReceiptsBindingNavigatorSaveItem.Tag = ""
        Me.ReceiptsBindingNavigatorSaveItem.Text = "Sa&ve && Close"
        Me.ReceiptsBindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ReceiptsBindingNavigatorSaveItem.ToolTipText = "Save and Close"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripLabel1.Text = "  Show:"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Deposited", "Undeposited"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Sorted = True
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDrill
        '
        Me.btnDrill.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDrill.Image = CType(resources.GetObject("btnDrill.Image"), System.Drawing.Image)
        Me.btnDrill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDrill.Name = "btnDrill"
        Me.btnDrill.Size = New System.Drawing.Size(23, 22)
        Me.btnDrill.Text = "Show"
        Me.btnDrill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Reports"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ReceiptsDataGridView
        '
        Me.ReceiptsDataGridView.AllowUserToAddRows = False
        Me.ReceiptsDataGridView.AllowUserToDeleteRows = False
        Me.ReceiptsDataGridView.AllowUserToResizeColumns = False
        Me.ReceiptsDataGridView.AllowUserToResizeRows = False
        Me.ReceiptsDataGridView.AutoGenerateColumns = False
        Me.ReceiptsDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReceiptsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ReceiptsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Include, Me.DepositNumber, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn5, Me.Description, Me.DataGridViewTextBoxColumn6, Me.Property_Name, Me.DataGridViewTextBoxColumn8})
        Me.ReceiptsDataGridView.DataSource = Me.ReceiptsBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReceiptsDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.ReceiptsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.ReceiptsDataGridView, "2008Prototype_Form_frmDeposits.htm#frmDeposits_ReceiptsDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ReceiptsDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ReceiptsDataGridView.Location = New System.Drawing.Point(0, 23)
        Me.ReceiptsDataGridView.Name = "ReceiptsDataGridView"
        Me.ReceiptsDataGridView.ReadOnly = True
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReceiptsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.ReceiptsDataGridView.RowHeadersVisible = False
        Me.ReceiptsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.ReceiptsDataGridView, True)
        Me.ReceiptsDataGridView.Size = New System.Drawing.Size(727, 418)
        Me.ReceiptsDataGridView.TabIndex = 1
        '
        'dgDeposits
        '
        Me.dgDeposits.AllowUserToAddRows = False
        Me.dgDeposits.AllowUserToDeleteRows = False
        Me.dgDeposits.AllowUserToResizeColumns = False
        Me.dgDeposits.AllowUserToResizeRows = False
        Me.dgDeposits.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDeposits.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.dgDeposits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDeposits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DepNum, Me.NumItems, Me.TtlAmount})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDeposits.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgDeposits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgDeposits, "2008Prototype_Form_frmDeposits.htm#frmDeposits_dgDeposits")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgDeposits, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgDeposits.Location = New System.Drawing.Point(0, 0)
        Me.dgDeposits.Name = "dgDeposits"
        Me.dgDeposits.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDeposits.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgDeposits.RowHeadersVisible = False
        Me.dgDeposits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgDeposits, True)
        Me.dgDeposits.Size = New System.Drawing.Size(261, 441)
        Me.dgDeposits.TabIndex = 2
        '
        'DepNum
        '
        Me.DepNum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DepNum.DefaultCellStyle = DataGridViewCellStyle7
        Me.DepNum.HeaderText = "Deposit #"
        Me.DepNum.Name = "DepNum"
        Me.DepNum.ReadOnly = True
        Me.DepNum.Width = 78
        '
        'NumItems
        '
        Me.NumItems.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NumItems.DefaultCellStyle = DataGridViewCellStyle4
        Me.NumItems.HeaderText = "Items"
        Me.NumItems.Name = "NumItems"
        Me.NumItems.ReadOnly = True
        Me.NumItems.Width = 57
        '
        'TtlAmount
        '
        Me.TtlAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = "$0.00"
        Me.TtlAmount.DefaultCellStyle = DataGridViewCellStyle8
        Me.TtlAmount.HeaderText = "Amount"
        Me.TtlAmount.Name = "TtlAmount"
        Me.TtlAmount.ReadOnly = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmDeposits.htm#frmDeposits_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgDeposits)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmDeposits.htm#frmDeposits_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReceiptsDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmDeposits.htm#frmDeposits_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 261
        Me.SplitContainer1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmDeposits.htm#frmDeposits_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(727, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Receipts included in Deposit #"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'Include
        '
        Me.Include.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Include.DefaultCellStyle = DataGridViewCellStyle6
        Me.Include.HeaderText = "Include"
        Me.Include.Name = "Include"
        Me.Include.ReadOnly = True
        Me.Include.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Include.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Include.Width = 67
        '
        'DepositNumber
        '
        Me.DepositNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DepositNumber.DataPropertyName = "DepositNumber"
        Me.DepositNumber.HeaderText = "Dep Nbr"
        Me.DepositNumber.Name = "DepositNumber"
        Me.DepositNumber.ReadOnly = True
        Me.DepositNumber.Width = 72
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PostDate"
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn7.HeaderText = "Post Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 79
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Tenant_Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Check Nbr"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 83
        '
        'Property_Name
        '
        Me.Property_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Property_Name.DataPropertyName = "Property_Name"
        Me.Property_Name.HeaderText = "Property "
        Me.Property_Name.Name = "Property_Name"
        Me.Property_Name.ReadOnly = True
        Me.Property_Name.Width = 74
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 68
        '
        'frmDeposits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ReceiptsBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmDeposits.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDeposits"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Deposits"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReceiptsBindingNavigator.ResumeLayout(False)
        Me.ReceiptsBindingNavigator.PerformLayout()
        CType(Me.ReceiptsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDeposits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _2008dataDataSet As _2008dataDataSet
    Friend WithEvents ReceiptsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReceiptsTableAdapter As _2008dataDataSetTableAdapters.ReceiptsTableAdapter
    Friend WithEvents ReceiptsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReceiptsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents dgDeposits As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DepNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumItems As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtlAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnDrill As System.Windows.Forms.ToolStripButton
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents ReceiptsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Include As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DepositNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Property_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
