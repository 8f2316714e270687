<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckMaintenance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckMaintenance))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnRepair = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.SyraLioHelpProvider = New System.Windows.Forms.HelpProvider
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.btnCancel, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_btnCancel")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.btnCancel, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancel.Location = New System.Drawing.Point(274, 217)
        Me.btnCancel.Name = "btnCancel"
        Me.SyraLioHelpProvider.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnRepair
        '
        Me.btnRepair.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.btnRepair, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_btnRepair")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.btnRepair, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnRepair.Location = New System.Drawing.Point(129, 217)
        Me.btnRepair.Name = "btnRepair"
        Me.SyraLioHelpProvider.SetShowHelp(Me.btnRepair, True)
        Me.btnRepair.Size = New System.Drawing.Size(139, 23)
        Me.btnRepair.TabIndex = 8
        Me.btnRepair.Text = "&Perform Maintenance"
        Me.btnRepair.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_ComboBox1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"Erase All Reconciled Checks", "Erase All Check Templates", "Erase All One-Time Checks"})
        Me.ComboBox1.Location = New System.Drawing.Point(197, 126)
        Me.ComboBox1.Name = "ComboBox1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(195, 21)
        Me.ComboBox1.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_Label1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(36, 129)
        Me.Label1.Name = "Label1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(157, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Maintenance To Perform:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_Label2")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(199, 155)
        Me.Label2.Name = "Label2"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(281, 59)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Maintenance To Perform:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_Label3")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(6, 7)
        Me.Label3.Name = "Label3"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(480, 72)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "This function is no longer necessary, nor recommended.  It is provided for backwa" & _
            "rd compatibility for users who annually delete checks. This action cannot be und" & _
            "one. Use with caution."
        '
        'StatusStrip1
        '
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.StatusStrip1, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_StatusStrip1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.StatusStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 252)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.StatusStrip1, True)
        Me.StatusStrip1.Size = New System.Drawing.Size(494, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(151, 17)
        Me.ToolStripStatusLabel1.Text = "Select the Database to Repair"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_Label4")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(36, 99)
        Me.Label4.Name = "Label4"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(157, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Cash Account:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Account = ""
        Me.UsrAcct1.AutoSize = True
        Me.UsrAcct1.Enable = False
        Me.UsrAcct1.GroupID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.UsrAcct1, "2008Prototype_Form_frmCheckMaintenance.htm#frmCheckMaintenance_usrAcct")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.UsrAcct1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrAcct1.Location = New System.Drawing.Point(197, 95)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.PropertyID = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.SyraLioHelpProvider.SetShowHelp(Me.UsrAcct1, True)
        Me.UsrAcct1.Size = New System.Drawing.Size(195, 21)
        Me.UsrAcct1.TabIndex = 15
        '
        'SyraLioHelpProvider
        '
        Me.SyraLioHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmCheckMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = Global.BRIDEVIK.My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(494, 274)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.UsrAcct1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRepair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.SyraLioHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmCheckMaintenance.htm")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckMaintenance"
        Me.SyraLioHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Check Journal Maintenace"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnRepair As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
End Class
