Partial Class frmMoveOut
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Unit_NbrLabel As System.Windows.Forms.Label
        Dim Property_NameLabel As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Last_Mo_DepositLabel As System.Windows.Forms.Label
        Dim Cleaning_FeeLabel As System.Windows.Forms.Label
        Dim Security_DepositLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Chg_DateLabel As System.Windows.Forms.Label
        Dim Cash_AcctLabel As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Due_DateLabel As System.Windows.Forms.Label
        Dim MemoLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Check_AmtLabel As System.Windows.Forms.Label
        Dim NoteLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Tenant_NameLabel As System.Windows.Forms.Label
        Dim Entry_DateLabel As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMoveOut))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.notabs = New System.Windows.Forms.ToolStripButton
        Me.tabs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripSeparator
        Me.WizardTemplate1 = New GNWizardFrameWork.WizardTemplate
        Me.wpTenant = New GNWizardFrameWork.WizardPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.CurrentProperty = New System.Windows.Forms.ToolStripButton
        Me.AllProperties = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.Property_NameTextBox = New System.Windows.Forms.TextBox
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label17 = New System.Windows.Forms.Label
        Me.displayname = New System.Windows.Forms.TextBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.wpLedger = New GNWizardFrameWork.WizardPage
        Me.pnlLedgerItem = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.cmbItemType = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.ChargeTextBox = New System.Windows.Forms.TextBox
        Me.TChargeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentTextBox = New System.Windows.Forms.TextBox
        Me.Chg_DateTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTtlDue = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Security_DepositTextBox = New System.Windows.Forms.TextBox
        Me.Last_Mo_DepositTextBox = New System.Windows.Forms.TextBox
        Me.Cleaning_FeeTextBox = New System.Windows.Forms.TextBox
        Me.TChargeDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Charge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Payment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.btnadd = New System.Windows.Forms.ToolStripButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label6 = New System.Windows.Forms.Label
        Me.WizardPage3 = New GNWizardFrameWork.WizardPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.UsrAcct4 = New BRIDEVIK.usrAcct
        Me.UsrAcct3 = New BRIDEVIK.usrAcct
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCreate = New System.Windows.Forms.Button
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Vendor_ZipTextBox = New System.Windows.Forms.TextBox
        Me.Vendor_CityStateTextBox = New System.Windows.Forms.TextBox
        Me.Vendor_Addr2TextBox = New System.Windows.Forms.TextBox
        Me.Vendor_Addr1TextBox = New System.Windows.Forms.TextBox
        Me.lblwords = New System.Windows.Forms.Label
        Me.Check_NbrLabel = New System.Windows.Forms.Label
        Me.Vendor_NameTextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Due_DateTextBox = New System.Windows.Forms.TextBox
        Me.txtTtlAmount = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.txtType = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Cash_AcctTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.WizardPage5 = New GNWizardFrameWork.WizardPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UsrAcct5 = New BRIDEVIK.usrAcct
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.lblPmtType = New System.Windows.Forms.Label
        Me.cmbPmtType = New System.Windows.Forms.ComboBox
        Me.Check_NbrTextBox = New System.Windows.Forms.TextBox
        Me.lblTtl = New System.Windows.Forms.Label
        Me.txtTtlDue2 = New System.Windows.Forms.TextBox
        Me.Check_AmtTextBox = New System.Windows.Forms.TextBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.ckPost2 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.txtProperty = New System.Windows.Forms.TextBox
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtUnitNbr = New System.Windows.Forms.TextBox
        Me.Tenant_NameTextBox = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblReceiptInfo = New System.Windows.Forms.Label
        Me.btnREceipt = New System.Windows.Forms.Button
        Me.btnReceive = New System.Windows.Forms.Button
        Me.WizardPage6 = New GNWizardFrameWork.WizardPage
        Me.btnDeleteTenant = New System.Windows.Forms.Button
        Me.txtTitle = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Me.ReceiptItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptItemsTableAdapter
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.CheckItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckItemsTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Unit_NbrLabel = New System.Windows.Forms.Label
        Property_NameLabel = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Last_Mo_DepositLabel = New System.Windows.Forms.Label
        Cleaning_FeeLabel = New System.Windows.Forms.Label
        Security_DepositLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Chg_DateLabel = New System.Windows.Forms.Label
        Cash_AcctLabel = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Due_DateLabel = New System.Windows.Forms.Label
        MemoLabel = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Check_AmtLabel = New System.Windows.Forms.Label
        NoteLabel = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Tenant_NameLabel = New System.Windows.Forms.Label
        Entry_DateLabel = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Me.WizardTemplate1.SuspendLayout()
        Me.wpTenant.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wpLedger.SuspendLayout()
        Me.pnlLedgerItem.SuspendLayout()
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChargeDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.WizardPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.WizardPage5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage6.SuspendLayout()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Unit_NbrLabel
        '
        Unit_NbrLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Unit_NbrLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Unit_NbrLabel")
        CNetHelpProvider.SetHelpNavigator(Unit_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Unit_NbrLabel.Location = New System.Drawing.Point(62, 44)
        Unit_NbrLabel.Name = "Unit_NbrLabel"
        CNetHelpProvider.SetShowHelp(Unit_NbrLabel, True)
        Unit_NbrLabel.Size = New System.Drawing.Size(29, 13)
        Unit_NbrLabel.TabIndex = 160
        Unit_NbrLabel.Text = "Unit:"
        Unit_NbrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Property_NameLabel
        '
        Property_NameLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Property_NameLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Property_NameLabel")
        CNetHelpProvider.SetHelpNavigator(Property_NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        Property_NameLabel.Location = New System.Drawing.Point(42, 18)
        Property_NameLabel.Name = "Property_NameLabel"
        CNetHelpProvider.SetShowHelp(Property_NameLabel, True)
        Property_NameLabel.Size = New System.Drawing.Size(49, 13)
        Property_NameLabel.TabIndex = 197
        Property_NameLabel.Text = "Property:"
        '
        'Label12
        '
        Label12.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label12, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label12")
        CNetHelpProvider.SetHelpNavigator(Label12, System.Windows.Forms.HelpNavigator.Topic)
        Label12.Location = New System.Drawing.Point(317, 114)
        Label12.Name = "Label12"
        CNetHelpProvider.SetShowHelp(Label12, True)
        Label12.Size = New System.Drawing.Size(0, 13)
        Label12.TabIndex = 52
        '
        'Label14
        '
        Label14.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label14, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label14")
        CNetHelpProvider.SetHelpNavigator(Label14, System.Windows.Forms.HelpNavigator.Topic)
        Label14.Location = New System.Drawing.Point(11, 33)
        Label14.Name = "Label14"
        CNetHelpProvider.SetShowHelp(Label14, True)
        Label14.Size = New System.Drawing.Size(83, 13)
        Label14.TabIndex = 201
        Label14.Text = "Move Out Date:"
        '
        'Label15
        '
        Label15.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label15, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label15")
        CNetHelpProvider.SetHelpNavigator(Label15, System.Windows.Forms.HelpNavigator.Topic)
        Label15.Location = New System.Drawing.Point(9, 59)
        Label15.Name = "Label15"
        CNetHelpProvider.SetShowHelp(Label15, True)
        Label15.Size = New System.Drawing.Size(84, 13)
        Label15.TabIndex = 202
        Label15.Text = "Date Unit Avail.:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Label16, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label16")
        CNetHelpProvider.SetHelpNavigator(Label16, System.Windows.Forms.HelpNavigator.Topic)
        Label16.Location = New System.Drawing.Point(203, 59)
        Label16.Name = "Label16"
        CNetHelpProvider.SetShowHelp(Label16, True)
        Label16.Size = New System.Drawing.Size(89, 13)
        Label16.TabIndex = 203
        Label16.Text = "When re-rentable"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Label18, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label18")
        CNetHelpProvider.SetHelpNavigator(Label18, System.Windows.Forms.HelpNavigator.Topic)
        Label18.Location = New System.Drawing.Point(203, 33)
        Label18.Name = "Label18"
        CNetHelpProvider.SetShowHelp(Label18, True)
        Label18.Size = New System.Drawing.Size(78, 13)
        Label18.TabIndex = 204
        Label18.Text = "When vacated"
        '
        'Last_Mo_DepositLabel
        '
        Last_Mo_DepositLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Last_Mo_DepositLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Last_Mo_DepositLabel")
        CNetHelpProvider.SetHelpNavigator(Last_Mo_DepositLabel, System.Windows.Forms.HelpNavigator.Topic)
        Last_Mo_DepositLabel.Location = New System.Drawing.Point(340, 246)
        Last_Mo_DepositLabel.Name = "Last_Mo_DepositLabel"
        CNetHelpProvider.SetShowHelp(Last_Mo_DepositLabel, True)
        Last_Mo_DepositLabel.Size = New System.Drawing.Size(96, 13)
        Last_Mo_DepositLabel.TabIndex = 216
        Last_Mo_DepositLabel.Text = "Last Month's Rent:"
        Last_Mo_DepositLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cleaning_FeeLabel
        '
        Cleaning_FeeLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Cleaning_FeeLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Cleaning_FeeLabel")
        CNetHelpProvider.SetHelpNavigator(Cleaning_FeeLabel, System.Windows.Forms.HelpNavigator.Topic)
        Cleaning_FeeLabel.Location = New System.Drawing.Point(325, 292)
        Cleaning_FeeLabel.Name = "Cleaning_FeeLabel"
        CNetHelpProvider.SetShowHelp(Cleaning_FeeLabel, True)
        Cleaning_FeeLabel.Size = New System.Drawing.Size(111, 13)
        Cleaning_FeeLabel.TabIndex = 220
        Cleaning_FeeLabel.Text = "Cleaning/Pet Deposit:"
        Cleaning_FeeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Security_DepositLabel
        '
        Security_DepositLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Security_DepositLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Security_DepositLabel")
        CNetHelpProvider.SetHelpNavigator(Security_DepositLabel, System.Windows.Forms.HelpNavigator.Topic)
        Security_DepositLabel.Location = New System.Drawing.Point(349, 270)
        Security_DepositLabel.Name = "Security_DepositLabel"
        CNetHelpProvider.SetShowHelp(Security_DepositLabel, True)
        Security_DepositLabel.Size = New System.Drawing.Size(87, 13)
        Security_DepositLabel.TabIndex = 218
        Security_DepositLabel.Text = "Security Deposit:"
        Security_DepositLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Label2.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label2")
        CNetHelpProvider.SetHelpNavigator(Label2, System.Windows.Forms.HelpNavigator.Topic)
        Label2.Location = New System.Drawing.Point(318, 322)
        Label2.Name = "Label2"
        CNetHelpProvider.SetShowHelp(Label2, True)
        Label2.Size = New System.Drawing.Size(117, 13)
        Label2.TabIndex = 223
        Label2.Text = "Balance after Deposits:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(DescriptionLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_DescriptionLabel")
        CNetHelpProvider.SetHelpNavigator(DescriptionLabel, System.Windows.Forms.HelpNavigator.Topic)
        DescriptionLabel.Location = New System.Drawing.Point(24, 117)
        DescriptionLabel.Name = "DescriptionLabel"
        CNetHelpProvider.SetShowHelp(DescriptionLabel, True)
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 0
        DescriptionLabel.Text = "Description:"
        '
        'Chg_DateLabel
        '
        Chg_DateLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Chg_DateLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Chg_DateLabel")
        CNetHelpProvider.SetHelpNavigator(Chg_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Chg_DateLabel.Location = New System.Drawing.Point(32, 38)
        Chg_DateLabel.Name = "Chg_DateLabel"
        CNetHelpProvider.SetShowHelp(Chg_DateLabel, True)
        Chg_DateLabel.Size = New System.Drawing.Size(56, 13)
        Chg_DateLabel.TabIndex = 2
        Chg_DateLabel.Text = "Item Date:"
        '
        'Cash_AcctLabel
        '
        Cash_AcctLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Cash_AcctLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Cash_AcctLabel")
        CNetHelpProvider.SetHelpNavigator(Cash_AcctLabel, System.Windows.Forms.HelpNavigator.Topic)
        Cash_AcctLabel.Location = New System.Drawing.Point(238, 18)
        Cash_AcctLabel.Name = "Cash_AcctLabel"
        CNetHelpProvider.SetShowHelp(Cash_AcctLabel, True)
        Cash_AcctLabel.Size = New System.Drawing.Size(59, 13)
        Cash_AcctLabel.TabIndex = 0
        Cash_AcctLabel.Text = "Cash Acct:"
        '
        'Label23
        '
        Label23.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label23, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label23")
        CNetHelpProvider.SetHelpNavigator(Label23, System.Windows.Forms.HelpNavigator.Topic)
        Label23.Location = New System.Drawing.Point(11, 18)
        Label23.Name = "Label23"
        CNetHelpProvider.SetShowHelp(Label23, True)
        Label23.Size = New System.Drawing.Size(68, 13)
        Label23.TabIndex = 5
        Label23.Text = "Check Type:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(Label22, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label22")
        CNetHelpProvider.SetHelpNavigator(Label22, System.Windows.Forms.HelpNavigator.Topic)
        Label22.Location = New System.Drawing.Point(412, 136)
        Label22.Name = "Label22"
        CNetHelpProvider.SetShowHelp(Label22, True)
        Label22.Size = New System.Drawing.Size(46, 13)
        Label22.TabIndex = 34
        Label22.Text = "Amount:"
        '
        'Due_DateLabel
        '
        Due_DateLabel.AutoSize = True
        Due_DateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(Due_DateLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Due_DateLabel")
        CNetHelpProvider.SetHelpNavigator(Due_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Due_DateLabel.Location = New System.Drawing.Point(424, 114)
        Due_DateLabel.Name = "Due_DateLabel"
        CNetHelpProvider.SetShowHelp(Due_DateLabel, True)
        Due_DateLabel.Size = New System.Drawing.Size(33, 13)
        Due_DateLabel.TabIndex = 36
        Due_DateLabel.Text = "Date:"
        '
        'MemoLabel
        '
        MemoLabel.AutoSize = True
        MemoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(MemoLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_MemoLabel")
        CNetHelpProvider.SetHelpNavigator(MemoLabel, System.Windows.Forms.HelpNavigator.Topic)
        MemoLabel.Location = New System.Drawing.Point(43, 254)
        MemoLabel.Name = "MemoLabel"
        CNetHelpProvider.SetShowHelp(MemoLabel, True)
        MemoLabel.Size = New System.Drawing.Size(39, 13)
        MemoLabel.TabIndex = 32
        MemoLabel.Text = "Memo:"
        '
        'Label9
        '
        Label9.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label9, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label9")
        CNetHelpProvider.SetHelpNavigator(Label9, System.Windows.Forms.HelpNavigator.Topic)
        Label9.Location = New System.Drawing.Point(386, 58)
        Label9.Name = "Label9"
        CNetHelpProvider.SetShowHelp(Label9, True)
        Label9.Size = New System.Drawing.Size(40, 13)
        Label9.TabIndex = 91
        Label9.Text = "Status:"
        '
        'Label28
        '
        Label28.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label28, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label28")
        CNetHelpProvider.SetHelpNavigator(Label28, System.Windows.Forms.HelpNavigator.Topic)
        Label28.Location = New System.Drawing.Point(60, 18)
        Label28.Name = "Label28"
        CNetHelpProvider.SetShowHelp(Label28, True)
        Label28.Size = New System.Drawing.Size(70, 13)
        Label28.TabIndex = 200
        Label28.Text = "Income Acct:"
        '
        'Label29
        '
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Label29, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label29")
        CNetHelpProvider.SetHelpNavigator(Label29, System.Windows.Forms.HelpNavigator.Topic)
        Label29.Location = New System.Drawing.Point(6, 36)
        Label29.Name = "Label29"
        CNetHelpProvider.SetShowHelp(Label29, True)
        Label29.Size = New System.Drawing.Size(275, 26)
        Label29.TabIndex = 202
        Label29.Text = "Retained Deposits will be transfered to this account"
        AddHandler Label29.Click, AddressOf Me.Label29_Click
        '
        'Label11
        '
        Label11.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label11, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label11")
        CNetHelpProvider.SetHelpNavigator(Label11, System.Windows.Forms.HelpNavigator.Topic)
        Label11.Location = New System.Drawing.Point(12, 129)
        Label11.Name = "Label11"
        CNetHelpProvider.SetShowHelp(Label11, True)
        Label11.Size = New System.Drawing.Size(78, 13)
        Label11.TabIndex = 70
        Label11.Text = "Payment Type:"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Check_AmtLabel
        '
        Check_AmtLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Check_AmtLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Check_AmtLabel")
        CNetHelpProvider.SetHelpNavigator(Check_AmtLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_AmtLabel.Location = New System.Drawing.Point(12, 155)
        Check_AmtLabel.Name = "Check_AmtLabel"
        CNetHelpProvider.SetShowHelp(Check_AmtLabel, True)
        Check_AmtLabel.Size = New System.Drawing.Size(77, 13)
        Check_AmtLabel.TabIndex = 61
        Check_AmtLabel.Text = "Amt Received:"
        Check_AmtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NoteLabel
        '
        NoteLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(NoteLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_NoteLabel")
        CNetHelpProvider.SetHelpNavigator(NoteLabel, System.Windows.Forms.HelpNavigator.Topic)
        NoteLabel.Location = New System.Drawing.Point(26, 103)
        NoteLabel.Name = "NoteLabel"
        CNetHelpProvider.SetShowHelp(NoteLabel, True)
        NoteLabel.Size = New System.Drawing.Size(63, 13)
        NoteLabel.TabIndex = 64
        NoteLabel.Text = "Description:"
        NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label10, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label10")
        CNetHelpProvider.SetHelpNavigator(Label10, System.Windows.Forms.HelpNavigator.Topic)
        Label10.Location = New System.Drawing.Point(376, 79)
        Label10.Name = "Label10"
        CNetHelpProvider.SetShowHelp(Label10, True)
        Label10.Size = New System.Drawing.Size(49, 13)
        Label10.TabIndex = 42
        Label10.Text = "Unit Nbr:"
        '
        'Label25
        '
        Label25.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label25, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label25")
        CNetHelpProvider.SetHelpNavigator(Label25, System.Windows.Forms.HelpNavigator.Topic)
        Label25.Location = New System.Drawing.Point(6, 78)
        Label25.Name = "Label25"
        CNetHelpProvider.SetShowHelp(Label25, True)
        Label25.Size = New System.Drawing.Size(80, 13)
        Label25.TabIndex = 41
        Label25.Text = "Property Name:"
        '
        'Tenant_NameLabel
        '
        Tenant_NameLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Tenant_NameLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Tenant_NameLabel")
        CNetHelpProvider.SetHelpNavigator(Tenant_NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        Tenant_NameLabel.Location = New System.Drawing.Point(4, 53)
        Tenant_NameLabel.Name = "Tenant_NameLabel"
        CNetHelpProvider.SetShowHelp(Tenant_NameLabel, True)
        Tenant_NameLabel.Size = New System.Drawing.Size(82, 13)
        Tenant_NameLabel.TabIndex = 36
        Tenant_NameLabel.Text = "Received From:"
        '
        'Entry_DateLabel
        '
        Entry_DateLabel.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Entry_DateLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Entry_DateLabel")
        CNetHelpProvider.SetHelpNavigator(Entry_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Entry_DateLabel.Location = New System.Drawing.Point(365, 29)
        Entry_DateLabel.Name = "Entry_DateLabel"
        CNetHelpProvider.SetShowHelp(Entry_DateLabel, True)
        Entry_DateLabel.Size = New System.Drawing.Size(60, 13)
        Entry_DateLabel.TabIndex = 38
        Entry_DateLabel.Text = "Entry Date:"
        '
        'Label27
        '
        Label27.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label27, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label27")
        CNetHelpProvider.SetHelpNavigator(Label27, System.Windows.Forms.HelpNavigator.Topic)
        Label27.Location = New System.Drawing.Point(11, 27)
        Label27.Name = "Label27"
        CNetHelpProvider.SetShowHelp(Label27, True)
        Label27.Size = New System.Drawing.Size(74, 13)
        Label27.TabIndex = 40
        Label27.Text = "Receipt Type:"
        '
        'Label30
        '
        Label30.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Label30, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label30")
        CNetHelpProvider.SetHelpNavigator(Label30, System.Windows.Forms.HelpNavigator.Topic)
        Label30.Location = New System.Drawing.Point(348, 53)
        Label30.Name = "Label30"
        CNetHelpProvider.SetShowHelp(Label30, True)
        Label30.Size = New System.Drawing.Size(77, 13)
        Label30.TabIndex = 72
        Label30.Text = "Cash Account:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Label31, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label31")
        CNetHelpProvider.SetHelpNavigator(Label31, System.Windows.Forms.HelpNavigator.Topic)
        Label31.Location = New System.Drawing.Point(9, 4)
        Label31.Name = "Label31"
        CNetHelpProvider.SetShowHelp(Label31, True)
        Label31.Size = New System.Drawing.Size(118, 16)
        Label31.TabIndex = 74
        Label31.Text = "Tenant  Receipt"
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
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(6, 25)
        '
        'WizardTemplate1
        '
        Me.WizardTemplate1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.WizardTemplate1.BannerImage = CType(resources.GetObject("WizardTemplate1.BannerImage"), System.Drawing.Image)
        Me.WizardTemplate1.Controls.Add(Me.wpTenant)
        Me.WizardTemplate1.Controls.Add(Me.wpLedger)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage3)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage5)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage6)
        Me.WizardTemplate1.Dock = System.Windows.Forms.DockStyle.Fill
        CNetHelpProvider.SetHelpKeyword(Me.WizardTemplate1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_WizardTemplate")
        CNetHelpProvider.SetHelpNavigator(Me.WizardTemplate1, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardTemplate1.Location = New System.Drawing.Point(0, 0)
        Me.WizardTemplate1.Name = "WizardTemplate1"
        Me.WizardTemplate1.Pages.Add(Me.wpTenant)
        Me.WizardTemplate1.Pages.Add(Me.wpLedger)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage3)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage5)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage6)
        CNetHelpProvider.SetShowHelp(Me.WizardTemplate1, True)
        Me.WizardTemplate1.Size = New System.Drawing.Size(792, 440)
        Me.WizardTemplate1.StartItemIndex = 0
        Me.WizardTemplate1.TabIndex = 1
        '
        'wpTenant
        '
        Me.wpTenant.Controls.Add(Me.SplitContainer3)
        Me.wpTenant.HasCancelButton = True
        Me.wpTenant.HasFinishButton = False
        Me.wpTenant.HasNextButton = True
        Me.wpTenant.HasPreviousButton = False
        Me.wpTenant.HeaderCaption = "Select Tenant"
        CNetHelpProvider.SetHelpKeyword(Me.wpTenant, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_wpTenant")
        CNetHelpProvider.SetHelpNavigator(Me.wpTenant, System.Windows.Forms.HelpNavigator.Topic)
        Me.wpTenant.Location = New System.Drawing.Point(0, 56)
        Me.wpTenant.Name = "wpTenant"
        Me.wpTenant.PageStyle = GNWizardFrameWork.PageStyle.None
        CNetHelpProvider.SetShowHelp(Me.wpTenant, True)
        Me.wpTenant.Size = New System.Drawing.Size(792, 344)
        Me.wpTenant.SubHeaderCaption = "Determine which tenant is moving out"
        Me.wpTenant.TabIndex = 4
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_SplitContainer3")
        CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ToolStrip1)
        CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Panel1")
        CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel1, True)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.AutoScroll = True
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer1)
        CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Panel2")
        CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel2, True)
        CNetHelpProvider.SetShowHelp(Me.SplitContainer3, True)
        Me.SplitContainer3.Size = New System.Drawing.Size(792, 344)
        Me.SplitContainer3.SplitterDistance = 333
        Me.SplitContainer3.TabIndex = 1
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        CNetHelpProvider.SetHelpKeyword(Me.TreeView1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_TreeView1")
        CNetHelpProvider.SetHelpNavigator(Me.TreeView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TreeView1.Location = New System.Drawing.Point(0, 25)
        Me.TreeView1.Name = "TreeView1"
        CNetHelpProvider.SetShowHelp(Me.TreeView1, True)
        Me.TreeView1.Size = New System.Drawing.Size(333, 319)
        Me.TreeView1.TabIndex = 4
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ToolStrip1")
        CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentProperty, Me.AllProperties})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(333, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_SplitContainer1")
        CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox37)
        Me.SplitContainer1.Panel1.Controls.Add(Property_NameLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Property_NameTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel1.Controls.Add(Me.displayname)
        Me.SplitContainer1.Panel1.Controls.Add(Unit_NbrLabel)
        CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Panel1")
        CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Label18)
        Me.SplitContainer1.Panel2.Controls.Add(Label16)
        Me.SplitContainer1.Panel2.Controls.Add(Label15)
        Me.SplitContainer1.Panel2.Controls.Add(Label14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label13)
        CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Panel2")
        CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(455, 344)
        Me.SplitContainer1.SplitterDistance = 150
        Me.SplitContainer1.TabIndex = 199
        '
        'TextBox37
        '
        Me.TextBox37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Unit_Nbr", True))
        CNetHelpProvider.SetHelpKeyword(Me.TextBox37, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_TextBox37")
        CNetHelpProvider.SetHelpNavigator(Me.TextBox37, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox37.Location = New System.Drawing.Point(95, 41)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.TextBox37, True)
        Me.TextBox37.Size = New System.Drawing.Size(90, 20)
        Me.TextBox37.TabIndex = 186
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
        'Property_NameTextBox
        '
        Me.Property_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Property_Name", True))
        CNetHelpProvider.SetHelpKeyword(Me.Property_NameTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Property_NameTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Property_NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Property_NameTextBox.Location = New System.Drawing.Point(95, 15)
        Me.Property_NameTextBox.Name = "Property_NameTextBox"
        Me.Property_NameTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Property_NameTextBox, True)
        Me.Property_NameTextBox.Size = New System.Drawing.Size(236, 20)
        Me.Property_NameTextBox.TabIndex = 198
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.Label17, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label17")
        CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(53, 70)
        Me.Label17.Name = "Label17"
        CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 174
        Me.Label17.Text = "Name:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'displayname
        '
        Me.displayname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "DisplayName", True))
        CNetHelpProvider.SetHelpKeyword(Me.displayname, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_displayname")
        CNetHelpProvider.SetHelpNavigator(Me.displayname, System.Windows.Forms.HelpNavigator.Topic)
        Me.displayname.Location = New System.Drawing.Point(95, 67)
        Me.displayname.Name = "displayname"
        Me.displayname.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.displayname, True)
        Me.displayname.Size = New System.Drawing.Size(236, 20)
        Me.displayname.TabIndex = 175
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_DateTimePicker2")
        CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker2, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker2.Location = New System.Drawing.Point(96, 55)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        CNetHelpProvider.SetShowHelp(Me.DateTimePicker2, True)
        Me.DateTimePicker2.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker2.TabIndex = 200
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_DateTimePicker1")
        CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(96, 29)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker1.TabIndex = 199
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label13")
        CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(455, 16)
        Me.Label13.TabIndex = 198
        Me.Label13.Text = "Dates"
        '
        'wpLedger
        '
        Me.wpLedger.Controls.Add(Me.pnlLedgerItem)
        Me.wpLedger.Controls.Add(Me.Label20)
        Me.wpLedger.Controls.Add(Me.Label5)
        Me.wpLedger.Controls.Add(Me.Label4)
        Me.wpLedger.Controls.Add(Me.Label3)
        Me.wpLedger.Controls.Add(Label2)
        Me.wpLedger.Controls.Add(Me.txtTtlDue)
        Me.wpLedger.Controls.Add(Me.Label1)
        Me.wpLedger.Controls.Add(Me.Security_DepositTextBox)
        Me.wpLedger.Controls.Add(Last_Mo_DepositLabel)
        Me.wpLedger.Controls.Add(Me.Last_Mo_DepositTextBox)
        Me.wpLedger.Controls.Add(Cleaning_FeeLabel)
        Me.wpLedger.Controls.Add(Security_DepositLabel)
        Me.wpLedger.Controls.Add(Me.Cleaning_FeeTextBox)
        Me.wpLedger.Controls.Add(Me.TChargeDataGridView1)
        Me.wpLedger.Controls.Add(Me.ToolStrip2)
        Me.wpLedger.Controls.Add(Me.Label7)
        Me.wpLedger.Controls.Add(Me.TextBox10)
        Me.wpLedger.Controls.Add(Me.ShapeContainer1)
        Me.wpLedger.Controls.Add(Me.Label6)
        Me.wpLedger.HasCancelButton = True
        Me.wpLedger.HasFinishButton = False
        Me.wpLedger.HasNextButton = True
        Me.wpLedger.HasPreviousButton = False
        Me.wpLedger.HeaderCaption = "Determine Deposits to Refund"
        CNetHelpProvider.SetHelpKeyword(Me.wpLedger, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_wpLedger")
        CNetHelpProvider.SetHelpNavigator(Me.wpLedger, System.Windows.Forms.HelpNavigator.Topic)
        Me.wpLedger.Location = New System.Drawing.Point(0, 56)
        Me.wpLedger.Name = "wpLedger"
        Me.wpLedger.PageStyle = GNWizardFrameWork.PageStyle.None
        CNetHelpProvider.SetShowHelp(Me.wpLedger, True)
        Me.wpLedger.Size = New System.Drawing.Size(792, 344)
        Me.wpLedger.SubHeaderCaption = "Calculate cleaning refund, last month's rent, etc."
        Me.wpLedger.TabIndex = 5
        '
        'pnlLedgerItem
        '
        Me.pnlLedgerItem.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlLedgerItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLedgerItem.Controls.Add(Me.Label19)
        Me.pnlLedgerItem.Controls.Add(Me.UsrAcct1)
        Me.pnlLedgerItem.Controls.Add(Me.btnCancel)
        Me.pnlLedgerItem.Controls.Add(Me.btnOK)
        Me.pnlLedgerItem.Controls.Add(Me.Label69)
        Me.pnlLedgerItem.Controls.Add(Me.Label68)
        Me.pnlLedgerItem.Controls.Add(Me.cmbItemType)
        Me.pnlLedgerItem.Controls.Add(Me.Label67)
        Me.pnlLedgerItem.Controls.Add(Me.ChargeTextBox)
        Me.pnlLedgerItem.Controls.Add(Me.PaymentTextBox)
        Me.pnlLedgerItem.Controls.Add(Chg_DateLabel)
        Me.pnlLedgerItem.Controls.Add(Me.Chg_DateTextBox)
        Me.pnlLedgerItem.Controls.Add(DescriptionLabel)
        Me.pnlLedgerItem.Controls.Add(Me.DescriptionTextBox)
        CNetHelpProvider.SetHelpKeyword(Me.pnlLedgerItem, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_pnlLedgerItem")
        CNetHelpProvider.SetHelpNavigator(Me.pnlLedgerItem, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlLedgerItem.Location = New System.Drawing.Point(76, 3)
        Me.pnlLedgerItem.Name = "pnlLedgerItem"
        CNetHelpProvider.SetShowHelp(Me.pnlLedgerItem, True)
        Me.pnlLedgerItem.Size = New System.Drawing.Size(451, 203)
        Me.pnlLedgerItem.TabIndex = 226
        Me.pnlLedgerItem.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.Label19, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label19")
        CNetHelpProvider.SetHelpNavigator(Me.Label19, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label19.Location = New System.Drawing.Point(38, 91)
        Me.Label19.Name = "Label19"
        CNetHelpProvider.SetShowHelp(Me.Label19, True)
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Account:"
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = True
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_usrAcct")
        CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(91, 87)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(150, 21)
        Me.UsrAcct1.TabIndex = 14
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        CNetHelpProvider.SetHelpKeyword(Me.btnCancel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnCancel")
        CNetHelpProvider.SetHelpNavigator(Me.btnCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancel.Location = New System.Drawing.Point(225, 169)
        Me.btnCancel.Name = "btnCancel"
        CNetHelpProvider.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        CNetHelpProvider.SetHelpKeyword(Me.btnOK, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnOK")
        CNetHelpProvider.SetHelpNavigator(Me.btnOK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOK.Location = New System.Drawing.Point(144, 169)
        Me.btnOK.Name = "btnOK"
        CNetHelpProvider.SetShowHelp(Me.btnOK, True)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        CNetHelpProvider.SetHelpKeyword(Me.Label69, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label69")
        CNetHelpProvider.SetHelpNavigator(Me.Label69, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label69.Location = New System.Drawing.Point(0, 0)
        Me.Label69.Name = "Label69"
        CNetHelpProvider.SetShowHelp(Me.Label69, True)
        Me.Label69.Size = New System.Drawing.Size(449, 21)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "Edit Item"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.Label68, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label68")
        CNetHelpProvider.SetHelpNavigator(Me.Label68, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label68.Location = New System.Drawing.Point(54, 63)
        Me.Label68.Name = "Label68"
        CNetHelpProvider.SetShowHelp(Me.Label68, True)
        Me.Label68.Size = New System.Drawing.Size(34, 13)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "Type:"
        '
        'cmbItemType
        '
        Me.cmbItemType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItemType.FormattingEnabled = True
        CNetHelpProvider.SetHelpKeyword(Me.cmbItemType, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_cmbItemType")
        CNetHelpProvider.SetHelpNavigator(Me.cmbItemType, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbItemType.Items.AddRange(New Object() {"Base Charge", "CAM Charges", "Late Charge", "One Time Charges", "Tax "})
        Me.cmbItemType.Location = New System.Drawing.Point(91, 60)
        Me.cmbItemType.Name = "cmbItemType"
        CNetHelpProvider.SetShowHelp(Me.cmbItemType, True)
        Me.cmbItemType.Size = New System.Drawing.Size(150, 21)
        Me.cmbItemType.Sorted = True
        Me.cmbItemType.TabIndex = 9
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.Label67, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label67")
        CNetHelpProvider.SetHelpNavigator(Me.Label67, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label67.Location = New System.Drawing.Point(38, 140)
        Me.Label67.Name = "Label67"
        CNetHelpProvider.SetShowHelp(Me.Label67, True)
        Me.Label67.Size = New System.Drawing.Size(46, 13)
        Me.Label67.TabIndex = 8
        Me.Label67.Text = "Amount:"
        '
        'ChargeTextBox
        '
        Me.ChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Charge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        CNetHelpProvider.SetHelpKeyword(Me.ChargeTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ChargeTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.ChargeTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ChargeTextBox.Location = New System.Drawing.Point(90, 137)
        Me.ChargeTextBox.Name = "ChargeTextBox"
        CNetHelpProvider.SetShowHelp(Me.ChargeTextBox, True)
        Me.ChargeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChargeTextBox.TabIndex = 7
        Me.ChargeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TChargeBindingSource
        '
        Me.TChargeBindingSource.DataMember = "TCharge"
        Me.TChargeBindingSource.DataSource = Me._2008dataDataSet
        '
        'PaymentTextBox
        '
        Me.PaymentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Payment", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        CNetHelpProvider.SetHelpKeyword(Me.PaymentTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_PaymentTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.PaymentTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.PaymentTextBox.Location = New System.Drawing.Point(91, 137)
        Me.PaymentTextBox.Name = "PaymentTextBox"
        CNetHelpProvider.SetShowHelp(Me.PaymentTextBox, True)
        Me.PaymentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PaymentTextBox.TabIndex = 5
        '
        'Chg_DateTextBox
        '
        Me.Chg_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Post_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        CNetHelpProvider.SetHelpKeyword(Me.Chg_DateTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Chg_DateTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Chg_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Chg_DateTextBox.Location = New System.Drawing.Point(91, 34)
        Me.Chg_DateTextBox.Name = "Chg_DateTextBox"
        CNetHelpProvider.SetShowHelp(Me.Chg_DateTextBox, True)
        Me.Chg_DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Chg_DateTextBox.TabIndex = 3
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Description", True))
        CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_DescriptionTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(91, 114)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(298, 20)
        Me.DescriptionTextBox.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        CNetHelpProvider.SetHelpKeyword(Me.Label20, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label20")
        CNetHelpProvider.SetHelpNavigator(Me.Label20, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label20.Location = New System.Drawing.Point(12, 258)
        Me.Label20.Name = "Label20"
        CNetHelpProvider.SetShowHelp(Me.Label20, True)
        Me.Label20.Size = New System.Drawing.Size(284, 76)
        Me.Label20.TabIndex = 231
        Me.Label20.Text = "press next..."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label5")
        CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(307, 285)
        Me.Label5.Name = "Label5"
        CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(17, 24)
        Me.Label5.TabIndex = 229
        Me.Label5.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label4")
        CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(307, 258)
        Me.Label4.Name = "Label4"
        CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(17, 24)
        Me.Label4.TabIndex = 228
        Me.Label4.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label3")
        CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(307, 238)
        Me.Label3.Name = "Label3"
        CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(17, 24)
        Me.Label3.TabIndex = 227
        Me.Label3.Text = "-"
        '
        'txtTtlDue
        '
        CNetHelpProvider.SetHelpKeyword(Me.txtTtlDue, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtTtlDue")
        CNetHelpProvider.SetHelpNavigator(Me.txtTtlDue, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTtlDue.Location = New System.Drawing.Point(437, 319)
        Me.txtTtlDue.Name = "txtTtlDue"
        Me.txtTtlDue.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.txtTtlDue, True)
        Me.txtTtlDue.Size = New System.Drawing.Size(90, 20)
        Me.txtTtlDue.TabIndex = 224
        Me.txtTtlDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label1")
        CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(12, 227)
        Me.Label1.Name = "Label1"
        CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(228, 15)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "Add Charges for Cleaning, Penalties, etc."
        '
        'Security_DepositTextBox
        '
        Me.Security_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Security_Deposit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        CNetHelpProvider.SetHelpKeyword(Me.Security_DepositTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Security_DepositTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Security_DepositTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Security_DepositTextBox.Location = New System.Drawing.Point(437, 266)
        Me.Security_DepositTextBox.Name = "Security_DepositTextBox"
        Me.Security_DepositTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Security_DepositTextBox, True)
        Me.Security_DepositTextBox.Size = New System.Drawing.Size(90, 20)
        Me.Security_DepositTextBox.TabIndex = 219
        Me.Security_DepositTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Last_Mo_DepositTextBox
        '
        Me.Last_Mo_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Last_Mo_Deposit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        CNetHelpProvider.SetHelpKeyword(Me.Last_Mo_DepositTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Last_Mo_DepositTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Last_Mo_DepositTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Last_Mo_DepositTextBox.Location = New System.Drawing.Point(437, 243)
        Me.Last_Mo_DepositTextBox.Name = "Last_Mo_DepositTextBox"
        Me.Last_Mo_DepositTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Last_Mo_DepositTextBox, True)
        Me.Last_Mo_DepositTextBox.Size = New System.Drawing.Size(90, 20)
        Me.Last_Mo_DepositTextBox.TabIndex = 217
        Me.Last_Mo_DepositTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cleaning_FeeTextBox
        '
        Me.Cleaning_FeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Cleaning_Fee", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        CNetHelpProvider.SetHelpKeyword(Me.Cleaning_FeeTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Cleaning_FeeTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Cleaning_FeeTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cleaning_FeeTextBox.Location = New System.Drawing.Point(437, 289)
        Me.Cleaning_FeeTextBox.Name = "Cleaning_FeeTextBox"
        Me.Cleaning_FeeTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Cleaning_FeeTextBox, True)
        Me.Cleaning_FeeTextBox.Size = New System.Drawing.Size(90, 20)
        Me.Cleaning_FeeTextBox.TabIndex = 221
        Me.Cleaning_FeeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TChargeDataGridView1
        '
        Me.TChargeDataGridView1.AllowUserToAddRows = False
        Me.TChargeDataGridView1.AllowUserToDeleteRows = False
        Me.TChargeDataGridView1.AllowUserToResizeColumns = False
        Me.TChargeDataGridView1.AllowUserToResizeRows = False
        Me.TChargeDataGridView1.AutoGenerateColumns = False
        Me.TChargeDataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TChargeDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TChargeDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn19, Me.Charge, Me.Payment, Me.DataGridViewTextBoxColumn22})
        Me.TChargeDataGridView1.DataSource = Me.TChargeBindingSource
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TChargeDataGridView1.DefaultCellStyle = DataGridViewCellStyle12
        Me.TChargeDataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        CNetHelpProvider.SetHelpKeyword(Me.TChargeDataGridView1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_TChargeDataGridView1")
        CNetHelpProvider.SetHelpNavigator(Me.TChargeDataGridView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TChargeDataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.TChargeDataGridView1.Name = "TChargeDataGridView1"
        Me.TChargeDataGridView1.ReadOnly = True
        Me.TChargeDataGridView1.RowHeadersVisible = False
        CNetHelpProvider.SetShowHelp(Me.TChargeDataGridView1, True)
        Me.TChargeDataGridView1.Size = New System.Drawing.Size(792, 195)
        Me.TChargeDataGridView1.TabIndex = 214
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Post_Date"
        DataGridViewCellStyle8.Format = "d"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn17.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 55
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Check_Nbr"
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn19.HeaderText = "Check/Ref Nbr"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 105
        '
        'Charge
        '
        Me.Charge.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Charge.DataPropertyName = "Charge"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c2"
        DataGridViewCellStyle10.NullValue = "$0.00"
        Me.Charge.DefaultCellStyle = DataGridViewCellStyle10
        Me.Charge.HeaderText = "Charge"
        Me.Charge.Name = "Charge"
        Me.Charge.ReadOnly = True
        Me.Charge.Width = 66
        '
        'Payment
        '
        Me.Payment.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Payment.DataPropertyName = "Payment"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "c2"
        DataGridViewCellStyle11.NullValue = "$0.00"
        Me.Payment.DefaultCellStyle = DataGridViewCellStyle11
        Me.Payment.HeaderText = "Payment"
        Me.Payment.Name = "Payment"
        Me.Payment.ReadOnly = True
        Me.Payment.Width = 73
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Balance"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "c2"
        DataGridViewCellStyle13.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn22.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        CNetHelpProvider.SetHelpKeyword(Me.ToolStrip2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ToolStrip2")
        CNetHelpProvider.SetHelpNavigator(Me.ToolStrip2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnadd})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        CNetHelpProvider.SetShowHelp(Me.ToolStrip2, True)
        Me.ToolStrip2.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip2.TabIndex = 215
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnadd
        '
        Me.btnadd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnadd.Image = CType(resources.GetObject("btnadd.Image"), System.Drawing.Image)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.RightToLeftAutoMirrorImage = True
        Me.btnadd.Size = New System.Drawing.Size(23, 22)
        Me.btnadd.Text = "Add"
        Me.btnadd.ToolTipText = "Add New Charge/Credit"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label7")
        CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(349, 223)
        Me.Label7.Name = "Label7"
        CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 214
        Me.Label7.Text = "Ledger Balance:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Current_Balance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        CNetHelpProvider.SetHelpKeyword(Me.TextBox10, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_TextBox10")
        CNetHelpProvider.SetHelpNavigator(Me.TextBox10, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox10.Location = New System.Drawing.Point(437, 220)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.TextBox10, True)
        Me.TextBox10.Size = New System.Drawing.Size(90, 20)
        Me.TextBox10.TabIndex = 210
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShapeContainer1
        '
        CNetHelpProvider.SetHelpKeyword(Me.ShapeContainer1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ShapeContainer1")
        CNetHelpProvider.SetHelpNavigator(Me.ShapeContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        CNetHelpProvider.SetShowHelp(Me.ShapeContainer1, True)
        Me.ShapeContainer1.Size = New System.Drawing.Size(792, 344)
        Me.ShapeContainer1.TabIndex = 225
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 302
        Me.LineShape1.X2 = 556
        Me.LineShape1.Y1 = 315
        Me.LineShape1.Y2 = 315
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label6")
        CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(305, 218)
        Me.Label6.Name = "Label6"
        CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(22, 24)
        Me.Label6.TabIndex = 230
        Me.Label6.Text = "+"
        '
        'WizardPage3
        '
        Me.WizardPage3.BackColor = System.Drawing.Color.Transparent
        Me.WizardPage3.Controls.Add(Me.GroupBox3)
        Me.WizardPage3.Controls.Add(Me.UsrAcct3)
        Me.WizardPage3.Controls.Add(Me.ProgressBar1)
        Me.WizardPage3.Controls.Add(Me.btnPrint)
        Me.WizardPage3.Controls.Add(Me.btnCreate)
        Me.WizardPage3.Controls.Add(MemoLabel)
        Me.WizardPage3.Controls.Add(Me.MemoTextBox)
        Me.WizardPage3.Controls.Add(Me.GroupBox1)
        Me.WizardPage3.Controls.Add(Me.lblwords)
        Me.WizardPage3.Controls.Add(Me.Check_NbrLabel)
        Me.WizardPage3.Controls.Add(Me.Vendor_NameTextBox1)
        Me.WizardPage3.Controls.Add(Me.TextBox3)
        Me.WizardPage3.Controls.Add(Me.Label8)
        Me.WizardPage3.Controls.Add(Due_DateLabel)
        Me.WizardPage3.Controls.Add(Label22)
        Me.WizardPage3.Controls.Add(Me.Due_DateTextBox)
        Me.WizardPage3.Controls.Add(Me.txtTtlAmount)
        Me.WizardPage3.Controls.Add(Me.Label21)
        Me.WizardPage3.Controls.Add(Me.GroupBox2)
        Me.WizardPage3.Controls.Add(Me.ShapeContainer2)
        Me.WizardPage3.HasCancelButton = True
        Me.WizardPage3.HasFinishButton = False
        Me.WizardPage3.HasNextButton = False
        Me.WizardPage3.HasPreviousButton = False
        Me.WizardPage3.HeaderCaption = "Refund Amount Due"
        CNetHelpProvider.SetHelpKeyword(Me.WizardPage3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_WizardPage3")
        CNetHelpProvider.SetHelpNavigator(Me.WizardPage3, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage3.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage3.Name = "WizardPage3"
        Me.WizardPage3.PageStyle = GNWizardFrameWork.PageStyle.None
        CNetHelpProvider.SetShowHelp(Me.WizardPage3, True)
        Me.WizardPage3.Size = New System.Drawing.Size(792, 344)
        Me.WizardPage3.SubHeaderCaption = "Create a check to refund amount owed"
        Me.WizardPage3.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Label29)
        Me.GroupBox3.Controls.Add(Me.UsrAcct4)
        Me.GroupBox3.Controls.Add(Label28)
        Me.GroupBox3.Location = New System.Drawing.Point(494, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(286, 62)
        Me.GroupBox3.TabIndex = 226
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Journal Entry Income Account"
        '
        'UsrAcct4
        '
        Me.UsrAcct4.Account = ""
        Me.UsrAcct4.AutoSize = True
        Me.UsrAcct4.Enable = True
        Me.UsrAcct4.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetHelpKeyword(Me.UsrAcct4, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_usrAcct")
        CNetHelpProvider.SetHelpNavigator(Me.UsrAcct4, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct4.Location = New System.Drawing.Point(136, 14)
        Me.UsrAcct4.Name = "UsrAcct4"
        Me.UsrAcct4.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetShowHelp(Me.UsrAcct4, True)
        Me.UsrAcct4.Size = New System.Drawing.Size(144, 21)
        Me.UsrAcct4.TabIndex = 2
        '
        'UsrAcct3
        '
        Me.UsrAcct3.Account = ""
        Me.UsrAcct3.AutoSize = True
        Me.UsrAcct3.Enable = False
        Me.UsrAcct3.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetHelpKeyword(Me.UsrAcct3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_usrAcct")
        CNetHelpProvider.SetHelpNavigator(Me.UsrAcct3, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct3.Location = New System.Drawing.Point(443, 59)
        Me.UsrAcct3.Name = "UsrAcct3"
        Me.UsrAcct3.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetShowHelp(Me.UsrAcct3, True)
        Me.UsrAcct3.Size = New System.Drawing.Size(0, 21)
        Me.UsrAcct3.TabIndex = 225
        '
        'ProgressBar1
        '
        CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ProgressBar1")
        CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 329)
        Me.ProgressBar1.Name = "ProgressBar1"
        CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(555, 15)
        Me.ProgressBar1.TabIndex = 224
        Me.ProgressBar1.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.Enabled = False
        CNetHelpProvider.SetHelpKeyword(Me.btnPrint, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnPrint")
        CNetHelpProvider.SetHelpNavigator(Me.btnPrint, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPrint.Location = New System.Drawing.Point(314, 298)
        Me.btnPrint.Name = "btnPrint"
        CNetHelpProvider.SetShowHelp(Me.btnPrint, True)
        Me.btnPrint.Size = New System.Drawing.Size(105, 23)
        Me.btnPrint.TabIndex = 223
        Me.btnPrint.Text = "&Print Check"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.SystemColors.ButtonFace
        CNetHelpProvider.SetHelpKeyword(Me.btnCreate, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnCreate")
        CNetHelpProvider.SetHelpNavigator(Me.btnCreate, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCreate.Location = New System.Drawing.Point(203, 298)
        Me.btnCreate.Name = "btnCreate"
        CNetHelpProvider.SetShowHelp(Me.btnCreate, True)
        Me.btnCreate.Size = New System.Drawing.Size(105, 23)
        Me.btnCreate.TabIndex = 222
        Me.btnCreate.Text = "&Create Check"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'MemoTextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.MemoTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_MemoTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.MemoTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.MemoTextBox.Location = New System.Drawing.Point(82, 250)
        Me.MemoTextBox.Name = "MemoTextBox"
        CNetHelpProvider.SetShowHelp(Me.MemoTextBox, True)
        Me.MemoTextBox.Size = New System.Drawing.Size(297, 20)
        Me.MemoTextBox.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Vendor_ZipTextBox)
        Me.GroupBox1.Controls.Add(Me.Vendor_CityStateTextBox)
        Me.GroupBox1.Controls.Add(Me.Vendor_Addr2TextBox)
        Me.GroupBox1.Controls.Add(Me.Vendor_Addr1TextBox)
        CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_GroupBox1")
        CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(141, 157)
        Me.GroupBox1.Name = "GroupBox1"
        CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(347, 89)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Address"
        '
        'Vendor_ZipTextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.Vendor_ZipTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Vendor_ZipTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Vendor_ZipTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_ZipTextBox.Location = New System.Drawing.Point(253, 59)
        Me.Vendor_ZipTextBox.Name = "Vendor_ZipTextBox"
        CNetHelpProvider.SetShowHelp(Me.Vendor_ZipTextBox, True)
        Me.Vendor_ZipTextBox.Size = New System.Drawing.Size(88, 20)
        Me.Vendor_ZipTextBox.TabIndex = 9
        '
        'Vendor_CityStateTextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.Vendor_CityStateTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Vendor_CityStateTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Vendor_CityStateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_CityStateTextBox.Location = New System.Drawing.Point(9, 59)
        Me.Vendor_CityStateTextBox.Name = "Vendor_CityStateTextBox"
        CNetHelpProvider.SetShowHelp(Me.Vendor_CityStateTextBox, True)
        Me.Vendor_CityStateTextBox.Size = New System.Drawing.Size(238, 20)
        Me.Vendor_CityStateTextBox.TabIndex = 8
        '
        'Vendor_Addr2TextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.Vendor_Addr2TextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Vendor_Addr2TextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Vendor_Addr2TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_Addr2TextBox.Location = New System.Drawing.Point(9, 37)
        Me.Vendor_Addr2TextBox.Name = "Vendor_Addr2TextBox"
        CNetHelpProvider.SetShowHelp(Me.Vendor_Addr2TextBox, True)
        Me.Vendor_Addr2TextBox.Size = New System.Drawing.Size(332, 20)
        Me.Vendor_Addr2TextBox.TabIndex = 7
        '
        'Vendor_Addr1TextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.Vendor_Addr1TextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Vendor_Addr1TextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Vendor_Addr1TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_Addr1TextBox.Location = New System.Drawing.Point(9, 14)
        Me.Vendor_Addr1TextBox.Name = "Vendor_Addr1TextBox"
        CNetHelpProvider.SetShowHelp(Me.Vendor_Addr1TextBox, True)
        Me.Vendor_Addr1TextBox.Size = New System.Drawing.Size(332, 20)
        Me.Vendor_Addr1TextBox.TabIndex = 6
        '
        'lblwords
        '
        Me.lblwords.AutoSize = True
        Me.lblwords.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.lblwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.lblwords, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_lblwords")
        CNetHelpProvider.SetHelpNavigator(Me.lblwords, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblwords.Location = New System.Drawing.Point(81, 126)
        Me.lblwords.Name = "lblwords"
        CNetHelpProvider.SetShowHelp(Me.lblwords, True)
        Me.lblwords.Size = New System.Drawing.Size(64, 13)
        Me.lblwords.TabIndex = 38
        Me.lblwords.Text = "test test test"
        '
        'Check_NbrLabel
        '
        Me.Check_NbrLabel.AutoSize = True
        Me.Check_NbrLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(Me.Check_NbrLabel, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Check_NbrLabel")
        CNetHelpProvider.SetHelpNavigator(Me.Check_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_NbrLabel.Location = New System.Drawing.Point(432, 89)
        Me.Check_NbrLabel.Name = "Check_NbrLabel"
        CNetHelpProvider.SetShowHelp(Me.Check_NbrLabel, True)
        Me.Check_NbrLabel.Size = New System.Drawing.Size(24, 13)
        Me.Check_NbrLabel.TabIndex = 41
        Me.Check_NbrLabel.Text = "No."
        '
        'Vendor_NameTextBox1
        '
        Me.Vendor_NameTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Vendor_NameTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Vendor_NameTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(Me.Vendor_NameTextBox1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Vendor_NameTextBox1")
        CNetHelpProvider.SetHelpNavigator(Me.Vendor_NameTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_NameTextBox1.Location = New System.Drawing.Point(141, 91)
        Me.Vendor_NameTextBox1.Name = "Vendor_NameTextBox1"
        Me.Vendor_NameTextBox1.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Vendor_NameTextBox1, True)
        Me.Vendor_NameTextBox1.Size = New System.Drawing.Size(260, 20)
        Me.Vendor_NameTextBox1.TabIndex = 3
        '
        'TextBox3
        '
        CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_TextBox3")
        CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox3.Location = New System.Drawing.Point(460, 86)
        Me.TextBox3.Name = "TextBox3"
        CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label8")
        CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(41, 91)
        Me.Label8.Name = "Label8"
        CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Pay to the order of"
        '
        'Due_DateTextBox
        '
        Me.Due_DateTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(Me.Due_DateTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Due_DateTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Due_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Due_DateTextBox.Location = New System.Drawing.Point(460, 110)
        Me.Due_DateTextBox.Name = "Due_DateTextBox"
        Me.Due_DateTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Due_DateTextBox, True)
        Me.Due_DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Due_DateTextBox.TabIndex = 5
        '
        'txtTtlAmount
        '
        Me.txtTtlAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        CNetHelpProvider.SetHelpKeyword(Me.txtTtlAmount, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtTtlAmount")
        CNetHelpProvider.SetHelpNavigator(Me.txtTtlAmount, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTtlAmount.Location = New System.Drawing.Point(460, 133)
        Me.txtTtlAmount.Name = "txtTtlAmount"
        Me.txtTtlAmount.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.txtTtlAmount, True)
        Me.txtTtlAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtTtlAmount.TabIndex = 35
        Me.txtTtlAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.Label21, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label21")
        CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(41, 126)
        Me.Label21.Name = "Label21"
        CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(28, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Pay:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ckPost)
        Me.GroupBox2.Controls.Add(Me.UsrAcct2)
        Me.GroupBox2.Controls.Add(Me.txtType)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Label23)
        Me.GroupBox2.Controls.Add(Cash_AcctLabel)
        Me.GroupBox2.Controls.Add(Me.Cash_AcctTextBox)
        Me.GroupBox2.Controls.Add(Me.ShapeContainer3)
        CNetHelpProvider.SetHelpKeyword(Me.GroupBox2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_GroupBox2")
        CNetHelpProvider.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 3)
        Me.GroupBox2.Name = "GroupBox2"
        CNetHelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(468, 62)
        Me.GroupBox2.TabIndex = 221
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Check Set Up"
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ckPost")
        CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(303, 38)
        Me.ckPost.Name = "ckPost"
        CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 20
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = True
        Me.ckPost.Visible = False
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.Enable = True
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetHelpKeyword(Me.UsrAcct2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_usrAcct")
        CNetHelpProvider.SetHelpNavigator(Me.UsrAcct2, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct2.Location = New System.Drawing.Point(303, 13)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetShowHelp(Me.UsrAcct2, True)
        Me.UsrAcct2.Size = New System.Drawing.Size(144, 21)
        Me.UsrAcct2.TabIndex = 1
        '
        'txtType
        '
        CNetHelpProvider.SetHelpKeyword(Me.txtType, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtType")
        CNetHelpProvider.SetHelpNavigator(Me.txtType, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtType.Location = New System.Drawing.Point(85, 14)
        Me.txtType.Name = "txtType"
        Me.txtType.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.txtType, True)
        Me.txtType.Size = New System.Drawing.Size(140, 20)
        Me.txtType.TabIndex = 14
        Me.txtType.Text = "Tenant"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_RadioButton2")
        CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(111, 40)
        Me.RadioButton2.Name = "RadioButton2"
        CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(94, 17)
        Me.RadioButton2.TabIndex = 11
        Me.RadioButton2.Text = "Manual Check"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_RadioButton1")
        CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(14, 40)
        Me.RadioButton1.Name = "RadioButton1"
        CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton1.TabIndex = 10
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Print by BRIDEVIK"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Cash_AcctTextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.Cash_AcctTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Cash_AcctTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Cash_AcctTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cash_AcctTextBox.Location = New System.Drawing.Point(303, 12)
        Me.Cash_AcctTextBox.Name = "Cash_AcctTextBox"
        Me.Cash_AcctTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Cash_AcctTextBox, True)
        Me.Cash_AcctTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Cash_AcctTextBox.TabIndex = 1
        '
        'ShapeContainer3
        '
        CNetHelpProvider.SetHelpKeyword(Me.ShapeContainer3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ShapeContainer3")
        CNetHelpProvider.SetHelpNavigator(Me.ShapeContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3})
        CNetHelpProvider.SetShowHelp(Me.ShapeContainer3, True)
        Me.ShapeContainer3.Size = New System.Drawing.Size(462, 43)
        Me.ShapeContainer3.TabIndex = 16
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape3.Location = New System.Drawing.Point(253, 53)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(569, 191)
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.AutoScroll = True
        CNetHelpProvider.SetHelpKeyword(Me.ShapeContainer2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ShapeContainer2")
        CNetHelpProvider.SetHelpNavigator(Me.ShapeContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.RectangleShape4, Me.RectangleShape1, Me.RectangleShape2})
        CNetHelpProvider.SetShowHelp(Me.ShapeContainer2, True)
        Me.ShapeContainer2.Size = New System.Drawing.Size(792, 344)
        Me.ShapeContainer2.TabIndex = 220
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 82
        Me.LineShape2.X2 = 397
        Me.LineShape2.Y1 = 139
        Me.LineShape2.Y2 = 139
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape4.Location = New System.Drawing.Point(28, 80)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(540, 192)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.FillColor = System.Drawing.Color.White
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.White
        Me.RectangleShape1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.ForwardDiagonal
        Me.RectangleShape1.Location = New System.Drawing.Point(20, 73)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(554, 206)
        Me.RectangleShape1.Tag = "220, 255, 220"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Silver
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape2.Location = New System.Drawing.Point(32, 80)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(549, 207)
        '
        'WizardPage5
        '
        Me.WizardPage5.Controls.Add(Me.Panel1)
        Me.WizardPage5.Controls.Add(Me.Panel2)
        Me.WizardPage5.Controls.Add(Me.lblReceiptInfo)
        Me.WizardPage5.Controls.Add(Me.btnREceipt)
        Me.WizardPage5.Controls.Add(Me.btnReceive)
        Me.WizardPage5.Controls.Add(Label12)
        Me.WizardPage5.HasCancelButton = True
        Me.WizardPage5.HasFinishButton = False
        Me.WizardPage5.HasNextButton = False
        Me.WizardPage5.HasPreviousButton = False
        Me.WizardPage5.HeaderCaption = "Collect Amount Due"
        CNetHelpProvider.SetHelpKeyword(Me.WizardPage5, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_WizardPage5")
        CNetHelpProvider.SetHelpNavigator(Me.WizardPage5, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage5.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage5.Name = "WizardPage5"
        Me.WizardPage5.PageStyle = GNWizardFrameWork.PageStyle.None
        CNetHelpProvider.SetShowHelp(Me.WizardPage5, True)
        Me.WizardPage5.Size = New System.Drawing.Size(792, 344)
        Me.WizardPage5.SubHeaderCaption = "Receive payment due from Tenant"
        Me.WizardPage5.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.UsrAcct5)
        Me.Panel1.Controls.Add(Label31)
        Me.Panel1.Controls.Add(Me.DateTimePicker3)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Me.lblPmtType)
        Me.Panel1.Controls.Add(Me.cmbPmtType)
        Me.Panel1.Controls.Add(Me.Check_NbrTextBox)
        Me.Panel1.Controls.Add(Me.lblTtl)
        Me.Panel1.Controls.Add(Me.txtTtlDue2)
        Me.Panel1.Controls.Add(Me.Check_AmtTextBox)
        Me.Panel1.Controls.Add(Check_AmtLabel)
        Me.Panel1.Controls.Add(Me.NoteTextBox)
        Me.Panel1.Controls.Add(NoteLabel)
        Me.Panel1.Controls.Add(Me.ckPost2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.txtProperty)
        Me.Panel1.Controls.Add(Me.txtUnitNbr)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label25)
        Me.Panel1.Controls.Add(Tenant_NameLabel)
        Me.Panel1.Controls.Add(Me.Tenant_NameTextBox)
        Me.Panel1.Controls.Add(Entry_DateLabel)
        Me.Panel1.Controls.Add(Label27)
        CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Panel1")
        CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(15, 9)
        Me.Panel1.Name = "Panel1"
        CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(568, 185)
        Me.Panel1.TabIndex = 233
        '
        'UsrAcct5
        '
        Me.UsrAcct5.Account = ""
        Me.UsrAcct5.AutoSize = True
        Me.UsrAcct5.Enable = True
        Me.UsrAcct5.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetHelpKeyword(Me.UsrAcct5, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_usrAcct")
        CNetHelpProvider.SetHelpNavigator(Me.UsrAcct5, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct5.Location = New System.Drawing.Point(428, 50)
        Me.UsrAcct5.Name = "UsrAcct5"
        Me.UsrAcct5.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        CNetHelpProvider.SetShowHelp(Me.UsrAcct5, True)
        Me.UsrAcct5.Size = New System.Drawing.Size(123, 21)
        Me.UsrAcct5.TabIndex = 75
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker3, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_DateTimePicker3")
        CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker3, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker3.Location = New System.Drawing.Point(428, 27)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        CNetHelpProvider.SetShowHelp(Me.DateTimePicker3, True)
        Me.DateTimePicker3.Size = New System.Drawing.Size(123, 20)
        Me.DateTimePicker3.TabIndex = 73
        '
        'lblPmtType
        '
        CNetHelpProvider.SetHelpKeyword(Me.lblPmtType, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_lblPmtType")
        CNetHelpProvider.SetHelpNavigator(Me.lblPmtType, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblPmtType.Location = New System.Drawing.Point(194, 129)
        Me.lblPmtType.Name = "lblPmtType"
        CNetHelpProvider.SetShowHelp(Me.lblPmtType, True)
        Me.lblPmtType.Size = New System.Drawing.Size(64, 14)
        Me.lblPmtType.TabIndex = 67
        Me.lblPmtType.Text = "Check Nbr:"
        Me.lblPmtType.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'cmbPmtType
        '
        Me.cmbPmtType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPmtType.FormattingEnabled = True
        CNetHelpProvider.SetHelpKeyword(Me.cmbPmtType, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_cmbPmtType")
        CNetHelpProvider.SetHelpNavigator(Me.cmbPmtType, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbPmtType.Items.AddRange(New Object() {"Cash", "Check", "Money Order", "Credit Card", "Other"})
        Me.cmbPmtType.Location = New System.Drawing.Point(90, 126)
        Me.cmbPmtType.Name = "cmbPmtType"
        CNetHelpProvider.SetShowHelp(Me.cmbPmtType, True)
        Me.cmbPmtType.Size = New System.Drawing.Size(100, 21)
        Me.cmbPmtType.TabIndex = 66
        '
        'Check_NbrTextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.Check_NbrTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Check_NbrTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Check_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_NbrTextBox.Location = New System.Drawing.Point(258, 126)
        Me.Check_NbrTextBox.Name = "Check_NbrTextBox"
        CNetHelpProvider.SetShowHelp(Me.Check_NbrTextBox, True)
        Me.Check_NbrTextBox.Size = New System.Drawing.Size(88, 20)
        Me.Check_NbrTextBox.TabIndex = 63
        '
        'lblTtl
        '
        Me.lblTtl.AutoSize = True
        CNetHelpProvider.SetHelpKeyword(Me.lblTtl, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_lblTtl")
        CNetHelpProvider.SetHelpNavigator(Me.lblTtl, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblTtl.Location = New System.Drawing.Point(204, 156)
        Me.lblTtl.Name = "lblTtl"
        CNetHelpProvider.SetShowHelp(Me.lblTtl, True)
        Me.lblTtl.Size = New System.Drawing.Size(53, 13)
        Me.lblTtl.TabIndex = 69
        Me.lblTtl.Text = "TTL Due:"
        '
        'txtTtlDue2
        '
        CNetHelpProvider.SetHelpKeyword(Me.txtTtlDue2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtTtlDue2")
        CNetHelpProvider.SetHelpNavigator(Me.txtTtlDue2, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTtlDue2.Location = New System.Drawing.Point(258, 152)
        Me.txtTtlDue2.Name = "txtTtlDue2"
        Me.txtTtlDue2.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.txtTtlDue2, True)
        Me.txtTtlDue2.Size = New System.Drawing.Size(88, 20)
        Me.txtTtlDue2.TabIndex = 68
        Me.txtTtlDue2.Text = "$0.00"
        Me.txtTtlDue2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Check_AmtTextBox
        '
        Me.Check_AmtTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        CNetHelpProvider.SetHelpKeyword(Me.Check_AmtTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Check_AmtTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Check_AmtTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_AmtTextBox.Location = New System.Drawing.Point(90, 153)
        Me.Check_AmtTextBox.Name = "Check_AmtTextBox"
        CNetHelpProvider.SetShowHelp(Me.Check_AmtTextBox, True)
        Me.Check_AmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_AmtTextBox.TabIndex = 62
        Me.Check_AmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NoteTextBox
        '
        CNetHelpProvider.SetHelpKeyword(Me.NoteTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_NoteTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.NoteTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.NoteTextBox.Location = New System.Drawing.Point(90, 100)
        Me.NoteTextBox.Name = "NoteTextBox"
        CNetHelpProvider.SetShowHelp(Me.NoteTextBox, True)
        Me.NoteTextBox.Size = New System.Drawing.Size(257, 20)
        Me.NoteTextBox.TabIndex = 65
        Me.NoteTextBox.Text = "Final Payment"
        '
        'ckPost2
        '
        Me.ckPost2.AutoSize = True
        Me.ckPost2.Checked = True
        Me.ckPost2.CheckState = System.Windows.Forms.CheckState.Checked
        CNetHelpProvider.SetHelpKeyword(Me.ckPost2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_ckPost2")
        CNetHelpProvider.SetHelpNavigator(Me.ckPost2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost2.Location = New System.Drawing.Point(426, 155)
        Me.ckPost2.Name = "ckPost2"
        CNetHelpProvider.SetShowHelp(Me.ckPost2, True)
        Me.ckPost2.Size = New System.Drawing.Size(112, 17)
        Me.ckPost2.TabIndex = 48
        Me.ckPost2.Text = "Automatically Post"
        Me.ckPost2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_TextBox1")
        CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(90, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(257, 20)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Text = "Tenant"
        '
        'txtProperty
        '
        Me.txtProperty.BackColor = System.Drawing.SystemColors.Control
        Me.txtProperty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Property_Name", True))
        CNetHelpProvider.SetHelpKeyword(Me.txtProperty, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtProperty")
        CNetHelpProvider.SetHelpNavigator(Me.txtProperty, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtProperty.Location = New System.Drawing.Point(90, 74)
        Me.txtProperty.Name = "txtProperty"
        Me.txtProperty.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.txtProperty, True)
        Me.txtProperty.Size = New System.Drawing.Size(257, 20)
        Me.txtProperty.TabIndex = 43
        '
        'ReceiptsBindingSource
        '
        Me.ReceiptsBindingSource.DataMember = "Receipts"
        Me.ReceiptsBindingSource.DataSource = Me._2008dataDataSet
        '
        'txtUnitNbr
        '
        Me.txtUnitNbr.BackColor = System.Drawing.SystemColors.Control
        Me.txtUnitNbr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Unit_Nbr", True))
        CNetHelpProvider.SetHelpKeyword(Me.txtUnitNbr, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtUnitNbr")
        CNetHelpProvider.SetHelpNavigator(Me.txtUnitNbr, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtUnitNbr.Location = New System.Drawing.Point(428, 74)
        Me.txtUnitNbr.Name = "txtUnitNbr"
        Me.txtUnitNbr.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.txtUnitNbr, True)
        Me.txtUnitNbr.Size = New System.Drawing.Size(123, 20)
        Me.txtUnitNbr.TabIndex = 44
        '
        'Tenant_NameTextBox
        '
        Me.Tenant_NameTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Tenant_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "DisplayName", True))
        CNetHelpProvider.SetHelpKeyword(Me.Tenant_NameTextBox, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Tenant_NameTextBox")
        CNetHelpProvider.SetHelpNavigator(Me.Tenant_NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Tenant_NameTextBox.Location = New System.Drawing.Point(90, 50)
        Me.Tenant_NameTextBox.Name = "Tenant_NameTextBox"
        Me.Tenant_NameTextBox.ReadOnly = True
        CNetHelpProvider.SetShowHelp(Me.Tenant_NameTextBox, True)
        Me.Tenant_NameTextBox.Size = New System.Drawing.Size(257, 20)
        Me.Tenant_NameTextBox.TabIndex = 37
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonShadow
        CNetHelpProvider.SetHelpKeyword(Me.Panel2, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Panel2")
        CNetHelpProvider.SetHelpNavigator(Me.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel2.Location = New System.Drawing.Point(22, 15)
        Me.Panel2.Name = "Panel2"
        CNetHelpProvider.SetShowHelp(Me.Panel2, True)
        Me.Panel2.Size = New System.Drawing.Size(568, 185)
        Me.Panel2.TabIndex = 234
        '
        'lblReceiptInfo
        '
        Me.lblReceiptInfo.ForeColor = System.Drawing.SystemColors.ControlText
        CNetHelpProvider.SetHelpKeyword(Me.lblReceiptInfo, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_lblReceiptInfo")
        CNetHelpProvider.SetHelpNavigator(Me.lblReceiptInfo, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblReceiptInfo.Location = New System.Drawing.Point(15, 206)
        Me.lblReceiptInfo.Name = "lblReceiptInfo"
        CNetHelpProvider.SetShowHelp(Me.lblReceiptInfo, True)
        Me.lblReceiptInfo.Size = New System.Drawing.Size(565, 93)
        Me.lblReceiptInfo.TabIndex = 229
        Me.lblReceiptInfo.Text = "Label10"
        '
        'btnREceipt
        '
        Me.btnREceipt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnREceipt.Enabled = False
        CNetHelpProvider.SetHelpKeyword(Me.btnREceipt, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnREceipt")
        CNetHelpProvider.SetHelpNavigator(Me.btnREceipt, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnREceipt.Location = New System.Drawing.Point(306, 306)
        Me.btnREceipt.Name = "btnREceipt"
        CNetHelpProvider.SetShowHelp(Me.btnREceipt, True)
        Me.btnREceipt.Size = New System.Drawing.Size(105, 23)
        Me.btnREceipt.TabIndex = 225
        Me.btnREceipt.Text = "&Print Receipt"
        Me.btnREceipt.UseVisualStyleBackColor = True
        '
        'btnReceive
        '
        Me.btnReceive.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnReceive.Enabled = False
        CNetHelpProvider.SetHelpKeyword(Me.btnReceive, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnReceive")
        CNetHelpProvider.SetHelpNavigator(Me.btnReceive, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnReceive.Location = New System.Drawing.Point(189, 306)
        Me.btnReceive.Name = "btnReceive"
        CNetHelpProvider.SetShowHelp(Me.btnReceive, True)
        Me.btnReceive.Size = New System.Drawing.Size(105, 23)
        Me.btnReceive.TabIndex = 224
        Me.btnReceive.Text = "&Receive Payment"
        Me.btnReceive.UseVisualStyleBackColor = True
        '
        'WizardPage6
        '
        Me.WizardPage6.Controls.Add(Me.btnDeleteTenant)
        Me.WizardPage6.Controls.Add(Me.txtTitle)
        Me.WizardPage6.Controls.Add(Me.Label24)
        Me.WizardPage6.Controls.Add(Me.cmbStatus)
        Me.WizardPage6.Controls.Add(Label9)
        Me.WizardPage6.HasCancelButton = True
        Me.WizardPage6.HasFinishButton = True
        Me.WizardPage6.HasNextButton = False
        Me.WizardPage6.HasPreviousButton = False
        Me.WizardPage6.HeaderCaption = "Complete Move-Out"
        CNetHelpProvider.SetHelpKeyword(Me.WizardPage6, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_WizardPage6")
        CNetHelpProvider.SetHelpNavigator(Me.WizardPage6, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage6.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage6.Name = "WizardPage6"
        Me.WizardPage6.PageStyle = GNWizardFrameWork.PageStyle.None
        CNetHelpProvider.SetShowHelp(Me.WizardPage6, True)
        Me.WizardPage6.Size = New System.Drawing.Size(792, 344)
        Me.WizardPage6.SubHeaderCaption = "Print reports and end tenancy"
        Me.WizardPage6.TabIndex = 9
        '
        'btnDeleteTenant
        '
        Me.btnDeleteTenant.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDeleteTenant.Enabled = False
        CNetHelpProvider.SetHelpKeyword(Me.btnDeleteTenant, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_btnDeleteTenant")
        CNetHelpProvider.SetHelpNavigator(Me.btnDeleteTenant, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnDeleteTenant.Location = New System.Drawing.Point(398, 89)
        Me.btnDeleteTenant.Name = "btnDeleteTenant"
        CNetHelpProvider.SetShowHelp(Me.btnDeleteTenant, True)
        Me.btnDeleteTenant.Size = New System.Drawing.Size(159, 24)
        Me.btnDeleteTenant.TabIndex = 94
        Me.btnDeleteTenant.Text = "&Delete Tenant"
        Me.btnDeleteTenant.UseVisualStyleBackColor = True
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNetHelpProvider.SetHelpKeyword(Me.txtTitle, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_txtTitle")
        CNetHelpProvider.SetHelpNavigator(Me.txtTitle, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTitle.Location = New System.Drawing.Point(15, 28)
        Me.txtTitle.Name = "txtTitle"
        CNetHelpProvider.SetShowHelp(Me.txtTitle, True)
        Me.txtTitle.Size = New System.Drawing.Size(315, 23)
        Me.txtTitle.TabIndex = 93
        Me.txtTitle.Text = "X is ready to end tenancy"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        CNetHelpProvider.SetHelpKeyword(Me.Label24, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_Label24")
        CNetHelpProvider.SetHelpNavigator(Me.Label24, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label24.Location = New System.Drawing.Point(12, 58)
        Me.Label24.Name = "Label24"
        CNetHelpProvider.SetShowHelp(Me.Label24, True)
        Me.Label24.Size = New System.Drawing.Size(338, 254)
        Me.Label24.TabIndex = 92
        Me.Label24.Text = resources.GetString("Label24.Text")
        '
        'cmbStatus
        '
        Me.cmbStatus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbStatus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        CNetHelpProvider.SetHelpKeyword(Me.cmbStatus, "2008Prototype_Form_frmMoveOut.htm#frmMoveOut_cmbStatus")
        CNetHelpProvider.SetHelpNavigator(Me.cmbStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbStatus.Items.AddRange(New Object() {"Active", "Application", "Bankrupt", "Eviction", "Inactive"})
        Me.cmbStatus.Location = New System.Drawing.Point(432, 55)
        Me.cmbStatus.Name = "cmbStatus"
        CNetHelpProvider.SetShowHelp(Me.cmbStatus, True)
        Me.cmbStatus.Size = New System.Drawing.Size(116, 21)
        Me.cmbStatus.Sorted = True
        Me.cmbStatus.TabIndex = 90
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
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'TChargeTableAdapter
        '
        Me.TChargeTableAdapter.ClearBeforeFill = True
        '
        'ReceiptsTableAdapter
        '
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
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
        'ChecksBindingSource
        '
        Me.ChecksBindingSource.DataMember = "Checks"
        Me.ChecksBindingSource.DataSource = Me._2008dataDataSet
        '
        'ChecksTableAdapter
        '
        Me.ChecksTableAdapter.ClearBeforeFill = True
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
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmMoveOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(792, 440)
        Me.ControlBox = False
        Me.Controls.Add(Me.WizardTemplate1)
        CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmMoveOut.htm")
        CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMoveOut"
        CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = " Move Out Wizard"
        Me.WizardTemplate1.ResumeLayout(False)
        Me.wpTenant.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wpLedger.ResumeLayout(False)
        Me.wpLedger.PerformLayout()
        Me.pnlLedgerItem.ResumeLayout(False)
        Me.pnlLedgerItem.PerformLayout()
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChargeDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.WizardPage3.ResumeLayout(False)
        Me.WizardPage3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.WizardPage5.ResumeLayout(False)
        Me.WizardPage5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage6.ResumeLayout(False)
        Me.WizardPage6.PerformLayout()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
