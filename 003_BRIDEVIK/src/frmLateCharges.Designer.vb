<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLateCharges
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
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLateCharges))
        Me.lblMin = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblFlat = New System.Windows.Forms.Label
        Me.txtFlat = New System.Windows.Forms.TextBox
        Me.txtDaily = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Cancel = New System.Windows.Forms.Button
        Me.btnProcess = New System.Windows.Forms.Button
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.TenantDataGridView = New System.Windows.Forms.DataGridView
        Me.colInclude = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColProperty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dayslate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Late_Fee_this_Mo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Current_Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GraceDays = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Late_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Date_Last_Charge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrPropSelect1 = New BRIDEVIK.usrPropSelect
        Me.Label5 = New System.Windows.Forms.Label
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.CkAdd = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.CKOtherFees = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMin
        '
        Me.lblMin.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblMin, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_lblMin")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblMin, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblMin.Location = New System.Drawing.Point(459, 124)
        Me.lblMin.Name = "lblMin"
        Me.CNetHelpProvider.SetShowHelp(Me.lblMin, True)
        Me.lblMin.Size = New System.Drawing.Size(250, 13)
        Me.lblMin.TabIndex = 21
        Me.lblMin.Text = "Tenant must owe more than this amount to be billed"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(168, 125)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(15, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "$"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(693, 91)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(0, 13)
        Me.Label9.TabIndex = 19
        '
        'NumericUpDown3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown3, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_NumericUpDown3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown3, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown3.Location = New System.Drawing.Point(185, 123)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown3, True)
        Me.NumericUpDown3.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown3.TabIndex = 18
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(15, 125)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(117, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Minimum Dollars Owed:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(37, 35)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Amount to Charge:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(459, 59)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Fee per day late"
        '
        'lblFlat
        '
        Me.lblFlat.AutoSize = True
        Me.lblFlat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblFlat, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_lblFlat")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblFlat, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblFlat.Location = New System.Drawing.Point(459, 31)
        Me.lblFlat.Name = "lblFlat"
        Me.CNetHelpProvider.SetShowHelp(Me.lblFlat, True)
        Me.lblFlat.Size = New System.Drawing.Size(187, 13)
        Me.lblFlat.TabIndex = 11
        Me.lblFlat.Text = "Leave blank to use Tenant's Late Fee"
        '
        'txtFlat
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtFlat, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_txtFlat")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtFlat, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtFlat.Location = New System.Drawing.Point(334, 28)
        Me.txtFlat.Name = "txtFlat"
        Me.CNetHelpProvider.SetShowHelp(Me.txtFlat, True)
        Me.txtFlat.Size = New System.Drawing.Size(104, 20)
        Me.txtFlat.TabIndex = 10
        Me.txtFlat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDaily
        '
        Me.txtDaily.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtDaily, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_txtDaily")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtDaily, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtDaily.Location = New System.Drawing.Point(334, 52)
        Me.txtDaily.Name = "txtDaily"
        Me.CNetHelpProvider.SetShowHelp(Me.txtDaily, True)
        Me.txtDaily.Size = New System.Drawing.Size(104, 20)
        Me.txtDaily.TabIndex = 9
        Me.txtDaily.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(405, 76)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(405, 102)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(20, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "%"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_NumericUpDown1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(334, 98)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown1, True)
        Me.NumericUpDown1.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown1.TabIndex = 6
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown2, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_NumericUpDown2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown2, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown2.Location = New System.Drawing.Point(334, 75)
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown2, True)
        Me.NumericUpDown2.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown2.TabIndex = 5
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton4, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_RadioButton4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton4, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton4.Location = New System.Drawing.Point(187, 98)
        Me.RadioButton4.Name = "RadioButton4"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton4, True)
        Me.RadioButton4.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Percent of Balance"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton3, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_RadioButton3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton3, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton3.Location = New System.Drawing.Point(187, 75)
        Me.RadioButton3.Name = "RadioButton3"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton3, True)
        Me.RadioButton3.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Percent of Late Amount"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(187, 52)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(74, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Daily Rate"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(187, 29)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Flat Rate"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.Cancel, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Cancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Cancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cancel.Location = New System.Drawing.Point(515, 20)
        Me.Cancel.Name = "Cancel"
        Me.CNetHelpProvider.SetShowHelp(Me.Cancel, True)
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 7
        Me.Cancel.Text = "&Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'btnProcess
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnProcess, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_btnProcess")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnProcess, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnProcess.Location = New System.Drawing.Point(384, 20)
        Me.btnProcess.Name = "btnProcess"
        Me.CNetHelpProvider.SetShowHelp(Me.btnProcess, True)
        Me.btnProcess.Size = New System.Drawing.Size(122, 23)
        Me.btnProcess.TabIndex = 6
        Me.btnProcess.Text = "&Create Late Charges"
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TenantDataGridView
        '
        Me.TenantDataGridView.AllowUserToAddRows = False
        Me.TenantDataGridView.AllowUserToDeleteRows = False
        Me.TenantDataGridView.AllowUserToResizeColumns = False
        Me.TenantDataGridView.AllowUserToResizeRows = False
        Me.TenantDataGridView.AutoGenerateColumns = False
        Me.TenantDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TenantDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colInclude, Me.ColProperty, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.dayslate, Me.DataGridViewTextBoxColumn47, Me.Late_Fee_this_Mo, Me.Current_Balance, Me.colId, Me.GraceDays, Me.Late_Date, Me.Date_Last_Charge})
        Me.TenantDataGridView.DataSource = Me.TenantBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.TenantDataGridView, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_TenantDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TenantDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TenantDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.TenantDataGridView.Name = "TenantDataGridView"
        Me.TenantDataGridView.RowHeadersVisible = False
        Me.TenantDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TenantDataGridView, True)
        Me.TenantDataGridView.Size = New System.Drawing.Size(832, 209)
        Me.TenantDataGridView.TabIndex = 8
        '
        'colInclude
        '
        Me.colInclude.HeaderText = "Include"
        Me.colInclude.Name = "colInclude"
        Me.colInclude.Width = 50
        '
        'ColProperty
        '
        Me.ColProperty.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColProperty.HeaderText = "Property"
        Me.ColProperty.Name = "ColProperty"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Group_Id"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Group_Id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Property_Id"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Property_Id"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Unit_Id"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Unit_Id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Unit_Nbr"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Unit "
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 51
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DisplayName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'dayslate
        '
        Me.dayslate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dayslate.HeaderText = "Days Late"
        Me.dayslate.Name = "dayslate"
        Me.dayslate.Width = 80
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Late_Fee_Charge"
        DataGridViewCellStyle149.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle149.Format = "C2"
        DataGridViewCellStyle149.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle149
        Me.DataGridViewTextBoxColumn47.HeaderText = "Late Charge"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 90
        '
        'Late_Fee_this_Mo
        '
        Me.Late_Fee_this_Mo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Late_Fee_this_Mo.DataPropertyName = "Late_Fee_this_Mo"
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle150.Format = "C2"
        DataGridViewCellStyle150.NullValue = "$0.00"
        Me.Late_Fee_this_Mo.DefaultCellStyle = DataGridViewCellStyle150
        Me.Late_Fee_this_Mo.HeaderText = "Late Fee"
        Me.Late_Fee_this_Mo.Name = "Late_Fee_this_Mo"
        Me.Late_Fee_this_Mo.Width = 74
        '
        'Current_Balance
        '
        Me.Current_Balance.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Current_Balance.DataPropertyName = "Current_Balance"
        DataGridViewCellStyle151.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle151.Format = "C2"
        DataGridViewCellStyle151.NullValue = "$0.00"
        Me.Current_Balance.DefaultCellStyle = DataGridViewCellStyle151
        Me.Current_Balance.HeaderText = "Balance"
        Me.Current_Balance.Name = "Current_Balance"
        Me.Current_Balance.Width = 71
        '
        'colId
        '
        Me.colId.DataPropertyName = "ID"
        Me.colId.HeaderText = "ID"
        Me.colId.Name = "colId"
        Me.colId.Visible = False
        '
        'GraceDays
        '
        Me.GraceDays.DataPropertyName = "GraceDays"
        Me.GraceDays.HeaderText = "GraceDays"
        Me.GraceDays.Name = "GraceDays"
        Me.GraceDays.Visible = False
        '
        'Late_Date
        '
        Me.Late_Date.DataPropertyName = "Late_Date"
        Me.Late_Date.HeaderText = "Late_Date"
        Me.Late_Date.Name = "Late_Date"
        Me.Late_Date.Visible = False
        '
        'Date_Last_Charge
        '
        Me.Date_Last_Charge.DataPropertyName = "Date_Last_Charge"
        Me.Date_Last_Charge.HeaderText = "Date_Last_Charge"
        Me.Date_Last_Charge.Name = "Date_Last_Charge"
        Me.Date_Last_Charge.Visible = False
        '
        'UsrPropSelect1
        '
        Me.UsrPropSelect1.Group = Global.System.Guid.Empty
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrPropSelect1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_usrPropSelect")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrPropSelect1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrPropSelect1.HideSelect = False
        Me.UsrPropSelect1.Location = New System.Drawing.Point(70, 3)
        Me.UsrPropSelect1.Name = "UsrPropSelect1"
        Me.UsrPropSelect1.ShowGlobal = False
        Me.CNetHelpProvider.SetShowHelp(Me.UsrPropSelect1, True)
        Me.UsrPropSelect1.Size = New System.Drawing.Size(320, 22)
        Me.UsrPropSelect1.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(9, 6)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Properties:"
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cancel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnProcess)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 466)
        Me.SplitContainer1.SplitterDistance = 414
        Me.SplitContainer1.TabIndex = 16
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ckPost)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TenantDataGridView)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UsrPropSelect1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CkAdd)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CKOtherFees)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblMin)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.NumericUpDown3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.NumericUpDown2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.NumericUpDown1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblFlat)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtDaily)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtFlat)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(992, 414)
        Me.SplitContainer2.SplitterDistance = 244
        Me.SplitContainer2.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(867, 6)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(113, 20)
        Me.DateTimePicker1.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(804, 10)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Post Date:"
        '
        'TextBox1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(152, 51)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(518, 190)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Visible = False
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(396, 5)
        Me.ckPost.Name = "ckPost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 20
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(859, 44)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(121, 129)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Label11"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(881, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "&Select All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(881, 205)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "&Clear "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(230, 147)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(98, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Add to Last Charge"
        '
        'CkAdd
        '
        Me.CkAdd.AutoSize = True
        Me.CkAdd.Location = New System.Drawing.Point(334, 146)
        Me.CkAdd.Name = "CkAdd"
        Me.CkAdd.Size = New System.Drawing.Size(40, 17)
        Me.CkAdd.TabIndex = 25
        Me.CkAdd.Text = "No"
        Me.CkAdd.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_lblMin")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(459, 146)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(460, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Allow additional Late Charges can be billed this month, and add to charge or crea" & _
            "te new charge."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(15, 146)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(151, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Allow Multiple Fees per Month:"
        '
        'CKOtherFees
        '
        Me.CKOtherFees.AutoSize = True
        Me.CKOtherFees.Location = New System.Drawing.Point(185, 146)
        Me.CKOtherFees.Name = "CKOtherFees"
        Me.CKOtherFees.Size = New System.Drawing.Size(40, 17)
        Me.CKOtherFees.TabIndex = 22
        Me.CKOtherFees.Text = "No"
        Me.CKOtherFees.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(992, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Processing Options"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmLateCharges.htm#frmLateCharges_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(992, 16)
        Me.ProgressBar1.TabIndex = 8
        Me.ProgressBar1.Value = 40
        Me.ProgressBar1.Visible = False
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmLateCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmLateCharges.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLateCharges"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Create Late Charges"
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtFlat As System.Windows.Forms.TextBox
    Friend WithEvents txtDaily As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblFlat As System.Windows.Forms.Label
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents TenantDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UsrPropSelect1 As BRIDEVIK.usrPropSelect
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ckPost As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CKOtherFees As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CkAdd As System.Windows.Forms.CheckBox
    Friend WithEvents colInclude As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColProperty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dayslate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Late_Fee_this_Mo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Current_Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GraceDays As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Late_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date_Last_Charge As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
