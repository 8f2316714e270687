<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArchive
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArchive))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.btnFindImportFile = New System.Windows.Forms.Button
        Me.txtArchiveLocation = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label3 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmArchive.htm#frmArchive_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"Inactive Tenants", "Previous Year's Transactions"})
        Me.ComboBox1.Location = New System.Drawing.Point(108, 48)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(175, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmArchive.htm#frmArchive_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(21, 53)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "What to Archive:"
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOk.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnOk, "2008Prototype_Form_frmArchive.htm#frmArchive_btnOk")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnOk, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOk.Location = New System.Drawing.Point(151, 231)
        Me.btnOk.Name = "btnOk"
        Me.CNetHelpProvider.SetShowHelp(Me.btnOk, True)
        Me.btnOk.Size = New System.Drawing.Size(94, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "&OK"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.Cancel, "2008Prototype_Form_frmArchive.htm#frmArchive_Cancel")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Cancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.Cancel.Location = New System.Drawing.Point(251, 231)
        Me.Cancel.Name = "Cancel"
        Me.CNetHelpProvider.SetShowHelp(Me.Cancel, True)
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 6
        Me.Cancel.Text = "&Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'btnFindImportFile
        '
        Me.btnFindImportFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnFindImportFile, "2008Prototype_Form_frmArchive.htm#frmArchive_btnFindImportFile")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnFindImportFile, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnFindImportFile.Location = New System.Drawing.Point(456, 140)
        Me.btnFindImportFile.Name = "btnFindImportFile"
        Me.CNetHelpProvider.SetShowHelp(Me.btnFindImportFile, True)
        Me.btnFindImportFile.Size = New System.Drawing.Size(24, 23)
        Me.btnFindImportFile.TabIndex = 38
        Me.btnFindImportFile.Text = "..."
        Me.btnFindImportFile.UseVisualStyleBackColor = False
        Me.btnFindImportFile.Visible = False
        '
        'txtArchiveLocation
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtArchiveLocation, "2008Prototype_Form_frmArchive.htm#frmArchive_txtArchiveLocation")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtArchiveLocation, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtArchiveLocation.Location = New System.Drawing.Point(108, 140)
        Me.txtArchiveLocation.Name = "txtArchiveLocation"
        Me.CNetHelpProvider.SetShowHelp(Me.txtArchiveLocation, True)
        Me.txtArchiveLocation.Size = New System.Drawing.Size(344, 20)
        Me.txtArchiveLocation.TabIndex = 36
        Me.txtArchiveLocation.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label21, "2008Prototype_Form_frmArchive.htm#frmArchive_Label21")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(0, 143)
        Me.Label21.Name = "Label21"
        Me.CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(105, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Location for Archive:"
        Me.Label21.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmArchive.htm#frmArchive_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(113, 77)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(356, 61)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "This will remove all Tenants with an 'Inactive' Status, and store them in an Arch" & _
            "ive file. These tenants can be retrieved at a later date, if you choose."
        '
        'ProgressBar1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmArchive.htm#frmArchive_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 181)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(469, 15)
        Me.ProgressBar1.TabIndex = 42
        Me.ProgressBar1.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblStatus, "2008Prototype_Form_frmArchive.htm#frmArchive_lblStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblStatus.Location = New System.Drawing.Point(12, 199)
        Me.lblStatus.Name = "lblStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.lblStatus, True)
        Me.lblStatus.Size = New System.Drawing.Size(468, 13)
        Me.lblStatus.TabIndex = 43
        Me.lblStatus.Text = "Now archiving...."
        Me.lblStatus.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmArchive.htm#frmArchive_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(21, 2)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(459, 44)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmArchive.htm#frmArchive_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(108, 117)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(99, 20)
        Me.DateTimePicker1.TabIndex = 45
        Me.DateTimePicker1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmArchive.htm#frmArchive_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(2, 120)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Transactions before:"
        Me.Label2.Visible = False
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmArchive
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(492, 266)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnFindImportFile)
        Me.Controls.Add(Me.txtArchiveLocation)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmArchive.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmArchive"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Archive"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents btnFindImportFile As System.Windows.Forms.Button
    Friend WithEvents txtArchiveLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
