<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMassCharges
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Chg_DateLabel As System.Windows.Forms.Label
        Dim Chg_AmtLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMassCharges))
        Me.TChargeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label5 = New System.Windows.Forms.Label
        Me.Post_DateTextBox = New System.Windows.Forms.TextBox
        Me.LBLpOST = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Chg_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.cmbCharge = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtboxCredit = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Charges = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.btnSaveAndNew = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtherAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.UsrPropSelect1 = New BRIDEVIK.usrPropSelect
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblStatus = New System.Windows.Forms.Label
        Chg_DateLabel = New System.Windows.Forms.Label
        Chg_AmtLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Charges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.OtherAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chg_DateLabel
        '
        Chg_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Chg_DateLabel, "2008Prototype_Form_frmMassCharges.htm#frmMassCharges_Chg_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Chg_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Chg_DateLabel.Location = New System.Drawing.Point(27, 52)
        Chg_DateLabel.Name = "Chg_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Chg_DateLabel, True)
        Chg_DateLabel.Size = New System.Drawing.Size(78, 13)
        Chg_DateLabel.TabIndex = 2
        Chg_DateLabel.Text = "Effective Date:"
        '
        'Chg_AmtLabel
        '
        Chg_AmtLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Chg_AmtLabel, "2008Prototype_Form_frmMassCharges.htm#frmMassCharges_Chg_AmtLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Chg_AmtLabel, System.Windows.Forms.HelpNavigator.Topic)
        Chg_AmtLabel.Location = New System.Drawing.Point(59, 106)
        Chg_AmtLabel.Name = "Chg_AmtLabel"
        Me.CNetHelpProvider.SetShowHelp(Chg_AmtLabel, True)
        Chg_AmtLabel.Size = New System.Drawing.Size(46, 13)
        Chg_AmtLabel.TabIndex = 6
        Chg_AmtLabel.Text = "Amount:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(DescriptionLabel, "2008Prototype_Form_frmMassCharges.htm#frmMassCharges_DescriptionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(DescriptionLabel, System.Windows.Forms.HelpNavigator.Topic)
        DescriptionLabel.Location = New System.Drawing.Point(42, 133)
        DescriptionLabel.Name = "DescriptionLabel"
        Me.CNetHelpProvider.SetShowHelp(DescriptionLabel, True)
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 17
        DescriptionLabel.Text = "Description:"
        '
        'TChargeBindingSource
        '
        Me.TChargeBindingSource.DataMember = "TCharge"
        Me.TChargeBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmMassCharges.htm#frmMassCharges_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UsrPropSelect1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Post_DateTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LBLpOST)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmMassCharges.htm#frmMassCharges_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblStatus)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UsrAcct2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmbType)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ckPost)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Chg_DateDateTimePicker)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmbCharge)
        Me.SplitContainer2.Panel2.Controls.Add(Chg_DateLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(DescriptionLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtboxCredit)
        Me.SplitContainer2.Panel2.Controls.Add(Chg_AmtLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DescriptionTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmMassCharges.htm#frmMassCharges_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(742, 441)
        Me.SplitContainer2.SplitterDistance = 75
        Me.SplitContainer2.TabIndex = 27
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(108, 47)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(293, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Charges or Credits will be created for all units selected above"
        '
        'Post_DateTextBox
        '
        Me.Post_DateTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Post_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TChargeBindingSource, "Post_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Post_DateTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_Post_DateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Post_DateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Post_DateTextBox.Location = New System.Drawing.Point(506, 14)
        Me.Post_DateTextBox.Name = "Post_DateTextBox"
        Me.Post_DateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Post_DateTextBox, True)
        Me.Post_DateTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Post_DateTextBox.TabIndex = 23
        Me.Post_DateTextBox.Visible = False
        '
        'LBLpOST
        '
        Me.LBLpOST.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LBLpOST, "2008Prototype_Form_frmCharges.htm#frmCharges_LBLpOST")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LBLpOST, System.Windows.Forms.HelpNavigator.Topic)
        Me.LBLpOST.Location = New System.Drawing.Point(443, 17)
        Me.LBLpOST.Name = "LBLpOST"
        Me.CNetHelpProvider.SetShowHelp(Me.LBLpOST, True)
        Me.LBLpOST.Size = New System.Drawing.Size(57, 13)
        Me.LBLpOST.TabIndex = 24
        Me.LBLpOST.Text = "Post Date:"
        Me.LBLpOST.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmCharges.htm#frmCharges_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(56, 14)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Property:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(374, 161)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(140, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "(Where the Credit is applied)"
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(374, 190)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(263, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "(Where the Credit is 'from', usually an Income account)"
        Me.Label7.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(3, 190)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Account To Charge:"
        Me.Label3.Visible = False
        '
        'cmbType
        '
        Me.cmbType.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbType, "2008Prototype_Form_frmCharges.htm#frmCharges_cmbType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbType, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbType.Items.AddRange(New Object() {"Base Charge", "CAM Charges ", "Cleaning Deposit", "Last Months Deposit", "Late Charge", "Security Deposit", "Taxes"})
        Me.cmbType.Location = New System.Drawing.Point(108, 158)
        Me.cmbType.Name = "cmbType"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbType, True)
        Me.cmbType.Size = New System.Drawing.Size(260, 21)
        Me.cmbType.Sorted = True
        Me.cmbType.TabIndex = 25
        Me.cmbType.Visible = False
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmCharges.htm#frmCharges_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(108, 213)
        Me.ckPost.Name = "ckPost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 24
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmCharges.htm#frmCharges_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(742, 23)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Transaction"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmCharges.htm#frmCharges_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(19, 78)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Charge or Credit:"
        '
        'Chg_DateDateTimePicker
        '
        Me.Chg_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Chg_DateDateTimePicker, "2008Prototype_Form_frmCharges.htm#frmCharges_Chg_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Chg_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Chg_DateDateTimePicker.Location = New System.Drawing.Point(107, 49)
        Me.Chg_DateDateTimePicker.Name = "Chg_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Chg_DateDateTimePicker, True)
        Me.Chg_DateDateTimePicker.Size = New System.Drawing.Size(118, 20)
        Me.Chg_DateDateTimePicker.TabIndex = 3
        '
        'cmbCharge
        '
        Me.cmbCharge.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbCharge, "2008Prototype_Form_frmCharges.htm#frmCharges_cmbCharge")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbCharge, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbCharge.Items.AddRange(New Object() {"Charge", "Credit"})
        Me.cmbCharge.Location = New System.Drawing.Point(107, 75)
        Me.cmbCharge.Name = "cmbCharge"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbCharge, True)
        Me.cmbCharge.Size = New System.Drawing.Size(121, 21)
        Me.cmbCharge.TabIndex = 10
        '
        'Label1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmCharges.htm#frmCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(3, 161)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Account :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxCredit
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtboxCredit, "2008Prototype_Form_frmCharges.htm#frmCharges_txtboxCredit")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtboxCredit, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtboxCredit.Location = New System.Drawing.Point(107, 102)
        Me.txtboxCredit.Name = "txtboxCredit"
        Me.CNetHelpProvider.SetShowHelp(Me.txtboxCredit, True)
        Me.txtboxCredit.Size = New System.Drawing.Size(121, 20)
        Me.txtboxCredit.TabIndex = 7
        '
        'DescriptionTextBox
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmCharges.htm#frmCharges_DescriptionTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(107, 130)
        Me.DescriptionTextBox.MaxLength = 30
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(261, 20)
        Me.DescriptionTextBox.TabIndex = 18
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'Charges
        '
        Me.Charges.DataMember = "TCharge"
        Me.Charges.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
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
        'UnitBindingSource
        '
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'TChargeTableAdapter
        '
        Me.TChargeTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TChargeBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator1, "2008Prototype_Form_frmCharges.htm#frmCharges_BindingNavigator1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.btnCancel, Me.BindingNavigatorSaveItem, Me.btnSaveAndNew, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(742, 25)
        Me.BindingNavigator1.TabIndex = 7
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(23, 22)
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSaveItem.Tag = ""
        Me.BindingNavigatorSaveItem.Text = "Save && Close"
        Me.BindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorSaveItem.ToolTipText = "Save and Close"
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
        Me.btnSaveAndNew.Visible = False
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
        'OtherAcctsBindingSource
        '
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        '
        'OtherAcctsTableAdapter
        '
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'UsrPropSelect1
        '
        Me.UsrPropSelect1.Group = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrPropSelect1, "2008Prototype_Form_frmReports.htm#frmReports_usrPropSelect")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrPropSelect1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrPropSelect1.HideSelect = False
        Me.UsrPropSelect1.Location = New System.Drawing.Point(111, 12)
        Me.UsrPropSelect1.Name = "UsrPropSelect1"
        Me.UsrPropSelect1.ShowGlobal = False
        Me.CNetHelpProvider.SetShowHelp(Me.UsrPropSelect1, True)
        Me.UsrPropSelect1.Size = New System.Drawing.Size(225, 22)
        Me.UsrPropSelect1.TabIndex = 28
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.Enable = True
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UsrAcct2.Location = New System.Drawing.Point(108, 186)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UsrAcct2.Size = New System.Drawing.Size(260, 21)
        Me.UsrAcct2.TabIndex = 27
        Me.UsrAcct2.Visible = False
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = True
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmCharges.htm#frmCharges_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(353, 78)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(260, 21)
        Me.UsrAcct1.TabIndex = 26
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(107, 275)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(539, 13)
        Me.ProgressBar1.TabIndex = 31
        Me.ProgressBar1.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(108, 301)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(538, 27)
        Me.lblStatus.TabIndex = 32
        Me.lblStatus.Text = "Label9"
        Me.lblStatus.Visible = False
        '
        'frmMassCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(742, 466)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmCharges.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMassCharges"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mass One-Time Charges or Credits"
        CType(Me.TChargeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Charges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.OtherAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
    Friend WithEvents TChargeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TChargeTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Chg_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtboxCredit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbCharge As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Post_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LBLpOST As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveAndNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ckPost As System.Windows.Forms.CheckBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents OtherAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OtherAcctsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents Charges As System.Windows.Forms.BindingSource
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents UsrPropSelect1 As BRIDEVIK.usrPropSelect
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
