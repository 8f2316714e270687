<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSplashScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplashScreen))
        Me.lblVersion = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Copyright = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnActivate = New System.Windows.Forms.Button
        Me.btnContinue = New System.Windows.Forms.Button
        Me.lblTrial = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblVersion, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_lblVersion")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblVersion, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblVersion.Location = New System.Drawing.Point(14, 55)
        Me.lblVersion.Name = "lblVersion"
        Me.CNetHelpProvider.SetShowHelp(Me.lblVersion, True)
        Me.lblVersion.Size = New System.Drawing.Size(353, 18)
        Me.lblVersion.TabIndex = 15
        Me.lblVersion.Text = "Investment Property Manager Version {0}.{1:0:0:0}"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(9, 11)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(135, 42)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "BRIDEVIK 10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.PictureBox3, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_PictureBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.PictureBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-336, 136)
        Me.PictureBox3.Name = "PictureBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.PictureBox3, True)
        Me.PictureBox3.Size = New System.Drawing.Size(108, 77)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        '
        'Copyright
        '
        Me.Copyright.AutoSize = True
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Copyright, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_Copyright")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Copyright, System.Windows.Forms.HelpNavigator.Topic)
        Me.Copyright.Location = New System.Drawing.Point(290, 249)
        Me.Copyright.Name = "Copyright"
        Me.CNetHelpProvider.SetShowHelp(Me.Copyright, True)
        Me.Copyright.Size = New System.Drawing.Size(54, 14)
        Me.Copyright.TabIndex = 2
        Me.Copyright.Text = "Copyright"
        Me.Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(289, 230)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(159, 19)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Northwind Labs"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.PictureBox1, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_PictureBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.PictureBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(238, 227)
        Me.PictureBox1.Name = "PictureBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.PictureBox1, True)
        Me.PictureBox1.Size = New System.Drawing.Size(62, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.Color.Transparent
        Me.btnActivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnActivate, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_btnActivate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnActivate, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnActivate.Location = New System.Drawing.Point(338, 187)
        Me.btnActivate.Name = "btnActivate"
        Me.CNetHelpProvider.SetShowHelp(Me.btnActivate, True)
        Me.btnActivate.Size = New System.Drawing.Size(110, 25)
        Me.btnActivate.TabIndex = 25
        Me.btnActivate.Text = "&Activate BRIDEVIK"
        Me.btnActivate.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.Color.Transparent
        Me.btnContinue.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnContinue, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_btnContinue")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnContinue, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnContinue.Location = New System.Drawing.Point(222, 187)
        Me.btnContinue.Name = "btnContinue"
        Me.CNetHelpProvider.SetShowHelp(Me.btnContinue, True)
        Me.btnContinue.Size = New System.Drawing.Size(110, 25)
        Me.btnContinue.TabIndex = 24
        Me.btnContinue.Text = "&Continue Trial"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'lblTrial
        '
        Me.lblTrial.BackColor = System.Drawing.Color.Transparent
        Me.lblTrial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblTrial, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_lblTrial")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblTrial, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblTrial.Location = New System.Drawing.Point(222, 101)
        Me.lblTrial.Name = "lblTrial"
        Me.CNetHelpProvider.SetShowHelp(Me.lblTrial, True)
        Me.lblTrial.Size = New System.Drawing.Size(223, 69)
        Me.lblTrial.TabIndex = 26
        Me.lblTrial.Text = "This copy of BRIDEVIK is in Trial mode.  Choose 'Continue Trial' to continue your Tria" & _
            "l, or ""Activate BRIDEVIK"" to enter your serial number and register BRIDEVIK"
        '
        'ProgressBar1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.ProgressBar1, "2008Prototype_Form_frmSplashScreen.htm#frmSplashScreen_ProgressBar1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ProgressBar1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 248)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.CNetHelpProvider.SetShowHelp(Me.ProgressBar1, True)
        Me.ProgressBar1.Size = New System.Drawing.Size(180, 15)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 27
        Me.ProgressBar1.Visible = False
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmSplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.btnContinue
        Me.ClientSize = New System.Drawing.Size(460, 277)
        Me.ControlBox = False
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lblTrial)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmSplashScreen.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplashScreen"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents lblTrial As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
