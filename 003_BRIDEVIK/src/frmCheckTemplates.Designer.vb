<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckTemplates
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckTemplates))
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.ChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChecksTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
        Me.ChecksDataGridView = New System.Windows.Forms.DataGridView
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colCreate = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Period = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnCreate = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblinfo = New System.Windows.Forms.Label
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ChecksDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.ChecksDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ChecksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.colCreate, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn9, Me.Period, Me.DataGridViewTextBoxColumn15, Me.PostStatus})
        Me.ChecksDataGridView.DataSource = Me.ChecksBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.ChecksDataGridView, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_ChecksDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ChecksDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.ChecksDataGridView.Location = New System.Drawing.Point(12, 76)
        Me.ChecksDataGridView.Name = "ChecksDataGridView"
        Me.ChecksDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.ChecksDataGridView, True)
        Me.ChecksDataGridView.Size = New System.Drawing.Size(470, 425)
        Me.ChecksDataGridView.TabIndex = 1
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        Me.ID.Width = 43
        '
        'colCreate
        '
        Me.colCreate.HeaderText = "Create"
        Me.colCreate.Name = "colCreate"
        Me.colCreate.Width = 44
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Vendor_Name"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Check_Amt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn9.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 68
        '
        'Period
        '
        Me.Period.HeaderText = "Period"
        Me.Period.Name = "Period"
        Me.Period.Width = 62
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Due_Date"
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn15.HeaderText = "Last Created"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 92
        '
        'PostStatus
        '
        Me.PostStatus.DataPropertyName = "PostStatus"
        Me.PostStatus.HeaderText = "PostStatus"
        Me.PostStatus.Name = "PostStatus"
        Me.PostStatus.Visible = False
        Me.PostStatus.Width = 83
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(6, 52)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(77, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Due Date:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(84, 50)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(99, 20)
        Me.DateTimePicker1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(570, 40)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancel, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_btnCancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancel.Location = New System.Drawing.Point(312, 510)
        Me.btnCancel.Name = "btnCancel"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCreate.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCreate, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_btnRepair")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCreate, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCreate.Location = New System.Drawing.Point(189, 510)
        Me.btnCreate.Name = "btnCreate"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCreate, True)
        Me.btnCreate.Size = New System.Drawing.Size(117, 23)
        Me.btnCreate.TabIndex = 20
        Me.btnCreate.Text = "&Create Checks"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(492, 449)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "&Select All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(492, 478)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "&Clear "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmCheckTemplates.htm#frmCheckTemplates_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(281, 52)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(77, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Period:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 561)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(594, 15)
        Me.ProgressBar1.TabIndex = 24
        Me.ProgressBar1.Visible = False
        '
        'lblinfo
        '
        Me.lblinfo.BackColor = System.Drawing.Color.Transparent
        Me.lblinfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblinfo.Location = New System.Drawing.Point(0, 538)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(594, 23)
        Me.lblinfo.TabIndex = 25
        Me.lblinfo.Visible = False
        '
        'cmbPeriod
        '
        Me.cmbPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Items.AddRange(New Object() {"All", "Annually", "Bi-Weekly", "Monthly", "Quarterly", "Semi-Annually", "Weekly"})
        Me.cmbPeriod.Location = New System.Drawing.Point(361, 50)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(121, 21)
        Me.cmbPeriod.Sorted = True
        Me.cmbPeriod.TabIndex = 26
        '
        'frmCheckTemplates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = Global.BRIDEVIK.My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(594, 576)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbPeriod)
        Me.Controls.Add(Me.lblinfo)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ChecksDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmCheckTemplates.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckTemplates"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Check Templates (Permanent Checks)"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChecksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents ChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChecksTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
    Friend WithEvents ChecksDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCreate As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostStatus As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
