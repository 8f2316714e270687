<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExport))
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.txtFilePath = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnFindImportFile = New System.Windows.Forms.Button
        Me.txtExportFile = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmExport.htm#frmExport_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(143, 135)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(153, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Export Records Changed after:"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmExport.htm#frmExport_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(146, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(325, 17)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Export Changes and New Records for another BRIDEVIK Workstation"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.DateTimePicker1, "2008Prototype_Form_frmExport.htm#frmExport_DateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DateTimePicker1.Location = New System.Drawing.Point(314, 132)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.DateTimePicker1, True)
        Me.DateTimePicker1.Size = New System.Drawing.Size(96, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmExport.htm#frmExport_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(146, 94)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(93, 17)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.Text = "Custom Export"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmExport.htm#frmExport_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmExport.htm#frmExport_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmExport.htm#frmExport_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(584, 358)
        Me.SplitContainer1.SplitterDistance = 310
        Me.SplitContainer1.TabIndex = 5
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmExport.htm#frmExport_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackgroundImage = CType(resources.GetObject("SplitContainer2.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmExport.htm#frmExport_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackgroundImage = CType(resources.GetObject("SplitContainer2.Panel2.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer2.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblStatus)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtFilePath)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnFindImportFile)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtExportFile)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label21)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RadioButton1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmExport.htm#frmExport_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(584, 310)
        Me.SplitContainer2.SplitterDistance = 57
        Me.SplitContainer2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmExport.htm#frmExport_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(36, 33)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(305, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Create a file that can be used to update other BRIDEVIK workstations"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmExport.htm#frmExport_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(158, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Export Data From BRIDEVIK"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblStatus, "2008Prototype_Form_frmExport.htm#frmExport_lblStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblStatus.Location = New System.Drawing.Point(147, 229)
        Me.lblStatus.Name = "lblStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.lblStatus, True)
        Me.lblStatus.Size = New System.Drawing.Size(425, 13)
        Me.lblStatus.TabIndex = 45
        Me.lblStatus.Text = "Now archiving...."
        Me.lblStatus.Visible = False
        '
        'ProgressBar1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmExport.htm#frmExport_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(146, 211)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(426, 15)
        Me.ProgressBar1.TabIndex = 44
        Me.ProgressBar1.Visible = False
        '
        'txtFilePath
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtFilePath, "2008Prototype_Form_frmExport.htm#frmExport_txtFilePath")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtFilePath, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtFilePath.Location = New System.Drawing.Point(235, 158)
        Me.txtFilePath.Name = "txtFilePath"
        Me.CNetHelpProvider.SetShowHelp(Me.txtFilePath, True)
        Me.txtFilePath.Size = New System.Drawing.Size(307, 20)
        Me.txtFilePath.TabIndex = 41
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmExport.htm#frmExport_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(149, 162)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Export Location:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmExport.htm#frmExport_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(164, 111)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(392, 18)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Export data for other applications."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmExport.htm#frmExport_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(163, 32)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(409, 18)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Includes every edited or new record to synchronize a remote database."
        '
        'btnFindImportFile
        '
        Me.btnFindImportFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnFindImportFile, "2008Prototype_Form_frmExport.htm#frmExport_btnFindImportFile")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnFindImportFile, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnFindImportFile.Location = New System.Drawing.Point(548, 158)
        Me.btnFindImportFile.Name = "btnFindImportFile"
        Me.CNetHelpProvider.SetShowHelp(Me.btnFindImportFile, True)
        Me.btnFindImportFile.Size = New System.Drawing.Size(24, 23)
        Me.btnFindImportFile.TabIndex = 38
        Me.btnFindImportFile.Text = "..."
        Me.btnFindImportFile.UseVisualStyleBackColor = False
        '
        'txtExportFile
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtExportFile, "2008Prototype_Form_frmExport.htm#frmExport_txtExportFile")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtExportFile, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtExportFile.Location = New System.Drawing.Point(235, 184)
        Me.txtExportFile.Name = "txtExportFile"
        Me.CNetHelpProvider.SetShowHelp(Me.txtExportFile, True)
        Me.txtExportFile.Size = New System.Drawing.Size(307, 20)
        Me.txtExportFile.TabIndex = 36
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label21, "2008Prototype_Form_frmExport.htm#frmExport_Label21")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(163, 187)
        Me.Label21.Name = "Label21"
        Me.CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(71, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "File to Export:"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmExport.htm#frmExport_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(416, 9)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "&Next"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmExport.htm#frmExport_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(335, 9)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "&Previous"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmExport.htm#frmExport_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(497, 9)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "&Finish"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmExport.htm#frmExport_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(15, 9)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton3, "2008Prototype_Form_frmExport.htm#frmExport_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton3, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton3.Location = New System.Drawing.Point(146, 53)
        Me.RadioButton3.Name = "RadioButton3"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton3, True)
        Me.RadioButton3.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton3.TabIndex = 46
        Me.RadioButton3.Text = "Vendor Export"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmExport.htm#frmExport_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(164, 73)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(392, 18)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Export vendors to another BRIDEVIK database"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(584, 358)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmExport.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmExport"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Export Data from BRIDEVIK"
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnFindImportFile As System.Windows.Forms.Button
    Friend WithEvents txtExportFile As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
