Partial Class frmReconciliation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReconciliation))
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.Label8 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.dgChecks = New System.Windows.Forms.DataGridView
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.BANK = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Interest = New System.Windows.Forms.TextBox
        Me.UnrecD = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.BankChgs = New System.Windows.Forms.TextBox
        Me.RecU = New System.Windows.Forms.TextBox
        Me.DIFF = New System.Windows.Forms.TextBox
        Me.StartingCash = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.EndingCash = New System.Windows.Forms.TextBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.UnRecTtl = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.dgdeposits = New System.Windows.Forms.DataGridView
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.btnSaveDeps = New System.Windows.Forms.ToolStripButton
        Me.btnSelectDep = New System.Windows.Forms.ToolStripButton
        Me.btnClearDep = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.NumDepU = New System.Windows.Forms.TextBox
        Me.NumDepR = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.DepU = New System.Windows.Forms.TextBox
        Me.DepR = New System.Windows.Forms.TextBox
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.btnSaveChecks = New System.Windows.Forms.ToolStripButton
        Me.btnCkReconcile = New System.Windows.Forms.ToolStripButton
        Me.btnCkUnreconcile = New System.Windows.Forms.ToolStripButton
        Me.btnDrill = New System.Windows.Forms.ToolStripButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.NumDisR = New System.Windows.Forms.TextBox
        Me.NumDisU = New System.Windows.Forms.TextBox
        Me.DisU = New System.Windows.Forms.TextBox
        Me.DisR = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblTip = New System.Windows.Forms.Label
        Me.pnlJE = New System.Windows.Forms.Panel
        Me.UsrAcct3 = New BRIDEVIK.usrAcct
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Prop1 = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.prop2 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.bkchg2 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.interest1 = New System.Windows.Forms.TextBox
        Me.btnSkip = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.btnCreate = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.Recon1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DepNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumItems = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TtlAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Entry_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Reconciled = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgChecks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.dgdeposits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.pnlJE.SuspendLayout()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label21, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label21")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(309, 5)
        Me.Label21.Name = "Label21"
        Me.CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(73, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Unreconciled:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label23, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label23")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label23, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label23.Location = New System.Drawing.Point(2, 5)
        Me.Label23.Name = "Label23"
        Me.CNetHelpProvider.SetShowHelp(Me.Label23, True)
        Me.Label23.Size = New System.Drawing.Size(64, 13)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Reconciled:"
        '
        'ReceiptsBindingSource
        '
        Me.ReceiptsBindingSource.DataMember = "Receipts"
        Me.ReceiptsBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(152, 45)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Account:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DateTimePicker2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker2, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker2.Location = New System.Drawing.Point(205, 32)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker2, True)
        Me.DateTimePicker2.Size = New System.Drawing.Size(94, 20)
        Me.DateTimePicker2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(83, 36)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Statement Ending Date:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label19, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label19")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label19, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label19.Location = New System.Drawing.Point(93, 230)
        Me.Label19.Name = "Label19"
        Me.CNetHelpProvider.SetShowHelp(Me.Label19, True)
        Me.Label19.Size = New System.Drawing.Size(110, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Ending Cash In Bank:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label16")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(118, 143)
        Me.Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(85, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = " Interest Earned:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label18, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label18")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label18, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label18.Location = New System.Drawing.Point(126, 169)
        Me.Label18.Name = "Label18"
        Me.CNetHelpProvider.SetShowHelp(Me.Label18, True)
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Bank Charges:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label13")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(90, 72)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(113, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Starting Cash In Bank:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgChecks
        '
        Me.dgChecks.AllowUserToAddRows = False
        Me.dgChecks.AllowUserToDeleteRows = False
        Me.dgChecks.AllowUserToResizeRows = False
        Me.dgChecks.AutoGenerateColumns = False
        Me.dgChecks.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgChecks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgChecks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn9, Me.Entry_Date, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn11, Me.ID2, Me.Reconciled})
        Me.dgChecks.DataSource = Me.ChecksBindingSource
        Me.dgChecks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgChecks, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_ChecksDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgChecks, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgChecks.Location = New System.Drawing.Point(0, 25)
        Me.dgChecks.Name = "dgChecks"
        Me.dgChecks.RowHeadersVisible = False
        Me.dgChecks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgChecks, True)
        Me.dgChecks.Size = New System.Drawing.Size(576, 140)
        Me.dgChecks.TabIndex = 5
        '
        'ChecksBindingSource
        '
        Me.ChecksBindingSource.DataMember = "Checks"
        Me.ChecksBindingSource.DataSource = Me._2008dataDataSet
        '
        'ChecksTableAdapter
        '
        Me.ChecksTableAdapter.ClearBeforeFill = True
        '
        'ReceiptsTableAdapter
        '
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer5, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_SplitContainer5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer5, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer5.Panel1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer5.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer5.Panel1, True)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer5.Panel2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer5.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer5.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer5, True)
        Me.SplitContainer5.Size = New System.Drawing.Size(994, 423)
        Me.SplitContainer5.SplitterDistance = 410
        Me.SplitContainer5.TabIndex = 5
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label27)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BANK)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label37)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label20)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label25)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Interest)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label18)
        Me.SplitContainer1.Panel2.Controls.Add(Me.UnrecD)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label26)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BankChgs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.RecU)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label19)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DIFF)
        Me.SplitContainer1.Panel2.Controls.Add(Me.StartingCash)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.EndingCash)
        Me.SplitContainer1.Panel2.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.UnRecTtl)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label28)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ShapeContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(406, 419)
        Me.SplitContainer1.SplitterDistance = 114
        Me.SplitContainer1.TabIndex = 42
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label27, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label27")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label27, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.CNetHelpProvider.SetShowHelp(Me.Label27, True)
        Me.Label27.Size = New System.Drawing.Size(406, 23)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Statement Information from your  Bank"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(67, 61)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(136, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Statement Ending Balance:"
        '
        'BANK
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.BANK, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_BANK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BANK, System.Windows.Forms.HelpNavigator.Topic)
        Me.BANK.Location = New System.Drawing.Point(205, 58)
        Me.BANK.Name = "BANK"
        Me.CNetHelpProvider.SetShowHelp(Me.BANK, True)
        Me.BANK.Size = New System.Drawing.Size(94, 20)
        Me.BANK.TabIndex = 41
        Me.BANK.Text = "$0.00"
        Me.BANK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label37, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label19")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label37, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label37.Location = New System.Drawing.Point(305, 271)
        Me.Label37.Name = "Label37"
        Me.CNetHelpProvider.SetShowHelp(Me.Label37, True)
        Me.Label37.Size = New System.Drawing.Size(98, 22)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "Should be $0"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label20, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label19")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label20, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label20.Location = New System.Drawing.Point(305, 220)
        Me.Label20.Name = "Label20"
        Me.CNetHelpProvider.SetShowHelp(Me.Label20, True)
        Me.Label20.Size = New System.Drawing.Size(98, 42)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Should match Statement Ending Balance"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(21, 190)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(19, 20)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "+"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label17, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label17")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(22, 162)
        Me.Label17.Name = "Label17"
        Me.CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(17, 22)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(21, 142)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(19, 20)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "+"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(22, 91)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(17, 22)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "-"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label25, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label25")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label25, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label25.Location = New System.Drawing.Point(21, 116)
        Me.Label25.Name = "Label25"
        Me.CNetHelpProvider.SetShowHelp(Me.Label25, True)
        Me.Label25.Size = New System.Drawing.Size(19, 20)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "+"
        '
        'Interest
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Interest, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Interest")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Interest, System.Windows.Forms.HelpNavigator.Topic)
        Me.Interest.Location = New System.Drawing.Point(205, 140)
        Me.Interest.Name = "Interest"
        Me.CNetHelpProvider.SetShowHelp(Me.Interest, True)
        Me.Interest.Size = New System.Drawing.Size(94, 20)
        Me.Interest.TabIndex = 17
        Me.Interest.Text = "$0.00"
        Me.Interest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnrecD
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.UnrecD, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_UnrecD")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UnrecD, System.Windows.Forms.HelpNavigator.Topic)
        Me.UnrecD.Location = New System.Drawing.Point(205, 116)
        Me.UnrecD.Name = "UnrecD"
        Me.CNetHelpProvider.SetShowHelp(Me.UnrecD, True)
        Me.UnrecD.Size = New System.Drawing.Size(94, 20)
        Me.UnrecD.TabIndex = 47
        Me.UnrecD.Text = "$0.00"
        Me.UnrecD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label26, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label26")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label26, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label26.Location = New System.Drawing.Point(93, 120)
        Me.Label26.Name = "Label26"
        Me.CNetHelpProvider.SetShowHelp(Me.Label26, True)
        Me.Label26.Size = New System.Drawing.Size(110, 13)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "Unrecorded Deposits:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BankChgs
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.BankChgs, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_BankChgs")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BankChgs, System.Windows.Forms.HelpNavigator.Topic)
        Me.BankChgs.Location = New System.Drawing.Point(205, 166)
        Me.BankChgs.Name = "BankChgs"
        Me.CNetHelpProvider.SetShowHelp(Me.BankChgs, True)
        Me.BankChgs.Size = New System.Drawing.Size(94, 20)
        Me.BankChgs.TabIndex = 16
        Me.BankChgs.Text = "$0.00"
        Me.BankChgs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecU
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.RecU, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_RecU")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RecU, System.Windows.Forms.HelpNavigator.Topic)
        Me.RecU.Location = New System.Drawing.Point(205, 93)
        Me.RecU.Name = "RecU"
        Me.RecU.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.RecU, True)
        Me.RecU.Size = New System.Drawing.Size(94, 20)
        Me.RecU.TabIndex = 44
        Me.RecU.Text = "$0.00"
        Me.RecU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DIFF
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DIFF, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DIFF")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DIFF, System.Windows.Forms.HelpNavigator.Topic)
        Me.DIFF.Location = New System.Drawing.Point(205, 271)
        Me.DIFF.Name = "DIFF"
        Me.DIFF.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.DIFF, True)
        Me.DIFF.Size = New System.Drawing.Size(94, 20)
        Me.DIFF.TabIndex = 43
        Me.DIFF.Text = "$0.00"
        Me.DIFF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartingCash
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.StartingCash, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_StartingCash")
        Me.CNetHelpProvider.SetHelpNavigator(Me.StartingCash, System.Windows.Forms.HelpNavigator.Topic)
        Me.StartingCash.Location = New System.Drawing.Point(205, 69)
        Me.StartingCash.Name = "StartingCash"
        Me.StartingCash.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.StartingCash, True)
        Me.StartingCash.Size = New System.Drawing.Size(94, 20)
        Me.StartingCash.TabIndex = 27
        Me.StartingCash.Text = "$0.00"
        Me.StartingCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(144, 274)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Difference:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndingCash
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.EndingCash, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_EndingCash")
        Me.CNetHelpProvider.SetHelpNavigator(Me.EndingCash, System.Windows.Forms.HelpNavigator.Topic)
        Me.EndingCash.Location = New System.Drawing.Point(205, 227)
        Me.EndingCash.Name = "EndingCash"
        Me.EndingCash.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.EndingCash, True)
        Me.EndingCash.Size = New System.Drawing.Size(94, 20)
        Me.EndingCash.TabIndex = 28
        Me.EndingCash.Text = "$0.00"
        Me.EndingCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(205, 42)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(153, 21)
        Me.UsrAcct1.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(86, 97)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Unreconciled Deposits:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(58, 195)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Unreconciled Disbursements:"
        '
        'UnRecTtl
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.UnRecTtl, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_UnRecTtl")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UnRecTtl, System.Windows.Forms.HelpNavigator.Topic)
        Me.UnRecTtl.Location = New System.Drawing.Point(205, 192)
        Me.UnRecTtl.Name = "UnRecTtl"
        Me.UnRecTtl.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.UnRecTtl, True)
        Me.UnRecTtl.Size = New System.Drawing.Size(94, 20)
        Me.UnRecTtl.TabIndex = 32
        Me.UnRecTtl.Text = "$0.00"
        Me.UnRecTtl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label28, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label28")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label28, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.CNetHelpProvider.SetShowHelp(Me.Label28, True)
        Me.Label28.Size = New System.Drawing.Size(406, 23)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Statement BRIDEVIK Balancing Information"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.ShapeContainer2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_ShapeContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ShapeContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.CNetHelpProvider.SetShowHelp(Me.ShapeContainer2, True)
        Me.ShapeContainer2.Size = New System.Drawing.Size(406, 301)
        Me.ShapeContainer2.TabIndex = 53
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 15
        Me.LineShape1.X2 = 387
        Me.LineShape1.Y1 = 220
        Me.LineShape1.Y2 = 220
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(576, 419)
        Me.SplitContainer2.SplitterDistance = 219
        Me.SplitContainer2.TabIndex = 2
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_SplitContainer3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.dgdeposits)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ToolStrip1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel1, True)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer3.Panel2.Controls.Add(Me.NumDepU)
        Me.SplitContainer3.Panel2.Controls.Add(Me.NumDepR)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer3.Panel2.Controls.Add(Me.DepU)
        Me.SplitContainer3.Panel2.Controls.Add(Me.DepR)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label23)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label21)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer3.Panel2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer3.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer3, True)
        Me.SplitContainer3.Size = New System.Drawing.Size(576, 219)
        Me.SplitContainer3.SplitterDistance = 185
        Me.SplitContainer3.TabIndex = 20
        '
        'dgdeposits
        '
        Me.dgdeposits.AllowUserToAddRows = False
        Me.dgdeposits.AllowUserToDeleteRows = False
        Me.dgdeposits.AllowUserToResizeColumns = False
        Me.dgdeposits.AllowUserToResizeRows = False
        Me.dgdeposits.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgdeposits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgdeposits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Recon1, Me.DepNum, Me.colDate, Me.NumItems, Me.TtlAmount, Me.Column1})
        Me.dgdeposits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgdeposits, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_dgdeposits")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgdeposits, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgdeposits.Location = New System.Drawing.Point(0, 25)
        Me.dgdeposits.Name = "dgdeposits"
        Me.dgdeposits.RowHeadersVisible = False
        Me.dgdeposits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgdeposits, True)
        Me.dgdeposits.Size = New System.Drawing.Size(576, 160)
        Me.dgdeposits.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripLabel4, Me.ToolStripComboBox1, Me.btnSaveDeps, Me.btnSelectDep, Me.btnClearDep, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(576, 25)
        Me.ToolStrip1.TabIndex = 20
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripLabel1.Text = "Deposits"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripLabel4.Text = "  Show:"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteCustomSource.AddRange(New String() {"All", "Unreconciled", "Reconciled"})
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Reconciled - Month", "Reconciled - Quarter", "Reconciled - Year", "Unreconciled"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Sorted = True
        '
        'btnSaveDeps
        '
        Me.btnSaveDeps.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveDeps.Image = CType(resources.GetObject("btnSaveDeps.Image"), System.Drawing.Image)
        Me.btnSaveDeps.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSaveDeps.Name = "btnSaveDeps"
        Me.btnSaveDeps.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveDeps.Text = "Save"
        '
        'btnSelectDep
        '
        Me.btnSelectDep.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSelectDep.Image = CType(resources.GetObject("btnSelectDep.Image"), System.Drawing.Image)
        Me.btnSelectDep.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSelectDep.Name = "btnSelectDep"
        Me.btnSelectDep.Size = New System.Drawing.Size(23, 22)
        Me.btnSelectDep.Text = "Reconcile All"
        '
        'btnClearDep
        '
        Me.btnClearDep.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClearDep.Image = CType(resources.GetObject("btnClearDep.Image"), System.Drawing.Image)
        Me.btnClearDep.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClearDep.Name = "btnClearDep"
        Me.btnClearDep.Size = New System.Drawing.Size(23, 22)
        Me.btnClearDep.Text = "Unreconcile All"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Show"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton2.ToolTipText = "Show Receipt"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label15, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label15")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label15, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label15.Location = New System.Drawing.Point(488, 5)
        Me.Label15.Name = "Label15"
        Me.CNetHelpProvider.SetShowHelp(Me.Label15, True)
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Items:"
        '
        'NumDepU
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumDepU, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_NumDepU")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumDepU, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumDepU.Location = New System.Drawing.Point(525, 1)
        Me.NumDepU.Name = "NumDepU"
        Me.NumDepU.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.NumDepU, True)
        Me.NumDepU.Size = New System.Drawing.Size(33, 20)
        Me.NumDepU.TabIndex = 23
        Me.NumDepU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumDepR
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumDepR, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_NumDepR")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumDepR, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumDepR.Location = New System.Drawing.Point(219, 1)
        Me.NumDepR.Name = "NumDepR"
        Me.NumDepR.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.NumDepR, True)
        Me.NumDepR.Size = New System.Drawing.Size(33, 20)
        Me.NumDepR.TabIndex = 21
        Me.NumDepR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(181, 5)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Items:"
        '
        'DepU
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DepU, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DepU")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DepU, System.Windows.Forms.HelpNavigator.Topic)
        Me.DepU.Location = New System.Drawing.Point(385, 1)
        Me.DepU.Name = "DepU"
        Me.DepU.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.DepU, True)
        Me.DepU.Size = New System.Drawing.Size(100, 20)
        Me.DepU.TabIndex = 19
        Me.DepU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepR
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DepR, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DepR")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DepR, System.Windows.Forms.HelpNavigator.Topic)
        Me.DepR.Location = New System.Drawing.Point(68, 2)
        Me.DepR.Name = "DepR"
        Me.DepR.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.DepR, True)
        Me.DepR.Size = New System.Drawing.Size(100, 20)
        Me.DepR.TabIndex = 18
        Me.DepR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_SplitContainer4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.dgChecks)
        Me.SplitContainer4.Panel1.Controls.Add(Me.ToolStrip2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel1, True)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label24)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label22)
        Me.SplitContainer4.Panel2.Controls.Add(Me.NumDisR)
        Me.SplitContainer4.Panel2.Controls.Add(Me.NumDisU)
        Me.SplitContainer4.Panel2.Controls.Add(Me.DisU)
        Me.SplitContainer4.Panel2.Controls.Add(Me.DisR)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label9)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer4.Panel2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer4.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer4, True)
        Me.SplitContainer4.Size = New System.Drawing.Size(576, 196)
        Me.SplitContainer4.SplitterDistance = 165
        Me.SplitContainer4.TabIndex = 24
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_ToolStrip2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripLabel3, Me.ToolStripComboBox2, Me.btnSaveChecks, Me.btnCkReconcile, Me.btnCkUnreconcile, Me.btnDrill})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip2, True)
        Me.ToolStrip2.Size = New System.Drawing.Size(576, 25)
        Me.ToolStrip2.TabIndex = 21
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(41, 22)
        Me.ToolStripLabel2.Text = "Checks"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripLabel3.Text = "  Show:"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.AutoCompleteCustomSource.AddRange(New String() {"All", "Unreconciled", "Reconciled"})
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"All", "Reconciled - Month", "Reconciled - Quarter", "Reconciled - Year", "Unreconciled"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox2.Sorted = True
        '
        'btnSaveChecks
        '
        Me.btnSaveChecks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveChecks.Image = CType(resources.GetObject("btnSaveChecks.Image"), System.Drawing.Image)
        Me.btnSaveChecks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSaveChecks.Name = "btnSaveChecks"
        Me.btnSaveChecks.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveChecks.Text = "Save"
        '
        'btnCkReconcile
        '
        Me.btnCkReconcile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCkReconcile.Image = CType(resources.GetObject("btnCkReconcile.Image"), System.Drawing.Image)
        Me.btnCkReconcile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCkReconcile.Name = "btnCkReconcile"
        Me.btnCkReconcile.Size = New System.Drawing.Size(23, 22)
        Me.btnCkReconcile.Text = "Reconcile All"
        '
        'btnCkUnreconcile
        '
        Me.btnCkUnreconcile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCkUnreconcile.Image = CType(resources.GetObject("btnCkUnreconcile.Image"), System.Drawing.Image)
        Me.btnCkUnreconcile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCkUnreconcile.Name = "btnCkUnreconcile"
        Me.btnCkUnreconcile.Size = New System.Drawing.Size(23, 22)
        Me.btnCkUnreconcile.Text = "Unreconcile All"
        '
        'btnDrill
        '
        Me.btnDrill.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDrill.Image = CType(resources.GetObject("btnDrill.Image"), System.Drawing.Image)
        Me.btnDrill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDrill.Name = "btnDrill"
        Me.btnDrill.Size = New System.Drawing.Size(23, 22)
        Me.btnDrill.Text = "Show"
        Me.btnDrill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDrill.ToolTipText = "Show Disbursement"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label24, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label24")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label24, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label24.Location = New System.Drawing.Point(181, 6)
        Me.Label24.Name = "Label24"
        Me.CNetHelpProvider.SetShowHelp(Me.Label24, True)
        Me.Label24.Size = New System.Drawing.Size(35, 13)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "Items:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label22, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label22")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label22, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label22.Location = New System.Drawing.Point(488, 5)
        Me.Label22.Name = "Label22"
        Me.CNetHelpProvider.SetShowHelp(Me.Label22, True)
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Items:"
        '
        'NumDisR
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumDisR, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_NumDisR")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumDisR, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumDisR.Location = New System.Drawing.Point(219, 1)
        Me.NumDisR.Name = "NumDisR"
        Me.NumDisR.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.NumDisR, True)
        Me.NumDisR.Size = New System.Drawing.Size(33, 20)
        Me.NumDisR.TabIndex = 29
        Me.NumDisR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumDisU
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumDisU, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_NumDisU")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumDisU, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumDisU.Location = New System.Drawing.Point(525, 1)
        Me.NumDisU.Name = "NumDisU"
        Me.NumDisU.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.NumDisU, True)
        Me.NumDisU.Size = New System.Drawing.Size(33, 20)
        Me.NumDisU.TabIndex = 27
        Me.NumDisU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DisU
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DisU, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DisU")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DisU, System.Windows.Forms.HelpNavigator.Topic)
        Me.DisU.Location = New System.Drawing.Point(385, 1)
        Me.DisU.Name = "DisU"
        Me.DisU.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.DisU, True)
        Me.DisU.Size = New System.Drawing.Size(100, 20)
        Me.DisU.TabIndex = 25
        Me.DisU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DisR
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DisR, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DisR")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DisR, System.Windows.Forms.HelpNavigator.Topic)
        Me.DisR.Location = New System.Drawing.Point(74, 1)
        Me.DisR.Name = "DisR"
        Me.DisR.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.DisR, True)
        Me.DisR.Size = New System.Drawing.Size(100, 20)
        Me.DisR.TabIndex = 24
        Me.DisR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(6, 5)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Reconciled:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(309, 4)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(73, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Unreconciled:"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancel, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_btnCancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancel.Location = New System.Drawing.Point(509, 14)
        Me.btnCancel.Name = "btnCancel"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 51
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblTip
        '
        Me.lblTip.BackColor = System.Drawing.Color.Transparent
        Me.lblTip.Dock = System.Windows.Forms.DockStyle.Left
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblTip, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_lblTip")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblTip, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.CNetHelpProvider.SetShowHelp(Me.lblTip, True)
        Me.lblTip.Size = New System.Drawing.Size(247, 49)
        Me.lblTip.TabIndex = 49
        Me.lblTip.Text = " "
        '
        'pnlJE
        '
        Me.pnlJE.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlJE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJE.Controls.Add(Me.UsrAcct3)
        Me.pnlJE.Controls.Add(Me.UsrAcct2)
        Me.pnlJE.Controls.Add(Me.Button2)
        Me.pnlJE.Controls.Add(Me.Label36)
        Me.pnlJE.Controls.Add(Me.Prop1)
        Me.pnlJE.Controls.Add(Me.Label35)
        Me.pnlJE.Controls.Add(Me.prop2)
        Me.pnlJE.Controls.Add(Me.Label34)
        Me.pnlJE.Controls.Add(Me.Label33)
        Me.pnlJE.Controls.Add(Me.bkchg2)
        Me.pnlJE.Controls.Add(Me.Label32)
        Me.pnlJE.Controls.Add(Me.Label31)
        Me.pnlJE.Controls.Add(Me.interest1)
        Me.pnlJE.Controls.Add(Me.btnSkip)
        Me.pnlJE.Controls.Add(Me.Label30)
        Me.pnlJE.Controls.Add(Me.Label29)
        Me.pnlJE.Controls.Add(Me.DateTimePicker3)
        Me.pnlJE.Controls.Add(Me.btnCreate)
        Me.pnlJE.Controls.Add(Me.Label6)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlJE, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_pnlJE")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlJE, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlJE.Location = New System.Drawing.Point(-918, 1)
        Me.pnlJE.Name = "pnlJE"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlJE, True)
        Me.pnlJE.Size = New System.Drawing.Size(342, 388)
        Me.pnlJE.TabIndex = 7
        '
        'UsrAcct3
        '
        Me.UsrAcct3.Account = ""
        Me.UsrAcct3.AutoSize = True
        Me.UsrAcct3.Enable = False
        Me.UsrAcct3.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct3, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct3, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct3.Location = New System.Drawing.Point(111, 156)
        Me.UsrAcct3.Name = "UsrAcct3"
        Me.UsrAcct3.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct3, True)
        Me.UsrAcct3.Size = New System.Drawing.Size(205, 22)
        Me.UsrAcct3.TabIndex = 62
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.Enable = False
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct2, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct2.Location = New System.Drawing.Point(111, 244)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct2, True)
        Me.UsrAcct2.Size = New System.Drawing.Size(205, 22)
        Me.UsrAcct2.TabIndex = 61
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(241, 348)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = "&Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label36, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label36")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label36, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label36.Location = New System.Drawing.Point(60, 134)
        Me.Label36.Name = "Label36"
        Me.CNetHelpProvider.SetShowHelp(Me.Label36, True)
        Me.Label36.Size = New System.Drawing.Size(49, 13)
        Me.Label36.TabIndex = 59
        Me.Label36.Text = "Property:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Prop1
        '
        Me.Prop1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Prop1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Prop1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Prop1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Prop1.Location = New System.Drawing.Point(111, 130)
        Me.Prop1.Name = "Prop1"
        Me.CNetHelpProvider.SetShowHelp(Me.Prop1, True)
        Me.Prop1.Size = New System.Drawing.Size(205, 21)
        Me.Prop1.TabIndex = 58
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label35, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label35")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label35, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label35.Location = New System.Drawing.Point(59, 221)
        Me.Label35.Name = "Label35"
        Me.CNetHelpProvider.SetShowHelp(Me.Label35, True)
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 57
        Me.Label35.Text = "Property:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'prop2
        '
        Me.prop2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.prop2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_prop2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.prop2, System.Windows.Forms.HelpNavigator.Topic)
        Me.prop2.Location = New System.Drawing.Point(111, 217)
        Me.prop2.Name = "prop2"
        Me.CNetHelpProvider.SetShowHelp(Me.prop2, True)
        Me.prop2.Size = New System.Drawing.Size(205, 21)
        Me.prop2.TabIndex = 56
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label34, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label34")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label34, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label34.Location = New System.Drawing.Point(15, 247)
        Me.Label34.Name = "Label34"
        Me.CNetHelpProvider.SetShowHelp(Me.Label34, True)
        Me.Label34.Size = New System.Drawing.Size(94, 13)
        Me.Label34.TabIndex = 55
        Me.Label34.Text = "Expense Account:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label33, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label33")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label33, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label33.Location = New System.Drawing.Point(21, 160)
        Me.Label33.Name = "Label33"
        Me.CNetHelpProvider.SetShowHelp(Me.Label33, True)
        Me.Label33.Size = New System.Drawing.Size(88, 13)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Income Account:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bkchg2
        '
        Me.bkchg2.BackColor = System.Drawing.SystemColors.Control
        Me.CNetHelpProvider.SetHelpKeyword(Me.bkchg2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_bkchg2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.bkchg2, System.Windows.Forms.HelpNavigator.Topic)
        Me.bkchg2.Location = New System.Drawing.Point(111, 191)
        Me.bkchg2.Name = "bkchg2"
        Me.bkchg2.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.bkchg2, True)
        Me.bkchg2.Size = New System.Drawing.Size(90, 20)
        Me.bkchg2.TabIndex = 53
        Me.bkchg2.Text = "$0.00"
        Me.bkchg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label32, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label32")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label32, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label32.Location = New System.Drawing.Point(32, 194)
        Me.Label32.Name = "Label32"
        Me.CNetHelpProvider.SetShowHelp(Me.Label32, True)
        Me.Label32.Size = New System.Drawing.Size(77, 13)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "Bank Charges:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label31, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label31")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label31, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label31.Location = New System.Drawing.Point(25, 107)
        Me.Label31.Name = "Label31"
        Me.CNetHelpProvider.SetShowHelp(Me.Label31, True)
        Me.Label31.Size = New System.Drawing.Size(85, 13)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = " Interest Earned:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'interest1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.interest1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_interest1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.interest1, System.Windows.Forms.HelpNavigator.Topic)
        Me.interest1.Location = New System.Drawing.Point(111, 104)
        Me.interest1.Name = "interest1"
        Me.interest1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.interest1, True)
        Me.interest1.Size = New System.Drawing.Size(90, 20)
        Me.interest1.TabIndex = 50
        Me.interest1.Text = "$0.00"
        Me.interest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSkip
        '
        Me.btnSkip.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnSkip, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_btnSkip")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnSkip, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnSkip.Location = New System.Drawing.Point(160, 348)
        Me.btnSkip.Name = "btnSkip"
        Me.CNetHelpProvider.SetShowHelp(Me.btnSkip, True)
        Me.btnSkip.Size = New System.Drawing.Size(75, 23)
        Me.btnSkip.TabIndex = 27
        Me.btnSkip.Text = "&Skip "
        Me.btnSkip.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label30, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label30")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label30, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label30.Location = New System.Drawing.Point(10, 32)
        Me.Label30.Name = "Label30"
        Me.CNetHelpProvider.SetShowHelp(Me.Label30, True)
        Me.Label30.Size = New System.Drawing.Size(320, 60)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "You have entered amounts for Interest Earned or Bank Charges.  If you would like I" & _
            "PM to create journal entries for these amounts, select appropriate accounts and " & _
            "click ""Create Journal Entries"" below."
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label29, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label29")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label29, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.CNetHelpProvider.SetShowHelp(Me.Label29, True)
        Me.Label29.Size = New System.Drawing.Size(340, 23)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "Create Bank Charges"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker3, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_DateTimePicker3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker3, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker3.Location = New System.Drawing.Point(111, 292)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker3, True)
        Me.DateTimePicker3.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker3.TabIndex = 23
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCreate, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_btnCreate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCreate, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCreate.Location = New System.Drawing.Point(28, 348)
        Me.btnCreate.Name = "btnCreate"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCreate, True)
        Me.btnCreate.Size = New System.Drawing.Size(126, 23)
        Me.btnCreate.TabIndex = 18
        Me.btnCreate.Text = "&Create Journal Entries"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(52, 295)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Post Date:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'SplitContainer6
        '
        Me.SplitContainer6.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer6, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_SplitContainer6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer6, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.pnlJE)
        Me.SplitContainer6.Panel1.Controls.Add(Me.SplitContainer5)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer6.Panel1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer6.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer6.Panel1, True)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer6.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer6.Panel2.Controls.Add(Me.lblTip)
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnOK)
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnCancel)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer6.Panel2, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer6.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer6.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer6, True)
        Me.SplitContainer6.Size = New System.Drawing.Size(994, 476)
        Me.SplitContainer6.SplitterDistance = 423
        Me.SplitContainer6.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_btnOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(857, 14)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(125, 23)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "&Print Summary"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnOK, "2008Prototype_Form_frmReconciliation.htm#frmReconciliation_btnOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnOK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOK.Location = New System.Drawing.Point(428, 14)
        Me.btnOK.Name = "btnOK"
        Me.CNetHelpProvider.SetShowHelp(Me.btnOK, True)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 50
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'Recon1
        '
        Me.Recon1.HeaderText = "Recon'd"
        Me.Recon1.Name = "Recon1"
        Me.Recon1.Width = 50
        '
        'DepNum
        '
        Me.DepNum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N0"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.DepNum.DefaultCellStyle = DataGridViewCellStyle31
        Me.DepNum.HeaderText = "Deposit Nbr"
        Me.DepNum.Name = "DepNum"
        Me.DepNum.ReadOnly = True
        Me.DepNum.Width = 88
        '
        'colDate
        '
        Me.colDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle32.Format = "d"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.colDate.DefaultCellStyle = DataGridViewCellStyle32
        Me.colDate.HeaderText = "Post Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Width = 79
        '
        'NumItems
        '
        Me.NumItems.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N0"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.NumItems.DefaultCellStyle = DataGridViewCellStyle33
        Me.NumItems.HeaderText = "Items"
        Me.NumItems.Name = "NumItems"
        Me.NumItems.ReadOnly = True
        Me.NumItems.Width = 57
        '
        'TtlAmount
        '
        Me.TtlAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.Format = "C2"
        DataGridViewCellStyle34.NullValue = "$0.00"
        Me.TtlAmount.DefaultCellStyle = DataGridViewCellStyle34
        Me.TtlAmount.HeaderText = "Amount"
        Me.TtlAmount.Name = "TtlAmount"
        Me.TtlAmount.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "ID"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn20.HeaderText = "Recon'd"
        Me.DataGridViewTextBoxColumn20.IndeterminateValue = "false"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn20.TrueValue = "true"
        Me.DataGridViewTextBoxColumn20.Width = 72
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Check Nbr"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'Entry_Date
        '
        Me.Entry_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Entry_Date.DataPropertyName = "Post_date"
        Me.Entry_Date.HeaderText = "Post Date"
        Me.Entry_Date.MinimumWidth = 100
        Me.Entry_Date.Name = "Entry_Date"
        Me.Entry_Date.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Vendor_Name"
        Me.DataGridViewTextBoxColumn13.HeaderText = "To"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "C2"
        DataGridViewCellStyle35.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn11.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'ID2
        '
        Me.ID2.DataPropertyName = "ID"
        Me.ID2.HeaderText = "Column2"
        Me.ID2.Name = "ID2"
        Me.ID2.Visible = False
        '
        'Reconciled
        '
        Me.Reconciled.DataPropertyName = "Reconciled"
        Me.Reconciled.HeaderText = "Reconciled"
        Me.Reconciled.Name = "Reconciled"
        Me.Reconciled.Visible = False
        '
        'frmReconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(994, 476)
        Me.Controls.Add(Me.SplitContainer6)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmReconciliation.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReconciliation"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bank Reconciliation"
        CType(Me.ReceiptsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgChecks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.dgdeposits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.pnlJE.ResumeLayout(False)
        Me.pnlJE.PerformLayout()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
