' The designer body of frmCheckbook: it creates, places and binds the controls declared in the other pieces.
Partial Class frmCheckbook

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.CheckBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBookTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
        Me.CheckBookBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Printing = New System.Windows.Forms.TabPage
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LockBox_EnabledCheckBox = New System.Windows.Forms.CheckBox
        Me.MICRTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.MICRTableAdapter
        Me.dbDefaultBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbDefaultAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.dbDefaultTableAdapter
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBook_NameTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.GlAcctsTableAdapter1 = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Register = New System.Windows.Forms.TabPage
        Me.CheckBookDataGridView = New System.Windows.Forms.DataGridView
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Me.ReceiptsDataGridView = New System.Windows.Forms.DataGridView
        Me.FKCheckBookMICRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKCheckBookChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKCheckBookReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Fiscal_EndTextBox = New System.Windows.Forms.TextBox
        Me.Fiscal_BeginTextBox = New System.Windows.Forms.TextBox
        Me.lblinfo1 = New System.Windows.Forms.Label
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.btnEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Check_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Entry_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Post_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Due_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Vendor_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Check_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Accounting = New System.Windows.Forms.TabPage
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.Bank_Addr1TextBox = New System.Windows.Forms.TextBox
        Me.Bank_Addr2TextBox = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Bank_NameTextBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Acct_NameTextBox = New System.Windows.Forms.TextBox
        Me.Acct_Name1TextBox = New System.Windows.Forms.TextBox
        Me.Acct_MiscTextBox = New System.Windows.Forms.TextBox
        Me.Acct_Addr1TextBox = New System.Windows.Forms.TextBox
        Me.Acct_Addr2TextBox = New System.Windows.Forms.TextBox
        Me.btnEmail = New System.Windows.Forms.Button
        Me.DepositNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNbrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntryDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TenantNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer
        Me.lblCheckInfo = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.MicrPage = New System.Windows.Forms.TabPage
        Me.cmbCheckStyle = New System.Windows.Forms.ComboBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.cmbFont = New System.Windows.Forms.ComboBox
        Me.udFont = New System.Windows.Forms.NumericUpDown
        Me.LockBox_Addr_4TextBox = New System.Windows.Forms.TextBox
        Me.LockBox_Addr_3TextBox = New System.Windows.Forms.TextBox
        Me.Bank_IdTextBox = New System.Windows.Forms.TextBox
        Me.LockBox_Addr_2TextBox = New System.Windows.Forms.TextBox
        Me.LockBox_Addr_1TextBox = New System.Windows.Forms.TextBox
        Me.GLAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GlAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.DefaultsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.DefaultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnAddCash = New System.Windows.Forms.ToolStripButton
        Me.btnCancelCash = New System.Windows.Forms.ToolStripButton
        Me.btnSaveCash = New System.Windows.Forms.ToolStripButton
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblCash = New System.Windows.Forms.ToolStripLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.Print_Check_NumberCheckBox = New System.Windows.Forms.CheckBox
        Me.lblPrepaid = New System.Windows.Forms.Label
        Me.UsrAcct3 = New BRIDEVIK.usrAcct
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrepaidAccount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.CustomCheckTextBox = New System.Windows.Forms.TextBox
        Me.Bill_Credit_PromptTextBox = New System.Windows.Forms.TextBox
        Me.Bill_Charge_PromptTextBox = New System.Windows.Forms.TextBox
        Me.cmbTinType = New System.Windows.Forms.ComboBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.GLBindingsource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlNew = New System.Windows.Forms.Panel
        Me.btnCancelNew = New System.Windows.Forms.Button
        Me.rbca3 = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnNewCheckbook = New System.Windows.Forms.Button
        Me.rbca5 = New System.Windows.Forms.RadioButton
        Me.rbca2 = New System.Windows.Forms.RadioButton
        Me.rbCA1 = New System.Windows.Forms.RadioButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserFieldSetup = New System.Windows.Forms.TabPage
        Me.UserFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserFieldsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UserFieldsTableAdapter
        Me.UserFieldsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem3 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox
        Me.BindingNavigatorMoveFirstItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem3 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem3 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.pnlCustom = New System.Windows.Forms.Panel
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.User_TitleTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox1 = New System.Windows.Forms.TextBox
        Me.User_FormatComboBox = New System.Windows.Forms.ComboBox
        Me.PanelCaption = New System.Windows.Forms.Label
        Me.CAM = New System.Windows.Forms.TabPage
        Me.pnlCAM = New System.Windows.Forms.Panel
        Me.lblCaption1 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtherAcctsTableAdapter = New _2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.OtherAcctsDataGridView = New System.Windows.Forms.DataGridView
        Me.BindingNavigator4 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem4 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem4 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem2 = New System.Windows.Forms.ToolStripButton
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.Fiscal_Yr_Start_MoComboBox = New System.Windows.Forms.ComboBox
        Me.MicrTableAdapter1 = New _2008dataDataSetTableAdapters.MICRTableAdapter
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.rbca4 = New System.Windows.Forms.RadioButton
        Me.OtherAccounts = New System.Windows.Forms.TabPage
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.lblinfo = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.BindingNavigator6 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.MiscAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblMiscInfo = New System.Windows.Forms.Label
        Me.pnlOther = New System.Windows.Forms.Panel
        Me.lblCaption = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.btnCancelOther = New System.Windows.Forms.Button
        Me.btnOkOther = New System.Windows.Forms.Button
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New _2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.btnDrill = New System.Windows.Forms.ToolStripButton
        Me.btnDrill2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.txtBankadd2 = New System.Windows.Forms.TextBox
        Me.txtBankAdd1 = New System.Windows.Forms.TextBox
        Me.txtBankName = New System.Windows.Forms.TextBox
        Me.lblAmt = New System.Windows.Forms.Label
        Me.LblSignature = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.lblMisc = New System.Windows.Forms.Label
        Me.lblABA = New System.Windows.Forms.Label
        Me.lblonus = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.lblChkNmbr = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.lblDateind = New System.Windows.Forms.Label
        Me.lblChkDate = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.lblBankAdd2 = New System.Windows.Forms.Label
        Me.lblbankadd1 = New System.Windows.Forms.Label
        Me.lblBank = New System.Windows.Forms.Label
        Me.lblAdd2 = New System.Windows.Forms.Label
        Me.lblAdd1 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblacctname = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.cmbPos = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.BindingNavigator5 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.cmbPrinting = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.lblZerofill = New System.Windows.Forms.Label
        Me.cmbNum = New System.Windows.Forms.ComboBox
        Me.ShowIndicatorCheckBox = New System.Windows.Forms.CheckBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblIndicator = New System.Windows.Forms.Label
        Me.btnTest = New System.Windows.Forms.Button
        Me.btnMicrTest = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.reportDocument1 = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.tbAccount = New System.Windows.Forms.TabPage
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtAdd2 = New System.Windows.Forms.TextBox
        Me.txtAdd1 = New System.Windows.Forms.TextBox
        Me.txtMisc = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.tbBank = New System.Windows.Forms.TabPage
        Me.tbSettings = New System.Windows.Forms.TabPage
        Me.On_Us_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Bank_ABA_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Transit_NumberTextBox = New System.Windows.Forms.TextBox
        Me.txtMicrSample = New System.Windows.Forms.TextBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.lblHeading = New System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.btnBrowseNew = New System.Windows.Forms.Button
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.txtCKPath = New System.Windows.Forms.TextBox
        Me.btnCKBrowse = New System.Windows.Forms.Button
        Me.cmbDefOtherck = New System.Windows.Forms.ComboBox
        Me.cmbDefCK = New System.Windows.Forms.ComboBox
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colBusiness = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CADefaults = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.tbDefaults = New System.Windows.Forms.TabPage
        Me.tbStructure = New System.Windows.Forms.TabPage
        Me.pnlDefaults = New System.Windows.Forms.Panel
        Me.UAPrepayment = New usrAcct
        Me.UADepCash = New usrAcct
        Me.Label127 = New System.Windows.Forms.Label
        Me.UACash = New usrAcct
        Me.Label42 = New System.Windows.Forms.Label
        Me.UATax = New usrAcct
        Me.GLAcctsDataGridView = New System.Windows.Forms.DataGridView
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.UAAR = New usrAcct
        Me.UAAP = New usrAcct
        Me.UARetainedDeposit = New usrAcct
        Me.UASecurity = New usrAcct
        Me.UAPetCleaning = New usrAcct
        Me.UALMRent = New usrAcct
        Me.UACurrent = New usrAcct
        Me.UARetainedEarnings = New usrAcct
        Me.UAWithdrawl = New usrAcct
        Me.UAManagement = New usrAcct
        Me.UALate = New usrAcct
        Me.UARental = New usrAcct
        Me.pnlStruct = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.numdigits = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Assets_HighTextBox = New System.Windows.Forms.TextBox
        Me.Assets_LowTextBox = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Liab_LowTextBox = New System.Windows.Forms.TextBox
        Me.Liab_HighTextBox = New System.Windows.Forms.TextBox
        Me.Equity_HighTextBox = New System.Windows.Forms.TextBox
        Me.Expense_LowTextBox = New System.Windows.Forms.TextBox
        Me.Expense_HighTextBox = New System.Windows.Forms.TextBox
        Me.Income_HighTextBox = New System.Windows.Forms.TextBox
        Me.Income_LowTextBox = New System.Windows.Forms.TextBox
        Me.Equity_LowTextBox = New System.Windows.Forms.TextBox
        Me.gbLockbox = New GroupBox
        Me.SuspendLayout()
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.CheckBookTableAdapter.ClearBeforeFill = True
        Me.MICRTableAdapter.ClearBeforeFill = True
        Me.dbDefaultAdapter.ClearBeforeFill = True
        Me.GlAcctsTableAdapter1.ClearBeforeFill = True
        Me.ChecksTableAdapter.ClearBeforeFill = True
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
        Me.GlAcctsTableAdapter.ClearBeforeFill = True
        Me.DefaultsTableAdapter.ClearBeforeFill = True
        Me.UserFieldsTableAdapter.ClearBeforeFill = True
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
        Me.MicrTableAdapter1.ClearBeforeFill = True
        Me.PropertyTableAdapter.ClearBeforeFill = True
        Me.CheckBookBindingSource.DataMember = "CheckBook"
        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
        Me.dbDefaultBindingSource.DataMember = "dbDefault"
        Me.dbDefaultBindingSource.DataSource = Me._2008dataDataSet
        Me.FKCheckBookMICRBindingSource.DataMember = "FK_CheckBook_MICR"
        Me.FKCheckBookMICRBindingSource.DataSource = Me.CheckBookBindingSource
        Me.FKCheckBookChecksBindingSource.DataMember = "FK_CheckBook_Checks"
        Me.FKCheckBookChecksBindingSource.DataSource = Me.CheckBookBindingSource
        Me.FKCheckBookReceiptsBindingSource.DataMember = "FK_Checkbook_Receipts"
        Me.FKCheckBookReceiptsBindingSource.DataSource = Me.CheckBookBindingSource
        Me.GLAcctsBindingSource.DataMember = "GLAccts"
        Me.GLAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.DefaultsBindingSource.DataMember = "GLAccts"
        Me.DefaultsBindingSource.DataSource = Me._2008dataDataSet
        Me.GLBindingsource.DataMember = "GLAccts"
        Me.GLBindingsource.DataSource = Me._2008dataDataSet
        Me.UserFieldsBindingSource.DataMember = "UserFields"
        Me.UserFieldsBindingSource.DataSource = Me._2008dataDataSet
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.OtherAcctsBindingSource.Filter = "CAM = True AND Property_Id = Group_Id"
        Me.MiscAcctsBindingSource.DataMember = "OtherAccts"
        Me.MiscAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        Me.ReceiptsBindingSource.DataMember = "Receipts"
        Me.ReceiptsBindingSource.DataSource = Me._2008dataDataSet
        '
        'CheckBookBindingNavigator
        '
        Me.CheckBookBindingNavigator.Name = "CheckBookBindingNavigator"
        Me.CheckBookBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton1, Me.btnEdit, Me.ToolStripButton2, Me.btnSave, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.btnDrill, Me.btnDrill2, Me.ToolStripButton4})
        Me.CheckBookBindingNavigator.BindingSource = Me.CheckBookBindingSource
        Me.CheckBookBindingNavigator.AddNewItem = Nothing
        Me.CheckBookBindingNavigator.DeleteItem = Nothing
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Disbursements"
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "Edit Prepaid"
        Me.btnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Edit Field"
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "Save"
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Current Fiscal Year", "Previous Fiscal Year", "Current Month", "Previous Calendar Year", "All"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"Current Fiscal Year", "Previous Fiscal Year", "Current Month", "Previous Calendar Year", "All"})
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Financial Reports"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.btnDrill.Name = "btnDrill"
        Me.btnDrill.Text = "Open Receipt"
        Me.btnDrill.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDrill2.Name = "btnDrill2"
        Me.btnDrill2.Text = "Open Check"
        Me.btnDrill2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Receipts Report"
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CheckBookBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBookBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CheckBookBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 655)
        Me.SplitContainer1.SplitterDistance = 240
        '
        'CheckBookDataGridView
        '
        Me.CheckBookDataGridView.Name = "CheckBookDataGridView"
        Me.CheckBookDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBookDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CheckBookDataGridView.Size = New System.Drawing.Size(240, 655)
        Me.CheckBookDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.colBusiness, Me.colType, Me.AccountDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1})
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CheckBook_Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Check Book Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.colBusiness.Name = "colBusiness"
        Me.colBusiness.DataPropertyName = "Business"
        Me.colBusiness.HeaderText = "Business"
        Me.colType.Name = "colType"
        Me.colType.HeaderText = "Col Type"
        Me.AccountDataGridViewTextBoxColumn.Name = "AccountDataGridViewTextBoxColumn"
        Me.AccountDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Accounting_Method"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Accounting Method"
        Me.CheckBookDataGridView.DataSource = Me.CheckBookBindingSource
        Me.CheckBookDataGridView.AllowUserToAddRows = False
        '
        'TabControl1
        '
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Size = New System.Drawing.Size(756, 655)
        '
        'Accounting
        '
        Me.Accounting.Name = "Accounting"
        Me.Accounting.Text = "Accounting"
        Me.Accounting.UseVisualStyleBackColor = True
        Me.Accounting.Location = New System.Drawing.Point(4, 22)
        Me.Accounting.Size = New System.Drawing.Size(748, 629)
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Size = New System.Drawing.Size(748, 629)
        Me.SplitContainer7.SplitterDistance = 370
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddCash, Me.btnCancelCash, Me.btnSaveCash, Me.btnDelete, Me.lblCash, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8})
        Me.btnAddCash.Name = "btnAddCash"
        Me.btnAddCash.Text = "Add"
        Me.btnAddCash.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCancelCash.Name = "btnCancelCash"
        Me.btnCancelCash.Text = "Cancel"
        Me.btnCancelCash.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSaveCash.Name = "btnSaveCash"
        Me.btnSaveCash.Text = "Save"
        Me.btnSaveCash.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Text = "Cash accounts"
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.Text = ">|"
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(370, 25)
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Location = New System.Drawing.Point(8, 33)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(160, 22)
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Description", True))
        Me.UAPrepayment.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Prepaid", True))
        Me.UADepCash.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Dep_Cash", True))
        Me.UATax.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_SalesTax", True))
        Me.UAAR.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Receivable", True))
        Me.UAAP.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Payable", True))
        Me.UARetainedDeposit.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Retained_Deposits", True))
        Me.UASecurity.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Security_Deposit", True))
        Me.UAPetCleaning.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Pet_Cln_Deposit", True))
        Me.UALMRent.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Last_Mo_Deposit", True))
        Me.UACurrent.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Curr_Earnings", True))
        Me.UARetainedEarnings.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Retained", True))
        Me.UAWithdrawl.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Owner_Withdraw", True))
        Me.UAManagement.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Mgmt_Fee", True))
        Me.UALate.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Late_Fees", True))
        Me.UARental.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.CheckBookBindingSource, "Acct_Rent_Income", True))
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(174, 33)
        Me.ComboBox1.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox1.Items.AddRange(New Object() {"Commercial Rentals", "Condo/HOA Association", "Manufactured Home Park", "Other", "Residential Rentals", "Self-Storage", "Slip/Fixed Base Operation"})
        '
        'LockBox_EnabledCheckBox
        '
        Me.LockBox_EnabledCheckBox.Name = "LockBox_EnabledCheckBox"
        Me.LockBox_EnabledCheckBox.Location = New System.Drawing.Point(8, 59)
        Me.LockBox_EnabledCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.LockBox_EnabledCheckBox.Text = "Lock Box Enabled"
        Me.LockBox_EnabledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CheckBookBindingSource, "LockBox_Enabled", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'CheckBook_NameTextBox
        '
        Me.CheckBook_NameTextBox.Name = "CheckBook_NameTextBox"
        Me.CheckBook_NameTextBox.Location = New System.Drawing.Point(184, 59)
        Me.CheckBook_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CheckBook_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "CheckBook_Name", True))
        '
        'ComboBox9
        '
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Location = New System.Drawing.Point(8, 85)
        Me.ComboBox9.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox9.Items.AddRange(New Object() {"Cash", "Modified Accrual", "Accrual"})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Location = New System.Drawing.Point(174, 85)
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'Fiscal_EndTextBox
        '
        Me.Fiscal_EndTextBox.Name = "Fiscal_EndTextBox"
        Me.Fiscal_EndTextBox.Location = New System.Drawing.Point(8, 111)
        Me.Fiscal_EndTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Fiscal_EndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Fiscal_End", True))
        '
        'Fiscal_BeginTextBox
        '
        Me.Fiscal_BeginTextBox.Name = "Fiscal_BeginTextBox"
        Me.Fiscal_BeginTextBox.Location = New System.Drawing.Point(174, 111)
        Me.Fiscal_BeginTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Fiscal_BeginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Fiscal_Begin", True))
        '
        'lblinfo1
        '
        Me.lblinfo1.Name = "lblinfo1"
        Me.lblinfo1.Location = New System.Drawing.Point(8, 137)
        Me.lblinfo1.Size = New System.Drawing.Size(120, 22)
        Me.lblinfo1.Text = ""
        Me.lblinfo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.Location = New System.Drawing.Point(134, 164)
        Me.UsrAcct2.Size = New System.Drawing.Size(230, 22)
        Me.UsrAcct2.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.OtherAcctsBindingSource, "Account", True))
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(8, 163)
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Location = New System.Drawing.Point(134, 163)
        Me.NumericUpDown8.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Location = New System.Drawing.Point(8, 189)
        Me.TextBox7.Size = New System.Drawing.Size(160, 22)
        '
        'lblPrepaid
        '
        Me.lblPrepaid.Name = "lblPrepaid"
        Me.lblPrepaid.Location = New System.Drawing.Point(8, 190)
        Me.lblPrepaid.Size = New System.Drawing.Size(120, 22)
        Me.lblPrepaid.Text = ""
        Me.lblPrepaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct3
        '
        Me.UsrAcct3.Name = "UsrAcct3"
        Me.UsrAcct3.Location = New System.Drawing.Point(134, 190)
        Me.UsrAcct3.Size = New System.Drawing.Size(230, 22)
        Me.UsrAcct3.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.OtherAcctsBindingSource, "PrepaidAccount", True))
        '
        'cmbTinType
        '
        Me.cmbTinType.Name = "cmbTinType"
        Me.cmbTinType.Location = New System.Drawing.Point(8, 241)
        Me.cmbTinType.Size = New System.Drawing.Size(160, 22)
        Me.cmbTinType.Items.AddRange(New Object() {"Social Security Nbr:", "Tax ID Nbr:"})
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Location = New System.Drawing.Point(174, 241)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(120, 22)
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Taxid", True))
        '
        'Fiscal_Yr_Start_MoComboBox
        '
        Me.Fiscal_Yr_Start_MoComboBox.Name = "Fiscal_Yr_Start_MoComboBox"
        Me.Fiscal_Yr_Start_MoComboBox.Location = New System.Drawing.Point(8, 267)
        Me.Fiscal_Yr_Start_MoComboBox.Size = New System.Drawing.Size(160, 22)
        Me.Fiscal_Yr_Start_MoComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.Fiscal_Yr_Start_MoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Fiscal_Yr_Start_Mo", True))
        '
        'gbLockbox
        '
        Me.gbLockbox.Name = "gbLockbox"
        Me.gbLockbox.Location = New System.Drawing.Point(4, 299)
        Me.gbLockbox.Size = New System.Drawing.Size(362, 150)
        Me.gbLockbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbLockbox.Text = "Lockbox"
        '
        'LockBox_Addr_4TextBox
        '
        Me.LockBox_Addr_4TextBox.Name = "LockBox_Addr_4TextBox"
        Me.LockBox_Addr_4TextBox.Location = New System.Drawing.Point(8, 8)
        Me.LockBox_Addr_4TextBox.Size = New System.Drawing.Size(160, 22)
        Me.LockBox_Addr_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "LockBox_Addr_4", True))
        '
        'LockBox_Addr_3TextBox
        '
        Me.LockBox_Addr_3TextBox.Name = "LockBox_Addr_3TextBox"
        Me.LockBox_Addr_3TextBox.Location = New System.Drawing.Point(174, 8)
        Me.LockBox_Addr_3TextBox.Size = New System.Drawing.Size(160, 22)
        Me.LockBox_Addr_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "LockBox_Addr_3", True))
        '
        'LockBox_Addr_2TextBox
        '
        Me.LockBox_Addr_2TextBox.Name = "LockBox_Addr_2TextBox"
        Me.LockBox_Addr_2TextBox.Location = New System.Drawing.Point(8, 34)
        Me.LockBox_Addr_2TextBox.Size = New System.Drawing.Size(160, 22)
        Me.LockBox_Addr_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "LockBox_Addr_2", True))
        '
        'LockBox_Addr_1TextBox
        '
        Me.LockBox_Addr_1TextBox.Name = "LockBox_Addr_1TextBox"
        Me.LockBox_Addr_1TextBox.Location = New System.Drawing.Point(174, 34)
        Me.LockBox_Addr_1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.LockBox_Addr_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "LockBox_Addr_1", True))
        '
        'GLAcctsDataGridView
        '
        Me.GLAcctsDataGridView.Name = "GLAcctsDataGridView"
        Me.GLAcctsDataGridView.Location = New System.Drawing.Point(4, 480)
        Me.GLAcctsDataGridView.Size = New System.Drawing.Size(362, 138)
        Me.GLAcctsDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GLAcctsDataGridView.DataSource = Me.DefaultsBindingSource
        Me.GLAcctsDataGridView.AllowUserToAddRows = False
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Size = New System.Drawing.Size(374, 629)
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer8.SplitterDistance = 200
        '
        'GroupBox8
        '
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox8.Size = New System.Drawing.Size(374, 200)
        Me.GroupBox8.Text = "Bank"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Location = New System.Drawing.Point(8, 8)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(120, 22)
        Me.MaskedTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Phone", True))
        '
        'Bank_Addr1TextBox
        '
        Me.Bank_Addr1TextBox.Name = "Bank_Addr1TextBox"
        Me.Bank_Addr1TextBox.Location = New System.Drawing.Point(134, 8)
        Me.Bank_Addr1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bank_Addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_Addr1", True))
        '
        'Bank_Addr2TextBox
        '
        Me.Bank_Addr2TextBox.Name = "Bank_Addr2TextBox"
        Me.Bank_Addr2TextBox.Location = New System.Drawing.Point(8, 34)
        Me.Bank_Addr2TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bank_Addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_Addr2", True))
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(174, 34)
        Me.TextBox4.Size = New System.Drawing.Size(160, 22)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Website", True))
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(8, 60)
        Me.TextBox3.Size = New System.Drawing.Size(160, 22)
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Email", True))
        '
        'Bank_NameTextBox
        '
        Me.Bank_NameTextBox.Name = "Bank_NameTextBox"
        Me.Bank_NameTextBox.Location = New System.Drawing.Point(174, 60)
        Me.Bank_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bank_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_Name", True))
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(8, 86)
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Contact", True))
        '
        'Bank_IdTextBox
        '
        Me.Bank_IdTextBox.Name = "Bank_IdTextBox"
        Me.Bank_IdTextBox.Location = New System.Drawing.Point(174, 86)
        Me.Bank_IdTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bank_IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Bank_Id", True))
        '
        'GroupBox9
        '
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox9.Size = New System.Drawing.Size(374, 425)
        Me.GroupBox9.Text = "Account"
        '
        'Acct_NameTextBox
        '
        Me.Acct_NameTextBox.Name = "Acct_NameTextBox"
        Me.Acct_NameTextBox.Location = New System.Drawing.Point(8, 8)
        Me.Acct_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Acct_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Name", True))
        '
        'Acct_Name1TextBox
        '
        Me.Acct_Name1TextBox.Name = "Acct_Name1TextBox"
        Me.Acct_Name1TextBox.Location = New System.Drawing.Point(174, 8)
        Me.Acct_Name1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Acct_Name1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Name1", True))
        '
        'Acct_MiscTextBox
        '
        Me.Acct_MiscTextBox.Name = "Acct_MiscTextBox"
        Me.Acct_MiscTextBox.Location = New System.Drawing.Point(8, 34)
        Me.Acct_MiscTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Acct_MiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_MISC", True))
        '
        'Acct_Addr1TextBox
        '
        Me.Acct_Addr1TextBox.Name = "Acct_Addr1TextBox"
        Me.Acct_Addr1TextBox.Location = New System.Drawing.Point(174, 34)
        Me.Acct_Addr1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Acct_Addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Addr1", True))
        '
        'Acct_Addr2TextBox
        '
        Me.Acct_Addr2TextBox.Name = "Acct_Addr2TextBox"
        Me.Acct_Addr2TextBox.Location = New System.Drawing.Point(8, 60)
        Me.Acct_Addr2TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Acct_Addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Addr2", True))
        '
        'btnEmail
        '
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Location = New System.Drawing.Point(174, 60)
        Me.btnEmail.Size = New System.Drawing.Size(100, 22)
        Me.btnEmail.Text = "Email"
        Me.btnEmail.UseVisualStyleBackColor = True
        '
        'Register
        '
        Me.Register.Name = "Register"
        Me.Register.Text = "Register"
        Me.Register.UseVisualStyleBackColor = True
        Me.Register.Location = New System.Drawing.Point(4, 22)
        Me.Register.Size = New System.Drawing.Size(748, 629)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Size = New System.Drawing.Size(748, 629)
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.SplitterDistance = 250
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem1, Me.ToolStripLabel2, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5})
        Me.BindingNavigator1.BindingSource = Me.FKCheckBookChecksBindingSource
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "Checks"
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
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.Size = New System.Drawing.Size(748, 25)
        '
        'ChecksDataGridView
        '
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        Me.ChecksDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChecksDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ChecksDataGridView.Size = New System.Drawing.Size(748, 225)
        Me.ChecksDataGridView.DataSource = Me.FKCheckBookChecksBindingSource
        Me.ChecksDataGridView.AllowUserToAddRows = False
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem2, Me.ToolStripLabel1, Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorMoveNextItem2})
        Me.BindingNavigator2.BindingSource = Me.FKCheckBookReceiptsBindingSource
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem2
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem2
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Text = "of {0}"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Receipts"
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
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.Size = New System.Drawing.Size(748, 25)
        '
        'ReceiptsDataGridView
        '
        Me.ReceiptsDataGridView.Name = "ReceiptsDataGridView"
        Me.ReceiptsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReceiptsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ReceiptsDataGridView.Size = New System.Drawing.Size(748, 350)
        Me.ReceiptsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check_Nbr, Me.Entry_Date, Me.Post_date, Me.Due_Date, Me.Vendor_Name, Me.Check_Amt, Me.IDDataGridViewTextBoxColumn, Me.GroupIdDataGridViewTextBoxColumn, Me.DepositNumber, Me.CheckNbrDataGridViewTextBoxColumn1, Me.EntryDateDataGridViewTextBoxColumn1, Me.PostDate, Me.TenantNameDataGridViewTextBoxColumn, Me.CheckAmtDataGridViewTextBoxColumn1, Me.AccountDataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.Description, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.Account, Me.PrepaidAccount, Me.StatusDataGridViewTextBoxColumn})
        Me.Check_Nbr.Name = "Check_Nbr"
        Me.Check_Nbr.HeaderText = "Check Nbr"
        Me.Entry_Date.Name = "Entry_Date"
        Me.Entry_Date.HeaderText = "Entry Date"
        Me.Post_date.Name = "Post_date"
        Me.Post_date.HeaderText = "Post date"
        Me.Due_Date.Name = "Due_Date"
        Me.Due_Date.HeaderText = "Due Date"
        Me.Vendor_Name.Name = "Vendor_Name"
        Me.Vendor_Name.HeaderText = "Vendor Name"
        Me.Check_Amt.Name = "Check_Amt"
        Me.Check_Amt.HeaderText = "Check Amt"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.GroupIdDataGridViewTextBoxColumn.Name = "GroupIdDataGridViewTextBoxColumn"
        Me.GroupIdDataGridViewTextBoxColumn.HeaderText = "Group Id"
        Me.DepositNumber.Name = "DepositNumber"
        Me.DepositNumber.HeaderText = "Deposit Number"
        Me.CheckNbrDataGridViewTextBoxColumn1.Name = "CheckNbrDataGridViewTextBoxColumn1"
        Me.CheckNbrDataGridViewTextBoxColumn1.HeaderText = "Check Nbr"
        Me.EntryDateDataGridViewTextBoxColumn1.Name = "EntryDateDataGridViewTextBoxColumn1"
        Me.EntryDateDataGridViewTextBoxColumn1.HeaderText = "Entry Date"
        Me.PostDate.Name = "PostDate"
        Me.PostDate.HeaderText = "Post Date"
        Me.TenantNameDataGridViewTextBoxColumn.Name = "TenantNameDataGridViewTextBoxColumn"
        Me.TenantNameDataGridViewTextBoxColumn.HeaderText = "Tenant Name"
        Me.CheckAmtDataGridViewTextBoxColumn1.Name = "CheckAmtDataGridViewTextBoxColumn1"
        Me.CheckAmtDataGridViewTextBoxColumn1.HeaderText = "Check Amt"
        Me.AccountDataGridViewTextBoxColumn1.Name = "AccountDataGridViewTextBoxColumn1"
        Me.AccountDataGridViewTextBoxColumn1.HeaderText = "Account"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CheckBook_Name"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Check Book Name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Accounting_Method"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Accounting Method"
        Me.Description.Name = "Description"
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Business"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Business"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Fiscal_Yr_Start_Mo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Fiscal Yr Start Mo"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Fiscal_Year"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Fiscal Year"
        Me.Account.Name = "Account"
        Me.Account.HeaderText = "Account"
        Me.PrepaidAccount.Name = "PrepaidAccount"
        Me.PrepaidAccount.HeaderText = "Prepaid Account"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.ReceiptsDataGridView.DataSource = Me.FKCheckBookReceiptsBindingSource
        Me.ReceiptsDataGridView.AllowUserToAddRows = False
        '
        'Printing
        '
        Me.Printing.Name = "Printing"
        Me.Printing.Text = "Printing"
        Me.Printing.UseVisualStyleBackColor = True
        Me.Printing.Location = New System.Drawing.Point(4, 22)
        Me.Printing.Size = New System.Drawing.Size(748, 629)
        '
        'BindingNavigator5
        '
        Me.BindingNavigator5.Name = "BindingNavigator5"
        Me.BindingNavigator5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripLabel5, Me.ToolStripButton6, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator3, Me.ToolStripTextBox1, Me.ToolStripSeparator4, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripSeparator5, Me.cmbPrinting, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripLabel7, Me.ToolStripLabel6, Me.ToolStripLabel8, Me.ToolStripTextBox3})
        Me.BindingNavigator5.BindingSource = Me.FKCheckBookMICRBindingSource
        Me.BindingNavigator5.AddNewItem = Nothing
        Me.BindingNavigator5.DeleteItem = Nothing
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Visible = False
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Visible = False
        Me.ToolStripLabel5.Text = ""
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Visible = False
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Visible = False
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Visible = False
        Me.ToolStripButton14.Text = "ToolStripButton14"
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Visible = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Visible = False
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Visible = False
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Visible = False
        Me.ToolStripButton15.Text = "ToolStripButton15"
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Visible = False
        Me.ToolStripButton16.Text = "ToolStripButton16"
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Visible = False
        Me.cmbPrinting.Name = "cmbPrinting"
        Me.cmbPrinting.Size = New System.Drawing.Size(121, 25)
        Me.cmbPrinting.Items.AddRange(New Object() {"Manual", "Computer Generated"})
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "ToolStripButton19"
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "ToolStripButton20"
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "ToolStripButton21"
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Text = "ToolStripButton22"
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Text = ""
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = ""
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Text = ""
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        Me.BindingNavigator5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator5.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator5.Size = New System.Drawing.Size(748, 25)
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer11.Size = New System.Drawing.Size(748, 604)
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer11.SplitterDistance = 260
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Size = New System.Drawing.Size(748, 260)
        Me.SplitContainer9.SplitterDistance = 600
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(600, 260)
        '
        'txtBankadd2
        '
        Me.txtBankadd2.Name = "txtBankadd2"
        Me.txtBankadd2.Location = New System.Drawing.Point(8, 8)
        Me.txtBankadd2.Size = New System.Drawing.Size(160, 22)
        Me.txtBankadd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_Addr2", True))
        '
        'txtBankAdd1
        '
        Me.txtBankAdd1.Name = "txtBankAdd1"
        Me.txtBankAdd1.Location = New System.Drawing.Point(174, 8)
        Me.txtBankAdd1.Size = New System.Drawing.Size(160, 22)
        Me.txtBankAdd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_Addr1", True))
        '
        'txtBankName
        '
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Location = New System.Drawing.Point(340, 8)
        Me.txtBankName.Size = New System.Drawing.Size(160, 22)
        Me.txtBankName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_Name", True))
        '
        'lblAmt
        '
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Location = New System.Drawing.Point(8, 34)
        Me.lblAmt.Size = New System.Drawing.Size(120, 22)
        Me.lblAmt.Text = ""
        Me.lblAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblSignature
        '
        Me.LblSignature.Name = "LblSignature"
        Me.LblSignature.Location = New System.Drawing.Point(134, 34)
        Me.LblSignature.Size = New System.Drawing.Size(120, 22)
        Me.LblSignature.Text = ""
        Me.LblSignature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.Name = "Label102"
        Me.Label102.Location = New System.Drawing.Point(260, 34)
        Me.Label102.Size = New System.Drawing.Size(120, 22)
        Me.Label102.Text = ""
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMisc
        '
        Me.lblMisc.Name = "lblMisc"
        Me.lblMisc.Location = New System.Drawing.Point(386, 34)
        Me.lblMisc.Size = New System.Drawing.Size(120, 22)
        Me.lblMisc.Text = ""
        Me.lblMisc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblABA
        '
        Me.lblABA.Name = "lblABA"
        Me.lblABA.Location = New System.Drawing.Point(8, 60)
        Me.lblABA.Size = New System.Drawing.Size(120, 22)
        Me.lblABA.Text = ""
        Me.lblABA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblonus
        '
        Me.lblonus.Name = "lblonus"
        Me.lblonus.Location = New System.Drawing.Point(134, 60)
        Me.lblonus.Size = New System.Drawing.Size(120, 22)
        Me.lblonus.Text = ""
        Me.lblonus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.Name = "Label110"
        Me.Label110.Location = New System.Drawing.Point(260, 60)
        Me.Label110.Size = New System.Drawing.Size(120, 22)
        Me.Label110.Text = ""
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChkNmbr
        '
        Me.lblChkNmbr.Name = "lblChkNmbr"
        Me.lblChkNmbr.Location = New System.Drawing.Point(386, 60)
        Me.lblChkNmbr.Size = New System.Drawing.Size(120, 22)
        Me.lblChkNmbr.Text = ""
        Me.lblChkNmbr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.Name = "Label113"
        Me.Label113.Location = New System.Drawing.Point(8, 86)
        Me.Label113.Size = New System.Drawing.Size(120, 22)
        Me.Label113.Text = ""
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label114
        '
        Me.Label114.Name = "Label114"
        Me.Label114.Location = New System.Drawing.Point(134, 86)
        Me.Label114.Size = New System.Drawing.Size(120, 22)
        Me.Label114.Text = ""
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.Name = "Label115"
        Me.Label115.Location = New System.Drawing.Point(260, 86)
        Me.Label115.Size = New System.Drawing.Size(120, 22)
        Me.Label115.Text = ""
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.Name = "Label118"
        Me.Label118.Location = New System.Drawing.Point(386, 86)
        Me.Label118.Size = New System.Drawing.Size(120, 22)
        Me.Label118.Text = ""
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label119
        '
        Me.Label119.Name = "Label119"
        Me.Label119.Location = New System.Drawing.Point(8, 112)
        Me.Label119.Size = New System.Drawing.Size(120, 22)
        Me.Label119.Text = ""
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label120
        '
        Me.Label120.Name = "Label120"
        Me.Label120.Location = New System.Drawing.Point(134, 112)
        Me.Label120.Size = New System.Drawing.Size(120, 22)
        Me.Label120.Text = ""
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDateind
        '
        Me.lblDateind.Name = "lblDateind"
        Me.lblDateind.Location = New System.Drawing.Point(260, 112)
        Me.lblDateind.Size = New System.Drawing.Size(120, 22)
        Me.lblDateind.Text = ""
        Me.lblDateind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChkDate
        '
        Me.lblChkDate.Name = "lblChkDate"
        Me.lblChkDate.Location = New System.Drawing.Point(386, 112)
        Me.lblChkDate.Size = New System.Drawing.Size(120, 22)
        Me.lblChkDate.Text = ""
        Me.lblChkDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label123
        '
        Me.Label123.Name = "Label123"
        Me.Label123.Location = New System.Drawing.Point(8, 138)
        Me.Label123.Size = New System.Drawing.Size(120, 22)
        Me.Label123.Text = ""
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.Name = "Label124"
        Me.Label124.Location = New System.Drawing.Point(134, 138)
        Me.Label124.Size = New System.Drawing.Size(120, 22)
        Me.Label124.Text = ""
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBankAdd2
        '
        Me.lblBankAdd2.Name = "lblBankAdd2"
        Me.lblBankAdd2.Location = New System.Drawing.Point(260, 138)
        Me.lblBankAdd2.Size = New System.Drawing.Size(120, 22)
        Me.lblBankAdd2.Text = ""
        Me.lblBankAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblbankadd1
        '
        Me.lblbankadd1.Name = "lblbankadd1"
        Me.lblbankadd1.Location = New System.Drawing.Point(386, 138)
        Me.lblbankadd1.Size = New System.Drawing.Size(120, 22)
        Me.lblbankadd1.Text = ""
        Me.lblbankadd1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBank
        '
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Location = New System.Drawing.Point(8, 164)
        Me.lblBank.Size = New System.Drawing.Size(120, 22)
        Me.lblBank.Text = ""
        Me.lblBank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdd2
        '
        Me.lblAdd2.Name = "lblAdd2"
        Me.lblAdd2.Location = New System.Drawing.Point(134, 164)
        Me.lblAdd2.Size = New System.Drawing.Size(120, 22)
        Me.lblAdd2.Text = ""
        Me.lblAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdd1
        '
        Me.lblAdd1.Name = "lblAdd1"
        Me.lblAdd1.Location = New System.Drawing.Point(260, 164)
        Me.lblAdd1.Size = New System.Drawing.Size(120, 22)
        Me.lblAdd1.Text = ""
        Me.lblAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Location = New System.Drawing.Point(386, 164)
        Me.lblTitle.Size = New System.Drawing.Size(120, 22)
        Me.lblTitle.Text = ""
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblacctname
        '
        Me.lblacctname.Name = "lblacctname"
        Me.lblacctname.Location = New System.Drawing.Point(8, 190)
        Me.lblacctname.Size = New System.Drawing.Size(120, 22)
        Me.lblacctname.Text = ""
        Me.lblacctname.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label125
        '
        Me.Label125.Name = "Label125"
        Me.Label125.Location = New System.Drawing.Point(134, 190)
        Me.Label125.Size = New System.Drawing.Size(120, 22)
        Me.Label125.Text = ""
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZerofill
        '
        Me.lblZerofill.Name = "lblZerofill"
        Me.lblZerofill.Location = New System.Drawing.Point(260, 190)
        Me.lblZerofill.Size = New System.Drawing.Size(120, 22)
        Me.lblZerofill.Text = ""
        Me.lblZerofill.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDate
        '
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Location = New System.Drawing.Point(386, 190)
        Me.lblDate.Size = New System.Drawing.Size(120, 22)
        Me.lblDate.Text = ""
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIndicator
        '
        Me.lblIndicator.Name = "lblIndicator"
        Me.lblIndicator.Location = New System.Drawing.Point(8, 216)
        Me.lblIndicator.Size = New System.Drawing.Size(120, 22)
        Me.lblIndicator.Text = ""
        Me.lblIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHeading
        '
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Location = New System.Drawing.Point(134, 216)
        Me.lblHeading.Size = New System.Drawing.Size(120, 22)
        Me.lblHeading.Text = ""
        Me.lblHeading.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.Name = "Label116"
        Me.Label116.Location = New System.Drawing.Point(260, 216)
        Me.Label116.Size = New System.Drawing.Size(120, 22)
        Me.Label116.Text = ""
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label117
        '
        Me.Label117.Name = "Label117"
        Me.Label117.Location = New System.Drawing.Point(386, 216)
        Me.Label117.Size = New System.Drawing.Size(120, 22)
        Me.Label117.Text = ""
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Size = New System.Drawing.Size(600, 260)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape2.Size = New System.Drawing.Size(594, 254)
        '
        'PictureBox4
        '
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Size = New System.Drawing.Size(144, 260)
        '
        'TabControl2
        '
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Size = New System.Drawing.Size(748, 340)
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Check"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Size = New System.Drawing.Size(740, 314)
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Size = New System.Drawing.Size(740, 314)
        Me.SplitContainer3.SplitterDistance = 300
        '
        'lblCheckInfo
        '
        Me.lblCheckInfo.Name = "lblCheckInfo"
        Me.lblCheckInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblCheckInfo.Size = New System.Drawing.Size(120, 22)
        Me.lblCheckInfo.Text = "Check Style:"
        Me.lblCheckInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbCheckStyle
        '
        Me.cmbCheckStyle.Name = "cmbCheckStyle"
        Me.cmbCheckStyle.Location = New System.Drawing.Point(134, 8)
        Me.cmbCheckStyle.Size = New System.Drawing.Size(160, 22)
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Location = New System.Drawing.Point(8, 34)
        Me.NumericUpDown3.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FKCheckBookMICRBindingSource, "NextCheckNbr", True))
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Location = New System.Drawing.Point(84, 34)
        Me.NumericUpDown10.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Location = New System.Drawing.Point(160, 34)
        Me.NumericUpDown15.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'cmbFont
        '
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Location = New System.Drawing.Point(8, 60)
        Me.cmbFont.Size = New System.Drawing.Size(160, 22)
        '
        'udFont
        '
        Me.udFont.Name = "udFont"
        Me.udFont.Location = New System.Drawing.Point(174, 60)
        Me.udFont.Size = New System.Drawing.Size(70, 22)
        Me.udFont.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(8, 86)
        Me.Label1.Size = New System.Drawing.Size(120, 22)
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Print_Check_NumberCheckBox
        '
        Me.Print_Check_NumberCheckBox.Name = "Print_Check_NumberCheckBox"
        Me.Print_Check_NumberCheckBox.Location = New System.Drawing.Point(8, 112)
        Me.Print_Check_NumberCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.Print_Check_NumberCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FKCheckBookMICRBindingSource, "Print_Check_Number", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Print_Check_NumberCheckBox.Text = "Print Check Number"
        '
        'btnBrowse
        '
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Location = New System.Drawing.Point(184, 112)
        Me.btnBrowse.Size = New System.Drawing.Size(100, 22)
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'CustomCheckTextBox
        '
        Me.CustomCheckTextBox.Name = "CustomCheckTextBox"
        Me.CustomCheckTextBox.Location = New System.Drawing.Point(8, 138)
        Me.CustomCheckTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CustomCheckTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "CustomCheck", True))
        '
        'Bill_Credit_PromptTextBox
        '
        Me.Bill_Credit_PromptTextBox.Name = "Bill_Credit_PromptTextBox"
        Me.Bill_Credit_PromptTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Bill_Credit_PromptTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bill_Credit_PromptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Bill_Credit_Prompt", True))
        '
        'Bill_Charge_PromptTextBox
        '
        Me.Bill_Charge_PromptTextBox.Name = "Bill_Charge_PromptTextBox"
        Me.Bill_Charge_PromptTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Bill_Charge_PromptTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bill_Charge_PromptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Bill_Charge_Prompt", True))
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Location = New System.Drawing.Point(174, 190)
        Me.NumericUpDown9.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'cmbPos
        '
        Me.cmbPos.Name = "cmbPos"
        Me.cmbPos.Location = New System.Drawing.Point(8, 216)
        Me.cmbPos.Size = New System.Drawing.Size(160, 22)
        Me.cmbPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPos.Items.AddRange(New Object() {"Top", "Bottom"})
        '
        'CheckBox1
        '
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(8, 242)
        Me.CheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.CheckBox1.Text = "CheckBox1"
        '
        'btnTest
        '
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Location = New System.Drawing.Point(184, 242)
        Me.btnTest.Size = New System.Drawing.Size(100, 22)
        Me.btnTest.Text = "Test Print"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.Location = New System.Drawing.Point(8, 268)
        Me.Label37.Size = New System.Drawing.Size(120, 22)
        Me.Label37.Text = ""
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Location = New System.Drawing.Point(4, 300)
        Me.GroupBox3.Size = New System.Drawing.Size(292, 120)
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Text = "Check"
        '
        'MicrPage
        '
        Me.MicrPage.Name = "MicrPage"
        Me.MicrPage.Text = "MICR"
        Me.MicrPage.UseVisualStyleBackColor = True
        Me.MicrPage.Location = New System.Drawing.Point(4, 22)
        Me.MicrPage.Size = New System.Drawing.Size(740, 314)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Size = New System.Drawing.Size(740, 314)
        Me.SplitContainer4.SplitterDistance = 300
        '
        'TabControl3
        '
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Size = New System.Drawing.Size(300, 314)
        '
        'tbAccount
        '
        Me.tbAccount.Name = "tbAccount"
        Me.tbAccount.Text = "Account"
        Me.tbAccount.UseVisualStyleBackColor = True
        Me.tbAccount.Location = New System.Drawing.Point(4, 22)
        Me.tbAccount.Size = New System.Drawing.Size(292, 288)
        '
        'txtName
        '
        Me.txtName.Name = "txtName"
        Me.txtName.Location = New System.Drawing.Point(8, 8)
        Me.txtName.Size = New System.Drawing.Size(160, 22)
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Name", True))
        '
        'txtAdd2
        '
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.Location = New System.Drawing.Point(8, 34)
        Me.txtAdd2.Size = New System.Drawing.Size(160, 22)
        Me.txtAdd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Addr2", True))
        '
        'txtAdd1
        '
        Me.txtAdd1.Name = "txtAdd1"
        Me.txtAdd1.Location = New System.Drawing.Point(8, 60)
        Me.txtAdd1.Size = New System.Drawing.Size(160, 22)
        Me.txtAdd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Addr1", True))
        '
        'txtMisc
        '
        Me.txtMisc.Name = "txtMisc"
        Me.txtMisc.Location = New System.Drawing.Point(8, 86)
        Me.txtMisc.Size = New System.Drawing.Size(160, 22)
        Me.txtMisc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_MISC", True))
        '
        'txtTitle
        '
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Location = New System.Drawing.Point(8, 112)
        Me.txtTitle.Size = New System.Drawing.Size(160, 22)
        Me.txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Acct_Name1", True))
        '
        'tbBank
        '
        Me.tbBank.Name = "tbBank"
        Me.tbBank.Text = "Bank"
        Me.tbBank.UseVisualStyleBackColor = True
        Me.tbBank.Location = New System.Drawing.Point(4, 22)
        Me.tbBank.Size = New System.Drawing.Size(292, 288)
        '
        'On_Us_NumberTextBox
        '
        Me.On_Us_NumberTextBox.Name = "On_Us_NumberTextBox"
        Me.On_Us_NumberTextBox.Location = New System.Drawing.Point(8, 8)
        Me.On_Us_NumberTextBox.Size = New System.Drawing.Size(160, 22)
        Me.On_Us_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "On_Us_Number", True))
        '
        'Bank_ABA_NumberTextBox
        '
        Me.Bank_ABA_NumberTextBox.Name = "Bank_ABA_NumberTextBox"
        Me.Bank_ABA_NumberTextBox.Location = New System.Drawing.Point(8, 34)
        Me.Bank_ABA_NumberTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Bank_ABA_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Bank_ABA_Number", True))
        '
        'Transit_NumberTextBox
        '
        Me.Transit_NumberTextBox.Name = "Transit_NumberTextBox"
        Me.Transit_NumberTextBox.Location = New System.Drawing.Point(8, 60)
        Me.Transit_NumberTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Transit_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCheckBookMICRBindingSource, "Transit_Number", True))
        '
        'tbSettings
        '
        Me.tbSettings.Name = "tbSettings"
        Me.tbSettings.Text = "Settings"
        Me.tbSettings.UseVisualStyleBackColor = True
        Me.tbSettings.Location = New System.Drawing.Point(4, 22)
        Me.tbSettings.Size = New System.Drawing.Size(292, 288)
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Size = New System.Drawing.Size(292, 288)
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3})
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape3.Size = New System.Drawing.Size(286, 282)
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Location = New System.Drawing.Point(8, 8)
        Me.NumericUpDown5.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Location = New System.Drawing.Point(84, 8)
        Me.NumericUpDown4.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'cmbNum
        '
        Me.cmbNum.Name = "cmbNum"
        Me.cmbNum.Location = New System.Drawing.Point(160, 8)
        Me.cmbNum.Size = New System.Drawing.Size(160, 22)
        Me.cmbNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNum.Items.AddRange(New Object() {"Leading zeros", "Leading spaces"})
        '
        'ShowIndicatorCheckBox
        '
        Me.ShowIndicatorCheckBox.Name = "ShowIndicatorCheckBox"
        Me.ShowIndicatorCheckBox.Location = New System.Drawing.Point(8, 34)
        Me.ShowIndicatorCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.ShowIndicatorCheckBox.Text = "Show Indicator"
        Me.ShowIndicatorCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.dbDefaultBindingSource, "ShowIndicator", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'ComboBox8
        '
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Location = New System.Drawing.Point(184, 34)
        Me.ComboBox8.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox8.Items.AddRange(New Object() {"MM/DD/YYYY", "DD/MM/YYYY", "YYYY/MM/DD", "MM/DD/YY", "DD/MM/YY"})
        '
        'btnMicrTest
        '
        Me.btnMicrTest.Name = "btnMicrTest"
        Me.btnMicrTest.Location = New System.Drawing.Point(8, 60)
        Me.btnMicrTest.Size = New System.Drawing.Size(100, 22)
        Me.btnMicrTest.Text = "Test MICR"
        Me.btnMicrTest.UseVisualStyleBackColor = True
        '
        'txtMicrSample
        '
        Me.txtMicrSample.Name = "txtMicrSample"
        Me.txtMicrSample.Location = New System.Drawing.Point(114, 60)
        Me.txtMicrSample.Size = New System.Drawing.Size(160, 22)
        '
        'UserFieldSetup
        '
        Me.UserFieldSetup.Name = "UserFieldSetup"
        Me.UserFieldSetup.Text = "User Fields"
        Me.UserFieldSetup.UseVisualStyleBackColor = True
        Me.UserFieldSetup.Location = New System.Drawing.Point(4, 22)
        Me.UserFieldSetup.Size = New System.Drawing.Size(748, 629)
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem3, Me.BindingNavigatorDeleteItem1, Me.ToolStripLabel3, Me.ToolStripComboBox3, Me.BindingNavigatorMoveFirstItem3, Me.BindingNavigatorMovePreviousItem3, Me.BindingNavigatorPositionItem3, Me.BindingNavigatorMoveNextItem3, Me.BindingNavigatorMoveLastItem3, Me.BindingNavigatorSeparator11, Me.BindingNavigatorAddNewItem1})
        Me.BindingNavigator3.BindingSource = Me.UserFieldsBindingSource
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.CountItem = Me.BindingNavigatorCountItem3
        Me.BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem3
        Me.BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem3
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem3
        Me.BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem3
        Me.BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem3
        Me.BindingNavigatorCountItem3.Name = "BindingNavigatorCountItem3"
        Me.BindingNavigatorCountItem3.Text = "of {0}"
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = ""
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox3.Items.AddRange(New Object() {"Tenant User Fields", "Property User Fields", "Unit User Fields", "Vendor User Fields", "Owner User Fields"})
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
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.Size = New System.Drawing.Size(748, 25)
        '
        'UserFieldsDataGridView
        '
        Me.UserFieldsDataGridView.Name = "UserFieldsDataGridView"
        Me.UserFieldsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserFieldsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.UserFieldsDataGridView.Size = New System.Drawing.Size(748, 604)
        Me.UserFieldsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1})
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "User_Title"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "User Title"
        Me.UserFieldsDataGridView.AutoGenerateColumns = False
        Me.UserFieldsDataGridView.DataSource = Me.UserFieldsBindingSource
        Me.UserFieldsDataGridView.AllowUserToAddRows = False
        '
        'pnlCustom
        '
        Me.pnlCustom.Name = "pnlCustom"
        Me.pnlCustom.Visible = False
        Me.pnlCustom.Location = New System.Drawing.Point(200, 60)
        Me.pnlCustom.Size = New System.Drawing.Size(420, 170)
        Me.pnlCustom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Button16
        '
        Me.Button16.Name = "Button16"
        Me.Button16.Location = New System.Drawing.Point(8, 8)
        Me.Button16.Size = New System.Drawing.Size(100, 22)
        Me.Button16.Text = "Cancel"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Name = "Button17"
        Me.Button17.Location = New System.Drawing.Point(114, 8)
        Me.Button17.Size = New System.Drawing.Size(100, 22)
        Me.Button17.Text = "OK"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'User_TitleTextBox
        '
        Me.User_TitleTextBox.Name = "User_TitleTextBox"
        Me.User_TitleTextBox.Location = New System.Drawing.Point(220, 8)
        Me.User_TitleTextBox.Size = New System.Drawing.Size(160, 22)
        Me.User_TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserFieldsBindingSource, "User_Title", True))
        '
        'DescriptionTextBox1
        '
        Me.DescriptionTextBox1.Name = "DescriptionTextBox1"
        Me.DescriptionTextBox1.Location = New System.Drawing.Point(8, 34)
        Me.DescriptionTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.DescriptionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserFieldsBindingSource, "Description", True))
        '
        'User_FormatComboBox
        '
        Me.User_FormatComboBox.Name = "User_FormatComboBox"
        Me.User_FormatComboBox.Location = New System.Drawing.Point(174, 34)
        Me.User_FormatComboBox.Size = New System.Drawing.Size(160, 22)
        Me.User_FormatComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserFieldsBindingSource, "User_Format", True))
        '
        'PanelCaption
        '
        Me.PanelCaption.Name = "PanelCaption"
        Me.PanelCaption.Location = New System.Drawing.Point(8, 60)
        Me.PanelCaption.Size = New System.Drawing.Size(120, 22)
        Me.PanelCaption.Text = ""
        Me.PanelCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CAM
        '
        Me.CAM.Name = "CAM"
        Me.CAM.Text = "CAM"
        Me.CAM.UseVisualStyleBackColor = True
        Me.CAM.Location = New System.Drawing.Point(4, 22)
        Me.CAM.Size = New System.Drawing.Size(748, 629)
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem4, Me.BindingNavigatorDeleteItem2, Me.BindingNavigatorMoveFirstItem4, Me.BindingNavigatorMovePreviousItem4, Me.BindingNavigatorPositionItem4, Me.BindingNavigatorMoveNextItem4, Me.BindingNavigatorMoveLastItem4, Me.BindingNavigatorSeparator14, Me.BindingNavigatorAddNewItem2})
        Me.BindingNavigator4.BindingSource = Me.OtherAcctsBindingSource
        Me.BindingNavigator4.AddNewItem = Nothing
        Me.BindingNavigator4.DeleteItem = Nothing
        Me.BindingNavigator4.CountItem = Me.BindingNavigatorCountItem4
        Me.BindingNavigator4.MoveFirstItem = Me.BindingNavigatorMoveFirstItem4
        Me.BindingNavigator4.MovePreviousItem = Me.BindingNavigatorMovePreviousItem4
        Me.BindingNavigator4.PositionItem = Me.BindingNavigatorPositionItem4
        Me.BindingNavigator4.MoveNextItem = Me.BindingNavigatorMoveNextItem4
        Me.BindingNavigator4.MoveLastItem = Me.BindingNavigatorMoveLastItem4
        Me.BindingNavigatorCountItem4.Name = "BindingNavigatorCountItem4"
        Me.BindingNavigatorCountItem4.Text = "of {0}"
        Me.BindingNavigatorDeleteItem2.Name = "BindingNavigatorDeleteItem2"
        Me.BindingNavigatorDeleteItem2.Text = "Delete"
        Me.BindingNavigatorDeleteItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem4.Name = "BindingNavigatorMoveFirstItem4"
        Me.BindingNavigatorMoveFirstItem4.Text = "|<"
        Me.BindingNavigatorMoveFirstItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem4.Name = "BindingNavigatorMovePreviousItem4"
        Me.BindingNavigatorMovePreviousItem4.Text = "<"
        Me.BindingNavigatorMovePreviousItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorPositionItem4.Name = "BindingNavigatorPositionItem4"
        Me.BindingNavigatorPositionItem4.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem4.Text = "0"
        Me.BindingNavigatorMoveNextItem4.Name = "BindingNavigatorMoveNextItem4"
        Me.BindingNavigatorMoveNextItem4.Text = ">"
        Me.BindingNavigatorMoveNextItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem4.Name = "BindingNavigatorMoveLastItem4"
        Me.BindingNavigatorMoveLastItem4.Text = ">|"
        Me.BindingNavigatorMoveLastItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14"
        Me.BindingNavigatorAddNewItem2.Name = "BindingNavigatorAddNewItem2"
        Me.BindingNavigatorAddNewItem2.Text = "Add new"
        Me.BindingNavigatorAddNewItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigator4.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator4.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator4.Size = New System.Drawing.Size(748, 25)
        '
        'OtherAcctsDataGridView
        '
        Me.OtherAcctsDataGridView.Name = "OtherAcctsDataGridView"
        Me.OtherAcctsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OtherAcctsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.OtherAcctsDataGridView.Size = New System.Drawing.Size(748, 604)
        Me.OtherAcctsDataGridView.DataSource = Me.OtherAcctsBindingSource
        Me.OtherAcctsDataGridView.AllowUserToAddRows = False
        '
        'pnlCAM
        '
        Me.pnlCAM.Name = "pnlCAM"
        Me.pnlCAM.Visible = False
        Me.pnlCAM.Location = New System.Drawing.Point(200, 60)
        Me.pnlCAM.Size = New System.Drawing.Size(440, 220)
        Me.pnlCAM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'lblCaption1
        '
        Me.lblCaption1.Name = "lblCaption1"
        Me.lblCaption1.Location = New System.Drawing.Point(8, 8)
        Me.lblCaption1.Size = New System.Drawing.Size(120, 22)
        Me.lblCaption1.Text = ""
        Me.lblCaption1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox10
        '
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Location = New System.Drawing.Point(134, 8)
        Me.ComboBox10.Size = New System.Drawing.Size(160, 22)
        '
        'Button20
        '
        Me.Button20.Name = "Button20"
        Me.Button20.Location = New System.Drawing.Point(300, 8)
        Me.Button20.Size = New System.Drawing.Size(100, 22)
        Me.Button20.Text = "Cancel"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Name = "Button21"
        Me.Button21.Location = New System.Drawing.Point(8, 34)
        Me.Button21.Size = New System.Drawing.Size(100, 22)
        Me.Button21.Text = "OK"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Location = New System.Drawing.Point(114, 34)
        Me.TextBox8.Size = New System.Drawing.Size(160, 22)
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherAcctsBindingSource, "CAM_TITLE", True))
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Location = New System.Drawing.Point(8, 60)
        Me.TextBox9.Size = New System.Drawing.Size(160, 22)
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherAcctsBindingSource, "Description", True))
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Location = New System.Drawing.Point(174, 60)
        Me.Label7.Size = New System.Drawing.Size(120, 22)
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(8, 86)
        Me.Label14.Size = New System.Drawing.Size(120, 22)
        Me.Label14.Text = ""
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox7
        '
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Location = New System.Drawing.Point(134, 86)
        Me.ComboBox7.Size = New System.Drawing.Size(160, 22)
        '
        'Button18
        '
        Me.Button18.Name = "Button18"
        Me.Button18.Location = New System.Drawing.Point(300, 86)
        Me.Button18.Size = New System.Drawing.Size(100, 22)
        Me.Button18.Text = "Cancel"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Location = New System.Drawing.Point(8, 112)
        Me.Button19.Size = New System.Drawing.Size(100, 22)
        Me.Button19.Text = "OK"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(114, 112)
        Me.TextBox2.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(8, 138)
        Me.TextBox5.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(174, 138)
        Me.TextBox6.Size = New System.Drawing.Size(160, 22)
        '
        'OtherAccounts
        '
        Me.OtherAccounts.Name = "OtherAccounts"
        Me.OtherAccounts.Text = "Other Accounts"
        Me.OtherAccounts.UseVisualStyleBackColor = True
        Me.OtherAccounts.Location = New System.Drawing.Point(4, 22)
        Me.OtherAccounts.Size = New System.Drawing.Size(748, 629)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Size = New System.Drawing.Size(748, 629)
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer5.SplitterDistance = 330
        '
        'BindingNavigator6
        '
        Me.BindingNavigator6.Name = "BindingNavigator6"
        Me.BindingNavigator6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripLabel4, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripTextBox2, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator6})
        Me.BindingNavigator6.BindingSource = Me.MiscAcctsBindingSource
        Me.BindingNavigator6.AddNewItem = Nothing
        Me.BindingNavigator6.DeleteItem = Nothing
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "New Account"
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = ""
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.BindingNavigator6.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator6.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator6.Size = New System.Drawing.Size(748, 25)
        '
        'DataGridView1
        '
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.Size = New System.Drawing.Size(748, 305)
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15})
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Description"
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.MiscAcctsBindingSource
        Me.DataGridView1.AllowUserToAddRows = False
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(748, 295)
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Location = New System.Drawing.Point(8, 8)
        Me.NumericUpDown7.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Location = New System.Drawing.Point(84, 8)
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'ComboBox3
        '
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Location = New System.Drawing.Point(160, 8)
        Me.ComboBox3.Size = New System.Drawing.Size(160, 22)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"Operating Statement Accounts", "Management Accounts", "Balance Sheet Accounts"})
        '
        'lblinfo
        '
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Location = New System.Drawing.Point(326, 8)
        Me.lblinfo.Size = New System.Drawing.Size(120, 22)
        Me.lblinfo.Text = ""
        Me.lblinfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMiscInfo
        '
        Me.lblMiscInfo.Name = "lblMiscInfo"
        Me.lblMiscInfo.Location = New System.Drawing.Point(452, 8)
        Me.lblMiscInfo.Size = New System.Drawing.Size(120, 22)
        Me.lblMiscInfo.Text = ""
        Me.lblMiscInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Name = "Label57"
        Me.Label57.Location = New System.Drawing.Point(578, 8)
        Me.Label57.Size = New System.Drawing.Size(120, 22)
        Me.Label57.Text = ""
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Location = New System.Drawing.Point(8, 34)
        Me.Label58.Size = New System.Drawing.Size(120, 22)
        Me.Label58.Text = ""
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Name = "Label60"
        Me.Label60.Location = New System.Drawing.Point(134, 34)
        Me.Label60.Size = New System.Drawing.Size(120, 22)
        Me.Label60.Text = ""
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOther
        '
        Me.pnlOther.Name = "pnlOther"
        Me.pnlOther.Visible = False
        Me.pnlOther.Location = New System.Drawing.Point(200, 60)
        Me.pnlOther.Size = New System.Drawing.Size(420, 150)
        Me.pnlOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'lblCaption
        '
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Location = New System.Drawing.Point(8, 8)
        Me.lblCaption.Size = New System.Drawing.Size(120, 22)
        Me.lblCaption.Text = ""
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Name = "Label52"
        Me.Label52.Location = New System.Drawing.Point(134, 8)
        Me.Label52.Size = New System.Drawing.Size(120, 22)
        Me.Label52.Text = ""
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Location = New System.Drawing.Point(8, 34)
        Me.UsrAcct1.Size = New System.Drawing.Size(230, 22)
        '
        'btnCancelOther
        '
        Me.btnCancelOther.Name = "btnCancelOther"
        Me.btnCancelOther.Location = New System.Drawing.Point(244, 34)
        Me.btnCancelOther.Size = New System.Drawing.Size(100, 22)
        Me.btnCancelOther.Text = "Cancel"
        Me.btnCancelOther.UseVisualStyleBackColor = True
        '
        'btnOkOther
        '
        Me.btnOkOther.Name = "btnOkOther"
        Me.btnOkOther.Location = New System.Drawing.Point(8, 60)
        Me.btnOkOther.Size = New System.Drawing.Size(100, 22)
        Me.btnOkOther.Text = "OK"
        Me.btnOkOther.UseVisualStyleBackColor = True
        '
        'CADefaults
        '
        Me.CADefaults.Name = "CADefaults"
        Me.CADefaults.Text = "Chart of Accounts"
        Me.CADefaults.UseVisualStyleBackColor = True
        Me.CADefaults.Location = New System.Drawing.Point(4, 22)
        Me.CADefaults.Size = New System.Drawing.Size(748, 629)
        '
        'TabControl4
        '
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(0, 0)
        Me.TabControl4.Size = New System.Drawing.Size(748, 629)
        '
        'tbDefaults
        '
        Me.tbDefaults.Name = "tbDefaults"
        Me.tbDefaults.Text = "Defaults"
        Me.tbDefaults.UseVisualStyleBackColor = True
        Me.tbDefaults.Location = New System.Drawing.Point(4, 22)
        Me.tbDefaults.Size = New System.Drawing.Size(740, 603)
        '
        'pnlDefaults
        '
        Me.pnlDefaults.Name = "pnlDefaults"
        Me.pnlDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDefaults.Location = New System.Drawing.Point(0, 0)
        Me.pnlDefaults.Size = New System.Drawing.Size(740, 603)
        '
        'UAPrepayment
        '
        Me.UAPrepayment.Name = "UAPrepayment"
        Me.UAPrepayment.Location = New System.Drawing.Point(184, 36)
        Me.UAPrepayment.Size = New System.Drawing.Size(407, 22)
        '
        'UADepCash
        '
        Me.UADepCash.Name = "UADepCash"
        Me.UADepCash.Location = New System.Drawing.Point(184, 64)
        Me.UADepCash.Size = New System.Drawing.Size(407, 22)
        '
        'Label127
        '
        Me.Label127.Name = "Label127"
        Me.Label127.Location = New System.Drawing.Point(240, 453)
        Me.Label127.Size = New System.Drawing.Size(120, 22)
        Me.Label127.Text = ""
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UACash
        '
        Me.UACash.Name = "UACash"
        Me.UACash.Location = New System.Drawing.Point(4, 453)
        Me.UACash.Size = New System.Drawing.Size(230, 22)
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.Location = New System.Drawing.Point(8, 92)
        Me.Label42.Size = New System.Drawing.Size(170, 22)
        Me.Label42.Text = "Sales tax:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UATax
        '
        Me.UATax.Name = "UATax"
        Me.UATax.Location = New System.Drawing.Point(184, 92)
        Me.UATax.Size = New System.Drawing.Size(407, 22)
        '
        'Label43
        '
        Me.Label43.Name = "Label43"
        Me.Label43.Location = New System.Drawing.Point(8, 148)
        Me.Label43.Size = New System.Drawing.Size(170, 22)
        Me.Label43.Text = "Accounts payable:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label112
        '
        Me.Label112.Name = "Label112"
        Me.Label112.Location = New System.Drawing.Point(8, 8)
        Me.Label112.Size = New System.Drawing.Size(720, 22)
        Me.Label112.Text = ""
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UAAR
        '
        Me.UAAR.Name = "UAAR"
        Me.UAAR.Location = New System.Drawing.Point(184, 120)
        Me.UAAR.Size = New System.Drawing.Size(407, 22)
        '
        'UAAP
        '
        Me.UAAP.Name = "UAAP"
        Me.UAAP.Location = New System.Drawing.Point(184, 148)
        Me.UAAP.Size = New System.Drawing.Size(407, 22)
        '
        'UARetainedDeposit
        '
        Me.UARetainedDeposit.Name = "UARetainedDeposit"
        Me.UARetainedDeposit.Location = New System.Drawing.Point(184, 176)
        Me.UARetainedDeposit.Size = New System.Drawing.Size(407, 22)
        '
        'UASecurity
        '
        Me.UASecurity.Name = "UASecurity"
        Me.UASecurity.Location = New System.Drawing.Point(184, 204)
        Me.UASecurity.Size = New System.Drawing.Size(407, 22)
        '
        'UAPetCleaning
        '
        Me.UAPetCleaning.Name = "UAPetCleaning"
        Me.UAPetCleaning.Location = New System.Drawing.Point(184, 232)
        Me.UAPetCleaning.Size = New System.Drawing.Size(407, 22)
        '
        'UALMRent
        '
        Me.UALMRent.Name = "UALMRent"
        Me.UALMRent.Location = New System.Drawing.Point(184, 260)
        Me.UALMRent.Size = New System.Drawing.Size(407, 22)
        '
        'UACurrent
        '
        Me.UACurrent.Name = "UACurrent"
        Me.UACurrent.Location = New System.Drawing.Point(184, 288)
        Me.UACurrent.Size = New System.Drawing.Size(407, 22)
        '
        'UARetainedEarnings
        '
        Me.UARetainedEarnings.Name = "UARetainedEarnings"
        Me.UARetainedEarnings.Location = New System.Drawing.Point(184, 316)
        Me.UARetainedEarnings.Size = New System.Drawing.Size(407, 22)
        '
        'UAWithdrawl
        '
        Me.UAWithdrawl.Name = "UAWithdrawl"
        Me.UAWithdrawl.Location = New System.Drawing.Point(184, 344)
        Me.UAWithdrawl.Size = New System.Drawing.Size(407, 22)
        '
        'UAManagement
        '
        Me.UAManagement.Name = "UAManagement"
        Me.UAManagement.Location = New System.Drawing.Point(184, 372)
        Me.UAManagement.Size = New System.Drawing.Size(407, 22)
        '
        'UALate
        '
        Me.UALate.Name = "UALate"
        Me.UALate.Location = New System.Drawing.Point(184, 400)
        Me.UALate.Size = New System.Drawing.Size(407, 22)
        '
        'UARental
        '
        Me.UARental.Name = "UARental"
        Me.UARental.Location = New System.Drawing.Point(184, 428)
        Me.UARental.Size = New System.Drawing.Size(407, 22)
        '
        'tbStructure
        '
        Me.tbStructure.Name = "tbStructure"
        Me.tbStructure.Text = "Structure"
        Me.tbStructure.UseVisualStyleBackColor = True
        Me.tbStructure.Location = New System.Drawing.Point(4, 22)
        Me.tbStructure.Size = New System.Drawing.Size(740, 603)
        '
        'pnlStruct
        '
        Me.pnlStruct.Name = "pnlStruct"
        Me.pnlStruct.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlStruct.Location = New System.Drawing.Point(0, 0)
        Me.pnlStruct.Size = New System.Drawing.Size(360, 603)
        '
        'Label44
        '
        Me.Label44.Name = "Label44"
        Me.Label44.Location = New System.Drawing.Point(8, 8)
        Me.Label44.Size = New System.Drawing.Size(120, 22)
        Me.Label44.Text = "Numdigits:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numdigits
        '
        Me.numdigits.Name = "numdigits"
        Me.numdigits.Location = New System.Drawing.Point(134, 8)
        Me.numdigits.Size = New System.Drawing.Size(70, 22)
        Me.numdigits.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.Name = "Label46"
        Me.Label46.Location = New System.Drawing.Point(210, 8)
        Me.Label46.Size = New System.Drawing.Size(120, 22)
        Me.Label46.Text = ""
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label126
        '
        Me.Label126.Name = "Label126"
        Me.Label126.Location = New System.Drawing.Point(8, 34)
        Me.Label126.Size = New System.Drawing.Size(120, 22)
        Me.Label126.Text = ""
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label121
        '
        Me.Label121.Name = "Label121"
        Me.Label121.Location = New System.Drawing.Point(8, 60)
        Me.Label121.Size = New System.Drawing.Size(120, 22)
        Me.Label121.Text = "Assets High:"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Assets_HighTextBox
        '
        Me.Assets_HighTextBox.Name = "Assets_HighTextBox"
        Me.Assets_HighTextBox.Location = New System.Drawing.Point(134, 60)
        Me.Assets_HighTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Assets_HighTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Assets_High", True))
        '
        'Assets_LowTextBox
        '
        Me.Assets_LowTextBox.Name = "Assets_LowTextBox"
        Me.Assets_LowTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Assets_LowTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Assets_LowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Assets_Low", True))
        '
        'Label51
        '
        Me.Label51.Name = "Label51"
        Me.Label51.Location = New System.Drawing.Point(8, 112)
        Me.Label51.Size = New System.Drawing.Size(120, 22)
        Me.Label51.Text = "Liab Low:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Liab_LowTextBox
        '
        Me.Liab_LowTextBox.Name = "Liab_LowTextBox"
        Me.Liab_LowTextBox.Location = New System.Drawing.Point(134, 112)
        Me.Liab_LowTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Liab_LowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Liab_Low", True))
        '
        'Liab_HighTextBox
        '
        Me.Liab_HighTextBox.Name = "Liab_HighTextBox"
        Me.Liab_HighTextBox.Location = New System.Drawing.Point(8, 138)
        Me.Liab_HighTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Liab_HighTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Liab_High", True))
        '
        'Equity_HighTextBox
        '
        Me.Equity_HighTextBox.Name = "Equity_HighTextBox"
        Me.Equity_HighTextBox.Location = New System.Drawing.Point(174, 138)
        Me.Equity_HighTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equity_HighTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Equity_High", True))
        '
        'Expense_LowTextBox
        '
        Me.Expense_LowTextBox.Name = "Expense_LowTextBox"
        Me.Expense_LowTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Expense_LowTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Expense_LowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Expense_Low", True))
        '
        'Expense_HighTextBox
        '
        Me.Expense_HighTextBox.Name = "Expense_HighTextBox"
        Me.Expense_HighTextBox.Location = New System.Drawing.Point(174, 164)
        Me.Expense_HighTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Expense_HighTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Expense_High", True))
        '
        'Income_HighTextBox
        '
        Me.Income_HighTextBox.Name = "Income_HighTextBox"
        Me.Income_HighTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Income_HighTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Income_HighTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Income_High", True))
        '
        'Income_LowTextBox
        '
        Me.Income_LowTextBox.Name = "Income_LowTextBox"
        Me.Income_LowTextBox.Location = New System.Drawing.Point(174, 190)
        Me.Income_LowTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Income_LowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Income_Low", True))
        '
        'Equity_LowTextBox
        '
        Me.Equity_LowTextBox.Name = "Equity_LowTextBox"
        Me.Equity_LowTextBox.Location = New System.Drawing.Point(8, 216)
        Me.Equity_LowTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equity_LowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "Equity_Low", True))
        '
        'TreeView1
        '
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(360, 0)
        Me.TreeView1.Size = New System.Drawing.Size(380, 603)
        '
        'pnlNew
        '
        Me.pnlNew.Name = "pnlNew"
        Me.pnlNew.Visible = False
        Me.pnlNew.Location = New System.Drawing.Point(250, 120)
        Me.pnlNew.Size = New System.Drawing.Size(480, 330)
        Me.pnlNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnCancelNew
        '
        Me.btnCancelNew.Name = "btnCancelNew"
        Me.btnCancelNew.Location = New System.Drawing.Point(360, 296)
        Me.btnCancelNew.Size = New System.Drawing.Size(100, 22)
        Me.btnCancelNew.Text = "Cancel"
        Me.btnCancelNew.UseVisualStyleBackColor = True
        '
        'rbca3
        '
        Me.rbca3.Name = "rbca3"
        Me.rbca3.Location = New System.Drawing.Point(10, 66)
        Me.rbca3.Size = New System.Drawing.Size(230, 22)
        Me.rbca3.Text = "Copy from a checkbook in another database"
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.Location = New System.Drawing.Point(10, 180)
        Me.Label15.Size = New System.Drawing.Size(450, 22)
        Me.Label15.Text = ""
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNewCheckbook
        '
        Me.btnNewCheckbook.Name = "btnNewCheckbook"
        Me.btnNewCheckbook.Location = New System.Drawing.Point(250, 296)
        Me.btnNewCheckbook.Size = New System.Drawing.Size(100, 22)
        Me.btnNewCheckbook.Text = "Create"
        Me.btnNewCheckbook.UseVisualStyleBackColor = True
        '
        'rbca5
        '
        Me.rbca5.Name = "rbca5"
        Me.rbca5.Location = New System.Drawing.Point(10, 150)
        Me.rbca5.Size = New System.Drawing.Size(330, 22)
        Me.rbca5.Text = "No chart of accounts"
        '
        'rbca2
        '
        Me.rbca2.Name = "rbca2"
        Me.rbca2.Location = New System.Drawing.Point(10, 38)
        Me.rbca2.Size = New System.Drawing.Size(230, 22)
        Me.rbca2.Text = "Copy from another checkbook"
        '
        'rbCA1
        '
        Me.rbCA1.Name = "rbCA1"
        Me.rbCA1.Location = New System.Drawing.Point(10, 10)
        Me.rbCA1.Size = New System.Drawing.Size(330, 22)
        Me.rbCA1.Text = "Default chart of accounts"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Location = New System.Drawing.Point(10, 232)
        Me.ProgressBar1.Size = New System.Drawing.Size(450, 22)
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Location = New System.Drawing.Point(10, 252)
        Me.ProgressBar2.Size = New System.Drawing.Size(450, 22)
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Location = New System.Drawing.Point(10, 272)
        Me.ProgressBar3.Size = New System.Drawing.Size(450, 22)
        '
        'rbca4
        '
        Me.rbca4.Name = "rbca4"
        Me.rbca4.Location = New System.Drawing.Point(10, 122)
        Me.rbca4.Size = New System.Drawing.Size(230, 22)
        Me.rbca4.Text = "Chart of accounts from a template file"
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.Location = New System.Drawing.Point(10, 204)
        Me.Label40.Size = New System.Drawing.Size(220, 22)
        Me.Label40.Text = ""
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Name = "Label41"
        Me.Label41.Location = New System.Drawing.Point(240, 204)
        Me.Label41.Size = New System.Drawing.Size(220, 22)
        Me.Label41.Text = ""
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBrowseNew
        '
        Me.btnBrowseNew.Name = "btnBrowseNew"
        Me.btnBrowseNew.Location = New System.Drawing.Point(386, 122)
        Me.btnBrowseNew.Size = New System.Drawing.Size(80, 22)
        Me.btnBrowseNew.Text = "Browse..."
        Me.btnBrowseNew.UseVisualStyleBackColor = True
        '
        'txtPath
        '
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Location = New System.Drawing.Point(250, 122)
        Me.txtPath.Size = New System.Drawing.Size(130, 22)
        '
        'txtCKPath
        '
        Me.txtCKPath.Name = "txtCKPath"
        Me.txtCKPath.Location = New System.Drawing.Point(250, 66)
        Me.txtCKPath.Size = New System.Drawing.Size(130, 22)
        '
        'btnCKBrowse
        '
        Me.btnCKBrowse.Name = "btnCKBrowse"
        Me.btnCKBrowse.Location = New System.Drawing.Point(386, 66)
        Me.btnCKBrowse.Size = New System.Drawing.Size(80, 22)
        Me.btnCKBrowse.Text = "Browse..."
        Me.btnCKBrowse.UseVisualStyleBackColor = True
        '
        'cmbDefOtherck
        '
        Me.cmbDefOtherck.Name = "cmbDefOtherck"
        Me.cmbDefOtherck.Location = New System.Drawing.Point(250, 94)
        Me.cmbDefOtherck.Size = New System.Drawing.Size(210, 22)
        '
        'cmbDefCK
        '
        Me.cmbDefCK.Name = "cmbDefCK"
        Me.cmbDefCK.Location = New System.Drawing.Point(250, 38)
        Me.cmbDefCK.Size = New System.Drawing.Size(210, 22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBookDataGridView)
        Me.TabControl1.Controls.Add(Me.Accounting)
        Me.gbLockbox.Controls.Add(Me.LockBox_Addr_4TextBox)
        Me.gbLockbox.Controls.Add(Me.LockBox_Addr_3TextBox)
        Me.gbLockbox.Controls.Add(Me.LockBox_Addr_2TextBox)
        Me.gbLockbox.Controls.Add(Me.LockBox_Addr_1TextBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.gbLockbox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.DescriptionTextBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer7.Panel1.Controls.Add(Me.LockBox_EnabledCheckBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.CheckBook_NameTextBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ComboBox9)
        Me.SplitContainer7.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Fiscal_EndTextBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Fiscal_BeginTextBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.lblinfo1)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer7.Panel1.Controls.Add(Me.NumericUpDown8)
        Me.SplitContainer7.Panel1.Controls.Add(Me.TextBox7)
        Me.SplitContainer7.Panel1.Controls.Add(Me.cmbTinType)
        Me.SplitContainer7.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Fiscal_Yr_Start_MoComboBox)
        Me.SplitContainer7.Panel1.Controls.Add(Me.GLAcctsDataGridView)
        Me.SplitContainer7.Panel1.Controls.Add(Me.ToolStrip1)
        Me.GroupBox8.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox8.Controls.Add(Me.Bank_Addr1TextBox)
        Me.GroupBox8.Controls.Add(Me.Bank_Addr2TextBox)
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.Controls.Add(Me.TextBox3)
        Me.GroupBox8.Controls.Add(Me.Bank_NameTextBox)
        Me.GroupBox8.Controls.Add(Me.TextBox1)
        Me.GroupBox8.Controls.Add(Me.Bank_IdTextBox)
        Me.SplitContainer8.Panel1.Controls.Add(Me.GroupBox8)
        Me.GroupBox9.Controls.Add(Me.Acct_NameTextBox)
        Me.GroupBox9.Controls.Add(Me.Acct_Name1TextBox)
        Me.GroupBox9.Controls.Add(Me.Acct_MiscTextBox)
        Me.GroupBox9.Controls.Add(Me.Acct_Addr1TextBox)
        Me.GroupBox9.Controls.Add(Me.Acct_Addr2TextBox)
        Me.GroupBox9.Controls.Add(Me.btnEmail)
        Me.SplitContainer8.Panel2.Controls.Add(Me.GroupBox9)
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer8)
        Me.Accounting.Controls.Add(Me.SplitContainer7)
        Me.TabControl1.Controls.Add(Me.Register)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ChecksDataGridView)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ReceiptsDataGridView)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BindingNavigator2)
        Me.Register.Controls.Add(Me.SplitContainer2)
        Me.TabControl1.Controls.Add(Me.Printing)
        Me.TableLayoutPanel5.Controls.Add(Me.txtBankadd2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtBankAdd1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtBankName)
        Me.TableLayoutPanel5.Controls.Add(Me.lblAmt)
        Me.TableLayoutPanel5.Controls.Add(Me.LblSignature)
        Me.TableLayoutPanel5.Controls.Add(Me.Label102)
        Me.TableLayoutPanel5.Controls.Add(Me.lblMisc)
        Me.TableLayoutPanel5.Controls.Add(Me.lblABA)
        Me.TableLayoutPanel5.Controls.Add(Me.lblonus)
        Me.TableLayoutPanel5.Controls.Add(Me.Label110)
        Me.TableLayoutPanel5.Controls.Add(Me.lblChkNmbr)
        Me.TableLayoutPanel5.Controls.Add(Me.Label113)
        Me.TableLayoutPanel5.Controls.Add(Me.Label114)
        Me.TableLayoutPanel5.Controls.Add(Me.Label115)
        Me.TableLayoutPanel5.Controls.Add(Me.Label118)
        Me.TableLayoutPanel5.Controls.Add(Me.Label119)
        Me.TableLayoutPanel5.Controls.Add(Me.Label120)
        Me.TableLayoutPanel5.Controls.Add(Me.lblDateind)
        Me.TableLayoutPanel5.Controls.Add(Me.lblChkDate)
        Me.TableLayoutPanel5.Controls.Add(Me.Label123)
        Me.TableLayoutPanel5.Controls.Add(Me.Label124)
        Me.TableLayoutPanel5.Controls.Add(Me.lblBankAdd2)
        Me.TableLayoutPanel5.Controls.Add(Me.lblbankadd1)
        Me.TableLayoutPanel5.Controls.Add(Me.lblBank)
        Me.TableLayoutPanel5.Controls.Add(Me.lblAdd2)
        Me.TableLayoutPanel5.Controls.Add(Me.lblAdd1)
        Me.TableLayoutPanel5.Controls.Add(Me.lblTitle)
        Me.TableLayoutPanel5.Controls.Add(Me.lblacctname)
        Me.TableLayoutPanel5.Controls.Add(Me.Label125)
        Me.TableLayoutPanel5.Controls.Add(Me.lblZerofill)
        Me.TableLayoutPanel5.Controls.Add(Me.lblDate)
        Me.TableLayoutPanel5.Controls.Add(Me.lblIndicator)
        Me.TableLayoutPanel5.Controls.Add(Me.lblHeading)
        Me.TableLayoutPanel5.Controls.Add(Me.Label116)
        Me.TableLayoutPanel5.Controls.Add(Me.Label117)
        Me.SplitContainer9.Panel1.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer9.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.SplitContainer9.Panel2.Controls.Add(Me.PictureBox4)
        Me.SplitContainer11.Panel1.Controls.Add(Me.SplitContainer9)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblCheckInfo)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbCheckStyle)
        Me.SplitContainer3.Panel1.Controls.Add(Me.NumericUpDown3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.NumericUpDown10)
        Me.SplitContainer3.Panel1.Controls.Add(Me.NumericUpDown15)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbFont)
        Me.SplitContainer3.Panel1.Controls.Add(Me.udFont)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Print_Check_NumberCheckBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.btnBrowse)
        Me.SplitContainer3.Panel1.Controls.Add(Me.CustomCheckTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Bill_Credit_PromptTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Bill_Charge_PromptTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.NumericUpDown9)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbPos)
        Me.SplitContainer3.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.btnTest)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.SplitContainer3)
        Me.TabControl2.Controls.Add(Me.MicrPage)
        Me.TabControl3.Controls.Add(Me.tbAccount)
        Me.tbAccount.Controls.Add(Me.txtName)
        Me.tbAccount.Controls.Add(Me.txtAdd2)
        Me.tbAccount.Controls.Add(Me.txtAdd1)
        Me.tbAccount.Controls.Add(Me.txtMisc)
        Me.tbAccount.Controls.Add(Me.txtTitle)
        Me.TabControl3.Controls.Add(Me.tbBank)
        Me.tbBank.Controls.Add(Me.On_Us_NumberTextBox)
        Me.tbBank.Controls.Add(Me.Bank_ABA_NumberTextBox)
        Me.tbBank.Controls.Add(Me.Transit_NumberTextBox)
        Me.TabControl3.Controls.Add(Me.tbSettings)
        Me.tbSettings.Controls.Add(Me.ShapeContainer2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.TabControl3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.NumericUpDown5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.NumericUpDown4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmbNum)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ShowIndicatorCheckBox)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ComboBox8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.btnMicrTest)
        Me.SplitContainer4.Panel2.Controls.Add(Me.txtMicrSample)
        Me.MicrPage.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer11.Panel2.Controls.Add(Me.TabControl2)
        Me.Printing.Controls.Add(Me.SplitContainer11)
        Me.Printing.Controls.Add(Me.BindingNavigator5)
        Me.TabControl1.Controls.Add(Me.UserFieldSetup)
        Me.pnlCustom.Controls.Add(Me.Button16)
        Me.pnlCustom.Controls.Add(Me.Button17)
        Me.pnlCustom.Controls.Add(Me.User_TitleTextBox)
        Me.pnlCustom.Controls.Add(Me.DescriptionTextBox1)
        Me.pnlCustom.Controls.Add(Me.User_FormatComboBox)
        Me.pnlCustom.Controls.Add(Me.PanelCaption)
        Me.UserFieldSetup.Controls.Add(Me.pnlCustom)
        Me.UserFieldSetup.Controls.Add(Me.UserFieldsDataGridView)
        Me.UserFieldSetup.Controls.Add(Me.BindingNavigator3)
        Me.TabControl1.Controls.Add(Me.CAM)
        Me.pnlCAM.Controls.Add(Me.lblCaption1)
        Me.pnlCAM.Controls.Add(Me.ComboBox10)
        Me.pnlCAM.Controls.Add(Me.Button20)
        Me.pnlCAM.Controls.Add(Me.Button21)
        Me.pnlCAM.Controls.Add(Me.TextBox8)
        Me.pnlCAM.Controls.Add(Me.TextBox9)
        Me.pnlCAM.Controls.Add(Me.Label7)
        Me.pnlCAM.Controls.Add(Me.Label14)
        Me.pnlCAM.Controls.Add(Me.ComboBox7)
        Me.pnlCAM.Controls.Add(Me.Button18)
        Me.pnlCAM.Controls.Add(Me.Button19)
        Me.pnlCAM.Controls.Add(Me.TextBox2)
        Me.pnlCAM.Controls.Add(Me.TextBox5)
        Me.pnlCAM.Controls.Add(Me.TextBox6)
        Me.pnlCAM.Controls.Add(Me.UsrAcct2)
        Me.pnlCAM.Controls.Add(Me.lblPrepaid)
        Me.pnlCAM.Controls.Add(Me.UsrAcct3)
        Me.CAM.Controls.Add(Me.pnlCAM)
        Me.CAM.Controls.Add(Me.OtherAcctsDataGridView)
        Me.CAM.Controls.Add(Me.BindingNavigator4)
        Me.TabControl1.Controls.Add(Me.OtherAccounts)
        Me.SplitContainer5.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.BindingNavigator6)
        Me.Panel1.Controls.Add(Me.NumericUpDown7)
        Me.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.lblinfo)
        Me.Panel1.Controls.Add(Me.lblMiscInfo)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Panel1)
        Me.pnlOther.Controls.Add(Me.lblCaption)
        Me.pnlOther.Controls.Add(Me.Label52)
        Me.pnlOther.Controls.Add(Me.UsrAcct1)
        Me.pnlOther.Controls.Add(Me.btnCancelOther)
        Me.pnlOther.Controls.Add(Me.btnOkOther)
        Me.OtherAccounts.Controls.Add(Me.pnlOther)
        Me.OtherAccounts.Controls.Add(Me.SplitContainer5)
        Me.TabControl1.Controls.Add(Me.CADefaults)
        Me.TabControl4.Controls.Add(Me.tbDefaults)
        Me.pnlDefaults.Controls.Add(Me.UAPrepayment)
        Me.pnlDefaults.Controls.Add(Me.UADepCash)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label127)
        Me.SplitContainer7.Panel1.Controls.Add(Me.UACash)
        Me.pnlDefaults.Controls.Add(Me.Label42)
        Me.pnlDefaults.Controls.Add(Me.UATax)
        Me.pnlDefaults.Controls.Add(Me.Label43)
        Me.pnlDefaults.Controls.Add(Me.Label112)
        Me.pnlDefaults.Controls.Add(Me.UAAR)
        Me.pnlDefaults.Controls.Add(Me.UAAP)
        Me.pnlDefaults.Controls.Add(Me.UARetainedDeposit)
        Me.pnlDefaults.Controls.Add(Me.UASecurity)
        Me.pnlDefaults.Controls.Add(Me.UAPetCleaning)
        Me.pnlDefaults.Controls.Add(Me.UALMRent)
        Me.pnlDefaults.Controls.Add(Me.UACurrent)
        Me.pnlDefaults.Controls.Add(Me.UARetainedEarnings)
        Me.pnlDefaults.Controls.Add(Me.UAWithdrawl)
        Me.pnlDefaults.Controls.Add(Me.UAManagement)
        Me.pnlDefaults.Controls.Add(Me.UALate)
        Me.pnlDefaults.Controls.Add(Me.UARental)
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Prepaid rent:", .Location = New System.Drawing.Point(8, 36), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Deposit cash:", .Location = New System.Drawing.Point(8, 64), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Accounts receivable:", .Location = New System.Drawing.Point(8, 120), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Retained deposits:", .Location = New System.Drawing.Point(8, 176), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Security deposits:", .Location = New System.Drawing.Point(8, 204), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Pet/cleaning deposits:", .Location = New System.Drawing.Point(8, 232), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Last month's rent:", .Location = New System.Drawing.Point(8, 260), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Current earnings:", .Location = New System.Drawing.Point(8, 288), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Retained earnings:", .Location = New System.Drawing.Point(8, 316), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Owner withdrawals:", .Location = New System.Drawing.Point(8, 344), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Management fees:", .Location = New System.Drawing.Point(8, 372), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Late fees:", .Location = New System.Drawing.Point(8, 400), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlDefaults.Controls.Add(New System.Windows.Forms.Label With {.Text = "Rent income:", .Location = New System.Drawing.Point(8, 428), .Size = New System.Drawing.Size(170, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.tbDefaults.Controls.Add(Me.pnlDefaults)
        Me.TabControl4.Controls.Add(Me.tbStructure)
        Me.pnlStruct.Controls.Add(Me.Label44)
        Me.pnlStruct.Controls.Add(Me.numdigits)
        Me.pnlStruct.Controls.Add(Me.Label46)
        Me.pnlStruct.Controls.Add(Me.Label126)
        Me.pnlStruct.Controls.Add(Me.Label121)
        Me.pnlStruct.Controls.Add(Me.Assets_HighTextBox)
        Me.pnlStruct.Controls.Add(Me.Assets_LowTextBox)
        Me.pnlStruct.Controls.Add(Me.Label51)
        Me.pnlStruct.Controls.Add(Me.Liab_LowTextBox)
        Me.pnlStruct.Controls.Add(Me.Liab_HighTextBox)
        Me.pnlStruct.Controls.Add(Me.Equity_HighTextBox)
        Me.pnlStruct.Controls.Add(Me.Expense_LowTextBox)
        Me.pnlStruct.Controls.Add(Me.Expense_HighTextBox)
        Me.pnlStruct.Controls.Add(Me.Income_HighTextBox)
        Me.pnlStruct.Controls.Add(Me.Income_LowTextBox)
        Me.pnlStruct.Controls.Add(Me.Equity_LowTextBox)
        Me.tbStructure.Controls.Add(Me.TreeView1)
        Me.tbStructure.Controls.Add(Me.pnlStruct)
        Me.CADefaults.Controls.Add(Me.TabControl4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.pnlNew.Controls.Add(Me.btnCancelNew)
        Me.pnlNew.Controls.Add(Me.rbca3)
        Me.pnlNew.Controls.Add(Me.Label15)
        Me.pnlNew.Controls.Add(Me.btnNewCheckbook)
        Me.pnlNew.Controls.Add(Me.rbca5)
        Me.pnlNew.Controls.Add(Me.rbca2)
        Me.pnlNew.Controls.Add(Me.rbCA1)
        Me.pnlNew.Controls.Add(Me.ProgressBar1)
        Me.pnlNew.Controls.Add(Me.ProgressBar2)
        Me.pnlNew.Controls.Add(Me.ProgressBar3)
        Me.pnlNew.Controls.Add(Me.rbca4)
        Me.pnlNew.Controls.Add(Me.Label40)
        Me.pnlNew.Controls.Add(Me.Label41)
        Me.pnlNew.Controls.Add(Me.btnBrowseNew)
        Me.pnlNew.Controls.Add(Me.txtPath)
        Me.pnlNew.Controls.Add(Me.txtCKPath)
        Me.pnlNew.Controls.Add(Me.btnCKBrowse)
        Me.pnlNew.Controls.Add(Me.cmbDefOtherck)
        Me.pnlNew.Controls.Add(Me.cmbDefCK)
        Me.Controls.Add(Me.pnlNew)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.CheckBookBindingNavigator)
        '
        'frmCheckbook
        '
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Text = "Checkbooks"
        Me.Name = "frmCheckbook"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
