<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMiscDisbursement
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMiscDisbursement))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ONjournalDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Debit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ONjournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.ckpost = New System.Windows.Forms.CheckBox
        Me.OJ_DateLabel = New System.Windows.Forms.Label
        Me.DebitTextBox = New System.Windows.Forms.TextBox
        Me.OJ_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CreditTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.ONjournalBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ONjournalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnNew = New System.Windows.Forms.ToolStripButton
        Me.btnUndo = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.btnSaveandnew = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ONjournalTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Label5 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ONjournalBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label5, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_DescriptionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Label5, System.Windows.Forms.HelpNavigator.Topic)
        Label5.Location = New System.Drawing.Point(18, 108)
        Label5.Name = "DescriptionLabel"
        Me.CNetHelpProvider.SetShowHelp(Label5, True)
        Label5.Size = New System.Drawing.Size(63, 13)
        Label5.TabIndex = 38
        Label5.Text = "Description:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.ONjournalDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.UsrAcct2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ckpost)
        Me.SplitContainer1.Panel2.Controls.Add(Me.OJ_DateLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DebitTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.OJ_DateDateTimePicker)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DescriptionTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CreditTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.UsrAcct1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.TabIndex = 0
        '
        'ONjournalDataGridView
        '
        Me.ONjournalDataGridView.AllowUserToAddRows = False
        Me.ONjournalDataGridView.AllowUserToDeleteRows = False
        Me.ONjournalDataGridView.AllowUserToResizeColumns = False
        Me.ONjournalDataGridView.AllowUserToResizeRows = False
        Me.ONjournalDataGridView.AutoGenerateColumns = False
        Me.ONjournalDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ONjournalDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ONjournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.Debit})
        Me.ONjournalDataGridView.DataSource = Me.ONjournalBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ONjournalDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ONjournalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.ONjournalDataGridView, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_ONjournalDataGridV" & _
                "iew")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ONjournalDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ONjournalDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ONjournalDataGridView.Name = "ONjournalDataGridView"
        Me.ONjournalDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ONjournalDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ONjournalDataGridView.RowHeadersVisible = False
        Me.ONjournalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.ONjournalDataGridView, True)
        Me.ONjournalDataGridView.Size = New System.Drawing.Size(300, 441)
        Me.ONjournalDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Account"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Account"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 72
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Debit
        '
        Me.Debit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Debit.DataPropertyName = "Debit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Debit.DefaultCellStyle = DataGridViewCellStyle4
        Me.Debit.HeaderText = "Amount"
        Me.Debit.Name = "Debit"
        Me.Debit.ReadOnly = True
        Me.Debit.Width = 68
        '
        'ONjournalBindingSource
        '
        Me.ONjournalBindingSource.DataMember = "ONjournal"
        Me.ONjournalBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(6, 29)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Cash Account:"
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.ONjournalBindingSource, "Cash_Account", True))
        Me.UsrAcct2.Enable = False
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct2, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct2, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct2.Location = New System.Drawing.Point(84, 25)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct2, True)
        Me.UsrAcct2.Size = New System.Drawing.Size(185, 21)
        Me.UsrAcct2.TabIndex = 49
        '
        'ckpost
        '
        Me.ckpost.AutoSize = True
        Me.ckpost.Checked = True
        Me.ckpost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckpost, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_ckpost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckpost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckpost.Location = New System.Drawing.Point(298, 28)
        Me.ckpost.Name = "ckpost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckpost, True)
        Me.ckpost.Size = New System.Drawing.Size(112, 17)
        Me.ckpost.TabIndex = 48
        Me.ckpost.Text = "Automatically Post"
        Me.ckpost.UseVisualStyleBackColor = True
        '
        'OJ_DateLabel
        '
        Me.OJ_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.OJ_DateLabel, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_OJ_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.OJ_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.OJ_DateLabel.Location = New System.Drawing.Point(25, 162)
        Me.OJ_DateLabel.Name = "OJ_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Me.OJ_DateLabel, True)
        Me.OJ_DateLabel.Size = New System.Drawing.Size(57, 13)
        Me.OJ_DateLabel.TabIndex = 47
        Me.OJ_DateLabel.Text = "Post Date:"
        Me.OJ_DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DebitTextBox
        '
        Me.DebitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ONjournalBindingSource, "Debit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DebitTextBox, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_DebitTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DebitTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DebitTextBox.Location = New System.Drawing.Point(84, 79)
        Me.DebitTextBox.Name = "DebitTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DebitTextBox, True)
        Me.DebitTextBox.Size = New System.Drawing.Size(121, 20)
        Me.DebitTextBox.TabIndex = 44
        Me.DebitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OJ_DateDateTimePicker
        '
        Me.OJ_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ONjournalBindingSource, "OJ_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.OJ_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.OJ_DateDateTimePicker, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_OJ_DateDateTimePic" & _
                "ker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.OJ_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.OJ_DateDateTimePicker.Location = New System.Drawing.Point(84, 158)
        Me.OJ_DateDateTimePicker.Name = "OJ_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.OJ_DateDateTimePicker, True)
        Me.OJ_DateDateTimePicker.Size = New System.Drawing.Size(123, 20)
        Me.OJ_DateDateTimePicker.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(33, 135)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Property:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox2, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_ComboBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox2.Location = New System.Drawing.Point(84, 131)
        Me.ComboBox2.Name = "ComboBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox2, True)
        Me.ComboBox2.Size = New System.Drawing.Size(265, 21)
        Me.ComboBox2.TabIndex = 41
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ONjournalBindingSource, "Description", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_DescriptionTextBox" & _
                "")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(84, 105)
        Me.DescriptionTextBox.MaxLength = 120
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(391, 20)
        Me.DescriptionTextBox.TabIndex = 40
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(35, 82)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Amount:"
        '
        'CreditTextBox
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.CreditTextBox, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_CreditTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CreditTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CreditTextBox.Location = New System.Drawing.Point(84, 79)
        Me.CreditTextBox.Name = "CreditTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.CreditTextBox, True)
        Me.CreditTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CreditTextBox.TabIndex = 37
        Me.CreditTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(31, 56)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Account:"
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.DataBindings.Add(New System.Windows.Forms.Binding("Account", Me.ONjournalBindingSource, "Account", True))
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(84, 52)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(185, 21)
        Me.UsrAcct1.TabIndex = 35
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ONjournalBindingNavigatorSaveItem
        '
        Me.ONjournalBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ONjournalBindingNavigatorSaveItem.Image = CType(resources.GetObject("ONjournalBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ONjournalBindingNavigatorSaveItem.Name = "ONjournalBindingNavigatorSaveItem"
        Me.ONjournalBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ONjournalBindingNavigatorSaveItem.Text = "Save && Close "
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Reports"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ONjournalBindingNavigator
        '
        Me.ONjournalBindingNavigator.AddNewItem = Nothing
        Me.ONjournalBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.ONjournalBindingNavigator.DeleteItem = Me.btnDelete
        Me.ONjournalBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ONjournalBindingNavigator, "2008Prototype_Form_frmMiscDisbursement.htm#frmMiscDisbursement_ONjournalBindingN" & _
                "avigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ONjournalBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.ONjournalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator1, Me.btnNew, Me.btnUndo, Me.btnDelete, Me.btnSave, Me.btnSaveandnew, Me.ToolStripSeparator2, Me.ToolStripButton11})
        Me.ONjournalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ONjournalBindingNavigator.MoveFirstItem = Me.ToolStripButton2
        Me.ONjournalBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.ONjournalBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.ONjournalBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.ONjournalBindingNavigator.Name = "ONjournalBindingNavigator"
        Me.ONjournalBindingNavigator.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.ONjournalBindingNavigator, True)
        Me.ONjournalBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.ONjournalBindingNavigator.TabIndex = 50
        Me.ONjournalBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'btnDelete
        '
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeftAutoMirrorImage = True
        Me.btnDelete.Size = New System.Drawing.Size(23, 22)
        Me.btnDelete.Text = "Delete"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnNew
        '
        Me.btnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeftAutoMirrorImage = True
        Me.btnNew.Size = New System.Drawing.Size(23, 22)
        Me.btnNew.Text = "Add new"
        '
        'btnUndo
        '
        Me.btnUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUndo.Enabled = False
        Me.btnUndo.Image = CType(resources.GetObject("btnUndo.Image"), System.Drawing.Image)
        Me.btnUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(23, 22)
        Me.btnUndo.Text = "Cancel"
        Me.btnUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Text = "Save && Close "
        '
        'btnSaveandnew
        '
        Me.btnSaveandnew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveandnew.Image = CType(resources.GetObject("btnSaveandnew.Image"), System.Drawing.Image)
        Me.btnSaveandnew.Name = "btnSaveandnew"
        Me.btnSaveandnew.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveandnew.Tag = ""
        Me.btnSaveandnew.Text = "Save && New"
        Me.btnSaveandnew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSaveandnew.ToolTipText = "Save and New"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Reports"
        Me.ToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ONjournalTableAdapter
        '
        Me.ONjournalTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmMiscDisbursement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ONjournalBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmMiscDisbursement.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMiscDisbursement"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Miscellaneous Disbursement"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ONjournalBindingNavigator.ResumeLayout(False)
        Me.ONjournalBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents ckpost As System.Windows.Forms.CheckBox
    Friend WithEvents OJ_DateLabel As System.Windows.Forms.Label
    Friend WithEvents DebitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OJ_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ONjournalBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ONjournalBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveandnew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ONjournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ONjournalTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter
    Friend WithEvents ONjournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
