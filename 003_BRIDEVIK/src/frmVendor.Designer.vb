Partial Class frmVendor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Vendor_NameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim Phone_NbrLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Year_to_Date_PmtsLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Vendor_AccountLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim GLAcctLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim AgentLabel As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim CityLabel2 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Insured_ValueLabel As System.Windows.Forms.Label
        Dim Policy_Expiration_DateLabel As System.Windows.Forms.Label
        Dim Insurance_CoLabel As System.Windows.Forms.Label
        Dim Policy_NbrLabel As System.Windows.Forms.Label
        Dim Insurance_Co_PhoneLabel As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Annual_CostLabel As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendor))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.VendorBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.VendorBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.btnEmail = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.cmbShow = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.Vendor_NameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Vendor_AccountTextBox = New System.Windows.Forms.TextBox
        Me.VendorYTDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.txtfytd = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Year_to_Date_PmtsTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Business = New System.Windows.Forms.TabPage
        Me.cmbTerms = New System.Windows.Forms.ComboBox
        Me.cmbTinType = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Ledger = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Entry_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.chkType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Memo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.Insurance = New System.Windows.Forms.TabPage
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.InsuranceDataGridView = New System.Windows.Forms.DataGridView
        Me.Company = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PropertyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PolicyNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Address1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmergencyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExpirationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnnualCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorInsuranceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CityTextBox2 = New System.Windows.Forms.TextBox
        Me.InsuranceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Annual_CostTextBox = New System.Windows.Forms.TextBox
        Me.AgentTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.UsrState4 = New BRIDEVIK.usrState
        Me.UsrZip4 = New BRIDEVIK.UsrZip
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Insurance_Co_PhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Insured_ValueTextBox = New System.Windows.Forms.TextBox
        Me.Policy_NbrTextBox = New System.Windows.Forms.TextBox
        Me.Insurance_CoTextBox = New System.Windows.Forms.TextBox
        Me.Policy_Expiration_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.btnInsDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnInsAdd = New System.Windows.Forms.ToolStripButton
        Me.btnInsSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton
        Me.UserFields = New System.Windows.Forms.TabPage
        Me.UserFieldsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Notes = New System.Windows.Forms.TabPage
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Attachments = New System.Windows.Forms.TabPage
        Me.AttachmentsDataGridView = New System.Windows.Forms.DataGridView
        Me.Date_Update = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttachmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator4 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem4 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem4 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem4 = New System.Windows.Forms.ToolStripButton
        Me.btnRun = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.VendorNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.lblWarn = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.UsrState1 = New BRIDEVIK.usrState
        Me.UsrZip1 = New BRIDEVIK.UsrZip
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtPending = New System.Windows.Forms.TextBox
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.UserFieldsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UserFieldsTableAdapter
        Me.AttachmentsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.AttachmentsTableAdapter
        Me.InsuranceTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.InsuranceTableAdapter
        Me.VendorYTDTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorYTDTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Vendor_NameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        Phone_NbrLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Year_to_Date_PmtsLabel = New System.Windows.Forms.Label
        TypeLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Vendor_AccountLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        GLAcctLabel = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        AgentLabel = New System.Windows.Forms.Label
        EmailLabel1 = New System.Windows.Forms.Label
        CityLabel2 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Insured_ValueLabel = New System.Windows.Forms.Label
        Policy_Expiration_DateLabel = New System.Windows.Forms.Label
        Insurance_CoLabel = New System.Windows.Forms.Label
        Policy_NbrLabel = New System.Windows.Forms.Label
        Insurance_Co_PhoneLabel = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Annual_CostLabel = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        CType(Me.VendorBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VendorBindingNavigator.SuspendLayout()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorYTDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Business.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Ledger.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Insurance.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.InsuranceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorInsuranceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsuranceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.UserFields.SuspendLayout()
        CType(Me.UserFieldsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Notes.SuspendLayout()
        Me.Attachments.SuspendLayout()
        CType(Me.AttachmentsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator4.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Vendor_NameLabel
        '
        Vendor_NameLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Vendor_NameLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Vendor_NameLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Vendor_NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        Vendor_NameLabel.Location = New System.Drawing.Point(10, 36)
        Vendor_NameLabel.Name = "Vendor_NameLabel"
        Me.CNetHelpProvider.SetShowHelp(Vendor_NameLabel, True)
        Vendor_NameLabel.Size = New System.Drawing.Size(75, 13)
        Vendor_NameLabel.TabIndex = 1
        Vendor_NameLabel.Text = "Vendor Name:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(AddressLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_AddressLabel")
        Me.CNetHelpProvider.SetHelpNavigator(AddressLabel, System.Windows.Forms.HelpNavigator.Topic)
        AddressLabel.Location = New System.Drawing.Point(38, 60)
        AddressLabel.Name = "AddressLabel"
        Me.CNetHelpProvider.SetShowHelp(AddressLabel, True)
        AddressLabel.Size = New System.Drawing.Size(48, 13)
        AddressLabel.TabIndex = 3
        AddressLabel.Text = "Address:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(CityLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_CityLabel")
        Me.CNetHelpProvider.SetHelpNavigator(CityLabel, System.Windows.Forms.HelpNavigator.Topic)
        CityLabel.Location = New System.Drawing.Point(58, 107)
        CityLabel.Name = "CityLabel"
        Me.CNetHelpProvider.SetShowHelp(CityLabel, True)
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 9
        CityLabel.Text = "City:"
        '
        'Phone_NbrLabel
        '
        Phone_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Phone_NbrLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Phone_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Phone_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Phone_NbrLabel.Location = New System.Drawing.Point(420, 83)
        Phone_NbrLabel.Name = "Phone_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Phone_NbrLabel, True)
        Phone_NbrLabel.Size = New System.Drawing.Size(61, 13)
        Phone_NbrLabel.TabIndex = 13
        Phone_NbrLabel.Text = "Phone Nbr:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(EmailLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_EmailLabel")
        Me.CNetHelpProvider.SetHelpNavigator(EmailLabel, System.Windows.Forms.HelpNavigator.Topic)
        EmailLabel.Location = New System.Drawing.Point(260, 134)
        EmailLabel.Name = "EmailLabel"
        Me.CNetHelpProvider.SetShowHelp(EmailLabel, True)
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 25
        EmailLabel.Text = "Email:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label2, "2008Prototype_Form_frmVendor.htm#frmVendor_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Label2, System.Windows.Forms.HelpNavigator.Topic)
        Label2.Location = New System.Drawing.Point(517, 135)
        Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Label2, True)
        Label2.Size = New System.Drawing.Size(49, 13)
        Label2.TabIndex = 29
        Label2.Text = "Website:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label3, "2008Prototype_Form_frmVendor.htm#frmVendor_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Label3, System.Windows.Forms.HelpNavigator.Topic)
        Label3.Location = New System.Drawing.Point(634, 111)
        Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Label3, True)
        Label3.Size = New System.Drawing.Size(27, 13)
        Label3.TabIndex = 31
        Label3.Text = "Fax:"
        AddHandler Label3.Click, AddressOf Me.Label3_Click
        '
        'Label5
        '
        Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label5, "2008Prototype_Form_frmVendor.htm#frmVendor_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Label5, System.Windows.Forms.HelpNavigator.Topic)
        Label5.Location = New System.Drawing.Point(38, 134)
        Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Label5, True)
        Label5.Size = New System.Drawing.Size(47, 13)
        Label5.TabIndex = 36
        Label5.Text = "Contact:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label6, "2008Prototype_Form_frmVendor.htm#frmVendor_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Label6, System.Windows.Forms.HelpNavigator.Topic)
        Label6.Location = New System.Drawing.Point(615, 87)
        Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Label6, True)
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 38
        Label6.Text = "Cell Nbr:"
        '
        'Year_to_Date_PmtsLabel
        '
        Year_to_Date_PmtsLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Year_to_Date_PmtsLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Year_to_Date_PmtsLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Year_to_Date_PmtsLabel, System.Windows.Forms.HelpNavigator.Topic)
        Year_to_Date_PmtsLabel.Location = New System.Drawing.Point(8, 22)
        Year_to_Date_PmtsLabel.Name = "Year_to_Date_PmtsLabel"
        Me.CNetHelpProvider.SetShowHelp(Year_to_Date_PmtsLabel, True)
        Year_to_Date_PmtsLabel.Size = New System.Drawing.Size(116, 13)
        Year_to_Date_PmtsLabel.TabIndex = 17
        Year_to_Date_PmtsLabel.Text = "Calendar YTD Amount:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(TypeLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_TypeLabel")
        Me.CNetHelpProvider.SetHelpNavigator(TypeLabel, System.Windows.Forms.HelpNavigator.Topic)
        TypeLabel.Location = New System.Drawing.Point(34, 86)
        TypeLabel.Name = "TypeLabel"
        Me.CNetHelpProvider.SetShowHelp(TypeLabel, True)
        TypeLabel.Size = New System.Drawing.Size(79, 13)
        TypeLabel.TabIndex = 19
        TypeLabel.Text = "Business Type:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(DescriptionLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_DescriptionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(DescriptionLabel, System.Windows.Forms.HelpNavigator.Topic)
        DescriptionLabel.Location = New System.Drawing.Point(415, 24)
        DescriptionLabel.Name = "DescriptionLabel"
        Me.CNetHelpProvider.SetShowHelp(DescriptionLabel, True)
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 21
        DescriptionLabel.Text = "Description:"
        AddHandler DescriptionLabel.Click, AddressOf Me.DescriptionLabel_Click
        '
        'Vendor_AccountLabel
        '
        Vendor_AccountLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Vendor_AccountLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Vendor_AccountLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Vendor_AccountLabel, System.Windows.Forms.HelpNavigator.Topic)
        Vendor_AccountLabel.Location = New System.Drawing.Point(26, 114)
        Vendor_AccountLabel.Name = "Vendor_AccountLabel"
        Me.CNetHelpProvider.SetShowHelp(Vendor_AccountLabel, True)
        Vendor_AccountLabel.Size = New System.Drawing.Size(87, 13)
        Vendor_AccountLabel.TabIndex = 23
        Vendor_AccountLabel.Text = "Vendor Account:"
        AddHandler Vendor_AccountLabel.Click, AddressOf Me.Vendor_AccountLabel_Click
        '
        'Label4
        '
        Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label4, "2008Prototype_Form_frmVendor.htm#frmVendor_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Label4, System.Windows.Forms.HelpNavigator.Topic)
        Label4.Location = New System.Drawing.Point(403, 114)
        Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Label4, True)
        Label4.Size = New System.Drawing.Size(73, 13)
        Label4.TabIndex = 33
        Label4.Text = "EFT Account:"
        AddHandler Label4.Click, AddressOf Me.Label4_Click
        '
        'Label1
        '
        Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label1, "2008Prototype_Form_frmVendor.htm#frmVendor_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Label1, System.Windows.Forms.HelpNavigator.Topic)
        Label1.Location = New System.Drawing.Point(20, 46)
        Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Label1, True)
        Label1.Size = New System.Drawing.Size(101, 13)
        Label1.TabIndex = 27
        Label1.Text = "Fiscal YTD Amount:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label7, "2008Prototype_Form_frmVendor.htm#frmVendor_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Label7, System.Windows.Forms.HelpNavigator.Topic)
        Label7.Location = New System.Drawing.Point(66, 167)
        Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Label7, True)
        Label7.Size = New System.Drawing.Size(47, 13)
        Label7.TabIndex = 35
        Label7.Text = "Industry:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label8, "2008Prototype_Form_frmVendor.htm#frmVendor_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Label8, System.Windows.Forms.HelpNavigator.Topic)
        Label8.Location = New System.Drawing.Point(419, 164)
        Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Label8, True)
        Label8.Size = New System.Drawing.Size(55, 13)
        Label8.TabIndex = 37
        Label8.Text = "SIC Code:"
        '
        'GLAcctLabel
        '
        GLAcctLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(GLAcctLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_GLAcctLabel")
        Me.CNetHelpProvider.SetHelpNavigator(GLAcctLabel, System.Windows.Forms.HelpNavigator.Topic)
        GLAcctLabel.Location = New System.Drawing.Point(21, 23)
        GLAcctLabel.Name = "GLAcctLabel"
        Me.CNetHelpProvider.SetShowHelp(GLAcctLabel, True)
        GLAcctLabel.Size = New System.Drawing.Size(131, 13)
        GLAcctLabel.TabIndex = 111
        GLAcctLabel.Text = "Default Expense Account:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label10, "2008Prototype_Form_frmVendor.htm#frmVendor_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Label10, System.Windows.Forms.HelpNavigator.Topic)
        Label10.Location = New System.Drawing.Point(3, 2)
        Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Label10, True)
        Label10.Size = New System.Drawing.Size(83, 13)
        Label10.TabIndex = 29
        Label10.Text = "Total Displayed:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label18, "2008Prototype_Form_frmVendor.htm#frmVendor_Label18")
        Me.CNetHelpProvider.SetHelpNavigator(Label18, System.Windows.Forms.HelpNavigator.Topic)
        Label18.Location = New System.Drawing.Point(225, 27)
        Label18.Name = "Label18"
        Me.CNetHelpProvider.SetShowHelp(Label18, True)
        Label18.Size = New System.Drawing.Size(100, 13)
        Label18.TabIndex = 29
        Label18.Text = "Pending/Unposted:"
        '
        'AgentLabel
        '
        AgentLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(AgentLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_AgentLabel")
        Me.CNetHelpProvider.SetHelpNavigator(AgentLabel, System.Windows.Forms.HelpNavigator.Topic)
        AgentLabel.Location = New System.Drawing.Point(220, 135)
        AgentLabel.Name = "AgentLabel"
        Me.CNetHelpProvider.SetShowHelp(AgentLabel, True)
        AgentLabel.Size = New System.Drawing.Size(38, 13)
        AgentLabel.TabIndex = 79
        AgentLabel.Text = "Agent:"
        '
        'EmailLabel1
        '
        EmailLabel1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(EmailLabel1, "2008Prototype_Form_frmVendor.htm#frmVendor_EmailLabel1")
        Me.CNetHelpProvider.SetHelpNavigator(EmailLabel1, System.Windows.Forms.HelpNavigator.Topic)
        EmailLabel1.Location = New System.Drawing.Point(223, 158)
        EmailLabel1.Name = "EmailLabel1"
        Me.CNetHelpProvider.SetShowHelp(EmailLabel1, True)
        EmailLabel1.Size = New System.Drawing.Size(35, 13)
        EmailLabel1.TabIndex = 77
        EmailLabel1.Text = "Email:"
        '
        'CityLabel2
        '
        CityLabel2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(CityLabel2, "2008Prototype_Form_frmVendor.htm#frmVendor_CityLabel2")
        Me.CNetHelpProvider.SetHelpNavigator(CityLabel2, System.Windows.Forms.HelpNavigator.Topic)
        CityLabel2.Location = New System.Drawing.Point(55, 111)
        CityLabel2.Name = "CityLabel2"
        Me.CNetHelpProvider.SetShowHelp(CityLabel2, True)
        CityLabel2.Size = New System.Drawing.Size(27, 13)
        CityLabel2.TabIndex = 73
        CityLabel2.Text = "City:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label12, "2008Prototype_Form_frmVendor.htm#frmVendor_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Label12, System.Windows.Forms.HelpNavigator.Topic)
        Label12.Location = New System.Drawing.Point(34, 56)
        Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Label12, True)
        Label12.Size = New System.Drawing.Size(48, 13)
        Label12.TabIndex = 70
        Label12.Text = "Address:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label15, "2008Prototype_Form_frmVendor.htm#frmVendor_Label15")
        Me.CNetHelpProvider.SetHelpNavigator(Label15, System.Windows.Forms.HelpNavigator.Topic)
        Label15.Location = New System.Drawing.Point(391, 179)
        Label15.Name = "Label15"
        Me.CNetHelpProvider.SetShowHelp(Label15, True)
        Label15.Size = New System.Drawing.Size(40, 13)
        Label15.TabIndex = 69
        Label15.Text = "Claims:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label13, "2008Prototype_Form_frmVendor.htm#frmVendor_Label13")
        Me.CNetHelpProvider.SetHelpNavigator(Label13, System.Windows.Forms.HelpNavigator.Topic)
        Label13.Location = New System.Drawing.Point(232, 180)
        Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Label13, True)
        Label13.Size = New System.Drawing.Size(27, 13)
        Label13.TabIndex = 67
        Label13.Text = "Fax:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CNetHelpProvider.SetHelpKeyword(Label14, "2008Prototype_Form_frmVendor.htm#frmVendor_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Label14, System.Windows.Forms.HelpNavigator.Topic)
        Label14.Location = New System.Drawing.Point(308, -31)
        Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Label14, True)
        Label14.Size = New System.Drawing.Size(84, 13)
        Label14.TabIndex = 66
        Label14.Text = "Insurance Type:"
        '
        'Insured_ValueLabel
        '
        Insured_ValueLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Insured_ValueLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Insured_ValueLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Insured_ValueLabel, System.Windows.Forms.HelpNavigator.Topic)
        Insured_ValueLabel.Location = New System.Drawing.Point(12, 158)
        Insured_ValueLabel.Name = "Insured_ValueLabel"
        Me.CNetHelpProvider.SetShowHelp(Insured_ValueLabel, True)
        Insured_ValueLabel.Size = New System.Drawing.Size(75, 13)
        Insured_ValueLabel.TabIndex = 61
        Insured_ValueLabel.Text = "Insured Value:"
        '
        'Policy_Expiration_DateLabel
        '
        Policy_Expiration_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Policy_Expiration_DateLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Policy_Expiration_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Policy_Expiration_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Policy_Expiration_DateLabel.Location = New System.Drawing.Point(5, 135)
        Policy_Expiration_DateLabel.Name = "Policy_Expiration_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Policy_Expiration_DateLabel, True)
        Policy_Expiration_DateLabel.Size = New System.Drawing.Size(82, 13)
        Policy_Expiration_DateLabel.TabIndex = 59
        Policy_Expiration_DateLabel.Text = "Expiration Date:"
        '
        'Insurance_CoLabel
        '
        Insurance_CoLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Insurance_CoLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Insurance_CoLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Insurance_CoLabel, System.Windows.Forms.HelpNavigator.Topic)
        Insurance_CoLabel.Location = New System.Drawing.Point(33, 31)
        Insurance_CoLabel.Name = "Insurance_CoLabel"
        Me.CNetHelpProvider.SetShowHelp(Insurance_CoLabel, True)
        Insurance_CoLabel.Size = New System.Drawing.Size(54, 13)
        Insurance_CoLabel.TabIndex = 54
        Insurance_CoLabel.Text = "Company:"
        '
        'Policy_NbrLabel
        '
        Policy_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Policy_NbrLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Policy_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Policy_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Policy_NbrLabel.Location = New System.Drawing.Point(334, 31)
        Policy_NbrLabel.Name = "Policy_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Policy_NbrLabel, True)
        Policy_NbrLabel.Size = New System.Drawing.Size(58, 13)
        Policy_NbrLabel.TabIndex = 57
        Policy_NbrLabel.Text = "Policy Nbr:"
        '
        'Insurance_Co_PhoneLabel
        '
        Insurance_Co_PhoneLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Insurance_Co_PhoneLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Insurance_Co_PhoneLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Insurance_Co_PhoneLabel, System.Windows.Forms.HelpNavigator.Topic)
        Insurance_Co_PhoneLabel.Location = New System.Drawing.Point(26, 180)
        Insurance_Co_PhoneLabel.Name = "Insurance_Co_PhoneLabel"
        Me.CNetHelpProvider.SetShowHelp(Insurance_Co_PhoneLabel, True)
        Insurance_Co_PhoneLabel.Size = New System.Drawing.Size(61, 13)
        Insurance_Co_PhoneLabel.TabIndex = 56
        Insurance_Co_PhoneLabel.Text = "Telephone:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CNetHelpProvider.SetHelpKeyword(Label16, "2008Prototype_Form_frmVendor.htm#frmVendor_Label16")
        Me.CNetHelpProvider.SetHelpNavigator(Label16, System.Windows.Forms.HelpNavigator.Topic)
        Label16.Location = New System.Drawing.Point(356, 6)
        Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Label16, True)
        Label16.Size = New System.Drawing.Size(34, 13)
        Label16.TabIndex = 85
        Label16.Text = "Type:"
        '
        'Annual_CostLabel
        '
        Annual_CostLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Annual_CostLabel, "2008Prototype_Form_frmVendor.htm#frmVendor_Annual_CostLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Annual_CostLabel, System.Windows.Forms.HelpNavigator.Topic)
        Annual_CostLabel.Location = New System.Drawing.Point(413, 158)
        Annual_CostLabel.Name = "Annual_CostLabel"
        Me.CNetHelpProvider.SetShowHelp(Annual_CostLabel, True)
        Annual_CostLabel.Size = New System.Drawing.Size(67, 13)
        Annual_CostLabel.TabIndex = 85
        Annual_CostLabel.Text = "Annual Cost:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label19, "2008Prototype_Form_frmVendor.htm#frmVendor_TypeLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Label19, System.Windows.Forms.HelpNavigator.Topic)
        Label19.Location = New System.Drawing.Point(74, 139)
        Label19.Name = "Label19"
        Me.CNetHelpProvider.SetShowHelp(Label19, True)
        Label19.Size = New System.Drawing.Size(39, 13)
        Label19.TabIndex = 321
        Label19.Text = "Terms:"
        AddHandler Label19.Click, AddressOf Me.Label19_Click
        '
        'VendorBindingNavigator
        '
        Me.VendorBindingNavigator.AddNewItem = Nothing
        Me.VendorBindingNavigator.BindingSource = Me.VendorBindingSource
        Me.VendorBindingNavigator.CountItem = Nothing
        Me.VendorBindingNavigator.DeleteItem = Nothing
        Me.VendorBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.VendorBindingNavigator, "2008Prototype_Form_frmVendor.htm#frmVendor_VendorBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.VendorBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.VendorBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.btnCancel, Me.BindingNavigatorDeleteItem, Me.VendorBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.ToolStripButton3, Me.btnEmail, Me.ToolStripButton2, Me.ToolStripLabel1, Me.cmbShow, Me.ToolStripLabel2, Me.ToolStripTextBox1})
        Me.VendorBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VendorBindingNavigator.MoveFirstItem = Nothing
        Me.VendorBindingNavigator.MoveLastItem = Nothing
        Me.VendorBindingNavigator.MoveNextItem = Nothing
        Me.VendorBindingNavigator.MovePreviousItem = Nothing
        Me.VendorBindingNavigator.Name = "VendorBindingNavigator"
        Me.VendorBindingNavigator.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.VendorBindingNavigator, True)
        Me.VendorBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.VendorBindingNavigator.TabIndex = 0
        Me.VendorBindingNavigator.Text = "BindingNavigator1"
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "New"
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = CType(ComponentResourceManager1.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(23, 22)
        Me.btnCancel.Text = "Cancel"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'VendorBindingNavigatorSaveItem
        '
        Me.VendorBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VendorBindingNavigatorSaveItem.Image = CType(ComponentResourceManager1.GetObject("VendorBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VendorBindingNavigatorSaveItem.Name = "VendorBindingNavigatorSaveItem"
        Me.VendorBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VendorBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Reports"
        '
        'btnEmail
        '
        Me.btnEmail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEmail.Image = CType(ComponentResourceManager1.GetObject("btnEmail.Image"), System.Drawing.Image)
        Me.btnEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(23, 22)
        Me.btnEmail.Text = "Email"
        Me.btnEmail.ToolTipText = "Send Email"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Print Label"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "Show:"
        '
        'cmbShow
        '
        Me.cmbShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShow.Items.AddRange(New Object() {"Global", "All for this  Checkbook/Property ", "Only for this Checkbook/Property", "Inactive Vendors"})
        Me.cmbShow.Name = "cmbShow"
        Me.cmbShow.Size = New System.Drawing.Size(200, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripLabel2.Text = "Search for:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 25)
        '
        'Vendor_NameTextBox
        '
        Me.Vendor_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Vendor_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_NameTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Vendor_NameTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_NameTextBox.Location = New System.Drawing.Point(88, 33)
        Me.Vendor_NameTextBox.MaxLength = 60
        Me.Vendor_NameTextBox.Name = "Vendor_NameTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_NameTextBox, True)
        Me.Vendor_NameTextBox.Size = New System.Drawing.Size(319, 20)
        Me.Vendor_NameTextBox.TabIndex = 1
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Address", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.AddressTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_AddressTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.AddressTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.AddressTextBox.Location = New System.Drawing.Point(88, 57)
        Me.AddressTextBox.MaxLength = 120
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.AddressTextBox, True)
        Me.AddressTextBox.Size = New System.Drawing.Size(319, 20)
        Me.AddressTextBox.TabIndex = 2
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Address2", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Address2TextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Address2TextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Address2TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address2TextBox.Location = New System.Drawing.Point(88, 80)
        Me.Address2TextBox.MaxLength = 120
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Address2TextBox, True)
        Me.Address2TextBox.Size = New System.Drawing.Size(319, 20)
        Me.Address2TextBox.TabIndex = 3
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "City", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CityTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_CityTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CityTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CityTextBox.Location = New System.Drawing.Point(88, 103)
        Me.CityTextBox.MaxLength = 80
        Me.CityTextBox.Name = "CityTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.CityTextBox, True)
        Me.CityTextBox.Size = New System.Drawing.Size(124, 20)
        Me.CityTextBox.TabIndex = 4
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Email", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.EmailTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_EmailTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.EmailTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.EmailTextBox.Location = New System.Drawing.Point(298, 131)
        Me.EmailTextBox.MaxLength = 120
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.EmailTextBox, True)
        Me.EmailTextBox.Size = New System.Drawing.Size(183, 20)
        Me.EmailTextBox.TabIndex = 11
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "URL", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox2.Location = New System.Drawing.Point(568, 131)
        Me.TextBox2.MaxLength = 120
        Me.TextBox2.Name = "TextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(180, 20)
        Me.TextBox2.TabIndex = 12
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Contact", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox5, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox5, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox5.Location = New System.Drawing.Point(88, 131)
        Me.TextBox5.MaxLength = 120
        Me.TextBox5.Name = "TextBox5"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox5, True)
        Me.TextBox5.Size = New System.Drawing.Size(166, 20)
        Me.TextBox5.TabIndex = 10
        '
        'Vendor_AccountTextBox
        '
        Me.Vendor_AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorYTDBindingSource, "Vendor_Account", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_AccountTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Vendor_AccountTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_AccountTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_AccountTextBox.Location = New System.Drawing.Point(117, 110)
        Me.Vendor_AccountTextBox.Name = "Vendor_AccountTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_AccountTextBox, True)
        Me.Vendor_AccountTextBox.Size = New System.Drawing.Size(133, 20)
        Me.Vendor_AccountTextBox.TabIndex = 17
        '
        'VendorYTDBindingSource
        '
        Me.VendorYTDBindingSource.DataMember = "Vendor_VendorYTD"
        Me.VendorYTDBindingSource.DataSource = Me.VendorBindingSource
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorYTDBindingSource, "EFT_Account", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox4, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox4.Location = New System.Drawing.Point(480, 110)
        Me.TextBox4.Name = "TextBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox4, True)
        Me.TextBox4.Size = New System.Drawing.Size(125, 20)
        Me.TextBox4.TabIndex = 18
        '
        'txtfytd
        '
        Me.txtfytd.BackColor = System.Drawing.SystemColors.Control
        Me.txtfytd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorYTDBindingSource, "Fiscal_YTD_Pmts", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtfytd, "2008Prototype_Form_frmVendor.htm#frmVendor_txtfytd")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtfytd, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtfytd.Location = New System.Drawing.Point(124, 43)
        Me.txtfytd.Name = "txtfytd"
        Me.txtfytd.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtfytd, True)
        Me.txtfytd.Size = New System.Drawing.Size(85, 20)
        Me.txtfytd.TabIndex = 28
        Me.txtfytd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Industry", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox7, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox7, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox7.Location = New System.Drawing.Point(117, 163)
        Me.TextBox7.Name = "TextBox7"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox7, True)
        Me.TextBox7.Size = New System.Drawing.Size(133, 20)
        Me.TextBox7.TabIndex = 319
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "SIC_Code", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox8, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox8, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox8.Location = New System.Drawing.Point(480, 160)
        Me.TextBox8.Name = "TextBox8"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox8, True)
        Me.TextBox8.Size = New System.Drawing.Size(125, 20)
        Me.TextBox8.TabIndex = 20
        '
        'Year_to_Date_PmtsTextBox
        '
        Me.Year_to_Date_PmtsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Year_to_Date_PmtsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorYTDBindingSource, "Calendar_YTD_Pmts", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Year_to_Date_PmtsTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Year_to_Date_PmtsTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Year_to_Date_PmtsTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Year_to_Date_PmtsTextBox.Location = New System.Drawing.Point(124, 18)
        Me.Year_to_Date_PmtsTextBox.Name = "Year_to_Date_PmtsTextBox"
        Me.Year_to_Date_PmtsTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Year_to_Date_PmtsTextBox, True)
        Me.Year_to_Date_PmtsTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Year_to_Date_PmtsTextBox.TabIndex = 18
        Me.Year_to_Date_PmtsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "TIN_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MaskedTextBox1, "2008Prototype_Form_frmVendor.htm#frmVendor_MaskedTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MaskedTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaskedTextBox1.Location = New System.Drawing.Point(481, 83)
        Me.MaskedTextBox1.Mask = "000-00-0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.MaskedTextBox1, True)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(79, 20)
        Me.MaskedTextBox1.TabIndex = 112
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Cell_nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MaskedTextBox3, "2008Prototype_Form_frmVendor.htm#frmVendor_MaskedTextBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MaskedTextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaskedTextBox3.Location = New System.Drawing.Point(664, 83)
        Me.MaskedTextBox3.Mask = "(999) 000-0000 "
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.MaskedTextBox3, True)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(84, 20)
        Me.MaskedTextBox3.TabIndex = 8
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Phone_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MaskedTextBox2, "2008Prototype_Form_frmVendor.htm#frmVendor_MaskedTextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MaskedTextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaskedTextBox2.Location = New System.Drawing.Point(484, 80)
        Me.MaskedTextBox2.Mask = "(999) 000-0000 X0000"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.MaskedTextBox2, True)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(108, 20)
        Me.MaskedTextBox2.TabIndex = 7
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Fax_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MaskedTextBox4, "2008Prototype_Form_frmVendor.htm#frmVendor_MaskedTextBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MaskedTextBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaskedTextBox4.Location = New System.Drawing.Point(663, 108)
        Me.MaskedTextBox4.Mask = "(999) 000-0000 "
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.MaskedTextBox4, True)
        Me.MaskedTextBox4.Size = New System.Drawing.Size(85, 20)
        Me.MaskedTextBox4.TabIndex = 9
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbType, "2008Prototype_Form_frmVendor.htm#frmVendor_cmbType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbType, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbType.Items.AddRange(New Object() {"D/B/A", "Corporation", "Individual", "Other"})
        Me.cmbType.Location = New System.Drawing.Point(117, 83)
        Me.cmbType.Name = "cmbType"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbType, True)
        Me.cmbType.Size = New System.Drawing.Size(133, 21)
        Me.cmbType.TabIndex = 15
        '
        'TextBox1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(94, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 30
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Business)
        Me.TabControl1.Controls.Add(Me.Ledger)
        Me.TabControl1.Controls.Add(Me.Insurance)
        Me.TabControl1.Controls.Add(Me.UserFields)
        Me.TabControl1.Controls.Add(Me.Notes)
        Me.TabControl1.Controls.Add(Me.Attachments)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TabControl1, "2008Prototype_Form_frmVendor.htm#frmVendor_TabControl1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TabControl1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.CNetHelpProvider.SetShowHelp(Me.TabControl1, True)
        Me.TabControl1.Size = New System.Drawing.Size(766, 273)
        Me.TabControl1.TabIndex = 111
        '
        'Business
        '
        Me.Business.Controls.Add(Me.cmbTerms)
        Me.Business.Controls.Add(Label19)
        Me.Business.Controls.Add(Me.cmbTinType)
        Me.Business.Controls.Add(Me.GroupBox1)
        Me.Business.Controls.Add(Label8)
        Me.Business.Controls.Add(Me.cmbType)
        Me.Business.Controls.Add(Me.TextBox8)
        Me.Business.Controls.Add(Label7)
        Me.Business.Controls.Add(Me.Vendor_AccountTextBox)
        Me.Business.Controls.Add(Me.TextBox7)
        Me.Business.Controls.Add(Me.MaskedTextBox1)
        Me.Business.Controls.Add(Label4)
        Me.Business.Controls.Add(TypeLabel)
        Me.Business.Controls.Add(Me.TextBox4)
        Me.Business.Controls.Add(Vendor_AccountLabel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Business, "2008Prototype_Form_frmVendor.htm#frmVendor_Business_0")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Business, System.Windows.Forms.HelpNavigator.Topic)
        Me.Business.Location = New System.Drawing.Point(4, 22)
        Me.Business.Name = "Business"
        Me.Business.Padding = New System.Windows.Forms.Padding(3)
        Me.CNetHelpProvider.SetShowHelp(Me.Business, True)
        Me.Business.Size = New System.Drawing.Size(758, 247)
        Me.Business.TabIndex = 0
        Me.Business.Text = "Business Information"
        Me.Business.UseVisualStyleBackColor = True
        '
        'cmbTerms
        '
        Me.cmbTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTerms.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbTerms, "2008Prototype_Form_frmVendor.htm#frmVendor_cmbType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbTerms, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbTerms.Items.AddRange(New Object() {"1% Net 30", "2% Net 30", "Due on Receipt", "Net 15", "Net 30", "Net 60", "Other"})
        Me.cmbTerms.Location = New System.Drawing.Point(117, 136)
        Me.cmbTerms.Name = "cmbTerms"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbTerms, True)
        Me.cmbTerms.Size = New System.Drawing.Size(133, 21)
        Me.cmbTerms.TabIndex = 320
        '
        'cmbTinType
        '
        Me.cmbTinType.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbTinType, "2008Prototype_Form_frmVendor.htm#frmVendor_cmbTinType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbTinType, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbTinType.Items.AddRange(New Object() {"Soc Sec Nbr:", "Tax ID Nbr:"})
        Me.cmbTinType.Location = New System.Drawing.Point(375, 82)
        Me.cmbTinType.Name = "cmbTinType"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbTinType, True)
        Me.cmbTinType.Size = New System.Drawing.Size(101, 21)
        Me.cmbTinType.Sorted = True
        Me.cmbTinType.TabIndex = 16
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UsrAcct1)
        Me.GroupBox1.Controls.Add(GLAcctLabel)
        Me.GroupBox1.Controls.Add(Me.DescriptionTextBox)
        Me.GroupBox1.Controls.Add(DescriptionLabel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "2008Prototype_Form_frmVendor.htm#frmVendor_GroupBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(752, 60)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Accounting Defaults"
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.VendorYTDBindingSource, "GLAccount", True))
        Me.UsrAcct1.Enable = True
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmVendor.htm#frmVendor_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(158, 20)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(209, 21)
        Me.UsrAcct1.TabIndex = 13
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorYTDBindingSource, "Description", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_DescriptionTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(478, 20)
        Me.DescriptionTextBox.MaxLength = 60
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(263, 20)
        Me.DescriptionTextBox.TabIndex = 14
        '
        'Ledger
        '
        Me.Ledger.AutoScroll = True
        Me.Ledger.Controls.Add(Me.SplitContainer3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Ledger, "2008Prototype_Form_frmVendor.htm#frmVendor_Ledger_1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Ledger, System.Windows.Forms.HelpNavigator.Topic)
        Me.Ledger.Location = New System.Drawing.Point(4, 22)
        Me.Ledger.Name = "Ledger"
        Me.Ledger.Padding = New System.Windows.Forms.Padding(3)
        Me.CNetHelpProvider.SetShowHelp(Me.Ledger, True)
        Me.Ledger.Size = New System.Drawing.Size(758, 247)
        Me.Ledger.TabIndex = 1
        Me.Ledger.Text = "Vendor Ledger"
        Me.Ledger.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3, "2008Prototype_Form_frmVendor.htm#frmVendor_SplitContainer3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.AutoScroll = True
        Me.SplitContainer3.Panel1.Controls.Add(Me.ChecksDataGridView)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ToolStrip1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel1, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel1, True)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer3.Panel2.Controls.Add(Label10)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel2, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3, True)
        Me.SplitContainer3.Size = New System.Drawing.Size(752, 241)
        Me.SplitContainer3.SplitterDistance = 210
        Me.SplitContainer3.TabIndex = 111
        '
        'ChecksDataGridView
        '
        Me.ChecksDataGridView.AllowUserToAddRows = False
        Me.ChecksDataGridView.AllowUserToDeleteRows = False
        Me.ChecksDataGridView.AllowUserToResizeColumns = False
        Me.ChecksDataGridView.AllowUserToResizeRows = False
        Me.ChecksDataGridView.AutoGenerateColumns = False
        Me.ChecksDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ChecksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.Entry_Date, Me.DataGridViewTextBoxColumn16, Me.chkType, Me.Status, Me.DataGridViewTextBoxColumn17, Me.Memo, Me.colType, Me.PostStatus})
        Me.ChecksDataGridView.DataSource = Me.ChecksBindingSource
        Me.ChecksDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.ChecksDataGridView, "2008Prototype_Form_frmVendor.htm#frmVendor_ChecksDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ChecksDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ChecksDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        Me.ChecksDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.ChecksDataGridView, True)
        Me.ChecksDataGridView.Size = New System.Drawing.Size(752, 185)
        Me.ChecksDataGridView.TabIndex = 21
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Post_date"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn7.HeaderText = "Post Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 79
        '
        'Entry_Date
        '
        Me.Entry_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Entry_Date.DataPropertyName = "Entry_Date"
        DataGridViewCellStyle9.Format = "d"
        Me.Entry_Date.DefaultCellStyle = DataGridViewCellStyle9
        Me.Entry_Date.HeaderText = "Entry Date"
        Me.Entry_Date.Name = "Entry_Date"
        Me.Entry_Date.Width = 82
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Check Nbr"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 83
        '
        'chkType
        '
        Me.chkType.HeaderText = "Type"
        Me.chkType.Name = "chkType"
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.Width = 62
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c2"
        DataGridViewCellStyle10.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn17.HeaderText = "Check Amt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 84
        '
        'Memo
        '
        Me.Memo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Memo.DataPropertyName = "Memo"
        Me.Memo.HeaderText = "Memo"
        Me.Memo.Name = "Memo"
        '
        'colType
        '
        Me.colType.DataPropertyName = "Type"
        Me.colType.HeaderText = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = False
        '
        'PostStatus
        '
        Me.PostStatus.DataPropertyName = "PostStatus"
        Me.PostStatus.HeaderText = "PostStatus"
        Me.PostStatus.Name = "PostStatus"
        Me.PostStatus.Visible = False
        '
        'ChecksBindingSource
        '
        Me.ChecksBindingSource.DataMember = "Checks"
        Me.ChecksBindingSource.DataSource = Me._2008dataDataSet
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmVendor.htm#frmVendor_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripComboBox2, Me.ToolStripLabel3, Me.ToolStripComboBox1, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(752, 25)
        Me.ToolStrip1.TabIndex = 111
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripLabel4.Text = "For Checkbook:"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripLabel3.Text = "Display:"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Current Calendar Year", "Current Fiscal Year", "Custom Dates", "Last Calendar Year", "Last Fiscal Year", "Pending/Unposted"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(140, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Print Card"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton4.ToolTipText = "Print Ledger Card"
        '
        'Insurance
        '
        Me.Insurance.AutoScroll = True
        Me.Insurance.Controls.Add(Me.SplitContainer4)
        Me.Insurance.Controls.Add(Me.BindingNavigator1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Insurance, "2008Prototype_Form_frmVendor.htm#frmVendor_Insurance_2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Insurance, System.Windows.Forms.HelpNavigator.Topic)
        Me.Insurance.Location = New System.Drawing.Point(4, 22)
        Me.Insurance.Name = "Insurance"
        Me.Insurance.Padding = New System.Windows.Forms.Padding(3)
        Me.CNetHelpProvider.SetShowHelp(Me.Insurance, True)
        Me.Insurance.Size = New System.Drawing.Size(758, 247)
        Me.Insurance.TabIndex = 5
        Me.Insurance.Text = "Insurance"
        Me.Insurance.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4, "2008Prototype_Form_frmVendor.htm#frmVendor_SplitContainer4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 28)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.AutoScroll = True
        Me.SplitContainer4.Panel1.Controls.Add(Me.InsuranceDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel1, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel1, True)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.AutoScroll = True
        Me.SplitContainer4.Panel2.Controls.Add(Me.CityTextBox2)
        Me.SplitContainer4.Panel2.Controls.Add(Annual_CostLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Annual_CostTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Label16)
        Me.SplitContainer4.Panel2.Controls.Add(AgentLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.AgentTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(EmailLabel1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.EmailTextBox1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UsrState4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UsrZip4)
        Me.SplitContainer4.Panel2.Controls.Add(CityLabel2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Address1TextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Label12)
        Me.SplitContainer4.Panel2.Controls.Add(Me.TextBox6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.MaskedTextBox7)
        Me.SplitContainer4.Panel2.Controls.Add(Label15)
        Me.SplitContainer4.Panel2.Controls.Add(Me.MaskedTextBox6)
        Me.SplitContainer4.Panel2.Controls.Add(Label13)
        Me.SplitContainer4.Panel2.Controls.Add(Label14)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ComboBox2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Insurance_Co_PhoneTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Insured_ValueLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Insured_ValueTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Policy_NbrTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Policy_Expiration_DateLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Insurance_CoTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Policy_Expiration_DateDateTimePicker)
        Me.SplitContainer4.Panel2.Controls.Add(Insurance_CoLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Policy_NbrLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Insurance_Co_PhoneLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label11)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel2, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4, True)
        Me.SplitContainer4.Size = New System.Drawing.Size(752, 216)
        Me.SplitContainer4.SplitterDistance = 190
        Me.SplitContainer4.TabIndex = 0
        '
        'InsuranceDataGridView
        '
        Me.InsuranceDataGridView.AllowUserToAddRows = False
        Me.InsuranceDataGridView.AllowUserToDeleteRows = False
        Me.InsuranceDataGridView.AllowUserToResizeColumns = False
        Me.InsuranceDataGridView.AllowUserToResizeRows = False
        Me.InsuranceDataGridView.AutoGenerateColumns = False
        Me.InsuranceDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InsuranceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Company, Me.Type, Me.IdDataGridViewTextBoxColumn, Me.GroupIDDataGridViewTextBoxColumn, Me.PropertyIDDataGridViewTextBoxColumn, Me.VendorIDDataGridViewTextBoxColumn, Me.PolicyNumberDataGridViewTextBoxColumn, Me.CompanyDataGridViewTextBoxColumn, Me.ContactDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.Address1DataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.EmergencyDataGridViewTextBoxColumn, Me.AgentDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.ExpirationDataGridViewTextBoxColumn, Me.AnnualCostDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn, Me.TypeCol})
        Me.InsuranceDataGridView.DataSource = Me.InsuranceBindingSource
        Me.InsuranceDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.InsuranceDataGridView, "2008Prototype_Form_frmVendor.htm#frmVendor_InsuranceDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.InsuranceDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.InsuranceDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.InsuranceDataGridView.Name = "InsuranceDataGridView"
        Me.InsuranceDataGridView.RowHeadersVisible = False
        Me.InsuranceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.InsuranceDataGridView, True)
        Me.InsuranceDataGridView.Size = New System.Drawing.Size(190, 216)
        Me.InsuranceDataGridView.TabIndex = 1
        '
        'Company
        '
        Me.Company.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Company.DataPropertyName = "Company"
        Me.Company.HeaderText = "Company"
        Me.Company.Name = "Company"
        '
        'Type
        '
        Me.Type.DataPropertyName = "Type"
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'GroupIDDataGridViewTextBoxColumn
        '
        Me.GroupIDDataGridViewTextBoxColumn.DataPropertyName = "Group_ID"
        Me.GroupIDDataGridViewTextBoxColumn.HeaderText = "Group_ID"
        Me.GroupIDDataGridViewTextBoxColumn.Name = "GroupIDDataGridViewTextBoxColumn"
        Me.GroupIDDataGridViewTextBoxColumn.Visible = False
        '
        'PropertyIDDataGridViewTextBoxColumn
        '
        Me.PropertyIDDataGridViewTextBoxColumn.DataPropertyName = "Property_ID"
        Me.PropertyIDDataGridViewTextBoxColumn.HeaderText = "Property_ID"
        Me.PropertyIDDataGridViewTextBoxColumn.Name = "PropertyIDDataGridViewTextBoxColumn"
        Me.PropertyIDDataGridViewTextBoxColumn.Visible = False
        '
        'VendorIDDataGridViewTextBoxColumn
        '
        Me.VendorIDDataGridViewTextBoxColumn.DataPropertyName = "Vendor_ID"
        Me.VendorIDDataGridViewTextBoxColumn.HeaderText = "Vendor_ID"
        Me.VendorIDDataGridViewTextBoxColumn.Name = "VendorIDDataGridViewTextBoxColumn"
        Me.VendorIDDataGridViewTextBoxColumn.Visible = False
        '
        'PolicyNumberDataGridViewTextBoxColumn
        '
        Me.PolicyNumberDataGridViewTextBoxColumn.DataPropertyName = "Policy_Number"
        Me.PolicyNumberDataGridViewTextBoxColumn.HeaderText = "Policy_Number"
        Me.PolicyNumberDataGridViewTextBoxColumn.Name = "PolicyNumberDataGridViewTextBoxColumn"
        Me.PolicyNumberDataGridViewTextBoxColumn.Visible = False
        '
        'CompanyDataGridViewTextBoxColumn
        '
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "Company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        Me.CompanyDataGridViewTextBoxColumn.Visible = False
        '
        'ContactDataGridViewTextBoxColumn
        '
        Me.ContactDataGridViewTextBoxColumn.DataPropertyName = "Contact"
        Me.ContactDataGridViewTextBoxColumn.HeaderText = "Contact"
        Me.ContactDataGridViewTextBoxColumn.Name = "ContactDataGridViewTextBoxColumn"
        Me.ContactDataGridViewTextBoxColumn.Visible = False
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.Visible = False
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.Visible = False
        '
        'Address1DataGridViewTextBoxColumn
        '
        Me.Address1DataGridViewTextBoxColumn.DataPropertyName = "Address1"
        Me.Address1DataGridViewTextBoxColumn.HeaderText = "Address1"
        Me.Address1DataGridViewTextBoxColumn.Name = "Address1DataGridViewTextBoxColumn"
        Me.Address1DataGridViewTextBoxColumn.Visible = False
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.Visible = False
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        Me.StateDataGridViewTextBoxColumn.Visible = False
        '
        'ZipDataGridViewTextBoxColumn
        '
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "Zip"
        Me.ZipDataGridViewTextBoxColumn.HeaderText = "Zip"
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        Me.ZipDataGridViewTextBoxColumn.Visible = False
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.Visible = False
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.Visible = False
        '
        'EmergencyDataGridViewTextBoxColumn
        '
        Me.EmergencyDataGridViewTextBoxColumn.DataPropertyName = "Emergency"
        Me.EmergencyDataGridViewTextBoxColumn.HeaderText = "Emergency"
        Me.EmergencyDataGridViewTextBoxColumn.Name = "EmergencyDataGridViewTextBoxColumn"
        Me.EmergencyDataGridViewTextBoxColumn.Visible = False
        '
        'AgentDataGridViewTextBoxColumn
        '
        Me.AgentDataGridViewTextBoxColumn.DataPropertyName = "Agent"
        Me.AgentDataGridViewTextBoxColumn.HeaderText = "Agent"
        Me.AgentDataGridViewTextBoxColumn.Name = "AgentDataGridViewTextBoxColumn"
        Me.AgentDataGridViewTextBoxColumn.Visible = False
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.Visible = False
        '
        'ExpirationDataGridViewTextBoxColumn
        '
        Me.ExpirationDataGridViewTextBoxColumn.DataPropertyName = "Expiration"
        Me.ExpirationDataGridViewTextBoxColumn.HeaderText = "Expiration"
        Me.ExpirationDataGridViewTextBoxColumn.Name = "ExpirationDataGridViewTextBoxColumn"
        Me.ExpirationDataGridViewTextBoxColumn.Visible = False
        '
        'AnnualCostDataGridViewTextBoxColumn
        '
        Me.AnnualCostDataGridViewTextBoxColumn.DataPropertyName = "Annual Cost"
        Me.AnnualCostDataGridViewTextBoxColumn.HeaderText = "Annual Cost"
        Me.AnnualCostDataGridViewTextBoxColumn.Name = "AnnualCostDataGridViewTextBoxColumn"
        Me.AnnualCostDataGridViewTextBoxColumn.Visible = False
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.Visible = False
        '
        'TypeCol
        '
        Me.TypeCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TypeCol.HeaderText = "Type"
        Me.TypeCol.Name = "TypeCol"
        Me.TypeCol.Width = 56
        '
        'VendorInsuranceBindingSource
        '
        Me.VendorInsuranceBindingSource.DataMember = "Vendor_Insurance"
        Me.VendorInsuranceBindingSource.DataSource = Me.VendorBindingSource
        '
        'CityTextBox2
        '
        Me.CityTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "City", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CityTextBox2, "2008Prototype_Form_frmVendor.htm#frmVendor_CityTextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CityTextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CityTextBox2.Location = New System.Drawing.Point(88, 108)
        Me.CityTextBox2.Name = "CityTextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.CityTextBox2, True)
        Me.CityTextBox2.Size = New System.Drawing.Size(135, 20)
        Me.CityTextBox2.TabIndex = 27
        '
        'InsuranceBindingSource
        '
        Me.InsuranceBindingSource.DataMember = "Vendor_Insurance"
        Me.InsuranceBindingSource.DataSource = Me.VendorBindingSource
        '
        'Annual_CostTextBox
        '
        Me.Annual_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Annual Cost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Annual_CostTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Annual_CostTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Annual_CostTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Annual_CostTextBox.Location = New System.Drawing.Point(484, 154)
        Me.Annual_CostTextBox.Name = "Annual_CostTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Annual_CostTextBox, True)
        Me.Annual_CostTextBox.Size = New System.Drawing.Size(67, 20)
        Me.Annual_CostTextBox.TabIndex = 34
        '
        'AgentTextBox
        '
        Me.AgentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Agent", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.AgentTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_AgentTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.AgentTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.AgentTextBox.Location = New System.Drawing.Point(261, 131)
        Me.AgentTextBox.Name = "AgentTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.AgentTextBox, True)
        Me.AgentTextBox.Size = New System.Drawing.Size(146, 20)
        Me.AgentTextBox.TabIndex = 31
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Email", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.EmailTextBox1, "2008Prototype_Form_frmVendor.htm#frmVendor_EmailTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.EmailTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.EmailTextBox1.Location = New System.Drawing.Point(261, 154)
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.EmailTextBox1, True)
        Me.EmailTextBox1.Size = New System.Drawing.Size(146, 20)
        Me.EmailTextBox1.TabIndex = 33
        '
        'UsrState4
        '
        Me.UsrState4.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.InsuranceBindingSource, "State", True))
        Me.UsrState4.Disable = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrState4, "2008Prototype_Form_frmVendor.htm#frmVendor_usrState")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrState4, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrState4.Location = New System.Drawing.Point(212, 107)
        Me.UsrState4.Name = "UsrState4"
        Me.CNetHelpProvider.SetShowHelp(Me.UsrState4, True)
        Me.UsrState4.Size = New System.Drawing.Size(195, 21)
        Me.UsrState4.State = "AL"
        Me.UsrState4.TabIndex = 28
        '
        'UsrZip4
        '
        Me.UsrZip4.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.InsuranceBindingSource, "Zip", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrZip4, "2008Prototype_Form_frmVendor.htm#frmVendor_UsrZip")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrZip4, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrZip4.Location = New System.Drawing.Point(416, 107)
        Me.UsrZip4.Name = "UsrZip4"
        Me.CNetHelpProvider.SetShowHelp(Me.UsrZip4, True)
        Me.UsrZip4.Size = New System.Drawing.Size(135, 20)
        Me.UsrZip4.TabIndex = 29
        Me.UsrZip4.Zip = "     -"
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Address1", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Address1TextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Address1TextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Address1TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address1TextBox.Location = New System.Drawing.Point(88, 82)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Address1TextBox, True)
        Me.Address1TextBox.Size = New System.Drawing.Size(463, 20)
        Me.Address1TextBox.TabIndex = 26
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Address", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox6, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox6, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox6.Location = New System.Drawing.Point(88, 56)
        Me.TextBox6.Name = "TextBox6"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox6, True)
        Me.TextBox6.Size = New System.Drawing.Size(463, 20)
        Me.TextBox6.TabIndex = 25
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Emergency", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MaskedTextBox7, "2008Prototype_Form_frmVendor.htm#frmVendor_MaskedTextBox7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MaskedTextBox7, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaskedTextBox7.Location = New System.Drawing.Point(434, 176)
        Me.MaskedTextBox7.Mask = "(999) 000-0000 x 0000"
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.CNetHelpProvider.SetShowHelp(Me.MaskedTextBox7, True)
        Me.MaskedTextBox7.Size = New System.Drawing.Size(117, 20)
        Me.MaskedTextBox7.TabIndex = 37
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Fax", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MaskedTextBox6, "2008Prototype_Form_frmVendor.htm#frmVendor_MaskedTextBox6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MaskedTextBox6, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaskedTextBox6.Location = New System.Drawing.Point(261, 176)
        Me.MaskedTextBox6.Mask = "(999) 000-0000 x 0000"
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.CNetHelpProvider.SetShowHelp(Me.MaskedTextBox6, True)
        Me.MaskedTextBox6.Size = New System.Drawing.Size(117, 20)
        Me.MaskedTextBox6.TabIndex = 36
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox2, "2008Prototype_Form_frmVendor.htm#frmVendor_ComboBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox2.Items.AddRange(New Object() {"D&O", "Flood", "General", "HOA Master", "Home Warranty", "Liability", "Other", "Rental", "Title", "Workers Comp"})
        Me.ComboBox2.Location = New System.Drawing.Point(393, 3)
        Me.ComboBox2.Name = "ComboBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox2, True)
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 22
        '
        'Insurance_Co_PhoneTextBox
        '
        Me.Insurance_Co_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Phone", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Insurance_Co_PhoneTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Insurance_Co_PhoneTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Insurance_Co_PhoneTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Insurance_Co_PhoneTextBox.Location = New System.Drawing.Point(88, 176)
        Me.Insurance_Co_PhoneTextBox.Mask = "(999) 000-0000 x 0000"
        Me.Insurance_Co_PhoneTextBox.Name = "Insurance_Co_PhoneTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Insurance_Co_PhoneTextBox, True)
        Me.Insurance_Co_PhoneTextBox.Size = New System.Drawing.Size(117, 20)
        Me.Insurance_Co_PhoneTextBox.TabIndex = 35
        '
        'Insured_ValueTextBox
        '
        Me.Insured_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Value", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Insured_ValueTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Insured_ValueTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Insured_ValueTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Insured_ValueTextBox.Location = New System.Drawing.Point(88, 154)
        Me.Insured_ValueTextBox.Name = "Insured_ValueTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Insured_ValueTextBox, True)
        Me.Insured_ValueTextBox.Size = New System.Drawing.Size(117, 20)
        Me.Insured_ValueTextBox.TabIndex = 3262
        Me.Insured_ValueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Policy_NbrTextBox
        '
        Me.Policy_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Policy_Number", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Policy_NbrTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Policy_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Policy_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Policy_NbrTextBox.Location = New System.Drawing.Point(393, 28)
        Me.Policy_NbrTextBox.Name = "Policy_NbrTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Policy_NbrTextBox, True)
        Me.Policy_NbrTextBox.Size = New System.Drawing.Size(158, 20)
        Me.Policy_NbrTextBox.TabIndex = 24
        '
        'Insurance_CoTextBox
        '
        Me.Insurance_CoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Company", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Insurance_CoTextBox, "2008Prototype_Form_frmVendor.htm#frmVendor_Insurance_CoTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Insurance_CoTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Insurance_CoTextBox.Location = New System.Drawing.Point(88, 28)
        Me.Insurance_CoTextBox.Name = "Insurance_CoTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Insurance_CoTextBox, True)
        Me.Insurance_CoTextBox.Size = New System.Drawing.Size(232, 20)
        Me.Insurance_CoTextBox.TabIndex = 23
        '
        'Policy_Expiration_DateDateTimePicker
        '
        Me.Policy_Expiration_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InsuranceBindingSource, "Expiration", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Policy_Expiration_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Policy_Expiration_DateDateTimePicker, "2008Prototype_Form_frmVendor.htm#frmVendor_Policy_Expiration_DateDateTimePicke" & _
        "r")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Policy_Expiration_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Policy_Expiration_DateDateTimePicker.Location = New System.Drawing.Point(88, 131)
        Me.Policy_Expiration_DateDateTimePicker.Name = "Policy_Expiration_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Policy_Expiration_DateDateTimePicker, True)
        Me.Policy_Expiration_DateDateTimePicker.Size = New System.Drawing.Size(117, 20)
        Me.Policy_Expiration_DateDateTimePicker.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmVendor.htm#frmVendor_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(558, 25)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Insurance Details"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.InsuranceBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel6
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator1, "2008Prototype_Form_frmVendor.htm#frmVendor_BindingNavigator1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripTextBox3, Me.ToolStripLabel6, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator1, Me.btnInsAdd, Me.btnInsDel, Me.btnInsSave, Me.ToolStripSeparator7, Me.ToolStripButton26, Me.ToolStripButton25})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton21
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton24
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton23
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton22
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox3
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(752, 25)
        Me.BindingNavigator1.TabIndex = 9
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel6.Text = "of {0}"
        Me.ToolStripLabel6.ToolTipText = "Total number of items"
        '
        'btnInsDel
        '
        Me.btnInsDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnInsDel.Image = CType(ComponentResourceManager1.GetObject("btnInsDel.Image"), System.Drawing.Image)
        Me.btnInsDel.Name = "btnInsDel"
        Me.btnInsDel.RightToLeftAutoMirrorImage = True
        Me.btnInsDel.Size = New System.Drawing.Size(23, 22)
        Me.btnInsDel.Text = "Delete"
        Me.btnInsDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton21.Text = "First"
        Me.ToolStripButton21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton22.Text = "Previous"
        Me.ToolStripButton22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Current position"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Next"
        Me.ToolStripButton23.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton24.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton24.Text = "Last"
        Me.ToolStripButton24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnInsAdd
        '
        Me.btnInsAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnInsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnInsAdd.Image = CType(ComponentResourceManager1.GetObject("btnInsAdd.Image"), System.Drawing.Image)
        Me.btnInsAdd.Name = "btnInsAdd"
        Me.btnInsAdd.RightToLeftAutoMirrorImage = True
        Me.btnInsAdd.Size = New System.Drawing.Size(23, 22)
        Me.btnInsAdd.Text = "New"
        Me.btnInsAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnInsSave
        '
        Me.btnInsSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnInsSave.Enabled = False
        Me.btnInsSave.Image = CType(ComponentResourceManager1.GetObject("btnInsSave.Image"), System.Drawing.Image)
        Me.btnInsSave.Name = "btnInsSave"
        Me.btnInsSave.Size = New System.Drawing.Size(23, 22)
        Me.btnInsSave.Tag = ""
        Me.btnInsSave.Text = "Save"
        Me.btnInsSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnInsSave.ToolTipText = "Save and Close"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton26.Text = "&Reports"
        Me.ToolStripButton26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = CType(ComponentResourceManager1.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton25.Text = "Ticklers"
        '
        'UserFields
        '
        Me.UserFields.AutoScroll = True
        Me.UserFields.Controls.Add(Me.UserFieldsDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.UserFields, "2008Prototype_Form_frmVendor.htm#frmVendor_UserFields_3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UserFields, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFields.Location = New System.Drawing.Point(4, 22)
        Me.UserFields.Name = "UserFields"
        Me.CNetHelpProvider.SetShowHelp(Me.UserFields, True)
        Me.UserFields.Size = New System.Drawing.Size(758, 247)
        Me.UserFields.TabIndex = 3
        Me.UserFields.Text = "User Fields"
        Me.UserFields.UseVisualStyleBackColor = True
        '
        'UserFieldsDataGridView
        '
        Me.UserFieldsDataGridView.AllowUserToAddRows = False
        Me.UserFieldsDataGridView.AllowUserToDeleteRows = False
        Me.UserFieldsDataGridView.AllowUserToResizeRows = False
        Me.UserFieldsDataGridView.AutoGenerateColumns = False
        Me.UserFieldsDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UserFieldsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14})
        Me.UserFieldsDataGridView.DataSource = Me.UserFieldsBindingSource
        Me.UserFieldsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.UserFieldsDataGridView, "2008Prototype_Form_frmVendor.htm#frmVendor_UserFieldsDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UserFieldsDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UserFieldsDataGridView.Name = "UserFieldsDataGridView"
        Me.UserFieldsDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.UserFieldsDataGridView, True)
        Me.UserFieldsDataGridView.Size = New System.Drawing.Size(758, 247)
        Me.UserFieldsDataGridView.TabIndex = 38
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "User_Title"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "User_Format"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Format"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Value"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 200
        '
        'UserFieldsBindingSource
        '
        Me.UserFieldsBindingSource.DataMember = "UserFields"
        Me.UserFieldsBindingSource.DataSource = Me._2008dataDataSet
        '
        'Notes
        '
        Me.Notes.Controls.Add(Me.TextBox3)
        Me.Notes.Controls.Add(Me.Label9)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Notes, "2008Prototype_Form_frmVendor.htm#frmVendor_Notes_4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Notes, System.Windows.Forms.HelpNavigator.Topic)
        Me.Notes.Location = New System.Drawing.Point(4, 22)
        Me.Notes.Name = "Notes"
        Me.CNetHelpProvider.SetShowHelp(Me.Notes, True)
        Me.Notes.Size = New System.Drawing.Size(758, 247)
        Me.Notes.TabIndex = 2
        Me.Notes.Text = "Notes"
        Me.Notes.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Notes", True))
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "2008Prototype_Form_frmVendor.htm#frmVendor_TextBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox3.Location = New System.Drawing.Point(0, 25)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(758, 222)
        Me.TextBox3.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmVendor.htm#frmVendor_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(758, 25)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Notes and Comments"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Attachments
        '
        Me.Attachments.Controls.Add(Me.AttachmentsDataGridView)
        Me.Attachments.Controls.Add(Me.BindingNavigator4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Attachments, "2008Prototype_Form_frmVendor.htm#frmVendor_Attachments_5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Attachments, System.Windows.Forms.HelpNavigator.Topic)
        Me.Attachments.Location = New System.Drawing.Point(4, 22)
        Me.Attachments.Name = "Attachments"
        Me.CNetHelpProvider.SetShowHelp(Me.Attachments, True)
        Me.Attachments.Size = New System.Drawing.Size(758, 247)
        Me.Attachments.TabIndex = 4
        Me.Attachments.Text = "Attachments"
        Me.Attachments.UseVisualStyleBackColor = True
        '
        'AttachmentsDataGridView
        '
        Me.AttachmentsDataGridView.AllowUserToAddRows = False
        Me.AttachmentsDataGridView.AllowUserToDeleteRows = False
        Me.AttachmentsDataGridView.AllowUserToResizeRows = False
        Me.AttachmentsDataGridView.AutoGenerateColumns = False
        Me.AttachmentsDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.AttachmentsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Date_Update, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8})
        Me.AttachmentsDataGridView.DataSource = Me.AttachmentsBindingSource
        Me.AttachmentsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.AttachmentsDataGridView, "2008Prototype_Form_frmVendor.htm#frmVendor_AttachmentsDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.AttachmentsDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.AttachmentsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AttachmentsDataGridView.MultiSelect = False
        Me.AttachmentsDataGridView.Name = "AttachmentsDataGridView"
        Me.AttachmentsDataGridView.ReadOnly = True
        Me.AttachmentsDataGridView.RowHeadersVisible = False
        Me.AttachmentsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.AttachmentsDataGridView, True)
        Me.AttachmentsDataGridView.Size = New System.Drawing.Size(758, 247)
        Me.AttachmentsDataGridView.TabIndex = 40
        '
        'Date_Update
        '
        Me.Date_Update.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Date_Update.DataPropertyName = "Date_Update"
        Me.Date_Update.HeaderText = " Last Update"
        Me.Date_Update.MinimumWidth = 100
        Me.Date_Update.Name = "Date_Update"
        Me.Date_Update.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "File"
        Me.DataGridViewTextBoxColumn8.HeaderText = "File"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'AttachmentsBindingSource
        '
        Me.AttachmentsBindingSource.DataMember = "Attachments"
        Me.AttachmentsBindingSource.DataSource = Me._2008dataDataSet
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.AddNewItem = Nothing
        Me.BindingNavigator4.BindingSource = Me.AttachmentsBindingSource
        Me.BindingNavigator4.CountItem = Me.BindingNavigatorCountItem4
        Me.BindingNavigator4.DeleteItem = Me.BindingNavigatorDeleteItem4
        Me.BindingNavigator4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator4, "2008Prototype_Form_frmVendor.htm#frmVendor_BindingNavigator4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator4, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem4, Me.BindingNavigatorMovePreviousItem4, Me.BindingNavigatorSeparator12, Me.BindingNavigatorPositionItem4, Me.BindingNavigatorCountItem4, Me.BindingNavigatorSeparator13, Me.BindingNavigatorMoveNextItem4, Me.BindingNavigatorMoveLastItem4, Me.BindingNavigatorSeparator14, Me.BindingNavigatorAddNewItem4, Me.BindingNavigatorDeleteItem4, Me.btnRun})
        Me.BindingNavigator4.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator4.MoveFirstItem = Me.BindingNavigatorMoveFirstItem4
        Me.BindingNavigator4.MoveLastItem = Me.BindingNavigatorMoveLastItem4
        Me.BindingNavigator4.MoveNextItem = Me.BindingNavigatorMoveNextItem4
        Me.BindingNavigator4.MovePreviousItem = Me.BindingNavigatorMovePreviousItem4
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.PositionItem = Me.BindingNavigatorPositionItem4
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator4, True)
        Me.BindingNavigator4.Size = New System.Drawing.Size(755, 25)
        Me.BindingNavigator4.TabIndex = 8
        Me.BindingNavigator4.Text = "BindingNavigator4"
        Me.BindingNavigator4.Visible = False
        '
        'BindingNavigatorCountItem4
        '
        Me.BindingNavigatorCountItem4.Name = "BindingNavigatorCountItem4"
        Me.BindingNavigatorCountItem4.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem4.Text = "of {0}"
        Me.BindingNavigatorCountItem4.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem4
        '
        Me.BindingNavigatorDeleteItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem4.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorDeleteItem4.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem4.Name = "BindingNavigatorDeleteItem4"
        Me.BindingNavigatorDeleteItem4.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem4.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem4.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem4
        '
        Me.BindingNavigatorMoveFirstItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem4.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorMoveFirstItem4.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem4.Name = "BindingNavigatorMoveFirstItem4"
        Me.BindingNavigatorMoveFirstItem4.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem4.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem4.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem4
        '
        Me.BindingNavigatorMovePreviousItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem4.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorMovePreviousItem4.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem4.Name = "BindingNavigatorMovePreviousItem4"
        Me.BindingNavigatorMovePreviousItem4.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem4.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem4.Text = "Move previous"
        '
        'BindingNavigatorSeparator12
        '
        Me.BindingNavigatorSeparator12.Name = "BindingNavigatorSeparator12"
        Me.BindingNavigatorSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem4
        '
        Me.BindingNavigatorPositionItem4.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem4.AutoSize = False
        Me.BindingNavigatorPositionItem4.Name = "BindingNavigatorPositionItem4"
        Me.BindingNavigatorPositionItem4.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem4.Text = "0"
        Me.BindingNavigatorPositionItem4.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator13
        '
        Me.BindingNavigatorSeparator13.Name = "BindingNavigatorSeparator13"
        Me.BindingNavigatorSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem4
        '
        Me.BindingNavigatorMoveNextItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem4.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorMoveNextItem4.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem4.Name = "BindingNavigatorMoveNextItem4"
        Me.BindingNavigatorMoveNextItem4.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem4.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem4.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem4
        '
        Me.BindingNavigatorMoveLastItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem4.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorMoveLastItem4.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem4.Name = "BindingNavigatorMoveLastItem4"
        Me.BindingNavigatorMoveLastItem4.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem4.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem4.Text = "Move last"
        '
        'BindingNavigatorSeparator14
        '
        Me.BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14"
        Me.BindingNavigatorSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem4
        '
        Me.BindingNavigatorAddNewItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem4.Image = CType(ComponentResourceManager1.GetObject("BindingNavigatorAddNewItem4.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem4.Name = "BindingNavigatorAddNewItem4"
        Me.BindingNavigatorAddNewItem4.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem4.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem4.Text = "Add new"
        '
        'btnRun
        '
        Me.btnRun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRun.Image = CType(ComponentResourceManager1.GetObject("btnRun.Image"), System.Drawing.Image)
        Me.btnRun.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(23, 22)
        Me.btnRun.Text = "Open in..."
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmVendor.htm#frmVendor_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 222
        Me.SplitContainer1.TabIndex = 112
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VendorNameDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.VendorBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.DataGridView2, "2008Prototype_Form_frmVendor.htm#frmVendor_DataGridView2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DataGridView2, System.Windows.Forms.HelpNavigator.Topic)
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.DataGridView2, True)
        Me.DataGridView2.Size = New System.Drawing.Size(222, 441)
        Me.DataGridView2.TabIndex = 0
        '
        'VendorNameDataGridViewTextBoxColumn
        '
        Me.VendorNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VendorNameDataGridViewTextBoxColumn.DataPropertyName = "Vendor_Name"
        Me.VendorNameDataGridViewTextBoxColumn.HeaderText = "Vendor Name"
        Me.VendorNameDataGridViewTextBoxColumn.Name = "VendorNameDataGridViewTextBoxColumn"
        Me.VendorNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmVendor.htm#frmVendor_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblWarn)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CityTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UsrState1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UsrZip1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Vendor_NameLabel)
        Me.SplitContainer2.Panel1.Controls.Add(EmailLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.EmailTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Phone_NbrLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MaskedTextBox4)
        Me.SplitContainer2.Panel1.Controls.Add(Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Vendor_NameTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(CityLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.AddressTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MaskedTextBox3)
        Me.SplitContainer2.Panel1.Controls.Add(Label5)
        Me.SplitContainer2.Panel1.Controls.Add(AddressLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Label6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Address2TextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmVendor.htm#frmVendor_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(766, 441)
        Me.SplitContainer2.SplitterDistance = 164
        Me.SplitContainer2.TabIndex = 114
        '
        'lblWarn
        '
        Me.lblWarn.AutoSize = True
        Me.lblWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarn.Location = New System.Drawing.Point(311, 14)
        Me.lblWarn.Name = "lblWarn"
        Me.lblWarn.Size = New System.Drawing.Size(107, 13)
        Me.lblWarn.TabIndex = 119
        Me.lblWarn.Text = "Save to Enable Tabs"
        Me.lblWarn.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label17, "2008Prototype_Form_frmVendor.htm#frmVendor_Label17")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(42, 9)
        Me.Label17.Name = "Label17"
        Me.CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 118
        Me.Label17.Text = "Status:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmVendor.htm#frmVendor_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"Available Globally", "Available this Checkbook Only", "Available this Property Only", "Inactive - do not show for Disbursements"})
        Me.ComboBox1.Location = New System.Drawing.Point(88, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(217, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'UsrState1
        '
        Me.UsrState1.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.VendorBindingSource, "State", True))
        Me.UsrState1.Disable = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrState1, "2008Prototype_Form_frmVendor.htm#frmVendor_usrState")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrState1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrState1.Location = New System.Drawing.Point(212, 104)
        Me.UsrState1.Name = "UsrState1"
        Me.CNetHelpProvider.SetShowHelp(Me.UsrState1, True)
        Me.UsrState1.Size = New System.Drawing.Size(195, 21)
        Me.UsrState1.State = "AL"
        Me.UsrState1.TabIndex = 5
        '
        'UsrZip1
        '
        Me.UsrZip1.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.VendorBindingSource, "Zip_Code", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrZip1, "2008Prototype_Form_frmVendor.htm#frmVendor_UsrZip")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrZip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrZip1.Location = New System.Drawing.Point(411, 104)
        Me.UsrZip1.Name = "UsrZip1"
        Me.CNetHelpProvider.SetShowHelp(Me.UsrZip1, True)
        Me.UsrZip1.Size = New System.Drawing.Size(135, 20)
        Me.UsrZip1.TabIndex = 6
        Me.UsrZip1.Zip = "     -"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPending)
        Me.GroupBox2.Controls.Add(Label18)
        Me.GroupBox2.Controls.Add(Me.txtfytd)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Year_to_Date_PmtsLabel)
        Me.GroupBox2.Controls.Add(Me.Year_to_Date_PmtsTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox2, "2008Prototype_Form_frmVendor.htm#frmVendor_GroupBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox2.Location = New System.Drawing.Point(423, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(330, 68)
        Me.GroupBox2.TabIndex = 115
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Year to Date Payments"
        '
        'txtPending
        '
        Me.txtPending.BackColor = System.Drawing.SystemColors.Control
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtPending, "2008Prototype_Form_frmVendor.htm#frmVendor_txtPending")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtPending, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtPending.Location = New System.Drawing.Point(225, 43)
        Me.txtPending.Name = "txtPending"
        Me.txtPending.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtPending, True)
        Me.txtPending.Size = New System.Drawing.Size(100, 20)
        Me.txtPending.TabIndex = 30
        Me.txtPending.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'ChecksTableAdapter
        '
        Me.ChecksTableAdapter.ClearBeforeFill = True
        '
        'UserFieldsTableAdapter
        '
        Me.UserFieldsTableAdapter.ClearBeforeFill = True
        '
        'AttachmentsTableAdapter
        '
        Me.AttachmentsTableAdapter.ClearBeforeFill = True
        '
        'InsuranceTableAdapter
        '
        Me.InsuranceTableAdapter.ClearBeforeFill = True
        '
        'VendorYTDTableAdapter
        '
        Me.VendorYTDTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmVendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = CType(ComponentResourceManager1.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.VendorBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmVendor.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(ComponentResourceManager1.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVendor"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendors"
        CType(Me.VendorBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VendorBindingNavigator.ResumeLayout(False)
        Me.VendorBindingNavigator.PerformLayout()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorYTDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Business.ResumeLayout(False)
        Me.Business.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Ledger.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Insurance.ResumeLayout(False)
        Me.Insurance.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.InsuranceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorInsuranceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsuranceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.UserFields.ResumeLayout(False)
        CType(Me.UserFieldsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Notes.ResumeLayout(False)
        Me.Notes.PerformLayout()
        Me.Attachments.ResumeLayout(False)
        Me.Attachments.PerformLayout()
        CType(Me.AttachmentsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator4.ResumeLayout(False)
        Me.BindingNavigator4.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
