' The designer body of usrTenant: it creates, places and binds the controls declared in the other pieces.
Partial Class usrTenant

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ONjournalBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Attachments = New System.Windows.Forms.TabPage
        Me.AttachmentsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.btnRun = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer13 = New System.Windows.Forms.SplitContainer
        Me.InsuranceDataGridView = New System.Windows.Forms.DataGridView
        Me.TypeCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Company = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.pnlTruncate = New System.Windows.Forms.Panel
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.btnCancelTruncate = New System.Windows.Forms.Button
        Me.btnOkTruncate = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Unit_sqftTextBox = New System.Windows.Forms.TextBox
        Me.btnShowApplied = New System.Windows.Forms.ToolStripButton
        Me.txtProperty = New System.Windows.Forms.TextBox
        Me.DatePosted = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Check_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Charge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Payment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmtApplied = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.transtype = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OtherAcctsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Format = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAMCharge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CamDue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAM_PastDue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAM_FORMAT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MasterID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmtAppliedLabel = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.NoLateFeeCheckBox = New System.Windows.Forms.CheckBox
        Me.Date_Last_ChargeDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.UsrZip2 = New BRIDEVIK.UsrZip
        Me.UsrZip5 = New BRIDEVIK.UsrZip
        Me.UsrZip3 = New BRIDEVIK.UsrZip
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton
        Me.colCompany = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColInsType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblAccrual = New System.Windows.Forms.Label
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.FirstName = New System.Windows.Forms.TextBox
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtherAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.LastName = New System.Windows.Forms.TextBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Title = New System.Windows.Forms.TextBox
        Me.MiddleInitial = New System.Windows.Forms.TextBox
        Me.comp = New System.Windows.Forms.TextBox
        Me.Business_NameTextBox = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.UserFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserFieldsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UserFieldsTableAdapter
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.displayname = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIOLATIONSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VIOLATIONSTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VIOLATIONSTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.Alt_RelationshipTextBox = New System.Windows.Forms.TextBox
        Me.Alt_EmailTextBox = New System.Windows.Forms.TextBox
        Me.Alt_CityTextBox = New System.Windows.Forms.TextBox
        Me.Alt_AddressTextBox = New System.Windows.Forms.TextBox
        Me.Alt_NameTextBox = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label43 = New System.Windows.Forms.Label
        Me.comp2 = New System.Windows.Forms.TextBox
        Me.MiddleInitial2 = New System.Windows.Forms.TextBox
        Me.Title2 = New System.Windows.Forms.TextBox
        Me.LastName2 = New System.Windows.Forms.TextBox
        Me.FirstName2 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttachmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AttachmentsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.AttachmentsTableAdapter
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.Annual = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Rent_OctTextBox = New System.Windows.Forms.TextBox
        Me.Rent_NovTextBox = New System.Windows.Forms.TextBox
        Me.Rent_DecTextBox = New System.Windows.Forms.TextBox
        Me.LeasesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LeasesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.LeasesTableAdapter
        Me.TenantAlternatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantAlternatesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantAlternatesTableAdapter
        Me.EmploymentAlternateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TransTableAdapter
        Me.TChargeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button3 = New System.Windows.Forms.Button
        Me.debit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.credit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBookTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
        Me.ViolationRulesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViolationRulesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ViolationRulesTableAdapter
        Me.ViolationMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViolationMasterTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ViolationMasterTableAdapter
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tenant = New System.Windows.Forms.TabPage
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.btnEmail = New System.Windows.Forms.Button
        Me.lblOwnerOcc = New System.Windows.Forms.Label
        Me.cmbTin = New System.Windows.Forms.ComboBox
        Me.AddressTextBox2 = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.cbLoan = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Drivers_LicTextBox = New System.Windows.Forms.TextBox
        Me.Tenant_OccupiedCheckBox = New System.Windows.Forms.CheckBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.MskSSN = New System.Windows.Forms.MaskedTextBox
        Me.AlertTextBox = New System.Windows.Forms.TextBox
        Me.UsrState1 = New BRIDEVIK.usrState
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.UsrPicBar1 = New BRIDEVIK.usrPicBar
        Me.btnEmailEmp = New System.Windows.Forms.Button
        Me.Employer_TitleTextBox = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Employer_NameTextBox = New System.Windows.Forms.TextBox
        Me.UsrState3 = New BRIDEVIK.usrState
        Me.Employer_Addr2TextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox
        Me.Employer_CityTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox
        Me.Employer_EmailTextBox = New System.Windows.Forms.TextBox
        Me.Employer_AddrTextBox = New System.Windows.Forms.TextBox
        Me.Alternate = New System.Windows.Forms.TabPage
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.Button2 = New System.Windows.Forms.Button
        Me.Use_AlternateCheckBox = New System.Windows.Forms.CheckBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox
        Me.AltStartDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.UsrState4 = New BRIDEVIK.usrState
        Me.AltEndDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Financial = New System.Windows.Forms.TabPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.txtBaseCharge = New System.Windows.Forms.Label
        Me.txtLateTaxes = New System.Windows.Forms.TextBox
        Me.Late_OneTimeTextBox = New System.Windows.Forms.TextBox
        Me.txtLateLate = New System.Windows.Forms.TextBox
        Me.txtCAMPast = New System.Windows.Forms.TextBox
        Me.Late_Rent_DueTextBox = New System.Windows.Forms.TextBox
        Me.txtCamCharge = New System.Windows.Forms.TextBox
        Me.txtCamDue = New System.Windows.Forms.TextBox
        Me.Rent_DueTextBox = New System.Windows.Forms.TextBox
        Me.lblLine = New System.Windows.Forms.Label
        Me.TxtTaxDue = New System.Windows.Forms.TextBox
        Me.Late_DueTextBox = New System.Windows.Forms.TextBox
        Me.Base_RentTextBox = New System.Windows.Forms.TextBox
        Me.Current_BalanceTextBox = New System.Windows.Forms.TextBox
        Me.OneTime_ChargeTextBox = New System.Windows.Forms.TextBox
        Me.Late_FeeTextBox = New System.Windows.Forms.TextBox
        Me.PastDueTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CAM_PastTextBox = New System.Windows.Forms.TextBox
        Me.CAM_DUETextBox = New System.Windows.Forms.TextBox
        Me.CAM_ChargeTextBox = New System.Windows.Forms.TextBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.YTD_RentTextBox = New System.Windows.Forms.TextBox
        Me.Receipt_MTDTextBox = New System.Windows.Forms.TextBox
        Me.Nbr_non_Suff_FundsTextBox = New System.Windows.Forms.TextBox
        Me.Nbr_Times_LateTextBox = New System.Windows.Forms.TextBox
        Me.Cleaning_FeeTextBox = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Security_DepositTextBox = New System.Windows.Forms.TextBox
        Me.Last_Mo_DepositTextBox = New System.Windows.Forms.TextBox
        Me.Ledger = New System.Windows.Forms.TabPage
        Me.pnlLedgerItem = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.cmbItemType = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.ChargeTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.TChargeDataGridView = New System.Windows.Forms.DataGridView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnadd = New System.Windows.Forms.ToolStripButton
        Me.btnEdit = New System.Windows.Forms.ToolStripButton
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTrucate = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.cmbSortorder = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripLabel
        Me.cmbSortField = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.Lease = New System.Windows.Forms.TabPage
        Me.pnlLease = New System.Windows.Forms.Panel
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.btnFind = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.VerbiageTextBox = New System.Windows.Forms.TextBox
        Me.Lease_Expir_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.AttachmentTextBox = New System.Windows.Forms.TextBox
        Me.Lease_Comm_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TenantDataGridView = New System.Windows.Forms.DataGridView
        Me.pnlRent = New System.Windows.Forms.Panel
        Me.Date_Next_DueDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.cmbRentType = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Insurance = New System.Windows.Forms.TabPage
        Me.SplitContainer14 = New System.Windows.Forms.SplitContainer
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.UsrState6 = New BRIDEVIK.usrState
        Me.UsrZip1 = New BRIDEVIK.UsrZip
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label92 = New System.Windows.Forms.Label
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton36 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton37 = New System.Windows.Forms.ToolStripButton
        Me.Notes = New System.Windows.Forms.TabPage
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Custom = New System.Windows.Forms.TabPage
        Me.UserFieldsDataGridView = New System.Windows.Forms.DataGridView
        Me.User_Title = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Value = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.loan = New System.Windows.Forms.TabPage
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.cmbPayment = New System.Windows.Forms.ComboBox
        Me.Loan_1TextBox = New System.Windows.Forms.TextBox
        Me.Loan_1_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.txtannlPrincipal = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtannlinterest = New System.Windows.Forms.TextBox
        Me.Principal_TextBox = New System.Windows.Forms.TextBox
        Me.txtannlPayment = New System.Windows.Forms.TextBox
        Me.txtnxtdue = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Interest_TextBox = New System.Windows.Forms.TextBox
        Me.txtpayment = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label62 = New System.Windows.Forms.Label
        Me.Tracking = New System.Windows.Forms.TabPage
        Me.pnlVerbiage = New System.Windows.Forms.Panel
        Me.CITATIONTextBox = New System.Windows.Forms.TextBox
        Me.VERBIAGETextBox1 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer
        Me.VIOLATIONSDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.LetterTextBox = New System.Windows.Forms.TextBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.CommentsTextBox = New System.Windows.Forms.TextBox
        Me.HistoryTextBox = New System.Windows.Forms.TextBox
        Me.Date_Next_InspectDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Date_Next_StepDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Date_CreatedDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.FineTextBox = New System.Windows.Forms.TextBox
        Me.RuleNameComboBox = New System.Windows.Forms.ComboBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.TITLETextBox = New System.Windows.Forms.TextBox
        Me.StepTextBox = New System.Windows.Forms.TextBox
        Me.Date_CreatedTextBox = New System.Windows.Forms.TextBox
        Me.Date_Next_StepTextBox = New System.Windows.Forms.TextBox
        Me.Date_Next_InspectTextBox = New System.Windows.Forms.TextBox
        Me.cmbStep = New System.Windows.Forms.ComboBox
        Me.AgentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExpirationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnnualCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgentTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.UsrZip4 = New BRIDEVIK.usrZip
        Me.CityTextBox2 = New System.Windows.Forms.TextBox
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Insurance_Co_PhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Insured_ValueTextBox = New System.Windows.Forms.TextBox
        Me.Policy_NbrTextBox = New System.Windows.Forms.TextBox
        Me.Insurance_CoTextBox = New System.Windows.Forms.TextBox
        Me.Policy_Expiration_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label78 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.btnInsDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.btnInsAdd = New System.Windows.Forms.ToolStripButton
        Me.btnInsSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.InsuranceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InsuranceTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.InsuranceTableAdapter
        Me.Annual_CostTextBox1 = New System.Windows.Forms.TextBox
        Me.btnInsEmail = New System.Windows.Forms.ToolStripButton
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.TaxableCheckBox = New System.Windows.Forms.CheckBox
        Me.Chg_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.UsrAcct2 = New BRIDEVIK.UsrAcct
        Me.Label66 = New System.Windows.Forms.Label
        Me.LockBoxDD = New System.Windows.Forms.TabPage
        Me.SplitContainer15 = New System.Windows.Forms.SplitContainer
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Date_Last_DelinquentTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lockbox = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.MoveInDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.Adjustments = New System.Windows.Forms.TabPage
        Me.Others = New System.Windows.Forms.TabPage
        Me.TermsTextBox = New System.Windows.Forms.TextBox
        Me.Lease_AdjustmentsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lease_AdjustmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator5 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Lease_AdjustmentsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.Lease_AdjustmentsTableAdapter
        Me.pnlNewLease = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnNewLeaseOk = New System.Windows.Forms.Button
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Label95 = New System.Windows.Forms.Label
        Me.cmbNewLease = New System.Windows.Forms.ComboBox
        Me.btnLeaseCancel = New System.Windows.Forms.Button
        Me.btnLeaseOK = New System.Windows.Forms.Button
        Me.LeasesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.UnitLeaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitLeasesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.LeasesTableAdapter
        Me.TenantsOnLeaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lease_NameTextBox = New System.Windows.Forms.TextBox
        Me.DisplayNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlNewAdj = New System.Windows.Forms.Panel
        Me.btnAdjCancel = New System.Windows.Forms.Button
        Me.btnAdjOK = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.dtpAdj = New System.Windows.Forms.DateTimePicker
        Me.cmbAdjType = New System.Windows.Forms.ComboBox
        Me.ckTickler = New System.Windows.Forms.CheckBox
        Me.LeaseAdjDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdjType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Adjustment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Adj_Type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.adj_per = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.adj_val = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtAdj = New System.Windows.Forms.MaskedTextBox
        Me.btnAdjEdit = New System.Windows.Forms.ToolStripButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.lblLast = New System.Windows.Forms.Label
        Me.AmtAppliedTextBox = New System.Windows.Forms.TextBox
        Me.PrintPropertyCheckBox = New System.Windows.Forms.CheckBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
        Me.TenantTableAdapter.ClearBeforeFill = True
        Me.UserFieldsTableAdapter.ClearBeforeFill = True
        Me.VIOLATIONSTableAdapter.ClearBeforeFill = True
        Me.UnitTableAdapter.ClearBeforeFill = True
        Me.AttachmentsTableAdapter.ClearBeforeFill = True
        Me.LeasesTableAdapter.ClearBeforeFill = True
        Me.TenantAlternatesTableAdapter.ClearBeforeFill = True
        Me.TransTableAdapter.ClearBeforeFill = True
        Me.TChargeTableAdapter.ClearBeforeFill = True
        Me.CheckBookTableAdapter.ClearBeforeFill = True
        Me.ViolationRulesTableAdapter.ClearBeforeFill = True
        Me.ViolationMasterTableAdapter.ClearBeforeFill = True
        Me.InsuranceTableAdapter.ClearBeforeFill = True
        Me.Lease_AdjustmentsTableAdapter.ClearBeforeFill = True
        Me.UnitLeasesTableAdapter.ClearBeforeFill = True
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        Me.UserFieldsBindingSource.DataMember = "UserFields"
        Me.UserFieldsBindingSource.DataSource = Me._2008dataDataSet
        Me.VIOLATIONSBindingSource.DataMember = "VIOLATIONS"
        Me.VIOLATIONSBindingSource.DataSource = Me._2008dataDataSet
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        Me.AttachmentsBindingSource.DataMember = "Attachments"
        Me.AttachmentsBindingSource.DataSource = Me._2008dataDataSet
        Me.LeasesBindingSource.DataMember = "Leases"
        Me.LeasesBindingSource.DataSource = Me._2008dataDataSet
        Me.TenantAlternatesBindingSource.DataMember = "TenantAlternates"
        Me.TenantAlternatesBindingSource.DataSource = Me._2008dataDataSet
        Me.EmploymentAlternateBindingSource.DataMember = "TenantAlternates"
        Me.EmploymentAlternateBindingSource.DataSource = Me._2008dataDataSet
        Me.TChargeBindingSource.DataMember = "TCharge"
        Me.TChargeBindingSource.DataSource = Me._2008dataDataSet
        Me.CheckBookBindingSource.DataMember = "CheckBook"
        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
        Me.ViolationRulesBindingSource.DataMember = "ViolationRules"
        Me.ViolationRulesBindingSource.DataSource = Me._2008dataDataSet
        Me.ViolationMasterBindingSource.DataMember = "ViolationMaster"
        Me.ViolationMasterBindingSource.DataSource = Me._2008dataDataSet
        Me.InsuranceBindingSource.DataMember = "Insurance"
        Me.InsuranceBindingSource.DataSource = Me._2008dataDataSet
        Me.Lease_AdjustmentsBindingSource.DataMember = "Lease_Adjustments"
        Me.Lease_AdjustmentsBindingSource.DataSource = Me._2008dataDataSet
        Me.UnitLeaseBindingSource.DataMember = "Leases"
        Me.UnitLeaseBindingSource.DataSource = Me._2008dataDataSet
        Me.TenantsOnLeaseBindingSource.DataMember = "Tenant"
        Me.TenantsOnLeaseBindingSource.DataSource = Me._2008dataDataSet
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Size = New System.Drawing.Size(768, 520)
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.SplitterDistance = 130
        '
        'Label109
        '
        Me.Label109.Name = "Label109"
        Me.Label109.Location = New System.Drawing.Point(8, 8)
        Me.Label109.Size = New System.Drawing.Size(120, 22)
        Me.Label109.Text = "Unit sqft:"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Unit_sqftTextBox
        '
        Me.Unit_sqftTextBox.Name = "Unit_sqftTextBox"
        Me.Unit_sqftTextBox.Location = New System.Drawing.Point(134, 8)
        Me.Unit_sqftTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Unit_sqftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Unit_sqft", True))
        '
        'txtProperty
        '
        Me.txtProperty.Name = "txtProperty"
        Me.txtProperty.Location = New System.Drawing.Point(300, 8)
        Me.txtProperty.Size = New System.Drawing.Size(160, 22)
        '
        'lblAccrual
        '
        Me.lblAccrual.Name = "lblAccrual"
        Me.lblAccrual.Location = New System.Drawing.Point(632, 60)
        Me.lblAccrual.Size = New System.Drawing.Size(120, 22)
        Me.lblAccrual.Text = "Status:"
        Me.lblAccrual.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStatus
        '
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Location = New System.Drawing.Point(592, 8)
        Me.cmbStatus.Size = New System.Drawing.Size(160, 22)
        '
        'FirstName
        '
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Location = New System.Drawing.Point(8, 34)
        Me.FirstName.Size = New System.Drawing.Size(160, 22)
        Me.FirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "First_name", True))
        '
        'LastName
        '
        Me.LastName.Name = "LastName"
        Me.LastName.Location = New System.Drawing.Point(174, 34)
        Me.LastName.Size = New System.Drawing.Size(160, 22)
        Me.LastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Surname", True))
        '
        'Title
        '
        Me.Title.Name = "Title"
        Me.Title.Location = New System.Drawing.Point(340, 34)
        Me.Title.Size = New System.Drawing.Size(160, 22)
        Me.Title.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Title", True))
        '
        'MiddleInitial
        '
        Me.MiddleInitial.Name = "MiddleInitial"
        Me.MiddleInitial.Location = New System.Drawing.Point(506, 34)
        Me.MiddleInitial.Size = New System.Drawing.Size(160, 22)
        Me.MiddleInitial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "MI", True))
        '
        'comp
        '
        Me.comp.Name = "comp"
        Me.comp.Location = New System.Drawing.Point(8, 60)
        Me.comp.Size = New System.Drawing.Size(160, 22)
        Me.comp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Complement", True))
        '
        'Business_NameTextBox
        '
        Me.Business_NameTextBox.Name = "Business_NameTextBox"
        Me.Business_NameTextBox.Location = New System.Drawing.Point(174, 60)
        Me.Business_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Business_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Business_Name", True))
        '
        'lblName
        '
        Me.lblName.Name = "lblName"
        Me.lblName.Location = New System.Drawing.Point(340, 60)
        Me.lblName.Size = New System.Drawing.Size(120, 22)
        Me.lblName.Text = ""
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(466, 60)
        Me.TextBox6.Size = New System.Drawing.Size(160, 22)
        '
        'CheckBox2
        '
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Location = New System.Drawing.Point(8, 86)
        Me.CheckBox2.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox2.Text = "CheckBox2"
        '
        'displayname
        '
        Me.displayname.Name = "displayname"
        Me.displayname.Location = New System.Drawing.Point(184, 86)
        Me.displayname.Size = New System.Drawing.Size(160, 22)
        Me.displayname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "DisplayName", True))
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(350, 86)
        Me.Label17.Size = New System.Drawing.Size(120, 22)
        Me.Label17.Text = "Name:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Name = "Label43"
        Me.Label43.Location = New System.Drawing.Point(476, 86)
        Me.Label43.Size = New System.Drawing.Size(120, 22)
        Me.Label43.Text = "and"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'comp2
        '
        Me.comp2.Name = "comp2"
        Me.comp2.Location = New System.Drawing.Point(602, 86)
        Me.comp2.Size = New System.Drawing.Size(160, 22)
        Me.comp2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Complement2", True))
        '
        'MiddleInitial2
        '
        Me.MiddleInitial2.Name = "MiddleInitial2"
        Me.MiddleInitial2.Location = New System.Drawing.Point(8, 112)
        Me.MiddleInitial2.Size = New System.Drawing.Size(160, 22)
        Me.MiddleInitial2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "MI2", True))
        '
        'Title2
        '
        Me.Title2.Name = "Title2"
        Me.Title2.Location = New System.Drawing.Point(174, 112)
        Me.Title2.Size = New System.Drawing.Size(160, 22)
        Me.Title2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Title2", True))
        '
        'LastName2
        '
        Me.LastName2.Name = "LastName2"
        Me.LastName2.Location = New System.Drawing.Point(340, 112)
        Me.LastName2.Size = New System.Drawing.Size(160, 22)
        Me.LastName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Surname2", True))
        '
        'FirstName2
        '
        Me.FirstName2.Name = "FirstName2"
        Me.FirstName2.Location = New System.Drawing.Point(506, 112)
        Me.FirstName2.Size = New System.Drawing.Size(160, 22)
        Me.FirstName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "First_name2", True))
        '
        'Label46
        '
        Me.Label46.Name = "Label46"
        Me.Label46.Location = New System.Drawing.Point(8, 138)
        Me.Label46.Size = New System.Drawing.Size(120, 22)
        Me.Label46.Text = ""
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Name = "Label45"
        Me.Label45.Location = New System.Drawing.Point(134, 138)
        Me.Label45.Size = New System.Drawing.Size(120, 22)
        Me.Label45.Text = ""
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Name = "Label44"
        Me.Label44.Location = New System.Drawing.Point(260, 138)
        Me.Label44.Size = New System.Drawing.Size(120, 22)
        Me.Label44.Text = ""
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Name = "Label47"
        Me.Label47.Location = New System.Drawing.Point(386, 138)
        Me.Label47.Size = New System.Drawing.Size(120, 22)
        Me.Label47.Text = ""
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox2
        '
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(512, 138)
        Me.ComboBox2.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox2.Items.AddRange(New Object() {"Individual", "Couple", "Business"})
        Me.SplitContainer1.Panel1.AutoScroll = True
        '
        'TabControl1
        '
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Size = New System.Drawing.Size(768, 386)
        '
        'tenant
        '
        Me.tenant.Name = "tenant"
        Me.tenant.Text = "Tenant"
        Me.tenant.UseVisualStyleBackColor = True
        Me.tenant.Location = New System.Drawing.Point(4, 22)
        Me.tenant.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer4.SplitterDistance = 440
        '
        'UsrZip2
        '
        Me.UsrZip2.Name = "UsrZip2"
        Me.UsrZip2.Location = New System.Drawing.Point(8, 8)
        Me.UsrZip2.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip2.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.TenantBindingSource, "Zip_Code", True))
        '
        'UsrZip5
        '
        Me.UsrZip5.Name = "UsrZip5"
        Me.UsrZip5.Location = New System.Drawing.Point(124, 8)
        Me.UsrZip5.Size = New System.Drawing.Size(110, 22)
        '
        'UsrZip3
        '
        Me.UsrZip3.Name = "UsrZip3"
        Me.UsrZip3.Location = New System.Drawing.Point(240, 8)
        Me.UsrZip3.Size = New System.Drawing.Size(110, 22)
        '
        'btnEmail
        '
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Location = New System.Drawing.Point(8, 34)
        Me.btnEmail.Size = New System.Drawing.Size(100, 22)
        Me.btnEmail.Text = "Email"
        Me.btnEmail.UseVisualStyleBackColor = True
        '
        'lblOwnerOcc
        '
        Me.lblOwnerOcc.Name = "lblOwnerOcc"
        Me.lblOwnerOcc.Location = New System.Drawing.Point(114, 34)
        Me.lblOwnerOcc.Size = New System.Drawing.Size(120, 22)
        Me.lblOwnerOcc.Text = "Tin:"
        Me.lblOwnerOcc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTin
        '
        Me.cmbTin.Name = "cmbTin"
        Me.cmbTin.Location = New System.Drawing.Point(240, 34)
        Me.cmbTin.Size = New System.Drawing.Size(160, 22)
        Me.cmbTin.Items.AddRange(New Object() {"Soc Sec Number", "Tax ID Number"})
        '
        'AddressTextBox2
        '
        Me.AddressTextBox2.Name = "AddressTextBox2"
        Me.AddressTextBox2.Location = New System.Drawing.Point(8, 60)
        Me.AddressTextBox2.Size = New System.Drawing.Size(160, 22)
        Me.AddressTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Address2", True))
        '
        'CityTextBox
        '
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Location = New System.Drawing.Point(174, 60)
        Me.CityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "City", True))
        '
        'cbLoan
        '
        Me.cbLoan.Name = "cbLoan"
        Me.cbLoan.Location = New System.Drawing.Point(8, 86)
        Me.cbLoan.Size = New System.Drawing.Size(170, 22)
        Me.cbLoan.Text = "Loan"
        '
        'CheckBox1
        '
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(184, 86)
        Me.CheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox1.Text = "CheckBox1"
        '
        'Drivers_LicTextBox
        '
        Me.Drivers_LicTextBox.Name = "Drivers_LicTextBox"
        Me.Drivers_LicTextBox.Location = New System.Drawing.Point(8, 112)
        Me.Drivers_LicTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Drivers_LicTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Drivers_Lic", True))
        '
        'Tenant_OccupiedCheckBox
        '
        Me.Tenant_OccupiedCheckBox.Name = "Tenant_OccupiedCheckBox"
        Me.Tenant_OccupiedCheckBox.Location = New System.Drawing.Point(174, 112)
        Me.Tenant_OccupiedCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Tenant_OccupiedCheckBox.Text = "Tenant Occupied"
        Me.Tenant_OccupiedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TenantBindingSource, "Tenant_Occupied", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Location = New System.Drawing.Point(8, 138)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(120, 22)
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Location = New System.Drawing.Point(134, 138)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(120, 22)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Location = New System.Drawing.Point(260, 138)
        Me.EmailTextBox.Size = New System.Drawing.Size(160, 22)
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Email", True))
        '
        'MskSSN
        '
        Me.MskSSN.Name = "MskSSN"
        Me.MskSSN.Location = New System.Drawing.Point(8, 164)
        Me.MskSSN.Size = New System.Drawing.Size(120, 22)
        Me.MskSSN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Soc_Sec_Nbr", True))
        '
        'AlertTextBox
        '
        Me.AlertTextBox.Name = "AlertTextBox"
        Me.AlertTextBox.Location = New System.Drawing.Point(134, 164)
        Me.AlertTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AlertTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Alert", True))
        '
        'UsrState1
        '
        Me.UsrState1.Name = "UsrState1"
        Me.UsrState1.Location = New System.Drawing.Point(300, 164)
        Me.UsrState1.Size = New System.Drawing.Size(60, 22)
        Me.UsrState1.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.TenantBindingSource, "State", True))
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Location = New System.Drawing.Point(8, 190)
        Me.AddressTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Address", True))
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Size = New System.Drawing.Size(316, 360)
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer6.SplitterDistance = 300
        '
        'btnEmailEmp
        '
        Me.btnEmailEmp.Name = "btnEmailEmp"
        Me.btnEmailEmp.Location = New System.Drawing.Point(8, 8)
        Me.btnEmailEmp.Size = New System.Drawing.Size(100, 22)
        Me.btnEmailEmp.Text = "Email"
        Me.btnEmailEmp.UseVisualStyleBackColor = True
        '
        'Employer_TitleTextBox
        '
        Me.Employer_TitleTextBox.Name = "Employer_TitleTextBox"
        Me.Employer_TitleTextBox.Location = New System.Drawing.Point(114, 8)
        Me.Employer_TitleTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Employer_TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmploymentAlternateBindingSource, "Title", True))
        '
        'Label55
        '
        Me.Label55.Name = "Label55"
        Me.Label55.Location = New System.Drawing.Point(8, 34)
        Me.Label55.Size = New System.Drawing.Size(120, 22)
        Me.Label55.Text = "Employer Name:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Employer_NameTextBox
        '
        Me.Employer_NameTextBox.Name = "Employer_NameTextBox"
        Me.Employer_NameTextBox.Location = New System.Drawing.Point(134, 34)
        Me.Employer_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Employer_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmploymentAlternateBindingSource, "Name", True))
        '
        'UsrState3
        '
        Me.UsrState3.Name = "UsrState3"
        Me.UsrState3.Location = New System.Drawing.Point(8, 60)
        Me.UsrState3.Size = New System.Drawing.Size(60, 22)
        Me.UsrState3.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.EmploymentAlternateBindingSource, "State", True))
        '
        'Employer_Addr2TextBox
        '
        Me.Employer_Addr2TextBox.Name = "Employer_Addr2TextBox"
        Me.Employer_Addr2TextBox.Location = New System.Drawing.Point(74, 60)
        Me.Employer_Addr2TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Employer_Addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmploymentAlternateBindingSource, "Address2", True))
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Location = New System.Drawing.Point(8, 86)
        Me.MaskedTextBox8.Size = New System.Drawing.Size(120, 22)
        '
        'Employer_CityTextBox
        '
        Me.Employer_CityTextBox.Name = "Employer_CityTextBox"
        Me.Employer_CityTextBox.Location = New System.Drawing.Point(134, 86)
        Me.Employer_CityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Employer_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmploymentAlternateBindingSource, "City", True))
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Location = New System.Drawing.Point(8, 112)
        Me.MaskedTextBox7.Size = New System.Drawing.Size(120, 22)
        '
        'Employer_EmailTextBox
        '
        Me.Employer_EmailTextBox.Name = "Employer_EmailTextBox"
        Me.Employer_EmailTextBox.Location = New System.Drawing.Point(134, 112)
        Me.Employer_EmailTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Employer_EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmploymentAlternateBindingSource, "Email", True))
        '
        'Employer_AddrTextBox
        '
        Me.Employer_AddrTextBox.Name = "Employer_AddrTextBox"
        Me.Employer_AddrTextBox.Location = New System.Drawing.Point(8, 138)
        Me.Employer_AddrTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Employer_AddrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmploymentAlternateBindingSource, "Address", True))
        '
        'UsrPicBar1
        '
        Me.UsrPicBar1.Name = "UsrPicBar1"
        Me.UsrPicBar1.Location = New System.Drawing.Point(8, 8)
        Me.UsrPicBar1.Size = New System.Drawing.Size(160, 120)
        Me.SplitContainer6.Panel2.AutoScroll = True
        '
        'Alternate
        '
        Me.Alternate.Name = "Alternate"
        Me.Alternate.Text = "Alternate"
        Me.Alternate.UseVisualStyleBackColor = True
        Me.Alternate.Location = New System.Drawing.Point(4, 22)
        Me.Alternate.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer5.SplitterDistance = 300
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(8, 8)
        Me.Button2.Size = New System.Drawing.Size(100, 22)
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Use_AlternateCheckBox
        '
        Me.Use_AlternateCheckBox.Name = "Use_AlternateCheckBox"
        Me.Use_AlternateCheckBox.Location = New System.Drawing.Point(114, 8)
        Me.Use_AlternateCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Use_AlternateCheckBox.Text = "Use Alternate"
        Me.Use_AlternateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TenantBindingSource, "Use_Alternate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Location = New System.Drawing.Point(8, 34)
        Me.TextBox26.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Location = New System.Drawing.Point(8, 60)
        Me.TextBox27.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Location = New System.Drawing.Point(8, 86)
        Me.TextBox34.Size = New System.Drawing.Size(160, 22)
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.Location = New System.Drawing.Point(174, 86)
        Me.MaskedTextBox11.Size = New System.Drawing.Size(120, 22)
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.Location = New System.Drawing.Point(8, 112)
        Me.MaskedTextBox12.Size = New System.Drawing.Size(120, 22)
        '
        'AltStartDateDateTimePicker
        '
        Me.AltStartDateDateTimePicker.Name = "AltStartDateDateTimePicker"
        Me.AltStartDateDateTimePicker.Location = New System.Drawing.Point(134, 112)
        Me.AltStartDateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'UsrState4
        '
        Me.UsrState4.Name = "UsrState4"
        Me.UsrState4.Location = New System.Drawing.Point(8, 138)
        Me.UsrState4.Size = New System.Drawing.Size(60, 22)
        '
        'AltEndDateDateTimePicker
        '
        Me.AltEndDateDateTimePicker.Name = "AltEndDateDateTimePicker"
        Me.AltEndDateDateTimePicker.Location = New System.Drawing.Point(74, 138)
        Me.AltEndDateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Location = New System.Drawing.Point(8, 164)
        Me.TextBox28.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Location = New System.Drawing.Point(8, 190)
        Me.TextBox29.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Location = New System.Drawing.Point(8, 216)
        Me.TextBox30.Size = New System.Drawing.Size(160, 22)
        '
        'Label56
        '
        Me.Label56.Name = "Label56"
        Me.Label56.Location = New System.Drawing.Point(174, 216)
        Me.Label56.Size = New System.Drawing.Size(120, 22)
        Me.Label56.Text = ""
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Size = New System.Drawing.Size(456, 360)
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer3.SplitterDistance = 250
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.Location = New System.Drawing.Point(8, 8)
        Me.MaskedTextBox10.Size = New System.Drawing.Size(120, 22)
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.Location = New System.Drawing.Point(134, 8)
        Me.MaskedTextBox9.Size = New System.Drawing.Size(120, 22)
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.Location = New System.Drawing.Point(260, 8)
        Me.MaskedTextBox6.Size = New System.Drawing.Size(120, 22)
        '
        'Alt_RelationshipTextBox
        '
        Me.Alt_RelationshipTextBox.Name = "Alt_RelationshipTextBox"
        Me.Alt_RelationshipTextBox.Location = New System.Drawing.Point(8, 34)
        Me.Alt_RelationshipTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Alt_RelationshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Relationship", True))
        '
        'Alt_EmailTextBox
        '
        Me.Alt_EmailTextBox.Name = "Alt_EmailTextBox"
        Me.Alt_EmailTextBox.Location = New System.Drawing.Point(174, 34)
        Me.Alt_EmailTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Alt_EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Email", True))
        '
        'Alt_CityTextBox
        '
        Me.Alt_CityTextBox.Name = "Alt_CityTextBox"
        Me.Alt_CityTextBox.Location = New System.Drawing.Point(8, 60)
        Me.Alt_CityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Alt_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "City", True))
        '
        'Alt_AddressTextBox
        '
        Me.Alt_AddressTextBox.Name = "Alt_AddressTextBox"
        Me.Alt_AddressTextBox.Location = New System.Drawing.Point(174, 60)
        Me.Alt_AddressTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Alt_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Address", True))
        '
        'Alt_NameTextBox
        '
        Me.Alt_NameTextBox.Name = "Alt_NameTextBox"
        Me.Alt_NameTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Alt_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Alt_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Name", True))
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Location = New System.Drawing.Point(466, 8)
        Me.TextBox37.Size = New System.Drawing.Size(50, 22)
        Me.TextBox37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Unit_Nbr", True))
        Me.TextBox37.ReadOnly = True
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Location = New System.Drawing.Point(174, 8)
        Me.TextBox8.Size = New System.Drawing.Size(160, 22)
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(520, 8)
        Me.Button3.Size = New System.Drawing.Size(70, 22)
        Me.Button3.Text = "Move..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Location = New System.Drawing.Point(8, 34)
        Me.TextBox14.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Location = New System.Drawing.Point(174, 34)
        Me.TextBox17.Size = New System.Drawing.Size(160, 22)
        '
        'Label57
        '
        Me.Label57.Name = "Label57"
        Me.Label57.Location = New System.Drawing.Point(8, 60)
        Me.Label57.Size = New System.Drawing.Size(120, 22)
        Me.Label57.Text = ""
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(134, 60)
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.Text = ""
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Location = New System.Drawing.Point(260, 60)
        Me.TextBox12.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Location = New System.Drawing.Point(8, 86)
        Me.TextBox15.Size = New System.Drawing.Size(160, 22)
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(174, 86)
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.Text = ""
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(300, 86)
        Me.Label16.Size = New System.Drawing.Size(120, 22)
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(8, 112)
        Me.Label18.Size = New System.Drawing.Size(120, 22)
        Me.Label18.Text = ""
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(134, 112)
        Me.Label22.Size = New System.Drawing.Size(120, 22)
        Me.Label22.Text = ""
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(8, 138)
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.Text = ""
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Location = New System.Drawing.Point(134, 138)
        Me.TextBox13.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Location = New System.Drawing.Point(8, 164)
        Me.TextBox16.Size = New System.Drawing.Size(160, 22)
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(8, 190)
        Me.Label23.Size = New System.Drawing.Size(120, 22)
        Me.Label23.Text = ""
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Location = New System.Drawing.Point(134, 190)
        Me.TextBox21.Size = New System.Drawing.Size(160, 22)
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Location = New System.Drawing.Point(8, 216)
        Me.Label58.Size = New System.Drawing.Size(120, 22)
        Me.Label58.Text = ""
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Location = New System.Drawing.Point(134, 216)
        Me.TextBox18.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Location = New System.Drawing.Point(8, 242)
        Me.TextBox20.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Location = New System.Drawing.Point(174, 242)
        Me.TextBox19.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Location = New System.Drawing.Point(8, 268)
        Me.TextBox23.Size = New System.Drawing.Size(160, 22)
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.Location = New System.Drawing.Point(174, 268)
        Me.Label28.Size = New System.Drawing.Size(120, 22)
        Me.Label28.Text = ""
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.Location = New System.Drawing.Point(8, 294)
        Me.Label27.Size = New System.Drawing.Size(120, 22)
        Me.Label27.Text = ""
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Location = New System.Drawing.Point(134, 294)
        Me.TextBox22.Size = New System.Drawing.Size(160, 22)
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.Location = New System.Drawing.Point(300, 294)
        Me.Label26.Size = New System.Drawing.Size(120, 22)
        Me.Label26.Text = ""
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(8, 320)
        Me.Label24.Size = New System.Drawing.Size(120, 22)
        Me.Label24.Text = ""
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(134, 320)
        Me.Label25.Size = New System.Drawing.Size(120, 22)
        Me.Label25.Text = ""
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SplitContainer3.Panel2.AutoScroll = True
        '
        'Financial
        '
        Me.Financial.Name = "Financial"
        Me.Financial.Text = "Financial"
        Me.Financial.UseVisualStyleBackColor = True
        Me.Financial.Location = New System.Drawing.Point(4, 22)
        Me.Financial.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer7.SplitterDistance = 440
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Size = New System.Drawing.Size(440, 360)
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer9.SplitterDistance = 330
        '
        'Label111
        '
        Me.Label111.Name = "Label111"
        Me.Label111.Location = New System.Drawing.Point(8, 8)
        Me.Label111.Size = New System.Drawing.Size(120, 22)
        Me.Label111.Text = ""
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NoLateFeeCheckBox
        '
        Me.NoLateFeeCheckBox.Name = "NoLateFeeCheckBox"
        Me.NoLateFeeCheckBox.Location = New System.Drawing.Point(134, 8)
        Me.NoLateFeeCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.NoLateFeeCheckBox.Text = "No"
        Me.NoLateFeeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TenantBindingSource, "NoLateFee", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Date_Last_ChargeDateTimePicker
        '
        Me.Date_Last_ChargeDateTimePicker.Name = "Date_Last_ChargeDateTimePicker"
        Me.Date_Last_ChargeDateTimePicker.Location = New System.Drawing.Point(8, 34)
        Me.Date_Last_ChargeDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Date_Last_ChargeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TenantBindingSource, "Date_Last_Charge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Location = New System.Drawing.Point(154, 34)
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'txtBaseCharge
        '
        Me.txtBaseCharge.Name = "txtBaseCharge"
        Me.txtBaseCharge.Location = New System.Drawing.Point(8, 60)
        Me.txtBaseCharge.Size = New System.Drawing.Size(120, 22)
        Me.txtBaseCharge.Text = "Late Taxes:"
        Me.txtBaseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLateTaxes
        '
        Me.txtLateTaxes.Name = "txtLateTaxes"
        Me.txtLateTaxes.Location = New System.Drawing.Point(174, 216)
        Me.txtLateTaxes.Size = New System.Drawing.Size(160, 22)
        '
        'Late_OneTimeTextBox
        '
        Me.Late_OneTimeTextBox.Name = "Late_OneTimeTextBox"
        Me.Late_OneTimeTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Late_OneTimeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Late_OneTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Late_OneTime", True))
        '
        'txtLateLate
        '
        Me.txtLateLate.Name = "txtLateLate"
        Me.txtLateLate.Location = New System.Drawing.Point(174, 86)
        Me.txtLateLate.Size = New System.Drawing.Size(160, 22)
        '
        'txtCAMPast
        '
        Me.txtCAMPast.Name = "txtCAMPast"
        Me.txtCAMPast.Location = New System.Drawing.Point(8, 112)
        Me.txtCAMPast.Size = New System.Drawing.Size(160, 22)
        '
        'Late_Rent_DueTextBox
        '
        Me.Late_Rent_DueTextBox.Name = "Late_Rent_DueTextBox"
        Me.Late_Rent_DueTextBox.Location = New System.Drawing.Point(174, 112)
        Me.Late_Rent_DueTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Late_Rent_DueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Late_Rent_Due", True))
        '
        'txtCamCharge
        '
        Me.txtCamCharge.Name = "txtCamCharge"
        Me.txtCamCharge.Location = New System.Drawing.Point(8, 138)
        Me.txtCamCharge.Size = New System.Drawing.Size(160, 22)
        '
        'txtCamDue
        '
        Me.txtCamDue.Name = "txtCamDue"
        Me.txtCamDue.Location = New System.Drawing.Point(174, 138)
        Me.txtCamDue.Size = New System.Drawing.Size(160, 22)
        '
        'Rent_DueTextBox
        '
        Me.Rent_DueTextBox.Name = "Rent_DueTextBox"
        Me.Rent_DueTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Rent_DueTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Rent_DueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Rent_Due", True))
        '
        'lblLine
        '
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Location = New System.Drawing.Point(8, 190)
        Me.lblLine.Size = New System.Drawing.Size(120, 22)
        Me.lblLine.Text = "Tax Due:"
        Me.lblLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTaxDue
        '
        Me.TxtTaxDue.Name = "TxtTaxDue"
        Me.TxtTaxDue.Location = New System.Drawing.Point(134, 190)
        Me.TxtTaxDue.Size = New System.Drawing.Size(160, 22)
        '
        'Late_DueTextBox
        '
        Me.Late_DueTextBox.Name = "Late_DueTextBox"
        Me.Late_DueTextBox.Location = New System.Drawing.Point(8, 216)
        Me.Late_DueTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Base_RentTextBox
        '
        Me.Base_RentTextBox.Name = "Base_RentTextBox"
        Me.Base_RentTextBox.Location = New System.Drawing.Point(134, 60)
        Me.Base_RentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Base_RentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Rent_Charge", True))
        '
        'Current_BalanceTextBox
        '
        Me.Current_BalanceTextBox.Name = "Current_BalanceTextBox"
        Me.Current_BalanceTextBox.Location = New System.Drawing.Point(8, 242)
        Me.Current_BalanceTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Current_BalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Current_Balance", True))
        '
        'OneTime_ChargeTextBox
        '
        Me.OneTime_ChargeTextBox.Name = "OneTime_ChargeTextBox"
        Me.OneTime_ChargeTextBox.Location = New System.Drawing.Point(174, 242)
        Me.OneTime_ChargeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.OneTime_ChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "OneTime_Charge", True))
        '
        'Late_FeeTextBox
        '
        Me.Late_FeeTextBox.Name = "Late_FeeTextBox"
        Me.Late_FeeTextBox.Location = New System.Drawing.Point(8, 268)
        Me.Late_FeeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Late_FeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Late_Fee_Charge", True))
        '
        'PastDueTextBox
        '
        Me.PastDueTextBox.Name = "PastDueTextBox"
        Me.PastDueTextBox.Location = New System.Drawing.Point(174, 268)
        Me.PastDueTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'GroupBox1
        '
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Size = New System.Drawing.Size(308, 260)
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Text = "Group Box1"
        '
        'CAM_PastTextBox
        '
        Me.CAM_PastTextBox.Name = "CAM_PastTextBox"
        Me.CAM_PastTextBox.Location = New System.Drawing.Point(8, 8)
        Me.CAM_PastTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'CAM_DUETextBox
        '
        Me.CAM_DUETextBox.Name = "CAM_DUETextBox"
        Me.CAM_DUETextBox.Location = New System.Drawing.Point(8, 34)
        Me.CAM_DUETextBox.Size = New System.Drawing.Size(160, 22)
        Me.CAM_DUETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "CAM_DUE", True))
        '
        'CAM_ChargeTextBox
        '
        Me.CAM_ChargeTextBox.Name = "CAM_ChargeTextBox"
        Me.CAM_ChargeTextBox.Location = New System.Drawing.Point(8, 60)
        Me.CAM_ChargeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CAM_ChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "CAM_Charge", True))
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Size = New System.Drawing.Size(316, 360)
        Me.SplitContainer2.SplitterDistance = 105
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Location = New System.Drawing.Point(8, 8)
        Me.TextBox25.Size = New System.Drawing.Size(160, 22)
        '
        'Label59
        '
        Me.Label59.Name = "Label59"
        Me.Label59.Location = New System.Drawing.Point(8, 34)
        Me.Label59.Size = New System.Drawing.Size(120, 22)
        Me.Label59.Text = "YTD Rent:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YTD_RentTextBox
        '
        Me.YTD_RentTextBox.Name = "YTD_RentTextBox"
        Me.YTD_RentTextBox.Location = New System.Drawing.Point(8, 60)
        Me.YTD_RentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.YTD_RentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "YTD_Rent", True))
        '
        'Receipt_MTDTextBox
        '
        Me.Receipt_MTDTextBox.Name = "Receipt_MTDTextBox"
        Me.Receipt_MTDTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Receipt_MTDTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Nbr_non_Suff_FundsTextBox
        '
        Me.Nbr_non_Suff_FundsTextBox.Name = "Nbr_non_Suff_FundsTextBox"
        Me.Nbr_non_Suff_FundsTextBox.Location = New System.Drawing.Point(8, 112)
        Me.Nbr_non_Suff_FundsTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Nbr_non_Suff_FundsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Nbr_non_Suff_Funds", True))
        '
        'Nbr_Times_LateTextBox
        '
        Me.Nbr_Times_LateTextBox.Name = "Nbr_Times_LateTextBox"
        Me.Nbr_Times_LateTextBox.Location = New System.Drawing.Point(8, 138)
        Me.Nbr_Times_LateTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Nbr_Times_LateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Nbr_Times_Late", True))
        '
        'Cleaning_FeeTextBox
        '
        Me.Cleaning_FeeTextBox.Name = "Cleaning_FeeTextBox"
        Me.Cleaning_FeeTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Cleaning_FeeTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Cleaning_FeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Cleaning_Fee", True))
        '
        'Label61
        '
        Me.Label61.Name = "Label61"
        Me.Label61.Location = New System.Drawing.Point(8, 190)
        Me.Label61.Size = New System.Drawing.Size(120, 22)
        Me.Label61.Text = "Security Deposit:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Security_DepositTextBox
        '
        Me.Security_DepositTextBox.Name = "Security_DepositTextBox"
        Me.Security_DepositTextBox.Location = New System.Drawing.Point(8, 216)
        Me.Security_DepositTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Security_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Security_Deposit", True))
        '
        'Last_Mo_DepositTextBox
        '
        Me.Last_Mo_DepositTextBox.Name = "Last_Mo_DepositTextBox"
        Me.Last_Mo_DepositTextBox.Location = New System.Drawing.Point(8, 242)
        Me.Last_Mo_DepositTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Last_Mo_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Last_Mo_Deposit", True))
        '
        'Ledger
        '
        Me.Ledger.Name = "Ledger"
        Me.Ledger.Text = "Tenant Ledger"
        Me.Ledger.UseVisualStyleBackColor = True
        Me.Ledger.Location = New System.Drawing.Point(4, 22)
        Me.Ledger.Size = New System.Drawing.Size(760, 360)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnShowApplied, Me.ToolStripButton30, Me.btnadd, Me.btnEdit, Me.btnDelete, Me.ToolStripSeparator1, Me.btnTrucate, Me.ToolStripButton3, Me.ToolStripSeparator7, Me.ToolStripLabel1, Me.cmbSortorder, Me.ToolStripButton8, Me.cmbSortField, Me.ToolStripSeparator2, Me.ToolStripButton4})
        Me.btnShowApplied.Name = "btnShowApplied"
        Me.btnShowApplied.CheckOnClick = True
        Me.btnShowApplied.Text = "Show Applied"
        Me.btnShowApplied.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Text = "Reset Ledger"
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Text = "Add"
        Me.btnadd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.btnTrucate.Name = "btnTrucate"
        Me.btnTrucate.Text = "Truncate"
        Me.btnTrucate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Recalculate"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Sort:"
        Me.cmbSortorder.Name = "cmbSortorder"
        Me.cmbSortorder.Size = New System.Drawing.Size(121, 25)
        Me.cmbSortorder.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "by"
        Me.cmbSortField.Name = "cmbSortField"
        Me.cmbSortField.Size = New System.Drawing.Size(121, 25)
        Me.cmbSortField.Items.AddRange(New Object() {"Type", "Date"})
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Print Ledger"
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(760, 25)
        '
        'TChargeDataGridView
        '
        Me.TChargeDataGridView.Name = "TChargeDataGridView"
        Me.TChargeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TChargeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.TChargeDataGridView.Size = New System.Drawing.Size(760, 335)
        Me.TChargeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatePosted, Me.colType, Me.DataGridViewTextBoxColumn30, Me.Check_Nbr, Me.Charge, Me.Payment, Me.AmtApplied, Me.Balance, Me.transtype})
        Me.DatePosted.Name = "DatePosted"
        Me.DatePosted.DataPropertyName = "Post_Date"
        Me.DatePosted.HeaderText = "Post Date"
        Me.colType.Name = "colType"
        Me.colType.DataPropertyName = "Type"
        Me.colType.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Description"
        Me.Check_Nbr.Name = "Check_Nbr"
        Me.Check_Nbr.DataPropertyName = "Check_Nbr"
        Me.Check_Nbr.HeaderText = "Check Nbr"
        Me.Charge.Name = "Charge"
        Me.Charge.DataPropertyName = "Charge"
        Me.Charge.HeaderText = "Charge"
        Me.Payment.Name = "Payment"
        Me.Payment.DataPropertyName = "Payment"
        Me.Payment.HeaderText = "Payment"
        Me.AmtApplied.Name = "AmtApplied"
        Me.AmtApplied.DataPropertyName = "AmtApplied"
        Me.AmtApplied.HeaderText = "Amt Applied"
        Me.Balance.Name = "Balance"
        Me.Balance.DataPropertyName = "Balance"
        Me.Balance.HeaderText = "Balance"
        Me.transtype.Name = "transtype"
        Me.transtype.DataPropertyName = "Type"
        Me.transtype.HeaderText = "Type"
        Me.transtype.Visible = False
        Me.TChargeDataGridView.AutoGenerateColumns = False
        Me.TChargeDataGridView.DataSource = Me.TChargeBindingSource
        Me.TChargeDataGridView.AllowUserToAddRows = False
        '
        'pnlLedgerItem
        '
        Me.pnlLedgerItem.Name = "pnlLedgerItem"
        Me.pnlLedgerItem.Visible = False
        Me.pnlLedgerItem.Location = New System.Drawing.Point(150, 60)
        Me.pnlLedgerItem.Size = New System.Drawing.Size(420, 170)
        Me.pnlLedgerItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'AmtAppliedLabel
        '
        Me.AmtAppliedLabel.Name = "AmtAppliedLabel"
        Me.AmtAppliedLabel.Location = New System.Drawing.Point(8, 8)
        Me.AmtAppliedLabel.Size = New System.Drawing.Size(120, 22)
        Me.AmtAppliedLabel.Text = ""
        Me.AmtAppliedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Location = New System.Drawing.Point(134, 8)
        Me.btnCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Location = New System.Drawing.Point(240, 8)
        Me.btnOK.Size = New System.Drawing.Size(100, 22)
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Name = "Label69"
        Me.Label69.Location = New System.Drawing.Point(8, 34)
        Me.Label69.Size = New System.Drawing.Size(120, 22)
        Me.Label69.Text = ""
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.Name = "Label68"
        Me.Label68.Location = New System.Drawing.Point(8, 60)
        Me.Label68.Size = New System.Drawing.Size(120, 22)
        Me.Label68.Text = "Item Type:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbItemType
        '
        Me.cmbItemType.Name = "cmbItemType"
        Me.cmbItemType.Location = New System.Drawing.Point(134, 60)
        Me.cmbItemType.Size = New System.Drawing.Size(160, 22)
        '
        'Label67
        '
        Me.Label67.Name = "Label67"
        Me.Label67.Location = New System.Drawing.Point(8, 86)
        Me.Label67.Size = New System.Drawing.Size(120, 22)
        Me.Label67.Text = "Charge:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChargeTextBox
        '
        Me.ChargeTextBox.Name = "ChargeTextBox"
        Me.ChargeTextBox.Location = New System.Drawing.Point(134, 86)
        Me.ChargeTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Location = New System.Drawing.Point(8, 112)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'TaxableCheckBox
        '
        Me.TaxableCheckBox.Name = "TaxableCheckBox"
        Me.TaxableCheckBox.Location = New System.Drawing.Point(174, 112)
        Me.TaxableCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.TaxableCheckBox.Text = "Taxable"
        Me.TaxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TenantBindingSource, "Taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Chg_DateDateTimePicker
        '
        Me.Chg_DateDateTimePicker.Name = "Chg_DateDateTimePicker"
        Me.Chg_DateDateTimePicker.Location = New System.Drawing.Point(8, 138)
        Me.Chg_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Chg_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TChargeBindingSource, "Chg_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.Location = New System.Drawing.Point(154, 138)
        Me.UsrAcct2.Size = New System.Drawing.Size(230, 22)
        '
        'Label66
        '
        Me.Label66.Name = "Label66"
        Me.Label66.Location = New System.Drawing.Point(8, 164)
        Me.Label66.Size = New System.Drawing.Size(120, 22)
        Me.Label66.Text = "Amt Applied:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AmtAppliedTextBox
        '
        Me.AmtAppliedTextBox.Name = "AmtAppliedTextBox"
        Me.AmtAppliedTextBox.Location = New System.Drawing.Point(134, 164)
        Me.AmtAppliedTextBox.Size = New System.Drawing.Size(160, 22)
        Me.pnlLedgerItem.AutoScroll = True
        '
        'pnlTruncate
        '
        Me.pnlTruncate.Name = "pnlTruncate"
        Me.pnlTruncate.Visible = False
        Me.pnlTruncate.Location = New System.Drawing.Point(150, 60)
        Me.pnlTruncate.Size = New System.Drawing.Size(420, 160)
        Me.pnlTruncate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label103
        '
        Me.Label103.Name = "Label103"
        Me.Label103.Location = New System.Drawing.Point(8, 8)
        Me.Label103.Size = New System.Drawing.Size(120, 22)
        Me.Label103.Text = ""
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.Name = "Label105"
        Me.Label105.Location = New System.Drawing.Point(134, 8)
        Me.Label105.Size = New System.Drawing.Size(120, 22)
        Me.Label105.Text = ""
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.Name = "Label104"
        Me.Label104.Location = New System.Drawing.Point(8, 34)
        Me.Label104.Size = New System.Drawing.Size(120, 22)
        Me.Label104.Text = ""
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Location = New System.Drawing.Point(134, 34)
        Me.DateTimePicker2.Size = New System.Drawing.Size(140, 22)
        '
        'btnCancelTruncate
        '
        Me.btnCancelTruncate.Name = "btnCancelTruncate"
        Me.btnCancelTruncate.Location = New System.Drawing.Point(280, 34)
        Me.btnCancelTruncate.Size = New System.Drawing.Size(100, 22)
        Me.btnCancelTruncate.Text = "Cancel"
        Me.btnCancelTruncate.UseVisualStyleBackColor = True
        '
        'btnOkTruncate
        '
        Me.btnOkTruncate.Name = "btnOkTruncate"
        Me.btnOkTruncate.Location = New System.Drawing.Point(8, 60)
        Me.btnOkTruncate.Size = New System.Drawing.Size(100, 22)
        Me.btnOkTruncate.Text = "OK"
        Me.btnOkTruncate.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Name = "Label106"
        Me.Label106.Location = New System.Drawing.Point(114, 60)
        Me.Label106.Size = New System.Drawing.Size(120, 22)
        Me.Label106.Text = ""
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Location = New System.Drawing.Point(240, 60)
        Me.DateTimePicker3.Size = New System.Drawing.Size(140, 22)
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(8, 86)
        Me.TextBox2.Size = New System.Drawing.Size(160, 22)
        '
        'Lease
        '
        Me.Lease.Name = "Lease"
        Me.Lease.AutoScroll = True
        Me.Lease.Text = "Lease"
        Me.Lease.UseVisualStyleBackColor = True
        Me.Lease.Location = New System.Drawing.Point(4, 22)
        Me.Lease.Size = New System.Drawing.Size(760, 360)
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator10, Me.ToolStripButton15})
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "New Lease"
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Cancel Lease"
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "New Tickler"
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Size = New System.Drawing.Size(760, 25)
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(8, 30)
        Me.ComboBox1.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox1.Items.AddRange(New Object() {"Month to Month", "Lease"})
        '
        'Label52
        '
        Me.Label52.Name = "Label52"
        Me.Label52.Location = New System.Drawing.Point(176, 30)
        Me.Label52.Size = New System.Drawing.Size(140, 22)
        Me.Label52.Text = ""
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlLease
        '
        Me.pnlLease.Name = "pnlLease"
        Me.pnlLease.Location = New System.Drawing.Point(0, 58)
        Me.pnlLease.Size = New System.Drawing.Size(740, 200)
        Me.pnlLease.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnFind
        '
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Location = New System.Drawing.Point(8, 8)
        Me.btnFind.Size = New System.Drawing.Size(100, 22)
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(114, 8)
        Me.Label50.Size = New System.Drawing.Size(120, 22)
        Me.Label50.Text = "Lease Expir Date:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lease_Expir_DateDateTimePicker
        '
        Me.Lease_Expir_DateDateTimePicker.Name = "Lease_Expir_DateDateTimePicker"
        Me.Lease_Expir_DateDateTimePicker.Location = New System.Drawing.Point(240, 8)
        Me.Lease_Expir_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Lease_Expir_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LeasesBindingSource, "Lease_Expir_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'AttachmentTextBox
        '
        Me.AttachmentTextBox.Name = "AttachmentTextBox"
        Me.AttachmentTextBox.Location = New System.Drawing.Point(386, 8)
        Me.AttachmentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AttachmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Attachment", True))
        '
        'Lease_Comm_DateDateTimePicker
        '
        Me.Lease_Comm_DateDateTimePicker.Name = "Lease_Comm_DateDateTimePicker"
        Me.Lease_Comm_DateDateTimePicker.Location = New System.Drawing.Point(552, 8)
        Me.Lease_Comm_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'Label97
        '
        Me.Label97.Name = "Label97"
        Me.Label97.Location = New System.Drawing.Point(8, 34)
        Me.Label97.Size = New System.Drawing.Size(120, 22)
        Me.Label97.Text = ""
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.Name = "Label98"
        Me.Label98.Location = New System.Drawing.Point(134, 34)
        Me.Label98.Size = New System.Drawing.Size(120, 22)
        Me.Label98.Text = "Move In Date:"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MoveInDateDateTimePicker
        '
        Me.MoveInDateDateTimePicker.Name = "MoveInDateDateTimePicker"
        Me.MoveInDateDateTimePicker.Location = New System.Drawing.Point(260, 34)
        Me.MoveInDateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.MoveInDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TenantBindingSource, "MoveInDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'Lease_NameTextBox
        '
        Me.Lease_NameTextBox.Name = "Lease_NameTextBox"
        Me.Lease_NameTextBox.Location = New System.Drawing.Point(406, 34)
        Me.Lease_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Lease_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Lease_Name", True))
        '
        'VerbiageTextBox
        '
        Me.VerbiageTextBox.Name = "VerbiageTextBox"
        Me.VerbiageTextBox.Location = New System.Drawing.Point(4, 66)
        Me.VerbiageTextBox.Size = New System.Drawing.Size(732, 60)
        Me.VerbiageTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VerbiageTextBox.Multiline = True
        Me.VerbiageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VerbiageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Verbiage", True))
        '
        'TenantDataGridView
        '
        Me.TenantDataGridView.Name = "TenantDataGridView"
        Me.TenantDataGridView.Location = New System.Drawing.Point(4, 130)
        Me.TenantDataGridView.Size = New System.Drawing.Size(732, 120)
        Me.TenantDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TenantDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DisplayNameDataGridViewTextBoxColumn})
        Me.DisplayNameDataGridViewTextBoxColumn.Name = "DisplayNameDataGridViewTextBoxColumn"
        Me.DisplayNameDataGridViewTextBoxColumn.DataPropertyName = "DisplayName"
        Me.DisplayNameDataGridViewTextBoxColumn.HeaderText = "Display Name"
        Me.TenantDataGridView.AutoGenerateColumns = False
        Me.TenantDataGridView.DataSource = Me.TenantsOnLeaseBindingSource
        Me.TenantDataGridView.AllowUserToAddRows = False
        '
        'TermsTextBox
        '
        Me.TermsTextBox.Name = "TermsTextBox"
        Me.TermsTextBox.Location = New System.Drawing.Point(4, 254)
        Me.TermsTextBox.Size = New System.Drawing.Size(732, 60)
        Me.TermsTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TermsTextBox.Multiline = True
        Me.TermsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TermsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Terms", True))
        '
        'pnlRent
        '
        Me.pnlRent.Name = "pnlRent"
        Me.pnlRent.Location = New System.Drawing.Point(0, 262)
        Me.pnlRent.Size = New System.Drawing.Size(740, 70)
        Me.pnlRent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Date_Next_DueDateTimePicker
        '
        Me.Date_Next_DueDateTimePicker.Name = "Date_Next_DueDateTimePicker"
        Me.Date_Next_DueDateTimePicker.Location = New System.Drawing.Point(8, 8)
        Me.Date_Next_DueDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Date_Next_DueDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TenantBindingSource, "Date_Next_Due", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'cmbRentType
        '
        Me.cmbRentType.Name = "cmbRentType"
        Me.cmbRentType.Location = New System.Drawing.Point(154, 8)
        Me.cmbRentType.Size = New System.Drawing.Size(160, 22)
        Me.cmbRentType.Items.AddRange(New Object() {"Weekly", "Bi-Weekly", "Monthly", "Bi-Monthly", "Quarterly", "Semi-Annually", "Annually", "Other"})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Location = New System.Drawing.Point(320, 8)
        Me.NumericUpDown3.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TenantBindingSource, "GraceDays", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0D))
        '
        'lblLast
        '
        Me.lblLast.Name = "lblLast"
        Me.lblLast.Location = New System.Drawing.Point(396, 8)
        Me.lblLast.Size = New System.Drawing.Size(120, 22)
        Me.lblLast.Text = ""
        Me.lblLast.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrintPropertyCheckBox
        '
        Me.PrintPropertyCheckBox.Name = "PrintPropertyCheckBox"
        Me.PrintPropertyCheckBox.Location = New System.Drawing.Point(522, 8)
        Me.PrintPropertyCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.PrintPropertyCheckBox.Text = "Print Property"
        Me.PrintPropertyCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TenantBindingSource, "PrintProperty", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'Label101
        '
        Me.Label101.Name = "Label101"
        Me.Label101.Location = New System.Drawing.Point(8, 34)
        Me.Label101.Size = New System.Drawing.Size(120, 22)
        Me.Label101.Text = ""
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.Name = "Label102"
        Me.Label102.Location = New System.Drawing.Point(134, 34)
        Me.Label102.Size = New System.Drawing.Size(120, 22)
        Me.Label102.Text = ""
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl3
        '
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Location = New System.Drawing.Point(0, 336)
        Me.TabControl3.Size = New System.Drawing.Size(740, 200)
        '
        'General
        '
        Me.General.Name = "General"
        Me.General.Text = "General"
        Me.General.UseVisualStyleBackColor = True
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Size = New System.Drawing.Size(732, 174)
        '
        'TabControl2
        '
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Size = New System.Drawing.Size(732, 174)
        '
        'Annual
        '
        Me.Annual.Name = "Annual"
        Me.Annual.Text = "Annual"
        Me.Annual.UseVisualStyleBackColor = True
        Me.Annual.Location = New System.Drawing.Point(4, 22)
        Me.Annual.Size = New System.Drawing.Size(724, 148)
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(724, 148)
        '
        'Rent_OctTextBox
        '
        Me.Rent_OctTextBox.Name = "Rent_OctTextBox"
        Me.Rent_OctTextBox.Location = New System.Drawing.Point(8, 8)
        Me.Rent_OctTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Rent_OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitBindingSource, "Rent_Oct", True))
        '
        'Rent_NovTextBox
        '
        Me.Rent_NovTextBox.Name = "Rent_NovTextBox"
        Me.Rent_NovTextBox.Location = New System.Drawing.Point(174, 8)
        Me.Rent_NovTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Rent_NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitBindingSource, "Rent_Nov", True))
        '
        'Rent_DecTextBox
        '
        Me.Rent_DecTextBox.Name = "Rent_DecTextBox"
        Me.Rent_DecTextBox.Location = New System.Drawing.Point(340, 8)
        Me.Rent_DecTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Rent_DecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitBindingSource, "Rent_Dec", True))
        '
        'Adjustments
        '
        Me.Adjustments.Name = "Adjustments"
        Me.Adjustments.Text = "Adjustments"
        Me.Adjustments.UseVisualStyleBackColor = True
        Me.Adjustments.Location = New System.Drawing.Point(4, 22)
        Me.Adjustments.Size = New System.Drawing.Size(732, 174)
        '
        'BindingNavigator5
        '
        Me.BindingNavigator5.Name = "BindingNavigator5"
        Me.BindingNavigator5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.btnSave, Me.btnAdjEdit})
        Me.BindingNavigator5.BindingSource = Me.Lease_AdjustmentsBindingSource
        Me.BindingNavigator5.AddNewItem = Nothing
        Me.BindingNavigator5.DeleteItem = Nothing
        Me.BindingNavigator5.AddNewItem = Nothing
        Me.BindingNavigator5.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator5.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator5.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator5.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator5.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator5.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator5.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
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
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "Save"
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnAdjEdit.Name = "btnAdjEdit"
        Me.btnAdjEdit.Text = "Edit"
        Me.btnAdjEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator5.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator5.Size = New System.Drawing.Size(732, 25)
        '
        'Lease_AdjustmentsDataGridView
        '
        Me.Lease_AdjustmentsDataGridView.Name = "Lease_AdjustmentsDataGridView"
        Me.Lease_AdjustmentsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lease_AdjustmentsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Lease_AdjustmentsDataGridView.Size = New System.Drawing.Size(732, 149)
        Me.Lease_AdjustmentsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn38})
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Lease_Adj_Date"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Lease Adj Date"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Adj_Type"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Adj Type"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "adj_per"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Adj per"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "adj_val"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Adj val"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "adj_Completed"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Adj Completed"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.HeaderText = ""
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.HeaderText = ""
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.HeaderText = ""
        Me.Lease_AdjustmentsDataGridView.DataSource = Me.Lease_AdjustmentsBindingSource
        Me.Lease_AdjustmentsDataGridView.AllowUserToAddRows = False
        '
        'Others
        '
        Me.Others.Name = "Others"
        Me.Others.Text = "Others"
        Me.Others.UseVisualStyleBackColor = True
        Me.Others.Location = New System.Drawing.Point(4, 22)
        Me.Others.Size = New System.Drawing.Size(732, 174)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(732, 174)
        '
        'OtherAcctsDataGridView
        '
        Me.OtherAcctsDataGridView.Name = "OtherAcctsDataGridView"
        Me.OtherAcctsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OtherAcctsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.OtherAcctsDataGridView.Size = New System.Drawing.Size(732, 174)
        Me.OtherAcctsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.Format, Me.CAMCharge, Me.CamDue, Me.CAM_PastDue, Me.CAM_FORMAT, Me.MasterID, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Type, Me.debit, Me.credit})
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CAM_TITLE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CAM TITLE"
        Me.Format.Name = "Format"
        Me.Format.HeaderText = "Format"
        Me.CAMCharge.Name = "CAMCharge"
        Me.CAMCharge.DataPropertyName = "CAM_Charge"
        Me.CAMCharge.HeaderText = "CAM Charge"
        Me.CamDue.Name = "CamDue"
        Me.CamDue.DataPropertyName = "CAM_DUE"
        Me.CamDue.HeaderText = "CAM DUE"
        Me.CAM_PastDue.Name = "CAM_PastDue"
        Me.CAM_PastDue.DataPropertyName = "CAM_PastDue"
        Me.CAM_PastDue.HeaderText = "CAM Past Due"
        Me.CAM_FORMAT.Name = "CAM_FORMAT"
        Me.CAM_FORMAT.DataPropertyName = "CAM_FORMAT"
        Me.CAM_FORMAT.HeaderText = "CAM FORMAT"
        Me.MasterID.Name = "MasterID"
        Me.MasterID.DataPropertyName = "MasterID"
        Me.MasterID.HeaderText = "Master ID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TenantName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tenant Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Formula"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Formula"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OneTime_Charge"
        Me.DataGridViewTextBoxColumn4.HeaderText = "One Time Charge"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Account"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Account"
        Me.Type.Name = "Type"
        Me.Type.HeaderText = "Type"
        Me.debit.Name = "debit"
        Me.debit.HeaderText = "Debit"
        Me.credit.Name = "credit"
        Me.credit.HeaderText = "Credit"
        Me.OtherAcctsDataGridView.DataSource = Me.OtherAcctsBindingSource
        Me.OtherAcctsDataGridView.AllowUserToAddRows = False
        '
        'pnlNewLease
        '
        Me.pnlNewLease.Name = "pnlNewLease"
        Me.pnlNewLease.Visible = False
        Me.pnlNewLease.Location = New System.Drawing.Point(150, 60)
        Me.pnlNewLease.Size = New System.Drawing.Size(440, 260)
        Me.pnlNewLease.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label48
        '
        Me.Label48.Name = "Label48"
        Me.Label48.Location = New System.Drawing.Point(8, 8)
        Me.Label48.Size = New System.Drawing.Size(120, 22)
        Me.Label48.Text = ""
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox7
        '
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Location = New System.Drawing.Point(134, 8)
        Me.ComboBox7.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox7.Items.AddRange(New Object() {"Current Lease", "New Lease"})
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(300, 8)
        Me.Button1.Size = New System.Drawing.Size(100, 22)
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnNewLeaseOk
        '
        Me.btnNewLeaseOk.Name = "btnNewLeaseOk"
        Me.btnNewLeaseOk.Location = New System.Drawing.Point(8, 34)
        Me.btnNewLeaseOk.Size = New System.Drawing.Size(100, 22)
        Me.btnNewLeaseOk.Text = "OK"
        Me.btnNewLeaseOk.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.Name = "Label95"
        Me.Label95.Location = New System.Drawing.Point(114, 34)
        Me.Label95.Size = New System.Drawing.Size(120, 22)
        Me.Label95.Text = "New Lease:"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbNewLease
        '
        Me.cmbNewLease.Name = "cmbNewLease"
        Me.cmbNewLease.Location = New System.Drawing.Point(240, 34)
        Me.cmbNewLease.Size = New System.Drawing.Size(160, 22)
        '
        'btnLeaseCancel
        '
        Me.btnLeaseCancel.Name = "btnLeaseCancel"
        Me.btnLeaseCancel.Location = New System.Drawing.Point(8, 60)
        Me.btnLeaseCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnLeaseCancel.Text = "Cancel"
        Me.btnLeaseCancel.UseVisualStyleBackColor = True
        '
        'btnLeaseOK
        '
        Me.btnLeaseOK.Name = "btnLeaseOK"
        Me.btnLeaseOK.Location = New System.Drawing.Point(114, 60)
        Me.btnLeaseOK.Size = New System.Drawing.Size(100, 22)
        Me.btnLeaseOK.Text = "OK"
        Me.btnLeaseOK.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Location = New System.Drawing.Point(4, 92)
        Me.DataGridView3.Size = New System.Drawing.Size(432, 120)
        Me.DataGridView3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.DataSource = Me.TenantsOnLeaseBindingSource
        Me.DataGridView3.AllowUserToAddRows = False
        '
        'LeasesDataGridView
        '
        Me.LeasesDataGridView.Name = "LeasesDataGridView"
        Me.LeasesDataGridView.Location = New System.Drawing.Point(4, 216)
        Me.LeasesDataGridView.Size = New System.Drawing.Size(432, 120)
        Me.LeasesDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.LeasesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.LeaseAdjDateDataGridViewTextBoxColumn, Me.AdjType, Me.Adjustment, Me.Adj_Type, Me.adj_per, Me.adj_val})
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Lease_Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Lease Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Lease_Expir_Date"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Lease Expir Date"
        Me.LeaseAdjDateDataGridViewTextBoxColumn.Name = "LeaseAdjDateDataGridViewTextBoxColumn"
        Me.LeaseAdjDateDataGridViewTextBoxColumn.HeaderText = "Lease Adj Date"
        Me.AdjType.Name = "AdjType"
        Me.AdjType.HeaderText = "Adj Type"
        Me.Adjustment.Name = "Adjustment"
        Me.Adjustment.HeaderText = "Adjustment"
        Me.Adj_Type.Name = "Adj_Type"
        Me.Adj_Type.HeaderText = "Adj Type"
        Me.adj_per.Name = "adj_per"
        Me.adj_per.HeaderText = "Adj per"
        Me.adj_val.Name = "adj_val"
        Me.adj_val.HeaderText = "Adj val"
        Me.LeasesDataGridView.DataSource = Me.UnitLeaseBindingSource
        Me.LeasesDataGridView.AllowUserToAddRows = False
        '
        'pnlNewAdj
        '
        Me.pnlNewAdj.Name = "pnlNewAdj"
        Me.pnlNewAdj.Visible = False
        Me.pnlNewAdj.Location = New System.Drawing.Point(150, 60)
        Me.pnlNewAdj.Size = New System.Drawing.Size(420, 170)
        Me.pnlNewAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnAdjCancel
        '
        Me.btnAdjCancel.Name = "btnAdjCancel"
        Me.btnAdjCancel.Location = New System.Drawing.Point(8, 8)
        Me.btnAdjCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnAdjCancel.Text = "Cancel"
        Me.btnAdjCancel.UseVisualStyleBackColor = True
        '
        'btnAdjOK
        '
        Me.btnAdjOK.Name = "btnAdjOK"
        Me.btnAdjOK.Location = New System.Drawing.Point(114, 8)
        Me.btnAdjOK.Size = New System.Drawing.Size(100, 22)
        Me.btnAdjOK.Text = "OK"
        Me.btnAdjOK.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Location = New System.Drawing.Point(220, 8)
        Me.Label49.Size = New System.Drawing.Size(120, 22)
        Me.Label49.Text = ""
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.Name = "Label99"
        Me.Label99.Location = New System.Drawing.Point(8, 34)
        Me.Label99.Size = New System.Drawing.Size(120, 22)
        Me.Label99.Text = ""
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.Name = "Label94"
        Me.Label94.Location = New System.Drawing.Point(134, 34)
        Me.Label94.Size = New System.Drawing.Size(120, 22)
        Me.Label94.Text = ""
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Name = "Label51"
        Me.Label51.Location = New System.Drawing.Point(8, 60)
        Me.Label51.Size = New System.Drawing.Size(120, 22)
        Me.Label51.Text = "Dtp Adj:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpAdj
        '
        Me.dtpAdj.Name = "dtpAdj"
        Me.dtpAdj.Location = New System.Drawing.Point(134, 60)
        Me.dtpAdj.Size = New System.Drawing.Size(140, 22)
        '
        'cmbAdjType
        '
        Me.cmbAdjType.Items.AddRange(New Object() {"Percent", "Amount"})
        Me.cmbAdjType.Name = "cmbAdjType"
        Me.cmbAdjType.Location = New System.Drawing.Point(8, 86)
        Me.cmbAdjType.Size = New System.Drawing.Size(160, 22)
        '
        'ckTickler
        '
        Me.ckTickler.Name = "ckTickler"
        Me.ckTickler.Location = New System.Drawing.Point(174, 86)
        Me.ckTickler.Size = New System.Drawing.Size(170, 22)
        Me.ckTickler.Text = "Tickler"
        '
        'txtAdj
        '
        Me.txtAdj.Name = "txtAdj"
        Me.txtAdj.Location = New System.Drawing.Point(8, 112)
        Me.txtAdj.Size = New System.Drawing.Size(120, 22)
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(134, 112)
        Me.Button4.Size = New System.Drawing.Size(100, 22)
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Insurance
        '
        Me.Insurance.Name = "Insurance"
        Me.Insurance.Text = "Insurance"
        Me.Insurance.UseVisualStyleBackColor = True
        Me.Insurance.Location = New System.Drawing.Point(4, 22)
        Me.Insurance.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer14
        '
        Me.SplitContainer14.Name = "SplitContainer14"
        Me.SplitContainer14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer14.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer14.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer14.SplitterDistance = 330
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripButton27, Me.ToolStripButton28, Me.ToolStripButton29, Me.ToolStripTextBox1, Me.ToolStripButton32, Me.ToolStripButton33, Me.ToolStripSeparator13, Me.ToolStripButton34, Me.ToolStripButton35, Me.ToolStripSeparator14, Me.ToolStripButton36, Me.ToolStripButton37})
        Me.BindingNavigator3.BindingSource = Me.InsuranceBindingSource
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = ""
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Text = "Open"
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Text = "ToolStripButton28"
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Text = "ToolStripButton29"
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.Text = "ToolStripButton32"
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Text = "ToolStripButton33"
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Text = "Add"
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Text = "Save"
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.Text = "Delete"
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.Text = "E-mail"
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.Size = New System.Drawing.Size(330, 25)
        '
        'DataGridView2
        '
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView2.Size = New System.Drawing.Size(330, 335)
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCompany, Me.TypeDataGridViewTextBoxColumn, Me.ColInsType})
        Me.colCompany.Name = "colCompany"
        Me.colCompany.DataPropertyName = "Company"
        Me.colCompany.HeaderText = "Company"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.ColInsType.Name = "ColInsType"
        Me.ColInsType.HeaderText = "Col Ins Type"
        Me.DataGridView2.DataSource = Me.InsuranceBindingSource
        Me.DataGridView2.AllowUserToAddRows = False
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.btnInsDel, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripTextBox3, Me.ToolStripButton19, Me.ToolStripButton24, Me.ToolStripSeparator11, Me.btnInsAdd, Me.btnInsSave, Me.ToolStripSeparator12, Me.ToolStripButton26, Me.ToolStripButton20, Me.btnInsEmail})
        Me.BindingNavigator1.BindingSource = Me.InsuranceBindingSource
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = ""
        Me.btnInsDel.Name = "btnInsDel"
        Me.btnInsDel.Text = "Delete"
        Me.btnInsDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "ToolStripButton17"
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "ToolStripButton18"
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "ToolStripButton19"
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Text = "ToolStripButton24"
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.btnInsAdd.Name = "btnInsAdd"
        Me.btnInsAdd.Text = "Add"
        Me.btnInsAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnInsSave.Name = "btnInsSave"
        Me.btnInsSave.Text = "Save"
        Me.btnInsSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Text = "ToolStripButton26"
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "ToolStripButton20"
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnInsEmail.Name = "btnInsEmail"
        Me.btnInsEmail.Text = "Email"
        Me.btnInsEmail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.Size = New System.Drawing.Size(426, 25)
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Location = New System.Drawing.Point(8, 33)
        Me.TextBox9.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Location = New System.Drawing.Point(174, 33)
        Me.TextBox10.Size = New System.Drawing.Size(160, 22)
        '
        'UsrState6
        '
        Me.UsrState6.Name = "UsrState6"
        Me.UsrState6.Location = New System.Drawing.Point(340, 33)
        Me.UsrState6.Size = New System.Drawing.Size(60, 22)
        Me.UsrState6.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.InsuranceBindingSource, "State", True))
        '
        'UsrZip1
        '
        Me.UsrZip1.Name = "UsrZip1"
        Me.UsrZip1.Location = New System.Drawing.Point(8, 59)
        Me.UsrZip1.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Location = New System.Drawing.Point(124, 59)
        Me.TextBox24.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Location = New System.Drawing.Point(8, 85)
        Me.TextBox39.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Location = New System.Drawing.Point(174, 85)
        Me.TextBox40.Size = New System.Drawing.Size(160, 22)
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.Location = New System.Drawing.Point(8, 111)
        Me.MaskedTextBox14.Size = New System.Drawing.Size(120, 22)
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.Location = New System.Drawing.Point(134, 111)
        Me.MaskedTextBox15.Size = New System.Drawing.Size(120, 22)
        '
        'ComboBox6
        '
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Location = New System.Drawing.Point(260, 111)
        Me.ComboBox6.Size = New System.Drawing.Size(160, 22)
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.Location = New System.Drawing.Point(8, 137)
        Me.MaskedTextBox17.Size = New System.Drawing.Size(120, 22)
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Location = New System.Drawing.Point(134, 137)
        Me.TextBox41.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Location = New System.Drawing.Point(8, 163)
        Me.TextBox42.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Location = New System.Drawing.Point(174, 163)
        Me.TextBox43.Size = New System.Drawing.Size(160, 22)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 189)
        Me.DateTimePicker1.Size = New System.Drawing.Size(140, 22)
        '
        'Label92
        '
        Me.Label92.Name = "Label92"
        Me.Label92.Location = New System.Drawing.Point(8, 215)
        Me.Label92.Size = New System.Drawing.Size(120, 22)
        Me.Label92.Text = "Agent:"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AgentTextBox
        '
        Me.AgentTextBox.Name = "AgentTextBox"
        Me.AgentTextBox.Location = New System.Drawing.Point(134, 215)
        Me.AgentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AgentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Agent", True))
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Location = New System.Drawing.Point(8, 241)
        Me.EmailTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Email", True))
        '
        'UsrZip4
        '
        Me.UsrZip4.Name = "UsrZip4"
        Me.UsrZip4.Location = New System.Drawing.Point(174, 241)
        Me.UsrZip4.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip4.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.InsuranceBindingSource, "Zip", True))
        '
        'CityTextBox2
        '
        Me.CityTextBox2.Name = "CityTextBox2"
        Me.CityTextBox2.Location = New System.Drawing.Point(8, 267)
        Me.CityTextBox2.Size = New System.Drawing.Size(160, 22)
        Me.CityTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "City", True))
        '
        'Address1TextBox
        '
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Location = New System.Drawing.Point(174, 267)
        Me.Address1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Address1", True))
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(8, 293)
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Location = New System.Drawing.Point(174, 293)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(120, 22)
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.Location = New System.Drawing.Point(300, 293)
        Me.MaskedTextBox13.Size = New System.Drawing.Size(120, 22)
        '
        'ComboBox5
        '
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Location = New System.Drawing.Point(8, 319)
        Me.ComboBox5.Size = New System.Drawing.Size(160, 22)
        '
        'Insurance_Co_PhoneTextBox
        '
        Me.Insurance_Co_PhoneTextBox.Name = "Insurance_Co_PhoneTextBox"
        Me.Insurance_Co_PhoneTextBox.Location = New System.Drawing.Point(174, 319)
        Me.Insurance_Co_PhoneTextBox.Size = New System.Drawing.Size(120, 22)
        Me.Insurance_Co_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Phone", True))
        '
        'Insured_ValueTextBox
        '
        Me.Insured_ValueTextBox.Name = "Insured_ValueTextBox"
        Me.Insured_ValueTextBox.Location = New System.Drawing.Point(8, 345)
        Me.Insured_ValueTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Insured_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Value", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'Policy_NbrTextBox
        '
        Me.Policy_NbrTextBox.Name = "Policy_NbrTextBox"
        Me.Policy_NbrTextBox.Location = New System.Drawing.Point(174, 345)
        Me.Policy_NbrTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Policy_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Policy_Number", True))
        '
        'Insurance_CoTextBox
        '
        Me.Insurance_CoTextBox.Name = "Insurance_CoTextBox"
        Me.Insurance_CoTextBox.Location = New System.Drawing.Point(8, 371)
        Me.Insurance_CoTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Insurance_CoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Company", True))
        '
        'Policy_Expiration_DateDateTimePicker
        '
        Me.Policy_Expiration_DateDateTimePicker.Name = "Policy_Expiration_DateDateTimePicker"
        Me.Policy_Expiration_DateDateTimePicker.Location = New System.Drawing.Point(174, 371)
        Me.Policy_Expiration_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Policy_Expiration_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InsuranceBindingSource, "Expiration", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'Label78
        '
        Me.Label78.Name = "Label78"
        Me.Label78.Location = New System.Drawing.Point(8, 397)
        Me.Label78.Size = New System.Drawing.Size(120, 22)
        Me.Label78.Text = "Annual Cost:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Annual_CostTextBox1
        '
        Me.Annual_CostTextBox1.Name = "Annual_CostTextBox1"
        Me.Annual_CostTextBox1.Location = New System.Drawing.Point(134, 397)
        Me.Annual_CostTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.Annual_CostTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Annual Cost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Location = New System.Drawing.Point(8, 423)
        Me.NotesTextBox.Size = New System.Drawing.Size(160, 22)
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InsuranceBindingSource, "Notes", True))
        Me.SplitContainer14.Panel2.AutoScroll = True
        '
        'SplitContainer13
        '
        Me.SplitContainer13.Name = "SplitContainer13"
        Me.SplitContainer13.Visible = False
        Me.SplitContainer13.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer13.Size = New System.Drawing.Size(10, 10)
        Me.SplitContainer13.SplitterDistance = 25
        '
        'InsuranceDataGridView
        '
        Me.InsuranceDataGridView.Name = "InsuranceDataGridView"
        Me.InsuranceDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InsuranceDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.InsuranceDataGridView.Size = New System.Drawing.Size(25, 10)
        Me.InsuranceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeCol, Me.Company, Me.IdDataGridViewTextBoxColumn, Me.GroupIDDataGridViewTextBoxColumn, Me.PropertyIDDataGridViewTextBoxColumn, Me.VendorIDDataGridViewTextBoxColumn, Me.PolicyNumberDataGridViewTextBoxColumn, Me.CompanyDataGridViewTextBoxColumn, Me.ContactDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.Address1DataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.EmergencyDataGridViewTextBoxColumn})
        Me.TypeCol.Name = "TypeCol"
        Me.TypeCol.HeaderText = "Type Col"
        Me.Company.Name = "Company"
        Me.Company.DataPropertyName = "Company"
        Me.Company.HeaderText = "Company"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.GroupIDDataGridViewTextBoxColumn.Name = "GroupIDDataGridViewTextBoxColumn"
        Me.GroupIDDataGridViewTextBoxColumn.DataPropertyName = "Group_ID"
        Me.GroupIDDataGridViewTextBoxColumn.HeaderText = "Group ID"
        Me.PropertyIDDataGridViewTextBoxColumn.Name = "PropertyIDDataGridViewTextBoxColumn"
        Me.PropertyIDDataGridViewTextBoxColumn.DataPropertyName = "Property_ID"
        Me.PropertyIDDataGridViewTextBoxColumn.HeaderText = "Property ID"
        Me.VendorIDDataGridViewTextBoxColumn.Name = "VendorIDDataGridViewTextBoxColumn"
        Me.VendorIDDataGridViewTextBoxColumn.DataPropertyName = "Vendor_ID"
        Me.VendorIDDataGridViewTextBoxColumn.HeaderText = "Vendor ID"
        Me.PolicyNumberDataGridViewTextBoxColumn.Name = "PolicyNumberDataGridViewTextBoxColumn"
        Me.PolicyNumberDataGridViewTextBoxColumn.DataPropertyName = "Policy_Number"
        Me.PolicyNumberDataGridViewTextBoxColumn.HeaderText = "Policy Number"
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "Company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.ContactDataGridViewTextBoxColumn.Name = "ContactDataGridViewTextBoxColumn"
        Me.ContactDataGridViewTextBoxColumn.DataPropertyName = "Contact"
        Me.ContactDataGridViewTextBoxColumn.HeaderText = "Contact"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "Phone"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.Address1DataGridViewTextBoxColumn.Name = "Address1DataGridViewTextBoxColumn"
        Me.Address1DataGridViewTextBoxColumn.DataPropertyName = "Address1"
        Me.Address1DataGridViewTextBoxColumn.HeaderText = "Address1"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "Zip"
        Me.ZipDataGridViewTextBoxColumn.HeaderText = "Zip"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmergencyDataGridViewTextBoxColumn.Name = "EmergencyDataGridViewTextBoxColumn"
        Me.EmergencyDataGridViewTextBoxColumn.DataPropertyName = "Emergency"
        Me.EmergencyDataGridViewTextBoxColumn.HeaderText = "Emergency"
        Me.InsuranceDataGridView.DataSource = Me.InsuranceBindingSource
        Me.InsuranceDataGridView.AllowUserToAddRows = False
        '
        'Notes
        '
        Me.Notes.Name = "Notes"
        Me.Notes.Text = "Notes"
        Me.Notes.UseVisualStyleBackColor = True
        Me.Notes.Location = New System.Drawing.Point(4, 22)
        Me.Notes.Size = New System.Drawing.Size(760, 360)
        '
        'Label54
        '
        Me.Label54.Name = "Label54"
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Size = New System.Drawing.Size(120, 22)
        Me.Label54.Text = ""
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Location = New System.Drawing.Point(4, 40)
        Me.TextBox38.Size = New System.Drawing.Size(752, 400)
        Me.TextBox38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TextBox38.Multiline = True
        Me.TextBox38.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Custom
        '
        Me.Custom.Name = "Custom"
        Me.Custom.Text = "Custom"
        Me.Custom.UseVisualStyleBackColor = True
        Me.Custom.Location = New System.Drawing.Point(4, 22)
        Me.Custom.Size = New System.Drawing.Size(760, 360)
        '
        'UserFieldsDataGridView
        '
        Me.UserFieldsDataGridView.Name = "UserFieldsDataGridView"
        Me.UserFieldsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserFieldsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UserFieldsDataGridView.Size = New System.Drawing.Size(760, 360)
        Me.UserFieldsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.User_Title, Me.DataGridViewTextBoxColumn11, Me.Value, Me.DataGridViewTextBoxColumn12})
        Me.User_Title.Name = "User_Title"
        Me.User_Title.DataPropertyName = "User_Title"
        Me.User_Title.HeaderText = "User Title"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Description"
        Me.Value.Name = "Value"
        Me.Value.DataPropertyName = "Value"
        Me.Value.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "User_Format"
        Me.DataGridViewTextBoxColumn12.HeaderText = "User Format"
        Me.UserFieldsDataGridView.AutoGenerateColumns = False
        Me.UserFieldsDataGridView.DataSource = Me.UserFieldsBindingSource
        Me.UserFieldsDataGridView.AllowUserToAddRows = False
        '
        'loan
        '
        Me.loan.Name = "loan"
        Me.loan.Text = "Loan"
        Me.loan.UseVisualStyleBackColor = True
        Me.loan.Location = New System.Drawing.Point(4, 22)
        Me.loan.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer10
        '
        Me.SplitContainer10.Name = "SplitContainer10"
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer10.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer10.SplitterDistance = 330
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Location = New System.Drawing.Point(8, 8)
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'txtRate
        '
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Location = New System.Drawing.Point(84, 8)
        Me.txtRate.Size = New System.Drawing.Size(160, 22)
        '
        'Label63
        '
        Me.Label63.Name = "Label63"
        Me.Label63.Location = New System.Drawing.Point(8, 34)
        Me.Label63.Size = New System.Drawing.Size(120, 22)
        Me.Label63.Text = "Payment:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPayment
        '
        Me.cmbPayment.Name = "cmbPayment"
        Me.cmbPayment.Location = New System.Drawing.Point(134, 34)
        Me.cmbPayment.Size = New System.Drawing.Size(160, 22)
        Me.cmbPayment.Items.AddRange(New Object() {"Beginning of Period", "End of Period"})
        '
        'Loan_1TextBox
        '
        Me.Loan_1TextBox.Name = "Loan_1TextBox"
        Me.Loan_1TextBox.Location = New System.Drawing.Point(8, 60)
        Me.Loan_1TextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Loan_1_DateDateTimePicker
        '
        Me.Loan_1_DateDateTimePicker.Name = "Loan_1_DateDateTimePicker"
        Me.Loan_1_DateDateTimePicker.Location = New System.Drawing.Point(174, 60)
        Me.Loan_1_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'Label64
        '
        Me.Label64.Name = "Label64"
        Me.Label64.Location = New System.Drawing.Point(8, 86)
        Me.Label64.Size = New System.Drawing.Size(120, 22)
        Me.Label64.Text = "Principal:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Principal_TextBox
        '
        Me.Principal_TextBox.Name = "Principal_TextBox"
        Me.Principal_TextBox.Location = New System.Drawing.Point(134, 86)
        Me.Principal_TextBox.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Location = New System.Drawing.Point(8, 112)
        Me.TextBox31.Size = New System.Drawing.Size(160, 22)
        '
        'Interest_TextBox
        '
        Me.Interest_TextBox.Name = "Interest_TextBox"
        Me.Interest_TextBox.Location = New System.Drawing.Point(8, 138)
        Me.Interest_TextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Label62
        '
        Me.Label62.Name = "Label62"
        Me.Label62.Location = New System.Drawing.Point(174, 138)
        Me.Label62.Size = New System.Drawing.Size(120, 22)
        Me.Label62.Text = ""
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer11.Size = New System.Drawing.Size(426, 360)
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer11.SplitterDistance = 120
        '
        'txtannlPrincipal
        '
        Me.txtannlPrincipal.Name = "txtannlPrincipal"
        Me.txtannlPrincipal.Location = New System.Drawing.Point(8, 8)
        Me.txtannlPrincipal.Size = New System.Drawing.Size(160, 22)
        '
        'txtannlinterest
        '
        Me.txtannlinterest.Name = "txtannlinterest"
        Me.txtannlinterest.Location = New System.Drawing.Point(174, 8)
        Me.txtannlinterest.Size = New System.Drawing.Size(160, 22)
        '
        'txtannlPayment
        '
        Me.txtannlPayment.Name = "txtannlPayment"
        Me.txtannlPayment.Location = New System.Drawing.Point(8, 34)
        Me.txtannlPayment.Size = New System.Drawing.Size(160, 22)
        '
        'txtnxtdue
        '
        Me.txtnxtdue.Name = "txtnxtdue"
        Me.txtnxtdue.Location = New System.Drawing.Point(174, 34)
        Me.txtnxtdue.Size = New System.Drawing.Size(160, 22)
        '
        'txtpayment
        '
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Location = New System.Drawing.Point(8, 60)
        Me.txtpayment.Size = New System.Drawing.Size(160, 22)
        '
        'DataGridView1
        '
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Size = New System.Drawing.Size(426, 236)
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "Payment"
        Me.Column2.Name = "Column2"
        Me.Column2.HeaderText = "Date"
        Me.Column3.Name = "Column3"
        Me.Column3.HeaderText = "Principal"
        Me.Column4.Name = "Column4"
        Me.Column4.HeaderText = "Interest"
        Me.Column5.Name = "Column5"
        Me.Column5.HeaderText = "Balance"
        Me.Column6.Name = "Column6"
        Me.Column6.HeaderText = ""
        '
        'Tracking
        '
        Me.Tracking.Name = "Tracking"
        Me.Tracking.Text = "Tracking"
        Me.Tracking.UseVisualStyleBackColor = True
        Me.Tracking.Location = New System.Drawing.Point(4, 22)
        Me.Tracking.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer12
        '
        Me.SplitContainer12.Name = "SplitContainer12"
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer12.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer12.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer12.SplitterDistance = 180
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem1, Me.BindingNavigatorDeleteItem1, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.ToolStripButton2, Me.ToolStripButton1, Me.ONjournalBindingNavigatorSaveItem, Me.ToolStripSeparator5, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripButton25, Me.ToolStripButton5, Me.ToolStripSeparator6})
        Me.BindingNavigator2.BindingSource = Me.VIOLATIONSBindingSource
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "|<"
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "<"
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Text = ">"
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = ">|"
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ONjournalBindingNavigatorSaveItem.Name = "ONjournalBindingNavigatorSaveItem"
        Me.ONjournalBindingNavigatorSaveItem.Text = "ONjournal Binding Navigator Save Item"
        Me.ONjournalBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "ToolStripButton21"
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Text = "ToolStripButton22"
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Text = "Charge Fine"
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Text = "ToolStripButton25"
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.Size = New System.Drawing.Size(760, 25)
        '
        'VIOLATIONSDataGridView
        '
        Me.VIOLATIONSDataGridView.Name = "VIOLATIONSDataGridView"
        Me.VIOLATIONSDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VIOLATIONSDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.VIOLATIONSDataGridView.Size = New System.Drawing.Size(760, 155)
        Me.VIOLATIONSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.AgentDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.ExpirationDataGridViewTextBoxColumn, Me.AnnualCostDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn})
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Property_Name"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Property Name"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TITLE"
        Me.DataGridViewTextBoxColumn24.HeaderText = "TITLE"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "TENANT"
        Me.DataGridViewTextBoxColumn25.HeaderText = "TENANT"
        Me.AgentDataGridViewTextBoxColumn.Name = "AgentDataGridViewTextBoxColumn"
        Me.AgentDataGridViewTextBoxColumn.HeaderText = "Agent"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.ExpirationDataGridViewTextBoxColumn.Name = "ExpirationDataGridViewTextBoxColumn"
        Me.ExpirationDataGridViewTextBoxColumn.HeaderText = "Expiration"
        Me.AnnualCostDataGridViewTextBoxColumn.Name = "AnnualCostDataGridViewTextBoxColumn"
        Me.AnnualCostDataGridViewTextBoxColumn.HeaderText = "Annual Cost"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.VIOLATIONSDataGridView.DataSource = Me.VIOLATIONSBindingSource
        Me.VIOLATIONSDataGridView.AllowUserToAddRows = False
        '
        'btnBrowse
        '
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Location = New System.Drawing.Point(8, 8)
        Me.btnBrowse.Size = New System.Drawing.Size(100, 22)
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'LetterTextBox
        '
        Me.LetterTextBox.Name = "LetterTextBox"
        Me.LetterTextBox.Location = New System.Drawing.Point(114, 8)
        Me.LetterTextBox.Size = New System.Drawing.Size(160, 22)
        Me.LetterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Letter", True))
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Location = New System.Drawing.Point(280, 8)
        Me.UsrAcct1.Size = New System.Drawing.Size(230, 22)
        '
        'ComboBox4
        '
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Location = New System.Drawing.Point(516, 8)
        Me.ComboBox4.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox4.Items.AddRange(New Object() {"Open", "Closed"})
        '
        'Date_Next_InspectDateTimePicker
        '
        Me.Date_Next_InspectDateTimePicker.Name = "Date_Next_InspectDateTimePicker"
        Me.Date_Next_InspectDateTimePicker.Location = New System.Drawing.Point(8, 34)
        Me.Date_Next_InspectDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Date_Next_InspectDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VIOLATIONSBindingSource, "Date_Next_Inspect", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'Date_Next_StepDateTimePicker
        '
        Me.Date_Next_StepDateTimePicker.Name = "Date_Next_StepDateTimePicker"
        Me.Date_Next_StepDateTimePicker.Location = New System.Drawing.Point(154, 34)
        Me.Date_Next_StepDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Date_Next_StepDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VIOLATIONSBindingSource, "Date_Next_Step", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'Date_CreatedDateTimePicker
        '
        Me.Date_CreatedDateTimePicker.Name = "Date_CreatedDateTimePicker"
        Me.Date_CreatedDateTimePicker.Location = New System.Drawing.Point(300, 34)
        Me.Date_CreatedDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Date_CreatedDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VIOLATIONSBindingSource, "Date_Created", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'FineTextBox
        '
        Me.FineTextBox.Name = "FineTextBox"
        Me.FineTextBox.Location = New System.Drawing.Point(446, 34)
        Me.FineTextBox.Size = New System.Drawing.Size(160, 22)
        Me.FineTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Fine", True))
        '
        'RuleNameComboBox
        '
        Me.RuleNameComboBox.Name = "RuleNameComboBox"
        Me.RuleNameComboBox.Location = New System.Drawing.Point(8, 60)
        Me.RuleNameComboBox.Size = New System.Drawing.Size(160, 22)
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Location = New System.Drawing.Point(174, 60)
        Me.StatusTextBox.Size = New System.Drawing.Size(160, 22)
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Status", True))
        '
        'TITLETextBox
        '
        Me.TITLETextBox.Name = "TITLETextBox"
        Me.TITLETextBox.Location = New System.Drawing.Point(340, 60)
        Me.TITLETextBox.Size = New System.Drawing.Size(160, 22)
        Me.TITLETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "TITLE", True))
        '
        'StepTextBox
        '
        Me.StepTextBox.Name = "StepTextBox"
        Me.StepTextBox.Location = New System.Drawing.Point(506, 60)
        Me.StepTextBox.Size = New System.Drawing.Size(160, 22)
        Me.StepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Step", True))
        '
        'Date_CreatedTextBox
        '
        Me.Date_CreatedTextBox.Name = "Date_CreatedTextBox"
        Me.Date_CreatedTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Date_CreatedTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Date_CreatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Date_Created", True))
        '
        'Date_Next_StepTextBox
        '
        Me.Date_Next_StepTextBox.Name = "Date_Next_StepTextBox"
        Me.Date_Next_StepTextBox.Location = New System.Drawing.Point(174, 86)
        Me.Date_Next_StepTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Date_Next_StepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Date_Next_Step", True))
        '
        'Date_Next_InspectTextBox
        '
        Me.Date_Next_InspectTextBox.Name = "Date_Next_InspectTextBox"
        Me.Date_Next_InspectTextBox.Location = New System.Drawing.Point(340, 86)
        Me.Date_Next_InspectTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Date_Next_InspectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Date_Next_Inspect", True))
        '
        'cmbStep
        '
        Me.cmbStep.Name = "cmbStep"
        Me.cmbStep.Location = New System.Drawing.Point(506, 86)
        Me.cmbStep.Size = New System.Drawing.Size(160, 22)
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Location = New System.Drawing.Point(4, 118)
        Me.CommentsTextBox.Size = New System.Drawing.Size(752, 60)
        Me.CommentsTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "Comments", True))
        '
        'HistoryTextBox
        '
        Me.HistoryTextBox.Name = "HistoryTextBox"
        Me.HistoryTextBox.Location = New System.Drawing.Point(4, 182)
        Me.HistoryTextBox.Size = New System.Drawing.Size(752, 60)
        Me.HistoryTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.HistoryTextBox.Multiline = True
        Me.HistoryTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HistoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "History", True))
        '
        'pnlVerbiage
        '
        Me.pnlVerbiage.Name = "pnlVerbiage"
        Me.pnlVerbiage.Location = New System.Drawing.Point(150, 60)
        Me.pnlVerbiage.Size = New System.Drawing.Size(440, 220)
        Me.pnlVerbiage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CITATIONTextBox
        '
        Me.CITATIONTextBox.Name = "CITATIONTextBox"
        Me.CITATIONTextBox.Location = New System.Drawing.Point(8, 8)
        Me.CITATIONTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CITATIONTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "CITATION", True))
        '
        'VERBIAGETextBox1
        '
        Me.VERBIAGETextBox1.Name = "VERBIAGETextBox1"
        Me.VERBIAGETextBox1.Location = New System.Drawing.Point(174, 8)
        Me.VERBIAGETextBox1.Size = New System.Drawing.Size(160, 22)
        Me.VERBIAGETextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VIOLATIONSBindingSource, "VERBIAGE", True))
        '
        'Label71
        '
        Me.Label71.Name = "Label71"
        Me.Label71.Location = New System.Drawing.Point(8, 34)
        Me.Label71.Size = New System.Drawing.Size(120, 22)
        Me.Label71.Text = ""
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Location = New System.Drawing.Point(134, 34)
        Me.Button6.Size = New System.Drawing.Size(100, 22)
        Me.Button6.Text = "Close"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'LockBoxDD
        '
        Me.LockBoxDD.Name = "LockBoxDD"
        Me.LockBoxDD.Text = "Lockbox / DD"
        Me.LockBoxDD.UseVisualStyleBackColor = True
        Me.LockBoxDD.Location = New System.Drawing.Point(4, 22)
        Me.LockBoxDD.Size = New System.Drawing.Size(760, 360)
        '
        'SplitContainer15
        '
        Me.SplitContainer15.Name = "SplitContainer15"
        Me.SplitContainer15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer15.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer15.Size = New System.Drawing.Size(760, 360)
        Me.SplitContainer15.SplitterDistance = 440
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Size = New System.Drawing.Size(440, 360)
        '
        'CheckBox4
        '
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox4.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox4.Text = "Direct Deposit"
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TenantBindingSource, "DD_Enabled", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'IDTextBox
        '
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Location = New System.Drawing.Point(184, 8)
        Me.IDTextBox.Size = New System.Drawing.Size(160, 22)
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "ID", True))
        '
        'Label60
        '
        Me.Label60.Name = "Label60"
        Me.Label60.Location = New System.Drawing.Point(8, 34)
        Me.Label60.Size = New System.Drawing.Size(120, 22)
        Me.Label60.Text = "Amount:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Location = New System.Drawing.Point(134, 34)
        Me.TextBox7.Size = New System.Drawing.Size(160, 22)
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "DD_Amount", True))
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.Location = New System.Drawing.Point(300, 34)
        Me.Label42.Size = New System.Drawing.Size(120, 22)
        Me.Label42.Text = ""
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(316, 360)
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Location = New System.Drawing.Point(134, 8)
        Me.TextBox33.Size = New System.Drawing.Size(160, 22)
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "LegacyID", True))
        '
        'Date_Last_DelinquentTextBox
        '
        Me.Date_Last_DelinquentTextBox.Name = "Date_Last_DelinquentTextBox"
        Me.Date_Last_DelinquentTextBox.Location = New System.Drawing.Point(8, 34)
        Me.Date_Last_DelinquentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Date_Last_DelinquentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Date_Last_Delinquent", True))
        '
        'Lockbox
        '
        Me.Lockbox.Name = "Lockbox"
        Me.Lockbox.Location = New System.Drawing.Point(8, 8)
        Me.Lockbox.Size = New System.Drawing.Size(120, 22)
        Me.Lockbox.Text = "Lockbox ID:"
        Me.Lockbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Attachments
        '
        Me.Attachments.Name = "Attachments"
        Me.Attachments.Text = "Attachments"
        Me.Attachments.UseVisualStyleBackColor = True
        Me.Attachments.Location = New System.Drawing.Point(4, 22)
        Me.Attachments.Size = New System.Drawing.Size(760, 360)
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem4, Me.BindingNavigatorDeleteItem4, Me.BindingNavigatorMoveFirstItem4, Me.BindingNavigatorMovePreviousItem4, Me.BindingNavigatorSeparator12, Me.BindingNavigatorPositionItem4, Me.BindingNavigatorSeparator13, Me.BindingNavigatorMoveNextItem4, Me.BindingNavigatorMoveLastItem4, Me.BindingNavigatorSeparator14, Me.BindingNavigatorAddNewItem4, Me.ToolStripSeparator8, Me.ToolStripButton16, Me.ToolStripSeparator9, Me.btnRun, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator3, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator4, Me.ToolStripLabel2, Me.ToolStripSplitButton2, Me.ToolStripLabel3, Me.ToolStripSplitButton3})
        Me.BindingNavigator4.BindingSource = Me.AttachmentsBindingSource
        Me.BindingNavigator4.AddNewItem = Nothing
        Me.BindingNavigator4.DeleteItem = Nothing
        Me.BindingNavigator4.CountItem = Me.BindingNavigatorCountItem4
        Me.BindingNavigator4.DeleteItem = Me.BindingNavigatorDeleteItem4
        Me.BindingNavigator4.MoveFirstItem = Me.BindingNavigatorMoveFirstItem4
        Me.BindingNavigator4.MovePreviousItem = Me.BindingNavigatorMovePreviousItem4
        Me.BindingNavigator4.PositionItem = Me.BindingNavigatorPositionItem4
        Me.BindingNavigator4.MoveNextItem = Me.BindingNavigatorMoveNextItem4
        Me.BindingNavigator4.MoveLastItem = Me.BindingNavigatorMoveLastItem4
        Me.BindingNavigatorCountItem4.Name = "BindingNavigatorCountItem4"
        Me.BindingNavigatorCountItem4.Text = "of {0}"
        Me.BindingNavigatorDeleteItem4.Name = "BindingNavigatorDeleteItem4"
        Me.BindingNavigatorDeleteItem4.Text = "Delete"
        Me.BindingNavigatorDeleteItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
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
        Me.BindingNavigatorAddNewItem4.Text = "Add new"
        Me.BindingNavigatorAddNewItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "ToolStripButton16"
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Text = "Run"
        Me.btnRun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "ToolStripButton14"
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = ""
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Text = "Tool Strip Split"
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "ToolStripMenuItem7"
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = ""
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Text = "Tool Strip Split"
        Me.ToolStripSplitButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "ToolStripMenuItem10"
        Me.BindingNavigator4.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator4.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator4.Size = New System.Drawing.Size(760, 25)
        '
        'AttachmentsDataGridView
        '
        Me.AttachmentsDataGridView.Name = "AttachmentsDataGridView"
        Me.AttachmentsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AttachmentsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AttachmentsDataGridView.Size = New System.Drawing.Size(760, 335)
        Me.AttachmentsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "File"
        Me.DataGridViewTextBoxColumn17.HeaderText = "File"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.HeaderText = ""
        Me.AttachmentsDataGridView.DataSource = Me.AttachmentsBindingSource
        Me.AttachmentsDataGridView.AllowUserToAddRows = False
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label109)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Unit_sqftTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtProperty)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAccrual)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbStatus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FirstName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LastName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Title)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MiddleInitial)
        Me.SplitContainer1.Panel1.Controls.Add(Me.comp)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Business_NameTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.displayname)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label43)
        Me.SplitContainer1.Panel1.Controls.Add(Me.comp2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MiddleInitial2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Title2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LastName2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FirstName2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label46)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label45)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label44)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label47)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.TabControl1.Controls.Add(Me.tenant)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UsrZip2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UsrZip5)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UsrZip3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnEmail)
        Me.SplitContainer4.Panel1.Controls.Add(Me.lblOwnerOcc)
        Me.SplitContainer4.Panel1.Controls.Add(Me.cmbTin)
        Me.SplitContainer4.Panel1.Controls.Add(Me.AddressTextBox2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.CityTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.cbLoan)
        Me.SplitContainer4.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Drivers_LicTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Tenant_OccupiedCheckBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.MaskedTextBox3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.EmailTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.MskSSN)
        Me.SplitContainer4.Panel1.Controls.Add(Me.AlertTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UsrState1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.AddressTextBox)
        Me.SplitContainer6.Panel1.Controls.Add(Me.btnEmailEmp)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Employer_TitleTextBox)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Label55)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Employer_NameTextBox)
        Me.SplitContainer6.Panel1.Controls.Add(Me.UsrState3)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Employer_Addr2TextBox)
        Me.SplitContainer6.Panel1.Controls.Add(Me.MaskedTextBox8)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Employer_CityTextBox)
        Me.SplitContainer6.Panel1.Controls.Add(Me.MaskedTextBox7)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Employer_EmailTextBox)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Employer_AddrTextBox)
        Me.SplitContainer6.Panel2.Controls.Add(Me.UsrPicBar1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer6)
        Me.tenant.Controls.Add(Me.SplitContainer4)
        Me.TabControl1.Controls.Add(Me.Alternate)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Use_AlternateCheckBox)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox26)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox27)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox34)
        Me.SplitContainer5.Panel1.Controls.Add(Me.MaskedTextBox11)
        Me.SplitContainer5.Panel1.Controls.Add(Me.MaskedTextBox12)
        Me.SplitContainer5.Panel1.Controls.Add(Me.AltStartDateDateTimePicker)
        Me.SplitContainer5.Panel1.Controls.Add(Me.UsrState4)
        Me.SplitContainer5.Panel1.Controls.Add(Me.AltEndDateDateTimePicker)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox28)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox29)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox30)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label56)
        Me.SplitContainer3.Panel1.Controls.Add(Me.MaskedTextBox10)
        Me.SplitContainer3.Panel1.Controls.Add(Me.MaskedTextBox9)
        Me.SplitContainer3.Panel1.Controls.Add(Me.MaskedTextBox6)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Alt_RelationshipTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Alt_EmailTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Alt_CityTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Alt_AddressTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Alt_NameTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox37)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox14)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox17)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label57)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label19)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox12)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox15)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label21)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label18)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label22)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label20)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox13)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox16)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label23)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox21)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label58)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox18)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox20)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox19)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox23)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label28)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label27)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox22)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label26)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label24)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label25)
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer3)
        Me.Alternate.Controls.Add(Me.SplitContainer5)
        Me.TabControl1.Controls.Add(Me.Financial)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Label111)
        Me.SplitContainer9.Panel1.Controls.Add(Me.NoLateFeeCheckBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Date_Last_ChargeDateTimePicker)
        Me.SplitContainer9.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.SplitContainer9.Panel1.Controls.Add(Me.txtBaseCharge)
        Me.SplitContainer9.Panel1.Controls.Add(Me.txtLateTaxes)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Late_OneTimeTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.txtLateLate)
        Me.SplitContainer9.Panel1.Controls.Add(Me.txtCAMPast)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Late_Rent_DueTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.txtCamCharge)
        Me.SplitContainer9.Panel1.Controls.Add(Me.txtCamDue)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Rent_DueTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.lblLine)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TxtTaxDue)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Late_DueTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Base_RentTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Current_BalanceTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.OneTime_ChargeTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.Late_FeeTextBox)
        Me.SplitContainer9.Panel1.Controls.Add(Me.PastDueTextBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.SplitContainer9)
        Me.GroupBox1.Controls.Add(Me.CAM_PastTextBox)
        Me.GroupBox1.Controls.Add(Me.CAM_DUETextBox)
        Me.GroupBox1.Controls.Add(Me.CAM_ChargeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox25)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label59)
        Me.SplitContainer2.Panel1.Controls.Add(Me.YTD_RentTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Receipt_MTDTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Nbr_non_Suff_FundsTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Nbr_Times_LateTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Cleaning_FeeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label61)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Security_DepositTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Last_Mo_DepositTextBox)
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer7.Panel2.Controls.Add(Me.GroupBox1)
        Me.Financial.Controls.Add(Me.SplitContainer7)
        Me.TabControl1.Controls.Add(Me.Ledger)
        Me.pnlLedgerItem.Controls.Add(Me.AmtAppliedLabel)
        Me.pnlLedgerItem.Controls.Add(Me.btnCancel)
        Me.pnlLedgerItem.Controls.Add(Me.btnOK)
        Me.pnlLedgerItem.Controls.Add(Me.Label69)
        Me.pnlLedgerItem.Controls.Add(Me.Label68)
        Me.pnlLedgerItem.Controls.Add(Me.cmbItemType)
        Me.pnlLedgerItem.Controls.Add(Me.Label67)
        Me.pnlLedgerItem.Controls.Add(Me.ChargeTextBox)
        Me.pnlLedgerItem.Controls.Add(Me.DescriptionTextBox)
        Me.pnlLedgerItem.Controls.Add(Me.TaxableCheckBox)
        Me.pnlLedgerItem.Controls.Add(Me.Chg_DateDateTimePicker)
        Me.pnlLedgerItem.Controls.Add(Me.UsrAcct2)
        Me.pnlLedgerItem.Controls.Add(Me.Label66)
        Me.pnlLedgerItem.Controls.Add(Me.AmtAppliedTextBox)
        Me.pnlTruncate.Controls.Add(Me.Label103)
        Me.pnlTruncate.Controls.Add(Me.Label105)
        Me.pnlTruncate.Controls.Add(Me.Label104)
        Me.pnlTruncate.Controls.Add(Me.DateTimePicker2)
        Me.pnlTruncate.Controls.Add(Me.btnCancelTruncate)
        Me.pnlTruncate.Controls.Add(Me.btnOkTruncate)
        Me.pnlTruncate.Controls.Add(Me.Label106)
        Me.pnlTruncate.Controls.Add(Me.DateTimePicker3)
        Me.pnlTruncate.Controls.Add(Me.TextBox2)
        Me.Ledger.Controls.Add(Me.pnlLedgerItem)
        Me.Ledger.Controls.Add(Me.pnlTruncate)
        Me.Ledger.Controls.Add(Me.TChargeDataGridView)
        Me.Ledger.Controls.Add(Me.ToolStrip1)
        Me.TabControl1.Controls.Add(Me.Lease)
        Me.pnlLease.Controls.Add(Me.btnFind)
        Me.pnlLease.Controls.Add(Me.Label50)
        Me.pnlLease.Controls.Add(Me.VerbiageTextBox)
        Me.pnlLease.Controls.Add(Me.Lease_Expir_DateDateTimePicker)
        Me.pnlLease.Controls.Add(Me.AttachmentTextBox)
        Me.pnlLease.Controls.Add(Me.Lease_Comm_DateDateTimePicker)
        Me.pnlLease.Controls.Add(Me.TenantDataGridView)
        Me.pnlLease.Controls.Add(Me.Label97)
        Me.pnlLease.Controls.Add(Me.Label98)
        Me.pnlLease.Controls.Add(Me.MoveInDateDateTimePicker)
        Me.pnlLease.Controls.Add(Me.TermsTextBox)
        Me.pnlLease.Controls.Add(Me.Lease_NameTextBox)
        Me.pnlRent.Controls.Add(Me.Date_Next_DueDateTimePicker)
        Me.pnlRent.Controls.Add(Me.cmbRentType)
        Me.pnlRent.Controls.Add(Me.NumericUpDown3)
        Me.pnlRent.Controls.Add(Me.lblLast)
        Me.pnlRent.Controls.Add(Me.PrintPropertyCheckBox)
        Me.pnlRent.Controls.Add(Me.Label101)
        Me.pnlRent.Controls.Add(Me.Label102)
        Me.TabControl3.Controls.Add(Me.General)
        Me.TabControl2.Controls.Add(Me.Annual)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent_OctTextBox)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent_NovTextBox)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent_DecTextBox)
        Me.Annual.Controls.Add(Me.TableLayoutPanel2)
        Me.General.Controls.Add(Me.TabControl2)
        Me.TabControl3.Controls.Add(Me.Adjustments)
        Me.Adjustments.Controls.Add(Me.Lease_AdjustmentsDataGridView)
        Me.Adjustments.Controls.Add(Me.BindingNavigator5)
        Me.TabControl3.Controls.Add(Me.Others)
        Me.TableLayoutPanel1.Controls.Add(Me.OtherAcctsDataGridView)
        Me.Others.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlNewLease.Controls.Add(Me.Label48)
        Me.pnlNewLease.Controls.Add(Me.ComboBox7)
        Me.pnlNewLease.Controls.Add(Me.Button1)
        Me.pnlNewLease.Controls.Add(Me.btnNewLeaseOk)
        Me.pnlNewLease.Controls.Add(Me.DataGridView3)
        Me.pnlNewLease.Controls.Add(Me.Label95)
        Me.pnlNewLease.Controls.Add(Me.cmbNewLease)
        Me.pnlNewLease.Controls.Add(Me.btnLeaseCancel)
        Me.pnlNewLease.Controls.Add(Me.btnLeaseOK)
        Me.pnlNewLease.Controls.Add(Me.LeasesDataGridView)
        Me.pnlNewAdj.Controls.Add(Me.btnAdjCancel)
        Me.pnlNewAdj.Controls.Add(Me.btnAdjOK)
        Me.pnlNewAdj.Controls.Add(Me.Label49)
        Me.pnlNewAdj.Controls.Add(Me.Label99)
        Me.pnlNewAdj.Controls.Add(Me.Label94)
        Me.pnlNewAdj.Controls.Add(Me.Label51)
        Me.pnlNewAdj.Controls.Add(Me.dtpAdj)
        Me.pnlNewAdj.Controls.Add(Me.cmbAdjType)
        Me.pnlNewAdj.Controls.Add(Me.ckTickler)
        Me.pnlNewAdj.Controls.Add(Me.txtAdj)
        Me.pnlNewAdj.Controls.Add(Me.Button4)
        Me.Lease.Controls.Add(Me.pnlNewLease)
        Me.Lease.Controls.Add(Me.pnlNewAdj)
        Me.Lease.Controls.Add(Me.pnlLease)
        Me.Lease.Controls.Add(Me.pnlRent)
        Me.Lease.Controls.Add(Me.TabControl3)
        Me.Lease.Controls.Add(Me.ComboBox1)
        Me.Lease.Controls.Add(Me.Label52)
        Me.Lease.Controls.Add(Me.ToolStrip3)
        Me.TabControl1.Controls.Add(Me.Insurance)
        Me.SplitContainer14.Panel1.Controls.Add(Me.DataGridView2)
        Me.SplitContainer14.Panel1.Controls.Add(Me.BindingNavigator3)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox9)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox10)
        Me.SplitContainer14.Panel2.Controls.Add(Me.UsrState6)
        Me.SplitContainer14.Panel2.Controls.Add(Me.UsrZip1)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox24)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox39)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox40)
        Me.SplitContainer14.Panel2.Controls.Add(Me.MaskedTextBox14)
        Me.SplitContainer14.Panel2.Controls.Add(Me.MaskedTextBox15)
        Me.SplitContainer14.Panel2.Controls.Add(Me.ComboBox6)
        Me.SplitContainer14.Panel2.Controls.Add(Me.MaskedTextBox17)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox41)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox42)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox43)
        Me.SplitContainer14.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Label92)
        Me.SplitContainer14.Panel2.Controls.Add(Me.AgentTextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.EmailTextBox1)
        Me.SplitContainer14.Panel2.Controls.Add(Me.UsrZip4)
        Me.SplitContainer14.Panel2.Controls.Add(Me.CityTextBox2)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Address1TextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer14.Panel2.Controls.Add(Me.MaskedTextBox1)
        Me.SplitContainer14.Panel2.Controls.Add(Me.MaskedTextBox13)
        Me.SplitContainer14.Panel2.Controls.Add(Me.ComboBox5)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Insurance_Co_PhoneTextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Insured_ValueTextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Policy_NbrTextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Insurance_CoTextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Policy_Expiration_DateDateTimePicker)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Label78)
        Me.SplitContainer14.Panel2.Controls.Add(Me.Annual_CostTextBox1)
        Me.SplitContainer14.Panel2.Controls.Add(Me.NotesTextBox)
        Me.SplitContainer14.Panel2.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer13.Panel1.Controls.Add(Me.InsuranceDataGridView)
        Me.Insurance.Controls.Add(Me.SplitContainer13)
        Me.Insurance.Controls.Add(Me.SplitContainer14)
        Me.TabControl1.Controls.Add(Me.Notes)
        Me.Notes.Controls.Add(Me.TextBox38)
        Me.Notes.Controls.Add(Me.Label54)
        Me.TabControl1.Controls.Add(Me.Custom)
        Me.Custom.Controls.Add(Me.UserFieldsDataGridView)
        Me.TabControl1.Controls.Add(Me.loan)
        Me.SplitContainer10.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.SplitContainer10.Panel1.Controls.Add(Me.txtRate)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Label63)
        Me.SplitContainer10.Panel1.Controls.Add(Me.cmbPayment)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Loan_1TextBox)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Loan_1_DateDateTimePicker)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Label64)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Principal_TextBox)
        Me.SplitContainer10.Panel1.Controls.Add(Me.TextBox31)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Interest_TextBox)
        Me.SplitContainer10.Panel1.Controls.Add(Me.Label62)
        Me.SplitContainer11.Panel1.Controls.Add(Me.txtannlPrincipal)
        Me.SplitContainer11.Panel1.Controls.Add(Me.txtannlinterest)
        Me.SplitContainer11.Panel1.Controls.Add(Me.txtannlPayment)
        Me.SplitContainer11.Panel1.Controls.Add(Me.txtnxtdue)
        Me.SplitContainer11.Panel1.Controls.Add(Me.txtpayment)
        Me.SplitContainer11.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer10.Panel2.Controls.Add(Me.SplitContainer11)
        Me.loan.Controls.Add(Me.SplitContainer10)
        Me.TabControl1.Controls.Add(Me.Tracking)
        Me.SplitContainer12.Panel1.Controls.Add(Me.VIOLATIONSDataGridView)
        Me.SplitContainer12.Panel1.Controls.Add(Me.BindingNavigator2)
        Me.SplitContainer12.Panel2.Controls.Add(Me.btnBrowse)
        Me.SplitContainer12.Panel2.Controls.Add(Me.LetterTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer12.Panel2.Controls.Add(Me.ComboBox4)
        Me.SplitContainer12.Panel2.Controls.Add(Me.CommentsTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.HistoryTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Date_Next_InspectDateTimePicker)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Date_Next_StepDateTimePicker)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Date_CreatedDateTimePicker)
        Me.SplitContainer12.Panel2.Controls.Add(Me.FineTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.RuleNameComboBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.StatusTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.TITLETextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.StepTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Date_CreatedTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Date_Next_StepTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.Date_Next_InspectTextBox)
        Me.SplitContainer12.Panel2.Controls.Add(Me.cmbStep)
        Me.pnlVerbiage.Controls.Add(Me.CITATIONTextBox)
        Me.pnlVerbiage.Controls.Add(Me.VERBIAGETextBox1)
        Me.pnlVerbiage.Controls.Add(Me.Label71)
        Me.pnlVerbiage.Controls.Add(Me.Button6)
        Me.Tracking.Controls.Add(Me.pnlVerbiage)
        Me.Tracking.Controls.Add(Me.SplitContainer12)
        Me.TabControl1.Controls.Add(Me.LockBoxDD)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.IDTextBox)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.SplitContainer15.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.Date_Last_DelinquentTextBox)
        Me.Panel1.Controls.Add(Me.Lockbox)
        Me.SplitContainer15.Panel2.Controls.Add(Me.Panel1)
        Me.LockBoxDD.Controls.Add(Me.SplitContainer15)
        Me.TabControl1.Controls.Add(Me.Attachments)
        Me.Attachments.Controls.Add(Me.AttachmentsDataGridView)
        Me.Attachments.Controls.Add(Me.BindingNavigator4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SplitContainer1)
        AddHandler Me.ToolStripButton27.Click, AddressOf Me.ToolStripButton27_Click
        '
        'usrTenant
        '
        Me.Size = New System.Drawing.Size(768, 520)
        Me.Name = "usrTenant"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
