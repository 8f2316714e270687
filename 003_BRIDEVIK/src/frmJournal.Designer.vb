<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJournal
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJournal))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ONjournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ONjournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.ckPost = New System.Windows.Forms.CheckBox()
        Me.OJ_DateLabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblstatus = New System.Windows.Forms.Label()
        Me.Entry_NbrLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox1 = New System.Windows.Forms.TextBox()
        Me.CreditTextBox1 = New System.Windows.Forms.TextBox()
        Me.DebitTextBox = New System.Windows.Forms.TextBox()
        Me.Entry_NbrTextBox = New System.Windows.Forms.TextBox()
        Me.btnOffset = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.txtCredit = New System.Windows.Forms.TextBox()
        Me.txtDebits = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OJ_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CreditTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UsrAcct1 = New BRIDEVIK.usrAcct()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Entry_NbrTextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.UsrAcct2 = New BRIDEVIK.usrAcct()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ONjournalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.ONjournalBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.btnSaveAndNew = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPrintJEs = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ONjournalTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        DescriptionLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ONjournalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ONjournalBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(DescriptionLabel, "2008Prototype_Form_frmJournal.htm#frmJournal_DescriptionLabel")
        Me.CNetHelpProvider.SetHelpNavigator(DescriptionLabel, System.Windows.Forms.HelpNavigator.Topic)
        DescriptionLabel.Location = New System.Drawing.Point(12, 116)
        DescriptionLabel.Name = "DescriptionLabel"
        Me.CNetHelpProvider.SetShowHelp(DescriptionLabel, True)
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 6
        DescriptionLabel.Text = "Description:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Label10, "2008Prototype_Form_frmJournal.htm#frmJournal_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Label10, System.Windows.Forms.HelpNavigator.Topic)
        Label10.Location = New System.Drawing.Point(12, 135)
        Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Label10, True)
        Label10.Size = New System.Drawing.Size(63, 13)
        Label10.TabIndex = 18
        Label10.Text = "Description:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmJournal.htm#frmJournal_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.ONjournalDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmJournal.htm#frmJournal_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmJournal.htm#frmJournal_Panel2")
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
        Me.ONjournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.Debit, Me.Credit})
        Me.ONjournalDataGridView.DataSource = Me.ONjournalBindingSource
        Me.ONjournalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.ONjournalDataGridView, "2008Prototype_Form_frmJournal.htm#frmJournal_ONjournalDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ONjournalDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ONjournalDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ONjournalDataGridView.Name = "ONjournalDataGridView"
        Me.ONjournalDataGridView.ReadOnly = True
        Me.ONjournalDataGridView.RowHeadersVisible = False
        Me.ONjournalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.ONjournalDataGridView, True)
        Me.ONjournalDataGridView.Size = New System.Drawing.Size(300, 441)
        Me.ONjournalDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Entry_Nbr"
        Me.DataGridViewTextBoxColumn4.HeaderText = "#"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 39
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
        Me.Debit.HeaderText = "Debit"
        Me.Debit.Name = "Debit"
        Me.Debit.ReadOnly = True
        Me.Debit.Width = 57
        '
        'Credit
        '
        Me.Credit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Credit.DataPropertyName = "Credit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Credit.DefaultCellStyle = DataGridViewCellStyle5
        Me.Credit.HeaderText = "Credit"
        Me.Credit.Name = "Credit"
        Me.Credit.ReadOnly = True
        Me.Credit.Width = 59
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
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmJournal.htm#frmJournal_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel1.Controls.Add(Me.ckPost)
        Me.SplitContainer2.Panel1.Controls.Add(Me.OJ_DateLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Entry_NbrLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DescriptionTextBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CreditTextBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DebitTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Entry_NbrTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnOffset)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.OJ_DateDateTimePicker)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer2.Panel1.Controls.Add(DescriptionLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DescriptionTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CreditTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UsrAcct1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Entry_NbrTextBox1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmJournal.htm#frmJournal_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmJournal.htm#frmJournal_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(688, 441)
        Me.SplitContainer2.SplitterDistance = 196
        Me.SplitContainer2.TabIndex = 0
        '
        'ckPost
        '
        Me.ckPost.AutoSize = True
        Me.ckPost.Checked = True
        Me.ckPost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckPost, "2008Prototype_Form_frmJournal.htm#frmJournal_ckPost")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckPost, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckPost.Location = New System.Drawing.Point(216, 10)
        Me.ckPost.Name = "ckPost"
        Me.CNetHelpProvider.SetShowHelp(Me.ckPost, True)
        Me.ckPost.Size = New System.Drawing.Size(112, 17)
        Me.ckPost.TabIndex = 33
        Me.ckPost.Text = "Automatically Post"
        Me.ckPost.UseVisualStyleBackColor = True
        '
        'OJ_DateLabel
        '
        Me.OJ_DateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.OJ_DateLabel, "2008Prototype_Form_frmJournal.htm#frmJournal_OJ_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.OJ_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.OJ_DateLabel.Location = New System.Drawing.Point(19, 170)
        Me.OJ_DateLabel.Name = "OJ_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Me.OJ_DateLabel, True)
        Me.OJ_DateLabel.Size = New System.Drawing.Size(57, 13)
        Me.OJ_DateLabel.TabIndex = 32
        Me.OJ_DateLabel.Text = "Post Date:"
        Me.OJ_DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.lblstatus)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel2, "2008Prototype_Form_frmJournal.htm#frmJournal_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel2.Location = New System.Drawing.Point(300, 3)
        Me.Panel2.Name = "Panel2"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel2, True)
        Me.Panel2.Size = New System.Drawing.Size(191, 47)
        Me.Panel2.TabIndex = 8
        '
        'lblstatus
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblstatus, "2008Prototype_Form_frmJournal.htm#frmJournal_lblstatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblstatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblstatus.Location = New System.Drawing.Point(3, 7)
        Me.lblstatus.Name = "lblstatus"
        Me.CNetHelpProvider.SetShowHelp(Me.lblstatus, True)
        Me.lblstatus.Size = New System.Drawing.Size(167, 35)
        Me.lblstatus.TabIndex = 21
        Me.lblstatus.Text = "This entry has not been posted.  It can be edited or deleted."
        '
        'Entry_NbrLabel
        '
        Me.Entry_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Entry_NbrLabel, "2008Prototype_Form_frmJournal.htm#frmJournal_Entry_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Entry_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Entry_NbrLabel.Location = New System.Drawing.Point(22, 10)
        Me.Entry_NbrLabel.Name = "Entry_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Me.Entry_NbrLabel, True)
        Me.Entry_NbrLabel.Size = New System.Drawing.Size(54, 13)
        Me.Entry_NbrLabel.TabIndex = 21
        Me.Entry_NbrLabel.Text = "Entry Nbr:"
        Me.Entry_NbrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DescriptionTextBox1
        '
        Me.DescriptionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ONjournalBindingSource, "Description", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox1, "2008Prototype_Form_frmJournal.htm#frmJournal_DescriptionTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox1.Location = New System.Drawing.Point(78, 113)
        Me.DescriptionTextBox1.MaxLength = 90
        Me.DescriptionTextBox1.Name = "DescriptionTextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox1, True)
        Me.DescriptionTextBox1.Size = New System.Drawing.Size(265, 20)
        Me.DescriptionTextBox1.TabIndex = 20
        Me.DescriptionTextBox1.Visible = False
        '
        'CreditTextBox1
        '
        Me.CreditTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ONjournalBindingSource, "Credit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CreditTextBox1, "2008Prototype_Form_frmJournal.htm#frmJournal_CreditTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CreditTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CreditTextBox1.Location = New System.Drawing.Point(205, 87)
        Me.CreditTextBox1.Name = "CreditTextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CreditTextBox1, True)
        Me.CreditTextBox1.Size = New System.Drawing.Size(123, 20)
        Me.CreditTextBox1.TabIndex = 19
        Me.CreditTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CreditTextBox1.WordWrap = False
        '
        'DebitTextBox
        '
        Me.DebitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ONjournalBindingSource, "Debit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.DebitTextBox, "2008Prototype_Form_frmJournal.htm#frmJournal_DebitTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DebitTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DebitTextBox.Location = New System.Drawing.Point(78, 87)
        Me.DebitTextBox.Name = "DebitTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DebitTextBox, True)
        Me.DebitTextBox.Size = New System.Drawing.Size(121, 20)
        Me.DebitTextBox.TabIndex = 18
        Me.DebitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Entry_NbrTextBox
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Entry_NbrTextBox, "2008Prototype_Form_frmJournal.htm#frmJournal_Entry_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Entry_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Entry_NbrTextBox.Location = New System.Drawing.Point(78, 7)
        Me.Entry_NbrTextBox.Name = "Entry_NbrTextBox"
        Me.Entry_NbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Entry_NbrTextBox, True)
        Me.Entry_NbrTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Entry_NbrTextBox.TabIndex = 15
        '
        'btnOffset
        '
        Me.btnOffset.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnOffset, "2008Prototype_Form_frmJournal.htm#frmJournal_btnOffset")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnOffset, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOffset.Location = New System.Drawing.Point(230, 164)
        Me.btnOffset.Name = "btnOffset"
        Me.CNetHelpProvider.SetShowHelp(Me.btnOffset, True)
        Me.btnOffset.Size = New System.Drawing.Size(134, 24)
        Me.btnOffset.TabIndex = 13
        Me.btnOffset.Text = "Create Offsetting Entry"
        Me.btnOffset.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblInfo)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtBalance)
        Me.GroupBox1.Controls.Add(Me.txtCredit)
        Me.GroupBox1.Controls.Add(Me.txtDebits)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "2008Prototype_Form_frmJournal.htm#frmJournal_GroupBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(479, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(209, 196)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Totals For This Batch"
        '
        'lblInfo
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblInfo, "2008Prototype_Form_frmJournal.htm#frmJournal_lblInfo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblInfo, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblInfo.Location = New System.Drawing.Point(6, 88)
        Me.lblInfo.Name = "lblInfo"
        Me.CNetHelpProvider.SetShowHelp(Me.lblInfo, True)
        Me.lblInfo.Size = New System.Drawing.Size(186, 95)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "Label15"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmJournal.htm#frmJournal_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(37, 68)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Balance:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmJournal.htm#frmJournal_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(18, 41)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Total Credits:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmJournal.htm#frmJournal_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(20, 18)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Total Debits:"
        '
        'txtBalance
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtBalance, "2008Prototype_Form_frmJournal.htm#frmJournal_txtBalance")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtBalance, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtBalance.Location = New System.Drawing.Point(89, 65)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtBalance, True)
        Me.txtBalance.Size = New System.Drawing.Size(100, 20)
        Me.txtBalance.TabIndex = 2
        Me.txtBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCredit
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtCredit, "2008Prototype_Form_frmJournal.htm#frmJournal_txtCredit")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtCredit, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCredit.Location = New System.Drawing.Point(89, 38)
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtCredit, True)
        Me.txtCredit.Size = New System.Drawing.Size(100, 20)
        Me.txtCredit.TabIndex = 1
        Me.txtCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDebits
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtDebits, "2008Prototype_Form_frmJournal.htm#frmJournal_txtDebits")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtDebits, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtDebits.Location = New System.Drawing.Point(89, 15)
        Me.txtDebits.Name = "txtDebits"
        Me.txtDebits.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtDebits, True)
        Me.txtDebits.Size = New System.Drawing.Size(100, 20)
        Me.txtDebits.TabIndex = 0
        Me.txtDebits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShapeContainer1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.ShapeContainer1, "2008Prototype_Form_frmJournal.htm#frmJournal_ShapeContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ShapeContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.CNetHelpProvider.SetShowHelp(Me.ShapeContainer1, True)
        Me.ShapeContainer1.Size = New System.Drawing.Size(203, 177)
        Me.ShapeContainer1.TabIndex = 3
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 5
        Me.LineShape1.X2 = 198
        Me.LineShape1.Y1 = 46
        Me.LineShape1.Y2 = 46
        '
        'OJ_DateDateTimePicker
        '
        Me.OJ_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ONjournalBindingSource, "OJ_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.OJ_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.OJ_DateDateTimePicker, "2008Prototype_Form_frmJournal.htm#frmJournal_OJ_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.OJ_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.OJ_DateDateTimePicker.Location = New System.Drawing.Point(78, 166)
        Me.OJ_DateDateTimePicker.Name = "OJ_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.OJ_DateDateTimePicker, True)
        Me.OJ_DateDateTimePicker.Size = New System.Drawing.Size(123, 20)
        Me.OJ_DateDateTimePicker.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmJournal.htm#frmJournal_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(27, 143)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Property:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox2, "2008Prototype_Form_frmJournal.htm#frmJournal_ComboBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox2.Location = New System.Drawing.Point(78, 139)
        Me.ComboBox2.Name = "ComboBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox2, True)
        Me.ComboBox2.Size = New System.Drawing.Size(265, 21)
        Me.ComboBox2.TabIndex = 8
        '
        'DescriptionTextBox
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.DescriptionTextBox, "2008Prototype_Form_frmJournal.htm#frmJournal_DescriptionTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DescriptionTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(78, 113)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.DescriptionTextBox, True)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(265, 20)
        Me.DescriptionTextBox.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmJournal.htm#frmJournal_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(29, 90)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Amount:"
        '
        'CreditTextBox
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.CreditTextBox, "2008Prototype_Form_frmJournal.htm#frmJournal_CreditTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CreditTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CreditTextBox.Location = New System.Drawing.Point(78, 87)
        Me.CreditTextBox.Name = "CreditTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.CreditTextBox, True)
        Me.CreditTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CreditTextBox.TabIndex = 5
        Me.CreditTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmJournal.htm#frmJournal_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(25, 64)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Account:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmJournal.htm#frmJournal_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(41, 37)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Type:"
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmJournal.htm#frmJournal_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(78, 60)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(265, 21)
        Me.UsrAcct1.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Debit", "Credit"})
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmJournal.htm#frmJournal_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Location = New System.Drawing.Point(78, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Entry_NbrTextBox1
        '
        Me.Entry_NbrTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ONjournalBindingSource, "Entry_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Entry_NbrTextBox1, "2008Prototype_Form_frmJournal.htm#frmJournal_Entry_NbrTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Entry_NbrTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Entry_NbrTextBox1.Location = New System.Drawing.Point(78, 7)
        Me.Entry_NbrTextBox1.Name = "Entry_NbrTextBox1"
        Me.Entry_NbrTextBox1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Entry_NbrTextBox1, True)
        Me.Entry_NbrTextBox1.Size = New System.Drawing.Size(122, 20)
        Me.Entry_NbrTextBox1.TabIndex = 17
        Me.Entry_NbrTextBox1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.UsrAcct2)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmJournal.htm#frmJournal_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(688, 241)
        Me.Panel1.TabIndex = 30
        Me.Panel1.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmJournal.htm#frmJournal_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(18, 188)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Post Date:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "2008Prototype_Form_frmJournal.htm#frmJournal_Label16")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(22, 31)
        Me.Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Entry Nbr:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmJournal.htm#frmJournal_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(688, 21)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Offsetting Entry:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox6, "2008Prototype_Form_frmJournal.htm#frmJournal_TextBox6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox6, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox6.Location = New System.Drawing.Point(79, 54)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox6, True)
        Me.TextBox6.Size = New System.Drawing.Size(121, 20)
        Me.TextBox6.TabIndex = 29
        '
        'TextBox4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox4, "2008Prototype_Form_frmJournal.htm#frmJournal_TextBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox4.Location = New System.Drawing.Point(78, 132)
        Me.TextBox4.Name = "TextBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox4, True)
        Me.TextBox4.Size = New System.Drawing.Size(265, 20)
        Me.TextBox4.TabIndex = 19
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Account = ""
        Me.UsrAcct2.AutoSize = True
        Me.UsrAcct2.Enable = False
        Me.UsrAcct2.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrAcct2, "2008Prototype_Form_frmJournal.htm#frmJournal_usrAcct")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrAcct2, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct2.Location = New System.Drawing.Point(78, 79)
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.CNetHelpProvider.SetShowHelp(Me.UsrAcct2, True)
        Me.UsrAcct2.Size = New System.Drawing.Size(265, 21)
        Me.UsrAcct2.TabIndex = 13
        '
        'TextBox7
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox7, "2008Prototype_Form_frmJournal.htm#frmJournal_TextBox7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox7, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox7.Location = New System.Drawing.Point(79, 28)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox7, True)
        Me.TextBox7.Size = New System.Drawing.Size(121, 20)
        Me.TextBox7.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmJournal.htm#frmJournal_Label13")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(41, 56)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Type:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmJournal.htm#frmJournal_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(25, 83)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Account:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ONjournalBindingSource, "OJ_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmJournal.htm#frmJournal_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(78, 185)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 20)
        Me.DateTimePicker1.TabIndex = 23
        '
        'TextBox5
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox5, "2008Prototype_Form_frmJournal.htm#frmJournal_TextBox5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox5, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox5.Location = New System.Drawing.Point(78, 106)
        Me.TextBox5.Name = "TextBox5"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox5, True)
        Me.TextBox5.Size = New System.Drawing.Size(121, 20)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmJournal.htm#frmJournal_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(27, 162)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Property:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmJournal.htm#frmJournal_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(29, 109)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Amount:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox3, "2008Prototype_Form_frmJournal.htm#frmJournal_ComboBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox3.Location = New System.Drawing.Point(78, 158)
        Me.ComboBox3.Name = "ComboBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox3, True)
        Me.ComboBox3.Size = New System.Drawing.Size(265, 21)
        Me.ComboBox3.TabIndex = 20
        '
        'ONjournalBindingNavigator
        '
        Me.ONjournalBindingNavigator.AddNewItem = Nothing
        Me.ONjournalBindingNavigator.BindingSource = Me.ONjournalBindingSource
        Me.ONjournalBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ONjournalBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ONjournalBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ONjournalBindingNavigator, "2008Prototype_Form_frmJournal.htm#frmJournal_ONjournalBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ONjournalBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.ONjournalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.btnCancel, Me.BindingNavigatorDeleteItem, Me.ONjournalBindingNavigatorSaveItem, Me.btnSaveAndNew, Me.BindingNavigatorSeparator1, Me.btnPrintJEs, Me.ToolStripButton3})
        Me.ONjournalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ONjournalBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ONjournalBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ONjournalBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ONjournalBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ONjournalBindingNavigator.Name = "ONjournalBindingNavigator"
        Me.ONjournalBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CNetHelpProvider.SetShowHelp(Me.ONjournalBindingNavigator, True)
        Me.ONjournalBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.ONjournalBindingNavigator.TabIndex = 1
        Me.ONjournalBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorAddNewItem.Text = "New"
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
        Me.ONjournalBindingNavigatorSaveItem.ToolTipText = "Save & Close "
        '
        'btnSaveAndNew
        '
        Me.btnSaveAndNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveAndNew.Image = CType(resources.GetObject("btnSaveAndNew.Image"), System.Drawing.Image)
        Me.btnSaveAndNew.Name = "btnSaveAndNew"
        Me.btnSaveAndNew.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveAndNew.Tag = ""
        Me.btnSaveAndNew.Text = "Save && New"
        Me.btnSaveAndNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSaveAndNew.ToolTipText = "Save & New"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnPrintJEs
        '
        Me.btnPrintJEs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrintJEs.Image = CType(resources.GetObject("btnPrintJEs.Image"), System.Drawing.Image)
        Me.btnPrintJEs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintJEs.Name = "btnPrintJEs"
        Me.btnPrintJEs.Size = New System.Drawing.Size(23, 22)
        Me.btnPrintJEs.Text = "List J/Es"
        Me.btnPrintJEs.ToolTipText = "Print a List of Journal Entries"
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
        'ONjournalTableAdapter
        '
        Me.ONjournalTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmJournal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ONjournalBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmJournal.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJournal"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Journal Entry"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ONjournalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ONjournalBindingNavigator.ResumeLayout(False)
        Me.ONjournalBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents ONjournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ONjournalTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter
    Friend WithEvents ONjournalBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ONjournalBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ONjournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents txtCredit As System.Windows.Forms.TextBox
    Friend WithEvents txtDebits As System.Windows.Forms.TextBox
    Friend WithEvents OJ_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Entry_NbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnOffset As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnSaveAndNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CreditTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DebitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Entry_NbrTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblstatus As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Entry_NbrLabel As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents OJ_DateLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ckPost As System.Windows.Forms.CheckBox
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents btnPrintJEs As System.Windows.Forms.ToolStripButton
End Class
