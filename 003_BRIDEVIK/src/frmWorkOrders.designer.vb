Partial Class frmWorkOrders
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim WO_NbrLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Business_NameLabel As System.Windows.Forms.Label
        Dim Phone_NbrLabel As System.Windows.Forms.Label
        Dim Cell_NbrLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Est_Comp_DateLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Check_Date_PaidLabel As System.Windows.Forms.Label
        Dim Act_Comp_DateLabel As System.Windows.Forms.Label
        Dim Check_AmtLabel As System.Windows.Forms.Label
        Dim Check_NbrLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim GL_AcctLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Zip_CodeLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim Fax_NbrLabel As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim Phone_NbrLabel1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Add_DateLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim HoursLabel As System.Windows.Forms.Label
        Dim Act_CostLabel As System.Windows.Forms.Label
        Dim Est_CostLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkOrders))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.WorkOrderDataGridView = New System.Windows.Forms.DataGridView
        Me.WO_NBR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColProp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit_nbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Property_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.txtCheckbook = New System.Windows.Forms.TextBox
        Me.CheckBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtProperty = New System.Windows.Forms.TextBox
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Unit_nbrTextBox = New System.Windows.Forms.TextBox
        Me.ckPrintWO = New System.Windows.Forms.CheckBox
        Me.Add_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.WO_NbrTextBox = New System.Windows.Forms.TextBox
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Cell_NbrTextBox = New System.Windows.Forms.MaskedTextBox
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Phone_NbrTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.Business_NameTextBox = New System.Windows.Forms.TextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.faxnbrtextbox = New System.Windows.Forms.MaskedTextBox
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Phone_NbrTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Zip_CodeTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.cmbVendor = New System.Windows.Forms.ComboBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.btnBill = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Check_Date_PaidTextBox = New System.Windows.Forms.TextBox
        Me.Act_Comp_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Est_Comp_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Check_NbrTextBox = New System.Windows.Forms.TextBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.Check_AmtTextBox = New System.Windows.Forms.TextBox
        Me.Est_CostTextBox = New System.Windows.Forms.TextBox
        Me.Act_CostTextBox = New System.Windows.Forms.TextBox
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkOrderTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.WorkOrderTableAdapter
        Me.WorkOrderBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.btnClear = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.WorkOrderBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCurrent = New System.Windows.Forms.ToolStripButton
        Me.btnAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReports = New System.Windows.Forms.ToolStripButton
        Me.btnPrintWO = New System.Windows.Forms.ToolStripButton
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.CheckBookTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
        Me.TreeviewPropBindingsource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreeviewUnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        WO_NbrLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Business_NameLabel = New System.Windows.Forms.Label
        Phone_NbrLabel = New System.Windows.Forms.Label
        Cell_NbrLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Est_Comp_DateLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Check_Date_PaidLabel = New System.Windows.Forms.Label
        Act_Comp_DateLabel = New System.Windows.Forms.Label
        Check_AmtLabel = New System.Windows.Forms.Label
        Check_NbrLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        GL_AcctLabel = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Zip_CodeLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        Fax_NbrLabel = New System.Windows.Forms.Label
        EmailLabel1 = New System.Windows.Forms.Label
        Phone_NbrLabel1 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Add_DateLabel = New System.Windows.Forms.Label
        TitleLabel = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        HoursLabel = New System.Windows.Forms.Label
        Act_CostLabel = New System.Windows.Forms.Label
        Est_CostLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.WorkOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.CheckBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkOrderBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WorkOrderBindingNavigator.SuspendLayout()
        CType(Me.TreeviewPropBindingsource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeviewUnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WO_NbrLabel
        '
        WO_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(WO_NbrLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_WO_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(WO_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        WO_NbrLabel.Location = New System.Drawing.Point(4, 15)
        WO_NbrLabel.Name = "WO_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(WO_NbrLabel, True)
        WO_NbrLabel.Size = New System.Drawing.Size(105, 13)
        WO_NbrLabel.TabIndex = 0
        WO_NbrLabel.Text = "Work Order Number:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(StatusLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_StatusLabel")
        Me.CNetHelpProvider.SetHelpNavigator(StatusLabel, System.Windows.Forms.HelpNavigator.Topic)
        StatusLabel.Location = New System.Drawing.Point(69, 43)
        StatusLabel.Name = "StatusLabel"
        Me.CNetHelpProvider.SetShowHelp(StatusLabel, True)
        StatusLabel.Size = New System.Drawing.Size(40, 13)
        StatusLabel.TabIndex = 2
        StatusLabel.Text = "Status:"
        AddHandler StatusLabel.Click, AddressOf Me.StatusLabel_Click
        '
        'Label1
        '
        Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Label1, System.Windows.Forms.HelpNavigator.Topic)
        Label1.Location = New System.Drawing.Point(243, 43)
        Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Label1, True)
        Label1.Size = New System.Drawing.Size(49, 13)
        Label1.TabIndex = 2
        Label1.Text = "Property:"
        AddHandler Label1.Click, AddressOf Me.Label1_Click
        '
        'Label2
        '
        Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Label2, System.Windows.Forms.HelpNavigator.Topic)
        Label2.Location = New System.Drawing.Point(261, 76)
        Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Label2, True)
        Label2.Size = New System.Drawing.Size(29, 13)
        Label2.TabIndex = 3
        Label2.Text = "Unit:"
        AddHandler Label2.Click, AddressOf Me.Label2_Click
        '
        'Business_NameLabel
        '
        Business_NameLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Business_NameLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Business_NameLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Business_NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        Business_NameLabel.Location = New System.Drawing.Point(71, 28)
        Business_NameLabel.Name = "Business_NameLabel"
        Me.CNetHelpProvider.SetShowHelp(Business_NameLabel, True)
        Business_NameLabel.Size = New System.Drawing.Size(38, 13)
        Business_NameLabel.TabIndex = 0
        Business_NameLabel.Text = "Name:"
        '
        'Phone_NbrLabel
        '
        Phone_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Phone_NbrLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Phone_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Phone_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Phone_NbrLabel.Location = New System.Drawing.Point(48, 52)
        Phone_NbrLabel.Name = "Phone_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Phone_NbrLabel, True)
        Phone_NbrLabel.Size = New System.Drawing.Size(61, 13)
        Phone_NbrLabel.TabIndex = 2
        Phone_NbrLabel.Text = "Phone Nbr:"
        '
        'Cell_NbrLabel
        '
        Cell_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Cell_NbrLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Cell_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Cell_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Cell_NbrLabel.Location = New System.Drawing.Point(62, 77)
        Cell_NbrLabel.Name = "Cell_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Cell_NbrLabel, True)
        Cell_NbrLabel.Size = New System.Drawing.Size(47, 13)
        Cell_NbrLabel.TabIndex = 4
        Cell_NbrLabel.Text = "Cell Nbr:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(EmailLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_EmailLabel")
        Me.CNetHelpProvider.SetHelpNavigator(EmailLabel, System.Windows.Forms.HelpNavigator.Topic)
        EmailLabel.Location = New System.Drawing.Point(74, 103)
        EmailLabel.Name = "EmailLabel"
        Me.CNetHelpProvider.SetShowHelp(EmailLabel, True)
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 6
        EmailLabel.Text = "Email:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.BackColor = System.Drawing.Color.LightSteelBlue
        DescriptionLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(DescriptionLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_DescriptionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(DescriptionLabel, System.Windows.Forms.HelpNavigator.Topic)
        DescriptionLabel.Location = New System.Drawing.Point(0, 0)
        DescriptionLabel.Name = "DescriptionLabel"
        Me.CNetHelpProvider.SetShowHelp(DescriptionLabel, True)
        DescriptionLabel.Size = New System.Drawing.Size(674, 20)
        DescriptionLabel.TabIndex = 0
        DescriptionLabel.Text = "Description"
        '
        'Est_Comp_DateLabel
        '
        Est_Comp_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Est_Comp_DateLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Est_Comp_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Est_Comp_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Est_Comp_DateLabel.Location = New System.Drawing.Point(1, 54)
        Est_Comp_DateLabel.Name = "Est_Comp_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Est_Comp_DateLabel, True)
        Est_Comp_DateLabel.Size = New System.Drawing.Size(87, 13)
        Est_Comp_DateLabel.TabIndex = 2
        Est_Comp_DateLabel.Text = "Est. Comp. Date:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(AddressLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_AddressLabel")
        Me.CNetHelpProvider.SetHelpNavigator(AddressLabel, System.Windows.Forms.HelpNavigator.Topic)
        AddressLabel.Location = New System.Drawing.Point(70, 130)
        AddressLabel.Name = "AddressLabel"
        Me.CNetHelpProvider.SetShowHelp(AddressLabel, True)
        AddressLabel.Size = New System.Drawing.Size(38, 13)
        AddressLabel.TabIndex = 8
        AddressLabel.Text = "Notes:"
        AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label3, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Label3, System.Windows.Forms.HelpNavigator.Topic)
        Label3.Location = New System.Drawing.Point(226, 17)
        Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Label3, True)
        Label3.Size = New System.Drawing.Size(65, 13)
        Label3.TabIndex = 8
        Label3.Text = "Checkbook:"
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Label4, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Label4, System.Windows.Forms.HelpNavigator.Topic)
        Label4.Location = New System.Drawing.Point(0, 0)
        Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Label4, True)
        Label4.Size = New System.Drawing.Size(674, 20)
        Label4.TabIndex = 8
        Label4.Text = "Contact"
        '
        'Check_Date_PaidLabel
        '
        Check_Date_PaidLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Check_Date_PaidLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Check_Date_PaidLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Check_Date_PaidLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_Date_PaidLabel.Location = New System.Drawing.Point(506, 82)
        Check_Date_PaidLabel.Name = "Check_Date_PaidLabel"
        Me.CNetHelpProvider.SetShowHelp(Check_Date_PaidLabel, True)
        Check_Date_PaidLabel.Size = New System.Drawing.Size(57, 13)
        Check_Date_PaidLabel.TabIndex = 20
        Check_Date_PaidLabel.Text = "Date Paid:"
        AddHandler Check_Date_PaidLabel.Click, AddressOf Me.Check_Date_PaidLabel_Click_1
        '
        'Act_Comp_DateLabel
        '
        Act_Comp_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Act_Comp_DateLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Act_Comp_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Act_Comp_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Act_Comp_DateLabel.Location = New System.Drawing.Point(0, 77)
        Act_Comp_DateLabel.Name = "Act_Comp_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Act_Comp_DateLabel, True)
        Act_Comp_DateLabel.Size = New System.Drawing.Size(88, 13)
        Act_Comp_DateLabel.TabIndex = 25
        Act_Comp_DateLabel.Text = "Act. Comp, Date:"
        AddHandler Act_Comp_DateLabel.Click, AddressOf Me.Act_Comp_DateLabel_Click
        '
        'Check_AmtLabel
        '
        Check_AmtLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Check_AmtLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Check_AmtLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Check_AmtLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_AmtLabel.Location = New System.Drawing.Point(483, 55)
        Check_AmtLabel.Name = "Check_AmtLabel"
        Me.CNetHelpProvider.SetShowHelp(Check_AmtLabel, True)
        Check_AmtLabel.Size = New System.Drawing.Size(80, 13)
        Check_AmtLabel.TabIndex = 15
        Check_AmtLabel.Text = "Check Amount:"
        '
        'Check_NbrLabel
        '
        Check_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Check_NbrLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Check_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Check_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_NbrLabel.Location = New System.Drawing.Point(503, 31)
        Check_NbrLabel.Name = "Check_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Check_NbrLabel, True)
        Check_NbrLabel.Size = New System.Drawing.Size(61, 13)
        Check_NbrLabel.TabIndex = 13
        Check_NbrLabel.Text = "Check Nbr:"
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Label5, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Label5, System.Windows.Forms.HelpNavigator.Topic)
        Label5.Location = New System.Drawing.Point(0, 0)
        Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Label5, True)
        Label5.Size = New System.Drawing.Size(674, 20)
        Label5.TabIndex = 24
        Label5.Text = "Accounting"
        '
        'GL_AcctLabel
        '
        GL_AcctLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(GL_AcctLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_GL_AcctLabel")
        Me.CNetHelpProvider.SetHelpNavigator(GL_AcctLabel, System.Windows.Forms.HelpNavigator.Topic)
        GL_AcctLabel.Location = New System.Drawing.Point(39, 34)
        GL_AcctLabel.Name = "GL_AcctLabel"
        Me.CNetHelpProvider.SetShowHelp(GL_AcctLabel, True)
        GL_AcctLabel.Size = New System.Drawing.Size(49, 13)
        GL_AcctLabel.TabIndex = 12
        GL_AcctLabel.Text = "GL Acct:"
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Label9, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Label9, System.Windows.Forms.HelpNavigator.Topic)
        Label9.Location = New System.Drawing.Point(0, 0)
        Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Label9, True)
        Label9.Size = New System.Drawing.Size(674, 20)
        Label9.TabIndex = 51
        Label9.Text = "Vendor"
        '
        'Zip_CodeLabel
        '
        Zip_CodeLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Zip_CodeLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Zip_CodeLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Zip_CodeLabel, System.Windows.Forms.HelpNavigator.Topic)
        Zip_CodeLabel.Location = New System.Drawing.Point(409, 80)
        Zip_CodeLabel.Name = "Zip_CodeLabel"
        Me.CNetHelpProvider.SetShowHelp(Zip_CodeLabel, True)
        Zip_CodeLabel.Size = New System.Drawing.Size(53, 13)
        Zip_CodeLabel.TabIndex = 63
        Zip_CodeLabel.Text = "Zip Code:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(StateLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_StateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(StateLabel, System.Windows.Forms.HelpNavigator.Topic)
        StateLabel.Location = New System.Drawing.Point(277, 81)
        StateLabel.Name = "StateLabel"
        Me.CNetHelpProvider.SetShowHelp(StateLabel, True)
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 61
        StateLabel.Text = "State:"
        '
        'Fax_NbrLabel
        '
        Fax_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Fax_NbrLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Fax_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Fax_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Fax_NbrLabel.Location = New System.Drawing.Point(420, 53)
        Fax_NbrLabel.Name = "Fax_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Fax_NbrLabel, True)
        Fax_NbrLabel.Size = New System.Drawing.Size(47, 13)
        Fax_NbrLabel.TabIndex = 58
        Fax_NbrLabel.Text = "Fax Nbr:"
        '
        'EmailLabel1
        '
        EmailLabel1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(EmailLabel1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_EmailLabel1")
        Me.CNetHelpProvider.SetHelpNavigator(EmailLabel1, System.Windows.Forms.HelpNavigator.Topic)
        EmailLabel1.Location = New System.Drawing.Point(73, 108)
        EmailLabel1.Name = "EmailLabel1"
        Me.CNetHelpProvider.SetShowHelp(EmailLabel1, True)
        EmailLabel1.Size = New System.Drawing.Size(35, 13)
        EmailLabel1.TabIndex = 56
        EmailLabel1.Text = "Email:"
        '
        'Phone_NbrLabel1
        '
        Phone_NbrLabel1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Phone_NbrLabel1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Phone_NbrLabel1")
        Me.CNetHelpProvider.SetHelpNavigator(Phone_NbrLabel1, System.Windows.Forms.HelpNavigator.Topic)
        Phone_NbrLabel1.Location = New System.Drawing.Point(400, 32)
        Phone_NbrLabel1.Name = "Phone_NbrLabel1"
        Me.CNetHelpProvider.SetShowHelp(Phone_NbrLabel1, True)
        Phone_NbrLabel1.Size = New System.Drawing.Size(61, 13)
        Phone_NbrLabel1.TabIndex = 53
        Phone_NbrLabel1.Text = "Phone Nbr:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label8, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Label8, System.Windows.Forms.HelpNavigator.Topic)
        Label8.Location = New System.Drawing.Point(82, 82)
        Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Label8, True)
        Label8.Size = New System.Drawing.Size(27, 13)
        Label8.TabIndex = 66
        Label8.Text = "City:"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label10, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Label10, System.Windows.Forms.HelpNavigator.Topic)
        Label10.Location = New System.Drawing.Point(61, 53)
        Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Label10, True)
        Label10.Size = New System.Drawing.Size(48, 13)
        Label10.TabIndex = 67
        Label10.Text = "Address:"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Label11.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label11, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Label11, System.Windows.Forms.HelpNavigator.Topic)
        Label11.Location = New System.Drawing.Point(65, 27)
        Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Label11, True)
        Label11.Size = New System.Drawing.Size(44, 13)
        Label11.TabIndex = 68
        Label11.Text = "Vendor:"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Add_DateLabel
        '
        Add_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Add_DateLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Add_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Add_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Add_DateLabel.Location = New System.Drawing.Point(36, 72)
        Add_DateLabel.Name = "Add_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Add_DateLabel, True)
        Add_DateLabel.Size = New System.Drawing.Size(73, 13)
        Add_DateLabel.TabIndex = 12
        Add_DateLabel.Text = "Date Created:"
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(TitleLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_TitleLabel")
        Me.CNetHelpProvider.SetHelpNavigator(TitleLabel, System.Windows.Forms.HelpNavigator.Topic)
        TitleLabel.Location = New System.Drawing.Point(79, 28)
        TitleLabel.Name = "TitleLabel"
        Me.CNetHelpProvider.SetShowHelp(TitleLabel, True)
        TitleLabel.Size = New System.Drawing.Size(30, 13)
        TitleLabel.TabIndex = 3
        TitleLabel.Text = "Title:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label12, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Label12, System.Windows.Forms.HelpNavigator.Topic)
        Label12.Location = New System.Drawing.Point(28, 55)
        Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Label12, True)
        Label12.Size = New System.Drawing.Size(82, 13)
        Label12.TabIndex = 5
        Label12.Text = "Scope of Work:"
        '
        'HoursLabel
        '
        HoursLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(HoursLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_HoursLabel")
        Me.CNetHelpProvider.SetHelpNavigator(HoursLabel, System.Windows.Forms.HelpNavigator.Topic)
        HoursLabel.Location = New System.Drawing.Point(262, 31)
        HoursLabel.Name = "HoursLabel"
        Me.CNetHelpProvider.SetShowHelp(HoursLabel, True)
        HoursLabel.Size = New System.Drawing.Size(38, 13)
        HoursLabel.TabIndex = 26
        HoursLabel.Text = "Hours:"
        '
        'Act_CostLabel
        '
        Act_CostLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Act_CostLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Act_CostLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Act_CostLabel, System.Windows.Forms.HelpNavigator.Topic)
        Act_CostLabel.Location = New System.Drawing.Point(222, 79)
        Act_CostLabel.Name = "Act_CostLabel"
        Me.CNetHelpProvider.SetShowHelp(Act_CostLabel, True)
        Act_CostLabel.Size = New System.Drawing.Size(75, 13)
        Act_CostLabel.TabIndex = 19
        Act_CostLabel.Text = "Invoiced Cost:"
        Act_CostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Est_CostLabel
        '
        Est_CostLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Est_CostLabel, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Est_CostLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Est_CostLabel, System.Windows.Forms.HelpNavigator.Topic)
        Est_CostLabel.Location = New System.Drawing.Point(217, 55)
        Est_CostLabel.Name = "Est_CostLabel"
        Me.CNetHelpProvider.SetShowHelp(Est_CostLabel, True)
        Est_CostLabel.Size = New System.Drawing.Size(80, 13)
        Est_CostLabel.TabIndex = 16
        Est_CostLabel.Text = "Estimated Cost:"
        Est_CostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.WorkOrderDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(300, 441)
        Me.TreeView1.TabIndex = 3
        '
        'WorkOrderDataGridView
        '
        Me.WorkOrderDataGridView.AllowUserToAddRows = False
        Me.WorkOrderDataGridView.AllowUserToDeleteRows = False
        Me.WorkOrderDataGridView.AllowUserToResizeColumns = False
        Me.WorkOrderDataGridView.AllowUserToResizeRows = False
        Me.WorkOrderDataGridView.AutoGenerateColumns = False
        Me.WorkOrderDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.WorkOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WO_NBR, Me.DataGridViewTextBoxColumn16, Me.Status, Me.ColProp, Me.Unit_nbr, Me.DataGridViewTextBoxColumn18, Me.Property_ID})
        Me.WorkOrderDataGridView.DataSource = Me.WorkOrderBindingSource
        Me.WorkOrderDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.WorkOrderDataGridView, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_WorkOrderDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WorkOrderDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.WorkOrderDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.WorkOrderDataGridView.Name = "WorkOrderDataGridView"
        Me.WorkOrderDataGridView.ReadOnly = True
        Me.WorkOrderDataGridView.RowHeadersVisible = False
        Me.WorkOrderDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.WorkOrderDataGridView, True)
        Me.WorkOrderDataGridView.Size = New System.Drawing.Size(300, 441)
        Me.WorkOrderDataGridView.TabIndex = 2
        '
        'WO_NBR
        '
        Me.WO_NBR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.WO_NBR.DataPropertyName = "WO_NBR"
        Me.WO_NBR.HeaderText = "WO #"
        Me.WO_NBR.Name = "WO_NBR"
        Me.WO_NBR.ReadOnly = True
        Me.WO_NBR.Width = 61
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Status.HeaderText = "Status"
        Me.Status.MinimumWidth = 20
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 62
        '
        'ColProp
        '
        Me.ColProp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColProp.DataPropertyName = "ID"
        Me.ColProp.HeaderText = "Property"
        Me.ColProp.Name = "ColProp"
        Me.ColProp.ReadOnly = True
        Me.ColProp.Visible = False
        '
        'Unit_nbr
        '
        Me.Unit_nbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Unit_nbr.DataPropertyName = "Unit_nbr"
        Me.Unit_nbr.HeaderText = "Unit"
        Me.Unit_nbr.Name = "Unit_nbr"
        Me.Unit_nbr.ReadOnly = True
        Me.Unit_nbr.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn18.HeaderText = "RealStatus"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'Property_ID
        '
        Me.Property_ID.DataPropertyName = "Property_ID"
        Me.Property_ID.HeaderText = "Property_ID"
        Me.Property_ID.Name = "Property_ID"
        Me.Property_ID.ReadOnly = True
        Me.Property_ID.Visible = False
        '
        'WorkOrderBindingSource
        '
        Me.WorkOrderBindingSource.DataMember = "WorkOrder"
        Me.WorkOrderBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtCheckbook)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtProperty)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Unit_nbrTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ckPrintWO)
        Me.SplitContainer2.Panel1.Controls.Add(Add_DateLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Add_DateDateTimePicker)
        Me.SplitContainer2.Panel1.Controls.Add(Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.WO_NbrTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(WO_NbrLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbStatus)
        Me.SplitContainer2.Panel1.Controls.Add(Label1)
        Me.SplitContainer2.Panel1.Controls.Add(StatusLabel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(688, 441)
        Me.SplitContainer2.SplitterDistance = 94
        Me.SplitContainer2.TabIndex = 2
        '
        'txtCheckbook
        '
        Me.txtCheckbook.BackColor = System.Drawing.SystemColors.Control
        Me.txtCheckbook.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckBookBindingSource, "CheckBook_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtCheckbook, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_txtCheckbook")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtCheckbook, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCheckbook.Location = New System.Drawing.Point(293, 15)
        Me.txtCheckbook.Name = "txtCheckbook"
        Me.CNetHelpProvider.SetShowHelp(Me.txtCheckbook, True)
        Me.txtCheckbook.Size = New System.Drawing.Size(212, 20)
        Me.txtCheckbook.TabIndex = 66
        '
        'CheckBookBindingSource
        '
        Me.CheckBookBindingSource.DataMember = "CheckBook"
        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
        '
        'txtProperty
        '
        Me.txtProperty.BackColor = System.Drawing.SystemColors.Control
        Me.txtProperty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropertyBindingSource, "Property_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtProperty, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_txtProperty")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtProperty, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtProperty.Location = New System.Drawing.Point(293, 41)
        Me.txtProperty.Name = "txtProperty"
        Me.CNetHelpProvider.SetShowHelp(Me.txtProperty, True)
        Me.txtProperty.Size = New System.Drawing.Size(211, 20)
        Me.txtProperty.TabIndex = 65
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'Unit_nbrTextBox
        '
        Me.Unit_nbrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Unit_nbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Unit_nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Unit_nbrTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Unit_nbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Unit_nbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Unit_nbrTextBox.Location = New System.Drawing.Point(293, 72)
        Me.Unit_nbrTextBox.Name = "Unit_nbrTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Unit_nbrTextBox, True)
        Me.Unit_nbrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Unit_nbrTextBox.TabIndex = 64
        '
        'ckPrintWO
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPrintWO, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_ckPrintWO")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPrintWO, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPrintWO.Location = New System.Drawing.Point(524, 18)
        Me.ckPrintWO.Name = "ckPrintWO"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPrintWO, True)
        Me.ckPrintWO.Size = New System.Drawing.Size(136, 17)
        Me.ckPrintWO.TabIndex = 63
        Me.ckPrintWO.Text = "Print WorkOrder"
        Me.ckPrintWO.UseVisualStyleBackColor = True
        '
        'Add_DateDateTimePicker
        '
        Me.Add_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WorkOrderBindingSource, "Add_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Add_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Add_DateDateTimePicker, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Add_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Add_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Add_DateDateTimePicker.Location = New System.Drawing.Point(112, 68)
        Me.Add_DateDateTimePicker.Name = "Add_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Add_DateDateTimePicker, True)
        Me.Add_DateDateTimePicker.Size = New System.Drawing.Size(102, 20)
        Me.Add_DateDateTimePicker.TabIndex = 13
        '
        'WO_NbrTextBox
        '
        Me.WO_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "WO_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.WO_NbrTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_WO_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WO_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.WO_NbrTextBox.Location = New System.Drawing.Point(112, 12)
        Me.WO_NbrTextBox.Name = "WO_NbrTextBox"
        Me.WO_NbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.WO_NbrTextBox, True)
        Me.WO_NbrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WO_NbrTextBox.TabIndex = 1
        '
        'cmbStatus
        '
        Me.cmbStatus.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbStatus, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_cmbStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbStatus.Items.AddRange(New Object() {"Closed", "Invoiced", "Open"})
        Me.cmbStatus.Location = New System.Drawing.Point(112, 39)
        Me.cmbStatus.Name = "cmbStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbStatus, True)
        Me.cmbStatus.Size = New System.Drawing.Size(99, 21)
        Me.cmbStatus.Sorted = True
        Me.cmbStatus.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TabControl1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_TabControl1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TabControl1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.CNetHelpProvider.SetShowHelp(Me.TabControl1, True)
        Me.TabControl1.Size = New System.Drawing.Size(688, 343)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.TabPage1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_TabPage1_0")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TabPage1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.CNetHelpProvider.SetShowHelp(Me.TabPage1, True)
        Me.TabPage1.Size = New System.Drawing.Size(680, 317)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_SplitContainer3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Cell_NbrTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Phone_NbrTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer3.Panel1.Controls.Add(Label4)
        Me.SplitContainer3.Panel1.Controls.Add(EmailLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Me.EmailTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Business_NameTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Cell_NbrLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Business_NameLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Phone_NbrLabel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel1, True)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Label12)
        Me.SplitContainer3.Panel2.Controls.Add(TitleLabel)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TitleTextBox)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer3.Panel2.Controls.Add(DescriptionLabel)
        Me.SplitContainer3.Panel2.Controls.Add(Me.DescriptionTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3, True)
        Me.SplitContainer3.Size = New System.Drawing.Size(674, 311)
        Me.SplitContainer3.SplitterDistance = 127
        Me.SplitContainer3.TabIndex = 7
        '
        'Cell_NbrTextBox
        '
        Me.Cell_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Cell_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Cell_NbrTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Cell_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Cell_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cell_NbrTextBox.Location = New System.Drawing.Point(112, 75)
        Me.Cell_NbrTextBox.Mask = "(999) 000-0000 "
        Me.Cell_NbrTextBox.Name = "Cell_NbrTextBox"
        Me.Cell_NbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Cell_NbrTextBox, True)
        Me.Cell_NbrTextBox.Size = New System.Drawing.Size(108, 20)
        Me.Cell_NbrTextBox.TabIndex = 107
        '
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        'Phone_NbrTextBox
        '
        Me.Phone_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Phone_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Phone_NbrTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Phone_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Phone_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Phone_NbrTextBox.Location = New System.Drawing.Point(112, 49)
        Me.Phone_NbrTextBox.Mask = "(999) 000-0000 "
        Me.Phone_NbrTextBox.Name = "Phone_NbrTextBox"
        Me.Phone_NbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Phone_NbrTextBox, True)
        Me.Phone_NbrTextBox.Size = New System.Drawing.Size(108, 20)
        Me.Phone_NbrTextBox.TabIndex = 106
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(497, 20)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(177, 107)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Label7"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Email", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.EmailTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_EmailTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.EmailTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.EmailTextBox.Location = New System.Drawing.Point(112, 100)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.EmailTextBox, True)
        Me.EmailTextBox.Size = New System.Drawing.Size(221, 20)
        Me.EmailTextBox.TabIndex = 7
        '
        'Business_NameTextBox
        '
        Me.Business_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "DisplayName", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Business_NameTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Business_NameTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Business_NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Business_NameTextBox.Location = New System.Drawing.Point(112, 24)
        Me.Business_NameTextBox.Name = "Business_NameTextBox"
        Me.Business_NameTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Business_NameTextBox, True)
        Me.Business_NameTextBox.Size = New System.Drawing.Size(221, 20)
        Me.Business_NameTextBox.TabIndex = 1
        '
        'TitleTextBox
        '
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Title", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TitleTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_TitleTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TitleTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.TitleTextBox.Location = New System.Drawing.Point(112, 25)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.TitleTextBox, True)
        Me.TitleTextBox.Size = New System.Drawing.Size(221, 20)
        Me.TitleTextBox.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(503, 20)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(171, 160)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Label6"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Description", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_DescriptionTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(111, 52)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(386, 113)
        Me.DescriptionTextBox.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.TabPage2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_TabPage2_1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TabPage2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.CNetHelpProvider.SetShowHelp(Me.TabPage2, True)
        Me.TabPage2.Size = New System.Drawing.Size(680, 317)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Vendor & Accounting"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_SplitContainer4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.AutoScroll = True
        Me.SplitContainer4.Panel1.Controls.Add(Me.faxnbrtextbox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Phone_NbrTextBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Label11)
        Me.SplitContainer4.Panel1.Controls.Add(Label10)
        Me.SplitContainer4.Panel1.Controls.Add(Label8)
        Me.SplitContainer4.Panel1.Controls.Add(AddressLabel)
        Me.SplitContainer4.Panel1.Controls.Add(Zip_CodeLabel)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Zip_CodeTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(StateLabel)
        Me.SplitContainer4.Panel1.Controls.Add(Me.AddressTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.StateTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.EmailTextBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.cmbVendor)
        Me.SplitContainer4.Panel1.Controls.Add(Fax_NbrLabel)
        Me.SplitContainer4.Panel1.Controls.Add(Me.CityTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(EmailLabel1)
        Me.SplitContainer4.Panel1.Controls.Add(Phone_NbrLabel1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.NotesTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Label9)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel1, True)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.btnBill)
        Me.SplitContainer4.Panel2.Controls.Add(Me.NumericUpDown1)
        Me.SplitContainer4.Panel2.Controls.Add(HoursLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Check_Date_PaidTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Check_Date_PaidLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Est_Comp_DateLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Act_Comp_DateLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Act_Comp_DateDateTimePicker)
        Me.SplitContainer4.Panel2.Controls.Add(Check_AmtLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Est_Comp_DateDateTimePicker)
        Me.SplitContainer4.Panel2.Controls.Add(Label5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Check_NbrTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer4.Panel2.Controls.Add(GL_AcctLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Check_AmtTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Est_CostTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Check_NbrLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Est_CostLabel)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Act_CostTextBox)
        Me.SplitContainer4.Panel2.Controls.Add(Act_CostLabel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel2, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4, True)
        Me.SplitContainer4.Size = New System.Drawing.Size(674, 311)
        Me.SplitContainer4.SplitterDistance = 200
        Me.SplitContainer4.TabIndex = 7
        '
        'faxnbrtextbox
        '
        Me.faxnbrtextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Fax_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.faxnbrtextbox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_faxnbrtextbox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.faxnbrtextbox, System.Windows.Forms.HelpNavigator.Topic)
        Me.faxnbrtextbox.Location = New System.Drawing.Point(464, 50)
        Me.faxnbrtextbox.Mask = "(999) 000-0000 "
        Me.faxnbrtextbox.Name = "faxnbrtextbox"
        Me.faxnbrtextbox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.faxnbrtextbox, True)
        Me.faxnbrtextbox.Size = New System.Drawing.Size(100, 20)
        Me.faxnbrtextbox.TabIndex = 108
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        '
        'Phone_NbrTextBox1
        '
        Me.Phone_NbrTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Phone_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Phone_NbrTextBox1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Phone_NbrTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Phone_NbrTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Phone_NbrTextBox1.Location = New System.Drawing.Point(464, 25)
        Me.Phone_NbrTextBox1.Mask = "(999) 000-0000 "
        Me.Phone_NbrTextBox1.Name = "Phone_NbrTextBox1"
        Me.Phone_NbrTextBox1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Phone_NbrTextBox1, True)
        Me.Phone_NbrTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Phone_NbrTextBox1.TabIndex = 107
        '
        'Zip_CodeTextBox
        '
        Me.Zip_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Zip_Code", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Zip_CodeTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Zip_CodeTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Zip_CodeTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Zip_CodeTextBox.Location = New System.Drawing.Point(464, 76)
        Me.Zip_CodeTextBox.Name = "Zip_CodeTextBox"
        Me.Zip_CodeTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Zip_CodeTextBox, True)
        Me.Zip_CodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Zip_CodeTextBox.TabIndex = 65
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Address", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.AddressTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_AddressTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.AddressTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.AddressTextBox.Location = New System.Drawing.Point(112, 50)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.AddressTextBox, True)
        Me.AddressTextBox.Size = New System.Drawing.Size(271, 20)
        Me.AddressTextBox.TabIndex = 55
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "State", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.StateTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_StateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.StateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.StateTextBox.Location = New System.Drawing.Point(318, 78)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.StateTextBox, True)
        Me.StateTextBox.Size = New System.Drawing.Size(65, 20)
        Me.StateTextBox.TabIndex = 64
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Email", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.EmailTextBox1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_EmailTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.EmailTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.EmailTextBox1.Location = New System.Drawing.Point(111, 104)
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.EmailTextBox1, True)
        Me.EmailTextBox1.Size = New System.Drawing.Size(275, 20)
        Me.EmailTextBox1.TabIndex = 57
        '
        'cmbVendor
        '
        Me.cmbVendor.DataSource = Me.VendorBindingSource
        Me.cmbVendor.DisplayMember = "Vendor_Name"
        Me.cmbVendor.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbVendor, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_cmbVendor")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbVendor, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbVendor.Location = New System.Drawing.Point(112, 23)
        Me.cmbVendor.Name = "cmbVendor"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbVendor, True)
        Me.cmbVendor.Size = New System.Drawing.Size(271, 21)
        Me.cmbVendor.TabIndex = 62
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "City", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CityTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_CityTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CityTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CityTextBox.Location = New System.Drawing.Point(112, 78)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.CityTextBox, True)
        Me.CityTextBox.Size = New System.Drawing.Size(139, 20)
        Me.CityTextBox.TabIndex = 60
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Notes", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.NotesTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_NotesTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NotesTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.NotesTextBox.Location = New System.Drawing.Point(111, 130)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.NotesTextBox, True)
        Me.NotesTextBox.Size = New System.Drawing.Size(542, 67)
        Me.NotesTextBox.TabIndex = 52
        '
        'btnBill
        '
        Me.btnBill.Location = New System.Drawing.Point(403, 75)
        Me.btnBill.Name = "btnBill"
        Me.btnBill.Size = New System.Drawing.Size(97, 21)
        Me.btnBill.TabIndex = 28
        Me.btnBill.Text = "Create Charge"
        Me.btnBill.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WorkOrderBindingSource, "Hours", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0D))
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_NumericUpDown1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(301, 27)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown1, True)
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown1.TabIndex = 27
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Check_Date_PaidTextBox
        '
        Me.Check_Date_PaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Check_Date_Paid", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_Date_PaidTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Check_Date_PaidTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_Date_PaidTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_Date_PaidTextBox.Location = New System.Drawing.Point(566, 78)
        Me.Check_Date_PaidTextBox.Name = "Check_Date_PaidTextBox"
        Me.Check_Date_PaidTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Check_Date_PaidTextBox, True)
        Me.Check_Date_PaidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_Date_PaidTextBox.TabIndex = 22
        '
        'Act_Comp_DateDateTimePicker
        '
        Me.Act_Comp_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WorkOrderBindingSource, "Act_Comp_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Act_Comp_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Act_Comp_DateDateTimePicker, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Act_Comp_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Act_Comp_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Act_Comp_DateDateTimePicker.Location = New System.Drawing.Point(85, 74)
        Me.Act_Comp_DateDateTimePicker.Name = "Act_Comp_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Act_Comp_DateDateTimePicker, True)
        Me.Act_Comp_DateDateTimePicker.Size = New System.Drawing.Size(99, 20)
        Me.Act_Comp_DateDateTimePicker.TabIndex = 26
        '
        'Est_Comp_DateDateTimePicker
        '
        Me.Est_Comp_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WorkOrderBindingSource, "Est_Comp_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Est_Comp_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Est_Comp_DateDateTimePicker, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Est_Comp_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Est_Comp_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Est_Comp_DateDateTimePicker.Location = New System.Drawing.Point(85, 52)
        Me.Est_Comp_DateDateTimePicker.Name = "Est_Comp_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Est_Comp_DateDateTimePicker, True)
        Me.Est_Comp_DateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Est_Comp_DateDateTimePicker.TabIndex = 3
        '
        'Check_NbrTextBox
        '
        Me.Check_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Check_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_NbrTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Check_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_NbrTextBox.Location = New System.Drawing.Point(566, 27)
        Me.Check_NbrTextBox.Name = "Check_NbrTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Check_NbrTextBox, True)
        Me.Check_NbrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_NbrTextBox.TabIndex = 14
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(85, 30)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(172, 21)
        Me.UsrAcct1.TabIndex = 23
        '
        'Check_AmtTextBox
        '
        Me.Check_AmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Check_Amt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_AmtTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Check_AmtTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_AmtTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_AmtTextBox.Location = New System.Drawing.Point(566, 51)
        Me.Check_AmtTextBox.Name = "Check_AmtTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Check_AmtTextBox, True)
        Me.Check_AmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_AmtTextBox.TabIndex = 17
        Me.Check_AmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Est_CostTextBox
        '
        Me.Est_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Est_Cost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Est_CostTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Est_CostTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Est_CostTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Est_CostTextBox.Location = New System.Drawing.Point(301, 52)
        Me.Est_CostTextBox.Name = "Est_CostTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Est_CostTextBox, True)
        Me.Est_CostTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Est_CostTextBox.TabIndex = 18
        Me.Est_CostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Act_CostTextBox
        '
        Me.Act_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkOrderBindingSource, "Act_Cost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Act_CostTextBox, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_Act_CostTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Act_CostTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Act_CostTextBox.Location = New System.Drawing.Point(301, 75)
        Me.Act_CostTextBox.Name = "Act_CostTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Act_CostTextBox, True)
        Me.Act_CostTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Act_CostTextBox.TabIndex = 21
        Me.Act_CostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitBindingSource
        '
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'WorkOrderTableAdapter
        '
        Me.WorkOrderTableAdapter.ClearBeforeFill = True
        '
        'WorkOrderBindingNavigator
        '
        Me.WorkOrderBindingNavigator.AddNewItem = Nothing
        Me.WorkOrderBindingNavigator.BindingSource = Me.WorkOrderBindingSource
        Me.WorkOrderBindingNavigator.CountItem = Nothing
        Me.WorkOrderBindingNavigator.DeleteItem = Nothing
        Me.WorkOrderBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.WorkOrderBindingNavigator, "2008Prototype_Form_frmWorkOrders.htm#frmWorkOrders_WorkOrderBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WorkOrderBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.WorkOrderBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.btnClear, Me.BindingNavigatorDeleteItem, Me.WorkOrderBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.btnCurrent, Me.btnAll, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripButton1, Me.btnReports, Me.btnPrintWO})
        Me.WorkOrderBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.WorkOrderBindingNavigator.MoveFirstItem = Nothing
        Me.WorkOrderBindingNavigator.MoveLastItem = Nothing
        Me.WorkOrderBindingNavigator.MoveNextItem = Nothing
        Me.WorkOrderBindingNavigator.MovePreviousItem = Nothing
        Me.WorkOrderBindingNavigator.Name = "WorkOrderBindingNavigator"
        Me.WorkOrderBindingNavigator.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.WorkOrderBindingNavigator, True)
        Me.WorkOrderBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.WorkOrderBindingNavigator.TabIndex = 1
        Me.WorkOrderBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "New"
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
        '
        'WorkOrderBindingNavigatorSaveItem
        '
        Me.WorkOrderBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WorkOrderBindingNavigatorSaveItem.Image = CType(resources.GetObject("WorkOrderBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.WorkOrderBindingNavigatorSaveItem.Name = "WorkOrderBindingNavigatorSaveItem"
        Me.WorkOrderBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.WorkOrderBindingNavigatorSaveItem.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnCurrent
        '
        Me.btnCurrent.Checked = True
        Me.btnCurrent.CheckOnClick = True
        Me.btnCurrent.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btnCurrent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCurrent.Image = CType(resources.GetObject("btnCurrent.Image"), System.Drawing.Image)
        Me.btnCurrent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCurrent.Name = "btnCurrent"
        Me.btnCurrent.Size = New System.Drawing.Size(23, 22)
        Me.btnCurrent.Text = "Current"
        Me.btnCurrent.ToolTipText = "Show Current Property"
        '
        'btnAll
        '
        Me.btnAll.CheckOnClick = True
        Me.btnAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAll.Image = CType(resources.GetObject("btnAll.Image"), System.Drawing.Image)
        Me.btnAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(23, 22)
        Me.btnAll.Text = "All"
        Me.btnAll.ToolTipText = "Show All Properties"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripLabel1.Text = "Status:"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Closed", "Invoiced", "Open"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Sorted = True
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(6, 25)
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
        'btnPrintWO
        '
        Me.btnPrintWO.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrintWO.Image = CType(resources.GetObject("btnPrintWO.Image"), System.Drawing.Image)
        Me.btnPrintWO.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintWO.Name = "btnPrintWO"
        Me.btnPrintWO.Size = New System.Drawing.Size(23, 22)
        Me.btnPrintWO.Text = "&Print WO"
        Me.btnPrintWO.ToolTipText = "Print Work Order"
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'CheckBookTableAdapter
        '
        Me.CheckBookTableAdapter.ClearBeforeFill = True
        '
        'TreeviewPropBindingsource
        '
        Me.TreeviewPropBindingsource.DataMember = "Property"
        Me.TreeviewPropBindingsource.DataSource = Me._2008dataDataSet
        '
        'TreeviewUnitBindingSource
        '
        Me.TreeviewUnitBindingSource.DataMember = "Unit"
        Me.TreeviewUnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmWorkOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.WorkOrderBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmWorkOrders.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWorkOrders"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "WorkOrders"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.WorkOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.CheckBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkOrderBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WorkOrderBindingNavigator.ResumeLayout(False)
        Me.WorkOrderBindingNavigator.PerformLayout()
        CType(Me.TreeviewPropBindingsource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeviewUnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
