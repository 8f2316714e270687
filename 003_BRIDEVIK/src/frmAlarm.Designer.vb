<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlarm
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlarm))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TicklerDataGridView = New System.Windows.Forms.DataGridView
        Me.DateEventDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TicklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicklersDataSet = New TicklersDataSet
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TicklerTableAdapter = New BRIDEVIK.TicklersDataSetTableAdapters.TicklerTableAdapter
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.TicklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicklersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmAlarm.htm#frmAlarm_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"5 Minutes", "15 Minutes", "30 Minutes", "1 Hour", "4 Hour"})
        Me.ComboBox1.Location = New System.Drawing.Point(365, 202)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(115, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'TicklerDataGridView
        '
        Me.TicklerDataGridView.AllowUserToAddRows = False
        Me.TicklerDataGridView.AllowUserToDeleteRows = False
        Me.TicklerDataGridView.AllowUserToResizeRows = False
        Me.TicklerDataGridView.AutoGenerateColumns = False
        Me.TicklerDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TicklerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateEventDataGridViewTextBoxColumn, Me.Time, Me.TitleDataGridViewTextBoxColumn, Me.DetailsDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn})
        Me.TicklerDataGridView.DataSource = Me.TicklerBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.TicklerDataGridView, "2008Prototype_Form_frmAlarm.htm#frmAlarm_TicklerDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TicklerDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TicklerDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.TicklerDataGridView.Name = "TicklerDataGridView"
        Me.TicklerDataGridView.RowHeadersVisible = False
        Me.TicklerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TicklerDataGridView, True)
        Me.TicklerDataGridView.Size = New System.Drawing.Size(333, 212)
        Me.TicklerDataGridView.TabIndex = 2
        '
        'DateEventDataGridViewTextBoxColumn
        '
        Me.DateEventDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DateEventDataGridViewTextBoxColumn.DataPropertyName = "Date_Event"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DateEventDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DateEventDataGridViewTextBoxColumn.HeaderText = "Date "
        Me.DateEventDataGridViewTextBoxColumn.Name = "DateEventDataGridViewTextBoxColumn"
        Me.DateEventDataGridViewTextBoxColumn.Width = 58
        '
        'Time
        '
        Me.Time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Time.DataPropertyName = "Time"
        DataGridViewCellStyle4.Format = "t"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Time.DefaultCellStyle = DataGridViewCellStyle4
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.Width = 55
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.Width = 52
        '
        'DetailsDataGridViewTextBoxColumn
        '
        Me.DetailsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DetailsDataGridViewTextBoxColumn.DataPropertyName = "Details"
        Me.DetailsDataGridViewTextBoxColumn.HeaderText = "Details"
        Me.DetailsDataGridViewTextBoxColumn.Name = "DetailsDataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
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
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmAlarm.htm#frmAlarm_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(365, 12)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(115, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Select All"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmAlarm.htm#frmAlarm_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(365, 172)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(115, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Snooze All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmAlarm.htm#frmAlarm_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(365, 72)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(115, 24)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Reschedule"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmAlarm.htm#frmAlarm_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(365, 42)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(115, 24)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Mark as Done"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmAlarm.htm#frmAlarm_Button5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(196, 230)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(100, 24)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "&OK"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TicklerTableAdapter
        '
        Me.TicklerTableAdapter.ClearBeforeFill = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmAlarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(492, 266)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TicklerDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmAlarm.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAlarm"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ticklers"
        CType(Me.TicklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicklersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TicklerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TicklerTableAdapter As TicklersDataSetTableAdapters.TicklerTableAdapter
    Friend WithEvents TicklerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TicklersDataSet As BRIDEVIK.TicklersDataSet
    Friend WithEvents DateEventDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
