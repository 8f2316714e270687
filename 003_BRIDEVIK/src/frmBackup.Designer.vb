<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackup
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
        Dim BackupPathLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBackup))
        Me.btnOk = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.DefaultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.BackupPathTextBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.SyraLioHelpProvider = New System.Windows.Forms.HelpProvider
        BackupPathLabel = New System.Windows.Forms.Label
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackupPathLabel
        '
        BackupPathLabel.AutoSize = True
        BackupPathLabel.BackColor = System.Drawing.Color.Transparent
        Me.SyraLioHelpProvider.SetHelpKeyword(BackupPathLabel, "2008Prototype_Form_frmBackup.htm#frmBackup_BackupPathLabel")
        Me.SyraLioHelpProvider.SetHelpNavigator(BackupPathLabel, System.Windows.Forms.HelpNavigator.Topic)
        BackupPathLabel.Location = New System.Drawing.Point(13, 18)
        BackupPathLabel.Name = "BackupPathLabel"
        Me.SyraLioHelpProvider.SetShowHelp(BackupPathLabel, True)
        BackupPathLabel.Size = New System.Drawing.Size(72, 13)
        BackupPathLabel.TabIndex = 7
        BackupPathLabel.Text = "Backup Path:"
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.btnOk, "2008Prototype_Form_frmBackup.htm#frmBackup_btnOk")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.btnOk, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOk.Location = New System.Drawing.Point(236, 71)
        Me.btnOk.Name = "btnOk"
        Me.SyraLioHelpProvider.SetShowHelp(Me.btnOk, True)
        Me.btnOk.Size = New System.Drawing.Size(75, 25)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "&Backup"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmBackup.htm#frmBackup_Button2")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(317, 71)
        Me.Button2.Name = "Button2"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "&Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DefaultsBindingSource
        '
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmBackup.htm#frmBackup_Button3")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(555, 14)
        Me.Button3.Name = "Button3"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(25, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.StatusStrip1, "2008Prototype_Form_frmBackup.htm#frmBackup_StatusStrip1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.StatusStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 229)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.StatusStrip1, True)
        Me.StatusStrip1.Size = New System.Drawing.Size(644, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(250, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(64, 17)
        Me.ToolStripStatusLabel1.Text = "Intializing..."
        '
        'BackupPathTextBox
        '
        Me.BackupPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "BackupPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.BackupPathTextBox, "2008Prototype_Form_frmBackup.htm#frmBackup_BackupPathTextBox")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.BackupPathTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.BackupPathTextBox.Location = New System.Drawing.Point(89, 15)
        Me.BackupPathTextBox.Name = "BackupPathTextBox"
        Me.SyraLioHelpProvider.SetShowHelp(Me.BackupPathTextBox, True)
        Me.BackupPathTextBox.Size = New System.Drawing.Size(460, 20)
        Me.BackupPathTextBox.TabIndex = 8
        Me.BackupPathTextBox.Text = My.MySettings.Default.BackupPath
        '
        'TextBox1
        '
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmBackup.htm#frmBackup_TextBox1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(89, 41)
        Me.TextBox1.Name = "TextBox1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(186, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmBackup.htm#frmBackup_Label2")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(28, 44)
        Me.Label2.Name = "Label2"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "File Name:"
        Me.Label2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.BackupPathTextBox)
        Me.Panel1.Controls.Add(Me.btnOk)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(BackupPathLabel)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmBackup.htm#frmBackup_Panel1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(0, 126)
        Me.Panel1.Name = "Panel1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(644, 103)
        Me.Panel1.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmBackup.htm#frmBackup_Label3")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(14, 9)
        Me.Label3.Name = "Label3"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(618, 114)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "This function will copy the data from the current database to a secure backup."
        '
        'SyraLioHelpProvider
        '
        Me.SyraLioHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(644, 251)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.SyraLioHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmBackup.htm")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBackup"
        Me.SyraLioHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Backup"
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DefaultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateAccessedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatabaseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackupPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
End Class
