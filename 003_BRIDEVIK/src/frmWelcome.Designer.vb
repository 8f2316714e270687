<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWelcome))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.ShowWelcome
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowWelcome", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckBox1, "2008Prototype_Form_frmWelcome.htm#frmWelcome_CheckBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckBox1.Location = New System.Drawing.Point(412, 337)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckBox1, True)
        Me.CheckBox1.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Show Welcome at Startup"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmWelcome.htm#frmWelcome_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(10, 18)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(399, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Welcome to Investment Property Manager 10!"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LinkLabel1, "2008Prototype_Form_frmWelcome.htm#frmWelcome_LinkLabel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LinkLabel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.LinkLabel1.Location = New System.Drawing.Point(256, 139)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.CNetHelpProvider.SetShowHelp(Me.LinkLabel1, True)
        Me.LinkLabel1.Size = New System.Drawing.Size(140, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Getting Started With BRIDEVIK 10"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LinkLabel2, "2008Prototype_Form_frmWelcome.htm#frmWelcome_LinkLabel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LinkLabel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.LinkLabel2.Location = New System.Drawing.Point(256, 172)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.CNetHelpProvider.SetShowHelp(Me.LinkLabel2, True)
        Me.LinkLabel2.Size = New System.Drawing.Size(181, 13)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Making the Transition from BRIDEVIK 2007"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LinkLabel3, "2008Prototype_Form_frmWelcome.htm#frmWelcome_LinkLabel3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LinkLabel3, System.Windows.Forms.HelpNavigator.Topic)
        Me.LinkLabel3.Location = New System.Drawing.Point(256, 205)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.CNetHelpProvider.SetShowHelp(Me.LinkLabel3, True)
        Me.LinkLabel3.Size = New System.Drawing.Size(47, 13)
        Me.LinkLabel3.TabIndex = 4
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Tutorials"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LinkLabel4, "2008Prototype_Form_frmWelcome.htm#frmWelcome_LinkLabel4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LinkLabel4, System.Windows.Forms.HelpNavigator.Topic)
        Me.LinkLabel4.Location = New System.Drawing.Point(256, 106)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.CNetHelpProvider.SetShowHelp(Me.LinkLabel4, True)
        Me.LinkLabel4.Size = New System.Drawing.Size(138, 13)
        Me.LinkLabel4.TabIndex = 5
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Make the Most of Your Trial"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LinkLabel5, "2008Prototype_Form_frmWelcome.htm#frmWelcome_LinkLabel5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LinkLabel5, System.Windows.Forms.HelpNavigator.Topic)
        Me.LinkLabel5.Location = New System.Drawing.Point(256, 238)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.CNetHelpProvider.SetShowHelp(Me.LinkLabel5, True)
        Me.LinkLabel5.Size = New System.Drawing.Size(91, 13)
        Me.LinkLabel5.TabIndex = 6
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "LorlaRex Forums"
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmWelcome.htm#frmWelcome_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(259, 331)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel6
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.LinkLabel6, "2008Prototype_Form_frmWelcome.htm#frmWelcome_LinkLabel6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LinkLabel6, System.Windows.Forms.HelpNavigator.Topic)
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(217, 25)
        Me.LinkLabel6.Location = New System.Drawing.Point(12, 45)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.CNetHelpProvider.SetShowHelp(Me.LinkLabel6, True)
        Me.LinkLabel6.Size = New System.Drawing.Size(568, 49)
        Me.LinkLabel6.TabIndex = 9
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = resources.GetString("LinkLabel6.Text")
        Me.LinkLabel6.UseCompatibleTextRendering = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CNetHelpProvider.SetHelpKeyword(Me.RichTextBox1, "2008Prototype_Form_frmWelcome.htm#frmWelcome_RichTextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RichTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RichTextBox1.Location = New System.Drawing.Point(23, 59)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.RichTextBox1, True)
        Me.RichTextBox1.Size = New System.Drawing.Size(516, 253)
        Me.RichTextBox1.TabIndex = 10
        Me.RichTextBox1.Text = ""
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmWelcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.ControlBox = False
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmWelcome.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWelcome"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Welcome!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
