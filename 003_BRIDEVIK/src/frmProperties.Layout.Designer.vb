' The designer body of frmProperties: it creates, places and binds the controls declared in the other pieces.
Partial Class frmProperties

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttachmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.PropertyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrState1 = New BRIDEVIK.usrState
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UUSerFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OUserFieldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Lease_AgentTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Mgmt_NameTextBox1 = New System.Windows.Forms.TextBox
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.Address_2TextBox = New System.Windows.Forms.TextBox
        Me.Address_1TextBox = New System.Windows.Forms.TextBox
        Me.Property_NameTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigatorCountItem4 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem4 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.LeasesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.DescriptionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnCopy = New System.Windows.Forms.Button
        Me.pnlCopy = New System.Windows.Forms.Panel
        Me.btnCopyCancel = New System.Windows.Forms.Button
        Me.lstProps = New System.Windows.Forms.ListBox
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Owner_PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsrZip1 = New BRIDEVIK.UsrZip
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.InsuranceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.PropertyTableAdapter = New _2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.AttachmentsTableAdapter = New _2008dataDataSetTableAdapters.AttachmentsTableAdapter
        Me.UserFieldsTableAdapter1 = New _2008dataDataSetTableAdapters.UserFieldsTableAdapter
        Me.UserFieldsTableAdapter2 = New _2008dataDataSetTableAdapters.UserFieldsTableAdapter
        Me.OtherAcctsTableAdapter = New _2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.LeasesTableAdapter = New _2008dataDataSetTableAdapters.LeasesTableAdapter
        Me.Owner_PropertyTableAdapter = New _2008dataDataSetTableAdapters.Owner_PropertyTableAdapter
        Me.OwnerTableAdapter = New _2008dataDataSetTableAdapters.OwnerTableAdapter
        Me.InsuranceTableAdapter = New _2008dataDataSetTableAdapters.InsuranceTableAdapter
        Me.AutoBillCheckBox = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Building = New System.Windows.Forms.TabPage
        Me.UsrPicBar1 = New BRIDEVIK.usrPicBar
        Me.UsrPicBar6 = New BRIDEVIK.usrPicBar
        Me.UsrPicBar5 = New BRIDEVIK.usrPicBar
        Me.UsrPicBar4 = New BRIDEVIK.usrPicBar
        Me.UsrPicBar3 = New BRIDEVIK.usrPicBar
        Me.UsrPicBar2 = New BRIDEVIK.usrPicBar
        Me.Land_Sq_FtTextBox = New System.Windows.Forms.TextBox
        Me.Bldg_Sq_FtTextBox = New System.Windows.Forms.TextBox
        Me.Rent_Sq_FtTextBox = New System.Windows.Forms.TextBox
        Me.Property_DescTextBox = New System.Windows.Forms.TextBox
        Me.Number_UnitsTextBox = New System.Windows.Forms.TextBox
        Me.Parking_SpacesTextBox = New System.Windows.Forms.TextBox
        Me.Management = New System.Windows.Forms.TabPage
        Me.UsrState2 = New BRIDEVIK.usrState
        Me.Minimum_Cash_BalTextBox = New System.Windows.Forms.TextBox
        Me.Report_FootingTextBox = New System.Windows.Forms.TextBox
        Me.Report_HeadingTextBox = New System.Windows.Forms.TextBox
        Me.Mgmt_AddressTextBox = New System.Windows.Forms.TextBox
        Me.Mgmt_CityTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblAmount = New System.Windows.Forms.Label
        Me.cmbFormat = New System.Windows.Forms.ComboBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblPercent = New System.Windows.Forms.Label
        Me.formula = New System.Windows.Forms.TextBox
        Me.Mgmt_FeesTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.UsrZip2 = New BRIDEVIK.UsrZip
        Me.Owner = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Owner_PropertyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ContractEndDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ContractStartDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.cmbRole = New System.Windows.Forms.ComboBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.Address_3TextBox = New System.Windows.Forms.TextBox
        Me.Person_to_ContactTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox1 = New System.Windows.Forms.TextBox
        Me.Address_2TextBox1 = New System.Windows.Forms.TextBox
        Me.Address_1TextBox1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem3 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem3 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.btnemail = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.CAM = New System.Windows.Forms.TabPage
        Me.UserFieldsDataGridView = New System.Windows.Forms.DataGridView
        Me.BindingNavigator5 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem5 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem5 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem5 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem5 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem5 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem5 = New System.Windows.Forms.ToolStripButton
        Me.Legal = New System.Windows.Forms.TabPage
        Me.MunicipalityTextBox = New System.Windows.Forms.TextBox
        Me.BlockTextBox = New System.Windows.Forms.TextBox
        Me.APNTextBox = New System.Windows.Forms.TextBox
        Me.LotTextBox = New System.Windows.Forms.TextBox
        Me.DivisionTextBox = New System.Windows.Forms.TextBox
        Me.BookPageTextBox = New System.Windows.Forms.TextBox
        Me.RangeTextBox = New System.Windows.Forms.TextBox
        Me.TownshipTextBox = New System.Windows.Forms.TextBox
        Me.Legal_DescTextBox = New System.Windows.Forms.TextBox
        Me.CountyTextBox = New System.Windows.Forms.TextBox
        Me.Property_CostTextBox = New System.Windows.Forms.TextBox
        Me.Market_ValueTextBox = New System.Windows.Forms.TextBox
        Me.Insurance = New System.Windows.Forms.TabPage
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.InsuranceDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.Annual_CostTextBox = New System.Windows.Forms.TextBox
        Me.AgentTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.UsrState4 = New BRIDEVIK.usrState
        Me.UsrZip4 = New BRIDEVIK.UsrZip
        Me.CityTextBox2 = New System.Windows.Forms.TextBox
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.lblIns = New System.Windows.Forms.Label
        Me.Insurance_Co_PhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Insured_ValueTextBox = New System.Windows.Forms.TextBox
        Me.Policy_NbrTextBox = New System.Windows.Forms.TextBox
        Me.Insurance_CoTextBox = New System.Windows.Forms.TextBox
        Me.Policy_Expiration_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.btnInsDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.btnInsAdd = New System.Windows.Forms.ToolStripButton
        Me.btnInsSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton
        Me.btnInsEmail = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton
        Me.UserFields = New System.Windows.Forms.TabPage
        Me.UserFieldsDataGridView1 = New System.Windows.Forms.DataGridView
        Me.UserTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserFormatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Notes = New System.Windows.Forms.TabPage
        Me.CommentsTextBox = New System.Windows.Forms.TextBox
        Me.Attachments = New System.Windows.Forms.TabPage
        Me.AttachmentsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingNavigator7 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.btnRun = New System.Windows.Forms.ToolStripButton
        Me.lblAgent = New System.Windows.Forms.Label
        Me.lblAgentPhone = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ZoningTextBox = New System.Windows.Forms.TextBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.pnlNewOwner = New System.Windows.Forms.Panel
        Me.OwnerDataGridView = New System.Windows.Forms.DataGridView
        Me.btnNewOwnerCancel = New System.Windows.Forms.Button
        Me.btnNewOwnerOK = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNewOwner = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.NewOwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrPicBar7 = New BRIDEVIK.usrPicBar
        Me.Mgmt_NameTextBox = New System.Windows.Forms.TextBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.DefaultLateFeeTextBox = New System.Windows.Forms.TextBox
        Me.AutoLateCheckBox = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Billing_MemoTextBox = New System.Windows.Forms.TextBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.UserFieldsDataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.UsrZip3 = New BRIDEVIK.UsrZip
        Me.MskSSN = New System.Windows.Forms.MaskedTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.cmbTin = New System.Windows.Forms.ComboBox
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.UsrState3 = New BRIDEVIK.usrState
        Me.LateFeeThresholdTextBox = New System.Windows.Forms.TextBox
        Me.SyraLioHelpProvider = New System.Windows.Forms.HelpProvider
        Me.Mgmt_PhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Compliance = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.PercentCommercialTextBox = New System.Windows.Forms.TextBox
        Me.PercentRentalsTextBox = New System.Windows.Forms.TextBox
        Me.PercentDelinquentTextBox = New System.Windows.Forms.TextBox
        Me.DateReserveStudyDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.btnCompTick = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.NotesTextBox1 = New System.Windows.Forms.TextBox
        Me.CAMTITLEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAMFORMATDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAMChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAMDUEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MskMGMTSSN = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Total_RentTextBox = New System.Windows.Forms.TextBox
        Me.btnOwnerLookup = New System.Windows.Forms.ToolStripButton
        Me.OwnerDataGridView1 = New System.Windows.Forms.DataGridView
        Me.FindOwnerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Property_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PropID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkOrders = New System.Windows.Forms.TabPage
        Me.WorkOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkOrderTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.WorkOrderTableAdapter
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton36 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.cmbShowWO = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDisplay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Add_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkOrderDataGridView = New System.Windows.Forms.DataGridView
        Me.btnWo = New System.Windows.Forms.ToolStripButton
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitnbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDisplay1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WONBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuspendLayout()
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.PropertyTableAdapter.ClearBeforeFill = True
        Me.AttachmentsTableAdapter.ClearBeforeFill = True
        Me.UserFieldsTableAdapter1.ClearBeforeFill = True
        Me.UserFieldsTableAdapter2.ClearBeforeFill = True
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
        Me.LeasesTableAdapter.ClearBeforeFill = True
        Me.Owner_PropertyTableAdapter.ClearBeforeFill = True
        Me.OwnerTableAdapter.ClearBeforeFill = True
        Me.InsuranceTableAdapter.ClearBeforeFill = True
        Me.WorkOrderTableAdapter.ClearBeforeFill = True
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        Me.AttachmentsBindingSource.DataMember = "Attachments"
        Me.AttachmentsBindingSource.DataSource = Me._2008dataDataSet
        Me.UUSerFieldsBindingSource.DataMember = "UserFields"
        Me.UUSerFieldsBindingSource.DataSource = Me._2008dataDataSet
        Me.OUserFieldBindingSource.DataMember = "UserFields"
        Me.OUserFieldBindingSource.DataSource = Me._2008dataDataSet
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.LeasesBindingSource.DataMember = "Leases"
        Me.LeasesBindingSource.DataSource = Me._2008dataDataSet
        Me.Owner_PropertyBindingSource.DataMember = "Owner_Property"
        Me.Owner_PropertyBindingSource.DataSource = Me._2008dataDataSet
        Me.OwnerBindingSource.DataMember = "FK_Owner_Property_Owner"
        Me.OwnerBindingSource.DataSource = Me.Owner_PropertyBindingSource
        Me.InsuranceBindingSource.DataMember = "Insurance"
        Me.InsuranceBindingSource.DataSource = Me._2008dataDataSet
        Me.NewOwnerBindingSource.DataMember = "Owner"
        Me.NewOwnerBindingSource.DataSource = Me._2008dataDataSet
        Me.FindOwnerBindingSource1.DataMember = "Owner_Property"
        Me.FindOwnerBindingSource1.DataSource = Me._2008dataDataSet
        Me.WorkOrderBindingSource.DataMember = "WorkOrder"
        Me.WorkOrderBindingSource.DataSource = Me._2008dataDataSet
        '
        'PropertyBindingNavigator
        '
        Me.PropertyBindingNavigator.Name = "PropertyBindingNavigator"
        Me.PropertyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorCountItem4, Me.BindingNavigatorDeleteItem4, Me.ToolStripLabel1, Me.BindingNavigatorMoveFirstItem4, Me.BindingNavigatorMovePreviousItem4, Me.BindingNavigatorSeparator12, Me.BindingNavigatorPositionItem4, Me.BindingNavigatorSeparator13, Me.BindingNavigatorMoveNextItem4, Me.BindingNavigatorMoveLastItem4, Me.BindingNavigatorSeparator14, Me.BindingNavigatorAddNewItem4, Me.ToolStripButton9, Me.ToolStripSeparator5, Me.btnCancel, Me.btnSave, Me.ToolStripLabel2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripTextBox1, Me.ToolStripButton8, Me.ToolStripButton16, Me.ToolStripSeparator3, Me.ToolStripButton17, Me.ToolStripSeparator4, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripSeparator1, Me.ToolStripLabel8, Me.ToolStripTextBox4})
        Me.PropertyBindingNavigator.BindingSource = Me.PropertyBindingSource
        Me.PropertyBindingNavigator.AddNewItem = Nothing
        Me.PropertyBindingNavigator.DeleteItem = Nothing
        Me.PropertyBindingNavigator.CountItem = Me.BindingNavigatorCountItem4
        Me.PropertyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem4
        Me.PropertyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem4
        Me.PropertyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem4
        Me.PropertyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem4
        Me.PropertyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem4
        Me.PropertyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem4
        Me.PropertyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem4
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorCountItem4.Name = "BindingNavigatorCountItem4"
        Me.BindingNavigatorCountItem4.Text = "of {0}"
        Me.BindingNavigatorDeleteItem4.Name = "BindingNavigatorDeleteItem4"
        Me.BindingNavigatorDeleteItem4.Visible = False
        Me.BindingNavigatorDeleteItem4.Text = "Delete"
        Me.BindingNavigatorDeleteItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = ""
        Me.BindingNavigatorMoveFirstItem4.Name = "BindingNavigatorMoveFirstItem4"
        Me.BindingNavigatorMoveFirstItem4.Text = "|<"
        Me.BindingNavigatorMoveFirstItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem4.Name = "BindingNavigatorMovePreviousItem4"
        Me.BindingNavigatorMovePreviousItem4.Text = "<"
        Me.BindingNavigatorMovePreviousItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator12.Name = "BindingNavigatorSeparator12"
        Me.BindingNavigatorPositionItem4.Name = "BindingNavigatorPositionItem4"
        Me.BindingNavigatorPositionItem4.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem4.Text = "0"
        Me.BindingNavigatorSeparator13.Name = "BindingNavigatorSeparator13"
        Me.BindingNavigatorMoveNextItem4.Name = "BindingNavigatorMoveNextItem4"
        Me.BindingNavigatorMoveNextItem4.Text = ">"
        Me.BindingNavigatorMoveNextItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem4.Name = "BindingNavigatorMoveLastItem4"
        Me.BindingNavigatorMoveLastItem4.Text = ">|"
        Me.BindingNavigatorMoveLastItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14"
        Me.BindingNavigatorAddNewItem4.Name = "BindingNavigatorAddNewItem4"
        Me.BindingNavigatorAddNewItem4.Visible = False
        Me.BindingNavigatorAddNewItem4.Text = "Add new"
        Me.BindingNavigatorAddNewItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Reports"
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "Save"
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Visible = False
        Me.ToolStripLabel2.Text = ""
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Visible = False
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Visible = False
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Visible = False
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Visible = False
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Visible = False
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Visible = False
        Me.ToolStripButton16.Text = "ToolStripButton16"
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Visible = False
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Visible = False
        Me.ToolStripButton17.Text = "ToolStripButton17"
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Visible = False
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Visible = False
        Me.ToolStripButton18.Text = "ToolStripButton18"
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Visible = False
        Me.ToolStripButton19.Text = "ToolStripButton19"
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Text = "Find:"
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        Me.PropertyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.PropertyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PropertyBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer3.Size = New System.Drawing.Size(1000, 655)
        Me.SplitContainer3.SplitterDistance = 250
        '
        'PropertyDataGridView
        '
        Me.PropertyDataGridView.Name = "PropertyDataGridView"
        Me.PropertyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PropertyDataGridView.Size = New System.Drawing.Size(250, 655)
        Me.PropertyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn69})
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Property_Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Property Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Property_Desc"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Property Desc"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Legal_Desc"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Legal Desc"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Mgmt_Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Mgmt Name"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Address_1"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Address 1"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Address_2"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Address 2"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "City"
        Me.DataGridViewTextBoxColumn43.HeaderText = "City"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "State"
        Me.DataGridViewTextBoxColumn44.HeaderText = "State"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Zip_Code"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Zip Code"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Site_Manager"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Site Manager"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Managers_Phone"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Managers Phone"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "AutoLate"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Auto Late"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "AutoBill"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Auto Bill"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Picture1"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Picture1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Picture2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Picture2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Picture3"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Picture3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Picture4"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Picture4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Picture5"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Picture5"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Picture6"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Picture6"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Comments"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Minimum_Cash_Bal"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Minimum Cash Bal"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Number_Units"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Number Units"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Bldg_Sq_Ft"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Bldg Sq Ft"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Land_Sq_Ft"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Land Sq Ft"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Rent_Sq_Ft"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Rent Sq Ft"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Range"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Range"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Township"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Township"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "BookPage"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Book Page"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "County"
        Me.DataGridViewTextBoxColumn69.HeaderText = "County"
        Me.PropertyDataGridView.AutoGenerateColumns = False
        Me.PropertyDataGridView.DataSource = Me.PropertyBindingSource
        Me.PropertyDataGridView.AllowUserToAddRows = False
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Size = New System.Drawing.Size(746, 655)
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer4.SplitterDistance = 170
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(746, 170)
        '
        'UsrState1
        '
        Me.UsrState1.Name = "UsrState1"
        Me.UsrState1.Location = New System.Drawing.Point(8, 8)
        Me.UsrState1.Size = New System.Drawing.Size(60, 22)
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Location = New System.Drawing.Point(74, 8)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(120, 22)
        '
        'Lease_AgentTextBox
        '
        Me.Lease_AgentTextBox.Name = "Lease_AgentTextBox"
        Me.Lease_AgentTextBox.Location = New System.Drawing.Point(200, 8)
        Me.Lease_AgentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Lease_AgentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Lease_Agent", True))
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Location = New System.Drawing.Point(366, 8)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(120, 22)
        '
        'CityTextBox
        '
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Location = New System.Drawing.Point(492, 8)
        Me.CityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "City", True))
        '
        'Address_2TextBox
        '
        Me.Address_2TextBox.Name = "Address_2TextBox"
        Me.Address_2TextBox.Location = New System.Drawing.Point(8, 34)
        Me.Address_2TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Address_2", True))
        '
        'Address_1TextBox
        '
        Me.Address_1TextBox.Name = "Address_1TextBox"
        Me.Address_1TextBox.Location = New System.Drawing.Point(174, 34)
        Me.Address_1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Address_1", True))
        '
        'Property_NameTextBox
        '
        Me.Property_NameTextBox.Name = "Property_NameTextBox"
        Me.Property_NameTextBox.Location = New System.Drawing.Point(340, 34)
        Me.Property_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Property_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Property_Name", True))
        '
        'UsrZip1
        '
        Me.UsrZip1.Name = "UsrZip1"
        Me.UsrZip1.Location = New System.Drawing.Point(506, 34)
        Me.UsrZip1.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip1.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.PropertyBindingSource, "Zip_Code", True))
        '
        'AutoBillCheckBox
        '
        Me.AutoBillCheckBox.Name = "AutoBillCheckBox"
        Me.AutoBillCheckBox.Location = New System.Drawing.Point(8, 60)
        Me.AutoBillCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.AutoBillCheckBox.Text = "Auto Bill"
        Me.AutoBillCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PropertyBindingSource, "AutoBill", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'lblAgent
        '
        Me.lblAgent.Name = "lblAgent"
        Me.lblAgent.Location = New System.Drawing.Point(184, 60)
        Me.lblAgent.Size = New System.Drawing.Size(120, 22)
        Me.lblAgent.Text = ""
        Me.lblAgent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAgentPhone
        '
        Me.lblAgentPhone.Name = "lblAgentPhone"
        Me.lblAgentPhone.Location = New System.Drawing.Point(310, 60)
        Me.lblAgentPhone.Size = New System.Drawing.Size(120, 22)
        Me.lblAgentPhone.Text = ""
        Me.lblAgentPhone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(436, 60)
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.Text = "Zoning:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZoningTextBox
        '
        Me.ZoningTextBox.Name = "ZoningTextBox"
        Me.ZoningTextBox.Location = New System.Drawing.Point(562, 60)
        Me.ZoningTextBox.Size = New System.Drawing.Size(160, 22)
        Me.ZoningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Zoning", True))
        '
        'TabControl1
        '
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Size = New System.Drawing.Size(746, 481)
        '
        'Building
        '
        Me.Building.Name = "Building"
        Me.Building.Text = "Building"
        Me.Building.UseVisualStyleBackColor = True
        Me.Building.Location = New System.Drawing.Point(4, 22)
        Me.Building.Size = New System.Drawing.Size(738, 455)
        '
        'UsrPicBar1
        '
        Me.UsrPicBar1.Name = "UsrPicBar1"
        Me.UsrPicBar1.Location = New System.Drawing.Point(8, 8)
        Me.UsrPicBar1.Size = New System.Drawing.Size(160, 120)
        '
        'UsrPicBar6
        '
        Me.UsrPicBar6.Name = "UsrPicBar6"
        Me.UsrPicBar6.Location = New System.Drawing.Point(174, 8)
        Me.UsrPicBar6.Size = New System.Drawing.Size(160, 120)
        '
        'UsrPicBar5
        '
        Me.UsrPicBar5.Name = "UsrPicBar5"
        Me.UsrPicBar5.Location = New System.Drawing.Point(340, 8)
        Me.UsrPicBar5.Size = New System.Drawing.Size(160, 120)
        '
        'UsrPicBar4
        '
        Me.UsrPicBar4.Name = "UsrPicBar4"
        Me.UsrPicBar4.Location = New System.Drawing.Point(506, 8)
        Me.UsrPicBar4.Size = New System.Drawing.Size(160, 120)
        '
        'UsrPicBar3
        '
        Me.UsrPicBar3.Name = "UsrPicBar3"
        Me.UsrPicBar3.Location = New System.Drawing.Point(8, 132)
        Me.UsrPicBar3.Size = New System.Drawing.Size(160, 120)
        '
        'UsrPicBar2
        '
        Me.UsrPicBar2.Name = "UsrPicBar2"
        Me.UsrPicBar2.Location = New System.Drawing.Point(174, 132)
        Me.UsrPicBar2.Size = New System.Drawing.Size(160, 120)
        '
        'Land_Sq_FtTextBox
        '
        Me.Land_Sq_FtTextBox.Name = "Land_Sq_FtTextBox"
        Me.Land_Sq_FtTextBox.Location = New System.Drawing.Point(340, 132)
        Me.Land_Sq_FtTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Land_Sq_FtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Land_Sq_Ft", True))
        '
        'Bldg_Sq_FtTextBox
        '
        Me.Bldg_Sq_FtTextBox.Name = "Bldg_Sq_FtTextBox"
        Me.Bldg_Sq_FtTextBox.Location = New System.Drawing.Point(506, 132)
        Me.Bldg_Sq_FtTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bldg_Sq_FtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Bldg_Sq_Ft", True))
        '
        'Rent_Sq_FtTextBox
        '
        Me.Rent_Sq_FtTextBox.Name = "Rent_Sq_FtTextBox"
        Me.Rent_Sq_FtTextBox.Location = New System.Drawing.Point(8, 256)
        Me.Rent_Sq_FtTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Rent_Sq_FtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Rent_Sq_Ft", True))
        '
        'Number_UnitsTextBox
        '
        Me.Number_UnitsTextBox.Name = "Number_UnitsTextBox"
        Me.Number_UnitsTextBox.Location = New System.Drawing.Point(174, 256)
        Me.Number_UnitsTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Number_UnitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Number_Units", True))
        '
        'Parking_SpacesTextBox
        '
        Me.Parking_SpacesTextBox.Name = "Parking_SpacesTextBox"
        Me.Parking_SpacesTextBox.Location = New System.Drawing.Point(340, 256)
        Me.Parking_SpacesTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Parking_SpacesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Parking_Spaces", True))
        '
        'Property_DescTextBox
        '
        Me.Property_DescTextBox.Name = "Property_DescTextBox"
        Me.Property_DescTextBox.Location = New System.Drawing.Point(4, 288)
        Me.Property_DescTextBox.Size = New System.Drawing.Size(730, 60)
        Me.Property_DescTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Property_DescTextBox.Multiline = True
        Me.Property_DescTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Property_DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Property_Desc", True))
        '
        'Management
        '
        Me.Management.Name = "Management"
        Me.Management.Text = "Management"
        Me.Management.UseVisualStyleBackColor = True
        Me.Management.Location = New System.Drawing.Point(4, 22)
        Me.Management.Size = New System.Drawing.Size(738, 455)
        '
        'Mgmt_NameTextBox1
        '
        Me.Mgmt_NameTextBox1.Name = "Mgmt_NameTextBox1"
        Me.Mgmt_NameTextBox1.Location = New System.Drawing.Point(8, 8)
        Me.Mgmt_NameTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.Mgmt_NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Name", True))
        '
        'UsrState2
        '
        Me.UsrState2.Name = "UsrState2"
        Me.UsrState2.Location = New System.Drawing.Point(174, 8)
        Me.UsrState2.Size = New System.Drawing.Size(60, 22)
        '
        'Minimum_Cash_BalTextBox
        '
        Me.Minimum_Cash_BalTextBox.Name = "Minimum_Cash_BalTextBox"
        Me.Minimum_Cash_BalTextBox.Location = New System.Drawing.Point(240, 8)
        Me.Minimum_Cash_BalTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Minimum_Cash_BalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Minimum_Cash_Bal", True))
        '
        'Report_FootingTextBox
        '
        Me.Report_FootingTextBox.Name = "Report_FootingTextBox"
        Me.Report_FootingTextBox.Location = New System.Drawing.Point(406, 8)
        Me.Report_FootingTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Report_FootingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Report_Footing", True))
        '
        'Report_HeadingTextBox
        '
        Me.Report_HeadingTextBox.Name = "Report_HeadingTextBox"
        Me.Report_HeadingTextBox.Location = New System.Drawing.Point(572, 8)
        Me.Report_HeadingTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Report_HeadingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Report_Heading", True))
        '
        'Mgmt_AddressTextBox
        '
        Me.Mgmt_AddressTextBox.Name = "Mgmt_AddressTextBox"
        Me.Mgmt_AddressTextBox.Location = New System.Drawing.Point(8, 34)
        Me.Mgmt_AddressTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Mgmt_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Address", True))
        '
        'Mgmt_CityTextBox
        '
        Me.Mgmt_CityTextBox.Name = "Mgmt_CityTextBox"
        Me.Mgmt_CityTextBox.Location = New System.Drawing.Point(174, 34)
        Me.Mgmt_CityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Mgmt_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_City", True))
        '
        'Mgmt_FeesTextBox
        '
        Me.Mgmt_FeesTextBox.Name = "Mgmt_FeesTextBox"
        Me.Mgmt_FeesTextBox.Location = New System.Drawing.Point(426, 20)
        Me.Mgmt_FeesTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Mgmt_FeesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Fixed", True))
        '
        'UsrZip2
        '
        Me.UsrZip2.Name = "UsrZip2"
        Me.UsrZip2.Location = New System.Drawing.Point(506, 34)
        Me.UsrZip2.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip2.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.PropertyBindingSource, "Mgmt_Zip", True))
        '
        'UsrPicBar7
        '
        Me.UsrPicBar7.Name = "UsrPicBar7"
        Me.UsrPicBar7.Location = New System.Drawing.Point(8, 60)
        Me.UsrPicBar7.Size = New System.Drawing.Size(160, 120)
        '
        'Mgmt_NameTextBox
        '
        Me.Mgmt_NameTextBox.Name = "Mgmt_NameTextBox"
        Me.Mgmt_NameTextBox.Location = New System.Drawing.Point(174, 60)
        Me.Mgmt_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Mgmt_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Name", True))
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Location = New System.Drawing.Point(340, 60)
        Me.NumericUpDown3.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PropertyBindingSource, "DefaultGraceDays", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0D))
        '
        'DefaultLateFeeTextBox
        '
        Me.DefaultLateFeeTextBox.Name = "DefaultLateFeeTextBox"
        Me.DefaultLateFeeTextBox.Location = New System.Drawing.Point(416, 60)
        Me.DefaultLateFeeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.DefaultLateFeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "DefaultLateFee", True))
        '
        'AutoLateCheckBox
        '
        Me.AutoLateCheckBox.Name = "AutoLateCheckBox"
        Me.AutoLateCheckBox.Location = New System.Drawing.Point(8, 184)
        Me.AutoLateCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.AutoLateCheckBox.Text = "Auto Late"
        Me.AutoLateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PropertyBindingSource, "AutoLate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(184, 184)
        Me.Label18.Size = New System.Drawing.Size(120, 22)
        Me.Label18.Text = ""
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(310, 184)
        Me.Label12.Size = New System.Drawing.Size(120, 22)
        Me.Label12.Text = "Late Fee Threshold:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LateFeeThresholdTextBox
        '
        Me.LateFeeThresholdTextBox.Name = "LateFeeThresholdTextBox"
        Me.LateFeeThresholdTextBox.Location = New System.Drawing.Point(436, 184)
        Me.LateFeeThresholdTextBox.Size = New System.Drawing.Size(160, 22)
        Me.LateFeeThresholdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "LateFeeThreshold", True))
        '
        'Mgmt_PhoneTextBox
        '
        Me.Mgmt_PhoneTextBox.Name = "Mgmt_PhoneTextBox"
        Me.Mgmt_PhoneTextBox.Location = New System.Drawing.Point(602, 184)
        Me.Mgmt_PhoneTextBox.Size = New System.Drawing.Size(120, 22)
        Me.Mgmt_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Phone", True))
        '
        'MskMGMTSSN
        '
        Me.MskMGMTSSN.Name = "MskMGMTSSN"
        Me.MskMGMTSSN.Location = New System.Drawing.Point(8, 210)
        Me.MskMGMTSSN.Size = New System.Drawing.Size(120, 22)
        Me.MskMGMTSSN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_TIN", True))
        '
        'ComboBox2
        '
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(134, 210)
        Me.ComboBox2.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox2.Items.AddRange(New Object() {"Soc Sec Number", "Tax ID Number"})
        '
        'GroupBox1
        '
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(4, 242)
        Me.GroupBox1.Size = New System.Drawing.Size(730, 120)
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Text = "Management Fee"
        '
        'lblAmount
        '
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Location = New System.Drawing.Point(300, 20)
        Me.lblAmount.Size = New System.Drawing.Size(120, 22)
        Me.lblAmount.Text = "Fixed Amount:"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbFormat
        '
        Me.cmbFormat.Name = "cmbFormat"
        Me.cmbFormat.Location = New System.Drawing.Point(134, 20)
        Me.cmbFormat.Size = New System.Drawing.Size(160, 22)
        Me.cmbFormat.Items.AddRange(New Object() {"Fixed Amount", "Fixed + Percentage", "Fixed + Percentage (2)", "Fixed + Percentage (3)", "Percentage"})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Location = New System.Drawing.Point(134, 46)
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PropertyBindingSource, "Mgmt_Percent", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0D))
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(8, 20)
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.Text = "Format:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(502, 8)
        Me.Label5.Size = New System.Drawing.Size(120, 22)
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPercent
        '
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Location = New System.Drawing.Point(8, 46)
        Me.lblPercent.Size = New System.Drawing.Size(120, 22)
        Me.lblPercent.Text = "Percent:"
        Me.lblPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'formula
        '
        Me.formula.Name = "formula"
        Me.formula.Location = New System.Drawing.Point(426, 46)
        Me.formula.Size = New System.Drawing.Size(160, 22)
        Me.formula.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Mgmt_Formula", True))
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(300, 46)
        Me.Label14.Size = New System.Drawing.Size(120, 22)
        Me.Label14.Text = "Formula:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(426, 34)
        Me.Label11.Size = New System.Drawing.Size(120, 22)
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Billing_MemoTextBox
        '
        Me.Billing_MemoTextBox.Name = "Billing_MemoTextBox"
        Me.Billing_MemoTextBox.Location = New System.Drawing.Point(4, 366)
        Me.Billing_MemoTextBox.Size = New System.Drawing.Size(730, 50)
        Me.Billing_MemoTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Billing_MemoTextBox.Multiline = True
        Me.Billing_MemoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Billing_MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Billing_Memo", True))
        '
        'Owner
        '
        Me.Owner.Name = "Owner"
        Me.Owner.Text = "Owner"
        Me.Owner.UseVisualStyleBackColor = True
        Me.Owner.Location = New System.Drawing.Point(4, 22)
        Me.Owner.Size = New System.Drawing.Size(738, 455)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Size = New System.Drawing.Size(738, 455)
        Me.SplitContainer1.SplitterDistance = 330
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem3, Me.BindingNavigatorCountItem3, Me.BindingNavigatorDeleteItem3, Me.BindingNavigatorMoveFirstItem3, Me.BindingNavigatorMovePreviousItem3, Me.BindingNavigatorPositionItem3, Me.BindingNavigatorMoveNextItem3, Me.BindingNavigatorMoveLastItem3, Me.BindingNavigatorSeparator11, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.ToolStripButton4, Me.btnemail, Me.ToolStripButton3, Me.btnOwnerLookup})
        Me.BindingNavigator3.BindingSource = Me.Owner_PropertyBindingSource
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.CountItem = Me.BindingNavigatorCountItem3
        Me.BindingNavigator3.DeleteItem = Me.BindingNavigatorDeleteItem3
        Me.BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem3
        Me.BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem3
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem3
        Me.BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem3
        Me.BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem3
        Me.BindingNavigatorAddNewItem3.Name = "BindingNavigatorAddNewItem3"
        Me.BindingNavigatorAddNewItem3.Text = "Add new"
        Me.BindingNavigatorAddNewItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorCountItem3.Name = "BindingNavigatorCountItem3"
        Me.BindingNavigatorCountItem3.Text = "of {0}"
        Me.BindingNavigatorDeleteItem3.Name = "BindingNavigatorDeleteItem3"
        Me.BindingNavigatorDeleteItem3.Text = "Delete"
        Me.BindingNavigatorDeleteItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem3.Name = "BindingNavigatorMoveFirstItem3"
        Me.BindingNavigatorMoveFirstItem3.Text = "|<"
        Me.BindingNavigatorMoveFirstItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem3.Name = "BindingNavigatorMovePreviousItem3"
        Me.BindingNavigatorMovePreviousItem3.Text = "<"
        Me.BindingNavigatorMovePreviousItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem3.Name = "BindingNavigatorPositionItem3"
        Me.BindingNavigatorPositionItem3.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem3.Text = "0"
        Me.BindingNavigatorMoveNextItem3.Name = "BindingNavigatorMoveNextItem3"
        Me.BindingNavigatorMoveNextItem3.Text = ">"
        Me.BindingNavigatorMoveNextItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem3.Name = "BindingNavigatorMoveLastItem3"
        Me.BindingNavigatorMoveLastItem3.Text = ">|"
        Me.BindingNavigatorMoveLastItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Owner List"
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Owner Labels"
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnemail.Name = "btnemail"
        Me.btnemail.Text = "Email"
        Me.btnemail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Contract Tickler"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnOwnerLookup.Name = "btnOwnerLookup"
        Me.btnOwnerLookup.CheckOnClick = True
        Me.btnOwnerLookup.Text = "Lookup"
        Me.btnOwnerLookup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.Size = New System.Drawing.Size(330, 25)
        '
        'Owner_PropertyDataGridView
        '
        Me.Owner_PropertyDataGridView.Name = "Owner_PropertyDataGridView"
        Me.Owner_PropertyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Owner_PropertyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Owner_PropertyDataGridView.Size = New System.Drawing.Size(330, 430)
        Me.Owner_PropertyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21})
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Property_Name"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Property Name"
        Me.Owner_PropertyDataGridView.AutoGenerateColumns = False
        Me.Owner_PropertyDataGridView.DataSource = Me.Owner_PropertyBindingSource
        Me.Owner_PropertyDataGridView.AllowUserToAddRows = False
        '
        'TabControl2
        '
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Size = New System.Drawing.Size(404, 455)
        '
        'TabPage5
        '
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Name"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Size = New System.Drawing.Size(396, 429)
        '
        'NameTextBox
        '
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Location = New System.Drawing.Point(8, 8)
        Me.NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Name", True))
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Location = New System.Drawing.Point(174, 8)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(120, 22)
        '
        'cmbRole
        '
        Me.cmbRole.Name = "cmbRole"
        Me.cmbRole.Location = New System.Drawing.Point(8, 34)
        Me.cmbRole.Size = New System.Drawing.Size(160, 22)
        Me.cmbRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRole.Items.AddRange(New Object() {"Owner", "Officer", "Management"})
        '
        'Person_to_ContactTextBox
        '
        Me.Person_to_ContactTextBox.Name = "Person_to_ContactTextBox"
        Me.Person_to_ContactTextBox.Location = New System.Drawing.Point(174, 34)
        Me.Person_to_ContactTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Person_to_ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Person_to_Contact", True))
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(8, 60)
        Me.Label13.Size = New System.Drawing.Size(120, 22)
        Me.Label13.Text = "Msk SSN:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MskSSN
        '
        Me.MskSSN.Name = "MskSSN"
        Me.MskSSN.Location = New System.Drawing.Point(134, 60)
        Me.MskSSN.Size = New System.Drawing.Size(120, 22)
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(8, 86)
        Me.Label17.Size = New System.Drawing.Size(120, 22)
        Me.Label17.Text = ""
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.Location = New System.Drawing.Point(134, 86)
        Me.MaskedTextBox5.Size = New System.Drawing.Size(120, 22)
        '
        'TitleLabel
        '
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Location = New System.Drawing.Point(8, 112)
        Me.TitleLabel.Size = New System.Drawing.Size(120, 22)
        Me.TitleLabel.Text = "Tin:"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTin
        '
        Me.cmbTin.Name = "cmbTin"
        Me.cmbTin.Location = New System.Drawing.Point(134, 112)
        Me.cmbTin.Size = New System.Drawing.Size(160, 22)
        Me.cmbTin.Items.AddRange(New Object() {"Soc Sec Number", "Tax ID Number"})
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Location = New System.Drawing.Point(8, 138)
        Me.MaskedTextBox4.Size = New System.Drawing.Size(120, 22)
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Location = New System.Drawing.Point(134, 138)
        Me.TitleTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'TabPage6
        '
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Address"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Size = New System.Drawing.Size(396, 429)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Location = New System.Drawing.Point(8, 8)
        Me.EmailTextBox.Size = New System.Drawing.Size(160, 22)
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Email", True))
        '
        'Address_3TextBox
        '
        Me.Address_3TextBox.Name = "Address_3TextBox"
        Me.Address_3TextBox.Location = New System.Drawing.Point(174, 8)
        Me.Address_3TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Address_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Address_3", True))
        '
        'CityTextBox1
        '
        Me.CityTextBox1.Name = "CityTextBox1"
        Me.CityTextBox1.Location = New System.Drawing.Point(8, 34)
        Me.CityTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.CityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "City", True))
        '
        'Address_2TextBox1
        '
        Me.Address_2TextBox1.Name = "Address_2TextBox1"
        Me.Address_2TextBox1.Location = New System.Drawing.Point(174, 34)
        Me.Address_2TextBox1.Size = New System.Drawing.Size(160, 22)
        Me.Address_2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Address_2", True))
        '
        'Address_1TextBox1
        '
        Me.Address_1TextBox1.Name = "Address_1TextBox1"
        Me.Address_1TextBox1.Location = New System.Drawing.Point(8, 60)
        Me.Address_1TextBox1.Size = New System.Drawing.Size(160, 22)
        Me.Address_1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Address_1", True))
        '
        'UsrZip3
        '
        Me.UsrZip3.Name = "UsrZip3"
        Me.UsrZip3.Location = New System.Drawing.Point(174, 60)
        Me.UsrZip3.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip3.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.OwnerBindingSource, "Zip_Code", True))
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(8, 86)
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'UsrState3
        '
        Me.UsrState3.Name = "UsrState3"
        Me.UsrState3.Location = New System.Drawing.Point(174, 86)
        Me.UsrState3.Size = New System.Drawing.Size(60, 22)
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Contract"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Size = New System.Drawing.Size(396, 429)
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Location = New System.Drawing.Point(134, 138)
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Owner_PropertyBindingSource, "Interest_in_Property", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0D))
        '
        'ContractEndDateTimePicker
        '
        Me.ContractEndDateTimePicker.Name = "ContractEndDateTimePicker"
        Me.ContractEndDateTimePicker.Location = New System.Drawing.Point(84, 8)
        Me.ContractEndDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.ContractEndDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OwnerBindingSource, "ContractEnd", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'ContractStartDateTimePicker
        '
        Me.ContractStartDateTimePicker.Name = "ContractStartDateTimePicker"
        Me.ContractStartDateTimePicker.Location = New System.Drawing.Point(230, 8)
        Me.ContractStartDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.ContractStartDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OwnerBindingSource, "ContractStart", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "User Fields"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Size = New System.Drawing.Size(396, 429)
        '
        'UserFieldsDataGridView2
        '
        Me.UserFieldsDataGridView2.Name = "UserFieldsDataGridView2"
        Me.UserFieldsDataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserFieldsDataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.UserFieldsDataGridView2.Size = New System.Drawing.Size(396, 429)
        Me.UserFieldsDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn28, Me.Column1})
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "User_Title"
        Me.DataGridViewTextBoxColumn25.HeaderText = "User Title"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "User_Format"
        Me.DataGridViewTextBoxColumn28.HeaderText = "User Format"
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = ""
        Me.UserFieldsDataGridView2.DataSource = Me.OUserFieldBindingSource
        Me.UserFieldsDataGridView2.AllowUserToAddRows = False
        '
        'TabPage7
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Notes"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Size = New System.Drawing.Size(396, 429)
        '
        'NotesTextBox1
        '
        Me.NotesTextBox1.Name = "NotesTextBox1"
        Me.NotesTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotesTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.NotesTextBox1.Size = New System.Drawing.Size(396, 429)
        Me.NotesTextBox1.Multiline = True
        Me.NotesTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OwnerBindingSource, "Notes", True))
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Interest"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Size = New System.Drawing.Size(396, 429)
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(8, 8)
        Me.TextBox2.Size = New System.Drawing.Size(160, 22)
        '
        'Total_RentTextBox
        '
        Me.Total_RentTextBox.Name = "Total_RentTextBox"
        Me.Total_RentTextBox.Location = New System.Drawing.Point(174, 8)
        Me.Total_RentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Total_RentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_PropertyBindingSource, "Total_Rent", True))
        '
        'TabPage4
        '
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Lookup"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Size = New System.Drawing.Size(396, 429)
        '
        'OwnerDataGridView1
        '
        Me.OwnerDataGridView1.Name = "OwnerDataGridView1"
        Me.OwnerDataGridView1.Visible = False
        Me.OwnerDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OwnerDataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.OwnerDataGridView1.Size = New System.Drawing.Size(396, 429)
        Me.OwnerDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Owner_Name, Me.Property_Name, Me.PropID, Me.GroupIDDataGridViewTextBoxColumn, Me.Status, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn55})
        Me.Owner_Name.Name = "Owner_Name"
        Me.Owner_Name.DataPropertyName = "Owner_Name"
        Me.Owner_Name.HeaderText = "Owner Name"
        Me.Property_Name.Name = "Property_Name"
        Me.Property_Name.DataPropertyName = "Property_Name"
        Me.Property_Name.HeaderText = "Property Name"
        Me.PropID.Name = "PropID"
        Me.PropID.HeaderText = "Prop ID"
        Me.GroupIDDataGridViewTextBoxColumn.Name = "GroupIDDataGridViewTextBoxColumn"
        Me.GroupIDDataGridViewTextBoxColumn.DataPropertyName = "Group_ID"
        Me.GroupIDDataGridViewTextBoxColumn.HeaderText = "Group ID"
        Me.Status.Name = "Status"
        Me.Status.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Interest_in_Property"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Interest in Property"
        Me.OwnerDataGridView1.DataSource = Me.FindOwnerBindingSource1
        Me.OwnerDataGridView1.AllowUserToAddRows = False
        '
        'pnlNewOwner
        '
        Me.pnlNewOwner.Name = "pnlNewOwner"
        Me.pnlNewOwner.Visible = False
        Me.pnlNewOwner.Location = New System.Drawing.Point(200, 40)
        Me.pnlNewOwner.Size = New System.Drawing.Size(460, 300)
        Me.pnlNewOwner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnNewOwnerCancel
        '
        Me.btnNewOwnerCancel.Name = "btnNewOwnerCancel"
        Me.btnNewOwnerCancel.Location = New System.Drawing.Point(8, 8)
        Me.btnNewOwnerCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnNewOwnerCancel.Text = "Cancel"
        Me.btnNewOwnerCancel.UseVisualStyleBackColor = True
        '
        'btnNewOwnerOK
        '
        Me.btnNewOwnerOK.Name = "btnNewOwnerOK"
        Me.btnNewOwnerOK.Location = New System.Drawing.Point(114, 8)
        Me.btnNewOwnerOK.Size = New System.Drawing.Size(100, 22)
        Me.btnNewOwnerOK.Text = "OK"
        Me.btnNewOwnerOK.UseVisualStyleBackColor = True
        Me.btnNewOwnerOK.Enabled = False
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(8, 34)
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.Text = "New Owner:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNewOwner
        '
        Me.txtNewOwner.Name = "txtNewOwner"
        Me.txtNewOwner.Location = New System.Drawing.Point(134, 34)
        Me.txtNewOwner.Size = New System.Drawing.Size(160, 22)
        Me.txtNewOwner.Enabled = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(300, 34)
        Me.RadioButton2.Size = New System.Drawing.Size(150, 22)
        Me.RadioButton2.Text = "Existing owner"
        '
        'RadioButton1
        '
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(8, 60)
        Me.RadioButton1.Size = New System.Drawing.Size(150, 22)
        Me.RadioButton1.Text = "New owner"
        '
        'OwnerDataGridView
        '
        Me.OwnerDataGridView.Name = "OwnerDataGridView"
        Me.OwnerDataGridView.Location = New System.Drawing.Point(4, 92)
        Me.OwnerDataGridView.Size = New System.Drawing.Size(452, 208)
        Me.OwnerDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.OwnerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn})
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.OwnerDataGridView.AutoGenerateColumns = False
        Me.OwnerDataGridView.DataSource = Me.NewOwnerBindingSource
        Me.OwnerDataGridView.AllowUserToAddRows = False
        Me.OwnerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OwnerDataGridView.Enabled = False
        '
        'CAM
        '
        Me.CAM.Name = "CAM"
        Me.CAM.Text = "CAM"
        Me.CAM.UseVisualStyleBackColor = True
        Me.CAM.Location = New System.Drawing.Point(4, 22)
        Me.CAM.Size = New System.Drawing.Size(738, 455)
        '
        'BindingNavigator5
        '
        Me.BindingNavigator5.Name = "BindingNavigator5"
        Me.BindingNavigator5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem5, Me.BindingNavigatorMoveFirstItem5, Me.BindingNavigatorMovePreviousItem5, Me.BindingNavigatorPositionItem5, Me.BindingNavigatorMoveNextItem5, Me.BindingNavigatorMoveLastItem5})
        Me.BindingNavigator5.BindingSource = Me.OtherAcctsBindingSource
        Me.BindingNavigator5.AddNewItem = Nothing
        Me.BindingNavigator5.DeleteItem = Nothing
        Me.BindingNavigator5.CountItem = Me.BindingNavigatorCountItem5
        Me.BindingNavigator5.MoveFirstItem = Me.BindingNavigatorMoveFirstItem5
        Me.BindingNavigator5.MovePreviousItem = Me.BindingNavigatorMovePreviousItem5
        Me.BindingNavigator5.PositionItem = Me.BindingNavigatorPositionItem5
        Me.BindingNavigator5.MoveNextItem = Me.BindingNavigatorMoveNextItem5
        Me.BindingNavigator5.MoveLastItem = Me.BindingNavigatorMoveLastItem5
        Me.BindingNavigatorCountItem5.Name = "BindingNavigatorCountItem5"
        Me.BindingNavigatorCountItem5.Text = "of {0}"
        Me.BindingNavigatorMoveFirstItem5.Name = "BindingNavigatorMoveFirstItem5"
        Me.BindingNavigatorMoveFirstItem5.Text = "|<"
        Me.BindingNavigatorMoveFirstItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem5.Name = "BindingNavigatorMovePreviousItem5"
        Me.BindingNavigatorMovePreviousItem5.Text = "<"
        Me.BindingNavigatorMovePreviousItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem5.Name = "BindingNavigatorPositionItem5"
        Me.BindingNavigatorPositionItem5.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem5.Text = "0"
        Me.BindingNavigatorMoveNextItem5.Name = "BindingNavigatorMoveNextItem5"
        Me.BindingNavigatorMoveNextItem5.Text = ">"
        Me.BindingNavigatorMoveNextItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem5.Name = "BindingNavigatorMoveLastItem5"
        Me.BindingNavigatorMoveLastItem5.Text = ">|"
        Me.BindingNavigatorMoveLastItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator5.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator5.Size = New System.Drawing.Size(738, 25)
        '
        'UserFieldsDataGridView
        '
        Me.UserFieldsDataGridView.Name = "UserFieldsDataGridView"
        Me.UserFieldsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserFieldsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.UserFieldsDataGridView.Size = New System.Drawing.Size(738, 430)
        Me.UserFieldsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CAMTITLEDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn1, Me.CAMFORMATDataGridViewTextBoxColumn, Me.CAMChargeDataGridViewTextBoxColumn, Me.CAMDUEDataGridViewTextBoxColumn})
        Me.CAMTITLEDataGridViewTextBoxColumn.Name = "CAMTITLEDataGridViewTextBoxColumn"
        Me.CAMTITLEDataGridViewTextBoxColumn.DataPropertyName = "CAM_TITLE"
        Me.CAMTITLEDataGridViewTextBoxColumn.HeaderText = "CAM TITLE"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.CAMFORMATDataGridViewTextBoxColumn.Name = "CAMFORMATDataGridViewTextBoxColumn"
        Me.CAMFORMATDataGridViewTextBoxColumn.DataPropertyName = "CAM_FORMAT"
        Me.CAMFORMATDataGridViewTextBoxColumn.HeaderText = "CAM FORMAT"
        Me.CAMChargeDataGridViewTextBoxColumn.Name = "CAMChargeDataGridViewTextBoxColumn"
        Me.CAMChargeDataGridViewTextBoxColumn.DataPropertyName = "CAM_Charge"
        Me.CAMChargeDataGridViewTextBoxColumn.HeaderText = "CAM Charge"
        Me.CAMDUEDataGridViewTextBoxColumn.Name = "CAMDUEDataGridViewTextBoxColumn"
        Me.CAMDUEDataGridViewTextBoxColumn.DataPropertyName = "CAM_DUE"
        Me.CAMDUEDataGridViewTextBoxColumn.HeaderText = "CAM DUE"
        Me.UserFieldsDataGridView.AutoGenerateColumns = False
        Me.UserFieldsDataGridView.DataSource = Me.OtherAcctsBindingSource
        Me.UserFieldsDataGridView.AllowUserToAddRows = False
        '
        'Legal
        '
        Me.Legal.Name = "Legal"
        Me.Legal.Text = "Legal"
        Me.Legal.UseVisualStyleBackColor = True
        Me.Legal.Location = New System.Drawing.Point(4, 22)
        Me.Legal.Size = New System.Drawing.Size(738, 455)
        '
        'MunicipalityTextBox
        '
        Me.MunicipalityTextBox.Name = "MunicipalityTextBox"
        Me.MunicipalityTextBox.Location = New System.Drawing.Point(8, 8)
        Me.MunicipalityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.MunicipalityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Municipality", True))
        '
        'BlockTextBox
        '
        Me.BlockTextBox.Name = "BlockTextBox"
        Me.BlockTextBox.Location = New System.Drawing.Point(174, 8)
        Me.BlockTextBox.Size = New System.Drawing.Size(160, 22)
        Me.BlockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Block", True))
        '
        'APNTextBox
        '
        Me.APNTextBox.Name = "APNTextBox"
        Me.APNTextBox.Location = New System.Drawing.Point(340, 8)
        Me.APNTextBox.Size = New System.Drawing.Size(160, 22)
        Me.APNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "APN", True))
        '
        'LotTextBox
        '
        Me.LotTextBox.Name = "LotTextBox"
        Me.LotTextBox.Location = New System.Drawing.Point(506, 8)
        Me.LotTextBox.Size = New System.Drawing.Size(160, 22)
        Me.LotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Lot", True))
        '
        'DivisionTextBox
        '
        Me.DivisionTextBox.Name = "DivisionTextBox"
        Me.DivisionTextBox.Location = New System.Drawing.Point(8, 34)
        Me.DivisionTextBox.Size = New System.Drawing.Size(160, 22)
        Me.DivisionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Division", True))
        '
        'BookPageTextBox
        '
        Me.BookPageTextBox.Name = "BookPageTextBox"
        Me.BookPageTextBox.Location = New System.Drawing.Point(174, 34)
        Me.BookPageTextBox.Size = New System.Drawing.Size(160, 22)
        Me.BookPageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "BookPage", True))
        '
        'RangeTextBox
        '
        Me.RangeTextBox.Name = "RangeTextBox"
        Me.RangeTextBox.Location = New System.Drawing.Point(340, 34)
        Me.RangeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.RangeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Range", True))
        '
        'TownshipTextBox
        '
        Me.TownshipTextBox.Name = "TownshipTextBox"
        Me.TownshipTextBox.Location = New System.Drawing.Point(506, 34)
        Me.TownshipTextBox.Size = New System.Drawing.Size(160, 22)
        Me.TownshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Township", True))
        '
        'CountyTextBox
        '
        Me.CountyTextBox.Name = "CountyTextBox"
        Me.CountyTextBox.Location = New System.Drawing.Point(8, 60)
        Me.CountyTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "County", True))
        '
        'Property_CostTextBox
        '
        Me.Property_CostTextBox.Name = "Property_CostTextBox"
        Me.Property_CostTextBox.Location = New System.Drawing.Point(174, 60)
        Me.Property_CostTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Property_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Property_Cost", True))
        '
        'Market_ValueTextBox
        '
        Me.Market_ValueTextBox.Name = "Market_ValueTextBox"
        Me.Market_ValueTextBox.Location = New System.Drawing.Point(340, 60)
        Me.Market_ValueTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Market_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Market_Value", True))
        '
        'Legal_DescTextBox
        '
        Me.Legal_DescTextBox.Name = "Legal_DescTextBox"
        Me.Legal_DescTextBox.Location = New System.Drawing.Point(4, 92)
        Me.Legal_DescTextBox.Size = New System.Drawing.Size(730, 60)
        Me.Legal_DescTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Legal_DescTextBox.Multiline = True
        Me.Legal_DescTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Legal_DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Legal_Desc", True))
        '
        'Insurance
        '
        Me.Insurance.Name = "Insurance"
        Me.Insurance.Text = "Insurance"
        Me.Insurance.UseVisualStyleBackColor = True
        Me.Insurance.Location = New System.Drawing.Point(4, 22)
        Me.Insurance.Size = New System.Drawing.Size(738, 455)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Size = New System.Drawing.Size(738, 455)
        Me.SplitContainer5.SplitterDistance = 330
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.btnInsDel, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripTextBox3, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator6, Me.btnInsAdd, Me.btnInsSave, Me.ToolStripSeparator7, Me.ToolStripButton26, Me.btnInsEmail, Me.ToolStripButton25})
        Me.BindingNavigator1.BindingSource = Me.InsuranceBindingSource
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = ""
        Me.btnInsDel.Name = "btnInsDel"
        Me.btnInsDel.Text = "Delete"
        Me.btnInsDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "ToolStripButton21"
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Text = "ToolStripButton22"
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Text = "ToolStripButton23"
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Text = "ToolStripButton24"
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.btnInsAdd.Name = "btnInsAdd"
        Me.btnInsAdd.Text = "Add"
        Me.btnInsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnInsSave.Name = "btnInsSave"
        Me.btnInsSave.Text = "Save"
        Me.btnInsSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Text = "Insurance Report"
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnInsEmail.Name = "btnInsEmail"
        Me.btnInsEmail.Text = "Email"
        Me.btnInsEmail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Text = "Renewal Tickler"
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.Size = New System.Drawing.Size(330, 25)
        '
        'InsuranceDataGridView
        '
        Me.InsuranceDataGridView.Name = "InsuranceDataGridView"
        Me.InsuranceDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InsuranceDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.InsuranceDataGridView.Size = New System.Drawing.Size(330, 430)
        Me.InsuranceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn18, Me.TypeCol})
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Policy_Number"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Policy Number"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.TypeCol.Name = "TypeCol"
        Me.TypeCol.HeaderText = "Type"
        Me.InsuranceDataGridView.DataSource = Me.InsuranceBindingSource
        Me.InsuranceDataGridView.AllowUserToAddRows = False
        '
        'Annual_CostTextBox
        '
        Me.Annual_CostTextBox.Name = "Annual_CostTextBox"
        Me.Annual_CostTextBox.Location = New System.Drawing.Point(8, 8)
        Me.Annual_CostTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Annual_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Annual Cost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'AgentTextBox
        '
        Me.AgentTextBox.Name = "AgentTextBox"
        Me.AgentTextBox.Location = New System.Drawing.Point(174, 8)
        Me.AgentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AgentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Agent", True))
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Location = New System.Drawing.Point(8, 34)
        Me.EmailTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Email", True))
        '
        'UsrState4
        '
        Me.UsrState4.Name = "UsrState4"
        Me.UsrState4.Location = New System.Drawing.Point(174, 34)
        Me.UsrState4.Size = New System.Drawing.Size(60, 22)
        Me.UsrState4.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.InsuranceBindingSource, "State", True))
        '
        'UsrZip4
        '
        Me.UsrZip4.Name = "UsrZip4"
        Me.UsrZip4.Location = New System.Drawing.Point(240, 34)
        Me.UsrZip4.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip4.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.InsuranceBindingSource, "Zip", True))
        '
        'CityTextBox2
        '
        Me.CityTextBox2.Name = "CityTextBox2"
        Me.CityTextBox2.Location = New System.Drawing.Point(8, 60)
        Me.CityTextBox2.Size = New System.Drawing.Size(160, 22)
        Me.CityTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "City", True))
        '
        'Address1TextBox
        '
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Location = New System.Drawing.Point(174, 60)
        Me.Address1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Address1", True))
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Location = New System.Drawing.Point(8, 86)
        Me.AddressTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Address", True))
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Location = New System.Drawing.Point(174, 86)
        Me.MaskedTextBox7.Size = New System.Drawing.Size(120, 22)
        Me.MaskedTextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Emergency", True))
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.Location = New System.Drawing.Point(8, 112)
        Me.MaskedTextBox6.Size = New System.Drawing.Size(120, 22)
        Me.MaskedTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Fax", True))
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(134, 112)
        Me.ComboBox1.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox1.Items.AddRange(New Object() {"D&O", "Flood", "General", "HOA Master", "Home Warranty", "Liability", "Other", "Rental", "Title", "Workers Comp"})
        '
        'lblIns
        '
        Me.lblIns.Name = "lblIns"
        Me.lblIns.Location = New System.Drawing.Point(8, 138)
        Me.lblIns.Size = New System.Drawing.Size(120, 22)
        Me.lblIns.Text = "Insurance"
        Me.lblIns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Insurance_Co_PhoneTextBox
        '
        Me.Insurance_Co_PhoneTextBox.Name = "Insurance_Co_PhoneTextBox"
        Me.Insurance_Co_PhoneTextBox.Location = New System.Drawing.Point(134, 138)
        Me.Insurance_Co_PhoneTextBox.Size = New System.Drawing.Size(120, 22)
        Me.Insurance_Co_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Phone", True))
        '
        'Insured_ValueTextBox
        '
        Me.Insured_ValueTextBox.Name = "Insured_ValueTextBox"
        Me.Insured_ValueTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Insured_ValueTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Insured_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Value", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'Policy_NbrTextBox
        '
        Me.Policy_NbrTextBox.Name = "Policy_NbrTextBox"
        Me.Policy_NbrTextBox.Location = New System.Drawing.Point(174, 164)
        Me.Policy_NbrTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Policy_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Policy_Number", True))
        '
        'Insurance_CoTextBox
        '
        Me.Insurance_CoTextBox.Name = "Insurance_CoTextBox"
        Me.Insurance_CoTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Insurance_CoTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Insurance_CoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Company", True))
        '
        'Policy_Expiration_DateDateTimePicker
        '
        Me.Policy_Expiration_DateDateTimePicker.Name = "Policy_Expiration_DateDateTimePicker"
        Me.Policy_Expiration_DateDateTimePicker.Location = New System.Drawing.Point(174, 190)
        Me.Policy_Expiration_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Policy_Expiration_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InsuranceBindingSource, "Expiration", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Location = New System.Drawing.Point(4, 222)
        Me.NotesTextBox.Size = New System.Drawing.Size(396, 60)
        Me.NotesTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Notes", True))
        '
        'UserFields
        '
        Me.UserFields.Name = "UserFields"
        Me.UserFields.Text = "User Fields"
        Me.UserFields.UseVisualStyleBackColor = True
        Me.UserFields.Location = New System.Drawing.Point(4, 22)
        Me.UserFields.Size = New System.Drawing.Size(738, 455)
        '
        'UserFieldsDataGridView1
        '
        Me.UserFieldsDataGridView1.Name = "UserFieldsDataGridView1"
        Me.UserFieldsDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserFieldsDataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.UserFieldsDataGridView1.Size = New System.Drawing.Size(738, 455)
        Me.UserFieldsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserTitleDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.UserFormatDataGridViewTextBoxColumn})
        Me.UserTitleDataGridViewTextBoxColumn.Name = "UserTitleDataGridViewTextBoxColumn"
        Me.UserTitleDataGridViewTextBoxColumn.DataPropertyName = "User_Title"
        Me.UserTitleDataGridViewTextBoxColumn.HeaderText = "User Title"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.UserFormatDataGridViewTextBoxColumn.Name = "UserFormatDataGridViewTextBoxColumn"
        Me.UserFormatDataGridViewTextBoxColumn.DataPropertyName = "User_Format"
        Me.UserFormatDataGridViewTextBoxColumn.HeaderText = "User Format"
        Me.UserFieldsDataGridView1.AutoGenerateColumns = False
        Me.UserFieldsDataGridView1.DataSource = Me.UUSerFieldsBindingSource
        Me.UserFieldsDataGridView1.AllowUserToAddRows = False
        '
        'Notes
        '
        Me.Notes.Name = "Notes"
        Me.Notes.Text = "Notes"
        Me.Notes.UseVisualStyleBackColor = True
        Me.Notes.Location = New System.Drawing.Point(4, 22)
        Me.Notes.Size = New System.Drawing.Size(738, 455)
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommentsTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CommentsTextBox.Size = New System.Drawing.Size(738, 455)
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Comments", True))
        '
        'Attachments
        '
        Me.Attachments.Name = "Attachments"
        Me.Attachments.Text = "Attachments"
        Me.Attachments.UseVisualStyleBackColor = True
        Me.Attachments.Location = New System.Drawing.Point(4, 22)
        Me.Attachments.Size = New System.Drawing.Size(738, 455)
        '
        'BindingNavigator7
        '
        Me.BindingNavigator7.Name = "BindingNavigator7"
        Me.BindingNavigator7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripTextBox2, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator9, Me.ToolStripButton15, Me.ToolStripSeparator10, Me.btnRun})
        Me.BindingNavigator7.BindingSource = Me.AttachmentsBindingSource
        Me.BindingNavigator7.AddNewItem = Nothing
        Me.BindingNavigator7.DeleteItem = Nothing
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = ""
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "ToolStripButton14"
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "Add Attachment"
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Text = "Open"
        Me.btnRun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator7.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator7.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator7.Size = New System.Drawing.Size(738, 25)
        '
        'AttachmentsDataGridView
        '
        Me.AttachmentsDataGridView.Name = "AttachmentsDataGridView"
        Me.AttachmentsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AttachmentsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AttachmentsDataGridView.Size = New System.Drawing.Size(738, 430)
        Me.AttachmentsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "File"
        Me.DataGridViewTextBoxColumn11.HeaderText = "File"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.HeaderText = ""
        Me.AttachmentsDataGridView.DataSource = Me.AttachmentsBindingSource
        Me.AttachmentsDataGridView.AllowUserToAddRows = False
        '
        'Compliance
        '
        Me.Compliance.Name = "Compliance"
        Me.Compliance.Text = "Compliance"
        Me.Compliance.UseVisualStyleBackColor = True
        Me.Compliance.Location = New System.Drawing.Point(4, 22)
        Me.Compliance.Size = New System.Drawing.Size(738, 455)
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.Text = "Percent Commercial:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PercentCommercialTextBox
        '
        Me.PercentCommercialTextBox.Name = "PercentCommercialTextBox"
        Me.PercentCommercialTextBox.Location = New System.Drawing.Point(134, 8)
        Me.PercentCommercialTextBox.Size = New System.Drawing.Size(160, 22)
        Me.PercentCommercialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "PercentCommercial", True))
        '
        'PercentRentalsTextBox
        '
        Me.PercentRentalsTextBox.Name = "PercentRentalsTextBox"
        Me.PercentRentalsTextBox.Location = New System.Drawing.Point(300, 8)
        Me.PercentRentalsTextBox.Size = New System.Drawing.Size(160, 22)
        Me.PercentRentalsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "PercentRentals", True))
        '
        'PercentDelinquentTextBox
        '
        Me.PercentDelinquentTextBox.Name = "PercentDelinquentTextBox"
        Me.PercentDelinquentTextBox.Location = New System.Drawing.Point(466, 8)
        Me.PercentDelinquentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.PercentDelinquentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "PercentDelinquent", True))
        '
        'DateReserveStudyDateTimePicker
        '
        Me.DateReserveStudyDateTimePicker.Name = "DateReserveStudyDateTimePicker"
        Me.DateReserveStudyDateTimePicker.Location = New System.Drawing.Point(8, 34)
        Me.DateReserveStudyDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.DateReserveStudyDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PropertyBindingSource, "DateReserveStudy", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(154, 34)
        Me.Label23.Size = New System.Drawing.Size(120, 22)
        Me.Label23.Text = ""
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(280, 34)
        Me.Label22.Size = New System.Drawing.Size(120, 22)
        Me.Label22.Text = ""
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(406, 34)
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.Text = ""
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCompTick
        '
        Me.btnCompTick.Name = "btnCompTick"
        Me.btnCompTick.Location = New System.Drawing.Point(532, 34)
        Me.btnCompTick.Size = New System.Drawing.Size(100, 22)
        Me.btnCompTick.Text = "Reserve Study Tickler"
        Me.btnCompTick.UseVisualStyleBackColor = True
        '
        'WorkOrders
        '
        Me.WorkOrders.Name = "WorkOrders"
        Me.WorkOrders.Text = "Work Orders"
        Me.WorkOrders.UseVisualStyleBackColor = True
        Me.WorkOrders.Location = New System.Drawing.Point(4, 22)
        Me.WorkOrders.Size = New System.Drawing.Size(738, 455)
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripTextBox6, Me.ToolStripButton35, Me.ToolStripButton36, Me.ToolStripSeparator12, Me.ToolStripLabel5, Me.ToolStripButton1, Me.ToolStripButton20, Me.ToolStripButton27, Me.ToolStripTextBox5, Me.ToolStripButton28, Me.ToolStripButton29, Me.ToolStripSeparator8, Me.ToolStripButton30, Me.ToolStripSeparator11, Me.ToolStripButton31, Me.ToolStripSeparator13, Me.cmbShowWO, Me.ToolStripLabel7, Me.btnWo})
        Me.BindingNavigator2.BindingSource = Me.WorkOrderBindingSource
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = ""
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Text = "ToolStripButton33"
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Text = "ToolStripButton34"
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Text = "ToolStripButton35"
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.Text = "ToolStripButton36"
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = ""
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "ToolStripButton20"
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Text = "ToolStripButton27"
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Text = "ToolStripButton28"
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Text = "ToolStripButton29"
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Text = "ToolStripButton30"
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Text = "ToolStripButton31"
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.cmbShowWO.Items.AddRange(New Object() {"All", "Open", "Closed", "Invoiced"})
        Me.cmbShowWO.Name = "cmbShowWO"
        Me.cmbShowWO.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Text = "Show:"
        Me.btnWo.Name = "btnWo"
        Me.btnWo.Text = "Open Work Order"
        Me.btnWo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.Size = New System.Drawing.Size(738, 25)
        '
        'WorkOrderDataGridView
        '
        Me.WorkOrderDataGridView.Name = "WorkOrderDataGridView"
        Me.WorkOrderDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorkOrderDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.WorkOrderDataGridView.Size = New System.Drawing.Size(738, 430)
        Me.WorkOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DescriptionDataGridViewTextBoxColumn2, Me.Status1, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewCheckBoxColumn1, Me.StatusDisplay, Me.DataGridViewTextBoxColumn16, Me.Add_Date, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.ID, Me.UnitnbrDataGridViewTextBoxColumn, Me.StatusDisplay1, Me.WONBRDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn})
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Est_Cost"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Est Cost"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Act_Cost"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Act Cost"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Vndr_Invoice"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Vndr Invoice"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Est_Comp_Date"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Est Comp Date"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Act_Comp_Date"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Act Comp Date"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Notes"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "GL_Account"
        Me.DataGridViewTextBoxColumn30.HeaderText = "GL Account"
        Me.DescriptionDataGridViewTextBoxColumn2.Name = "DescriptionDataGridViewTextBoxColumn2"
        Me.DescriptionDataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.Status1.Name = "Status1"
        Me.Status1.HeaderText = "Status1"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Hours"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Check Nbr"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Check_Date_Paid"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Check Date Paid"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Check_Amt"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Check Amt"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Sched_Date"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Sched Date"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.StatusDisplay.Name = "StatusDisplay"
        Me.StatusDisplay.HeaderText = "Status Display"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.HeaderText = ""
        Me.Add_Date.Name = "Add_Date"
        Me.Add_Date.DataPropertyName = "Add_Date"
        Me.Add_Date.HeaderText = "Add Date"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.HeaderText = ""
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.HeaderText = ""
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.HeaderText = ""
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.HeaderText = ""
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.HeaderText = ""
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.HeaderText = ""
        Me.ID.Name = "ID"
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.UnitnbrDataGridViewTextBoxColumn.Name = "UnitnbrDataGridViewTextBoxColumn"
        Me.UnitnbrDataGridViewTextBoxColumn.DataPropertyName = "Unit_nbr"
        Me.UnitnbrDataGridViewTextBoxColumn.HeaderText = "Unit nbr"
        Me.StatusDisplay1.Name = "StatusDisplay1"
        Me.StatusDisplay1.HeaderText = "Status Display1"
        Me.WONBRDataGridViewTextBoxColumn.Name = "WONBRDataGridViewTextBoxColumn"
        Me.WONBRDataGridViewTextBoxColumn.DataPropertyName = "WO_NBR"
        Me.WONBRDataGridViewTextBoxColumn.HeaderText = "WO NBR"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.WorkOrderDataGridView.DataSource = Me.WorkOrderBindingSource
        Me.WorkOrderDataGridView.AllowUserToAddRows = False
        '
        'pnlCopy
        '
        Me.pnlCopy.Name = "pnlCopy"
        Me.pnlCopy.Visible = False
        Me.pnlCopy.Location = New System.Drawing.Point(200, 120)
        Me.pnlCopy.Size = New System.Drawing.Size(360, 300)
        Me.pnlCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnCopy
        '
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Location = New System.Drawing.Point(300, 210)
        Me.btnCopy.Size = New System.Drawing.Size(100, 22)
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnCopyCancel
        '
        Me.btnCopyCancel.Name = "btnCopyCancel"
        Me.btnCopyCancel.Location = New System.Drawing.Point(114, 8)
        Me.btnCopyCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnCopyCancel.Text = "Cancel"
        Me.btnCopyCancel.UseVisualStyleBackColor = True
        '
        'lstProps
        '
        Me.lstProps.Name = "lstProps"
        Me.lstProps.Location = New System.Drawing.Point(4, 40)
        Me.lstProps.Size = New System.Drawing.Size(352, 220)
        Me.lstProps.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer3.Panel1.Controls.Add(Me.PropertyDataGridView)
        Me.TableLayoutPanel7.Controls.Add(Me.UsrState1)
        Me.TableLayoutPanel7.Controls.Add(Me.MaskedTextBox2)
        Me.TableLayoutPanel7.Controls.Add(Me.Lease_AgentTextBox)
        Me.TableLayoutPanel7.Controls.Add(Me.MaskedTextBox1)
        Me.TableLayoutPanel7.Controls.Add(Me.CityTextBox)
        Me.TableLayoutPanel7.Controls.Add(Me.Address_2TextBox)
        Me.TableLayoutPanel7.Controls.Add(Me.Address_1TextBox)
        Me.TableLayoutPanel7.Controls.Add(Me.Property_NameTextBox)
        Me.TableLayoutPanel7.Controls.Add(Me.UsrZip1)
        Me.TableLayoutPanel7.Controls.Add(Me.AutoBillCheckBox)
        Me.TableLayoutPanel7.Controls.Add(Me.lblAgent)
        Me.TableLayoutPanel7.Controls.Add(Me.lblAgentPhone)
        Me.TableLayoutPanel7.Controls.Add(Me.Label19)
        Me.TableLayoutPanel7.Controls.Add(Me.ZoningTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.TableLayoutPanel7)
        Me.TabControl1.Controls.Add(Me.Building)
        Me.Building.Controls.Add(Me.UsrPicBar1)
        Me.Building.Controls.Add(Me.UsrPicBar6)
        Me.Building.Controls.Add(Me.UsrPicBar5)
        Me.Building.Controls.Add(Me.UsrPicBar4)
        Me.Building.Controls.Add(Me.UsrPicBar3)
        Me.Building.Controls.Add(Me.UsrPicBar2)
        Me.Building.Controls.Add(Me.Land_Sq_FtTextBox)
        Me.Building.Controls.Add(Me.Bldg_Sq_FtTextBox)
        Me.Building.Controls.Add(Me.Rent_Sq_FtTextBox)
        Me.Building.Controls.Add(Me.Property_DescTextBox)
        Me.Building.Controls.Add(Me.Number_UnitsTextBox)
        Me.Building.Controls.Add(Me.Parking_SpacesTextBox)
        Me.TabControl1.Controls.Add(Me.Management)
        Me.GroupBox1.Controls.Add(Me.lblAmount)
        Me.GroupBox1.Controls.Add(Me.Mgmt_FeesTextBox)
        Me.GroupBox1.Controls.Add(Me.cmbFormat)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblPercent)
        Me.GroupBox1.Controls.Add(Me.formula)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.Management.Controls.Add(Me.GroupBox1)
        Me.Management.Controls.Add(Me.Mgmt_NameTextBox1)
        Me.Management.Controls.Add(Me.UsrState2)
        Me.Management.Controls.Add(Me.Minimum_Cash_BalTextBox)
        Me.Management.Controls.Add(Me.Report_FootingTextBox)
        Me.Management.Controls.Add(Me.Report_HeadingTextBox)
        Me.Management.Controls.Add(Me.Mgmt_AddressTextBox)
        Me.Management.Controls.Add(Me.Mgmt_CityTextBox)
        Me.Management.Controls.Add(Me.UsrZip2)
        Me.Management.Controls.Add(Me.UsrPicBar7)
        Me.Management.Controls.Add(Me.Mgmt_NameTextBox)
        Me.Management.Controls.Add(Me.NumericUpDown3)
        Me.Management.Controls.Add(Me.DefaultLateFeeTextBox)
        Me.Management.Controls.Add(Me.AutoLateCheckBox)
        Me.Management.Controls.Add(Me.Label18)
        Me.Management.Controls.Add(Me.Label12)
        Me.Management.Controls.Add(Me.Billing_MemoTextBox)
        Me.Management.Controls.Add(Me.LateFeeThresholdTextBox)
        Me.Management.Controls.Add(Me.Mgmt_PhoneTextBox)
        Me.Management.Controls.Add(Me.MskMGMTSSN)
        Me.Management.Controls.Add(Me.ComboBox2)
        Me.Management.Controls.Add(Me.btnCopy)
        Me.TabControl1.Controls.Add(Me.Owner)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Owner_PropertyDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BindingNavigator3)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabPage5.Controls.Add(Me.NameTextBox)
        Me.TabPage5.Controls.Add(Me.MaskedTextBox3)
        Me.TabPage5.Controls.Add(Me.cmbRole)
        Me.TabPage5.Controls.Add(Me.Person_to_ContactTextBox)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.MskSSN)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.MaskedTextBox5)
        Me.TabPage5.Controls.Add(Me.TitleLabel)
        Me.TabPage5.Controls.Add(Me.cmbTin)
        Me.TabPage5.Controls.Add(Me.MaskedTextBox4)
        Me.TabPage5.Controls.Add(Me.TitleTextBox)
        Me.TabPage5.Controls.Add(Me.NumericUpDown1)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabPage6.Controls.Add(Me.EmailTextBox)
        Me.TabPage6.Controls.Add(Me.Address_3TextBox)
        Me.TabPage6.Controls.Add(Me.CityTextBox1)
        Me.TabPage6.Controls.Add(Me.Address_2TextBox1)
        Me.TabPage6.Controls.Add(Me.Address_1TextBox1)
        Me.TabPage6.Controls.Add(Me.UsrZip3)
        Me.TabPage6.Controls.Add(Me.TextBox1)
        Me.TabPage6.Controls.Add(Me.UsrState3)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabPage1.Controls.Add(Me.ContractEndDateTimePicker)
        Me.TabPage1.Controls.Add(Me.ContractStartDateTimePicker)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabPage2.Controls.Add(Me.UserFieldsDataGridView2)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabPage7.Controls.Add(Me.NotesTextBox1)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Controls.Add(Me.Total_RentTextBox)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabPage4.Controls.Add(Me.OwnerDataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl2)
        Me.pnlNewOwner.Controls.Add(Me.OwnerDataGridView)
        Me.pnlNewOwner.Controls.Add(Me.btnNewOwnerCancel)
        Me.pnlNewOwner.Controls.Add(Me.btnNewOwnerOK)
        Me.pnlNewOwner.Controls.Add(Me.Label4)
        Me.pnlNewOwner.Controls.Add(Me.txtNewOwner)
        Me.pnlNewOwner.Controls.Add(Me.RadioButton2)
        Me.pnlNewOwner.Controls.Add(Me.RadioButton1)
        Me.Owner.Controls.Add(Me.pnlNewOwner)
        Me.Owner.Controls.Add(Me.SplitContainer1)
        Me.TabControl1.Controls.Add(Me.CAM)
        Me.CAM.Controls.Add(Me.UserFieldsDataGridView)
        Me.CAM.Controls.Add(Me.BindingNavigator5)
        Me.TabControl1.Controls.Add(Me.Legal)
        Me.Legal.Controls.Add(Me.MunicipalityTextBox)
        Me.Legal.Controls.Add(Me.BlockTextBox)
        Me.Legal.Controls.Add(Me.APNTextBox)
        Me.Legal.Controls.Add(Me.LotTextBox)
        Me.Legal.Controls.Add(Me.DivisionTextBox)
        Me.Legal.Controls.Add(Me.BookPageTextBox)
        Me.Legal.Controls.Add(Me.RangeTextBox)
        Me.Legal.Controls.Add(Me.TownshipTextBox)
        Me.Legal.Controls.Add(Me.Legal_DescTextBox)
        Me.Legal.Controls.Add(Me.CountyTextBox)
        Me.Legal.Controls.Add(Me.Property_CostTextBox)
        Me.Legal.Controls.Add(Me.Market_ValueTextBox)
        Me.TabControl1.Controls.Add(Me.Insurance)
        Me.SplitContainer5.Panel1.Controls.Add(Me.InsuranceDataGridView)
        Me.SplitContainer5.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer5.Panel2.Controls.Add(Me.NotesTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Annual_CostTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.AgentTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.EmailTextBox1)
        Me.SplitContainer5.Panel2.Controls.Add(Me.UsrState4)
        Me.SplitContainer5.Panel2.Controls.Add(Me.UsrZip4)
        Me.SplitContainer5.Panel2.Controls.Add(Me.CityTextBox2)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Address1TextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.AddressTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.MaskedTextBox7)
        Me.SplitContainer5.Panel2.Controls.Add(Me.MaskedTextBox6)
        Me.SplitContainer5.Panel2.Controls.Add(Me.ComboBox1)
        Me.SplitContainer5.Panel2.Controls.Add(Me.lblIns)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Insurance_Co_PhoneTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Insured_ValueTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Policy_NbrTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Insurance_CoTextBox)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Policy_Expiration_DateDateTimePicker)
        Me.Insurance.Controls.Add(Me.SplitContainer5)
        Me.TabControl1.Controls.Add(Me.UserFields)
        Me.UserFields.Controls.Add(Me.UserFieldsDataGridView1)
        Me.TabControl1.Controls.Add(Me.Notes)
        Me.Notes.Controls.Add(Me.CommentsTextBox)
        Me.TabControl1.Controls.Add(Me.Attachments)
        Me.Attachments.Controls.Add(Me.AttachmentsDataGridView)
        Me.Attachments.Controls.Add(Me.BindingNavigator7)
        Me.TabControl1.Controls.Add(Me.Compliance)
        Me.Compliance.Controls.Add(Me.Label20)
        Me.Compliance.Controls.Add(Me.PercentCommercialTextBox)
        Me.Compliance.Controls.Add(Me.PercentRentalsTextBox)
        Me.Compliance.Controls.Add(Me.PercentDelinquentTextBox)
        Me.Compliance.Controls.Add(Me.DateReserveStudyDateTimePicker)
        Me.Compliance.Controls.Add(Me.Label23)
        Me.Compliance.Controls.Add(Me.Label22)
        Me.Compliance.Controls.Add(Me.Label21)
        Me.Compliance.Controls.Add(Me.btnCompTick)
        Me.TabControl1.Controls.Add(Me.WorkOrders)
        Me.WorkOrders.Controls.Add(Me.WorkOrderDataGridView)
        Me.WorkOrders.Controls.Add(Me.BindingNavigator2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.TabControl1)
        Me.pnlCopy.Controls.Add(Me.btnCopyCancel)
        Me.pnlCopy.Controls.Add(Me.lstProps)
        Me.SplitContainer3.Panel2.Controls.Add(Me.pnlCopy)
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.Controls.Add(Me.SplitContainer3)
        Me.Controls.Add(Me.PropertyBindingNavigator)
        '
        'frmProperties
        '
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Text = "Properties"
        Me.Name = "frmProperties"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
