<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnnualClose
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnnualClose))
        Me.Button2 = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.BtnOpen = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ckBackup = New System.Windows.Forms.CheckBox
        Me.ckSkip = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.PostAfterDateLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Fiscal_BeginLabel = New System.Windows.Forms.Label
        Me.Fiscal_EndLabel = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtFiscalBegin = New System.Windows.Forms.TextBox
        Me.txtFiscalEnd = New System.Windows.Forms.TextBox
        Me.txtPostAfter = New System.Windows.Forms.TextBox
        Me.StatusStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmAnnualClose.htm#frmAnnualClose_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(340, 317)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(100, 24)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "&Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.StatusStrip1, "2008Prototype_Form_frmAnnualClose.htm#frmAnnualClose_StatusStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.StatusStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 344)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.StatusStrip1, True)
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 3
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
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmAnnualClose.htm#frmAnnualClose_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(591, 197)
        Me.TextBox1.TabIndex = 5
        '
        'BtnOpen
        '
        Me.BtnOpen.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.BtnOpen, "2008Prototype_Form_frmAnnualClose.htm#frmAnnualClose_BtnOpen")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BtnOpen, System.Windows.Forms.HelpNavigator.Topic)
        Me.BtnOpen.Location = New System.Drawing.Point(18, 69)
        Me.BtnOpen.Name = "BtnOpen"
        Me.CNetHelpProvider.SetShowHelp(Me.BtnOpen, True)
        Me.BtnOpen.Size = New System.Drawing.Size(125, 24)
        Me.BtnOpen.TabIndex = 21
        Me.BtnOpen.Text = "&Re-Open 2004-2005"
        Me.BtnOpen.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnClose, "2008Prototype_Form_frmAnnualClose.htm#frmAnnualClose_btnClose")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnClose, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnClose.Location = New System.Drawing.Point(18, 3)
        Me.btnClose.Name = "btnClose"
        Me.CNetHelpProvider.SetShowHelp(Me.btnClose, True)
        Me.btnClose.Size = New System.Drawing.Size(125, 24)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "&Close 2004-2005"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ckBackup)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ckSkip)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BtnOpen)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnClose)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 311)
        Me.SplitContainer1.SplitterDistance = 110
        Me.SplitContainer1.TabIndex = 20
        '
        'ckBackup
        '
        Me.ckBackup.AutoSize = True
        Me.ckBackup.BackColor = System.Drawing.Color.Transparent
        Me.ckBackup.Checked = True
        Me.ckBackup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckBackup.Location = New System.Drawing.Point(176, 24)
        Me.ckBackup.Name = "ckBackup"
        Me.ckBackup.Size = New System.Drawing.Size(162, 17)
        Me.ckBackup.TabIndex = 25
        Me.ckBackup.Text = "Automatically Create Backup"
        Me.ckBackup.UseVisualStyleBackColor = False
        '
        'ckSkip
        '
        Me.ckSkip.AutoSize = True
        Me.ckSkip.BackColor = System.Drawing.Color.Transparent
        Me.ckSkip.Checked = True
        Me.ckSkip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckSkip.Location = New System.Drawing.Point(176, 47)
        Me.ckSkip.Name = "ckSkip"
        Me.ckSkip.Size = New System.Drawing.Size(300, 17)
        Me.ckSkip.TabIndex = 24
        Me.ckSkip.Text = "Move 'Projected' Budgets to 'Current' (Cannot be un-done)"
        Me.ckSkip.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(149, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(314, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "This will reset the 'Post After Date'  and create Opening Balances"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(149, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "This will roll back the 'Post After Date'  and Opening Balances"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer2.Size = New System.Drawing.Size(792, 197)
        Me.SplitContainer2.SplitterDistance = 591
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.67005!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.32995!))
        Me.TableLayoutPanel1.Controls.Add(Me.PostAfterDateLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Fiscal_BeginLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Fiscal_EndLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFiscalBegin, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFiscalEnd, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPostAfter, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(197, 197)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PostAfterDateLabel
        '
        Me.PostAfterDateLabel.AutoSize = True
        Me.PostAfterDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.PostAfterDateLabel.Location = New System.Drawing.Point(3, 78)
        Me.PostAfterDateLabel.Name = "PostAfterDateLabel"
        Me.PostAfterDateLabel.Size = New System.Drawing.Size(82, 13)
        Me.PostAfterDateLabel.TabIndex = 18
        Me.PostAfterDateLabel.Text = "Post After Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Check Book Name:"
        '
        'Fiscal_BeginLabel
        '
        Me.Fiscal_BeginLabel.AutoSize = True
        Me.Fiscal_BeginLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fiscal_BeginLabel.Location = New System.Drawing.Point(3, 26)
        Me.Fiscal_BeginLabel.Name = "Fiscal_BeginLabel"
        Me.Fiscal_BeginLabel.Size = New System.Drawing.Size(67, 13)
        Me.Fiscal_BeginLabel.TabIndex = 8
        Me.Fiscal_BeginLabel.Text = "Fiscal Begin:"
        '
        'Fiscal_EndLabel
        '
        Me.Fiscal_EndLabel.AutoSize = True
        Me.Fiscal_EndLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fiscal_EndLabel.Location = New System.Drawing.Point(3, 52)
        Me.Fiscal_EndLabel.Name = "Fiscal_EndLabel"
        Me.Fiscal_EndLabel.Size = New System.Drawing.Size(59, 13)
        Me.Fiscal_EndLabel.TabIndex = 10
        Me.Fiscal_EndLabel.Text = "Fiscal End:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(91, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(100, 20)
        Me.txtName.TabIndex = 11
        '
        'txtFiscalBegin
        '
        Me.txtFiscalBegin.Location = New System.Drawing.Point(91, 29)
        Me.txtFiscalBegin.Name = "txtFiscalBegin"
        Me.txtFiscalBegin.ReadOnly = True
        Me.txtFiscalBegin.Size = New System.Drawing.Size(100, 20)
        Me.txtFiscalBegin.TabIndex = 16
        '
        'txtFiscalEnd
        '
        Me.txtFiscalEnd.Location = New System.Drawing.Point(91, 55)
        Me.txtFiscalEnd.Name = "txtFiscalEnd"
        Me.txtFiscalEnd.ReadOnly = True
        Me.txtFiscalEnd.Size = New System.Drawing.Size(100, 20)
        Me.txtFiscalEnd.TabIndex = 17
        '
        'txtPostAfter
        '
        Me.txtPostAfter.Location = New System.Drawing.Point(91, 81)
        Me.txtPostAfter.Name = "txtPostAfter"
        Me.txtPostAfter.ReadOnly = True
        Me.txtPostAfter.Size = New System.Drawing.Size(100, 20)
        Me.txtPostAfter.TabIndex = 19
        '
        'frmAnnualClose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = Global.BRIDEVIK.My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(792, 366)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button2)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmAnnualClose.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAnnualClose"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Annual Close"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Fiscal_BeginLabel As System.Windows.Forms.Label
    Friend WithEvents Fiscal_EndLabel As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtFiscalBegin As System.Windows.Forms.TextBox
    Friend WithEvents txtFiscalEnd As System.Windows.Forms.TextBox
    Friend WithEvents ckBackup As System.Windows.Forms.CheckBox
    Friend WithEvents ckSkip As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnOpen As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PostAfterDateLabel As System.Windows.Forms.Label
    Friend WithEvents txtPostAfter As System.Windows.Forms.TextBox
End Class
