Imports System.ComponentModel
Partial Class frmCheck
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheck))
        Dim Check_AmtLabel As System.Windows.Forms.Label
        Dim Cash_AcctLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim MemoLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Vendor_AccountLabel As System.Windows.Forms.Label
        Dim Print_Acct_NbrLabel As System.Windows.Forms.Label
        Dim Vendor_NameLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Check_AmtTextBox = New System.Windows.Forms.TextBox
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.txtType = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Cash_AcctTextBox = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Vendor_AccountTextBox = New System.Windows.Forms.TextBox
        Me.Check_NbrTextBox = New System.Windows.Forms.TextBox
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Vendor_ZipTextBox = New System.Windows.Forms.TextBox
        Me.Due_DateLabel = New System.Windows.Forms.Label
        Me.Vendor_CityStateTextBox = New System.Windows.Forms.TextBox
        Me.Vendor_Addr2TextBox = New System.Windows.Forms.TextBox
        Me.Vendor_Addr1TextBox = New System.Windows.Forms.TextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnAddItem = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripComboBox
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnEdit = New System.Windows.Forms.ToolStripButton
        Me.btnClear = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.btnVoid = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.btnSaveAndNew = New System.Windows.Forms.ToolStripButton
        Me.btnVendor = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReports = New System.Windows.Forms.ToolStripButton
        Me.btnPrintCheck = New System.Windows.Forms.ToolStripButton
        Me.btnReprint = New System.Windows.Forms.ToolStripButton
        Me.gbBalance = New System.Windows.Forms.GroupBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.lblCons = New System.Windows.Forms.Label
        Me.cmbConsolidated = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.PropertyDataGridView = New System.Windows.Forms.DataGridView
        Me.Property_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkOrderDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Act_Comp_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.OwnerDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView
        Me.Check_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Entry_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Check_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblStatus = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.lbRecon = New System.Windows.Forms.Label
        Me.ReconciledCheckBox = New System.Windows.Forms.CheckBox
        Me.printdate = New System.Windows.Forms.Label
        Me.postdate = New System.Windows.Forms.Label
        Me.Print_DateTextBox = New System.Windows.Forms.TextBox
        Me.Post_dateTextBox = New System.Windows.Forms.TextBox
        Me.RectangleShape1 = New System.Windows.Forms.Panel
        Me.Due_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Due_DateTextBox = New System.Windows.Forms.TextBox
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        Me.lblwords = New System.Windows.Forms.Label
        Me.Vendor_NameTextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Check_NbrLabel = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UsrCheckItems2 = New BRIDEVIK.usrCheckItems
        Me.Label3 = New System.Windows.Forms.Label
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.WO_Number = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckItemsTableAdapter
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
        Me.GLAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.OwnerTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OwnerTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.GLAcctsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.InvoicesTableAdapter
        Me.WorkOrderTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.WorkOrderTableAdapter
        Me.pnlOwner = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Owner_PropertyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sel1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Group_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Property_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OwnerPropertyfromOwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.OwnerOwnerPropertyBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerOwnerPropertyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerOwnerPropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.Owner_PropertyTableAdapter
        Me.pnlManagement = New System.Windows.Forms.Panel
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.btnMgtCancel = New System.Windows.Forms.Button
        Me.btnMgtOK = New System.Windows.Forms.Button
        Me.dgvManagement = New System.Windows.Forms.DataGridView
        Me.Selected1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Format = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mgmt_Percent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mgmt_Fixed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Group_Id1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Property_ID1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mgmt_Format = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.VendorYTDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorYTDTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorYTDTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.pnlProps = New System.Windows.Forms.Panel
        Me.btnPrintProps = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.lstNoPay = New System.Windows.Forms.ListBox
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.InvoiceItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.InvoiceItemsTableAdapter
        Check_AmtLabel = New System.Windows.Forms.Label
        Cash_AcctLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        MemoLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Vendor_AccountLabel = New System.Windows.Forms.Label
        Print_Acct_NbrLabel = New System.Windows.Forms.Label
        Vendor_NameLabel = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.gbBalance.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PropertyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.RectangleShape1.SuspendLayout()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLAcctsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOwner.SuspendLayout()
        CType(Me.Owner_PropertyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerPropertyfromOwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerOwnerPropertyBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerOwnerPropertyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerOwnerPropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlManagement.SuspendLayout()
        CType(Me.dgvManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorYTDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProps.SuspendLayout()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Check_AmtLabel
        '
        Check_AmtLabel.AutoSize = True
        Check_AmtLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Check_AmtLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_Check_AmtLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Check_AmtLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_AmtLabel.Location = New System.Drawing.Point(382, 63)
        Check_AmtLabel.Name = "Check_AmtLabel"
        Me.CNetHelpProvider.SetShowHelp(Check_AmtLabel, True)
        Check_AmtLabel.Size = New System.Drawing.Size(46, 13)
        Check_AmtLabel.TabIndex = 5
        Check_AmtLabel.Text = "Amount:"
        AddHandler Check_AmtLabel.Click, AddressOf Me.Check_AmtLabel_Click
        '
        'Cash_AcctLabel
        '
        Cash_AcctLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Cash_AcctLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_Cash_AcctLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Cash_AcctLabel, System.Windows.Forms.HelpNavigator.Topic)
        Cash_AcctLabel.Location = New System.Drawing.Point(229, 17)
        Cash_AcctLabel.Name = "Cash_AcctLabel"
        Me.CNetHelpProvider.SetShowHelp(Cash_AcctLabel, True)
        Cash_AcctLabel.Size = New System.Drawing.Size(59, 13)
        Cash_AcctLabel.TabIndex = 0
        Cash_AcctLabel.Text = "Cash Acct:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label1, "2008Prototype_Form_frmCheck.htm#frmCheck_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Label1, System.Windows.Forms.HelpNavigator.Topic)
        Label1.Location = New System.Drawing.Point(11, 15)
        Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Label1, True)
        Label1.Size = New System.Drawing.Size(68, 13)
        Label1.TabIndex = 5
        Label1.Text = "Check Type:"
        '
        'MemoLabel
        '
        MemoLabel.AutoSize = True
        MemoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(MemoLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_MemoLabel")
        Me.CNetHelpProvider.SetHelpNavigator(MemoLabel, System.Windows.Forms.HelpNavigator.Topic)
        MemoLabel.Location = New System.Drawing.Point(9, 178)
        MemoLabel.Name = "MemoLabel"
        Me.CNetHelpProvider.SetShowHelp(MemoLabel, True)
        MemoLabel.Size = New System.Drawing.Size(39, 13)
        MemoLabel.TabIndex = 10
        MemoLabel.Text = "Memo:"
        AddHandler MemoLabel.Click, AddressOf Me.MemoLabel_Click
        '
        'Label4
        '
        Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label4, "2008Prototype_Form_frmCheck.htm#frmCheck_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Label4, System.Windows.Forms.HelpNavigator.Topic)
        Label4.Location = New System.Drawing.Point(68, 38)
        Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Label4, True)
        Label4.Size = New System.Drawing.Size(109, 13)
        Label4.TabIndex = 7
        Label4.Text = "Less Unposted Items:"
        '
        'Vendor_AccountLabel
        '
        Vendor_AccountLabel.AutoSize = True
        Vendor_AccountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Vendor_AccountLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_AccountLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Vendor_AccountLabel, System.Windows.Forms.HelpNavigator.Topic)
        Vendor_AccountLabel.Location = New System.Drawing.Point(358, 178)
        Vendor_AccountLabel.Name = "Vendor_AccountLabel"
        Me.CNetHelpProvider.SetShowHelp(Vendor_AccountLabel, True)
        Vendor_AccountLabel.Size = New System.Drawing.Size(69, 13)
        Vendor_AccountLabel.TabIndex = 13
        Vendor_AccountLabel.Text = "Vendor Acct:"
        Vendor_AccountLabel.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Print_Acct_NbrLabel
        '
        Print_Acct_NbrLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CNetHelpProvider.SetHelpKeyword(Print_Acct_NbrLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_Print_Acct_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Print_Acct_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Print_Acct_NbrLabel.Location = New System.Drawing.Point(566, 176)
        Print_Acct_NbrLabel.Name = "Print_Acct_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Print_Acct_NbrLabel, True)
        Print_Acct_NbrLabel.Size = New System.Drawing.Size(79, 32)
        Print_Acct_NbrLabel.TabIndex = 14
        Print_Acct_NbrLabel.Text = "Print Vendor Account Nbr:"
        Print_Acct_NbrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        AddHandler Print_Acct_NbrLabel.Click, AddressOf Me.Print_Acct_NbrLabel_Click
        '
        'Vendor_NameLabel
        '
        Vendor_NameLabel.AutoSize = True
        Vendor_NameLabel.Location = New System.Drawing.Point(138, 26)
        Vendor_NameLabel.Name = "Vendor_NameLabel"
        Vendor_NameLabel.Size = New System.Drawing.Size(75, 13)
        Vendor_NameLabel.TabIndex = 0
        Vendor_NameLabel.Text = "Vendor Name:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(NameLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_NameLabel")
        Me.CNetHelpProvider.SetHelpNavigator(NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        NameLabel.Location = New System.Drawing.Point(11, 43)
        NameLabel.Name = "NameLabel"
        Me.CNetHelpProvider.SetShowHelp(NameLabel, True)
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 0
        NameLabel.Text = "Name:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label9, "2008Prototype_Form_frmCheck.htm#frmCheck_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Label9, System.Windows.Forms.HelpNavigator.Topic)
        Label9.Location = New System.Drawing.Point(11, 43)
        Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Label9, True)
        Label9.Size = New System.Drawing.Size(38, 13)
        Label9.TabIndex = 0
        Label9.Text = "Name:"
        '
        'Check_AmtTextBox
        '
        Me.Check_AmtTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Check_AmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Check_Amt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_AmtTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Check_AmtTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_AmtTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_AmtTextBox.Location = New System.Drawing.Point(430, 60)
        Me.Check_AmtTextBox.Name = "Check_AmtTextBox"
        Me.Check_AmtTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Check_AmtTextBox, True)
        Me.Check_AmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_AmtTextBox.TabIndex = 6
        Me.Check_AmtTextBox.TabStop = False
        Me.Check_AmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChecksBindingSource
        '
        Me.ChecksBindingSource.DataMember = "Checks"
        Me.ChecksBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ckPost)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.UsrAcct1)
        Me.GroupBox2.Controls.Add(Me.txtType)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Cash_AcctLabel)
        Me.GroupBox2.Controls.Add(Me.Cash_AcctTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox2, "2008Prototype_Form_frmCheck.htm#frmCheck_GroupBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(443, 62)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Check Set Up"
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmCheck.htm#frmCheck_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(292, 40)
        Me.ckPost.Name = "ckPost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 20
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "ID"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmCheck.htm#frmCheck_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"Invoice", "Management", "Owner", "Permanent (Template)", "Regular", "Tenant", "Work Order"})
        Me.ComboBox1.Location = New System.Drawing.Point(85, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(141, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 4
        Me.ComboBox1.ValueMember = "ID"
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmCheck.htm#frmCheck_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(292, 13)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(144, 21)
        Me.UsrAcct1.TabIndex = 15
        '
        'txtType
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtType, "2008Prototype_Form_frmCheck.htm#frmCheck_txtType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtType, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtType.Location = New System.Drawing.Point(85, 12)
        Me.txtType.Name = "txtType"
        Me.txtType.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtType, True)
        Me.txtType.Size = New System.Drawing.Size(140, 20)
        Me.txtType.TabIndex = 14
        Me.txtType.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmCheck.htm#frmCheck_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(111, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(94, 17)
        Me.RadioButton2.TabIndex = 11
        Me.RadioButton2.Text = "Manual Check"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmCheck.htm#frmCheck_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(14, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton1.TabIndex = 10
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Print by BRIDEVIK"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Cash_AcctTextBox
        '
        Me.Cash_AcctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Cash_Account", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Cash_AcctTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Cash_AcctTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Cash_AcctTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cash_AcctTextBox.Location = New System.Drawing.Point(292, 13)
        Me.Cash_AcctTextBox.Name = "Cash_AcctTextBox"
        Me.Cash_AcctTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Cash_AcctTextBox, True)
        Me.Cash_AcctTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Cash_AcctTextBox.TabIndex = 1
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckBox1, "2008Prototype_Form_frmCheck.htm#frmCheck_CheckBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckBox1.Location = New System.Drawing.Point(649, 186)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckBox1, True)
        Me.CheckBox1.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "No"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Vendor_AccountTextBox
        '
        Me.Vendor_AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Vendor_Account", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_AccountTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_AccountTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_AccountTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_AccountTextBox.Location = New System.Drawing.Point(430, 174)
        Me.Vendor_AccountTextBox.Name = "Vendor_AccountTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_AccountTextBox, True)
        Me.Vendor_AccountTextBox.Size = New System.Drawing.Size(101, 20)
        Me.Vendor_AccountTextBox.TabIndex = 14
        '
        'Check_NbrTextBox
        '
        Me.Check_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Check_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_NbrTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Check_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_NbrTextBox.Location = New System.Drawing.Point(430, 14)
        Me.Check_NbrTextBox.MaxLength = 25
        Me.Check_NbrTextBox.Name = "Check_NbrTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Check_NbrTextBox, True)
        Me.Check_NbrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_NbrTextBox.TabIndex = 13
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Memo", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MemoTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_MemoTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MemoTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.MemoTextBox.Location = New System.Drawing.Point(48, 174)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.MemoTextBox, True)
        Me.MemoTextBox.Size = New System.Drawing.Size(297, 20)
        Me.MemoTextBox.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Vendor_ZipTextBox)
        Me.GroupBox1.Controls.Add(Me.Due_DateLabel)
        Me.GroupBox1.Controls.Add(Me.Vendor_CityStateTextBox)
        Me.GroupBox1.Controls.Add(Me.Vendor_Addr2TextBox)
        Me.GroupBox1.Controls.Add(Me.Vendor_Addr1TextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "2008Prototype_Form_frmCheck.htm#frmCheck_GroupBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(98, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(347, 89)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Address"
        '
        'Vendor_ZipTextBox
        '
        Me.Vendor_ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Vendor_Zip", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_ZipTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_ZipTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_ZipTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_ZipTextBox.Location = New System.Drawing.Point(253, 59)
        Me.Vendor_ZipTextBox.Name = "Vendor_ZipTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_ZipTextBox, True)
        Me.Vendor_ZipTextBox.Size = New System.Drawing.Size(88, 20)
        Me.Vendor_ZipTextBox.TabIndex = 7
        '
        'Due_DateLabel
        '
        Me.Due_DateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Due_DateLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_Check_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Due_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Due_DateLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Due_DateLabel.Location = New System.Drawing.Point(-87, -4)
        Me.Due_DateLabel.Name = "Due_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Me.Due_DateLabel, True)
        Me.Due_DateLabel.Size = New System.Drawing.Size(51, 13)
        Me.Due_DateLabel.TabIndex = 24
        Me.Due_DateLabel.Text = "Date:"
        Me.Due_DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vendor_CityStateTextBox
        '
        Me.Vendor_CityStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Vendor_CityState", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_CityStateTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_CityStateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_CityStateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_CityStateTextBox.Location = New System.Drawing.Point(9, 59)
        Me.Vendor_CityStateTextBox.Name = "Vendor_CityStateTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_CityStateTextBox, True)
        Me.Vendor_CityStateTextBox.Size = New System.Drawing.Size(238, 20)
        Me.Vendor_CityStateTextBox.TabIndex = 5
        '
        'Vendor_Addr2TextBox
        '
        Me.Vendor_Addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Vendor_Addr2", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_Addr2TextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_Addr2TextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_Addr2TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_Addr2TextBox.Location = New System.Drawing.Point(9, 37)
        Me.Vendor_Addr2TextBox.Name = "Vendor_Addr2TextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_Addr2TextBox, True)
        Me.Vendor_Addr2TextBox.Size = New System.Drawing.Size(332, 20)
        Me.Vendor_Addr2TextBox.TabIndex = 3
        '
        'Vendor_Addr1TextBox
        '
        Me.Vendor_Addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Vendor_Addr1", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_Addr1TextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_Addr1TextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_Addr1TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_Addr1TextBox.Location = New System.Drawing.Point(9, 14)
        Me.Vendor_Addr1TextBox.Name = "Vendor_Addr1TextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_Addr1TextBox, True)
        Me.Vendor_Addr1TextBox.Size = New System.Drawing.Size(332, 20)
        Me.Vendor_Addr1TextBox.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmCheck.htm#frmCheck_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddItem, Me.btnDeleteItem})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 20)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(739, 25)
        Me.ToolStrip1.TabIndex = 12
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnAddItem
        '
        Me.btnAddItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAddItem.Image = CType(resources.GetObject("btnAddItem.Image"), System.Drawing.Image)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.RightToLeftAutoMirrorImage = True
        Me.btnAddItem.Size = New System.Drawing.Size(23, 22)
        Me.btnAddItem.Tag = "New"
        Me.btnAddItem.Text = "New"
        Me.btnAddItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteItem.Image = CType(resources.GetObject("btnDeleteItem.Image"), System.Drawing.Image)
        Me.btnDeleteItem.Name = "btnDeleteItem"
        Me.btnDeleteItem.RightToLeftAutoMirrorImage = True
        Me.btnDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.btnDeleteItem.Tag = "Delete"
        Me.btnDeleteItem.Text = "Delete"
        Me.btnDeleteItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.ChecksBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator1, "2008Prototype_Form_frmCheck.htm#frmCheck_BindingNavigator1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripLabel1, Me.ToolStripDropDownButton1, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.btnEdit, Me.btnClear, Me.BindingNavigatorDeleteItem, Me.btnVoid, Me.btnSave, Me.btnSaveAndNew, Me.btnVendor, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripTextBox1, Me.BindingNavigatorSeparator1, Me.btnReports, Me.btnPrintCheck, Me.btnReprint})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(992, 25)
        Me.BindingNavigator1.TabIndex = 6
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Tag = "Add New"
        Me.BindingNavigatorAddNewItem.Text = "New"
        Me.BindingNavigatorAddNewItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "Show:"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripDropDownButton1.Items.AddRange(New Object() {"All Items", "Permanent (Template)", "Posted Items", "Unposted Items", "Unprinted Items", "Voided Items"})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripDropDownButton1.Sorted = True
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnEdit
        '
        Me.btnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(23, 22)
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnClear
        '
        Me.btnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClear.Image = CType(resources.GetObject("btnClear.Image"), System.Drawing.Image)
        Me.btnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(23, 22)
        Me.btnClear.Text = "Cancel"
        Me.btnClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClear.ToolTipText = "Cancel"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnVoid
        '
        Me.btnVoid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnVoid.Image = CType(resources.GetObject("btnVoid.Image"), System.Drawing.Image)
        Me.btnVoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(23, 22)
        Me.btnVoid.Tag = ""
        Me.btnVoid.Text = "Void"
        Me.btnVoid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnVoid.ToolTipText = "Void Check"
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Tag = ""
        Me.btnSave.Text = "Save && Close"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSave.ToolTipText = "Save and Close"
        '
        'btnSaveAndNew
        '
        Me.btnSaveAndNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveAndNew.Image = CType(resources.GetObject("btnSaveAndNew.Image"), System.Drawing.Image)
        Me.btnSaveAndNew.Name = "btnSaveAndNew"
        Me.btnSaveAndNew.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveAndNew.Tag = ""
        Me.btnSaveAndNew.Text = "Save  && New"
        Me.btnSaveAndNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveAndNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSaveAndNew.ToolTipText = "Save and New"
        '
        'btnVendor
        '
        Me.btnVendor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnVendor.Image = CType(resources.GetObject("btnVendor.Image"), System.Drawing.Image)
        Me.btnVendor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(23, 22)
        Me.btnVendor.Text = "Vendor"
        Me.btnVendor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripLabel2.Text = "Search for ..."
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(120, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnReports
        '
        Me.btnReports.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnReports.Image = CType(resources.GetObject("btnReports.Image"), System.Drawing.Image)
        Me.btnReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(23, 22)
        Me.btnReports.Text = "Reports"
        Me.btnReports.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrintCheck
        '
        Me.btnPrintCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrintCheck.Image = CType(resources.GetObject("btnPrintCheck.Image"), System.Drawing.Image)
        Me.btnPrintCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintCheck.Name = "btnPrintCheck"
        Me.btnPrintCheck.Size = New System.Drawing.Size(23, 22)
        Me.btnPrintCheck.Text = "Print Check"
        Me.btnPrintCheck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnReprint
        '
        Me.btnReprint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnReprint.Image = CType(resources.GetObject("btnReprint.Image"), System.Drawing.Image)
        Me.btnReprint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReprint.Name = "btnReprint"
        Me.btnReprint.Size = New System.Drawing.Size(23, 22)
        Me.btnReprint.Text = "Mark for Reprint"
        '
        'gbBalance
        '
        Me.gbBalance.BackColor = System.Drawing.Color.Transparent
        Me.gbBalance.Controls.Add(Me.TextBox2)
        Me.gbBalance.Controls.Add(Me.lblCons)
        Me.gbBalance.Controls.Add(Me.cmbConsolidated)
        Me.gbBalance.Controls.Add(Me.TextBox1)
        Me.gbBalance.Controls.Add(Label4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.gbBalance, "2008Prototype_Form_frmCheck.htm#frmCheck_gbBalance")
        Me.CNetHelpProvider.SetHelpNavigator(Me.gbBalance, System.Windows.Forms.HelpNavigator.Topic)
        Me.gbBalance.Location = New System.Drawing.Point(447, 3)
        Me.gbBalance.Name = "gbBalance"
        Me.CNetHelpProvider.SetShowHelp(Me.gbBalance, True)
        Me.gbBalance.Size = New System.Drawing.Size(288, 62)
        Me.gbBalance.TabIndex = 16
        Me.gbBalance.TabStop = False
        Me.gbBalance.Text = "Balance"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "2008Prototype_Form_frmCheck.htm#frmCheck_TextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox2.Location = New System.Drawing.Point(179, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCons
        '
        Me.lblCons.AutoSize = True
        Me.lblCons.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblCons, "2008Prototype_Form_frmCheck.htm#frmCheck_lblCons")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblCons, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblCons.Location = New System.Drawing.Point(79, 17)
        Me.lblCons.Name = "lblCons"
        Me.CNetHelpProvider.SetShowHelp(Me.lblCons, True)
        Me.lblCons.Size = New System.Drawing.Size(98, 13)
        Me.lblCons.TabIndex = 11
        Me.lblCons.Text = "Consolidated Cash:"
        Me.lblCons.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbConsolidated
        '
        Me.cmbConsolidated.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsolidated.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbConsolidated, "2008Prototype_Form_frmCheck.htm#frmCheck_cmbConsolidated")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbConsolidated, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbConsolidated.Items.AddRange(New Object() {"Consolidated Cash", "Cash from Current Property"})
        Me.cmbConsolidated.Location = New System.Drawing.Point(9, 13)
        Me.cmbConsolidated.Name = "cmbConsolidated"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbConsolidated, True)
        Me.cmbConsolidated.Size = New System.Drawing.Size(164, 21)
        Me.cmbConsolidated.TabIndex = 10
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmCheck.htm#frmCheck_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(179, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmCheck.htm#frmCheck_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.Controls.Add(Me.PropertyDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.WorkOrderDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.InvoicesDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.OwnerDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VendorDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ChecksDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmCheck.htm#frmCheck_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmCheck.htm#frmCheck_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 249
        Me.SplitContainer1.TabIndex = 17
        '
        'PropertyDataGridView
        '
        Me.PropertyDataGridView.AllowUserToAddRows = False
        Me.PropertyDataGridView.AllowUserToDeleteRows = False
        Me.PropertyDataGridView.AllowUserToResizeColumns = False
        Me.PropertyDataGridView.AllowUserToResizeRows = False
        Me.PropertyDataGridView.AutoGenerateColumns = False
        Me.PropertyDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PropertyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Property_Name, Me.IDDataGridViewTextBoxColumn})
        Me.PropertyDataGridView.DataSource = Me.PropertyBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.PropertyDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_PropertyDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.PropertyDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.PropertyDataGridView.Location = New System.Drawing.Point(0, 305)
        Me.PropertyDataGridView.Name = "PropertyDataGridView"
        Me.PropertyDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.PropertyDataGridView, True)
        Me.PropertyDataGridView.Size = New System.Drawing.Size(211, 220)
        Me.PropertyDataGridView.TabIndex = 4
        '
        'Property_Name
        '
        Me.Property_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Property_Name.DataPropertyName = "Property_Name"
        Me.Property_Name.HeaderText = "Property"
        Me.Property_Name.Name = "Property_Name"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.AllowNew = True
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'WorkOrderDataGridView
        '
        Me.WorkOrderDataGridView.AllowUserToAddRows = False
        Me.WorkOrderDataGridView.AllowUserToDeleteRows = False
        Me.WorkOrderDataGridView.AllowUserToResizeRows = False
        Me.WorkOrderDataGridView.AutoGenerateColumns = False
        Me.WorkOrderDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.WorkOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn31, Me.Act_Comp_Date, Me.Title})
        Me.WorkOrderDataGridView.DataSource = Me.WorkOrderBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.WorkOrderDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_WorkOrderDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WorkOrderDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.WorkOrderDataGridView.Location = New System.Drawing.Point(24, 116)
        Me.WorkOrderDataGridView.Name = "WorkOrderDataGridView"
        Me.WorkOrderDataGridView.RowHeadersVisible = False
        Me.WorkOrderDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.WorkOrderDataGridView, True)
        Me.WorkOrderDataGridView.Size = New System.Drawing.Size(232, 220)
        Me.WorkOrderDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "WO_NBR"
        Me.DataGridViewTextBoxColumn50.HeaderText = "#"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 39
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Act_Cost"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn31.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 53
        '
        'Act_Comp_Date
        '
        Me.Act_Comp_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Act_Comp_Date.DataPropertyName = "Act_Comp_Date"
        Me.Act_Comp_Date.HeaderText = "Comp. Date"
        Me.Act_Comp_Date.Name = "Act_Comp_Date"
        Me.Act_Comp_Date.Width = 88
        '
        'Title
        '
        Me.Title.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Title.DataPropertyName = "Title"
        Me.Title.HeaderText = "Title"
        Me.Title.Name = "Title"
        '
        'WorkOrderBindingSource
        '
        Me.WorkOrderBindingSource.DataMember = "WorkOrder"
        Me.WorkOrderBindingSource.DataSource = Me._2008dataDataSet
        '
        'InvoicesDataGridView
        '
        Me.InvoicesDataGridView.AllowUserToAddRows = False
        Me.InvoicesDataGridView.AllowUserToDeleteRows = False
        Me.InvoicesDataGridView.AllowUserToResizeRows = False
        Me.InvoicesDataGridView.AutoGenerateColumns = False
        Me.InvoicesDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InvoicesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13})
        Me.InvoicesDataGridView.DataSource = Me.InvoicesBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.InvoicesDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_InvoicesDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.InvoicesDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.InvoicesDataGridView.Location = New System.Drawing.Point(80, 56)
        Me.InvoicesDataGridView.Name = "InvoicesDataGridView"
        Me.InvoicesDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.InvoicesDataGridView, True)
        Me.InvoicesDataGridView.Size = New System.Drawing.Size(229, 220)
        Me.InvoicesDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Invoice_Nbr"
        Me.DataGridViewTextBoxColumn10.HeaderText = "#"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 39
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Vendor_Name"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Vendor "
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Ttl_Amt"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn11.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 68
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Due_Date"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn13.HeaderText = "Due Date"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 78
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me._2008dataDataSet
        '
        'TreeView1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TreeView1, "2008Prototype_Form_frmCheck.htm#frmCheck_TreeView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TreeView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TreeView1.Location = New System.Drawing.Point(48, 136)
        Me.TreeView1.Name = "TreeView1"
        Me.CNetHelpProvider.SetShowHelp(Me.TreeView1, True)
        Me.TreeView1.Size = New System.Drawing.Size(175, 416)
        Me.TreeView1.TabIndex = 4
        '
        'OwnerDataGridView
        '
        Me.OwnerDataGridView.AllowUserToAddRows = False
        Me.OwnerDataGridView.AllowUserToDeleteRows = False
        Me.OwnerDataGridView.AllowUserToResizeRows = False
        Me.OwnerDataGridView.AutoGenerateColumns = False
        Me.OwnerDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.OwnerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn})
        Me.OwnerDataGridView.DataSource = Me.OwnerBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.OwnerDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_OwnerDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.OwnerDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.OwnerDataGridView.Location = New System.Drawing.Point(99, 204)
        Me.OwnerDataGridView.Name = "OwnerDataGridView"
        Me.OwnerDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.OwnerDataGridView, True)
        Me.OwnerDataGridView.Size = New System.Drawing.Size(237, 220)
        Me.OwnerDataGridView.TabIndex = 2
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'OwnerBindingSource
        '
        Me.OwnerBindingSource.DataMember = "Owner"
        Me.OwnerBindingSource.DataSource = Me._2008dataDataSet
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.AllowUserToAddRows = False
        Me.VendorDataGridView.AllowUserToDeleteRows = False
        Me.VendorDataGridView.AllowUserToResizeRows = False
        Me.VendorDataGridView.AutoGenerateColumns = False
        Me.VendorDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VendorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8})
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.VendorDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_VendorDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.VendorDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.VendorDataGridView.Location = New System.Drawing.Point(12, 53)
        Me.VendorDataGridView.MultiSelect = False
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.ReadOnly = True
        Me.VendorDataGridView.RowHeadersVisible = False
        Me.VendorDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.VendorDataGridView, True)
        Me.VendorDataGridView.Size = New System.Drawing.Size(214, 220)
        Me.VendorDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Vendor_Name"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Vendor Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        '
        'ChecksDataGridView
        '
        Me.ChecksDataGridView.AllowUserToAddRows = False
        Me.ChecksDataGridView.AllowUserToDeleteRows = False
        Me.ChecksDataGridView.AllowUserToOrderColumns = True
        Me.ChecksDataGridView.AllowUserToResizeRows = False
        Me.ChecksDataGridView.AutoGenerateColumns = False
        Me.ChecksDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChecksDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.ChecksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check_Nbr, Me.VendorNameDataGridViewTextBoxColumn, Me.Entry_Date, Me.Check_Amt})
        Me.ChecksDataGridView.DataSource = Me.ChecksBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ChecksDataGridView.DefaultCellStyle = DataGridViewCellStyle17
        Me.CNetHelpProvider.SetHelpKeyword(Me.ChecksDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_ChecksDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ChecksDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ChecksDataGridView.Location = New System.Drawing.Point(4, 22)
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChecksDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.ChecksDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.ChecksDataGridView, True)
        Me.ChecksDataGridView.Size = New System.Drawing.Size(250, 441)
        Me.ChecksDataGridView.TabIndex = 0
        '
        'Check_Nbr
        '
        Me.Check_Nbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Check_Nbr.DataPropertyName = "Check_Nbr"
        Me.Check_Nbr.HeaderText = "#"
        Me.Check_Nbr.Name = "Check_Nbr"
        Me.Check_Nbr.Width = 5
        '
        'VendorNameDataGridViewTextBoxColumn
        '
        Me.VendorNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VendorNameDataGridViewTextBoxColumn.DataPropertyName = "Vendor_Name"
        Me.VendorNameDataGridViewTextBoxColumn.HeaderText = "Vendor "
        Me.VendorNameDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.VendorNameDataGridViewTextBoxColumn.Name = "VendorNameDataGridViewTextBoxColumn"
        '
        'Entry_Date
        '
        Me.Entry_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Entry_Date.DataPropertyName = "Entry_Date"
        Me.Entry_Date.HeaderText = "Entry Date"
        Me.Entry_Date.Name = "Entry_Date"
        Me.Entry_Date.Width = 5
        '
        'Check_Amt
        '
        Me.Check_Amt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Check_Amt.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = "$0.00"
        Me.Check_Amt.DefaultCellStyle = DataGridViewCellStyle7
        Me.Check_Amt.HeaderText = "Amount"
        Me.Check_Amt.Name = "Check_Amt"
        Me.Check_Amt.Width = 5
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmCheck.htm#frmCheck_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.gbBalance)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmCheck.htm#frmCheck_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UsrCheckItems2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ToolStrip1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ShapeContainer4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmCheck.htm#frmCheck_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(739, 441)
        Me.SplitContainer2.SplitterDistance = 290
        Me.SplitContainer2.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.LblStatus)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtStatus)
        Me.Panel1.Controls.Add(Me.lbRecon)
        Me.Panel1.Controls.Add(Me.ReconciledCheckBox)
        Me.Panel1.Controls.Add(Me.printdate)
        Me.Panel1.Controls.Add(Me.postdate)
        Me.Panel1.Controls.Add(Me.Print_DateTextBox)
        Me.Panel1.Controls.Add(Me.Post_dateTextBox)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Print_Acct_NbrLabel)
        Me.Panel1.Controls.Add(Me.RectangleShape1)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmCheck.htm#frmCheck_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(0, 73)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(739, 217)
        Me.Panel1.TabIndex = 17
        '
        'LblStatus
        '
        Me.LblStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CNetHelpProvider.SetHelpKeyword(Me.LblStatus, "2008Prototype_Form_frmCheck.htm#frmCheck_LblStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LblStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.LblStatus.Location = New System.Drawing.Point(581, 34)
        Me.LblStatus.Name = "LblStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.LblStatus, True)
        Me.LblStatus.Size = New System.Drawing.Size(121, 54)
        Me.LblStatus.TabIndex = 22
        Me.LblStatus.Text = "Label5"
        Me.LblStatus.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmCheck.htm#frmCheck_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(565, 6)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Status:"
        '
        'txtStatus
        '
        Me.txtStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtStatus, "2008Prototype_Form_frmCheck.htm#frmCheck_txtStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtStatus.Location = New System.Drawing.Point(608, 3)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtStatus, True)
        Me.txtStatus.Size = New System.Drawing.Size(118, 20)
        Me.txtStatus.TabIndex = 25
        '
        'lbRecon
        '
        Me.lbRecon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbRecon.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lbRecon, "2008Prototype_Form_frmCheck.htm#frmCheck_lbRecon")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lbRecon, System.Windows.Forms.HelpNavigator.Topic)
        Me.lbRecon.Location = New System.Drawing.Point(581, 154)
        Me.lbRecon.Name = "lbRecon"
        Me.CNetHelpProvider.SetShowHelp(Me.lbRecon, True)
        Me.lbRecon.Size = New System.Drawing.Size(64, 13)
        Me.lbRecon.TabIndex = 24
        Me.lbRecon.Text = "Reconciled:"
        Me.lbRecon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReconciledCheckBox
        '
        Me.ReconciledCheckBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReconciledCheckBox.AutoSize = True
        Me.ReconciledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ChecksBindingSource, "Reconciled", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CNetHelpProvider.SetHelpKeyword(Me.ReconciledCheckBox, "2008Prototype_Form_frmCheck.htm#frmCheck_ReconciledCheckBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ReconciledCheckBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ReconciledCheckBox.Location = New System.Drawing.Point(649, 154)
        Me.ReconciledCheckBox.Name = "ReconciledCheckBox"
        Me.CNetHelpProvider.SetShowHelp(Me.ReconciledCheckBox, True)
        Me.ReconciledCheckBox.Size = New System.Drawing.Size(40, 17)
        Me.ReconciledCheckBox.TabIndex = 1
        Me.ReconciledCheckBox.Text = "No"
        '
        'printdate
        '
        Me.printdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.printdate.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.printdate, "2008Prototype_Form_frmCheck.htm#frmCheck_printdate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.printdate, System.Windows.Forms.HelpNavigator.Topic)
        Me.printdate.Location = New System.Drawing.Point(602, 131)
        Me.printdate.Name = "printdate"
        Me.CNetHelpProvider.SetShowHelp(Me.printdate, True)
        Me.printdate.Size = New System.Drawing.Size(43, 13)
        Me.printdate.TabIndex = 20
        Me.printdate.Text = "Printed:"
        Me.printdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postdate
        '
        Me.postdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.postdate.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.postdate, "2008Prototype_Form_frmCheck.htm#frmCheck_postdate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.postdate, System.Windows.Forms.HelpNavigator.Topic)
        Me.postdate.Location = New System.Drawing.Point(602, 108)
        Me.postdate.Name = "postdate"
        Me.CNetHelpProvider.SetShowHelp(Me.postdate, True)
        Me.postdate.Size = New System.Drawing.Size(43, 13)
        Me.postdate.TabIndex = 19
        Me.postdate.Text = "Posted:"
        Me.postdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Print_DateTextBox
        '
        Me.Print_DateTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Print_DateTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Print_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Print_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Print_DateTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Print_DateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Print_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Print_DateTextBox.Location = New System.Drawing.Point(649, 128)
        Me.Print_DateTextBox.Name = "Print_DateTextBox"
        Me.Print_DateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Print_DateTextBox, True)
        Me.Print_DateTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Print_DateTextBox.TabIndex = 1
        '
        'Post_dateTextBox
        '
        Me.Post_dateTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Post_dateTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Post_dateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Post_date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Post_dateTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Post_dateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Post_dateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Post_dateTextBox.Location = New System.Drawing.Point(649, 105)
        Me.Post_dateTextBox.Name = "Post_dateTextBox"
        Me.Post_dateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Post_dateTextBox, True)
        Me.Post_dateTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Post_dateTextBox.TabIndex = 1
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RectangleShape1.Controls.Add(Me.Due_DateDateTimePicker)
        Me.RectangleShape1.Controls.Add(Me.Due_DateTextBox)
        Me.RectangleShape1.Controls.Add(Me.Check_NbrTextBox)
        Me.RectangleShape1.Controls.Add(Me.cmbPeriod)
        Me.RectangleShape1.Controls.Add(Me.GroupBox1)
        Me.RectangleShape1.Controls.Add(Check_AmtLabel)
        Me.RectangleShape1.Controls.Add(Me.Check_AmtTextBox)
        Me.RectangleShape1.Controls.Add(Me.Vendor_AccountTextBox)
        Me.RectangleShape1.Controls.Add(Vendor_AccountLabel)
        Me.RectangleShape1.Controls.Add(Me.lblwords)
        Me.RectangleShape1.Controls.Add(Me.MemoTextBox)
        Me.RectangleShape1.Controls.Add(Me.Vendor_NameTextBox1)
        Me.RectangleShape1.Controls.Add(MemoLabel)
        Me.RectangleShape1.Controls.Add(Me.Label2)
        Me.RectangleShape1.Controls.Add(Me.Label7)
        Me.RectangleShape1.Controls.Add(Me.Check_NbrLabel)
        Me.RectangleShape1.Controls.Add(Me.ShapeContainer3)
        Me.RectangleShape1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RectangleShape1.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(549, 208)
        Me.RectangleShape1.TabIndex = 7
        '
        'Due_DateDateTimePicker
        '
        Me.Due_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ChecksBindingSource, "Due_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Due_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Due_DateDateTimePicker, "2008Prototype_Form_frmCheck.htm#frmCheck_Due_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Due_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Due_DateDateTimePicker.Location = New System.Drawing.Point(430, 38)
        Me.Due_DateDateTimePicker.Name = "Due_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Due_DateDateTimePicker, True)
        Me.Due_DateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Due_DateDateTimePicker.TabIndex = 29
        '
        'Due_DateTextBox
        '
        Me.Due_DateTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Due_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Due_Date", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Due_DateTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_Due_DateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Due_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Due_DateTextBox.Location = New System.Drawing.Point(430, 81)
        Me.Due_DateTextBox.Name = "Due_DateTextBox"
        Me.Due_DateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Due_DateTextBox, True)
        Me.Due_DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Due_DateTextBox.TabIndex = 1
        Me.Due_DateTextBox.TabStop = False
        '
        'cmbPeriod
        '
        Me.cmbPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Items.AddRange(New Object() {"Annually", "Bi-Weekly", "Monthly", "Quarterly", "Semi-Annually", "Weekly"})
        Me.cmbPeriod.Location = New System.Drawing.Point(324, 39)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(100, 21)
        Me.cmbPeriod.Sorted = True
        Me.cmbPeriod.TabIndex = 27
        Me.cmbPeriod.Visible = False
        '
        'lblwords
        '
        Me.lblwords.AutoSize = True
        Me.lblwords.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.lblwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblwords, "2008Prototype_Form_frmCheck.htm#frmCheck_lblwords")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblwords, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblwords.Location = New System.Drawing.Point(51, 58)
        Me.lblwords.Name = "lblwords"
        Me.CNetHelpProvider.SetShowHelp(Me.lblwords, True)
        Me.lblwords.Size = New System.Drawing.Size(64, 13)
        Me.lblwords.TabIndex = 16
        Me.lblwords.Text = "test test test"
        '
        'Vendor_NameTextBox1
        '
        Me.Vendor_NameTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Vendor_NameTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Vendor_NameTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Vendor_NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChecksBindingSource, "Vendor_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_NameTextBox1, "2008Prototype_Form_frmCheck.htm#frmCheck_Vendor_NameTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_NameTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_NameTextBox1.Location = New System.Drawing.Point(111, 23)
        Me.Vendor_NameTextBox1.Name = "Vendor_NameTextBox1"
        Me.Vendor_NameTextBox1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_NameTextBox1, True)
        Me.Vendor_NameTextBox1.Size = New System.Drawing.Size(260, 20)
        Me.Vendor_NameTextBox1.TabIndex = 4
        Me.Vendor_NameTextBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmCheck.htm#frmCheck_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(11, 23)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Pay to the order of"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmCheck.htm#frmCheck_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(11, 58)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Pay:"
        '
        'Check_NbrLabel
        '
        Me.Check_NbrLabel.AutoSize = True
        Me.Check_NbrLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_NbrLabel, "2008Prototype_Form_frmCheck.htm#frmCheck_Check_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_NbrLabel.Location = New System.Drawing.Point(402, 16)
        Me.Check_NbrLabel.Name = "Check_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Me.Check_NbrLabel, True)
        Me.Check_NbrLabel.Size = New System.Drawing.Size(24, 13)
        Me.Check_NbrLabel.TabIndex = 23
        Me.Check_NbrLabel.Text = "No."
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.LineShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(547, 206)
        Me.ShapeContainer3.TabIndex = 28
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape3.Location = New System.Drawing.Point(5, 7)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(534, 193)
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 40
        Me.LineShape1.X2 = 353
        Me.LineShape1.Y1 = 75
        Me.LineShape1.Y2 = 75
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(739, 217)
        Me.ShapeContainer1.TabIndex = 27
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Silver
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape2.Location = New System.Drawing.Point(10, 13)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(544, 207)
        '
        'UsrCheckItems2
        '
        Me.UsrCheckItems2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UsrCheckItems2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UsrCheckItems2.Enable = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrCheckItems2, "2008Prototype_Form_frmCheck.htm#frmCheck_usrCheckItems")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrCheckItems2, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrCheckItems2.Location = New System.Drawing.Point(0, 45)
        Me.UsrCheckItems2.Name = "UsrCheckItems2"
        Me.UsrCheckItems2.SelectedIndex = 0
        Me.CNetHelpProvider.SetShowHelp(Me.UsrCheckItems2, True)
        Me.UsrCheckItems2.Size = New System.Drawing.Size(739, 102)
        Me.UsrCheckItems2.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmCheck.htm#frmCheck_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(739, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Check Items"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(739, 147)
        Me.ShapeContainer4.TabIndex = 14
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape4.Location = New System.Drawing.Point(351, -120)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(246, 212)
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Item_Number"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item_Number"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn3.HeaderText = "Account"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 75
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Amt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Desc"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Desc"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column1.HeaderText = "Property"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'WO_Number
        '
        Me.WO_Number.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.WO_Number.DataPropertyName = "WO_Number"
        Me.WO_Number.HeaderText = "WO Number"
        Me.WO_Number.Name = "WO_Number"
        Me.WO_Number.Visible = False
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
        'ChecksTableAdapter
        '
        Me.ChecksTableAdapter.ClearBeforeFill = True
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'GLAcctsBindingSource
        '
        Me.GLAcctsBindingSource.DataMember = "GLAccts"
        Me.GLAcctsBindingSource.DataSource = Me._2008dataDataSet
        '
        'GLAcctsTableAdapter
        '
        Me.GLAcctsTableAdapter.ClearBeforeFill = True
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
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
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'GLAcctsBindingSource1
        '
        Me.GLAcctsBindingSource1.DataMember = "GLAccts"
        Me.GLAcctsBindingSource1.DataSource = Me._2008dataDataSet
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'WorkOrderTableAdapter
        '
        Me.WorkOrderTableAdapter.ClearBeforeFill = True
        '
        'pnlOwner
        '
        Me.pnlOwner.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlOwner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOwner.Controls.Add(Me.Label6)
        Me.pnlOwner.Controls.Add(Me.ProgressBar1)
        Me.pnlOwner.Controls.Add(Me.Button4)
        Me.pnlOwner.Controls.Add(Me.Button3)
        Me.pnlOwner.Controls.Add(Me.Button2)
        Me.pnlOwner.Controls.Add(Me.Button1)
        Me.pnlOwner.Controls.Add(Me.Owner_PropertyDataGridView)
        Me.pnlOwner.Controls.Add(NameLabel)
        Me.pnlOwner.Controls.Add(Me.NameTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlOwner, "2008Prototype_Form_frmCheck.htm#frmCheck_pnlOwner")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlOwner, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlOwner.Location = New System.Drawing.Point(-920, 2)
        Me.pnlOwner.Name = "pnlOwner"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlOwner, True)
        Me.pnlOwner.Size = New System.Drawing.Size(457, 362)
        Me.pnlOwner.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmCheck.htm#frmCheck_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(455, 23)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Owner Distribution"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmCheck.htm#frmCheck_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 345)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(455, 15)
        Me.ProgressBar1.TabIndex = 8
        '
        'Button4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmCheck.htm#frmCheck_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(372, 98)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmCheck.htm#frmCheck_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(372, 73)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Select All"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmCheck.htm#frmCheck_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(230, 316)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "&Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmCheck.htm#frmCheck_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(149, 316)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Owner_PropertyDataGridView
        '
        Me.Owner_PropertyDataGridView.AllowUserToAddRows = False
        Me.Owner_PropertyDataGridView.AllowUserToDeleteRows = False
        Me.Owner_PropertyDataGridView.AllowUserToResizeColumns = False
        Me.Owner_PropertyDataGridView.AllowUserToResizeRows = False
        Me.Owner_PropertyDataGridView.AutoGenerateColumns = False
        Me.Owner_PropertyDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Owner_PropertyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.sel1, Me.DataGridViewTextBoxColumn14, Me.Group_ID, Me.Property_ID})
        Me.Owner_PropertyDataGridView.DataSource = Me.OwnerPropertyfromOwnerBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.Owner_PropertyDataGridView, "2008Prototype_Form_frmCheck.htm#frmCheck_Owner_PropertyDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Owner_PropertyDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.Owner_PropertyDataGridView.Location = New System.Drawing.Point(17, 69)
        Me.Owner_PropertyDataGridView.Name = "Owner_PropertyDataGridView"
        Me.Owner_PropertyDataGridView.RowHeadersVisible = False
        Me.Owner_PropertyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.Owner_PropertyDataGridView, True)
        Me.Owner_PropertyDataGridView.Size = New System.Drawing.Size(346, 234)
        Me.Owner_PropertyDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Property_Name"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Property"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'sel1
        '
        Me.sel1.HeaderText = "Selected"
        Me.sel1.MinimumWidth = 55
        Me.sel1.Name = "sel1"
        Me.sel1.Width = 55
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Interest_in_Property"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn14.HeaderText = "% Ownership"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 93
        '
        'Group_ID
        '
        Me.Group_ID.DataPropertyName = "Group_ID"
        Me.Group_ID.HeaderText = "Group_ID"
        Me.Group_ID.Name = "Group_ID"
        Me.Group_ID.Visible = False
        '
        'Property_ID
        '
        Me.Property_ID.DataPropertyName = "Property_ID"
        Me.Property_ID.HeaderText = "Property_ID"
        Me.Property_ID.Name = "Property_ID"
        Me.Property_ID.Visible = False
        '
        'OwnerPropertyfromOwnerBindingSource
        '
        Me.OwnerPropertyfromOwnerBindingSource.DataMember = "Owner_Property_from_Owner"
        Me.OwnerPropertyfromOwnerBindingSource.DataSource = Me.OwnerBindingSource
        '
        'NameTextBox
        '
        Me.NameTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.NameTextBox, "2008Prototype_Form_frmCheck.htm#frmCheck_NameTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.NameTextBox.Location = New System.Drawing.Point(55, 40)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.NameTextBox, True)
        Me.NameTextBox.Size = New System.Drawing.Size(308, 20)
        Me.NameTextBox.TabIndex = 1
        '
        'OwnerOwnerPropertyBindingSource2
        '
        Me.OwnerOwnerPropertyBindingSource2.DataMember = "OwnerOwner_Property"
        Me.OwnerOwnerPropertyBindingSource2.DataSource = Me.OwnerBindingSource
        '
        'OwnerOwnerPropertyBindingSource1
        '
        Me.OwnerOwnerPropertyBindingSource1.DataMember = "OwnerOwner_Property"
        Me.OwnerOwnerPropertyBindingSource1.DataSource = Me.OwnerBindingSource
        '
        'OwnerOwnerPropertyBindingSource
        '
        Me.OwnerOwnerPropertyBindingSource.DataMember = "OwnerOwner_Property"
        Me.OwnerOwnerPropertyBindingSource.DataSource = Me.OwnerBindingSource
        '
        'Owner_PropertyBindingSource
        '
        Me.Owner_PropertyBindingSource.DataMember = "OwnerOwner_Property"
        Me.Owner_PropertyBindingSource.DataSource = Me.OwnerBindingSource
        Me.Owner_PropertyBindingSource.Sort = ""
        '
        'Owner_PropertyTableAdapter
        '
        Me.Owner_PropertyTableAdapter.ClearBeforeFill = True
        '
        'pnlManagement
        '
        Me.pnlManagement.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlManagement.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlManagement.Controls.Add(Me.ProgressBar2)
        Me.pnlManagement.Controls.Add(Me.Button5)
        Me.pnlManagement.Controls.Add(Me.Button6)
        Me.pnlManagement.Controls.Add(Me.btnMgtCancel)
        Me.pnlManagement.Controls.Add(Me.btnMgtOK)
        Me.pnlManagement.Controls.Add(Me.dgvManagement)
        Me.pnlManagement.Controls.Add(Me.Label8)
        Me.pnlManagement.Controls.Add(Label9)
        Me.pnlManagement.Controls.Add(Me.TextBox3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlManagement, "2008Prototype_Form_frmCheck.htm#frmCheck_pnlManagement")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlManagement, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlManagement.Location = New System.Drawing.Point(-427, 0)
        Me.pnlManagement.Name = "pnlManagement"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlManagement, True)
        Me.pnlManagement.Size = New System.Drawing.Size(457, 362)
        Me.pnlManagement.TabIndex = 19
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar2, "2008Prototype_Form_frmCheck.htm#frmCheck_ProgressBar2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar2.Location = New System.Drawing.Point(0, 345)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar2, True)
        Me.ProgressBar2.Size = New System.Drawing.Size(455, 15)
        Me.ProgressBar2.TabIndex = 8
        '
        'Button5
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmCheck.htm#frmCheck_Button5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(369, 279)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Clear"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button6, "2008Prototype_Form_frmCheck.htm#frmCheck_Button6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button6.Location = New System.Drawing.Point(369, 254)
        Me.Button6.Name = "Button6"
        Me.CNetHelpProvider.SetShowHelp(Me.Button6, True)
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Select All"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'btnMgtCancel
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnMgtCancel, "2008Prototype_Form_frmCheck.htm#frmCheck_btnMgtCancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnMgtCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnMgtCancel.Location = New System.Drawing.Point(230, 316)
        Me.btnMgtCancel.Name = "btnMgtCancel"
        Me.CNetHelpProvider.SetShowHelp(Me.btnMgtCancel, True)
        Me.btnMgtCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnMgtCancel.TabIndex = 5
        Me.btnMgtCancel.Text = "&Cancel"
        Me.btnMgtCancel.UseVisualStyleBackColor = True
        '
        'btnMgtOK
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnMgtOK, "2008Prototype_Form_frmCheck.htm#frmCheck_btnMgtOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnMgtOK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnMgtOK.Location = New System.Drawing.Point(149, 316)
        Me.btnMgtOK.Name = "btnMgtOK"
        Me.CNetHelpProvider.SetShowHelp(Me.btnMgtOK, True)
        Me.btnMgtOK.Size = New System.Drawing.Size(75, 23)
        Me.btnMgtOK.TabIndex = 4
        Me.btnMgtOK.Text = "&OK"
        Me.btnMgtOK.UseVisualStyleBackColor = True
        '
        'dgvManagement
        '
        Me.dgvManagement.AllowUserToAddRows = False
        Me.dgvManagement.AllowUserToDeleteRows = False
        Me.dgvManagement.AllowUserToResizeColumns = False
        Me.dgvManagement.AllowUserToResizeRows = False
        Me.dgvManagement.AutoGenerateColumns = False
        Me.dgvManagement.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvManagement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selected1, Me.DataGridViewTextBoxColumn1, Me.Format, Me.Mgmt_Percent, Me.Mgmt_Fixed, Me.Group_Id1, Me.Property_ID1, Me.mgmt_Format})
        Me.dgvManagement.DataSource = Me.PropertyBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgvManagement, "2008Prototype_Form_frmCheck.htm#frmCheck_dgvManagement")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgvManagement, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgvManagement.Location = New System.Drawing.Point(17, 69)
        Me.dgvManagement.Name = "dgvManagement"
        Me.dgvManagement.RowHeadersVisible = False
        Me.dgvManagement.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgvManagement, True)
        Me.dgvManagement.Size = New System.Drawing.Size(346, 234)
        Me.dgvManagement.TabIndex = 3
        '
        'Selected1
        '
        Me.Selected1.HeaderText = "Select"
        Me.Selected1.MinimumWidth = 40
        Me.Selected1.Name = "Selected1"
        Me.Selected1.Width = 40
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Property_Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Property"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Format
        '
        Me.Format.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Format.HeaderText = "Format"
        Me.Format.Name = "Format"
        Me.Format.Width = 64
        '
        'Mgmt_Percent
        '
        Me.Mgmt_Percent.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Mgmt_Percent.DataPropertyName = "Mgmt_Percent"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Mgmt_Percent.DefaultCellStyle = DataGridViewCellStyle23
        Me.Mgmt_Percent.HeaderText = "%"
        Me.Mgmt_Percent.Name = "Mgmt_Percent"
        Me.Mgmt_Percent.Width = 40
        '
        'Mgmt_Fixed
        '
        Me.Mgmt_Fixed.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Mgmt_Fixed.DataPropertyName = "Mgmt_Fixed"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "C2"
        DataGridViewCellStyle26.NullValue = "$0.00"
        Me.Mgmt_Fixed.DefaultCellStyle = DataGridViewCellStyle26
        Me.Mgmt_Fixed.HeaderText = "$"
        Me.Mgmt_Fixed.Name = "Mgmt_Fixed"
        Me.Mgmt_Fixed.Width = 38
        '
        'Group_Id1
        '
        Me.Group_Id1.DataPropertyName = "Group_ID"
        Me.Group_Id1.HeaderText = "Group_ID"
        Me.Group_Id1.Name = "Group_Id1"
        Me.Group_Id1.Visible = False
        '
        'Property_ID1
        '
        Me.Property_ID1.DataPropertyName = "ID"
        Me.Property_ID1.HeaderText = "Property_ID"
        Me.Property_ID1.Name = "Property_ID1"
        Me.Property_ID1.Visible = False
        '
        'mgmt_Format
        '
        Me.mgmt_Format.DataPropertyName = "mgmt_Format"
        Me.mgmt_Format.HeaderText = "mgmt_Format"
        Me.mgmt_Format.Name = "mgmt_Format"
        Me.mgmt_Format.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmCheck.htm#frmCheck_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(455, 23)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Management Payment"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "2008Prototype_Form_frmCheck.htm#frmCheck_TextBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox3.Location = New System.Drawing.Point(55, 40)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(308, 20)
        Me.TextBox3.TabIndex = 1
        '
        'VendorYTDBindingSource
        '
        Me.VendorYTDBindingSource.DataMember = "Vendor_VendorYTD"
        Me.VendorYTDBindingSource.DataSource = Me.VendorBindingSource
        '
        'VendorYTDTableAdapter
        '
        Me.VendorYTDTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'pnlProps
        '
        Me.pnlProps.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlProps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProps.Controls.Add(Me.btnPrintProps)
        Me.pnlProps.Controls.Add(Me.Label11)
        Me.pnlProps.Controls.Add(Me.lstNoPay)
        Me.pnlProps.Controls.Add(Me.ProgressBar3)
        Me.pnlProps.Controls.Add(Me.Button10)
        Me.pnlProps.Controls.Add(Me.Label10)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlProps, "2008Prototype_Form_frmCheck.htm#frmCheck_pnlManagement")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlProps, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlProps.Location = New System.Drawing.Point(-608, 52)
        Me.pnlProps.Name = "pnlProps"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlProps, True)
        Me.pnlProps.Size = New System.Drawing.Size(457, 362)
        Me.pnlProps.TabIndex = 20
        '
        'btnPrintProps
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnPrintProps, "2008Prototype_Form_frmCheck.htm#frmCheck_btnMgtOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnPrintProps, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPrintProps.Location = New System.Drawing.Point(17, 314)
        Me.btnPrintProps.Name = "btnPrintProps"
        Me.CNetHelpProvider.SetShowHelp(Me.btnPrintProps, True)
        Me.btnPrintProps.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintProps.TabIndex = 11
        Me.btnPrintProps.Text = "&Print"
        Me.btnPrintProps.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmCheck.htm#frmCheck_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(0, 23)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(455, 23)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "The following properties had no calculated Management Fee:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstNoPay
        '
        Me.lstNoPay.FormattingEnabled = True
        Me.lstNoPay.Location = New System.Drawing.Point(17, 58)
        Me.lstNoPay.Name = "lstNoPay"
        Me.lstNoPay.Size = New System.Drawing.Size(419, 238)
        Me.lstNoPay.TabIndex = 9
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar3, "2008Prototype_Form_frmCheck.htm#frmCheck_ProgressBar2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar3, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar3.Location = New System.Drawing.Point(0, 345)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar3, True)
        Me.ProgressBar3.Size = New System.Drawing.Size(455, 15)
        Me.ProgressBar3.TabIndex = 8
        '
        'Button10
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button10, "2008Prototype_Form_frmCheck.htm#frmCheck_btnMgtOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button10.Location = New System.Drawing.Point(190, 316)
        Me.Button10.Name = "Button10"
        Me.CNetHelpProvider.SetShowHelp(Me.Button10, True)
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "&OK"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmCheck.htm#frmCheck_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(455, 23)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Management Payment"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'InvoiceItemsBindingSource
        '
        Me.InvoiceItemsBindingSource.DataMember = "InvoiceItems"
        Me.InvoiceItemsBindingSource.DataSource = Me._2008dataDataSet
        '
        'InvoiceItemsTableAdapter
        '
        Me.InvoiceItemsTableAdapter.ClearBeforeFill = True
        '
        'frmCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.pnlProps)
        Me.Controls.Add(Me.pnlOwner)
        Me.Controls.Add(Me.pnlManagement)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmCheck.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheck"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Check"
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.gbBalance.ResumeLayout(False)
        Me.gbBalance.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PropertyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.RectangleShape1.ResumeLayout(False)
        Me.RectangleShape1.PerformLayout()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLAcctsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOwner.ResumeLayout(False)
        Me.pnlOwner.PerformLayout()
        CType(Me.Owner_PropertyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerPropertyfromOwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerOwnerPropertyBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerOwnerPropertyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerOwnerPropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlManagement.ResumeLayout(False)
        Me.pnlManagement.PerformLayout()
        CType(Me.dgvManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorYTDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProps.ResumeLayout(False)
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
