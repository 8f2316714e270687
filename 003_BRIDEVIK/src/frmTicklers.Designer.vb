Partial Class frmTicklers
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTicklers))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.gbMonthly = New System.Windows.Forms.GroupBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.cmbMonDay = New System.Windows.Forms.ComboBox
        Me.cmbDayMon = New System.Windows.Forms.ComboBox
        Me.cmbDay = New System.Windows.Forms.ComboBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.gbYearly = New System.Windows.Forms.GroupBox
        Me.cmbDayYear = New System.Windows.Forms.ComboBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbYearMonth = New System.Windows.Forms.ComboBox
        Me.cmbMonths = New System.Windows.Forms.ComboBox
        Me.cmbYearDay2 = New System.Windows.Forms.ComboBox
        Me.cmbInterval = New System.Windows.Forms.ComboBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.gbWeekly = New System.Windows.Forms.GroupBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.ckSaturday = New System.Windows.Forms.CheckBox
        Me.ckFriday = New System.Windows.Forms.CheckBox
        Me.ckThursday = New System.Windows.Forms.CheckBox
        Me.ckWednesday = New System.Windows.Forms.CheckBox
        Me.ckTuesday = New System.Windows.Forms.CheckBox
        Me.ckMonday = New System.Windows.Forms.CheckBox
        Me.ckSunday = New System.Windows.Forms.CheckBox
        Me.gbDaily = New System.Windows.Forms.GroupBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.TicklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicklersDataSet = New BRIDEVIK.TicklersDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbAssigned = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbActivity = New System.Windows.Forms.ComboBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.cmbAlarm = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.CompletedCheckBox = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.lblinfo = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.nudOccurs = New System.Windows.Forms.NumericUpDown
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.cmbOccur = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.CmbUntil = New System.Windows.Forms.ComboBox
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tsddAssigned = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.TicklerTableAdapter = New BRIDEVIK.TicklersDataSetTableAdapters.TicklerTableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TicklerDataGridView = New System.Windows.Forms.DataGridView
        Me.Done = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.gbMonthly.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbYearly.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWeekly.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDaily.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicklersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.nudOccurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TicklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbMonthly
        '
        Me.gbMonthly.CausesValidation = False
        Me.gbMonthly.Controls.Add(Me.NumericUpDown3)
        Me.gbMonthly.Controls.Add(Me.cmbMonDay)
        Me.gbMonthly.Controls.Add(Me.cmbDayMon)
        Me.gbMonthly.Controls.Add(Me.cmbDay)
        Me.gbMonthly.Controls.Add(Me.RadioButton2)
        Me.gbMonthly.Controls.Add(Me.RadioButton1)
        Me.gbMonthly.Controls.Add(Me.Label8)
        Me.CNetHelpProvider.SetHelpKeyword(Me.gbMonthly, "2008Prototype_Form_frmTicklers.htm#frmTicklers_gbMonthly")
        Me.CNetHelpProvider.SetHelpNavigator(Me.gbMonthly, System.Windows.Forms.HelpNavigator.Topic)
        Me.gbMonthly.Location = New System.Drawing.Point(506, 56)
        Me.gbMonthly.Name = "gbMonthly"
        Me.CNetHelpProvider.SetShowHelp(Me.gbMonthly, True)
        Me.gbMonthly.Size = New System.Drawing.Size(254, 120)
        Me.gbMonthly.TabIndex = 10
        Me.gbMonthly.TabStop = False
        Me.gbMonthly.Text = "Monthly"
        Me.gbMonthly.UseCompatibleTextRendering = True
        '
        'NumericUpDown3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown3, "2008Prototype_Form_frmTicklers.htm#frmTicklers_NumericUpDown3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown3, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown3.Location = New System.Drawing.Point(52, 15)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown3, True)
        Me.NumericUpDown3.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown3.TabIndex = 17
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbMonDay
        '
        Me.cmbMonDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonDay.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbMonDay, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbMonDay")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbMonDay, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbMonDay.Items.AddRange(New Object() {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"})
        Me.cmbMonDay.Location = New System.Drawing.Point(159, 70)
        Me.cmbMonDay.Name = "cmbMonDay"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbMonDay, True)
        Me.cmbMonDay.Size = New System.Drawing.Size(95, 21)
        Me.cmbMonDay.TabIndex = 23
        '
        'cmbDayMon
        '
        Me.cmbDayMon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDayMon.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbDayMon, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbDayMon")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbDayMon, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbDayMon.Items.AddRange(New Object() {"First", "Second", "Third", "Fourth", "Last"})
        Me.cmbDayMon.Location = New System.Drawing.Point(70, 69)
        Me.cmbDayMon.Name = "cmbDayMon"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbDayMon, True)
        Me.cmbDayMon.Size = New System.Drawing.Size(83, 21)
        Me.cmbDayMon.TabIndex = 22
        '
        'cmbDay
        '
        Me.cmbDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDay.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbDay, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbDay")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbDay, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbDay.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th", "7th", "8th", "9th", "10th", "11th", "12th", "13th", "14th", "15th", "16th", "17th", "18th", "19th", "20th", "21th", "22nd", "23rd", "24th", "25th", "26th", "27th", "28th", "29th", "30th", "31st"})
        Me.cmbDay.Location = New System.Drawing.Point(70, 42)
        Me.cmbDay.Name = "cmbDay"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbDay, True)
        Me.cmbDay.Size = New System.Drawing.Size(61, 21)
        Me.cmbDay.TabIndex = 21
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(15, 70)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton2.TabIndex = 20
        Me.RadioButton2.Text = "On the"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(15, 43)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(189, 17)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "On the                        of the Month"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(15, 15)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(129, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Every                    Months"
        '
        'gbYearly
        '
        Me.gbYearly.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gbYearly.CausesValidation = False
        Me.gbYearly.Controls.Add(Me.cmbDayYear)
        Me.gbYearly.Controls.Add(Me.NumericUpDown4)
        Me.gbYearly.Controls.Add(Me.Label9)
        Me.gbYearly.Controls.Add(Me.Label10)
        Me.gbYearly.Controls.Add(Me.cmbYearMonth)
        Me.gbYearly.Controls.Add(Me.cmbMonths)
        Me.gbYearly.Controls.Add(Me.cmbYearDay2)
        Me.gbYearly.Controls.Add(Me.cmbInterval)
        Me.gbYearly.Controls.Add(Me.RadioButton6)
        Me.gbYearly.Controls.Add(Me.RadioButton7)
        Me.CNetHelpProvider.SetHelpKeyword(Me.gbYearly, "2008Prototype_Form_frmTicklers.htm#frmTicklers_gbYearly")
        Me.CNetHelpProvider.SetHelpNavigator(Me.gbYearly, System.Windows.Forms.HelpNavigator.Topic)
        Me.gbYearly.Location = New System.Drawing.Point(512, 26)
        Me.gbYearly.Name = "gbYearly"
        Me.CNetHelpProvider.SetShowHelp(Me.gbYearly, True)
        Me.gbYearly.Size = New System.Drawing.Size(272, 130)
        Me.gbYearly.TabIndex = 16
        Me.gbYearly.TabStop = False
        Me.gbYearly.Text = "Yearly"
        Me.gbYearly.UseCompatibleTextRendering = True
        '
        'cmbDayYear
        '
        Me.cmbDayYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDayYear.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbDayYear, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbDayYear")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbDayYear, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbDayYear.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th", "7th", "8th", "9th", "10th", "11th", "12th", "13th", "14th", "15th", "16th", "17th", "18th", "19th", "20th", "21th", "22nd", "23rd", "24th", "25th", "26th", "27th", "28th", "29th", "30th", "31st"})
        Me.cmbDayYear.Location = New System.Drawing.Point(70, 42)
        Me.cmbDayYear.Name = "cmbDayYear"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbDayYear, True)
        Me.cmbDayYear.Size = New System.Drawing.Size(61, 21)
        Me.cmbDayYear.TabIndex = 29
        '
        'NumericUpDown4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown4, "2008Prototype_Form_frmTicklers.htm#frmTicklers_NumericUpDown4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown4, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown4.Location = New System.Drawing.Point(52, 15)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown4, True)
        Me.NumericUpDown4.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown4.TabIndex = 20
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(15, 15)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(121, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Every                    Years"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(250, 72)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "of"
        '
        'cmbYearMonth
        '
        Me.cmbYearMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYearMonth.Enabled = False
        Me.cmbYearMonth.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbYearMonth, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbYearMonth")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbYearMonth, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbYearMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July ", "August", "September", "October", "November", "December"})
        Me.cmbYearMonth.Location = New System.Drawing.Point(70, 92)
        Me.cmbYearMonth.Name = "cmbYearMonth"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbYearMonth, True)
        Me.cmbYearMonth.Size = New System.Drawing.Size(177, 21)
        Me.cmbYearMonth.TabIndex = 27
        '
        'cmbMonths
        '
        Me.cmbMonths.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonths.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbMonths, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbMonths")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbMonths, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbMonths.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July ", "August", "September", "October", "November", "December"})
        Me.cmbMonths.Location = New System.Drawing.Point(155, 42)
        Me.cmbMonths.Name = "cmbMonths"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbMonths, True)
        Me.cmbMonths.Size = New System.Drawing.Size(92, 21)
        Me.cmbMonths.TabIndex = 26
        '
        'cmbYearDay2
        '
        Me.cmbYearDay2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYearDay2.Enabled = False
        Me.cmbYearDay2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbYearDay2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbYearDay2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbYearDay2, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbYearDay2.Items.AddRange(New Object() {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"})
        Me.cmbYearDay2.Location = New System.Drawing.Point(155, 69)
        Me.cmbYearDay2.Name = "cmbYearDay2"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbYearDay2, True)
        Me.cmbYearDay2.Size = New System.Drawing.Size(92, 21)
        Me.cmbYearDay2.TabIndex = 25
        '
        'cmbInterval
        '
        Me.cmbInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInterval.Enabled = False
        Me.cmbInterval.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbInterval, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbInterval")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbInterval, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbInterval.Items.AddRange(New Object() {"First", "Second", "Third", "Fourth", "Last"})
        Me.cmbInterval.Location = New System.Drawing.Point(70, 69)
        Me.cmbInterval.Name = "cmbInterval"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbInterval, True)
        Me.cmbInterval.Size = New System.Drawing.Size(77, 21)
        Me.cmbInterval.TabIndex = 24
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton6, "2008Prototype_Form_frmTicklers.htm#frmTicklers_RadioButton6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton6, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton6.Location = New System.Drawing.Point(15, 70)
        Me.RadioButton6.Name = "RadioButton6"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton6, True)
        Me.RadioButton6.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton6.TabIndex = 23
        Me.RadioButton6.Text = "On the"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton7, "2008Prototype_Form_frmTicklers.htm#frmTicklers_RadioButton7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton7, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton7.Location = New System.Drawing.Point(15, 42)
        Me.RadioButton7.Name = "RadioButton7"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton7, True)
        Me.RadioButton7.Size = New System.Drawing.Size(144, 17)
        Me.RadioButton7.TabIndex = 22
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "On the                         of "
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'gbWeekly
        '
        Me.gbWeekly.CausesValidation = False
        Me.gbWeekly.Controls.Add(Me.NumericUpDown1)
        Me.gbWeekly.Controls.Add(Me.Label7)
        Me.gbWeekly.Controls.Add(Me.ckSaturday)
        Me.gbWeekly.Controls.Add(Me.ckFriday)
        Me.gbWeekly.Controls.Add(Me.ckThursday)
        Me.gbWeekly.Controls.Add(Me.ckWednesday)
        Me.gbWeekly.Controls.Add(Me.ckTuesday)
        Me.gbWeekly.Controls.Add(Me.ckMonday)
        Me.gbWeekly.Controls.Add(Me.ckSunday)
        Me.gbWeekly.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CNetHelpProvider.SetHelpKeyword(Me.gbWeekly, "2008Prototype_Form_frmTicklers.htm#frmTicklers_gbWeekly")
        Me.CNetHelpProvider.SetHelpNavigator(Me.gbWeekly, System.Windows.Forms.HelpNavigator.Topic)
        Me.gbWeekly.Location = New System.Drawing.Point(-578, 52)
        Me.gbWeekly.Name = "gbWeekly"
        Me.CNetHelpProvider.SetShowHelp(Me.gbWeekly, True)
        Me.gbWeekly.Size = New System.Drawing.Size(422, 98)
        Me.gbWeekly.TabIndex = 10
        Me.gbWeekly.TabStop = False
        Me.gbWeekly.Text = "Weekly"
        Me.gbWeekly.UseCompatibleTextRendering = True
        Me.gbWeekly.Visible = False
        '
        'NumericUpDown1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_NumericUpDown1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown1.Location = New System.Drawing.Point(52, 15)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown1, True)
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown1.TabIndex = 12
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(15, 15)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(161, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Every                      Weeks on... "
        '
        'ckSaturday
        '
        Me.ckSaturday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckSaturday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckSaturday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckSaturday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckSaturday.Location = New System.Drawing.Point(20, 68)
        Me.ckSaturday.Name = "ckSaturday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckSaturday, True)
        Me.ckSaturday.Size = New System.Drawing.Size(68, 17)
        Me.ckSaturday.TabIndex = 19
        Me.ckSaturday.Text = "Saturday"
        Me.ckSaturday.UseVisualStyleBackColor = True
        '
        'ckFriday
        '
        Me.ckFriday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckFriday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckFriday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckFriday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckFriday.Location = New System.Drawing.Point(341, 45)
        Me.ckFriday.Name = "ckFriday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckFriday, True)
        Me.ckFriday.Size = New System.Drawing.Size(54, 17)
        Me.ckFriday.TabIndex = 18
        Me.ckFriday.Text = "Friday"
        Me.ckFriday.UseVisualStyleBackColor = True
        '
        'ckThursday
        '
        Me.ckThursday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckThursday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckThursday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckThursday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckThursday.Location = New System.Drawing.Point(260, 45)
        Me.ckThursday.Name = "ckThursday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckThursday, True)
        Me.ckThursday.Size = New System.Drawing.Size(70, 17)
        Me.ckThursday.TabIndex = 17
        Me.ckThursday.Text = "Thursday"
        Me.ckThursday.UseVisualStyleBackColor = True
        '
        'ckWednesday
        '
        Me.ckWednesday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckWednesday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckWednesday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckWednesday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckWednesday.Location = New System.Drawing.Point(176, 46)
        Me.ckWednesday.Name = "ckWednesday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckWednesday, True)
        Me.ckWednesday.Size = New System.Drawing.Size(83, 17)
        Me.ckWednesday.TabIndex = 16
        Me.ckWednesday.Text = "Wednesday"
        Me.ckWednesday.UseVisualStyleBackColor = True
        '
        'ckTuesday
        '
        Me.ckTuesday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckTuesday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckTuesday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckTuesday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckTuesday.Location = New System.Drawing.Point(101, 45)
        Me.ckTuesday.Name = "ckTuesday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckTuesday, True)
        Me.ckTuesday.Size = New System.Drawing.Size(67, 17)
        Me.ckTuesday.TabIndex = 15
        Me.ckTuesday.Text = "Tuesday"
        Me.ckTuesday.UseVisualStyleBackColor = True
        '
        'ckMonday
        '
        Me.ckMonday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckMonday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckMonday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckMonday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckMonday.Location = New System.Drawing.Point(20, 45)
        Me.ckMonday.Name = "ckMonday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckMonday, True)
        Me.ckMonday.Size = New System.Drawing.Size(64, 17)
        Me.ckMonday.TabIndex = 14
        Me.ckMonday.Text = "Monday"
        Me.ckMonday.UseVisualStyleBackColor = True
        '
        'ckSunday
        '
        Me.ckSunday.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ckSunday, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ckSunday")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ckSunday, System.Windows.Forms.HelpNavigator.Topic)
        Me.ckSunday.Location = New System.Drawing.Point(100, 68)
        Me.ckSunday.Name = "ckSunday"
        Me.CNetHelpProvider.SetShowHelp(Me.ckSunday, True)
        Me.ckSunday.Size = New System.Drawing.Size(62, 17)
        Me.ckSunday.TabIndex = 13
        Me.ckSunday.Text = "Sunday"
        Me.ckSunday.UseVisualStyleBackColor = True
        '
        'gbDaily
        '
        Me.gbDaily.BackColor = System.Drawing.Color.Transparent
        Me.gbDaily.CausesValidation = False
        Me.gbDaily.Controls.Add(Me.NumericUpDown2)
        Me.gbDaily.Controls.Add(Me.RadioButton4)
        Me.gbDaily.Controls.Add(Me.RadioButton3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.gbDaily, "2008Prototype_Form_frmTicklers.htm#frmTicklers_gbDaily")
        Me.CNetHelpProvider.SetHelpNavigator(Me.gbDaily, System.Windows.Forms.HelpNavigator.Topic)
        Me.gbDaily.Location = New System.Drawing.Point(80, 58)
        Me.gbDaily.Name = "gbDaily"
        Me.CNetHelpProvider.SetShowHelp(Me.gbDaily, True)
        Me.gbDaily.Size = New System.Drawing.Size(420, 127)
        Me.gbDaily.TabIndex = 5
        Me.gbDaily.TabStop = False
        Me.gbDaily.Text = "Daily"
        Me.gbDaily.UseCompatibleTextRendering = True
        Me.gbDaily.Visible = False
        '
        'NumericUpDown2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_NumericUpDown2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown2, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown2.Location = New System.Drawing.Point(66, 15)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown2, True)
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown2.TabIndex = 13
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton4, "2008Prototype_Form_frmTicklers.htm#frmTicklers_RadioButton4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton4, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton4.Location = New System.Drawing.Point(15, 15)
        Me.RadioButton4.Name = "RadioButton4"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton4, True)
        Me.RadioButton4.Size = New System.Drawing.Size(145, 17)
        Me.RadioButton4.TabIndex = 11
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Every                     Day(s)"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton3, "2008Prototype_Form_frmTicklers.htm#frmTicklers_RadioButton3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton3, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton3.Location = New System.Drawing.Point(15, 42)
        Me.RadioButton3.Name = "RadioButton3"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton3, True)
        Me.RadioButton3.Size = New System.Drawing.Size(99, 17)
        Me.RadioButton3.TabIndex = 12
        Me.RadioButton3.Text = "Each Weekday"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.AllowDrop = True
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TicklerBindingSource, "Time", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_DateTimePicker2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker2, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker2.Location = New System.Drawing.Point(130, 34)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker2, True)
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(86, 20)
        Me.DateTimePicker2.TabIndex = 1
        '
        'TicklerBindingSource
        '
        Me.TicklerBindingSource.DataMember = "Tickler"
        Me.TicklerBindingSource.DataSource = Me.TicklersDataSet
        '
        'TicklersDataSet
        '
        Me.TicklersDataSet.DataSetName = "TicklersDataSet"
        Me.TicklersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(42, 11)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Date:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.AllowDrop = True
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TicklerBindingSource, "Date_Event", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today, "D"))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(78, 8)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(105, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(50, 89)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "For:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbAssigned
        '
        Me.cmbAssigned.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource, "Assigned_to", True))
        Me.cmbAssigned.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbAssigned, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbAssigned")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbAssigned, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAssigned.Location = New System.Drawing.Point(78, 86)
        Me.cmbAssigned.MaxLength = 30
        Me.cmbAssigned.Name = "cmbAssigned"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbAssigned, True)
        Me.cmbAssigned.Size = New System.Drawing.Size(180, 21)
        Me.cmbAssigned.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(28, 65)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Activity:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbActivity
        '
        Me.cmbActivity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource, "Activity", True))
        Me.cmbActivity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbActivity.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbActivity, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbActivity")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbActivity, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbActivity.Items.AddRange(New Object() {"Telephone Call", "Appointment", "Task", "Other..."})
        Me.cmbActivity.Location = New System.Drawing.Point(78, 61)
        Me.cmbActivity.MaxLength = 30
        Me.cmbActivity.Name = "cmbActivity"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbActivity, True)
        Me.cmbActivity.Size = New System.Drawing.Size(180, 21)
        Me.cmbActivity.TabIndex = 3
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TicklerBindingSource, "Use_Banner", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckBox2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_CheckBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckBox2.Location = New System.Drawing.Point(268, 36)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckBox2, True)
        Me.CheckBox2.Size = New System.Drawing.Size(191, 17)
        Me.CheckBox2.TabIndex = 30
        Me.CheckBox2.Text = "Use Alarm                             before"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(205, 10)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Completed:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(35, 117)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Priority:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource, "Priority", True))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox4, "2008Prototype_Form_frmTicklers.htm#frmTicklers_ComboBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox4.Items.AddRange(New Object() {"High", "Normal", "Low"})
        Me.ComboBox4.Location = New System.Drawing.Point(78, 113)
        Me.ComboBox4.MaxLength = 30
        Me.ComboBox4.Name = "ComboBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox4, True)
        Me.ComboBox4.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox4.TabIndex = 5
        '
        'cmbAlarm
        '
        Me.cmbAlarm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarm.Enabled = False
        Me.cmbAlarm.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbAlarm, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbAlarm")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbAlarm, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbAlarm.Items.AddRange(New Object() {"5 Minutes", "10 Minutes", "15 Minutes", "30 Minutes", "1 Hour"})
        Me.cmbAlarm.Location = New System.Drawing.Point(339, 34)
        Me.cmbAlarm.Name = "cmbAlarm"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbAlarm, True)
        Me.cmbAlarm.Size = New System.Drawing.Size(79, 21)
        Me.cmbAlarm.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TicklerBindingSource, "SpecificTime", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckBox1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_CheckBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckBox1.Location = New System.Drawing.Point(77, 36)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckBox1, True)
        Me.CheckBox1.Size = New System.Drawing.Size(49, 17)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "Time"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(46, 143)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Title:"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource, "Title", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TitleTextBox, "2008Prototype_Form_frmTicklers.htm#frmTicklers_TitleTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TitleTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.TitleTextBox.Location = New System.Drawing.Point(78, 140)
        Me.TitleTextBox.MaxLength = 50
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.TitleTextBox, True)
        Me.TitleTextBox.Size = New System.Drawing.Size(399, 20)
        Me.TitleTextBox.TabIndex = 45
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.SplitContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(559, 443)
        Me.Panel1.TabIndex = 46
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbActivity)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CompletedCheckBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TitleTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbAlarm)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbAssigned)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CheckBox2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbWeekly)
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbMonthly)
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbDaily)
        Me.SplitContainer2.Panel2.Controls.Add(Me.gbYearly)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblinfo)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer2.Panel2.Controls.Add(Me.nudOccurs)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DateTimePicker3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmbOccur)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CmbUntil)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(559, 443)
        Me.SplitContainer2.SplitterDistance = 251
        Me.SplitContainer2.TabIndex = 59
        '
        'CompletedCheckBox
        '
        Me.CompletedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TicklerBindingSource, "Completed", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CompletedCheckBox, "2008Prototype_Form_frmTicklers.htm#frmTicklers_CompletedCheckBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CompletedCheckBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CompletedCheckBox.Location = New System.Drawing.Point(268, 7)
        Me.CompletedCheckBox.Name = "CompletedCheckBox"
        Me.CNetHelpProvider.SetShowHelp(Me.CompletedCheckBox, True)
        Me.CompletedCheckBox.Size = New System.Drawing.Size(54, 24)
        Me.CompletedCheckBox.TabIndex = 1
        Me.CompletedCheckBox.Text = "No"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(34, 168)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Details:"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TicklerBindingSource, "Details", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_TextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox2.Location = New System.Drawing.Point(78, 165)
        Me.TextBox2.MaxLength = 179
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(399, 76)
        Me.TextBox2.TabIndex = 46
        '
        'lblinfo
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblinfo, "2008Prototype_Form_frmTicklers.htm#frmTicklers_lblinfo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblinfo, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblinfo.Location = New System.Drawing.Point(515, 62)
        Me.lblinfo.Name = "lblinfo"
        Me.CNetHelpProvider.SetShowHelp(Me.lblinfo, True)
        Me.lblinfo.Size = New System.Drawing.Size(163, 117)
        Me.lblinfo.TabIndex = 57
        Me.lblinfo.Text = "This tickler will be duplicated  until the date or number of occurances above are" & _
            " met."
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(559, 20)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "Repitition"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudOccurs
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.nudOccurs, "2008Prototype_Form_frmTicklers.htm#frmTicklers_nudOccurs")
        Me.CNetHelpProvider.SetHelpNavigator(Me.nudOccurs, System.Windows.Forms.HelpNavigator.Topic)
        Me.nudOccurs.Location = New System.Drawing.Point(388, 26)
        Me.nudOccurs.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudOccurs.Name = "nudOccurs"
        Me.CNetHelpProvider.SetShowHelp(Me.nudOccurs, True)
        Me.nudOccurs.Size = New System.Drawing.Size(92, 20)
        Me.nudOccurs.TabIndex = 56
        Me.nudOccurs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudOccurs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker3, "2008Prototype_Form_frmTicklers.htm#frmTicklers_DateTimePicker3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker3, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker3.Location = New System.Drawing.Point(388, 26)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker3, True)
        Me.DateTimePicker3.Size = New System.Drawing.Size(91, 20)
        Me.DateTimePicker3.TabIndex = 55
        '
        'cmbOccur
        '
        Me.cmbOccur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOccur.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbOccur, "2008Prototype_Form_frmTicklers.htm#frmTicklers_cmbOccur")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbOccur, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbOccur.Items.AddRange(New Object() {"Once", "Daily", "Weekly", "Monthly", "Yearly"})
        Me.cmbOccur.Location = New System.Drawing.Point(80, 26)
        Me.cmbOccur.Name = "cmbOccur"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbOccur, True)
        Me.cmbOccur.Size = New System.Drawing.Size(121, 21)
        Me.cmbOccur.TabIndex = 50
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(31, 30)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Occurs:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Label13")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(227, 30)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Until"
        '
        'CmbUntil
        '
        Me.CmbUntil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbUntil.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.CmbUntil, "2008Prototype_Form_frmTicklers.htm#frmTicklers_CmbUntil")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CmbUntil, System.Windows.Forms.HelpNavigator.Topic)
        Me.CmbUntil.Items.AddRange(New Object() {"Date", "Occurances"})
        Me.CmbUntil.Location = New System.Drawing.Point(261, 26)
        Me.CmbUntil.Name = "CmbUntil"
        Me.CNetHelpProvider.SetShowHelp(Me.CmbUntil, True)
        Me.CmbUntil.Size = New System.Drawing.Size(121, 21)
        Me.CmbUntil.TabIndex = 54
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.BindingSource = Me.TicklerBindingSource
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator, "2008Prototype_Form_frmTicklers.htm#frmTicklers_BindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.btnCancel, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.tsddAssigned, Me.ToolStripLabel3, Me.ToolStripComboBox1})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator, True)
        Me.BindingNavigator.Size = New System.Drawing.Size(806, 25)
        Me.BindingNavigator.TabIndex = 59
        Me.BindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Previous"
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
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Last"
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
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSaveItem.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(26, 22)
        Me.ToolStripLabel1.Text = "For "
        '
        'tsddAssigned
        '
        Me.tsddAssigned.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsddAssigned.Name = "tsddAssigned"
        Me.tsddAssigned.Size = New System.Drawing.Size(85, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel3.Text = "View"
        Me.ToolStripLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "All Pending", "All Complete", "Today", "This Week", "This Month", "Last Week", "Last Month", "Dates..."})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(85, 25)
        '
        'TicklerTableAdapter
        '
        Me.TicklerTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.TicklerDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmTicklers.htm#frmTicklers_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(806, 443)
        Me.SplitContainer1.SplitterDistance = 243
        Me.SplitContainer1.TabIndex = 60
        '
        'TicklerDataGridView
        '
        Me.TicklerDataGridView.AllowUserToAddRows = False
        Me.TicklerDataGridView.AllowUserToDeleteRows = False
        Me.TicklerDataGridView.AllowUserToResizeColumns = False
        Me.TicklerDataGridView.AllowUserToResizeRows = False
        Me.TicklerDataGridView.AutoGenerateColumns = False
        Me.TicklerDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TicklerDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TicklerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Done, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn8})
        Me.TicklerDataGridView.DataSource = Me.TicklerBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TicklerDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.TicklerDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TicklerDataGridView, "2008Prototype_Form_frmTicklers.htm#frmTicklers_TicklerDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TicklerDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TicklerDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TicklerDataGridView.Name = "TicklerDataGridView"
        Me.TicklerDataGridView.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TicklerDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TicklerDataGridView.RowHeadersVisible = False
        Me.TicklerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TicklerDataGridView, True)
        Me.TicklerDataGridView.Size = New System.Drawing.Size(243, 443)
        Me.TicklerDataGridView.TabIndex = 0
        '
        'Done
        '
        Me.Done.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Done.DataPropertyName = "Completed"
        Me.Done.HeaderText = "Done"
        Me.Done.Name = "Done"
        Me.Done.ReadOnly = True
        Me.Done.Width = 39
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Date_Event"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date "
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 58
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Time"
        DataGridViewCellStyle8.Format = "t"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn11.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 55
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmTicklers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(806, 468)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmTicklers.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "frmTicklers"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ticklers"
        Me.gbMonthly.ResumeLayout(False)
        Me.gbMonthly.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbYearly.ResumeLayout(False)
        Me.gbYearly.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWeekly.ResumeLayout(False)
        Me.gbWeekly.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDaily.ResumeLayout(False)
        Me.gbDaily.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicklersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.nudOccurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TicklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
