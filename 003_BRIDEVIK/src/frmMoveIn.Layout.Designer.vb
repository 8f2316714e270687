' The designer body of frmMoveIn: it creates, places and binds the controls declared in the other pieces.
Partial Class frmMoveIn

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.TenantAlternatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantAlternatesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantAlternatesTableAdapter
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtOneTime = New System.Windows.Forms.TextBox
        Me.btnOneTime = New System.Windows.Forms.Button
        Me.Label69 = New System.Windows.Forms.Label
        Me.DGOneTime = New System.Windows.Forms.DataGridView
        Me.pnlOneTime = New System.Windows.Forms.Panel
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.UsrAcct9 = New BRIDEVIK.usrAcct
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtNewAmount = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgOneTimePaid = New System.Windows.Forms.DataGridView
        Me.Description1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amount1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Received = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Account1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblDailyrate = New System.Windows.Forms.TextBox
        Me._2008dataDataSet1 = New BRIDEVIK._2008dataDataSet
        Me.lblDepWarning = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WizardTemplate1 = New GNWizardFrameWork.WizardTemplate
        Me.wpTenant = New GNWizardFrameWork.WizardPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.comp = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Business_NameTextBox = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.MiddleInitial = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.FirstName = New System.Windows.Forms.TextBox
        Me.displayname = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.LastName = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.wpUnit = New GNWizardFrameWork.WizardPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnCurrent = New System.Windows.Forms.ToolStripButton
        Me.btnAll = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblProperty = New System.Windows.Forms.Label
        Me.Employer_TitleTextBox = New System.Windows.Forms.TextBox
        Me.Employer_NameTextBox = New System.Windows.Forms.TextBox
        Me.UsrState3 = New BRIDEVIK.usrState
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox
        Me.Employer_CityTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox
        Me.Employer_EmailTextBox = New System.Windows.Forms.TextBox
        Me.Employer_AddrTextBox = New System.Windows.Forms.TextBox
        Me.cmbTin = New System.Windows.Forms.ComboBox
        Me.Drivers_LicTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.MskSSN = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.Unit_NbrTextBox = New System.Windows.Forms.TextBox
        Me.cmbNewLease = New System.Windows.Forms.ComboBox
        Me.btnLeaseCancel = New System.Windows.Forms.Button
        Me.btnLeaseOK = New System.Windows.Forms.Button
        Me.LeasesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlRent = New System.Windows.Forms.Panel
        Me.Day_Rent_DueTextBox1 = New System.Windows.Forms.TextBox
        Me.cmbRentType = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnFind = New System.Windows.Forms.Button
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox
        Me.VerbiageTextBox = New System.Windows.Forms.TextBox
        Me.Lease_Adj_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TermsTextBox = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Lease_Expir_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.AttachmentTextBox = New System.Windows.Forms.TextBox
        Me.Lease_Comm_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Lease_NameTextBox = New System.Windows.Forms.TextBox
        Me.cmbLeaseType = New System.Windows.Forms.ComboBox
        Me.Day_Rent_DueTextBox = New System.Windows.Forms.TextBox
        Me.TenantDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.AutoChargeCheckBox = New System.Windows.Forms.CheckBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbRent = New System.Windows.Forms.ComboBox
        Me.cmbTenType = New System.Windows.Forms.ComboBox
        Me.UsrZip1 = New BRIDEVIK.UsrZip
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label36 = New System.Windows.Forms.Label
        Me.wpReceipt = New GNWizardFrameWork.WizardPage
        Me.btnReceipt = New System.Windows.Forms.Button
        Me.apprcvd = New System.Windows.Forms.TextBox
        Me.cleaningrcvd = New System.Windows.Forms.TextBox
        Me.secRcvd = New System.Windows.Forms.TextBox
        Me.lastmoRcvd = New System.Windows.Forms.TextBox
        Me.ttlrcvd = New System.Windows.Forms.TextBox
        Me.rentrcvd = New System.Windows.Forms.TextBox
        Me.feesrcvd = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.wpFees = New GNWizardFrameWork.WizardPage
        Me.nudTaxes = New System.Windows.Forms.NumericUpDown
        Me.lblPercent = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtProratedRent = New System.Windows.Forms.TextBox
        Me.ckRounding = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.btnRecalc = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.TxtDaystoDue = New System.Windows.Forms.TextBox
        Me.UsrAcct3 = New BRIDEVIK.usrAcct
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.gbOutOfBalance = New System.Windows.Forms.Panel
        Me.lblNot = New System.Windows.Forms.Label
        Me.lblBalance = New System.Windows.Forms.Label
        Me.difference = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.amtspread = New System.Windows.Forms.TextBox
        Me.amtrcvd = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.chkTax = New System.Windows.Forms.CheckBox
        Me.lblTtl = New System.Windows.Forms.Label
        Me.ttlDuetxt = New System.Windows.Forms.TextBox
        Me.lblPmtType = New System.Windows.Forms.Label
        Me.cmbPmtType = New System.Windows.Forms.ComboBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.Check_NbrTextBox = New System.Windows.Forms.TextBox
        Me.Check_AmtTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.CommentsTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlNewLease = New System.Windows.Forms.Panel
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.btnChooseLeaseOK = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.NewLeaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LeasesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.LeasesTableAdapter
        Me.LeasesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlLease = New System.Windows.Forms.Panel
        Me.Date_Next_DueDateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.btnCancelLease = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.btnNewTickler = New System.Windows.Forms.ToolStripButton
        Me.Label72 = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.DateTimePicker9 = New System.Windows.Forms.DateTimePicker
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.cmbPmtLease = New System.Windows.Forms.ComboBox
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.MoveInDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.UsrAcct4 = New BRIDEVIK.usrAcct
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.UsrState1 = New BRIDEVIK.usrState
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.taxesrcvd = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Me.ReceiptItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptItemsTableAdapter
        Me.btnReceive = New System.Windows.Forms.Button
        Me.UsrAcct6 = New BRIDEVIK.usrAcct
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Late_Fee_ChargeTextBox = New System.Windows.Forms.TextBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Rent_ChargeTextBox = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.UsrAcct8 = New BRIDEVIK.usrAcct
        Me.UsrAcct7 = New BRIDEVIK.usrAcct
        Me.UsrAcct5 = New BRIDEVIK.usrAcct
        Me.SuspendLayout()
        Me.TenantAlternatesTableAdapter.ClearBeforeFill = True
        Me._2008dataDataSet1.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.TenantTableAdapter.ClearBeforeFill = True
        Me.PropertyTableAdapter.ClearBeforeFill = True
        Me.UnitTableAdapter.ClearBeforeFill = True
        Me.LeasesTableAdapter.ClearBeforeFill = True
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
        Me.ReceiptItemsTableAdapter.ClearBeforeFill = True
        Me.TenantAlternatesBindingSource.DataMember = "TenantAlternates"
        Me.TenantAlternatesBindingSource.DataSource = Me._2008dataDataSet
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        Me.NewLeaseBindingSource.DataMember = "Leases"
        Me.NewLeaseBindingSource.DataSource = Me._2008dataDataSet
        Me.LeasesBindingSource.DataMember = "Leases"
        Me.LeasesBindingSource.DataSource = Me._2008dataDataSet
        Me.ReceiptsBindingSource.DataMember = "Receipts"
        Me.ReceiptsBindingSource.DataSource = Me._2008dataDataSet
        Me.ReceiptItemsBindingSource.DataMember = "ReceiptItems"
        Me.ReceiptItemsBindingSource.DataSource = Me._2008dataDataSet
        '
        'WizardTemplate1
        '
        Me.WizardTemplate1.Name = "WizardTemplate1"
        Me.WizardTemplate1.StartItemIndex = 0
        Me.WizardTemplate1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardTemplate1.Location = New System.Drawing.Point(0, 0)
        Me.WizardTemplate1.Size = New System.Drawing.Size(777, 560)
        '
        'wpTenant
        '
        Me.wpTenant.Name = "wpTenant"
        Me.wpTenant.Location = New System.Drawing.Point(0, 56)
        Me.wpTenant.Size = New System.Drawing.Size(777, 464)
        Me.wpTenant.HasCancelButton = True
        Me.wpTenant.HasFinishButton = False
        Me.wpTenant.HasNextButton = False
        Me.wpTenant.HasPreviousButton = False
        Me.wpTenant.HeaderCaption = "Tenant"
        Me.wpTenant.SubHeaderCaption = "Enter the new tenant"
        Me.wpTenant.PageStyle = GNWizardFrameWork.PageStyle.Normal
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 314)
        Me.Panel3.Visible = False
        Me.Panel3.Size = New System.Drawing.Size(777, 150)
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(8, 8)
        Me.Button3.Size = New System.Drawing.Size(100, 22)
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(114, 8)
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(240, 8)
        Me.Button4.Size = New System.Drawing.Size(100, 22)
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Location = New System.Drawing.Point(346, 8)
        Me.Button5.Size = New System.Drawing.Size(100, 22)
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Location = New System.Drawing.Point(452, 8)
        Me.ComboBox3.Size = New System.Drawing.Size(160, 22)
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(8, 34)
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Location = New System.Drawing.Point(134, 34)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(120, 22)
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(260, 34)
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Location = New System.Drawing.Point(426, 34)
        Me.DateTimePicker1.Size = New System.Drawing.Size(140, 22)
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(572, 34)
        Me.TextBox6.Size = New System.Drawing.Size(160, 22)
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(8, 60)
        Me.Label12.Size = New System.Drawing.Size(120, 22)
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Location = New System.Drawing.Point(134, 60)
        Me.DateTimePicker2.Size = New System.Drawing.Size(140, 22)
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Location = New System.Drawing.Point(280, 60)
        Me.TextBox7.Size = New System.Drawing.Size(160, 22)
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Location = New System.Drawing.Point(446, 60)
        Me.DateTimePicker3.Size = New System.Drawing.Size(140, 22)
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Location = New System.Drawing.Point(592, 60)
        Me.TextBox8.Size = New System.Drawing.Size(160, 22)
        '
        'ComboBox4
        '
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Location = New System.Drawing.Point(8, 86)
        Me.ComboBox4.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Location = New System.Drawing.Point(174, 86)
        Me.TextBox9.Size = New System.Drawing.Size(160, 22)
        '
        'DataGridView1
        '
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Location = New System.Drawing.Point(4, 118)
        Me.DataGridView1.Size = New System.Drawing.Size(769, 120)
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.DataSource = Me.TenantAlternatesBindingSource
        Me.DataGridView1.AllowUserToAddRows = False
        '
        'Address2TextBox
        '
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Location = New System.Drawing.Point(350, 138)
        Me.Address2TextBox.Size = New System.Drawing.Size(150, 22)
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Address2", True))
        '
        'Label56
        '
        Me.Label56.Name = "Label56"
        Me.Label56.Location = New System.Drawing.Point(258, 138)
        Me.Label56.Size = New System.Drawing.Size(88, 22)
        Me.Label56.Text = "Address 2:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Name = "Label44"
        Me.Label44.Location = New System.Drawing.Point(258, 112)
        Me.Label44.Size = New System.Drawing.Size(88, 22)
        Me.Label44.Text = "Comp:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Name = "Label47"
        Me.Label47.Location = New System.Drawing.Point(4, 112)
        Me.Label47.Size = New System.Drawing.Size(88, 22)
        Me.Label47.Text = "Last name:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(350, 112)
        Me.TextBox2.Size = New System.Drawing.Size(80, 22)
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Complement2", True))
        '
        'cmbStatus
        '
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Location = New System.Drawing.Point(350, 8)
        Me.cmbStatus.Size = New System.Drawing.Size(150, 22)
        Me.cmbStatus.Items.AddRange(New Object() {"Active", "Application", "Bankrupt", "Eviction", "Inactive"})
        '
        'Label45
        '
        Me.Label45.Name = "Label45"
        Me.Label45.Location = New System.Drawing.Point(512, 86)
        Me.Label45.Size = New System.Drawing.Size(88, 22)
        Me.Label45.Text = "Middle initial:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'comp
        '
        Me.comp.Name = "comp"
        Me.comp.Location = New System.Drawing.Point(350, 60)
        Me.comp.Size = New System.Drawing.Size(80, 22)
        Me.comp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Complement", True))
        '
        'Label46
        '
        Me.Label46.Name = "Label46"
        Me.Label46.Location = New System.Drawing.Point(258, 86)
        Me.Label46.Size = New System.Drawing.Size(88, 22)
        Me.Label46.Text = "First name:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Business_NameTextBox
        '
        Me.Business_NameTextBox.Name = "Business_NameTextBox"
        Me.Business_NameTextBox.Location = New System.Drawing.Point(96, 34)
        Me.Business_NameTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Business_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Business_Name", True))
        '
        'Label43
        '
        Me.Label43.Name = "Label43"
        Me.Label43.Location = New System.Drawing.Point(4, 86)
        Me.Label43.Size = New System.Drawing.Size(88, 22)
        Me.Label43.Text = "and"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName
        '
        Me.lblName.Name = "lblName"
        Me.lblName.Location = New System.Drawing.Point(4, 34)
        Me.lblName.Size = New System.Drawing.Size(88, 22)
        Me.lblName.Text = "Title:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MiddleInitial
        '
        Me.MiddleInitial.Name = "MiddleInitial"
        Me.MiddleInitial.Location = New System.Drawing.Point(604, 34)
        Me.MiddleInitial.Size = New System.Drawing.Size(40, 22)
        Me.MiddleInitial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "MI", True))
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(512, 8)
        Me.Label17.Size = New System.Drawing.Size(88, 22)
        Me.Label17.Text = "Display name:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(604, 86)
        Me.TextBox4.Size = New System.Drawing.Size(40, 22)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "MI2", True))
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(96, 34)
        Me.TextBox3.Size = New System.Drawing.Size(150, 22)
        '
        'FirstName
        '
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Location = New System.Drawing.Point(350, 34)
        Me.FirstName.Size = New System.Drawing.Size(150, 22)
        Me.FirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "First_name", True))
        '
        'displayname
        '
        Me.displayname.Name = "displayname"
        Me.displayname.Location = New System.Drawing.Point(604, 8)
        Me.displayname.Size = New System.Drawing.Size(165, 22)
        Me.displayname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "DisplayName", True))
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(96, 86)
        Me.TextBox5.Size = New System.Drawing.Size(150, 22)
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Title2", True))
        '
        'LastName
        '
        Me.LastName.Name = "LastName"
        Me.LastName.Location = New System.Drawing.Point(96, 60)
        Me.LastName.Size = New System.Drawing.Size(150, 22)
        Me.LastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Surname", True))
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Location = New System.Drawing.Point(96, 112)
        Me.TextBox11.Size = New System.Drawing.Size(150, 22)
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Surname2", True))
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Location = New System.Drawing.Point(350, 86)
        Me.TextBox36.Size = New System.Drawing.Size(150, 22)
        Me.TextBox36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "First_name2", True))
        '
        'Employer_TitleTextBox
        '
        Me.Employer_TitleTextBox.Name = "Employer_TitleTextBox"
        Me.Employer_TitleTextBox.Location = New System.Drawing.Point(350, 242)
        Me.Employer_TitleTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Employer_TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Title", True))
        '
        'Employer_NameTextBox
        '
        Me.Employer_NameTextBox.Name = "Employer_NameTextBox"
        Me.Employer_NameTextBox.Location = New System.Drawing.Point(96, 242)
        Me.Employer_NameTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Employer_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Name", True))
        '
        'UsrState3
        '
        Me.UsrState3.Name = "UsrState3"
        Me.UsrState3.Location = New System.Drawing.Point(174, 138)
        Me.UsrState3.Visible = False
        Me.UsrState3.Size = New System.Drawing.Size(60, 22)
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Location = New System.Drawing.Point(240, 138)
        Me.MaskedTextBox8.Visible = False
        Me.MaskedTextBox8.Size = New System.Drawing.Size(120, 22)
        '
        'Employer_CityTextBox
        '
        Me.Employer_CityTextBox.Name = "Employer_CityTextBox"
        Me.Employer_CityTextBox.Location = New System.Drawing.Point(350, 268)
        Me.Employer_CityTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Employer_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "City", True))
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Location = New System.Drawing.Point(604, 268)
        Me.MaskedTextBox7.Size = New System.Drawing.Size(120, 22)
        '
        'Employer_EmailTextBox
        '
        Me.Employer_EmailTextBox.Name = "Employer_EmailTextBox"
        Me.Employer_EmailTextBox.Location = New System.Drawing.Point(604, 242)
        Me.Employer_EmailTextBox.Size = New System.Drawing.Size(165, 22)
        Me.Employer_EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Email", True))
        '
        'Employer_AddrTextBox
        '
        Me.Employer_AddrTextBox.Name = "Employer_AddrTextBox"
        Me.Employer_AddrTextBox.Location = New System.Drawing.Point(96, 268)
        Me.Employer_AddrTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Employer_AddrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantAlternatesBindingSource, "Address", True))
        '
        'cmbTin
        '
        Me.cmbTin.Name = "cmbTin"
        Me.cmbTin.Location = New System.Drawing.Point(4, 216)
        Me.cmbTin.Size = New System.Drawing.Size(88, 22)
        Me.cmbTin.Items.AddRange(New Object() {"Soc Sec Number", "Tax ID Number"})
        '
        'Drivers_LicTextBox
        '
        Me.Drivers_LicTextBox.Name = "Drivers_LicTextBox"
        Me.Drivers_LicTextBox.Location = New System.Drawing.Point(350, 216)
        Me.Drivers_LicTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Drivers_LicTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Drivers_Lic", True))
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Location = New System.Drawing.Point(350, 190)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(120, 22)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Location = New System.Drawing.Point(604, 164)
        Me.EmailTextBox.Size = New System.Drawing.Size(165, 22)
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Email", True))
        '
        'MskSSN
        '
        Me.MskSSN.Name = "MskSSN"
        Me.MskSSN.Location = New System.Drawing.Point(96, 216)
        Me.MskSSN.Size = New System.Drawing.Size(120, 22)
        Me.MskSSN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Soc_Sec_Nbr", True))
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Location = New System.Drawing.Point(96, 190)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(120, 22)
        '
        'Label55
        '
        Me.Label55.Name = "Label55"
        Me.Label55.Location = New System.Drawing.Point(4, 8)
        Me.Label55.Size = New System.Drawing.Size(88, 22)
        Me.Label55.Text = "Tenant type:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTenType
        '
        Me.cmbTenType.Name = "cmbTenType"
        Me.cmbTenType.Location = New System.Drawing.Point(96, 8)
        Me.cmbTenType.Size = New System.Drawing.Size(150, 22)
        Me.cmbTenType.Items.AddRange(New Object() {"Individual", "Couple", "Business"})
        '
        'UsrZip1
        '
        Me.UsrZip1.Name = "UsrZip1"
        Me.UsrZip1.Location = New System.Drawing.Point(258, 164)
        Me.UsrZip1.Size = New System.Drawing.Size(110, 22)
        Me.UsrZip1.DataBindings.Add(New System.Windows.Forms.Binding("Zip", Me.TenantBindingSource, "Zip_Code", True))
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Location = New System.Drawing.Point(4, 190)
        Me.Label34.Size = New System.Drawing.Size(88, 22)
        Me.Label34.Text = "Home phone:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Location = New System.Drawing.Point(542, 216)
        Me.TextBox12.Visible = False
        Me.TextBox12.Size = New System.Drawing.Size(160, 22)
        '
        'Label35
        '
        Me.Label35.Name = "Label35"
        Me.Label35.Location = New System.Drawing.Point(258, 190)
        Me.Label35.Size = New System.Drawing.Size(88, 22)
        Me.Label35.Text = "Work phone:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Location = New System.Drawing.Point(134, 242)
        Me.TextBox13.Visible = False
        Me.TextBox13.Size = New System.Drawing.Size(160, 22)
        '
        'CityTextBox
        '
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Location = New System.Drawing.Point(604, 138)
        Me.CityTextBox.Size = New System.Drawing.Size(165, 22)
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "City", True))
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Location = New System.Drawing.Point(604, 190)
        Me.MaskedTextBox4.Size = New System.Drawing.Size(120, 22)
        '
        'UsrState1
        '
        Me.UsrState1.Name = "UsrState1"
        Me.UsrState1.Location = New System.Drawing.Point(96, 164)
        Me.UsrState1.Size = New System.Drawing.Size(60, 22)
        Me.UsrState1.DataBindings.Add(New System.Windows.Forms.Binding("State", Me.TenantBindingSource, "State", True))
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Location = New System.Drawing.Point(96, 138)
        Me.AddressTextBox.Size = New System.Drawing.Size(150, 22)
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Address", True))
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Location = New System.Drawing.Point(96, 294)
        Me.CommentsTextBox.Size = New System.Drawing.Size(673, 60)
        Me.CommentsTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Comments", True))
        '
        'wpUnit
        '
        Me.wpUnit.Name = "wpUnit"
        Me.wpUnit.Location = New System.Drawing.Point(0, 56)
        Me.wpUnit.Size = New System.Drawing.Size(777, 464)
        Me.wpUnit.HasCancelButton = True
        Me.wpUnit.HasFinishButton = False
        Me.wpUnit.HasNextButton = True
        Me.wpUnit.HasPreviousButton = True
        Me.wpUnit.HeaderCaption = "Unit"
        Me.wpUnit.SubHeaderCaption = "Choose the unit and the rental terms"
        Me.wpUnit.PageStyle = GNWizardFrameWork.PageStyle.Normal
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Size = New System.Drawing.Size(777, 464)
        Me.SplitContainer1.SplitterDistance = 230
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCurrent, Me.btnAll})
        Me.btnCurrent.Name = "btnCurrent"
        Me.btnCurrent.CheckOnClick = True
        Me.btnCurrent.Checked = True
        Me.btnCurrent.Text = "Current Property"
        Me.btnCurrent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnAll.Name = "btnAll"
        Me.btnAll.CheckOnClick = True
        Me.btnAll.Text = "All Properties"
        Me.btnAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(230, 25)
        '
        'TreeView1
        '
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 25)
        Me.TreeView1.Size = New System.Drawing.Size(230, 439)
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(543, 60)
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.Text = "Moving into:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProperty
        '
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Location = New System.Drawing.Point(134, 8)
        Me.lblProperty.Size = New System.Drawing.Size(120, 22)
        Me.lblProperty.Text = "Unit Nbr:"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Unit_NbrTextBox
        '
        Me.Unit_NbrTextBox.Name = "Unit_NbrTextBox"
        Me.Unit_NbrTextBox.Location = New System.Drawing.Point(260, 8)
        Me.Unit_NbrTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Label36
        '
        Me.Label36.Name = "Label36"
        Me.Label36.Location = New System.Drawing.Point(8, 34)
        Me.Label36.Size = New System.Drawing.Size(400, 22)
        Me.Label36.Text = "Choose a vacant unit in the list on the left."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 60)
        Me.SplitContainer2.Size = New System.Drawing.Size(543, 404)
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.SplitterDistance = 111
        '
        'pnlRent
        '
        Me.pnlRent.Name = "pnlRent"
        Me.pnlRent.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlRent.Location = New System.Drawing.Point(0, 51)
        Me.pnlRent.Size = New System.Drawing.Size(543, 60)
        '
        'Day_Rent_DueTextBox1
        '
        Me.Day_Rent_DueTextBox1.Name = "Day_Rent_DueTextBox1"
        Me.Day_Rent_DueTextBox1.Location = New System.Drawing.Point(8, 8)
        Me.Day_Rent_DueTextBox1.Visible = False
        Me.Day_Rent_DueTextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'cmbRentType
        '
        Me.cmbRentType.Name = "cmbRentType"
        Me.cmbRentType.Location = New System.Drawing.Point(604, 4)
        Me.cmbRentType.Size = New System.Drawing.Size(130, 22)
        Me.cmbRentType.Items.AddRange(New Object() {"Weekly", "Bi-Weekly", "Monthly", "Bi-Monthly", "Quarterly", "Semi-Annually", "Annually", "Other"})
        '
        'Date_Next_DueDateTimePicker1
        '
        Me.Date_Next_DueDateTimePicker1.Name = "Date_Next_DueDateTimePicker1"
        Me.Date_Next_DueDateTimePicker1.Location = New System.Drawing.Point(350, 4)
        Me.Date_Next_DueDateTimePicker1.Size = New System.Drawing.Size(150, 22)
        Me.Date_Next_DueDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TenantBindingSource, "Date_Next_Due", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'Late_Fee_ChargeTextBox
        '
        Me.Late_Fee_ChargeTextBox.Name = "Late_Fee_ChargeTextBox"
        Me.Late_Fee_ChargeTextBox.Location = New System.Drawing.Point(96, 32)
        Me.Late_Fee_ChargeTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Late_Fee_ChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Late_Fee_Charge", True))
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Location = New System.Drawing.Point(350, 32)
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'Rent_ChargeTextBox
        '
        Me.Rent_ChargeTextBox.Name = "Rent_ChargeTextBox"
        Me.Rent_ChargeTextBox.Location = New System.Drawing.Point(96, 4)
        Me.Rent_ChargeTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Rent_ChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Rent_Charge", True))
        '
        'ComboBox5
        '
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Location = New System.Drawing.Point(350, 4)
        Me.ComboBox5.Size = New System.Drawing.Size(150, 22)
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(4, 4)
        Me.Label22.Size = New System.Drawing.Size(88, 22)
        Me.Label22.Text = "Rent:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbRent
        '
        Me.cmbRent.Name = "cmbRent"
        Me.cmbRent.Location = New System.Drawing.Point(96, 4)
        Me.cmbRent.Size = New System.Drawing.Size(150, 22)
        Me.cmbRent.Items.AddRange(New Object() {"Month-to-Month", "Lease"})
        '
        'Label60
        '
        Me.Label60.Name = "Label60"
        Me.Label60.Location = New System.Drawing.Point(512, 28)
        Me.Label60.Size = New System.Drawing.Size(240, 22)
        Me.Label60.Text = "Month to month: no lease is signed."
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Name = "Label72"
        Me.Label72.Location = New System.Drawing.Point(4, 28)
        Me.Label72.Size = New System.Drawing.Size(88, 22)
        Me.Label72.Text = "Move-in date:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.DateTimePicker9.Location = New System.Drawing.Point(350, 28)
        Me.DateTimePicker9.Size = New System.Drawing.Size(150, 22)
        '
        'MoveInDateTimePicker
        '
        Me.MoveInDateTimePicker.Name = "MoveInDateTimePicker"
        Me.MoveInDateTimePicker.Location = New System.Drawing.Point(96, 28)
        Me.MoveInDateTimePicker.Size = New System.Drawing.Size(150, 22)
        '
        'UsrAcct4
        '
        Me.UsrAcct4.Name = "UsrAcct4"
        Me.UsrAcct4.Location = New System.Drawing.Point(350, 216)
        Me.UsrAcct4.Size = New System.Drawing.Size(230, 22)
        Me.SplitContainer2.Panel1.AutoScroll = True
        '
        'pnlLease
        '
        Me.pnlLease.Name = "pnlLease"
        Me.pnlLease.Visible = False
        Me.pnlLease.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLease.Location = New System.Drawing.Point(0, 0)
        Me.pnlLease.Size = New System.Drawing.Size(543, 289)
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.btnCancelLease, Me.ToolStripSeparator10, Me.btnNewTickler})
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "New Lease"
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCancelLease.Name = "btnCancelLease"
        Me.btnCancelLease.Text = "Cancel Lease"
        Me.btnCancelLease.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.btnNewTickler.Name = "btnNewTickler"
        Me.btnNewTickler.Text = "New Tickler"
        Me.btnNewTickler.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Size = New System.Drawing.Size(543, 25)
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(8, 33)
        Me.Button2.Size = New System.Drawing.Size(100, 22)
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Location = New System.Drawing.Point(114, 33)
        Me.Label49.Size = New System.Drawing.Size(120, 22)
        Me.Label49.Text = ""
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(240, 33)
        Me.Button1.Size = New System.Drawing.Size(100, 22)
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Location = New System.Drawing.Point(346, 33)
        Me.btnFind.Size = New System.Drawing.Size(100, 22)
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'cmbtype
        '
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Location = New System.Drawing.Point(8, 59)
        Me.cmbtype.Size = New System.Drawing.Size(160, 22)
        '
        'Label50
        '
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(174, 59)
        Me.Label50.Size = New System.Drawing.Size(120, 22)
        Me.Label50.Text = ""
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.Location = New System.Drawing.Point(300, 59)
        Me.MaskedTextBox14.Size = New System.Drawing.Size(120, 22)
        '
        'Lease_Adj_DateDateTimePicker
        '
        Me.Lease_Adj_DateDateTimePicker.Name = "Lease_Adj_DateDateTimePicker"
        Me.Lease_Adj_DateDateTimePicker.Location = New System.Drawing.Point(8, 85)
        Me.Lease_Adj_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'Label48
        '
        Me.Label48.Name = "Label48"
        Me.Label48.Location = New System.Drawing.Point(154, 85)
        Me.Label48.Size = New System.Drawing.Size(120, 22)
        Me.Label48.Text = "Lease Expir Date:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lease_Expir_DateDateTimePicker
        '
        Me.Lease_Expir_DateDateTimePicker.Name = "Lease_Expir_DateDateTimePicker"
        Me.Lease_Expir_DateDateTimePicker.Location = New System.Drawing.Point(280, 85)
        Me.Lease_Expir_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        Me.Lease_Expir_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LeasesBindingSource, "Lease_Expir_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        '
        'AttachmentTextBox
        '
        Me.AttachmentTextBox.Name = "AttachmentTextBox"
        Me.AttachmentTextBox.Location = New System.Drawing.Point(8, 111)
        Me.AttachmentTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AttachmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Attachment", True))
        '
        'Lease_Comm_DateDateTimePicker
        '
        Me.Lease_Comm_DateDateTimePicker.Name = "Lease_Comm_DateDateTimePicker"
        Me.Lease_Comm_DateDateTimePicker.Location = New System.Drawing.Point(174, 111)
        Me.Lease_Comm_DateDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'Lease_NameTextBox
        '
        Me.Lease_NameTextBox.Name = "Lease_NameTextBox"
        Me.Lease_NameTextBox.Location = New System.Drawing.Point(320, 111)
        Me.Lease_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Lease_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Lease_Name", True))
        '
        'cmbLeaseType
        '
        Me.cmbLeaseType.Name = "cmbLeaseType"
        Me.cmbLeaseType.Location = New System.Drawing.Point(8, 137)
        Me.cmbLeaseType.Size = New System.Drawing.Size(160, 22)
        '
        'Day_Rent_DueTextBox
        '
        Me.Day_Rent_DueTextBox.Name = "Day_Rent_DueTextBox"
        Me.Day_Rent_DueTextBox.Location = New System.Drawing.Point(174, 137)
        Me.Day_Rent_DueTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Location = New System.Drawing.Point(340, 137)
        Me.Button19.Size = New System.Drawing.Size(100, 22)
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Location = New System.Drawing.Point(8, 163)
        Me.TextBox26.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Location = New System.Drawing.Point(174, 163)
        Me.TextBox10.Size = New System.Drawing.Size(160, 22)
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Location = New System.Drawing.Point(340, 163)
        Me.DateTimePicker8.Size = New System.Drawing.Size(140, 22)
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Location = New System.Drawing.Point(8, 189)
        Me.TextBox41.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Location = New System.Drawing.Point(174, 189)
        Me.TextBox46.Size = New System.Drawing.Size(160, 22)
        '
        'cmbPmtLease
        '
        Me.cmbPmtLease.Name = "cmbPmtLease"
        Me.cmbPmtLease.Location = New System.Drawing.Point(340, 189)
        Me.cmbPmtLease.Size = New System.Drawing.Size(160, 22)
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Location = New System.Drawing.Point(8, 215)
        Me.DateTimePicker4.Size = New System.Drawing.Size(140, 22)
        '
        'VerbiageTextBox
        '
        Me.VerbiageTextBox.Name = "VerbiageTextBox"
        Me.VerbiageTextBox.Location = New System.Drawing.Point(4, 247)
        Me.VerbiageTextBox.Size = New System.Drawing.Size(535, 44)
        Me.VerbiageTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VerbiageTextBox.Multiline = True
        Me.VerbiageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VerbiageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Verbiage", True))
        '
        'TermsTextBox
        '
        Me.TermsTextBox.Name = "TermsTextBox"
        Me.TermsTextBox.Location = New System.Drawing.Point(4, 295)
        Me.TermsTextBox.Size = New System.Drawing.Size(535, 44)
        Me.TermsTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TermsTextBox.Multiline = True
        Me.TermsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TermsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LeasesBindingSource, "Terms", True))
        '
        'TenantDataGridView
        '
        Me.TenantDataGridView.Name = "TenantDataGridView"
        Me.TenantDataGridView.Location = New System.Drawing.Point(4, 343)
        Me.TenantDataGridView.Size = New System.Drawing.Size(535, 120)
        Me.TenantDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TenantDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn105})
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "DisplayName"
        Me.DataGridViewTextBoxColumn105.HeaderText = "Display Name"
        Me.TenantDataGridView.AutoGenerateColumns = False
        Me.TenantDataGridView.DataSource = Me.TenantBindingSource
        Me.TenantDataGridView.AllowUserToAddRows = False
        '
        'pnlNewLease
        '
        Me.pnlNewLease.Name = "pnlNewLease"
        Me.pnlNewLease.Visible = False
        Me.pnlNewLease.Location = New System.Drawing.Point(240, 40)
        Me.pnlNewLease.Size = New System.Drawing.Size(440, 220)
        Me.pnlNewLease.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'cmbNewLease
        '
        Me.cmbNewLease.Name = "cmbNewLease"
        Me.cmbNewLease.Location = New System.Drawing.Point(8, 8)
        Me.cmbNewLease.Size = New System.Drawing.Size(160, 22)
        '
        'btnLeaseCancel
        '
        Me.btnLeaseCancel.Name = "btnLeaseCancel"
        Me.btnLeaseCancel.Location = New System.Drawing.Point(174, 8)
        Me.btnLeaseCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnLeaseCancel.Text = "Cancel"
        Me.btnLeaseCancel.UseVisualStyleBackColor = True
        '
        'btnLeaseOK
        '
        Me.btnLeaseOK.Name = "btnLeaseOK"
        Me.btnLeaseOK.Location = New System.Drawing.Point(280, 8)
        Me.btnLeaseOK.Size = New System.Drawing.Size(100, 22)
        Me.btnLeaseOK.Text = "OK"
        Me.btnLeaseOK.UseVisualStyleBackColor = True
        '
        'ComboBox11
        '
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Location = New System.Drawing.Point(8, 34)
        Me.ComboBox11.Size = New System.Drawing.Size(160, 22)
        '
        'Button15
        '
        Me.Button15.Name = "Button15"
        Me.Button15.Location = New System.Drawing.Point(174, 34)
        Me.Button15.Size = New System.Drawing.Size(100, 22)
        Me.Button15.Text = "Cancel"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'btnChooseLeaseOK
        '
        Me.btnChooseLeaseOK.Name = "btnChooseLeaseOK"
        Me.btnChooseLeaseOK.Location = New System.Drawing.Point(280, 34)
        Me.btnChooseLeaseOK.Size = New System.Drawing.Size(100, 22)
        Me.btnChooseLeaseOK.Text = "OK"
        Me.btnChooseLeaseOK.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(8, 60)
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.Text = ""
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeasesDataGridView
        '
        Me.LeasesDataGridView.Name = "LeasesDataGridView"
        Me.LeasesDataGridView.Location = New System.Drawing.Point(4, 92)
        Me.LeasesDataGridView.Size = New System.Drawing.Size(432, 120)
        Me.LeasesDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LeasesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Lease_Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Lease Name"
        Me.LeasesDataGridView.AutoGenerateColumns = False
        Me.LeasesDataGridView.DataSource = Me.LeasesBindingSource
        Me.LeasesDataGridView.AllowUserToAddRows = False
        '
        'DataGridView3
        '
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Location = New System.Drawing.Point(4, 216)
        Me.DataGridView3.Size = New System.Drawing.Size(432, 120)
        Me.DataGridView3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Lease_Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Lease Name"
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.DataSource = Me.NewLeaseBindingSource
        Me.DataGridView3.AllowUserToAddRows = False
        '
        'wpFees
        '
        Me.wpFees.Name = "wpFees"
        Me.wpFees.Location = New System.Drawing.Point(0, 56)
        Me.wpFees.Size = New System.Drawing.Size(777, 464)
        Me.wpFees.HasCancelButton = True
        Me.wpFees.HasFinishButton = False
        Me.wpFees.HasNextButton = True
        Me.wpFees.HasPreviousButton = True
        Me.wpFees.HeaderCaption = "Fees"
        Me.wpFees.SubHeaderCaption = "Charges due at move-in"
        Me.wpFees.PageStyle = GNWizardFrameWork.PageStyle.Normal
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 430)
        Me.Panel2.Size = New System.Drawing.Size(777, 34)
        '
        'AutoChargeCheckBox
        '
        Me.AutoChargeCheckBox.Name = "AutoChargeCheckBox"
        Me.AutoChargeCheckBox.Location = New System.Drawing.Point(8, 8)
        Me.AutoChargeCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.AutoChargeCheckBox.Text = "Charge automatically"
        '
        'Label52
        '
        Me.Label52.Name = "Label52"
        Me.Label52.Location = New System.Drawing.Point(184, 8)
        Me.Label52.Visible = False
        Me.Label52.Size = New System.Drawing.Size(120, 22)
        Me.Label52.Text = ""
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox2
        '
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(310, 8)
        Me.ComboBox2.Visible = False
        Me.ComboBox2.Size = New System.Drawing.Size(160, 22)
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Location = New System.Drawing.Point(604, 8)
        Me.NumericUpDown2.Size = New System.Drawing.Size(60, 22)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(84, 8)
        Me.Label25.Visible = False
        Me.Label25.Size = New System.Drawing.Size(120, 22)
        Me.Label25.Text = "Rent due day:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Location = New System.Drawing.Point(210, 8)
        Me.NumericUpDown3.Visible = False
        Me.NumericUpDown3.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Location = New System.Drawing.Point(286, 8)
        Me.TextBox15.Visible = False
        Me.TextBox15.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Location = New System.Drawing.Point(452, 8)
        Me.TextBox14.Visible = False
        Me.TextBox14.Size = New System.Drawing.Size(160, 22)
        '
        'txtOneTime
        '
        Me.txtOneTime.Name = "txtOneTime"
        Me.txtOneTime.Location = New System.Drawing.Point(604, 112)
        Me.txtOneTime.Size = New System.Drawing.Size(110, 22)
        '
        'btnOneTime
        '
        Me.btnOneTime.Name = "btnOneTime"
        Me.btnOneTime.Location = New System.Drawing.Point(258, 112)
        Me.btnOneTime.Size = New System.Drawing.Size(150, 22)
        Me.btnOneTime.Text = "One-Time Charges..."
        Me.btnOneTime.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Name = "Label69"
        Me.Label69.Location = New System.Drawing.Point(258, 8)
        Me.Label69.Size = New System.Drawing.Size(88, 22)
        Me.Label69.Text = "Daily rate:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDailyrate
        '
        Me.lblDailyrate.Name = "lblDailyrate"
        Me.lblDailyrate.Location = New System.Drawing.Point(350, 8)
        Me.lblDailyrate.Size = New System.Drawing.Size(110, 22)
        '
        'lblDepWarning
        '
        Me.lblDepWarning.Name = "lblDepWarning"
        Me.lblDepWarning.Location = New System.Drawing.Point(258, 250)
        Me.lblDepWarning.Size = New System.Drawing.Size(400, 22)
        Me.lblDepWarning.Text = ""
        Me.lblDepWarning.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Name = "Label80"
        Me.Label80.Location = New System.Drawing.Point(4, 138)
        Me.Label80.Size = New System.Drawing.Size(88, 22)
        Me.Label80.Text = "Tax rate (%):"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudTaxes
        '
        Me.nudTaxes.Name = "nudTaxes"
        Me.nudTaxes.Location = New System.Drawing.Point(96, 138)
        Me.nudTaxes.Size = New System.Drawing.Size(60, 22)
        Me.nudTaxes.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'lblPercent
        '
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Location = New System.Drawing.Point(160, 138)
        Me.lblPercent.Size = New System.Drawing.Size(30, 22)
        Me.lblPercent.Text = "%"
        Me.lblPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Name = "Label65"
        Me.Label65.Location = New System.Drawing.Point(258, 138)
        Me.Label65.Size = New System.Drawing.Size(88, 22)
        Me.Label65.Text = "Tax:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Location = New System.Drawing.Point(350, 138)
        Me.TextBox42.Size = New System.Drawing.Size(110, 22)
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(4, 86)
        Me.Label33.Size = New System.Drawing.Size(88, 22)
        Me.Label33.Text = "Application fee:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Location = New System.Drawing.Point(96, 86)
        Me.TextBox21.Size = New System.Drawing.Size(110, 22)
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Location = New System.Drawing.Point(350, 86)
        Me.UsrAcct1.Size = New System.Drawing.Size(230, 22)
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.Location = New System.Drawing.Point(4, 164)
        Me.Label31.Size = New System.Drawing.Size(88, 22)
        Me.Label31.Text = "Security dep.:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Location = New System.Drawing.Point(96, 164)
        Me.TextBox20.Size = New System.Drawing.Size(110, 22)
        '
        'Label30
        '
        Me.Label30.Name = "Label30"
        Me.Label30.Location = New System.Drawing.Point(4, 190)
        Me.Label30.Size = New System.Drawing.Size(88, 22)
        Me.Label30.Text = "Last month:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Location = New System.Drawing.Point(96, 190)
        Me.TextBox19.Size = New System.Drawing.Size(110, 22)
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.Location = New System.Drawing.Point(4, 216)
        Me.Label28.Size = New System.Drawing.Size(88, 22)
        Me.Label28.Text = "Pet/cleaning:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Location = New System.Drawing.Point(96, 216)
        Me.TextBox17.Size = New System.Drawing.Size(110, 22)
        '
        'Label29
        '
        Me.Label29.Name = "Label29"
        Me.Label29.Location = New System.Drawing.Point(4, 112)
        Me.Label29.Size = New System.Drawing.Size(88, 22)
        Me.Label29.Text = "Other fees:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Location = New System.Drawing.Point(96, 112)
        Me.TextBox18.Size = New System.Drawing.Size(110, 22)
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.Location = New System.Drawing.Point(4, 8)
        Me.Label27.Size = New System.Drawing.Size(88, 22)
        Me.Label27.Text = "Monthly rent:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Location = New System.Drawing.Point(96, 8)
        Me.TextBox16.Size = New System.Drawing.Size(110, 22)
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.Location = New System.Drawing.Point(4, 34)
        Me.Label26.Size = New System.Drawing.Size(88, 22)
        Me.Label26.Text = "Prorated rent:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProratedRent
        '
        Me.txtProratedRent.Name = "txtProratedRent"
        Me.txtProratedRent.Location = New System.Drawing.Point(96, 34)
        Me.txtProratedRent.Size = New System.Drawing.Size(110, 22)
        '
        'ckRounding
        '
        Me.ckRounding.Name = "ckRounding"
        Me.ckRounding.Location = New System.Drawing.Point(258, 34)
        Me.ckRounding.Size = New System.Drawing.Size(180, 22)
        Me.ckRounding.Text = "Round to whole dollars"
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(8, 190)
        Me.Label24.Visible = False
        Me.Label24.Size = New System.Drawing.Size(120, 22)
        Me.Label24.Text = ""
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnRecalc
        '
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Location = New System.Drawing.Point(512, 34)
        Me.btnRecalc.Size = New System.Drawing.Size(120, 22)
        Me.btnRecalc.Text = "Recalculate"
        Me.btnRecalc.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(4, 60)
        Me.Label23.Size = New System.Drawing.Size(88, 22)
        Me.Label23.Text = "Days to due:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDaystoDue
        '
        Me.TxtDaystoDue.Name = "TxtDaystoDue"
        Me.TxtDaystoDue.Location = New System.Drawing.Point(96, 60)
        Me.TxtDaystoDue.Size = New System.Drawing.Size(60, 22)
        '
        'UsrAcct3
        '
        Me.UsrAcct3.Name = "UsrAcct3"
        Me.UsrAcct3.Location = New System.Drawing.Point(350, 190)
        Me.UsrAcct3.Size = New System.Drawing.Size(230, 22)
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.Location = New System.Drawing.Point(350, 164)
        Me.UsrAcct2.Size = New System.Drawing.Size(230, 22)
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(244, 216)
        Me.ComboBox1.Visible = False
        Me.ComboBox1.Size = New System.Drawing.Size(160, 22)
        '
        'ComboBox7
        '
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Location = New System.Drawing.Point(410, 216)
        Me.ComboBox7.Visible = False
        Me.ComboBox7.Size = New System.Drawing.Size(160, 22)
        '
        'ComboBox10
        '
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Location = New System.Drawing.Point(576, 216)
        Me.ComboBox10.Visible = False
        Me.ComboBox10.Size = New System.Drawing.Size(160, 22)
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        Me.Button13.Location = New System.Drawing.Point(8, 242)
        Me.Button13.Visible = False
        Me.Button13.Size = New System.Drawing.Size(100, 22)
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Name = "Button14"
        Me.Button14.Location = New System.Drawing.Point(114, 242)
        Me.Button14.Visible = False
        Me.Button14.Size = New System.Drawing.Size(100, 22)
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.Location = New System.Drawing.Point(4, 250)
        Me.Label38.Size = New System.Drawing.Size(88, 22)
        Me.Label38.Text = "Total due:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Location = New System.Drawing.Point(96, 250)
        Me.TextBox22.Size = New System.Drawing.Size(110, 22)
        '
        'DataGridView2
        '
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Location = New System.Drawing.Point(4, 274)
        Me.DataGridView2.Visible = False
        Me.DataGridView2.Size = New System.Drawing.Size(769, 156)
        Me.DataGridView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridView2.AllowUserToAddRows = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Size = New System.Drawing.Size(777, 464)
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 8
        Me.LineShape4.X2 = 761
        Me.LineShape4.Y1 = 458
        Me.LineShape4.Y2 = 458
        '
        'wpReceipt
        '
        Me.wpReceipt.Name = "wpReceipt"
        Me.wpReceipt.Location = New System.Drawing.Point(0, 56)
        Me.wpReceipt.Size = New System.Drawing.Size(777, 464)
        Me.wpReceipt.HasCancelButton = True
        Me.wpReceipt.HasFinishButton = True
        Me.wpReceipt.HasNextButton = False
        Me.wpReceipt.HasPreviousButton = True
        Me.wpReceipt.HeaderCaption = "Receipt"
        Me.wpReceipt.SubHeaderCaption = "Receive the move-in payment"
        Me.wpReceipt.PageStyle = GNWizardFrameWork.PageStyle.Normal
        '
        'gbOutOfBalance
        '
        Me.gbOutOfBalance.Name = "gbOutOfBalance"
        Me.gbOutOfBalance.Location = New System.Drawing.Point(480, 4)
        Me.gbOutOfBalance.Size = New System.Drawing.Size(290, 110)
        Me.gbOutOfBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'lblNot
        '
        Me.lblNot.Name = "lblNot"
        Me.lblNot.Location = New System.Drawing.Point(4, 4)
        Me.lblNot.Size = New System.Drawing.Size(270, 22)
        Me.lblNot.Text = "Out of balance"
        Me.lblNot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBalance
        '
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Location = New System.Drawing.Point(4, 30)
        Me.lblBalance.Size = New System.Drawing.Size(120, 22)
        Me.lblBalance.Text = "Difference:"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'difference
        '
        Me.difference.Name = "difference"
        Me.difference.Location = New System.Drawing.Point(130, 30)
        Me.difference.Size = New System.Drawing.Size(120, 22)
        '
        'Label66
        '
        Me.Label66.Name = "Label66"
        Me.Label66.Location = New System.Drawing.Point(4, 56)
        Me.Label66.Size = New System.Drawing.Size(126, 22)
        Me.Label66.Text = "Amount received:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Name = "Label67"
        Me.Label67.Location = New System.Drawing.Point(4, 56)
        Me.Label67.Size = New System.Drawing.Size(120, 22)
        Me.Label67.Text = "Amount spread:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'amtspread
        '
        Me.amtspread.Name = "amtspread"
        Me.amtspread.Location = New System.Drawing.Point(130, 56)
        Me.amtspread.Size = New System.Drawing.Size(120, 22)
        '
        'amtrcvd
        '
        Me.amtrcvd.Name = "amtrcvd"
        Me.amtrcvd.Location = New System.Drawing.Point(8, 164)
        Me.amtrcvd.Visible = False
        Me.amtrcvd.Size = New System.Drawing.Size(160, 22)
        '
        'Label68
        '
        Me.Label68.Name = "Label68"
        Me.Label68.Location = New System.Drawing.Point(4, 166)
        Me.Label68.Size = New System.Drawing.Size(160, 22)
        Me.Label68.Text = "Taxes:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gbOutOfBalance.AutoScroll = True
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Size = New System.Drawing.Size(280, 120)
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 8
        Me.LineShape1.X2 = 264
        Me.LineShape1.Y1 = 114
        Me.LineShape1.Y2 = 114
        '
        'Panel5
        '
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Location = New System.Drawing.Point(4, 4)
        Me.Panel5.Size = New System.Drawing.Size(470, 222)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnReceipt
        '
        Me.btnReceipt.Name = "btnReceipt"
        Me.btnReceipt.Location = New System.Drawing.Point(134, 8)
        Me.btnReceipt.Size = New System.Drawing.Size(120, 24)
        Me.btnReceipt.Text = "Print Receipt"
        Me.btnReceipt.UseVisualStyleBackColor = True
        '
        'apprcvd
        '
        Me.apprcvd.Name = "apprcvd"
        Me.apprcvd.Location = New System.Drawing.Point(300, 46)
        Me.apprcvd.Size = New System.Drawing.Size(120, 22)
        '
        'cleaningrcvd
        '
        Me.cleaningrcvd.Name = "cleaningrcvd"
        Me.cleaningrcvd.Location = New System.Drawing.Point(300, 142)
        Me.cleaningrcvd.Size = New System.Drawing.Size(120, 22)
        '
        'secRcvd
        '
        Me.secRcvd.Name = "secRcvd"
        Me.secRcvd.Location = New System.Drawing.Point(300, 94)
        Me.secRcvd.Size = New System.Drawing.Size(120, 22)
        '
        'lastmoRcvd
        '
        Me.lastmoRcvd.Name = "lastmoRcvd"
        Me.lastmoRcvd.Location = New System.Drawing.Point(300, 118)
        Me.lastmoRcvd.Size = New System.Drawing.Size(120, 22)
        '
        'ttlrcvd
        '
        Me.ttlrcvd.Name = "ttlrcvd"
        Me.ttlrcvd.Location = New System.Drawing.Point(300, 190)
        Me.ttlrcvd.Size = New System.Drawing.Size(120, 22)
        '
        'rentrcvd
        '
        Me.rentrcvd.Name = "rentrcvd"
        Me.rentrcvd.Location = New System.Drawing.Point(300, 22)
        Me.rentrcvd.Size = New System.Drawing.Size(120, 22)
        '
        'feesrcvd
        '
        Me.feesrcvd.Name = "feesrcvd"
        Me.feesrcvd.Location = New System.Drawing.Point(300, 70)
        Me.feesrcvd.Size = New System.Drawing.Size(120, 22)
        '
        'Label57
        '
        Me.Label57.Name = "Label57"
        Me.Label57.Location = New System.Drawing.Point(4, 22)
        Me.Label57.Size = New System.Drawing.Size(160, 22)
        Me.Label57.Text = "Rent:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Location = New System.Drawing.Point(170, 142)
        Me.TextBox23.Size = New System.Drawing.Size(120, 22)
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Location = New System.Drawing.Point(4, 46)
        Me.Label58.Size = New System.Drawing.Size(160, 22)
        Me.Label58.Text = "Application fee:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Location = New System.Drawing.Point(170, 22)
        Me.TextBox27.Size = New System.Drawing.Size(120, 22)
        '
        'Label59
        '
        Me.Label59.Name = "Label59"
        Me.Label59.Location = New System.Drawing.Point(4, 70)
        Me.Label59.Size = New System.Drawing.Size(160, 22)
        Me.Label59.Text = "Other fees:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Location = New System.Drawing.Point(170, 46)
        Me.TextBox28.Size = New System.Drawing.Size(120, 22)
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Location = New System.Drawing.Point(170, 70)
        Me.TextBox29.Size = New System.Drawing.Size(120, 22)
        '
        'Label61
        '
        Me.Label61.Name = "Label61"
        Me.Label61.Location = New System.Drawing.Point(4, 94)
        Me.Label61.Size = New System.Drawing.Size(160, 22)
        Me.Label61.Text = "Security deposit:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Location = New System.Drawing.Point(170, 94)
        Me.TextBox30.Size = New System.Drawing.Size(120, 22)
        '
        'Label62
        '
        Me.Label62.Name = "Label62"
        Me.Label62.Location = New System.Drawing.Point(4, 118)
        Me.Label62.Size = New System.Drawing.Size(160, 22)
        Me.Label62.Text = "Last month's deposit:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Location = New System.Drawing.Point(170, 118)
        Me.TextBox32.Size = New System.Drawing.Size(120, 22)
        '
        'Label63
        '
        Me.Label63.Name = "Label63"
        Me.Label63.Location = New System.Drawing.Point(4, 142)
        Me.Label63.Size = New System.Drawing.Size(160, 22)
        Me.Label63.Text = "Cleaning/pet deposit:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'taxesrcvd
        '
        Me.taxesrcvd.Name = "taxesrcvd"
        Me.taxesrcvd.Location = New System.Drawing.Point(300, 166)
        Me.taxesrcvd.Size = New System.Drawing.Size(120, 22)
        Me.Panel5.AutoScroll = True
        '
        'Panel6
        '
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Location = New System.Drawing.Point(4, 230)
        Me.Panel6.Size = New System.Drawing.Size(470, 120)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'ckPost
        '
        Me.ckPost.Name = "ckPost"
        Me.ckPost.Location = New System.Drawing.Point(8, 4)
        Me.ckPost.Size = New System.Drawing.Size(200, 22)
        Me.ckPost.Text = "Post the receipt"
        '
        'chkTax
        '
        Me.chkTax.Name = "chkTax"
        Me.chkTax.Location = New System.Drawing.Point(184, 8)
        Me.chkTax.Visible = False
        Me.chkTax.Size = New System.Drawing.Size(170, 22)
        Me.chkTax.Text = "Tax"
        '
        'lblTtl
        '
        Me.lblTtl.Name = "lblTtl"
        Me.lblTtl.Location = New System.Drawing.Point(4, 190)
        Me.lblTtl.Size = New System.Drawing.Size(160, 22)
        Me.lblTtl.Text = "Total:"
        Me.lblTtl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ttlDuetxt
        '
        Me.ttlDuetxt.Name = "ttlDuetxt"
        Me.ttlDuetxt.Location = New System.Drawing.Point(170, 190)
        Me.ttlDuetxt.Size = New System.Drawing.Size(120, 22)
        '
        'lblPmtType
        '
        Me.lblPmtType.Name = "lblPmtType"
        Me.lblPmtType.Location = New System.Drawing.Point(4, 30)
        Me.lblPmtType.Size = New System.Drawing.Size(126, 22)
        Me.lblPmtType.Text = "Payment type:"
        Me.lblPmtType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPmtType
        '
        Me.cmbPmtType.Name = "cmbPmtType"
        Me.cmbPmtType.Location = New System.Drawing.Point(134, 30)
        Me.cmbPmtType.Size = New System.Drawing.Size(120, 22)
        Me.cmbPmtType.Items.AddRange(New Object() {"Cash", "Check", "Money Order", "Credit Card", "Electronic Transfer", "Other"})
        '
        'Check_NbrTextBox
        '
        Me.Check_NbrTextBox.Name = "Check_NbrTextBox"
        Me.Check_NbrTextBox.Location = New System.Drawing.Point(260, 30)
        Me.Check_NbrTextBox.Size = New System.Drawing.Size(120, 22)
        '
        'Check_AmtTextBox
        '
        Me.Check_AmtTextBox.Name = "Check_AmtTextBox"
        Me.Check_AmtTextBox.Location = New System.Drawing.Point(134, 56)
        Me.Check_AmtTextBox.Size = New System.Drawing.Size(120, 22)
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Location = New System.Drawing.Point(4, 84)
        Me.NoteTextBox.Size = New System.Drawing.Size(460, 30)
        Me.NoteTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Size = New System.Drawing.Size(470, 120)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 8
        Me.LineShape2.X2 = 454
        Me.LineShape2.Y1 = 114
        Me.LineShape2.Y2 = 114
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Size = New System.Drawing.Size(470, 120)
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 8
        Me.LineShape3.X2 = 454
        Me.LineShape3.Y1 = 114
        Me.LineShape3.Y2 = 114
        '
        'Panel4
        '
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Location = New System.Drawing.Point(480, 118)
        Me.Panel4.Size = New System.Drawing.Size(290, 232)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnReceive
        '
        Me.btnReceive.Name = "btnReceive"
        Me.btnReceive.Location = New System.Drawing.Point(8, 8)
        Me.btnReceive.Size = New System.Drawing.Size(120, 24)
        Me.btnReceive.Text = "Receive"
        Me.btnReceive.UseVisualStyleBackColor = True
        '
        'UsrAcct6
        '
        Me.UsrAcct6.Name = "UsrAcct6"
        Me.UsrAcct6.Location = New System.Drawing.Point(8, 64)
        Me.UsrAcct6.Size = New System.Drawing.Size(250, 22)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 60)
        Me.ProgressBar1.Visible = False
        Me.ProgressBar1.Size = New System.Drawing.Size(200, 22)
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Location = New System.Drawing.Point(8, 96)
        Me.lblStatus.Size = New System.Drawing.Size(270, 22)
        Me.lblStatus.Text = ""
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.Location = New System.Drawing.Point(8, 40)
        Me.Label37.Size = New System.Drawing.Size(120, 22)
        Me.Label37.Text = "Cash account:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct8
        '
        Me.UsrAcct8.Name = "UsrAcct8"
        Me.UsrAcct8.Location = New System.Drawing.Point(8, 112)
        Me.UsrAcct8.Visible = False
        Me.UsrAcct8.Size = New System.Drawing.Size(230, 22)
        '
        'UsrAcct7
        '
        Me.UsrAcct7.Name = "UsrAcct7"
        Me.UsrAcct7.Location = New System.Drawing.Point(8, 138)
        Me.UsrAcct7.Visible = False
        Me.UsrAcct7.Size = New System.Drawing.Size(230, 22)
        '
        'UsrAcct5
        '
        Me.UsrAcct5.Name = "UsrAcct5"
        Me.UsrAcct5.Location = New System.Drawing.Point(8, 164)
        Me.UsrAcct5.Visible = False
        Me.UsrAcct5.Size = New System.Drawing.Size(230, 22)
        Me.Panel4.AutoScroll = True
        '
        'dgOneTimePaid
        '
        Me.dgOneTimePaid.Name = "dgOneTimePaid"
        Me.dgOneTimePaid.Location = New System.Drawing.Point(4, 354)
        Me.dgOneTimePaid.Size = New System.Drawing.Size(766, 106)
        Me.dgOneTimePaid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description1, Me.Amount1, Me.Received, Me.Account1, Me.ID})
        Me.Description1.Name = "Description1"
        Me.Description1.HeaderText = "Description1"
        Me.Amount1.Name = "Amount1"
        Me.Amount1.HeaderText = "Amount1"
        Me.Received.Name = "Received"
        Me.Received.HeaderText = "Received"
        Me.Account1.Name = "Account1"
        Me.Account1.HeaderText = "Account1"
        Me.ID.Name = "ID"
        Me.ID.HeaderText = "ID"
        Me.dgOneTimePaid.AllowUserToAddRows = False
        '
        'pnlOneTime
        '
        Me.pnlOneTime.Name = "pnlOneTime"
        Me.pnlOneTime.Visible = False
        Me.pnlOneTime.Location = New System.Drawing.Point(180, 120)
        Me.pnlOneTime.Size = New System.Drawing.Size(420, 236)
        Me.pnlOneTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorDeleteItem})
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Size = New System.Drawing.Size(420, 25)
        '
        'txtDesc
        '
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Location = New System.Drawing.Point(96, 146)
        Me.txtDesc.Size = New System.Drawing.Size(150, 22)
        '
        'UsrAcct9
        '
        Me.UsrAcct9.Name = "UsrAcct9"
        Me.UsrAcct9.Location = New System.Drawing.Point(96, 172)
        Me.UsrAcct9.Size = New System.Drawing.Size(250, 22)
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Location = New System.Drawing.Point(202, 204)
        Me.Button7.Size = New System.Drawing.Size(100, 24)
        Me.Button7.Text = "Close"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Location = New System.Drawing.Point(96, 204)
        Me.Button6.Size = New System.Drawing.Size(100, 24)
        Me.Button6.Text = "Add"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Name = "Label73"
        Me.Label73.Location = New System.Drawing.Point(4, 146)
        Me.Label73.Size = New System.Drawing.Size(88, 22)
        Me.Label73.Text = "Description:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Name = "Label76"
        Me.Label76.Location = New System.Drawing.Point(4, 172)
        Me.Label76.Size = New System.Drawing.Size(88, 22)
        Me.Label76.Text = "Account:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Name = "Label75"
        Me.Label75.Location = New System.Drawing.Point(250, 146)
        Me.Label75.Size = New System.Drawing.Size(58, 22)
        Me.Label75.Text = "Amount:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNewAmount
        '
        Me.txtNewAmount.Name = "txtNewAmount"
        Me.txtNewAmount.Location = New System.Drawing.Point(312, 146)
        Me.txtNewAmount.Size = New System.Drawing.Size(100, 22)
        '
        'Label77
        '
        Me.Label77.Name = "Label77"
        Me.Label77.Location = New System.Drawing.Point(8, 137)
        Me.Label77.Visible = False
        Me.Label77.Size = New System.Drawing.Size(120, 22)
        Me.Label77.Text = "One-time charges"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DGOneTime
        '
        Me.DGOneTime.Name = "DGOneTime"
        Me.DGOneTime.Location = New System.Drawing.Point(4, 28)
        Me.DGOneTime.Size = New System.Drawing.Size(410, 110)
        Me.DGOneTime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description, Me.Amount, Me.Account})
        Me.Description.Name = "Description"
        Me.Description.HeaderText = "Description"
        Me.Amount.Name = "Amount"
        Me.Amount.HeaderText = "Amount"
        Me.Account.Name = "Account"
        Me.Account.HeaderText = "Account"
        Me.DGOneTime.AllowUserToAddRows = False
        Me.WizardTemplate1.Controls.Add(Me.wpTenant)
        Me.WizardTemplate1.Pages.Add(Me.wpTenant)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.ComboBox3)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.MaskedTextBox1)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.TextBox6)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.DateTimePicker2)
        Me.Panel3.Controls.Add(Me.TextBox7)
        Me.Panel3.Controls.Add(Me.DateTimePicker3)
        Me.Panel3.Controls.Add(Me.TextBox8)
        Me.Panel3.Controls.Add(Me.ComboBox4)
        Me.Panel3.Controls.Add(Me.TextBox9)
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.wpTenant.Controls.Add(Me.Panel3)
        Me.wpTenant.Controls.Add(Me.Address2TextBox)
        Me.wpTenant.Controls.Add(Me.Label56)
        Me.wpTenant.Controls.Add(Me.Label44)
        Me.wpTenant.Controls.Add(Me.Label47)
        Me.wpTenant.Controls.Add(Me.TextBox2)
        Me.wpTenant.Controls.Add(Me.cmbStatus)
        Me.wpTenant.Controls.Add(Me.Label45)
        Me.wpTenant.Controls.Add(Me.comp)
        Me.wpTenant.Controls.Add(Me.Label46)
        Me.wpTenant.Controls.Add(Me.Business_NameTextBox)
        Me.wpTenant.Controls.Add(Me.Label43)
        Me.wpTenant.Controls.Add(Me.lblName)
        Me.wpTenant.Controls.Add(Me.MiddleInitial)
        Me.wpTenant.Controls.Add(Me.Label17)
        Me.wpTenant.Controls.Add(Me.TextBox4)
        Me.wpTenant.Controls.Add(Me.TextBox3)
        Me.wpTenant.Controls.Add(Me.FirstName)
        Me.wpTenant.Controls.Add(Me.displayname)
        Me.wpTenant.Controls.Add(Me.TextBox5)
        Me.wpTenant.Controls.Add(Me.LastName)
        Me.wpTenant.Controls.Add(Me.TextBox11)
        Me.wpTenant.Controls.Add(Me.TextBox36)
        Me.wpTenant.Controls.Add(Me.Employer_TitleTextBox)
        Me.wpTenant.Controls.Add(Me.Employer_NameTextBox)
        Me.wpTenant.Controls.Add(Me.UsrState3)
        Me.wpTenant.Controls.Add(Me.MaskedTextBox8)
        Me.wpTenant.Controls.Add(Me.Employer_CityTextBox)
        Me.wpTenant.Controls.Add(Me.MaskedTextBox7)
        Me.wpTenant.Controls.Add(Me.Employer_EmailTextBox)
        Me.wpTenant.Controls.Add(Me.Employer_AddrTextBox)
        Me.wpTenant.Controls.Add(Me.cmbTin)
        Me.wpTenant.Controls.Add(Me.Drivers_LicTextBox)
        Me.wpTenant.Controls.Add(Me.MaskedTextBox3)
        Me.wpTenant.Controls.Add(Me.EmailTextBox)
        Me.wpTenant.Controls.Add(Me.MskSSN)
        Me.wpTenant.Controls.Add(Me.MaskedTextBox2)
        Me.wpTenant.Controls.Add(Me.Label55)
        Me.wpTenant.Controls.Add(Me.cmbTenType)
        Me.wpTenant.Controls.Add(Me.UsrZip1)
        Me.wpTenant.Controls.Add(Me.CommentsTextBox)
        Me.wpTenant.Controls.Add(Me.Label34)
        Me.wpTenant.Controls.Add(Me.TextBox12)
        Me.wpTenant.Controls.Add(Me.Label35)
        Me.wpTenant.Controls.Add(Me.TextBox13)
        Me.wpTenant.Controls.Add(Me.CityTextBox)
        Me.wpTenant.Controls.Add(Me.MaskedTextBox4)
        Me.wpTenant.Controls.Add(Me.UsrState1)
        Me.wpTenant.Controls.Add(Me.AddressTextBox)
        Me.WizardTemplate1.Controls.Add(Me.wpUnit)
        Me.WizardTemplate1.Pages.Add(Me.wpUnit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.lblProperty)
        Me.Panel1.Controls.Add(Me.Unit_NbrTextBox)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.pnlRent.Controls.Add(Me.Day_Rent_DueTextBox1)
        Me.pnlRent.Controls.Add(Me.cmbRentType)
        Me.pnlRent.Controls.Add(Me.Date_Next_DueDateTimePicker1)
        Me.pnlRent.Controls.Add(Me.Late_Fee_ChargeTextBox)
        Me.pnlRent.Controls.Add(Me.NumericUpDown1)
        Me.pnlRent.Controls.Add(Me.Rent_ChargeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.pnlRent)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbRent)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label60)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label72)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MoveInDateTimePicker)
        Me.wpFees.Controls.Add(Me.UsrAcct4)
        Me.pnlLease.Controls.Add(Me.Button2)
        Me.pnlLease.Controls.Add(Me.Label49)
        Me.pnlLease.Controls.Add(Me.Button1)
        Me.pnlLease.Controls.Add(Me.btnFind)
        Me.pnlLease.Controls.Add(Me.cmbtype)
        Me.pnlLease.Controls.Add(Me.Label50)
        Me.pnlLease.Controls.Add(Me.MaskedTextBox14)
        Me.pnlLease.Controls.Add(Me.VerbiageTextBox)
        Me.pnlLease.Controls.Add(Me.Lease_Adj_DateDateTimePicker)
        Me.pnlLease.Controls.Add(Me.TermsTextBox)
        Me.pnlLease.Controls.Add(Me.Label48)
        Me.pnlLease.Controls.Add(Me.Lease_Expir_DateDateTimePicker)
        Me.pnlLease.Controls.Add(Me.AttachmentTextBox)
        Me.pnlLease.Controls.Add(Me.Lease_Comm_DateDateTimePicker)
        Me.pnlLease.Controls.Add(Me.Lease_NameTextBox)
        Me.pnlLease.Controls.Add(Me.cmbLeaseType)
        Me.pnlLease.Controls.Add(Me.Day_Rent_DueTextBox)
        Me.pnlLease.Controls.Add(Me.TenantDataGridView)
        Me.pnlLease.Controls.Add(Me.Button19)
        Me.pnlLease.Controls.Add(Me.TextBox26)
        Me.pnlLease.Controls.Add(Me.TextBox10)
        Me.pnlLease.Controls.Add(Me.DateTimePicker8)
        Me.pnlLease.Controls.Add(Me.TextBox41)
        Me.pnlLease.Controls.Add(Me.TextBox46)
        Me.pnlLease.Controls.Add(Me.cmbPmtLease)
        Me.pnlLease.Controls.Add(Me.DateTimePicker4)
        Me.pnlLease.Controls.Add(Me.ToolStrip3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.pnlLease)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.pnlNewLease.Controls.Add(Me.cmbNewLease)
        Me.pnlNewLease.Controls.Add(Me.btnLeaseCancel)
        Me.pnlNewLease.Controls.Add(Me.btnLeaseOK)
        Me.pnlNewLease.Controls.Add(Me.LeasesDataGridView)
        Me.pnlNewLease.Controls.Add(Me.ComboBox11)
        Me.pnlNewLease.Controls.Add(Me.Button15)
        Me.pnlNewLease.Controls.Add(Me.btnChooseLeaseOK)
        Me.pnlNewLease.Controls.Add(Me.Label19)
        Me.pnlNewLease.Controls.Add(Me.DataGridView3)
        Me.wpUnit.Controls.Add(Me.pnlNewLease)
        Me.wpUnit.Controls.Add(Me.SplitContainer1)
        Me.WizardTemplate1.Controls.Add(Me.wpFees)
        Me.WizardTemplate1.Pages.Add(Me.wpFees)
        Me.Panel2.Controls.Add(Me.AutoChargeCheckBox)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.wpFees.Controls.Add(Me.Panel2)
        Me.wpFees.Controls.Add(Me.NumericUpDown2)
        Me.wpFees.Controls.Add(Me.Label25)
        Me.wpFees.Controls.Add(Me.NumericUpDown3)
        Me.wpFees.Controls.Add(Me.TextBox15)
        Me.wpFees.Controls.Add(Me.TextBox14)
        Me.wpFees.Controls.Add(Me.txtOneTime)
        Me.wpFees.Controls.Add(Me.btnOneTime)
        Me.wpFees.Controls.Add(Me.Label69)
        Me.wpFees.Controls.Add(Me.lblDailyrate)
        Me.wpFees.Controls.Add(Me.lblDepWarning)
        Me.wpFees.Controls.Add(Me.Label80)
        Me.wpFees.Controls.Add(Me.nudTaxes)
        Me.wpFees.Controls.Add(Me.lblPercent)
        Me.wpFees.Controls.Add(Me.Label65)
        Me.wpFees.Controls.Add(Me.TextBox42)
        Me.wpFees.Controls.Add(Me.Label33)
        Me.wpFees.Controls.Add(Me.TextBox21)
        Me.wpFees.Controls.Add(Me.UsrAcct1)
        Me.wpFees.Controls.Add(Me.Label31)
        Me.wpFees.Controls.Add(Me.TextBox20)
        Me.wpFees.Controls.Add(Me.Label30)
        Me.wpFees.Controls.Add(Me.TextBox19)
        Me.wpFees.Controls.Add(Me.Label28)
        Me.wpFees.Controls.Add(Me.TextBox17)
        Me.wpFees.Controls.Add(Me.Label29)
        Me.wpFees.Controls.Add(Me.TextBox18)
        Me.wpFees.Controls.Add(Me.Label27)
        Me.wpFees.Controls.Add(Me.TextBox16)
        Me.wpFees.Controls.Add(Me.Label26)
        Me.wpFees.Controls.Add(Me.txtProratedRent)
        Me.wpFees.Controls.Add(Me.ckRounding)
        Me.wpFees.Controls.Add(Me.Label24)
        Me.wpFees.Controls.Add(Me.btnRecalc)
        Me.wpFees.Controls.Add(Me.Label23)
        Me.wpFees.Controls.Add(Me.TxtDaystoDue)
        Me.wpFees.Controls.Add(Me.UsrAcct3)
        Me.wpFees.Controls.Add(Me.UsrAcct2)
        Me.wpFees.Controls.Add(Me.ComboBox1)
        Me.wpFees.Controls.Add(Me.ComboBox7)
        Me.wpFees.Controls.Add(Me.ComboBox10)
        Me.wpFees.Controls.Add(Me.Button13)
        Me.wpFees.Controls.Add(Me.Button14)
        Me.wpFees.Controls.Add(Me.DataGridView2)
        Me.wpFees.Controls.Add(Me.Label38)
        Me.wpFees.Controls.Add(Me.TextBox22)
        Me.wpFees.Controls.Add(Me.ShapeContainer4)
        Me.WizardTemplate1.Controls.Add(Me.wpReceipt)
        Me.WizardTemplate1.Pages.Add(Me.wpReceipt)
        Me.gbOutOfBalance.Controls.Add(Me.lblNot)
        Me.gbOutOfBalance.Controls.Add(Me.lblBalance)
        Me.gbOutOfBalance.Controls.Add(Me.difference)
        Me.Panel6.Controls.Add(Me.Label66)
        Me.gbOutOfBalance.Controls.Add(Me.Label67)
        Me.gbOutOfBalance.Controls.Add(Me.amtspread)
        Me.gbOutOfBalance.Controls.Add(Me.amtrcvd)
        Me.Panel5.Controls.Add(Me.Label68)
        Me.gbOutOfBalance.Controls.Add(Me.ShapeContainer3)
        Me.Panel4.Controls.Add(Me.btnReceipt)
        Me.Panel5.Controls.Add(Me.apprcvd)
        Me.Panel5.Controls.Add(Me.cleaningrcvd)
        Me.Panel5.Controls.Add(Me.secRcvd)
        Me.Panel5.Controls.Add(Me.lastmoRcvd)
        Me.Panel5.Controls.Add(Me.ttlrcvd)
        Me.Panel5.Controls.Add(Me.rentrcvd)
        Me.Panel5.Controls.Add(Me.feesrcvd)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.TextBox23)
        Me.Panel5.Controls.Add(Me.Label58)
        Me.Panel5.Controls.Add(Me.TextBox27)
        Me.Panel5.Controls.Add(Me.Label59)
        Me.Panel5.Controls.Add(Me.TextBox28)
        Me.Panel5.Controls.Add(Me.TextBox29)
        Me.Panel5.Controls.Add(Me.Label61)
        Me.Panel5.Controls.Add(Me.TextBox30)
        Me.Panel5.Controls.Add(Me.Label62)
        Me.Panel5.Controls.Add(Me.TextBox32)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.taxesrcvd)
        Me.Panel6.Controls.Add(Me.ckPost)
        Me.Panel6.Controls.Add(Me.chkTax)
        Me.Panel5.Controls.Add(Me.lblTtl)
        Me.Panel5.Controls.Add(Me.ttlDuetxt)
        Me.Panel6.Controls.Add(Me.lblPmtType)
        Me.Panel6.Controls.Add(Me.cmbPmtType)
        Me.Panel6.Controls.Add(Me.NoteTextBox)
        Me.Panel6.Controls.Add(Me.Check_NbrTextBox)
        Me.Panel6.Controls.Add(Me.Check_AmtTextBox)
        Me.Panel6.Controls.Add(Me.ShapeContainer1)
        Me.Panel6.Controls.Add(Me.ShapeContainer2)
        Me.Panel4.Controls.Add(Me.btnReceive)
        Me.Panel4.Controls.Add(Me.UsrAcct6)
        Me.Panel4.Controls.Add(Me.ProgressBar1)
        Me.Panel4.Controls.Add(Me.lblStatus)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.UsrAcct8)
        Me.Panel4.Controls.Add(Me.UsrAcct7)
        Me.Panel4.Controls.Add(Me.UsrAcct5)
        Me.wpReceipt.Controls.Add(Me.gbOutOfBalance)
        Me.wpReceipt.Controls.Add(Me.Panel5)
        Me.wpReceipt.Controls.Add(Me.Panel6)
        Me.wpReceipt.Controls.Add(Me.Panel4)
        Me.wpReceipt.Controls.Add(Me.dgOneTimePaid)
        Me.pnlOneTime.Controls.Add(Me.DGOneTime)
        Me.pnlOneTime.Controls.Add(Me.txtDesc)
        Me.pnlOneTime.Controls.Add(Me.UsrAcct9)
        Me.pnlOneTime.Controls.Add(Me.Button7)
        Me.pnlOneTime.Controls.Add(Me.Button6)
        Me.pnlOneTime.Controls.Add(Me.Label73)
        Me.pnlOneTime.Controls.Add(Me.Label76)
        Me.pnlOneTime.Controls.Add(Me.Label75)
        Me.pnlOneTime.Controls.Add(Me.txtNewAmount)
        Me.pnlOneTime.Controls.Add(Me.Label77)
        Me.pnlOneTime.Controls.Add(Me.ToolStrip2)
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Status:", .Location = New System.Drawing.Point(258, 8), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "First name:", .Location = New System.Drawing.Point(258, 34), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Middle initial:", .Location = New System.Drawing.Point(512, 34), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Last name:", .Location = New System.Drawing.Point(4, 60), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Comp:", .Location = New System.Drawing.Point(258, 60), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Address:", .Location = New System.Drawing.Point(4, 138), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "City:", .Location = New System.Drawing.Point(512, 138), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "State:", .Location = New System.Drawing.Point(4, 164), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "E-mail:", .Location = New System.Drawing.Point(512, 164), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Cell phone:", .Location = New System.Drawing.Point(512, 190), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "License nbr:", .Location = New System.Drawing.Point(258, 216), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Employer:", .Location = New System.Drawing.Point(4, 242), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Job title:", .Location = New System.Drawing.Point(258, 242), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Emp. e-mail:", .Location = New System.Drawing.Point(512, 242), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Emp. address:", .Location = New System.Drawing.Point(4, 268), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Emp. city:", .Location = New System.Drawing.Point(258, 268), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Emp. phone:", .Location = New System.Drawing.Point(512, 268), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpTenant.Controls.Add(New System.Windows.Forms.Label With {.Text = "Comments:", .Location = New System.Drawing.Point(4, 294), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.SplitContainer2.Panel1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Rent period:", .Location = New System.Drawing.Point(258, 4), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.SplitContainer2.Panel1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Lease start:", .Location = New System.Drawing.Point(258, 28), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlRent.Controls.Add(New System.Windows.Forms.Label With {.Text = "Monthly rent:", .Location = New System.Drawing.Point(4, 4), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlRent.Controls.Add(New System.Windows.Forms.Label With {.Text = "Next rent due:", .Location = New System.Drawing.Point(258, 4), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlRent.Controls.Add(New System.Windows.Forms.Label With {.Text = "Pay period:", .Location = New System.Drawing.Point(512, 4), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlRent.Controls.Add(New System.Windows.Forms.Label With {.Text = "Late fee:", .Location = New System.Drawing.Point(4, 32), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.pnlRent.Controls.Add(New System.Windows.Forms.Label With {.Text = "Grace days:", .Location = New System.Drawing.Point(258, 32), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpFees.Controls.Add(New System.Windows.Forms.Label With {.Text = "Rent due day:", .Location = New System.Drawing.Point(512, 8), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpFees.Controls.Add(New System.Windows.Forms.Label With {.Text = "Fee account:", .Location = New System.Drawing.Point(258, 86), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpFees.Controls.Add(New System.Windows.Forms.Label With {.Text = "One-time:", .Location = New System.Drawing.Point(512, 112), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpFees.Controls.Add(New System.Windows.Forms.Label With {.Text = "Held in:", .Location = New System.Drawing.Point(258, 164), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpFees.Controls.Add(New System.Windows.Forms.Label With {.Text = "Held in:", .Location = New System.Drawing.Point(258, 190), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.wpFees.Controls.Add(New System.Windows.Forms.Label With {.Text = "Held in:", .Location = New System.Drawing.Point(258, 216), .Size = New System.Drawing.Size(88, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.Panel5.Controls.Add(New System.Windows.Forms.Label With {.Text = "Due", .Location = New System.Drawing.Point(170, 0), .Size = New System.Drawing.Size(120, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.Panel5.Controls.Add(New System.Windows.Forms.Label With {.Text = "Received", .Location = New System.Drawing.Point(300, 0), .Size = New System.Drawing.Size(120, 22), .TextAlign = System.Drawing.ContentAlignment.MiddleRight})
        Me.Controls.Add(Me.pnlOneTime)
        Me.Controls.Add(Me.WizardTemplate1)
        '
        'frmMoveIn
        '
        Me.ClientSize = New System.Drawing.Size(777, 560)
        Me.Text = "Move In"
        Me.Name = "frmMoveIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
