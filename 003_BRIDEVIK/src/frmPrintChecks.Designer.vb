<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintChecks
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
        Dim Label7 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim CheckAlignmentLabel As System.Windows.Forms.Label
        Dim MICR_SkewLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintChecks))
        Me.Cancel = New System.Windows.Forms.Button
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView
        Me.Queued = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Print_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Due_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.pnlPrinted = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.Label5 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ckUseDueDate = New System.Windows.Forms.CheckBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.Button5 = New System.Windows.Forms.Button
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.nudLeft = New System.Windows.Forms.NumericUpDown
        Me.nudTOP = New System.Windows.Forms.NumericUpDown
        Me.Check_StyleTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnPreview = New System.Windows.Forms.Button
        Me.btnProcess = New System.Windows.Forms.Button
        Me.MICRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MICRTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.MICRTableAdapter
        Me.reportDocument1 = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Me.CheckItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckItemsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckItemsTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Label7 = New System.Windows.Forms.Label
        CheckAlignmentLabel = New System.Windows.Forms.Label
        MICR_SkewLabel = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlPrinted.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.nudLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MICRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckItemsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label7, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Label7, System.Windows.Forms.HelpNavigator.Topic)
        Label7.Location = New System.Drawing.Point(9, 31)
        Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Label7, True)
        Label7.Size = New System.Drawing.Size(76, 13)
        Label7.TabIndex = 28
        Label7.Text = "Check Format:"
        '
        'CheckAlignmentLabel
        '
        CheckAlignmentLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(CheckAlignmentLabel, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_CheckAlignmentLabel")
        Me.CNetHelpProvider.SetHelpNavigator(CheckAlignmentLabel, System.Windows.Forms.HelpNavigator.Topic)
        CheckAlignmentLabel.Location = New System.Drawing.Point(25, 84)
        CheckAlignmentLabel.Name = "CheckAlignmentLabel"
        Me.CNetHelpProvider.SetShowHelp(CheckAlignmentLabel, True)
        CheckAlignmentLabel.Size = New System.Drawing.Size(63, 13)
        CheckAlignmentLabel.TabIndex = 64
        CheckAlignmentLabel.Text = "Left Margin:"
        '
        'MICR_SkewLabel
        '
        MICR_SkewLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(MICR_SkewLabel, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_MICR_SkewLabel")
        Me.CNetHelpProvider.SetHelpNavigator(MICR_SkewLabel, System.Windows.Forms.HelpNavigator.Topic)
        MICR_SkewLabel.Location = New System.Drawing.Point(25, 58)
        MICR_SkewLabel.Name = "MICR_SkewLabel"
        Me.CNetHelpProvider.SetShowHelp(MICR_SkewLabel, True)
        MICR_SkewLabel.Size = New System.Drawing.Size(64, 13)
        MICR_SkewLabel.TabIndex = 63
        MICR_SkewLabel.Text = "Top Margin:"
        '
        'Label9
        '
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Label9, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Label9, System.Windows.Forms.HelpNavigator.Topic)
        Label9.Location = New System.Drawing.Point(215, 58)
        Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Label9, True)
        Label9.Size = New System.Drawing.Size(300, 39)
        Label9.TabIndex = 67
        Label9.Text = "These settings apply to the current printing. To permanently change the settings," & _
            " use the Check Setup panel on the Checkbook screen."
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.Cancel, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Cancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Cancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cancel.Location = New System.Drawing.Point(426, 115)
        Me.Cancel.Name = "Cancel"
        Me.CNetHelpProvider.SetShowHelp(Me.Cancel, True)
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 9
        Me.Cancel.Text = "&Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ChecksDataGridView
        '
        Me.ChecksDataGridView.AllowUserToAddRows = False
        Me.ChecksDataGridView.AllowUserToDeleteRows = False
        Me.ChecksDataGridView.AllowUserToResizeColumns = False
        Me.ChecksDataGridView.AllowUserToResizeRows = False
        Me.ChecksDataGridView.AutoGenerateColumns = False
        Me.ChecksDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ChecksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Queued, Me.Print_Date, Me.Due_Date, Me.ID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.CheckNbr, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.ChecksDataGridView.DataSource = Me.ChecksBindingSource
        Me.ChecksDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.CNetHelpProvider.SetHelpKeyword(Me.ChecksDataGridView, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_ChecksDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ChecksDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ChecksDataGridView.Location = New System.Drawing.Point(0, 22)
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        Me.ChecksDataGridView.RowHeadersVisible = False
        Me.ChecksDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.ChecksDataGridView, True)
        Me.ChecksDataGridView.Size = New System.Drawing.Size(611, 365)
        Me.ChecksDataGridView.TabIndex = 10
        '
        'Queued
        '
        Me.Queued.DataPropertyName = "Queued"
        Me.Queued.HeaderText = "Print"
        Me.Queued.Name = "Queued"
        Me.Queued.Width = 50
        '
        'Print_Date
        '
        Me.Print_Date.DataPropertyName = "Print_Date"
        Me.Print_Date.HeaderText = "Print Date"
        Me.Print_Date.Name = "Print_Date"
        '
        'Due_Date
        '
        Me.Due_Date.DataPropertyName = "Due_Date"
        Me.Due_Date.HeaderText = "Due Date"
        Me.Due_Date.Name = "Due_Date"
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ID.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Group_Id"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Group_Id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "SystemPrint"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "SystemPrint"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Vendor_Id"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vendor_Id"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Entry_Date"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Entry Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 82
        '
        'CheckNbr
        '
        Me.CheckNbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CheckNbr.DataPropertyName = "Check_Nbr"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CheckNbr.DefaultCellStyle = DataGridViewCellStyle1
        Me.CheckNbr.HeaderText = "Check Nbr"
        Me.CheckNbr.Name = "CheckNbr"
        Me.CheckNbr.Width = 83
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "c2"
        DataGridViewCellStyle2.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn9.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 68
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Vendor_Name"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Payee"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(671, 262)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "&Clear "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(671, 233)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "&Select All"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlPrinted)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ChecksDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.ckUseDueDate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.StatusStrip1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ckPost)
        Me.SplitContainer1.Panel2.Controls.Add(Me.nudLeft)
        Me.SplitContainer1.Panel2.Controls.Add(Me.nudTOP)
        Me.SplitContainer1.Panel2.Controls.Add(CheckAlignmentLabel)
        Me.SplitContainer1.Panel2.Controls.Add(MICR_SkewLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Check_StyleTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnPreview)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnProcess)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cancel)
        Me.SplitContainer1.Panel2.Controls.Add(Label9)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 566)
        Me.SplitContainer1.SplitterDistance = 387
        Me.SplitContainer1.TabIndex = 20
        '
        'pnlPrinted
        '
        Me.pnlPrinted.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlPrinted.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPrinted.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPrinted.Controls.Add(Me.Label11)
        Me.pnlPrinted.Controls.Add(Me.Label10)
        Me.pnlPrinted.Controls.Add(Me.Label8)
        Me.pnlPrinted.Controls.Add(Me.Button1)
        Me.pnlPrinted.Controls.Add(Me.Button4)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlPrinted, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_pnlPrinted")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlPrinted, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlPrinted.Location = New System.Drawing.Point(307, 56)
        Me.pnlPrinted.Name = "pnlPrinted"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlPrinted, True)
        Me.pnlPrinted.Size = New System.Drawing.Size(350, 200)
        Me.pnlPrinted.TabIndex = 21
        '
        'Label11
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(24, 66)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(293, 58)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "If one or more checks did not print correctly, you can reprint them now by clicki" & _
            "ng 'No'."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(24, 36)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(146, 13)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Did all checks print correctly?"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(348, 22)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Check Status"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(77, 165)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "&Yes"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(183, 165)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(94, 23)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "&No"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(168, 0)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(241, 21)
        Me.UsrAcct1.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(792, 22)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Checks to print for Cash Account:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown2, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_NumericUpDown2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown2, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown2.Location = New System.Drawing.Point(660, 157)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown2, True)
        Me.NumericUpDown2.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown2.TabIndex = 29
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_NumericUpDown1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown1.Location = New System.Drawing.Point(660, 131)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown1, True)
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown1.TabIndex = 28
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(631, 108)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "To:"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(621, 83)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "From:"
        Me.Label3.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker2, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_DateTimePicker2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker2, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker2.Location = New System.Drawing.Point(660, 105)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker2, True)
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker2.TabIndex = 25
        Me.DateTimePicker2.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(660, 79)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker1.TabIndex = 24
        Me.DateTimePicker1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(618, 55)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Limits:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox2, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_ComboBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox2.Items.AddRange(New Object() {"Check Number", "Print Date"})
        Me.ComboBox2.Location = New System.Drawing.Point(660, 52)
        Me.ComboBox2.Name = "ComboBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox2, True)
        Me.ComboBox2.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(617, 28)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Show:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"Printed", "Unprinted"})
        Me.ComboBox1.Location = New System.Drawing.Point(660, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 20
        '
        'ckUseDueDate
        '
        Me.ckUseDueDate.AutoSize = True
        Me.ckUseDueDate.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckUseDueDate, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckUseDueDate, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckUseDueDate.Location = New System.Drawing.Point(592, 58)
        Me.ckUseDueDate.Name = "ckUseDueDate"
        Me.CNetHelpProvider.SetShowHelp(Me.ckUseDueDate, True)
        Me.ckUseDueDate.Size = New System.Drawing.Size(159, 17)
        Me.ckUseDueDate.TabIndex = 70
        Me.ckUseDueDate.Text = "Use Due Date for Print Date"
        Me.ckUseDueDate.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 153)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 69
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(102, 17)
        Me.ToolStripStatusLabel1.Text = "Preparing Checks..."
        Me.ToolStripStatusLabel1.Visible = False
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(400, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Button5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(660, 115)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(94, 23)
        Me.Button5.TabIndex = 68
        Me.Button5.Text = "&Print Test Check"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.BackColor = System.Drawing.Color.Transparent
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(592, 32)
        Me.ckPost.Name = "ckPost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 30
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = False
        '
        'nudLeft
        '
        Me.nudLeft.DecimalPlaces = 2
        Me.CNetHelpProvider.SetHelpKeyword(Me.nudLeft, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_nudLeft")
        Me.CNetHelpProvider.SetHelpNavigator(Me.nudLeft, System.Windows.Forms.HelpNavigator.Topic)
        Me.nudLeft.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudLeft.Location = New System.Drawing.Point(91, 81)
        Me.nudLeft.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLeft.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.nudLeft.Name = "nudLeft"
        Me.CNetHelpProvider.SetShowHelp(Me.nudLeft, True)
        Me.nudLeft.Size = New System.Drawing.Size(104, 20)
        Me.nudLeft.TabIndex = 66
        Me.nudLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudTOP
        '
        Me.nudTOP.DecimalPlaces = 2
        Me.CNetHelpProvider.SetHelpKeyword(Me.nudTOP, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_nudTOP")
        Me.CNetHelpProvider.SetHelpNavigator(Me.nudTOP, System.Windows.Forms.HelpNavigator.Topic)
        Me.nudTOP.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudTOP.Location = New System.Drawing.Point(91, 55)
        Me.nudTOP.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.nudTOP.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.nudTOP.Name = "nudTOP"
        Me.CNetHelpProvider.SetShowHelp(Me.nudTOP, True)
        Me.nudTOP.Size = New System.Drawing.Size(104, 20)
        Me.nudTOP.TabIndex = 65
        Me.nudTOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Check_StyleTextBox
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_StyleTextBox, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Check_StyleTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_StyleTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_StyleTextBox.Location = New System.Drawing.Point(91, 29)
        Me.Check_StyleTextBox.Name = "Check_StyleTextBox"
        Me.Check_StyleTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Check_StyleTextBox, True)
        Me.Check_StyleTextBox.Size = New System.Drawing.Size(408, 20)
        Me.Check_StyleTextBox.TabIndex = 29
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(792, 22)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Print Settings"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPreview
        '
        Me.btnPreview.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnPreview, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_btnPreview")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnPreview, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPreview.Location = New System.Drawing.Point(318, 115)
        Me.btnPreview.Name = "btnPreview"
        Me.CNetHelpProvider.SetShowHelp(Me.btnPreview, True)
        Me.btnPreview.Size = New System.Drawing.Size(100, 23)
        Me.btnPreview.TabIndex = 10
        Me.btnPreview.Text = "&Preview Checks"
        Me.btnPreview.UseVisualStyleBackColor = False
        '
        'btnProcess
        '
        Me.btnProcess.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnProcess, "2008Prototype_Form_frmPrintChecks.htm#frmPrintChecks_btnProcess")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnProcess, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnProcess.Location = New System.Drawing.Point(212, 115)
        Me.btnProcess.Name = "btnProcess"
        Me.CNetHelpProvider.SetShowHelp(Me.btnProcess, True)
        Me.btnProcess.Size = New System.Drawing.Size(100, 23)
        Me.btnProcess.TabIndex = 8
        Me.btnProcess.Text = "&Print Checks"
        Me.btnProcess.UseVisualStyleBackColor = False
        '
        'MICRBindingSource
        '
        Me.MICRBindingSource.DataMember = "MICR"
        Me.MICRBindingSource.DataSource = Me._2008dataDataSet
        '
        'MICRTableAdapter
        '
        Me.MICRTableAdapter.ClearBeforeFill = True
        '
        'CheckItemsBindingSource
        '
        Me.CheckItemsBindingSource.DataMember = "CheckItems"
        Me.CheckItemsBindingSource.DataSource = Me._2008dataDataSet
        '
        'CheckItemsBindingSource1
        '
        Me.CheckItemsBindingSource1.DataMember = "ChecksCheckItems"
        Me.CheckItemsBindingSource1.DataSource = Me.ChecksBindingSource
        '
        'CheckItemsTableAdapter
        '
        Me.CheckItemsTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmPrintChecks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmPrintChecks.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPrintChecks"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Print Checks"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlPrinted.ResumeLayout(False)
        Me.pnlPrinted.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.nudLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTOP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MICRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckItemsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents ChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChecksTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
    Friend WithEvents ChecksDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MICRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MICRTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.MICRTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents Check_StyleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents reportDocument1 As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Friend WithEvents Queued As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Print_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Due_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlPrinted As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ckPost As System.Windows.Forms.CheckBox
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents ID As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckItemsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CheckItemsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.CheckItemsTableAdapter
    Friend WithEvents nudLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTOP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ckUseDueDate As System.Windows.Forms.CheckBox
End Class
