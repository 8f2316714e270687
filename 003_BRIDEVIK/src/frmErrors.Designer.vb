<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrors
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErrors))
        Me.ErrorsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.btnEmail = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.pnlTrucate = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        CType(Me.ErrorsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorsBindingNavigator.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlTrucate.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorsBindingNavigator
        '
        Me.ErrorsBindingNavigator.AddNewItem = Nothing
        Me.ErrorsBindingNavigator.CountItem = Nothing
        Me.ErrorsBindingNavigator.DeleteItem = Nothing
        Me.ErrorsBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ErrorsBindingNavigator, "2008Prototype_Form_frmErrors.htm#frmErrors_ErrorsBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ErrorsBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.ErrorsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDelete, Me.btnEmail, Me.ToolStripLabel1})
        Me.ErrorsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ErrorsBindingNavigator.MoveFirstItem = Nothing
        Me.ErrorsBindingNavigator.MoveLastItem = Nothing
        Me.ErrorsBindingNavigator.MoveNextItem = Nothing
        Me.ErrorsBindingNavigator.MovePreviousItem = Nothing
        Me.ErrorsBindingNavigator.Name = "ErrorsBindingNavigator"
        Me.ErrorsBindingNavigator.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.ErrorsBindingNavigator, True)
        Me.ErrorsBindingNavigator.Size = New System.Drawing.Size(526, 25)
        Me.ErrorsBindingNavigator.TabIndex = 0
        Me.ErrorsBindingNavigator.Text = "BindingNavigator1"
        '
        'btnDelete
        '
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeftAutoMirrorImage = True
        Me.btnDelete.Size = New System.Drawing.Size(23, 22)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnDelete.ToolTipText = "Delete Log"
        '
        'btnEmail
        '
        Me.btnEmail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEmail.Image = CType(resources.GetObject("btnEmail.Image"), System.Drawing.Image)
        Me.btnEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(23, 22)
        Me.btnEmail.Text = "Email"
        Me.btnEmail.ToolTipText = "Send Email to Technical Support"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripLabel1.Text = "Error Logging is..."
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmErrors.htm#frmErrors_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlTrucate)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ErrorsBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmErrors.htm#frmErrors_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnOK)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmErrors.htm#frmErrors_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(526, 331)
        Me.SplitContainer1.SplitterDistance = 279
        Me.SplitContainer1.TabIndex = 2
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ListBox1, "2008Prototype_Form_frmErrors.htm#frmErrors_ListBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ListBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ListBox1.Location = New System.Drawing.Point(0, 25)
        Me.ListBox1.Name = "ListBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ListBox1, True)
        Me.ListBox1.Size = New System.Drawing.Size(526, 251)
        Me.ListBox1.TabIndex = 3
        '
        'pnlTrucate
        '
        Me.pnlTrucate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTrucate.Controls.Add(Me.Button1)
        Me.pnlTrucate.Controls.Add(Me.Button2)
        Me.pnlTrucate.Controls.Add(Me.Label2)
        Me.pnlTrucate.Controls.Add(Me.NumericUpDown1)
        Me.pnlTrucate.Controls.Add(Me.Label1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlTrucate, "2008Prototype_Form_frmErrors.htm#frmErrors_pnlTrucate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlTrucate, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlTrucate.Location = New System.Drawing.Point(-4106, 74)
        Me.pnlTrucate.Name = "pnlTrucate"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlTrucate, True)
        Me.pnlTrucate.Size = New System.Drawing.Size(336, 145)
        Me.pnlTrucate.TabIndex = 2
        Me.pnlTrucate.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmErrors.htm#frmErrors_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(168, 106)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmErrors.htm#frmErrors_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(87, 106)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "&OK"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmErrors.htm#frmErrors_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(12, 61)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(202, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Delete all log entries before Log Entry #..."
        '
        'NumericUpDown1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NumericUpDown1, "2008Prototype_Form_frmErrors.htm#frmErrors_NumericUpDown1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NumericUpDown1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NumericUpDown1.Location = New System.Drawing.Point(220, 59)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.CNetHelpProvider.SetShowHelp(Me.NumericUpDown1, True)
        Me.NumericUpDown1.Size = New System.Drawing.Size(91, 20)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmErrors.htm#frmErrors_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(334, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Truncate Log"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnOK, "2008Prototype_Form_frmErrors.htm#frmErrors_btnOK")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnOK, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnOK.Location = New System.Drawing.Point(226, 13)
        Me.btnOK.Name = "btnOK"
        Me.CNetHelpProvider.SetShowHelp(Me.btnOK, True)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmErrors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(526, 331)
        Me.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmErrors.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmErrors"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Error Log"
        CType(Me.ErrorsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorsBindingNavigator.ResumeLayout(False)
        Me.ErrorsBindingNavigator.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlTrucate.ResumeLayout(False)
        Me.pnlTrucate.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlTrucate As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
