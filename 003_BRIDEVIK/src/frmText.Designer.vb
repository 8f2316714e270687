<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmText
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmText))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.SyraLioHelpProvider = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.RichTextBox1, "2008Prototype_Form_frmText.htm#frmText_RichTextBox1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.RichTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.RichTextBox1, True)
        Me.RichTextBox1.Size = New System.Drawing.Size(492, 222)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.btnOK, "2008Prototype_Form_frmText.htm#frmText_btnOK")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.btnOK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOK.Location = New System.Drawing.Point(209, 232)
        Me.btnOK.Name = "btnOK"
        Me.SyraLioHelpProvider.SetShowHelp(Me.btnOK, True)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'SyraLioHelpProvider
        '
        Me.SyraLioHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = Global.BRIDEVIK.My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(492, 266)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.SyraLioHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmText.htm")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmText"
        Me.SyraLioHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Update History"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
End Class
