<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActivation))
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.wo = New System.Windows.Forms.TextBox
        Me.lb = New System.Windows.Forms.TextBox
        Me.tr = New System.Windows.Forms.TextBox
        Me.micr = New System.Windows.Forms.TextBox
        Me.cr = New System.Windows.Forms.TextBox
        Me.AP = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.info = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.NUM2 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.NUM3 = New System.Windows.Forms.TextBox
        Me.NUM4 = New System.Windows.Forms.TextBox
        Me.NUM1 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnActivate = New System.Windows.Forms.Button
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label26, "2008Prototype_Form_frmActivation.htm#frmActivation_Label26")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label26, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label26.Location = New System.Drawing.Point(24, 18)
        Me.Label26.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label26.Name = "Label26"
        Me.CNetHelpProvider.SetShowHelp(Me.Label26, True)
        Me.Label26.Size = New System.Drawing.Size(772, 72)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "The Activation code changes daily, but you only need it once to convert BRIDEVIK from " & _
            "a Trial to the edition you've purchased.  No data is lost during activation."
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.wo)
        Me.GroupBox3.Controls.Add(Me.lb)
        Me.GroupBox3.Controls.Add(Me.tr)
        Me.GroupBox3.Controls.Add(Me.micr)
        Me.GroupBox3.Controls.Add(Me.cr)
        Me.GroupBox3.Controls.Add(Me.AP)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox3, "2008Prototype_Form_frmActivation.htm#frmActivation_GroupBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 410)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox3, True)
        Me.GroupBox3.Size = New System.Drawing.Size(784, 168)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Features"
        '
        'wo
        '
        Me.wo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.wo, "2008Prototype_Form_frmActivation.htm#frmActivation_wo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.wo, System.Windows.Forms.HelpNavigator.Topic)
        Me.wo.Location = New System.Drawing.Point(532, 112)
        Me.wo.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.wo.Name = "wo"
        Me.wo.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.wo, True)
        Me.wo.Size = New System.Drawing.Size(116, 31)
        Me.wo.TabIndex = 42
        Me.wo.TabStop = False
        Me.wo.Text = "Disabled"
        '
        'lb
        '
        Me.lb.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.lb, "2008Prototype_Form_frmActivation.htm#frmActivation_lb")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lb, System.Windows.Forms.HelpNavigator.Topic)
        Me.lb.Location = New System.Drawing.Point(198, 116)
        Me.lb.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.lb.Name = "lb"
        Me.lb.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.lb, True)
        Me.lb.Size = New System.Drawing.Size(116, 31)
        Me.lb.TabIndex = 43
        Me.lb.TabStop = False
        Me.lb.Text = "Disabled"
        '
        'tr
        '
        Me.tr.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.tr, "2008Prototype_Form_frmActivation.htm#frmActivation_tr")
        Me.CNetHelpProvider.SetHelpNavigator(Me.tr, System.Windows.Forms.HelpNavigator.Topic)
        Me.tr.Location = New System.Drawing.Point(532, 66)
        Me.tr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.tr.Name = "tr"
        Me.tr.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.tr, True)
        Me.tr.Size = New System.Drawing.Size(116, 31)
        Me.tr.TabIndex = 41
        Me.tr.TabStop = False
        Me.tr.Text = "Disabled"
        '
        'micr
        '
        Me.micr.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.micr, "2008Prototype_Form_frmActivation.htm#frmActivation_micr")
        Me.CNetHelpProvider.SetHelpNavigator(Me.micr, System.Windows.Forms.HelpNavigator.Topic)
        Me.micr.Location = New System.Drawing.Point(532, 24)
        Me.micr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.micr.Name = "micr"
        Me.micr.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.micr, True)
        Me.micr.Size = New System.Drawing.Size(116, 31)
        Me.micr.TabIndex = 40
        Me.micr.TabStop = False
        Me.micr.Text = "Disabled"
        '
        'cr
        '
        Me.cr.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.cr, "2008Prototype_Form_frmActivation.htm#frmActivation_cr")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cr, System.Windows.Forms.HelpNavigator.Topic)
        Me.cr.Location = New System.Drawing.Point(198, 72)
        Me.cr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.cr.Name = "cr"
        Me.cr.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.cr, True)
        Me.cr.Size = New System.Drawing.Size(116, 31)
        Me.cr.TabIndex = 39
        Me.cr.TabStop = False
        Me.cr.Text = "Disabled"
        '
        'AP
        '
        Me.AP.AcceptsReturn = True
        Me.AP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.AP, "2008Prototype_Form_frmActivation.htm#frmActivation_AP")
        Me.CNetHelpProvider.SetHelpNavigator(Me.AP, System.Windows.Forms.HelpNavigator.Topic)
        Me.AP.Location = New System.Drawing.Point(198, 30)
        Me.AP.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.AP.Name = "AP"
        Me.AP.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.AP, True)
        Me.AP.Size = New System.Drawing.Size(116, 31)
        Me.AP.TabIndex = 38
        Me.AP.TabStop = False
        Me.AP.Text = "N/A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmActivation.htm#frmActivation_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(422, 72)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(101, 25)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Tracking:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmActivation.htm#frmActivation_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(2, 36)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(191, 25)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Accounts Payable:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label19, "2008Prototype_Form_frmActivation.htm#frmActivation_Label19")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label19, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label19.Location = New System.Drawing.Point(376, 32)
        Me.Label19.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label19.Name = "Label19"
        Me.CNetHelpProvider.SetShowHelp(Me.Label19, True)
        Me.Label19.Size = New System.Drawing.Size(149, 25)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "MICR Checks:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label20, "2008Prototype_Form_frmActivation.htm#frmActivation_Label20")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label20, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label20.Location = New System.Drawing.Point(22, 80)
        Me.Label20.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label20.Name = "Label20"
        Me.CNetHelpProvider.SetShowHelp(Me.Label20, True)
        Me.Label20.Size = New System.Drawing.Size(172, 25)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Custom Reports:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label21, "2008Prototype_Form_frmActivation.htm#frmActivation_Label21")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(388, 118)
        Me.Label21.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label21.Name = "Label21"
        Me.CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(139, 25)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "Work Orders:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label22, "2008Prototype_Form_frmActivation.htm#frmActivation_Label22")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label22, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label22.Location = New System.Drawing.Point(92, 122)
        Me.Label22.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label22.Name = "Label22"
        Me.CNetHelpProvider.SetShowHelp(Me.Label22, True)
        Me.Label22.Size = New System.Drawing.Size(99, 25)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "Lockbox:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.info)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.NUM2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.NUM3)
        Me.GroupBox2.Controls.Add(Me.NUM4)
        Me.GroupBox2.Controls.Add(Me.NUM1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox2, "2008Prototype_Form_frmActivation.htm#frmActivation_GroupBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 96)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(780, 296)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Registration Information"
        '
        'TextBox1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmActivation.htm#frmActivation_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(198, 186)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(196, 31)
        Me.TextBox1.TabIndex = 21
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label23, "2008Prototype_Form_frmActivation.htm#frmActivation_Label23")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label23, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label23.Location = New System.Drawing.Point(444, 192)
        Me.Label23.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label23.Name = "Label23"
        Me.CNetHelpProvider.SetShowHelp(Me.Label23, True)
        Me.Label23.Size = New System.Drawing.Size(84, 25)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Edition:"
        '
        'TextBox2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "2008Prototype_Form_frmActivation.htm#frmActivation_TextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox2.Location = New System.Drawing.Point(532, 186)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(210, 31)
        Me.TextBox2.TabIndex = 21
        Me.TextBox2.TabStop = False
        '
        'info
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.info, "2008Prototype_Form_frmActivation.htm#frmActivation_info")
        Me.CNetHelpProvider.SetHelpNavigator(Me.info, System.Windows.Forms.HelpNavigator.Topic)
        Me.info.Location = New System.Drawing.Point(362, 32)
        Me.info.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.info.Name = "info"
        Me.CNetHelpProvider.SetShowHelp(Me.info, True)
        Me.info.Size = New System.Drawing.Size(370, 96)
        Me.info.TabIndex = 20
        Me.info.Text = "Fill in your name and Serial Number, then press 'Activate' to unlock BRIDEVIK."
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmActivation.htm#frmActivation_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(44, 86)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(272, 29)
        Me.RadioButton2.TabIndex = 19
        Me.RadioButton2.Text = "Call LorlaRex Software"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'NUM2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NUM2, "2008Prototype_Form_frmActivation.htm#frmActivation_NUM2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NUM2, System.Windows.Forms.HelpNavigator.Topic)
        Me.NUM2.Location = New System.Drawing.Point(302, 238)
        Me.NUM2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NUM2.MaxLength = 4
        Me.NUM2.Name = "NUM2"
        Me.CNetHelpProvider.SetShowHelp(Me.NUM2, True)
        Me.NUM2.Size = New System.Drawing.Size(76, 31)
        Me.NUM2.TabIndex = 23
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmActivation.htm#frmActivation_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(44, 38)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(284, 29)
        Me.RadioButton1.TabIndex = 18
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Register over the Internet"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'NUM3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NUM3, "2008Prototype_Form_frmActivation.htm#frmActivation_NUM3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NUM3, System.Windows.Forms.HelpNavigator.Topic)
        Me.NUM3.Location = New System.Drawing.Point(404, 238)
        Me.NUM3.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NUM3.MaxLength = 4
        Me.NUM3.Name = "NUM3"
        Me.CNetHelpProvider.SetShowHelp(Me.NUM3, True)
        Me.NUM3.Size = New System.Drawing.Size(76, 31)
        Me.NUM3.TabIndex = 24
        '
        'NUM4
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NUM4, "2008Prototype_Form_frmActivation.htm#frmActivation_NUM4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NUM4, System.Windows.Forms.HelpNavigator.Topic)
        Me.NUM4.Location = New System.Drawing.Point(508, 238)
        Me.NUM4.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NUM4.MaxLength = 4
        Me.NUM4.Name = "NUM4"
        Me.CNetHelpProvider.SetShowHelp(Me.NUM4, True)
        Me.NUM4.Size = New System.Drawing.Size(76, 31)
        Me.NUM4.TabIndex = 25
        '
        'NUM1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.NUM1, "2008Prototype_Form_frmActivation.htm#frmActivation_NUM1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NUM1, System.Windows.Forms.HelpNavigator.Topic)
        Me.NUM1.Location = New System.Drawing.Point(198, 238)
        Me.NUM1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NUM1.MaxLength = 4
        Me.NUM1.Name = "NUM1"
        Me.CNetHelpProvider.SetShowHelp(Me.NUM1, True)
        Me.NUM1.Size = New System.Drawing.Size(76, 31)
        Me.NUM1.TabIndex = 22
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label18, "2008Prototype_Form_frmActivation.htm#frmActivation_Label18")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label18, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label18.Location = New System.Drawing.Point(478, 228)
        Me.Label18.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label18.Name = "Label18"
        Me.CNetHelpProvider.SetShowHelp(Me.Label18, True)
        Me.Label18.Size = New System.Drawing.Size(35, 48)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "-"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label17, "2008Prototype_Form_frmActivation.htm#frmActivation_Label17")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(374, 228)
        Me.Label17.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label17.Name = "Label17"
        Me.CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(35, 48)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "-"
        '
        'txtName
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtName, "2008Prototype_Form_frmActivation.htm#frmActivation_txtName")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtName, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtName.Location = New System.Drawing.Point(198, 132)
        Me.txtName.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.txtName.Name = "txtName"
        Me.CNetHelpProvider.SetShowHelp(Me.txtName, True)
        Me.txtName.Size = New System.Drawing.Size(544, 31)
        Me.txtName.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label15, "2008Prototype_Form_frmActivation.htm#frmActivation_Label15")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label15, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label15.Location = New System.Drawing.Point(46, 138)
        Me.Label15.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label15.Name = "Label15"
        Me.CNetHelpProvider.SetShowHelp(Me.Label15, True)
        Me.Label15.Size = New System.Drawing.Size(146, 25)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Registered to:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "2008Prototype_Form_frmActivation.htm#frmActivation_Label14")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(24, 244)
        Me.Label14.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(169, 25)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Activation Code:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "2008Prototype_Form_frmActivation.htm#frmActivation_Label13")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(40, 192)
        Me.Label13.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(154, 25)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Serial Number:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "2008Prototype_Form_frmActivation.htm#frmActivation_Label16")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(272, 228)
        Me.Label16.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(35, 48)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "-"
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmActivation.htm#frmActivation_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(418, 596)
        Me.Button3.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(200, 48)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "&Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnActivate
        '
        Me.btnActivate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActivate.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnActivate, "2008Prototype_Form_frmActivation.htm#frmActivation_btnActivate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnActivate, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnActivate.Location = New System.Drawing.Point(202, 596)
        Me.btnActivate.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.btnActivate.Name = "btnActivate"
        Me.CNetHelpProvider.SetShowHelp(Me.btnActivate, True)
        Me.btnActivate.Size = New System.Drawing.Size(200, 48)
        Me.btnActivate.TabIndex = 31
        Me.btnActivate.Text = "&Activate"
        Me.btnActivate.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(828, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnActivate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmActivation.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "frmActivation"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Activate BRIDEVIK"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents wo As System.Windows.Forms.TextBox
    Friend WithEvents lb As System.Windows.Forms.TextBox
    Friend WithEvents tr As System.Windows.Forms.TextBox
    Friend WithEvents micr As System.Windows.Forms.TextBox
    Friend WithEvents cr As System.Windows.Forms.TextBox
    Friend WithEvents AP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents NUM2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents NUM3 As System.Windows.Forms.TextBox
    Friend WithEvents NUM4 As System.Windows.Forms.TextBox
    Friend WithEvents NUM1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
