Partial Class frmImport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.WizardTemplate1 = New GNWizardFrameWork.WizardTemplate
        Me.WizardPage0 = New GNWizardFrameWork.WizardPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.WizardPage1 = New GNWizardFrameWork.WizardPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtBRIDEVIKImport = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.WizardPage2 = New GNWizardFrameWork.WizardPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sample = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BRIDEVIK = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.WizardPage3 = New GNWizardFrameWork.WizardPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.btnErrors = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.UsrAcct1 = New usrAcct
        Me.ckPosting = New System.Windows.Forms.CheckBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label23 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.WizardPage5 = New GNWizardFrameWork.WizardPage
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtOutputfolder = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtDatabaseName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.txtSourceDatabase = New System.Windows.Forms.TextBox
        Me.WizardPage4 = New GNWizardFrameWork.WizardPage
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.lstChanges = New System.Windows.Forms.ListBox
        Me.lstNew = New System.Windows.Forms.ListBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.WizardPage6 = New GNWizardFrameWork.WizardPage
        Me.lblBridevikDatabase = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblUpdate = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ReceiptTemplate = New GNWizardFrameWork.WizardPage
        Me.btnView = New System.Windows.Forms.Button
        Me.lblImporttitle = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.btnFindImportFile = New System.Windows.Forms.Button
        Me.txtImportFile = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.txtTemplate = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.btnOkTemplate = New System.Windows.Forms.Button
        Me.lblTemplateHeader = New System.Windows.Forms.Label
        Me.pnlErrors = New System.Windows.Forms.Panel
        Me.btnPrintErrors = New System.Windows.Forms.Button
        Me.lblErrorInfo = New System.Windows.Forms.Label
        Me.lstError = New System.Windows.Forms.ListBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.WizardTemplate1.SuspendLayout()
        Me.WizardPage0.SuspendLayout()
        Me.WizardPage1.SuspendLayout()
        Me.WizardPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage5.SuspendLayout()
        Me.WizardPage4.SuspendLayout()
        Me.WizardPage6.SuspendLayout()
        Me.ReceiptTemplate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlErrors.SuspendLayout()
        Me.SuspendLayout()
        'WizardTemplate1
        Me.WizardTemplate1.BackColor = System.Drawing.Color.White
        Me.WizardTemplate1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardTemplate1.BannerImage = CType(resources.GetObject("WizardTemplate1.BannerImage"), System.Drawing.Image)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage0)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage1)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage2)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage3)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage5)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage4)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage6)
        Me.WizardTemplate1.Controls.Add(Me.ReceiptTemplate)
        Me.WizardTemplate1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardTemplate1, "2008Prototype_Form_frmImport.htm#frmImport_WizardTemplate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardTemplate1, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardTemplate1.Location = New System.Drawing.Point(0, 0)
        Me.WizardTemplate1.Name = "WizardTemplate1"
        Me.WizardTemplate1.Pages.Add(Me.WizardPage0)
        Me.WizardTemplate1.Pages.Add(Me.ReceiptTemplate)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage1)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage2)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage3)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage4)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage5)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage6)
        Me.CNetHelpProvider.SetShowHelp(Me.WizardTemplate1, True)
        Me.WizardTemplate1.Size = New System.Drawing.Size(598, 358)
        Me.WizardTemplate1.StartItemIndex = 0
        Me.WizardTemplate1.TabIndex = 13
        'WizardPage0
        Me.WizardPage0.BackgroundImage = CType(resources.GetObject("WizardPage0.BackgroundImage"), System.Drawing.Image)
        Me.WizardPage0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage0.Controls.Add(Me.Label12)
        Me.WizardPage0.Controls.Add(Me.RadioButton5)
        Me.WizardPage0.Controls.Add(Me.Label11)
        Me.WizardPage0.Controls.Add(Me.Label9)
        Me.WizardPage0.Controls.Add(Me.Label8)
        Me.WizardPage0.Controls.Add(Me.RadioButton4)
        Me.WizardPage0.Controls.Add(Me.RadioButton2)
        Me.WizardPage0.Controls.Add(Me.RadioButton1)
        Me.WizardPage0.HasCancelButton = True
        Me.WizardPage0.HasFinishButton = False
        Me.WizardPage0.HasNextButton = True
        Me.WizardPage0.HasPreviousButton = False
        Me.WizardPage0.HeaderCaption = "What type of Data do you want to Import?"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage0, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage0")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage0, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage0.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage0.Name = "WizardPage0"
        Me.WizardPage0.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage0, True)
        Me.WizardPage0.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage0.SubHeaderCaption = "Select from the choices below, then click 'Next'"
        Me.WizardPage0.TabIndex = 8
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmImport.htm#frmImport_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(211, 198)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(363, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Properties, Units, and Residents and Transactions from BRIDEVIK Classic or 2007"
        'RadioButton5
        Me.RadioButton5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton5, "2008Prototype_Form_frmImport.htm#frmImport_RadioButton5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton5, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton5.Location = New System.Drawing.Point(190, 180)
        Me.RadioButton5.Name = "RadioButton5"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton5, True)
        Me.RadioButton5.Size = New System.Drawing.Size(209, 17)
        Me.RadioButton5.TabIndex = 9
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "An BRIDEVIK 2007 or BRIDEVIK Classic  Database"
        Me.RadioButton5.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmImport.htm#frmImport_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(211, 145)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(343, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Transactions, Properties, Units, and Residents from another BRIDEVIK station"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmImport.htm#frmImport_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(211, 92)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(278, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Utility bills and other charges to pass on to your Residents"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmImport.htm#frmImport_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(211, 45)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(236, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Lockbox, ACH and EFT transfers from Residents"
        'RadioButton4
        Me.RadioButton4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton4, "2008Prototype_Form_frmImport.htm#frmImport_RadioButton4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton4, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton4.Location = New System.Drawing.Point(190, 128)
        Me.RadioButton4.Name = "RadioButton4"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton4, True)
        Me.RadioButton4.Size = New System.Drawing.Size(221, 17)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Updates from another BRIDEVIK 10 workstation"
        Me.RadioButton4.UseVisualStyleBackColor = True
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmImport.htm#frmImport_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(190, 74)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Charges"
        Me.RadioButton2.UseVisualStyleBackColor = True
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmImport.htm#frmImport_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(190, 27)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Receipts"
        Me.RadioButton1.UseVisualStyleBackColor = True
        'WizardPage1
        Me.WizardPage1.BackgroundImage = CType(resources.GetObject("WizardPage1.BackgroundImage"), System.Drawing.Image)
        Me.WizardPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage1.Controls.Add(Me.Label7)
        Me.WizardPage1.Controls.Add(Me.Button3)
        Me.WizardPage1.Controls.Add(Me.txtBRIDEVIKImport)
        Me.WizardPage1.Controls.Add(Me.Label4)
        Me.WizardPage1.Controls.Add(Me.Label1)
        Me.WizardPage1.HasCancelButton = True
        Me.WizardPage1.HasFinishButton = False
        Me.WizardPage1.HasNextButton = False
        Me.WizardPage1.HasPreviousButton = False
        Me.WizardPage1.HeaderCaption = "Select the File to Import"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage1, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage1, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage1.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage1, True)
        Me.WizardPage1.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage1.SubHeaderCaption = "The data in this file will be copied into BRIDEVIK"
        Me.WizardPage1.TabIndex = 4
        'Label7
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmImport.htm#frmImport_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(143, 149)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(411, 69)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "The export file contains data from the..."
        'Button3
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmImport.htm#frmImport_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(530, 111)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        'txtBRIDEVIKImport
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtBRIDEVIKImport, "2008Prototype_Form_frmImport.htm#frmImport_txtBRIDEVIKImport")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtBRIDEVIKImport, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtBRIDEVIKImport.Location = New System.Drawing.Point(272, 113)
        Me.txtBRIDEVIKImport.Name = "txtBRIDEVIKImport"
        Me.CNetHelpProvider.SetShowHelp(Me.txtBRIDEVIKImport, True)
        Me.txtBRIDEVIKImport.Size = New System.Drawing.Size(252, 20)
        Me.txtBRIDEVIKImport.TabIndex = 19
        'Label4
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmImport.htm#frmImport_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(140, 116)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(126, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Location of File to Import:"
        'Label1
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmImport.htm#frmImport_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(148, 11)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(419, 85)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = resources.GetString("Label1.Text")
        'WizardPage2
        Me.WizardPage2.Controls.Add(Me.DataGridView1)
        Me.WizardPage2.Controls.Add(Me.Label2)
        Me.WizardPage2.HasCancelButton = True
        Me.WizardPage2.HasFinishButton = False
        Me.WizardPage2.HasNextButton = True
        Me.WizardPage2.HasPreviousButton = True
        Me.WizardPage2.HeaderCaption = "Preview Imported Data"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage2, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage2, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage2.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage2.Name = "WizardPage2"
        Me.WizardPage2.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage2, True)
        Me.WizardPage2.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage2.SubHeaderCaption = "Review the records before they're added to the database"
        Me.WizardPage2.TabIndex = 5
        'DataGridView1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldName, Me.Sample, Me.BRIDEVIK})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CNetHelpProvider.SetHelpKeyword(Me.DataGridView1, "2008Prototype_Form_frmImport.htm#frmImport_DataGridView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DataGridView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DataGridView1.Location = New System.Drawing.Point(0, 43)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.DataGridView1, True)
        Me.DataGridView1.Size = New System.Drawing.Size(598, 219)
        Me.DataGridView1.TabIndex = 14
        'FieldName
        Me.FieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.FieldName.HeaderText = "Field Name"
        Me.FieldName.Name = "FieldName"
        Me.FieldName.Width = 85
        'Sample
        Me.Sample.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Sample.HeaderText = "Sample Data From FIle"
        Me.Sample.Name = "Sample"
        'BRIDEVIK
        Me.BRIDEVIK.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.BRIDEVIK.HeaderText = "BRIDEVIK Field to Receive Data"
        Me.BRIDEVIK.Name = "BRIDEVIK"
        Me.BRIDEVIK.Width = 138
        'Label2
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmImport.htm#frmImport_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(12, 4)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(572, 40)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = resources.GetString("Label2.Text")
        'WizardPage3
        Me.WizardPage3.Controls.Add(Me.SplitContainer1)
        Me.WizardPage3.HasCancelButton = True
        Me.WizardPage3.HasFinishButton = True
        Me.WizardPage3.HasNextButton = False
        Me.WizardPage3.HasPreviousButton = True
        Me.WizardPage3.HeaderCaption = "Review the Transactions"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage3, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage3, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage3.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage3.Name = "WizardPage3"
        Me.WizardPage3.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage3, True)
        Me.WizardPage3.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage3.SubHeaderCaption = "Verify the Transactions before posting them to the residents."
        Me.WizardPage3.TabIndex = 6
        'SplitContainer1
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmImport.htm#frmImport_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'SplitContainer1.Panel1
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnErrors)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label24)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ckPosting)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label23)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmImport.htm#frmImport_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        'SplitContainer1.Panel2
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmImport.htm#frmImport_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(598, 262)
        Me.SplitContainer1.SplitterDistance = 37
        Me.SplitContainer1.TabIndex = 4
        'btnErrors
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnErrors, "2008Prototype_Form_frmImport.htm#frmImport_btnErrors")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnErrors, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnErrors.Location = New System.Drawing.Point(190, 8)
        Me.btnErrors.Name = "btnErrors"
        Me.CNetHelpProvider.SetShowHelp(Me.btnErrors, True)
        Me.btnErrors.Size = New System.Drawing.Size(97, 24)
        Me.btnErrors.TabIndex = 5
        Me.btnErrors.Text = "View Errors"
        Me.btnErrors.UseVisualStyleBackColor = True
        Me.btnErrors.Visible = False
        'Label24
        Me.Label24.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label24, "2008Prototype_Form_frmImport.htm#frmImport_Label24")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label24, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label24.Location = New System.Drawing.Point(187, 14)
        Me.Label24.Name = "Label24"
        Me.CNetHelpProvider.SetShowHelp(Me.Label24, True)
        Me.Label24.Size = New System.Drawing.Size(88, 13)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Income Account:"
        'UsrAcct1
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmImport.htm#frmImport_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(277, 10)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(125, 21)
        Me.UsrAcct1.TabIndex = 3
        'ckPosting
        Me.ckPosting.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPosting, "2008Prototype_Form_frmImport.htm#frmImport_ckPosting")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPosting, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPosting.Location = New System.Drawing.Point(408, 13)
        Me.ckPosting.Name = "ckPosting"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPosting, True)
        Me.ckPosting.Size = New System.Drawing.Size(176, 17)
        Me.ckPosting.TabIndex = 2
        Me.ckPosting.Text = "Automatically Post Transactions"
        Me.ckPosting.UseVisualStyleBackColor = True
        'DateTimePicker1
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmImport.htm#frmImport_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(79, 10)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(97, 20)
        Me.DateTimePicker1.TabIndex = 1
        'Label23
        Me.Label23.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label23, "2008Prototype_Form_frmImport.htm#frmImport_Label23")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label23, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label23.Location = New System.Drawing.Point(2, 14)
        Me.Label23.Name = "Label23"
        Me.CNetHelpProvider.SetShowHelp(Me.Label23, True)
        Me.Label23.Size = New System.Drawing.Size(71, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Posting Date:"
        'DataGridView2
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewComboBoxColumn1})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.DataGridView2, "2008Prototype_Form_frmImport.htm#frmImport_DataGridView2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DataGridView2, System.Windows.Forms.HelpNavigator.Topic)
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.DataGridView2, True)
        Me.DataGridView2.Size = New System.Drawing.Size(598, 221)
        Me.DataGridView2.TabIndex = 3
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.HeaderText = "Field Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 85
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Sample Data From FIle"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        'DataGridViewComboBoxColumn1
        Me.DataGridViewComboBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewComboBoxColumn1.HeaderText = "BRIDEVIK Field to Receive Data"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Width = 138
        'WizardPage5
        Me.WizardPage5.BackgroundImage = CType(resources.GetObject("WizardPage5.BackgroundImage"), System.Drawing.Image)
        Me.WizardPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage5.Controls.Add(Me.CheckBox2)
        Me.WizardPage5.Controls.Add(Me.CheckBox1)
        Me.WizardPage5.Controls.Add(Me.Label13)
        Me.WizardPage5.Controls.Add(Me.Button2)
        Me.WizardPage5.Controls.Add(Me.Label14)
        Me.WizardPage5.Controls.Add(Me.txtOutputfolder)
        Me.WizardPage5.Controls.Add(Me.Label15)
        Me.WizardPage5.Controls.Add(Me.txtDatabaseName)
        Me.WizardPage5.Controls.Add(Me.Label16)
        Me.WizardPage5.Controls.Add(Me.Button4)
        Me.WizardPage5.Controls.Add(Me.txtSourceDatabase)
        Me.WizardPage5.HasCancelButton = True
        Me.WizardPage5.HasFinishButton = False
        Me.WizardPage5.HasNextButton = False
        Me.WizardPage5.HasPreviousButton = False
        Me.WizardPage5.HeaderCaption = "Import BRIDEVIK 2007 or BRIDEVIK Classic Database"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage5, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage5, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage5.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage5.Name = "WizardPage5"
        Me.WizardPage5.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage5, True)
        Me.WizardPage5.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage5.SubHeaderCaption = "Locate your BRIDEVIK 2007/Classic database"
        Me.WizardPage5.TabIndex = 9
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(285, 164)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(290, 17)
        Me.CheckBox2.TabIndex = 19
        Me.CheckBox2.Text = "Retain Obsolete Chart of Accounts (not reccommended)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(285, 147)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(292, 17)
        Me.CheckBox1.TabIndex = 18
        Me.CheckBox1.Text = "Use Charge/Due over Tenant Ledger (Use with caution)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'Label13
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmImport.htm#frmImport_Label13")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(160, 30)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(403, 79)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Label13"
        'Button2
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmImport.htm#frmImport_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(557, 185)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(25, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        'Label14
        Me.Label14.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmImport.htm#frmImport_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(153, 190)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(128, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Folder for New Database:"
        'txtOutputfolder
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtOutputfolder, "2008Prototype_Form_frmImport.htm#frmImport_txtOutputfolder")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtOutputfolder, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtOutputfolder.Location = New System.Drawing.Point(285, 187)
        Me.txtOutputfolder.Name = "txtOutputfolder"
        Me.CNetHelpProvider.SetShowHelp(Me.txtOutputfolder, True)
        Me.txtOutputfolder.Size = New System.Drawing.Size(266, 20)
        Me.txtOutputfolder.TabIndex = 14
        'Label15
        Me.Label15.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label15, "2008Prototype_Form_frmImport.htm#frmImport_Label15")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label15, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label15.Location = New System.Drawing.Point(198, 216)
        Me.Label15.Name = "Label15"
        Me.CNetHelpProvider.SetShowHelp(Me.Label15, True)
        Me.Label15.Size = New System.Drawing.Size(81, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "New Database:"
        'txtDatabaseName
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtDatabaseName, "2008Prototype_Form_frmImport.htm#frmImport_txtDatabaseName")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtDatabaseName, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtDatabaseName.Location = New System.Drawing.Point(285, 213)
        Me.txtDatabaseName.Name = "txtDatabaseName"
        Me.CNetHelpProvider.SetShowHelp(Me.txtDatabaseName, True)
        Me.txtDatabaseName.Size = New System.Drawing.Size(266, 20)
        Me.txtDatabaseName.TabIndex = 12
        'Label16
        Me.Label16.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "2008Prototype_Form_frmImport.htm#frmImport_Label16")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(138, 123)
        Me.Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(143, 13)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "BRIDEVIK 2007/Classic Database:"
        'Button4
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmImport.htm#frmImport_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(557, 118)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(25, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        'txtSourceDatabase
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtSourceDatabase, "2008Prototype_Form_frmImport.htm#frmImport_txtSourceDatabase")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtSourceDatabase, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSourceDatabase.Location = New System.Drawing.Point(285, 120)
        Me.txtSourceDatabase.Name = "txtSourceDatabase"
        Me.CNetHelpProvider.SetShowHelp(Me.txtSourceDatabase, True)
        Me.txtSourceDatabase.Size = New System.Drawing.Size(266, 20)
        Me.txtSourceDatabase.TabIndex = 9
        'WizardPage4
        Me.WizardPage4.BackgroundImage = CType(resources.GetObject("WizardPage4.BackgroundImage"), System.Drawing.Image)
        Me.WizardPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage4.Controls.Add(Me.ProgressBar3)
        Me.WizardPage4.Controls.Add(Me.lstChanges)
        Me.WizardPage4.Controls.Add(Me.lstNew)
        Me.WizardPage4.Controls.Add(Me.Label27)
        Me.WizardPage4.Controls.Add(Me.Label26)
        Me.WizardPage4.Controls.Add(Me.Label6)
        Me.WizardPage4.HasCancelButton = True
        Me.WizardPage4.HasFinishButton = True
        Me.WizardPage4.HasNextButton = False
        Me.WizardPage4.HasPreviousButton = True
        Me.WizardPage4.HeaderCaption = "Import Data"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage4, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage4, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage4.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage4.Name = "WizardPage4"
        Me.WizardPage4.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage4, True)
        Me.WizardPage4.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage4.SubHeaderCaption = "Append the data from the export to your BRIDEVIK database"
        Me.WizardPage4.TabIndex = 7
        'ProgressBar3
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar3, "2008Prototype_Form_frmImport.htm#frmImport_ProgressBar3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar3, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar3.Location = New System.Drawing.Point(136, 241)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar3, True)
        Me.ProgressBar3.Size = New System.Drawing.Size(435, 16)
        Me.ProgressBar3.TabIndex = 8
        Me.ProgressBar3.Visible = False
        'lstChanges
        Me.lstChanges.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lstChanges, "2008Prototype_Form_frmImport.htm#frmImport_lstChanges")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lstChanges, System.Windows.Forms.HelpNavigator.Topic)
        Me.lstChanges.Location = New System.Drawing.Point(136, 128)
        Me.lstChanges.Name = "lstChanges"
        Me.CNetHelpProvider.SetShowHelp(Me.lstChanges, True)
        Me.lstChanges.Size = New System.Drawing.Size(435, 108)
        Me.lstChanges.TabIndex = 6
        'lstNew
        Me.lstNew.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lstNew, "2008Prototype_Form_frmImport.htm#frmImport_lstNew")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lstNew, System.Windows.Forms.HelpNavigator.Topic)
        Me.lstNew.Location = New System.Drawing.Point(136, 19)
        Me.lstNew.Name = "lstNew"
        Me.CNetHelpProvider.SetShowHelp(Me.lstNew, True)
        Me.lstNew.Size = New System.Drawing.Size(437, 82)
        Me.lstNew.TabIndex = 5
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label27, "2008Prototype_Form_frmImport.htm#frmImport_Label27")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label27, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label27.Location = New System.Drawing.Point(235, 108)
        Me.Label27.Name = "Label27"
        Me.CNetHelpProvider.SetShowHelp(Me.Label27, True)
        Me.Label27.Size = New System.Drawing.Size(233, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Note: Changes may be to fields you cannot see."
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label26, "2008Prototype_Form_frmImport.htm#frmImport_Label26")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label26, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label26.Location = New System.Drawing.Point(133, 108)
        Me.Label26.Name = "Label26"
        Me.CNetHelpProvider.SetShowHelp(Me.Label26, True)
        Me.Label26.Size = New System.Drawing.Size(96, 13)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Changed Records:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label6
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmImport.htm#frmImport_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(134, 1)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(79, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "New Records:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'WizardPage6
        Me.WizardPage6.BackgroundImage = CType(resources.GetObject("WizardPage6.BackgroundImage"), System.Drawing.Image)
        Me.WizardPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage6.Controls.Add(Me.lblBridevikDatabase)
        Me.WizardPage6.Controls.Add(Me.Label17)
        Me.WizardPage6.Controls.Add(Me.lblUpdate)
        Me.WizardPage6.Controls.Add(Me.Label18)
        Me.WizardPage6.Controls.Add(Me.Label19)
        Me.WizardPage6.Controls.Add(Me.ProgressBar2)
        Me.WizardPage6.Controls.Add(Me.ProgressBar1)
        Me.WizardPage6.HasCancelButton = True
        Me.WizardPage6.HasFinishButton = False
        Me.WizardPage6.HasNextButton = False
        Me.WizardPage6.HasPreviousButton = True
        Me.WizardPage6.HeaderCaption = "Complete the Import"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage6, "2008Prototype_Form_frmImport.htm#frmImport_WizardPage6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage6, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage6.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage6.Name = "WizardPage6"
        Me.WizardPage6.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage6, True)
        Me.WizardPage6.Size = New System.Drawing.Size(598, 262)
        Me.WizardPage6.SubHeaderCaption = "Create a new database with your BRIDEVIK 2007 or BRIDEVIK Classic data"
        Me.WizardPage6.TabIndex = 10
        'lblBridevikDatabase
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblBridevikDatabase, "2008Prototype_Form_frmImport.htm#frmImport_lblBridevikDatabase")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblBridevikDatabase, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblBridevikDatabase.Location = New System.Drawing.Point(168, 126)
        Me.lblBridevikDatabase.Name = "lblBridevikDatabase"
        Me.CNetHelpProvider.SetShowHelp(Me.lblBridevikDatabase, True)
        Me.lblBridevikDatabase.Size = New System.Drawing.Size(392, 26)
        Me.lblBridevikDatabase.TabIndex = 14
        'Label17
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label17, "2008Prototype_Form_frmImport.htm#frmImport_Label17")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(168, 22)
        Me.Label17.Name = "Label17"
        Me.CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(392, 88)
        Me.Label17.TabIndex = 13
        'lblUpdate
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblUpdate, "2008Prototype_Form_frmImport.htm#frmImport_lblUpdate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblUpdate, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblUpdate.Location = New System.Drawing.Point(270, 194)
        Me.lblUpdate.Name = "lblUpdate"
        Me.CNetHelpProvider.SetShowHelp(Me.lblUpdate, True)
        Me.lblUpdate.Size = New System.Drawing.Size(290, 57)
        Me.lblUpdate.TabIndex = 12
        Me.lblUpdate.Text = " "
        'Label18
        Me.Label18.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label18, "2008Prototype_Form_frmImport.htm#frmImport_Label18")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label18, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label18.Location = New System.Drawing.Point(180, 176)
        Me.Label18.Name = "Label18"
        Me.CNetHelpProvider.SetShowHelp(Me.Label18, True)
        Me.Label18.Size = New System.Drawing.Size(87, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Overall Progress:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label19
        Me.Label19.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label19, "2008Prototype_Form_frmImport.htm#frmImport_Label19")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label19, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label19.Location = New System.Drawing.Point(168, 155)
        Me.Label19.Name = "Label19"
        Me.CNetHelpProvider.SetShowHelp(Me.Label19, True)
        Me.Label19.Size = New System.Drawing.Size(99, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Progress This Step:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ProgressBar2
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar2, "2008Prototype_Form_frmImport.htm#frmImport_ProgressBar2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar2.Location = New System.Drawing.Point(273, 176)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar2, True)
        Me.ProgressBar2.Size = New System.Drawing.Size(287, 15)
        Me.ProgressBar2.TabIndex = 9
        'ProgressBar1
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmImport.htm#frmImport_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(273, 155)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(287, 15)
        Me.ProgressBar1.TabIndex = 8
        'ReceiptTemplate
        Me.ReceiptTemplate.BackgroundImage = CType(resources.GetObject("ReceiptTemplate.BackgroundImage"), System.Drawing.Image)
        Me.ReceiptTemplate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReceiptTemplate.Controls.Add(Me.btnView)
        Me.ReceiptTemplate.Controls.Add(Me.lblImporttitle)
        Me.ReceiptTemplate.Controls.Add(Me.ComboBox3)
        Me.ReceiptTemplate.Controls.Add(Me.Label22)
        Me.ReceiptTemplate.Controls.Add(Me.btnFindImportFile)
        Me.ReceiptTemplate.Controls.Add(Me.txtImportFile)
        Me.ReceiptTemplate.Controls.Add(Me.Label21)
        Me.ReceiptTemplate.Controls.Add(Me.Button5)
        Me.ReceiptTemplate.Controls.Add(Me.txtTemplate)
        Me.ReceiptTemplate.Controls.Add(Me.Label20)
        Me.ReceiptTemplate.Controls.Add(Me.Label10)
        Me.ReceiptTemplate.HasCancelButton = True
        Me.ReceiptTemplate.HasFinishButton = False
        Me.ReceiptTemplate.HasNextButton = False
        Me.ReceiptTemplate.HasPreviousButton = True
        Me.ReceiptTemplate.HeaderCaption = "Select a Template and File to Import"
        Me.CNetHelpProvider.SetHelpKeyword(Me.ReceiptTemplate, "2008Prototype_Form_frmImport.htm#frmImport_ReceiptTemplate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ReceiptTemplate, System.Windows.Forms.HelpNavigator.Topic)
        Me.ReceiptTemplate.Location = New System.Drawing.Point(0, 56)
        Me.ReceiptTemplate.Name = "ReceiptTemplate"
        Me.ReceiptTemplate.PageStyle = GNWizardFrameWork.PageStyle.Normal
        Me.CNetHelpProvider.SetShowHelp(Me.ReceiptTemplate, True)
        Me.ReceiptTemplate.Size = New System.Drawing.Size(598, 262)
        Me.ReceiptTemplate.SubHeaderCaption = "Determine the format of the file to import, and locate the file to import."
        Me.ReceiptTemplate.TabIndex = 11
        'btnView
        Me.btnView.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnView, "2008Prototype_Form_frmImport.htm#frmImport_btnView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnView, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnView.Location = New System.Drawing.Point(270, 165)
        Me.btnView.Name = "btnView"
        Me.CNetHelpProvider.SetShowHelp(Me.btnView, True)
        Me.btnView.Size = New System.Drawing.Size(95, 23)
        Me.btnView.TabIndex = 39
        Me.btnView.Text = "View Template"
        Me.btnView.UseVisualStyleBackColor = True
        'lblImporttitle
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblImporttitle, "2008Prototype_Form_frmImport.htm#frmImport_lblImporttitle")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblImporttitle, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblImporttitle.Location = New System.Drawing.Point(270, 117)
        Me.lblImporttitle.Name = "lblImporttitle"
        Me.CNetHelpProvider.SetShowHelp(Me.lblImporttitle, True)
        Me.lblImporttitle.Size = New System.Drawing.Size(252, 45)
        Me.lblImporttitle.TabIndex = 38
        Me.lblImporttitle.Text = " "
        'ComboBox3
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox3, "2008Prototype_Form_frmImport.htm#frmImport_ComboBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox3.Items.AddRange(New Object() {"Utility Bill", "Other"})
        Me.ComboBox3.Location = New System.Drawing.Point(270, 67)
        Me.ComboBox3.Name = "ComboBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox3, True)
        Me.ComboBox3.Size = New System.Drawing.Size(205, 21)
        Me.ComboBox3.TabIndex = 36
        'Label22
        Me.Label22.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label22, "2008Prototype_Form_frmImport.htm#frmImport_Label22")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label22, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label22.Location = New System.Drawing.Point(145, 70)
        Me.Label22.Name = "Label22"
        Me.CNetHelpProvider.SetShowHelp(Me.Label22, True)
        Me.Label22.Size = New System.Drawing.Size(109, 13)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Type of File to Import:"
        'btnFindImportFile
        Me.btnFindImportFile.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnFindImportFile, "2008Prototype_Form_frmImport.htm#frmImport_btnFindImportFile")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnFindImportFile, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnFindImportFile.Location = New System.Drawing.Point(528, 192)
        Me.btnFindImportFile.Name = "btnFindImportFile"
        Me.CNetHelpProvider.SetShowHelp(Me.btnFindImportFile, True)
        Me.btnFindImportFile.Size = New System.Drawing.Size(24, 23)
        Me.btnFindImportFile.TabIndex = 35
        Me.btnFindImportFile.Text = "..."
        Me.btnFindImportFile.UseVisualStyleBackColor = True
        'txtImportFile
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtImportFile, "2008Prototype_Form_frmImport.htm#frmImport_txtImportFile")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtImportFile, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtImportFile.Location = New System.Drawing.Point(270, 194)
        Me.txtImportFile.Name = "txtImportFile"
        Me.CNetHelpProvider.SetShowHelp(Me.txtImportFile, True)
        Me.txtImportFile.Size = New System.Drawing.Size(252, 20)
        Me.txtImportFile.TabIndex = 33
        'Label21
        Me.Label21.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label21, "2008Prototype_Form_frmImport.htm#frmImport_Label21")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(138, 197)
        Me.Label21.Name = "Label21"
        Me.CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(126, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Location of File to Import:"
        'Button5
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmImport.htm#frmImport_Button5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(528, 93)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(24, 23)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        'txtTemplate
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtTemplate, "2008Prototype_Form_frmImport.htm#frmImport_txtTemplate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtTemplate, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTemplate.Location = New System.Drawing.Point(270, 94)
        Me.txtTemplate.Name = "txtTemplate"
        Me.CNetHelpProvider.SetShowHelp(Me.txtTemplate, True)
        Me.txtTemplate.Size = New System.Drawing.Size(252, 20)
        Me.txtTemplate.TabIndex = 30
        'Label20
        Me.Label20.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label20, "2008Prototype_Form_frmImport.htm#frmImport_Label20")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label20, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label20.Location = New System.Drawing.Point(210, 97)
        Me.Label20.Name = "Label20"
        Me.CNetHelpProvider.SetShowHelp(Me.Label20, True)
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Template:"
        'Label10
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmImport.htm#frmImport_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(153, 14)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(419, 33)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "The template describes the fields, their sizes and position. This tells BRIDEVIK what " & _
            "to do with the data in the file."
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.btnOkTemplate)
        Me.Panel1.Controls.Add(Me.lblTemplateHeader)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmImport.htm#frmImport_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(-500, 0)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(331, 301)
        Me.Panel1.TabIndex = 14
        Me.Panel1.Visible = False
        'RichTextBox1
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.RichTextBox1, "2008Prototype_Form_frmImport.htm#frmImport_RichTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RichTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 23)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.RichTextBox1, True)
        Me.RichTextBox1.Size = New System.Drawing.Size(329, 242)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        'btnOkTemplate
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnOkTemplate, "2008Prototype_Form_frmImport.htm#frmImport_btnOkTemplate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnOkTemplate, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOkTemplate.Location = New System.Drawing.Point(124, 268)
        Me.btnOkTemplate.Name = "btnOkTemplate"
        Me.CNetHelpProvider.SetShowHelp(Me.btnOkTemplate, True)
        Me.btnOkTemplate.Size = New System.Drawing.Size(75, 23)
        Me.btnOkTemplate.TabIndex = 1
        Me.btnOkTemplate.Text = "&OK"
        Me.btnOkTemplate.UseVisualStyleBackColor = True
        'lblTemplateHeader
        Me.lblTemplateHeader.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTemplateHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblTemplateHeader, "2008Prototype_Form_frmImport.htm#frmImport_lblTemplateHeader")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblTemplateHeader, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblTemplateHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblTemplateHeader.Name = "lblTemplateHeader"
        Me.CNetHelpProvider.SetShowHelp(Me.lblTemplateHeader, True)
        Me.lblTemplateHeader.Size = New System.Drawing.Size(329, 23)
        Me.lblTemplateHeader.TabIndex = 0
        Me.lblTemplateHeader.Text = "Template for "
        Me.lblTemplateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlErrors
        Me.pnlErrors.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlErrors.Controls.Add(Me.btnPrintErrors)
        Me.pnlErrors.Controls.Add(Me.lblErrorInfo)
        Me.pnlErrors.Controls.Add(Me.lstError)
        Me.pnlErrors.Controls.Add(Me.Button6)
        Me.pnlErrors.Controls.Add(Me.Label25)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlErrors, "2008Prototype_Form_frmImport.htm#frmImport_pnlErrors")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlErrors, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlErrors.Location = New System.Drawing.Point(-950, 12)
        Me.pnlErrors.Name = "pnlErrors"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlErrors, True)
        Me.pnlErrors.Size = New System.Drawing.Size(506, 300)
        Me.pnlErrors.TabIndex = 15
        'btnPrintErrors
        Me.btnPrintErrors.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnPrintErrors, "2008Prototype_Form_frmImport.htm#frmImport_btnPrintErrors")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnPrintErrors, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPrintErrors.Location = New System.Drawing.Point(6, 272)
        Me.btnPrintErrors.Name = "btnPrintErrors"
        Me.CNetHelpProvider.SetShowHelp(Me.btnPrintErrors, True)
        Me.btnPrintErrors.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintErrors.TabIndex = 5
        Me.btnPrintErrors.Text = "&Print Errors"
        Me.btnPrintErrors.UseVisualStyleBackColor = False
        'lblErrorInfo
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblErrorInfo, "2008Prototype_Form_frmImport.htm#frmImport_lblErrorInfo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblErrorInfo, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblErrorInfo.Location = New System.Drawing.Point(3, 27)
        Me.lblErrorInfo.Name = "lblErrorInfo"
        Me.CNetHelpProvider.SetShowHelp(Me.lblErrorInfo, True)
        Me.lblErrorInfo.Size = New System.Drawing.Size(498, 32)
        Me.lblErrorInfo.TabIndex = 4
        Me.lblErrorInfo.Text = "BRIDEVIK cannot import these records.  There may be a problem with the format, or the d" & _
          "ata itself."
        'lstError
        Me.lstError.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lstError, "2008Prototype_Form_frmImport.htm#frmImport_lstError")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lstError, System.Windows.Forms.HelpNavigator.Topic)
        Me.lstError.Location = New System.Drawing.Point(-1, 62)
        Me.lstError.Name = "lstError"
        Me.CNetHelpProvider.SetShowHelp(Me.lstError, True)
        Me.lstError.Size = New System.Drawing.Size(502, 199)
        Me.lstError.TabIndex = 3
        'Button6
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button6, "2008Prototype_Form_frmImport.htm#frmImport_Button6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button6.Location = New System.Drawing.Point(215, 272)
        Me.Button6.Name = "Button6"
        Me.CNetHelpProvider.SetShowHelp(Me.Button6, True)
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "&OK"
        Me.Button6.UseVisualStyleBackColor = False
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label25, "2008Prototype_Form_frmImport.htm#frmImport_Label25")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label25, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.CNetHelpProvider.SetShowHelp(Me.Label25, True)
        Me.Label25.Size = New System.Drawing.Size(504, 23)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Import Errors"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'PrintDialog1
        Me.PrintDialog1.UseEXDialog = True
        'CNetHelpProvider
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        'frmImport
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(598, 358)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlErrors)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.WizardTemplate1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmImport.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImport"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import to BRIDEVIK"
        Me.WizardTemplate1.ResumeLayout(False)
        Me.WizardPage0.ResumeLayout(False)
        Me.WizardPage0.PerformLayout()
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        Me.WizardPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage5.ResumeLayout(False)
        Me.WizardPage5.PerformLayout()
        Me.WizardPage4.ResumeLayout(False)
        Me.WizardPage4.PerformLayout()
        Me.WizardPage6.ResumeLayout(False)
        Me.WizardPage6.PerformLayout()
        Me.ReceiptTemplate.ResumeLayout(False)
        Me.ReceiptTemplate.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlErrors.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
