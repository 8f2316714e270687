Partial Class frmMailMerge
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailMerge))
    Me.btnTenant = New System.Windows.Forms.RadioButton
    Me.btnVendor = New System.Windows.Forms.RadioButton
    Me.btnProp = New System.Windows.Forms.RadioButton
    Me.btnOwner = New System.Windows.Forms.RadioButton
    Me.btnCustom = New System.Windows.Forms.RadioButton
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label10 = New System.Windows.Forms.Label
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.RadioButton2 = New System.Windows.Forms.RadioButton
    Me.RadioButton1 = New System.Windows.Forms.RadioButton
    Me.btnPath = New System.Windows.Forms.Button
    Me.Label6 = New System.Windows.Forms.Label
    Me.TextBox2 = New System.Windows.Forms.TextBox
    Me.btnFile = New System.Windows.Forms.Button
    Me.File = New System.Windows.Forms.Label
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.lblStatus = New System.Windows.Forms.Label
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
    Me.dgOwner = New System.Windows.Forms.DataGridView
    Me.chkOwner = New System.Windows.Forms.DataGridViewCheckBoxColumn
    Me.PropertyNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.OwnerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDO = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
    Me.dgProp = New System.Windows.Forms.DataGridView
    Me.chkProp = New System.Windows.Forms.DataGridViewCheckBoxColumn
    Me.PropertyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDP = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.dgtenant = New System.Windows.Forms.DataGridView
    Me.chkTenant = New System.Windows.Forms.DataGridViewCheckBoxColumn
    Me.Prop = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.UnitNbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDT = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Property_Id = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.dgvendor = New System.Windows.Forms.DataGridView
    Me.chkVendor = New System.Windows.Forms.DataGridViewCheckBoxColumn
    Me.Vendor_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDV = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.UsrCkSelect1 = New usrCkSelect
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button1 = New System.Windows.Forms.Button
    Me.Label12 = New System.Windows.Forms.Label
    Me.TextBox3 = New System.Windows.Forms.TextBox
    Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
    Me.DataDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
    Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Me.WizardTemplate1 = New GNWizardFrameWork.WizardTemplate
    Me.WizardPage4 = New GNWizardFrameWork.WizardPage
    Me.btnLease = New System.Windows.Forms.RadioButton
    Me.Label16 = New System.Windows.Forms.Label
    Me.WizardPage5 = New GNWizardFrameWork.WizardPage
    Me.WizardPage6 = New GNWizardFrameWork.WizardPage
    Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
    Me.txtSql = New System.Windows.Forms.TextBox
    Me.Button3 = New System.Windows.Forms.Button
    Me.dgLeases = New System.Windows.Forms.DataGridView
    Me.Merge = New System.Windows.Forms.DataGridViewCheckBoxColumn
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.LeasesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Label15 = New System.Windows.Forms.Label
    Me.cmbStatus = New System.Windows.Forms.ComboBox
    Me.Label11 = New System.Windows.Forms.Label
    Me.Label14 = New System.Windows.Forms.Label
    Me.UsrPropSelect1 = New usrPropSelect
    Me.Label13 = New System.Windows.Forms.Label
    Me.lblStatus2 = New System.Windows.Forms.Label
    Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
    Me.Owner_PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.Owner_PropertyTableAdapter
    Me.LeasesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.LeasesTableAdapter
    Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    CType(Me.dgOwner, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgProp, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgtenant, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgvendor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.WizardTemplate1.SuspendLayout()
    Me.WizardPage4.SuspendLayout()
    Me.WizardPage5.SuspendLayout()
    Me.WizardPage6.SuspendLayout()
    Me.SplitContainer2.Panel1.SuspendLayout()
    Me.SplitContainer2.Panel2.SuspendLayout()
    Me.SplitContainer2.SuspendLayout()
    CType(Me.dgLeases, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LeasesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    'btnTenant
    Me.btnTenant.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnTenant, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnTenant")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnTenant, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnTenant.Location = New System.Drawing.Point(74, 112)
    Me.btnTenant.Name = "btnTenant"
    Me.CNetHelpProvider.SetShowHelp(Me.btnTenant, True)
    Me.btnTenant.Size = New System.Drawing.Size(59, 17)
    Me.btnTenant.TabIndex = 2
    Me.btnTenant.Text = "Tenant"
    Me.btnTenant.UseVisualStyleBackColor = True
    'btnVendor
    Me.btnVendor.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnVendor, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnVendor")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnVendor, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnVendor.Location = New System.Drawing.Point(74, 150)
    Me.btnVendor.Name = "btnVendor"
    Me.CNetHelpProvider.SetShowHelp(Me.btnVendor, True)
    Me.btnVendor.Size = New System.Drawing.Size(59, 17)
    Me.btnVendor.TabIndex = 3
    Me.btnVendor.Text = "Vendor"
    Me.btnVendor.UseVisualStyleBackColor = True
    'btnProp
    Me.btnProp.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnProp, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnProp")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnProp, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnProp.Location = New System.Drawing.Point(74, 74)
    Me.btnProp.Name = "btnProp"
    Me.CNetHelpProvider.SetShowHelp(Me.btnProp, True)
    Me.btnProp.Size = New System.Drawing.Size(64, 17)
    Me.btnProp.TabIndex = 1
    Me.btnProp.Text = "Property"
    Me.btnProp.UseVisualStyleBackColor = True
    'btnOwner
    Me.btnOwner.AutoSize = True
    Me.btnOwner.Checked = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnOwner, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnOwner")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnOwner, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnOwner.Location = New System.Drawing.Point(74, 36)
    Me.btnOwner.Name = "btnOwner"
    Me.CNetHelpProvider.SetShowHelp(Me.btnOwner, True)
    Me.btnOwner.Size = New System.Drawing.Size(56, 17)
    Me.btnOwner.TabIndex = 0
    Me.btnOwner.TabStop = True
    Me.btnOwner.Text = "Owner"
    Me.btnOwner.UseVisualStyleBackColor = True
    'btnCustom
    Me.btnCustom.AutoSize = True
    Me.btnCustom.Enabled = False
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnCustom, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnCustom")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnCustom, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnCustom.Location = New System.Drawing.Point(74, 226)
    Me.btnCustom.Name = "btnCustom"
    Me.CNetHelpProvider.SetShowHelp(Me.btnCustom, True)
    Me.btnCustom.Size = New System.Drawing.Size(60, 17)
    Me.btnCustom.TabIndex = 4
    Me.btnCustom.Text = "Custom"
    Me.btnCustom.UseVisualStyleBackColor = True
    Me.btnCustom.Visible = False
    'Label1
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label1.Location = New System.Drawing.Point(91, 53)
    Me.Label1.Name = "Label1"
    Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
    Me.Label1.Size = New System.Drawing.Size(228, 13)
    Me.Label1.TabIndex = 5
    Me.Label1.Text = "Create letters, forms and 1099s for your owners"
    'Label2
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label2.Location = New System.Drawing.Point(91, 128)
    Me.Label2.Name = "Label2"
    Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
    Me.Label2.Size = New System.Drawing.Size(269, 13)
    Me.Label2.TabIndex = 6
    Me.Label2.Text = "Create notices, forms and letters, forms for your Tenants"
    'Label3
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label3")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label3.Location = New System.Drawing.Point(91, 91)
    Me.Label3.Name = "Label3"
    Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
    Me.Label3.Size = New System.Drawing.Size(293, 13)
    Me.Label3.TabIndex = 7
    Me.Label3.Text = "Create leases, marketing pieces and forms for your properties"
    'Label5
    Me.Label5.AutoSize = True
    Me.Label5.Enabled = False
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label5")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label5.Location = New System.Drawing.Point(91, 243)
    Me.Label5.Name = "Label5"
    Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
    Me.Label5.Size = New System.Drawing.Size(321, 13)
    Me.Label5.TabIndex = 9
    Me.Label5.Text = "Create letters, forms and other documents specific to your business"
    Me.Label5.Visible = False
    'Label4
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label4")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label4.Location = New System.Drawing.Point(91, 167)
    Me.Label4.Name = "Label4"
    Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
    Me.Label4.Size = New System.Drawing.Size(338, 13)
    Me.Label4.TabIndex = 8
    Me.Label4.Text = "Create release of liens, letters, agreements and 1099s for your vendors"
    'Label10
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label10")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label10.Location = New System.Drawing.Point(36, 3)
    Me.Label10.Name = "Label10"
    Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
    Me.Label10.Size = New System.Drawing.Size(477, 34)
    Me.Label10.TabIndex = 10
    Me.Label10.Text = "A mail merge document is a Microsoft Word document where codes  in the text are r" & _
        "eplaced with data from your database when  the document is printed."
    'SplitContainer1
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_SplitContainer1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer1.Name = "SplitContainer1"
    Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
    'SplitContainer1.Panel1
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label9)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
    Me.SplitContainer1.Panel1.Controls.Add(Me.RadioButton2)
    Me.SplitContainer1.Panel1.Controls.Add(Me.RadioButton1)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnPath)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
    Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox2)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnFile)
    Me.SplitContainer1.Panel1.Controls.Add(Me.File)
    Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
    Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Panel1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
    Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
    'SplitContainer1.Panel2
    Me.SplitContainer1.Panel2.Controls.Add(Me.lblStatus)
    Me.SplitContainer1.Panel2.Controls.Add(Me.ProgressBar1)
    Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Panel2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
    Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
    Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
    Me.SplitContainer1.Size = New System.Drawing.Size(592, 277)
    Me.SplitContainer1.SplitterDistance = 229
    Me.SplitContainer1.TabIndex = 0
    'Label9
    Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label9")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label9.Location = New System.Drawing.Point(93, 116)
    Me.Label9.Name = "Label9"
    Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
    Me.Label9.Size = New System.Drawing.Size(417, 28)
    Me.Label9.TabIndex = 10
    Me.Label9.Text = "Create a new Microsoft Word Document with fields for data from your database, usin" & _
        "g Word's Mail Merge functions."
    'Label8
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label8")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label8.Location = New System.Drawing.Point(93, 59)
    Me.Label8.Name = "Label8"
    Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
    Me.Label8.Size = New System.Drawing.Size(417, 28)
    Me.Label8.TabIndex = 9
    Me.Label8.Text = "Choose an existing Microsoft Word document, either supplied by LorlaRex Software" & _
        ", or that you have created yourself."
    'Label7
    Me.Label7.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label7")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label7.Location = New System.Drawing.Point(35, 12)
    Me.Label7.Name = "Label7"
    Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
    Me.Label7.Size = New System.Drawing.Size(454, 13)
    Me.Label7.TabIndex = 8
    Me.Label7.Text = "The document you select here will have fields filled with information from your cu" & _
        "rrent database."
    'RadioButton2
    Me.RadioButton2.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_RadioButton2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
    Me.RadioButton2.Location = New System.Drawing.Point(74, 96)
    Me.RadioButton2.Name = "RadioButton2"
    Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
    Me.RadioButton2.Size = New System.Drawing.Size(99, 17)
    Me.RadioButton2.TabIndex = 7
    Me.RadioButton2.Text = "New Document"
    Me.RadioButton2.UseVisualStyleBackColor = True
    'RadioButton1
    Me.RadioButton1.AutoSize = True
    Me.RadioButton1.Checked = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_RadioButton1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
    Me.RadioButton1.Location = New System.Drawing.Point(74, 40)
    Me.RadioButton1.Name = "RadioButton1"
    Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
    Me.RadioButton1.Size = New System.Drawing.Size(113, 17)
    Me.RadioButton1.TabIndex = 6
    Me.RadioButton1.TabStop = True
    Me.RadioButton1.Text = "Existing Document"
    Me.RadioButton1.UseVisualStyleBackColor = True
    'btnPath
    Me.btnPath.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnPath, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnPath")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnPath, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnPath.Location = New System.Drawing.Point(464, 162)
    Me.btnPath.Name = "btnPath"
    Me.CNetHelpProvider.SetShowHelp(Me.btnPath, True)
    Me.btnPath.Size = New System.Drawing.Size(25, 23)
    Me.btnPath.TabIndex = 5
    Me.btnPath.Text = "..."
    Me.btnPath.UseVisualStyleBackColor = True
    Me.btnPath.Visible = False
    'Label6
    Me.Label6.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label6")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label6.Location = New System.Drawing.Point(39, 167)
    Me.Label6.Name = "Label6"
    Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
    Me.Label6.Size = New System.Drawing.Size(32, 13)
    Me.Label6.TabIndex = 4
    Me.Label6.Text = "Path:"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Label6.Visible = False
    'TextBox2
    Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_TextBox2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
    Me.TextBox2.Location = New System.Drawing.Point(74, 164)
    Me.TextBox2.Name = "TextBox2"
    Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
    Me.TextBox2.Size = New System.Drawing.Size(384, 20)
    Me.TextBox2.TabIndex = 3
    Me.TextBox2.Visible = False
    'btnFile
    Me.btnFile.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnFile, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnFile")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnFile, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnFile.Location = New System.Drawing.Point(464, 189)
    Me.btnFile.Name = "btnFile"
    Me.CNetHelpProvider.SetShowHelp(Me.btnFile, True)
    Me.btnFile.Size = New System.Drawing.Size(25, 23)
    Me.btnFile.TabIndex = 2
    Me.btnFile.Text = "..."
    Me.btnFile.UseVisualStyleBackColor = True
    'File
    Me.File.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.File, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_File")
    Me.CNetHelpProvider.SetHelpNavigator(Me.File, System.Windows.Forms.HelpNavigator.Topic)
    Me.File.Location = New System.Drawing.Point(13, 194)
    Me.File.Name = "File"
    Me.CNetHelpProvider.SetShowHelp(Me.File, True)
    Me.File.Size = New System.Drawing.Size(59, 13)
    Me.File.TabIndex = 1
    Me.File.Text = "Document:"
    Me.File.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    'TextBox1
    Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_TextBox1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
    Me.TextBox1.Location = New System.Drawing.Point(74, 190)
    Me.TextBox1.Name = "TextBox1"
    Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
    Me.TextBox1.Size = New System.Drawing.Size(384, 20)
    Me.TextBox1.TabIndex = 0
    'lblStatus
    Me.CNetHelpProvider.SetHelpKeyword(Me.lblStatus, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_lblStatus")
    Me.CNetHelpProvider.SetHelpNavigator(Me.lblStatus, System.Windows.Forms.HelpNavigator.Topic)
    Me.lblStatus.Location = New System.Drawing.Point(76, 27)
    Me.lblStatus.Name = "lblStatus"
    Me.CNetHelpProvider.SetShowHelp(Me.lblStatus, True)
    Me.lblStatus.Size = New System.Drawing.Size(382, 15)
    Me.lblStatus.TabIndex = 1
    Me.lblStatus.Text = "Creating Merge document..."
    'ProgressBar1
    Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_ProgressBar1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
    Me.ProgressBar1.Location = New System.Drawing.Point(74, 3)
    Me.ProgressBar1.Name = "ProgressBar1"
    Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
    Me.ProgressBar1.Size = New System.Drawing.Size(384, 15)
    Me.ProgressBar1.TabIndex = 0
    'dgOwner
    Me.dgOwner.AllowUserToAddRows = False
    Me.dgOwner.AllowUserToDeleteRows = False
    Me.dgOwner.AutoGenerateColumns = False
    Me.dgOwner.BackgroundColor = System.Drawing.SystemColors.ButtonFace
    Me.dgOwner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgOwner.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkOwner, Me.PropertyNameDataGridViewTextBoxColumn1, Me.OwnerNameDataGridViewTextBoxColumn, Me.IDO})
    Me.dgOwner.DataSource = Me.OwnerBindingSource
    Me.CNetHelpProvider.SetHelpKeyword(Me.dgOwner, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_dgOwner")
    Me.CNetHelpProvider.SetHelpNavigator(Me.dgOwner, System.Windows.Forms.HelpNavigator.Topic)
    Me.dgOwner.Location = New System.Drawing.Point(75, 85)
    Me.dgOwner.Name = "dgOwner"
    Me.dgOwner.RowHeadersVisible = False
    Me.dgOwner.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.CNetHelpProvider.SetShowHelp(Me.dgOwner, True)
    Me.dgOwner.Size = New System.Drawing.Size(431, 147)
    Me.dgOwner.TabIndex = 0
    'chkOwner
    Me.chkOwner.HeaderText = "Merge"
    Me.chkOwner.MinimumWidth = 50
    Me.chkOwner.Name = "chkOwner"
    Me.chkOwner.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.chkOwner.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    Me.chkOwner.Width = 50
    'PropertyNameDataGridViewTextBoxColumn1
    Me.PropertyNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
    Me.PropertyNameDataGridViewTextBoxColumn1.DataPropertyName = "Property_Name"
    Me.PropertyNameDataGridViewTextBoxColumn1.HeaderText = "Property"
    Me.PropertyNameDataGridViewTextBoxColumn1.Name = "PropertyNameDataGridViewTextBoxColumn1"
    Me.PropertyNameDataGridViewTextBoxColumn1.ReadOnly = True
    Me.PropertyNameDataGridViewTextBoxColumn1.Width = 71
    'OwnerNameDataGridViewTextBoxColumn
    Me.OwnerNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.OwnerNameDataGridViewTextBoxColumn.DataPropertyName = "Owner_Name"
    Me.OwnerNameDataGridViewTextBoxColumn.HeaderText = "Name"
    Me.OwnerNameDataGridViewTextBoxColumn.Name = "OwnerNameDataGridViewTextBoxColumn"
    Me.OwnerNameDataGridViewTextBoxColumn.ReadOnly = True
    'IDO
    Me.IDO.DataPropertyName = "ID"
    Me.IDO.HeaderText = "Column1"
    Me.IDO.Name = "IDO"
    Me.IDO.Visible = False
    'OwnerBindingSource
    Me.OwnerBindingSource.DataMember = "Owner_Property"
    Me.OwnerBindingSource.DataSource = Me._2008dataDataSet
    '_2008dataDataSet
    Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
    Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    'dgProp
    Me.dgProp.AllowUserToAddRows = False
    Me.dgProp.AllowUserToDeleteRows = False
    Me.dgProp.AutoGenerateColumns = False
    Me.dgProp.BackgroundColor = System.Drawing.SystemColors.ButtonFace
    Me.dgProp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgProp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkProp, Me.PropertyNameDataGridViewTextBoxColumn, Me.IDP})
    Me.dgProp.DataSource = Me.PropertyBindingSource
    Me.CNetHelpProvider.SetHelpKeyword(Me.dgProp, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_dgProp")
    Me.CNetHelpProvider.SetHelpNavigator(Me.dgProp, System.Windows.Forms.HelpNavigator.Topic)
    Me.dgProp.Location = New System.Drawing.Point(87, 85)
    Me.dgProp.Name = "dgProp"
    Me.dgProp.RowHeadersVisible = False
    Me.dgProp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.CNetHelpProvider.SetShowHelp(Me.dgProp, True)
    Me.dgProp.Size = New System.Drawing.Size(419, 179)
    Me.dgProp.TabIndex = 5
    'chkProp
    Me.chkProp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.chkProp.HeaderText = "Merge"
    Me.chkProp.MinimumWidth = 50
    Me.chkProp.Name = "chkProp"
    Me.chkProp.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.chkProp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    Me.chkProp.Width = 50
    'PropertyNameDataGridViewTextBoxColumn
    Me.PropertyNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.PropertyNameDataGridViewTextBoxColumn.DataPropertyName = "Property_Name"
    Me.PropertyNameDataGridViewTextBoxColumn.HeaderText = "Property"
    Me.PropertyNameDataGridViewTextBoxColumn.Name = "PropertyNameDataGridViewTextBoxColumn"
    Me.PropertyNameDataGridViewTextBoxColumn.ReadOnly = True
    'IDP
    Me.IDP.DataPropertyName = "ID"
    Me.IDP.HeaderText = "ID"
    Me.IDP.Name = "IDP"
    Me.IDP.Visible = False
    'PropertyBindingSource
    Me.PropertyBindingSource.DataMember = "Property"
    Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
    'dgtenant
    Me.dgtenant.AllowUserToAddRows = False
    Me.dgtenant.AllowUserToDeleteRows = False
    Me.dgtenant.AutoGenerateColumns = False
    Me.dgtenant.BackgroundColor = System.Drawing.SystemColors.ButtonFace
    Me.dgtenant.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgtenant.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkTenant, Me.Prop, Me.UnitNbrDataGridViewTextBoxColumn, Me.DisplayName, Me.IDT, Me.Property_Id})
    Me.dgtenant.DataSource = Me.TenantBindingSource
    Me.CNetHelpProvider.SetHelpKeyword(Me.dgtenant, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_dgtenant")
    Me.CNetHelpProvider.SetHelpNavigator(Me.dgtenant, System.Windows.Forms.HelpNavigator.Topic)
    Me.dgtenant.Location = New System.Drawing.Point(54, 123)
    Me.dgtenant.Name = "dgtenant"
    Me.dgtenant.RowHeadersVisible = False
    Me.dgtenant.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.CNetHelpProvider.SetShowHelp(Me.dgtenant, True)
    Me.dgtenant.Size = New System.Drawing.Size(419, 141)
    Me.dgtenant.TabIndex = 6
    'chkTenant
    Me.chkTenant.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.chkTenant.HeaderText = "Merge"
    Me.chkTenant.MinimumWidth = 50
    Me.chkTenant.Name = "chkTenant"
    Me.chkTenant.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.chkTenant.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    Me.chkTenant.Width = 50
    'Prop
    Me.Prop.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
    Me.Prop.HeaderText = "Property"
    Me.Prop.Name = "Prop"
    Me.Prop.ReadOnly = True
    Me.Prop.Width = 71
    'UnitNbrDataGridViewTextBoxColumn
    Me.UnitNbrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
    Me.UnitNbrDataGridViewTextBoxColumn.DataPropertyName = "Unit_Nbr"
    Me.UnitNbrDataGridViewTextBoxColumn.HeaderText = "Unit "
    Me.UnitNbrDataGridViewTextBoxColumn.Name = "UnitNbrDataGridViewTextBoxColumn"
    Me.UnitNbrDataGridViewTextBoxColumn.ReadOnly = True
    Me.UnitNbrDataGridViewTextBoxColumn.Width = 51
    'DisplayName
    Me.DisplayName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.DisplayName.DataPropertyName = "DisplayName"
    Me.DisplayName.HeaderText = "Name"
    Me.DisplayName.Name = "DisplayName"
    Me.DisplayName.ReadOnly = True
    'IDT
    Me.IDT.DataPropertyName = "ID"
    Me.IDT.HeaderText = "Column1"
    Me.IDT.Name = "IDT"
    Me.IDT.Visible = False
    'Property_Id
    Me.Property_Id.DataPropertyName = "Property_Id"
    Me.Property_Id.HeaderText = "Property_Id"
    Me.Property_Id.Name = "Property_Id"
    Me.Property_Id.Visible = False
    'TenantBindingSource
    Me.TenantBindingSource.DataMember = "Tenant"
    Me.TenantBindingSource.DataSource = Me._2008dataDataSet
    'dgvendor
    Me.dgvendor.AllowUserToAddRows = False
    Me.dgvendor.AllowUserToDeleteRows = False
    Me.dgvendor.AutoGenerateColumns = False
    Me.dgvendor.BackgroundColor = System.Drawing.SystemColors.ButtonFace
    Me.dgvendor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgvendor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkVendor, Me.Vendor_Name, Me.IDV})
    Me.dgvendor.DataSource = Me.VendorBindingSource
    Me.CNetHelpProvider.SetHelpKeyword(Me.dgvendor, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_dgvendor")
    Me.CNetHelpProvider.SetHelpNavigator(Me.dgvendor, System.Windows.Forms.HelpNavigator.Topic)
    Me.dgvendor.Location = New System.Drawing.Point(54, 101)
    Me.dgvendor.Name = "dgvendor"
    Me.dgvendor.RowHeadersVisible = False
    Me.dgvendor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.CNetHelpProvider.SetShowHelp(Me.dgvendor, True)
    Me.dgvendor.Size = New System.Drawing.Size(440, 176)
    Me.dgvendor.TabIndex = 4
    'chkVendor
    Me.chkVendor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
    Me.chkVendor.HeaderText = "Merge"
    Me.chkVendor.Name = "chkVendor"
    Me.chkVendor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.chkVendor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    Me.chkVendor.Width = 62
    'Vendor_Name
    Me.Vendor_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Vendor_Name.DataPropertyName = "Vendor_Name"
    Me.Vendor_Name.HeaderText = "Name"
    Me.Vendor_Name.Name = "Vendor_Name"
    Me.Vendor_Name.ReadOnly = True
    'IDV
    Me.IDV.DataPropertyName = "ID"
    Me.IDV.HeaderText = "ID"
    Me.IDV.Name = "IDV"
    Me.IDV.Visible = False
    'VendorBindingSource
    Me.VendorBindingSource.DataMember = "Vendor"
    Me.VendorBindingSource.DataSource = Me._2008dataDataSet
    'UsrCkSelect1
    Me.UsrCkSelect1.Checkbook = New System.Guid("00000000-0000-0000-0000-000000000000")
    Me.CNetHelpProvider.SetHelpKeyword(Me.UsrCkSelect1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_usrCkSelect")
    Me.CNetHelpProvider.SetHelpNavigator(Me.UsrCkSelect1, System.Windows.Forms.HelpNavigator.Topic)
    Me.UsrCkSelect1.Location = New System.Drawing.Point(75, 31)
    Me.UsrCkSelect1.Name = "UsrCkSelect1"
    Me.CNetHelpProvider.SetShowHelp(Me.UsrCkSelect1, True)
    Me.UsrCkSelect1.Size = New System.Drawing.Size(276, 22)
    Me.UsrCkSelect1.TabIndex = 11
    'Button2
    Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Button2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
    Me.Button2.Location = New System.Drawing.Point(512, 200)
    Me.Button2.Name = "Button2"
    Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
    Me.Button2.Size = New System.Drawing.Size(75, 23)
    Me.Button2.TabIndex = 8
    Me.Button2.Text = "Clear "
    Me.Button2.UseVisualStyleBackColor = True
    'Button1
    Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Button1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
    Me.Button1.Location = New System.Drawing.Point(512, 171)
    Me.Button1.Name = "Button1"
    Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
    Me.Button1.Size = New System.Drawing.Size(75, 23)
    Me.Button1.TabIndex = 7
    Me.Button1.Text = "Select All"
    Me.Button1.UseVisualStyleBackColor = True
    'Label12
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label12")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label12.Location = New System.Drawing.Point(-40, 85)
    Me.Label12.Name = "Label12"
    Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
    Me.Label12.Size = New System.Drawing.Size(113, 13)
    Me.Label12.TabIndex = 3
    Me.Label12.Text = "People"
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    'TextBox3
    Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_TextBox3")
    Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
    Me.TextBox3.Location = New System.Drawing.Point(75, 7)
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.ReadOnly = True
    Me.CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
    Me.TextBox3.Size = New System.Drawing.Size(431, 20)
    Me.TextBox3.TabIndex = 1
    'OpenFileDialog1
    Me.OpenFileDialog1.FileName = "OpenFileDialog1"
    'DataDataSetBindingSource
    Me.DataDataSetBindingSource.DataSource = Me._2008dataDataSet
    Me.DataDataSetBindingSource.Position = 0
    'VendorTableAdapter
    Me.VendorTableAdapter.ClearBeforeFill = True
    'PropertyTableAdapter
    Me.PropertyTableAdapter.ClearBeforeFill = True
    'TenantTableAdapter
    Me.TenantTableAdapter.ClearBeforeFill = True
    'WizardTemplate1
    Me.WizardTemplate1.BackColor = System.Drawing.SystemColors.ButtonHighlight
    Me.WizardTemplate1.BannerImage = CType(resources.GetObject("WizardTemplate1.BannerImage"), System.Drawing.Image)
    Me.WizardTemplate1.Controls.Add(Me.WizardPage4)
    Me.WizardTemplate1.Controls.Add(Me.WizardPage5)
    Me.WizardTemplate1.Controls.Add(Me.WizardPage6)
    Me.WizardTemplate1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.CNetHelpProvider.SetHelpKeyword(Me.WizardTemplate1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_WizardTemplate")
    Me.CNetHelpProvider.SetHelpNavigator(Me.WizardTemplate1, System.Windows.Forms.HelpNavigator.Topic)
    Me.WizardTemplate1.Location = New System.Drawing.Point(0, 0)
    Me.WizardTemplate1.Name = "WizardTemplate1"
    Me.WizardTemplate1.Pages.Add(Me.WizardPage4)
    Me.WizardTemplate1.Pages.Add(Me.WizardPage5)
    Me.WizardTemplate1.Pages.Add(Me.WizardPage6)
    Me.CNetHelpProvider.SetShowHelp(Me.WizardTemplate1, True)
    Me.WizardTemplate1.Size = New System.Drawing.Size(592, 373)
    Me.WizardTemplate1.StartItemIndex = 0
    Me.WizardTemplate1.TabIndex = 0
    'WizardPage4
    Me.WizardPage4.Controls.Add(Me.btnLease)
    Me.WizardPage4.Controls.Add(Me.Label16)
    Me.WizardPage4.Controls.Add(Me.Label10)
    Me.WizardPage4.Controls.Add(Me.btnCustom)
    Me.WizardPage4.Controls.Add(Me.btnTenant)
    Me.WizardPage4.Controls.Add(Me.btnProp)
    Me.WizardPage4.Controls.Add(Me.btnOwner)
    Me.WizardPage4.Controls.Add(Me.btnVendor)
    Me.WizardPage4.Controls.Add(Me.Label5)
    Me.WizardPage4.Controls.Add(Me.Label4)
    Me.WizardPage4.Controls.Add(Me.Label3)
    Me.WizardPage4.Controls.Add(Me.Label2)
    Me.WizardPage4.Controls.Add(Me.Label1)
    Me.WizardPage4.HasCancelButton = True
    Me.WizardPage4.HasFinishButton = False
    Me.WizardPage4.HasNextButton = True
    Me.WizardPage4.HasPreviousButton = False
    Me.WizardPage4.HeaderCaption = "Select the type of Mail Merge to perform"
    Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage4, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_WizardPage4")
    Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage4, System.Windows.Forms.HelpNavigator.Topic)
    Me.WizardPage4.Location = New System.Drawing.Point(0, 56)
    Me.WizardPage4.Name = "WizardPage4"
    Me.WizardPage4.PageStyle = GNWizardFrameWork.PageStyle.Wizard
    Me.CNetHelpProvider.SetShowHelp(Me.WizardPage4, True)
    Me.WizardPage4.Size = New System.Drawing.Size(592, 277)
    Me.WizardPage4.SubHeaderCaption = "Choose the type of document and to whom it will be sent"
    Me.WizardPage4.TabIndex = 4
    'btnLease
    Me.btnLease.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.btnLease, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_btnLease")
    Me.CNetHelpProvider.SetHelpNavigator(Me.btnLease, System.Windows.Forms.HelpNavigator.Topic)
    Me.btnLease.Location = New System.Drawing.Point(74, 188)
    Me.btnLease.Name = "btnLease"
    Me.CNetHelpProvider.SetShowHelp(Me.btnLease, True)
    Me.btnLease.Size = New System.Drawing.Size(59, 17)
    Me.btnLease.TabIndex = 11
    Me.btnLease.Text = "Leases"
    Me.btnLease.UseVisualStyleBackColor = True
    'Label16
    Me.Label16.AutoSize = True
    Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label16")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label16.Location = New System.Drawing.Point(91, 205)
    Me.Label16.Name = "Label16"
    Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
    Me.Label16.Size = New System.Drawing.Size(133, 13)
    Me.Label16.TabIndex = 12
    Me.Label16.Text = "Create letters to all leasees"
    'WizardPage5
    Me.WizardPage5.Controls.Add(Me.SplitContainer1)
    Me.WizardPage5.HasCancelButton = True
    Me.WizardPage5.HasFinishButton = False
    Me.WizardPage5.HasNextButton = False
    Me.WizardPage5.HasPreviousButton = False
    Me.WizardPage5.HeaderCaption = "Wizard Item"
    Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage5, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_WizardPage5")
    Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage5, System.Windows.Forms.HelpNavigator.Topic)
    Me.WizardPage5.Location = New System.Drawing.Point(0, 56)
    Me.WizardPage5.Name = "WizardPage5"
    Me.WizardPage5.PageStyle = GNWizardFrameWork.PageStyle.Wizard
    Me.CNetHelpProvider.SetShowHelp(Me.WizardPage5, True)
    Me.WizardPage5.Size = New System.Drawing.Size(592, 277)
    Me.WizardPage5.SubHeaderCaption = "Panel Item"
    Me.WizardPage5.TabIndex = 5
    'WizardPage6
    Me.WizardPage6.Controls.Add(Me.SplitContainer2)
    Me.WizardPage6.HasCancelButton = True
    Me.WizardPage6.HasFinishButton = True
    Me.WizardPage6.HasNextButton = False
    Me.WizardPage6.HasPreviousButton = False
    Me.WizardPage6.HeaderCaption = "Wizard Item"
    Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage6, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_WizardPage6")
    Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage6, System.Windows.Forms.HelpNavigator.Topic)
    Me.WizardPage6.Location = New System.Drawing.Point(0, 56)
    Me.WizardPage6.Name = "WizardPage6"
    Me.WizardPage6.PageStyle = GNWizardFrameWork.PageStyle.Wizard
    Me.CNetHelpProvider.SetShowHelp(Me.WizardPage6, True)
    Me.WizardPage6.Size = New System.Drawing.Size(592, 277)
    Me.WizardPage6.SubHeaderCaption = "Panel Item"
    Me.WizardPage6.TabIndex = 6
    'SplitContainer2
    Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_SplitContainer2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
    Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer2.Name = "SplitContainer2"
    Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
    'SplitContainer2.Panel1
    Me.SplitContainer2.Panel1.Controls.Add(Me.txtSql)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Button3)
    Me.SplitContainer2.Panel1.Controls.Add(Me.dgLeases)
    Me.SplitContainer2.Panel1.Controls.Add(Me.dgOwner)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Button1)
    Me.SplitContainer2.Panel1.Controls.Add(Me.dgtenant)
    Me.SplitContainer2.Panel1.Controls.Add(Me.dgvendor)
    Me.SplitContainer2.Panel1.Controls.Add(Me.dgProp)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Label12)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Label15)
    Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox3)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Button2)
    Me.SplitContainer2.Panel1.Controls.Add(Me.cmbStatus)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
    Me.SplitContainer2.Panel1.Controls.Add(Me.UsrCkSelect1)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Label14)
    Me.SplitContainer2.Panel1.Controls.Add(Me.UsrPropSelect1)
    Me.SplitContainer2.Panel1.Controls.Add(Me.Label13)
    Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Panel1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
    Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
    'SplitContainer2.Panel2
    Me.SplitContainer2.Panel2.Controls.Add(Me.lblStatus2)
    Me.SplitContainer2.Panel2.Controls.Add(Me.ProgressBar2)
    Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Panel2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
    Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
    Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
    Me.SplitContainer2.Size = New System.Drawing.Size(592, 277)
    Me.SplitContainer2.SplitterDistance = 237
    Me.SplitContainer2.TabIndex = 15
    'txtSql
    Me.txtSql.Location = New System.Drawing.Point(75, 59)
    Me.txtSql.Name = "txtSql"
    Me.txtSql.ReadOnly = True
    Me.txtSql.Size = New System.Drawing.Size(431, 20)
    Me.txtSql.TabIndex = 17
    Me.txtSql.Visible = False
    'Button3
    Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Button1")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
    Me.Button3.Location = New System.Drawing.Point(397, 29)
    Me.Button3.Name = "Button3"
    Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
    Me.Button3.Size = New System.Drawing.Size(109, 23)
    Me.Button3.TabIndex = 16
    Me.Button3.Text = "&Build Query"
    Me.Button3.UseVisualStyleBackColor = True
    'dgLeases
    Me.dgLeases.AllowUserToAddRows = False
    Me.dgLeases.AllowUserToDeleteRows = False
    Me.dgLeases.AllowUserToResizeColumns = False
    Me.dgLeases.AllowUserToResizeRows = False
    Me.dgLeases.AutoGenerateColumns = False
    Me.dgLeases.BackgroundColor = System.Drawing.SystemColors.ButtonFace
    Me.dgLeases.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Merge, Me.DataGridViewTextBoxColumn2})
    Me.dgLeases.DataSource = Me.LeasesBindingSource
    Me.CNetHelpProvider.SetHelpKeyword(Me.dgLeases, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_dgLeases")
    Me.CNetHelpProvider.SetHelpNavigator(Me.dgLeases, System.Windows.Forms.HelpNavigator.Topic)
    Me.dgLeases.Location = New System.Drawing.Point(173, 101)
    Me.dgLeases.Name = "dgLeases"
    Me.dgLeases.RowHeadersVisible = False
    Me.dgLeases.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.CNetHelpProvider.SetShowHelp(Me.dgLeases, True)
    Me.dgLeases.Size = New System.Drawing.Size(300, 155)
    Me.dgLeases.TabIndex = 15
    'Merge
    Me.Merge.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
    Me.Merge.HeaderText = "Merge"
    Me.Merge.Name = "Merge"
    Me.Merge.Width = 43
    'DataGridViewTextBoxColumn2
    Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "Lease_Name"
    Me.DataGridViewTextBoxColumn2.HeaderText = "Lease Name"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    'LeasesBindingSource
    Me.LeasesBindingSource.DataMember = "Leases"
    Me.LeasesBindingSource.DataSource = Me._2008dataDataSet
    'Label15
    Me.Label15.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label15, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label15")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label15, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label15.Location = New System.Drawing.Point(357, 62)
    Me.Label15.Name = "Label15"
    Me.CNetHelpProvider.SetShowHelp(Me.Label15, True)
    Me.Label15.Size = New System.Drawing.Size(40, 13)
    Me.Label15.TabIndex = 14
    Me.Label15.Text = "Status:"
    Me.Label15.Visible = False
    'cmbStatus
    Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbStatus.FormattingEnabled = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.cmbStatus, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_cmbStatus")
    Me.CNetHelpProvider.SetHelpNavigator(Me.cmbStatus, System.Windows.Forms.HelpNavigator.Topic)
    Me.cmbStatus.Items.AddRange(New Object() {"All", "Active", "Application", "Bankrupt", "Inactive"})
    Me.cmbStatus.Location = New System.Drawing.Point(397, 59)
    Me.cmbStatus.Name = "cmbStatus"
    Me.CNetHelpProvider.SetShowHelp(Me.cmbStatus, True)
    Me.cmbStatus.Size = New System.Drawing.Size(109, 21)
    Me.cmbStatus.TabIndex = 13
    Me.cmbStatus.Visible = False
    'Label11
    Me.Label11.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label11")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label11.Location = New System.Drawing.Point(13, 10)
    Me.Label11.Name = "Label11"
    Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
    Me.Label11.Size = New System.Drawing.Size(59, 13)
    Me.Label11.TabIndex = 2
    Me.Label11.Text = "Document:"
    'Label14
    Me.Label14.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label14")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label14.Location = New System.Drawing.Point(8, 34)
    Me.Label14.Name = "Label14"
    Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
    Me.Label14.Size = New System.Drawing.Size(65, 13)
    Me.Label14.TabIndex = 12
    Me.Label14.Text = "Checkbook:"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    'UsrPropSelect1
    Me.UsrPropSelect1.Group = New System.Guid("00000000-0000-0000-0000-000000000000")
    Me.CNetHelpProvider.SetHelpKeyword(Me.UsrPropSelect1, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_usrPropSelect")
    Me.CNetHelpProvider.SetHelpNavigator(Me.UsrPropSelect1, System.Windows.Forms.HelpNavigator.Topic)
    Me.UsrPropSelect1.HideSelect = False
    Me.UsrPropSelect1.Location = New System.Drawing.Point(75, 59)
    Me.UsrPropSelect1.Name = "UsrPropSelect1"
    Me.UsrPropSelect1.ShowGlobal = False
    Me.CNetHelpProvider.SetShowHelp(Me.UsrPropSelect1, True)
    Me.UsrPropSelect1.Size = New System.Drawing.Size(276, 22)
    Me.UsrPropSelect1.TabIndex = 9
    'Label13
    Me.Label13.AutoSize = True
    Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_Label13")
    Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
    Me.Label13.Location = New System.Drawing.Point(16, 60)
    Me.Label13.Name = "Label13"
    Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
    Me.Label13.Size = New System.Drawing.Size(57, 13)
    Me.Label13.TabIndex = 10
    Me.Label13.Text = "Properties:"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    'lblStatus2
    Me.CNetHelpProvider.SetHelpKeyword(Me.lblStatus2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_lblStatus2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.lblStatus2, System.Windows.Forms.HelpNavigator.Topic)
    Me.lblStatus2.Location = New System.Drawing.Point(77, 20)
    Me.lblStatus2.Name = "lblStatus2"
    Me.CNetHelpProvider.SetShowHelp(Me.lblStatus2, True)
    Me.lblStatus2.Size = New System.Drawing.Size(382, 15)
    Me.lblStatus2.TabIndex = 3
    Me.lblStatus2.Text = "Creating Merge document..."
    Me.lblStatus2.Visible = False
    'ProgressBar2
    Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar2, "2008Prototype_Form_frmMailMerge.htm#frmMailMerge_ProgressBar2")
    Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar2, System.Windows.Forms.HelpNavigator.Topic)
    Me.ProgressBar2.Location = New System.Drawing.Point(75, 2)
    Me.ProgressBar2.Name = "ProgressBar2"
    Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar2, True)
    Me.ProgressBar2.Size = New System.Drawing.Size(431, 15)
    Me.ProgressBar2.TabIndex = 2
    Me.ProgressBar2.Visible = False
    'Owner_PropertyTableAdapter
    Me.Owner_PropertyTableAdapter.ClearBeforeFill = True
    'LeasesTableAdapter
    Me.LeasesTableAdapter.ClearBeforeFill = True
    'CNetHelpProvider
    Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
    'frmMailMerge
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.ClientSize = New System.Drawing.Size(592, 373)
    Me.Controls.Add(Me.WizardTemplate1)
    Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmMailMerge.htm")
    Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmMailMerge"
    Me.CNetHelpProvider.SetShowHelp(Me, True)
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Mail Merge"
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel1.PerformLayout()
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    CType(Me.dgOwner, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgProp, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgtenant, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgvendor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.WizardTemplate1.ResumeLayout(False)
    Me.WizardPage4.ResumeLayout(False)
    Me.WizardPage4.PerformLayout()
    Me.WizardPage5.ResumeLayout(False)
    Me.WizardPage6.ResumeLayout(False)
    Me.SplitContainer2.Panel1.ResumeLayout(False)
    Me.SplitContainer2.Panel1.PerformLayout()
    Me.SplitContainer2.Panel2.ResumeLayout(False)
    Me.SplitContainer2.ResumeLayout(False)
    CType(Me.dgLeases, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LeasesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
End Class
