<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCharges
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
        Dim Tenant_NameLabel As System.Windows.Forms.Label
        Dim Chg_DateLabel As System.Windows.Forms.Label
        Dim Chg_AmtLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCharges))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TChargeDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Charge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Payment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TChargeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.LblStatus = New System.Windows.Forms.Label
        Me.txtProperty = New System.Windows.Forms.TextBox
        Me.cmbProperty = New System.Windows.Forms.ComboBox
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Unit_nbrTextBox = New System.Windows.Forms.TextBox
        Me.Tenant_NameTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.txtCharge = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Chg_DateTextBox = New System.Windows.Forms.TextBox
        Me.txtboxDebit = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Chg_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.cmbCharge = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtboxCredit = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.LBLpOST = New System.Windows.Forms.Label
        Me.Post_DateTextBox = New System.Windows.Forms.TextBox
        Me.Charges = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.btnSaveAndNew = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.btnVoid = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AllProperties = New System.Windows.Forms.ToolStripButton
        Me.CurrentProperty = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReports = New System.Windows.Forms.ToolStripButton
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtherAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Tenant_NameLabel = New System.Windows.Forms.Label
        Chg_DateLabel = New System.Windows.Forms.Label
        Chg_AmtLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TChargeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Charges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.OtherAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tenant_NameLabel
        '
        Tenant_NameLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Tenant_NameLabel, "2008Prototype_Form_frmCharges.htm#frmCharges_Tenant_NameLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Tenant_NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        Tenant_NameLabel.Location = New System.Drawing.Point(30, 14)
        Tenant_NameLabel.Name = "Tenant_NameLabel"
        Me.CNetHelpProvider.SetShowHelp(Tenant_NameLabel, True)
        Tenant_NameLabel.Size = New System.Drawing.Size(75, 13)
        Tenant_NameLabel.TabIndex = 0
        Tenant_NameLabel.Text = "Tenant Name:"
        '
        'Chg_DateLabel
        '
        Chg_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Chg_DateLabel, "2008Prototype_Form_frmCharges.htm#frmCharges_Chg_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Chg_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Chg_DateLabel.Location = New System.Drawing.Point(27, 52)
        Chg_DateLabel.Name = "Chg_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Chg_DateLabel, True)
        Chg_DateLabel.Size = New System.Drawing.Size(78, 13)
        Chg_DateLabel.TabIndex = 2
        Chg_DateLabel.Text = "Effective Date:"
        '
        'Chg_AmtLabel
        '
        Chg_AmtLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Chg_AmtLabel, "2008Prototype_Form_frmCharges.htm#frmCharges_Chg_AmtLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Chg_AmtLabel, System.Windows.Forms.HelpNavigator.Topic)
        Chg_AmtLabel.Location = New System.Drawing.Point(59, 106)
        Chg_AmtLabel.Name = "Chg_AmtLabel"
        Me.CNetHelpProvider.SetShowHelp(Chg_AmtLabel, True)
        Chg_AmtLabel.Size = New System.Drawing.Size(46, 13)
        Chg_AmtLabel.TabIndex = 6
        Chg_AmtLabel.Text = "Amount:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(DescriptionLabel, "2008Prototype_Form_frmCharges.htm#frmCharges_DescriptionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(DescriptionLabel, System.Windows.Forms.HelpNavigator.Topic)
        DescriptionLabel.Location = New System.Drawing.Point(42, 133)
        DescriptionLabel.Name = "DescriptionLabel"
        Me.CNetHelpProvider.SetShowHelp(DescriptionLabel, True)
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 17
        DescriptionLabel.Text = "Description:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmCharges.htm#frmCharges_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.TChargeDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmCharges.htm#frmCharges_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LBLpOST)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Post_DateTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmCharges.htm#frmCharges_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 250
        Me.SplitContainer1.TabIndex = 0
        '
        'TChargeDataGridView
        '
        Me.TChargeDataGridView.AllowUserToAddRows = False
        Me.TChargeDataGridView.AllowUserToDeleteRows = False
        Me.TChargeDataGridView.AllowUserToResizeColumns = False
        Me.TChargeDataGridView.AutoGenerateColumns = False
        Me.TChargeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TChargeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.TChargeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.Charge, Me.Payment, Me.DataGridViewTextBoxColumn8})
        Me.TChargeDataGridView.DataSource = Me.TChargeBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TChargeDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.CNetHelpProvider.SetHelpKeyword(Me.TChargeDataGridView, "2008Prototype_Form_frmCharges.htm#frmCharges_TChargeDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TChargeDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TChargeDataGridView.Location = New System.Drawing.Point(3, 39)
        Me.TChargeDataGridView.Name = "TChargeDataGridView"
        Me.TChargeDataGridView.RowHeadersVisible = False
        Me.TChargeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TChargeDataGridView, True)
        Me.TChargeDataGridView.Size = New System.Drawing.Size(216, 220)
        Me.TChargeDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Tenant_Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Charge
        '
        Me.Charge.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Charge.DataPropertyName = "Charge"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Charge.DefaultCellStyle = DataGridViewCellStyle2
        Me.Charge.HeaderText = "Charge"
        Me.Charge.Name = "Charge"
        Me.Charge.Width = 66
        '
        'Payment
        '
        Me.Payment.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Payment.DataPropertyName = "Payment"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Payment.DefaultCellStyle = DataGridViewCellStyle3
        Me.Payment.HeaderText = "Credit"
        Me.Payment.Name = "Payment"
        Me.Payment.Width = 59
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Post_Date"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.HeaderText = "Post Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 79
        '
        'TChargeBindingSource
        '
        Me.TChargeBindingSource.DataMember = "TCharge"
        Me.TChargeBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TreeView1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TreeView1, "2008Prototype_Form_frmCharges.htm#frmCharges_TreeView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TreeView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TreeView1.Location = New System.Drawing.Point(22, 12)
        Me.TreeView1.Name = "TreeView1"
        Me.CNetHelpProvider.SetShowHelp(Me.TreeView1, True)
        Me.TreeView1.Size = New System.Drawing.Size(175, 416)
        Me.TreeView1.TabIndex = 5
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmCharges.htm#frmCharges_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.LblStatus)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtProperty)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbProperty)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Unit_nbrTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Tenant_NameTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Tenant_NameLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmCharges.htm#frmCharges_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UsrAcct2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmbType)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ckPost)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtCharge)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Chg_DateTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtboxDebit)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Chg_DateDateTimePicker)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmbCharge)
        Me.SplitContainer2.Panel2.Controls.Add(Chg_DateLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(DescriptionLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtboxCredit)
        Me.SplitContainer2.Panel2.Controls.Add(Chg_AmtLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DescriptionTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmCharges.htm#frmCharges_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(738, 441)
        Me.SplitContainer2.SplitterDistance = 117
        Me.SplitContainer2.TabIndex = 27
        '
        'LblStatus
        '
        Me.LblStatus.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.LblStatus, "2008Prototype_Form_frmCharges.htm#frmCharges_LblStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LblStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.LblStatus.Location = New System.Drawing.Point(475, 12)
        Me.LblStatus.Name = "LblStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.LblStatus, True)
        Me.LblStatus.Size = New System.Drawing.Size(251, 92)
        Me.LblStatus.TabIndex = 27
        Me.LblStatus.Text = "Status"
        Me.LblStatus.Visible = False
        '
        'txtProperty
        '
        Me.txtProperty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Property_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtProperty, "2008Prototype_Form_frmCharges.htm#frmCharges_txtProperty")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtProperty, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtProperty.Location = New System.Drawing.Point(127, 68)
        Me.txtProperty.Name = "txtProperty"
        Me.CNetHelpProvider.SetShowHelp(Me.txtProperty, True)
        Me.txtProperty.Size = New System.Drawing.Size(261, 20)
        Me.txtProperty.TabIndex = 14
        '
        'cmbProperty
        '
        Me.cmbProperty.DataSource = Me.PropertyBindingSource
        Me.cmbProperty.DisplayMember = "Property_Name"
        Me.cmbProperty.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbProperty, "2008Prototype_Form_frmCharges.htm#frmCharges_cmbProperty")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbProperty, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbProperty.Location = New System.Drawing.Point(108, 39)
        Me.cmbProperty.Name = "cmbProperty"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbProperty, True)
        Me.cmbProperty.Size = New System.Drawing.Size(261, 21)
        Me.cmbProperty.TabIndex = 21
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'Unit_nbrTextBox
        '
        Me.Unit_nbrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Unit_nbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Unit_nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Unit_nbrTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_Unit_nbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Unit_nbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Unit_nbrTextBox.Location = New System.Drawing.Point(108, 65)
        Me.Unit_nbrTextBox.Name = "Unit_nbrTextBox"
        Me.Unit_nbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Unit_nbrTextBox, True)
        Me.Unit_nbrTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Unit_nbrTextBox.TabIndex = 25
        '
        'Tenant_NameTextBox
        '
        Me.Tenant_NameTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Tenant_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Tenant_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Tenant_NameTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_Tenant_NameTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Tenant_NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Tenant_NameTextBox.Location = New System.Drawing.Point(108, 12)
        Me.Tenant_NameTextBox.Name = "Tenant_NameTextBox"
        Me.Tenant_NameTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Tenant_NameTextBox, True)
        Me.Tenant_NameTextBox.Size = New System.Drawing.Size(261, 20)
        Me.Tenant_NameTextBox.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmCharges.htm#frmCharges_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(77, 68)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Unit:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmCharges.htm#frmCharges_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(57, 42)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Property:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(374, 161)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(140, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "(Where the Credit is applied)"
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(374, 190)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(263, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "(Where the Credit is 'from', usually an Income account)"
        Me.Label7.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(3, 190)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Account To Charge:"
        Me.Label3.Visible = False
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.Enable = True
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UsrAcct2.Location = New System.Drawing.Point(108, 186)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UsrAcct2.Size = New System.Drawing.Size(260, 21)
        Me.UsrAcct2.TabIndex = 27
        Me.UsrAcct2.Visible = False
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.TChargeBindingSource, "Account", True))
        Me.UsrAcct1.Enable = True
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmCharges.htm#frmCharges_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(353, 78)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(260, 21)
        Me.UsrAcct1.TabIndex = 26
        '
        'cmbType
        '
        Me.cmbType.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbType, "2008Prototype_Form_frmCharges.htm#frmCharges_cmbType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbType, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbType.Items.AddRange(New Object() {"Base Charge", "CAM Charges ", "Cleaning Deposit", "Last Months Deposit", "Late Charge", "Security Deposit", "Taxes"})
        Me.cmbType.Location = New System.Drawing.Point(108, 158)
        Me.cmbType.Name = "cmbType"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbType, True)
        Me.cmbType.Size = New System.Drawing.Size(260, 21)
        Me.cmbType.Sorted = True
        Me.cmbType.TabIndex = 25
        Me.cmbType.Visible = False
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmCharges.htm#frmCharges_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(108, 213)
        Me.ckPost.Name = "ckPost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 24
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = True
        '
        'txtCharge
        '
        Me.txtCharge.BackColor = System.Drawing.SystemColors.Control
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtCharge, "2008Prototype_Form_frmCharges.htm#frmCharges_txtCharge")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtCharge, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCharge.Location = New System.Drawing.Point(144, 75)
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtCharge, True)
        Me.txtCharge.Size = New System.Drawing.Size(121, 20)
        Me.txtCharge.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmCharges.htm#frmCharges_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(738, 23)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Transaction"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chg_DateTextBox
        '
        Me.Chg_DateTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Chg_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Chg_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Chg_DateTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_Chg_DateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Chg_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Chg_DateTextBox.Location = New System.Drawing.Point(162, 49)
        Me.Chg_DateTextBox.Name = "Chg_DateTextBox"
        Me.Chg_DateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Chg_DateTextBox, True)
        Me.Chg_DateTextBox.Size = New System.Drawing.Size(118, 20)
        Me.Chg_DateTextBox.TabIndex = 20
        '
        'txtboxDebit
        '
        Me.txtboxDebit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Charge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtboxDebit, "2008Prototype_Form_frmCharges.htm#frmCharges_txtboxDebit")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtboxDebit, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtboxDebit.Location = New System.Drawing.Point(107, 102)
        Me.txtboxDebit.Name = "txtboxDebit"
        Me.CNetHelpProvider.SetShowHelp(Me.txtboxDebit, True)
        Me.txtboxDebit.Size = New System.Drawing.Size(121, 20)
        Me.txtboxDebit.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmCharges.htm#frmCharges_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(19, 78)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Charge or Credit:"
        '
        'Chg_DateDateTimePicker
        '
        Me.Chg_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TChargeBindingSource, "Chg_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Chg_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Chg_DateDateTimePicker, "2008Prototype_Form_frmCharges.htm#frmCharges_Chg_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Chg_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Chg_DateDateTimePicker.Location = New System.Drawing.Point(107, 49)
        Me.Chg_DateDateTimePicker.Name = "Chg_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Chg_DateDateTimePicker, True)
        Me.Chg_DateDateTimePicker.Size = New System.Drawing.Size(118, 20)
        Me.Chg_DateDateTimePicker.TabIndex = 3
        '
        'cmbCharge
        '
        Me.cmbCharge.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbCharge, "2008Prototype_Form_frmCharges.htm#frmCharges_cmbCharge")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbCharge, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbCharge.Items.AddRange(New Object() {"Charge", "Credit"})
        Me.cmbCharge.Location = New System.Drawing.Point(107, 75)
        Me.cmbCharge.Name = "cmbCharge"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbCharge, True)
        Me.cmbCharge.Size = New System.Drawing.Size(121, 21)
        Me.cmbCharge.TabIndex = 10
        '
        'Label1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(3, 161)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Account :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxCredit
        '
        Me.txtboxCredit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Payment", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtboxCredit, "2008Prototype_Form_frmCharges.htm#frmCharges_txtboxCredit")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtboxCredit, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtboxCredit.Location = New System.Drawing.Point(107, 102)
        Me.txtboxCredit.Name = "txtboxCredit"
        Me.CNetHelpProvider.SetShowHelp(Me.txtboxCredit, True)
        Me.txtboxCredit.Size = New System.Drawing.Size(121, 20)
        Me.txtboxCredit.TabIndex = 7
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Description", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_DescriptionTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(107, 130)
        Me.DescriptionTextBox.MaxLength = 30
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(261, 20)
        Me.DescriptionTextBox.TabIndex = 18
        '
        'LBLpOST
        '
        Me.LBLpOST.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LBLpOST, "2008Prototype_Form_frmCharges.htm#frmCharges_LBLpOST")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LBLpOST, System.Windows.Forms.HelpNavigator.Topic)
        Me.LBLpOST.Location = New System.Drawing.Point(589, 22)
        Me.LBLpOST.Name = "LBLpOST"
        Me.CNetHelpProvider.SetShowHelp(Me.LBLpOST, True)
        Me.LBLpOST.Size = New System.Drawing.Size(57, 13)
        Me.LBLpOST.TabIndex = 24
        Me.LBLpOST.Text = "Post Date:"
        Me.LBLpOST.Visible = False
        '
        'Post_DateTextBox
        '
        Me.Post_DateTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Post_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Post_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Post_DateTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_Post_DateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Post_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Post_DateTextBox.Location = New System.Drawing.Point(649, 19)
        Me.Post_DateTextBox.Name = "Post_DateTextBox"
        Me.Post_DateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Post_DateTextBox, True)
        Me.Post_DateTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Post_DateTextBox.TabIndex = 23
        Me.Post_DateTextBox.Visible = False
        '
        'Charges
        '
        Me.Charges.DataMember = "TCharge"
        Me.Charges.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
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
        'TChargeTableAdapter
        '
        Me.TChargeTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TChargeBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator1, "2008Prototype_Form_frmCharges.htm#frmCharges_BindingNavigator1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.btnCancel, Me.BindingNavigatorSaveItem, Me.btnSaveAndNew, Me.BindingNavigatorDeleteItem, Me.btnVoid, Me.ToolStripSeparator1, Me.AllProperties, Me.CurrentProperty, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripSeparator2, Me.btnReports})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(992, 25)
        Me.BindingNavigator1.TabIndex = 7
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = CType(ComponentResourceManager.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(23, 22)
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSaveItem.Tag = ""
        Me.BindingNavigatorSaveItem.Text = "Save && Close"
        Me.BindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorSaveItem.ToolTipText = "Save and Close"
        '
        'btnSaveAndNew
        '
        Me.btnSaveAndNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveAndNew.Image = CType(ComponentResourceManager.GetObject("btnSaveAndNew.Image"), System.Drawing.Image)
        Me.btnSaveAndNew.Name = "btnSaveAndNew"
        Me.btnSaveAndNew.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveAndNew.Tag = ""
        Me.btnSaveAndNew.Text = "Save  && New"
        Me.btnSaveAndNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveAndNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSaveAndNew.ToolTipText = "Save and New"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'btnVoid
        '
        Me.btnVoid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnVoid.Image = CType(ComponentResourceManager.GetObject("btnVoid.Image"), System.Drawing.Image)
        Me.btnVoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(23, 22)
        Me.btnVoid.Tag = ""
        Me.btnVoid.Text = "Reverse"
        Me.btnVoid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnVoid.ToolTipText = "Reverse Charge"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'AllProperties
        '
        Me.AllProperties.CheckOnClick = True
        Me.AllProperties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AllProperties.Image = CType(ComponentResourceManager.GetObject("AllProperties.Image"), System.Drawing.Image)
        Me.AllProperties.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AllProperties.Name = "AllProperties"
        Me.AllProperties.Size = New System.Drawing.Size(23, 22)
        Me.AllProperties.Text = "&All"
        Me.AllProperties.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AllProperties.ToolTipText = "Show All Properties"
        '
        'CurrentProperty
        '
        Me.CurrentProperty.Checked = True
        Me.CurrentProperty.CheckOnClick = True
        Me.CurrentProperty.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CurrentProperty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CurrentProperty.Image = CType(ComponentResourceManager.GetObject("CurrentProperty.Image"), System.Drawing.Image)
        Me.CurrentProperty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CurrentProperty.Name = "CurrentProperty"
        Me.CurrentProperty.Size = New System.Drawing.Size(23, 22)
        Me.CurrentProperty.Text = "Curren&t"
        Me.CurrentProperty.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CurrentProperty.ToolTipText = "Show Current Property"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel1.Text = "Show "
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Posted", "Unposted"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(90, 25)
        Me.ToolStripComboBox1.Sorted = True
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"Current Month", "Current Quarter", "Current Year", "All"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(110, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnReports
        '
        Me.btnReports.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnReports.Image = CType(ComponentResourceManager.GetObject("btnReports.Image"), System.Drawing.Image)
        Me.btnReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(23, 22)
        Me.btnReports.Text = "Reports"
        Me.btnReports.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'OtherAcctsBindingSource
        '
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        '
        'OtherAcctsTableAdapter
        '
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmCharges.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCharges"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Charges"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TChargeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Charges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.OtherAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
    Friend WithEvents TChargeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TChargeTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
    Friend WithEvents TChargeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Chg_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tenant_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtboxCredit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbCharge As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtProperty As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtboxDebit As System.Windows.Forms.TextBox
    Friend WithEvents Post_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbProperty As System.Windows.Forms.ComboBox
    Friend WithEvents LBLpOST As System.Windows.Forms.Label
    Friend WithEvents Unit_nbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnVoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtCharge As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnReports As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveAndNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ckPost As System.Windows.Forms.CheckBox
    Friend WithEvents Chg_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents OtherAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OtherAcctsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents Charges As System.Windows.Forms.BindingSource
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Charge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Payment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllProperties As System.Windows.Forms.ToolStripButton
    Friend WithEvents CurrentProperty As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
