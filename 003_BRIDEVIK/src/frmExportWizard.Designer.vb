<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportWizard))
        Me.WizardTemplate1 = New GNWizardFrameWork.WizardTemplate
        Me.WizardPage4 = New GNWizardFrameWork.WizardPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.WizardPage1 = New GNWizardFrameWork.WizardPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.WizardPage2 = New GNWizardFrameWork.WizardPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.WizardPage3 = New GNWizardFrameWork.WizardPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.WizardTemplate1.SuspendLayout()
        Me.WizardPage4.SuspendLayout()
        Me.WizardPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.WizardPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.WizardPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'WizardTemplate1
        '
        Me.WizardTemplate1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.WizardTemplate1.BannerImage = CType(resources.GetObject("WizardTemplate1.BannerImage"), System.Drawing.Image)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage4)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage1)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage2)
        Me.WizardTemplate1.Controls.Add(Me.WizardPage3)
        Me.WizardTemplate1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardTemplate1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_WizardTemplate")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardTemplate1, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardTemplate1.Location = New System.Drawing.Point(0, 0)
        Me.WizardTemplate1.Name = "WizardTemplate1"
        Me.WizardTemplate1.Pages.Add(Me.WizardPage4)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage1)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage2)
        Me.WizardTemplate1.Pages.Add(Me.WizardPage3)
        Me.CNetHelpProvider.SetShowHelp(Me.WizardTemplate1, True)
        Me.WizardTemplate1.Size = New System.Drawing.Size(592, 366)
        Me.WizardTemplate1.StartItemIndex = 0
        Me.WizardTemplate1.TabIndex = 0
        '
        'WizardPage4
        '
        Me.WizardPage4.BackgroundImage = CType(resources.GetObject("WizardPage4.BackgroundImage"), System.Drawing.Image)
        Me.WizardPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage4.Controls.Add(Me.Label11)
        Me.WizardPage4.Controls.Add(Me.Label10)
        Me.WizardPage4.Controls.Add(Me.RadioButton5)
        Me.WizardPage4.Controls.Add(Me.RadioButton4)
        Me.WizardPage4.HasCancelButton = True
        Me.WizardPage4.HasFinishButton = False
        Me.WizardPage4.HasNextButton = True
        Me.WizardPage4.HasPreviousButton = False
        Me.WizardPage4.HeaderCaption = "What do you want to export?"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage4, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_WizardPage4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage4, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage4.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage4.Name = "WizardPage4"
        Me.WizardPage4.PageStyle = GNWizardFrameWork.PageStyle.Interior
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage4, True)
        Me.WizardPage4.Size = New System.Drawing.Size(592, 270)
        Me.WizardPage4.SubHeaderCaption = "Select from the choices below, then click 'Next'"
        Me.WizardPage4.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(203, 98)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(150, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Properties, Units, and Tenants"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(203, 48)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(214, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Receipts, disbursements and other activities"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton5, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_RadioButton5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton5, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton5.Location = New System.Drawing.Point(188, 82)
        Me.RadioButton5.Name = "RadioButton5"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton5, True)
        Me.RadioButton5.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "BRIDEVIK Static Data"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton4, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_RadioButton4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton4, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton4.Location = New System.Drawing.Point(188, 29)
        Me.RadioButton4.Name = "RadioButton4"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton4, True)
        Me.RadioButton4.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "BRIDEVIK Transactions"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'WizardPage1
        '
        Me.WizardPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardPage1.Controls.Add(Me.Label4)
        Me.WizardPage1.Controls.Add(Me.Label3)
        Me.WizardPage1.Controls.Add(Me.Label2)
        Me.WizardPage1.Controls.Add(Me.Label1)
        Me.WizardPage1.Controls.Add(Me.DataGridView1)
        Me.WizardPage1.Controls.Add(Me.ComboBox1)
        Me.WizardPage1.Controls.Add(Me.ListBox2)
        Me.WizardPage1.Controls.Add(Me.ToolStrip1)
        Me.WizardPage1.Controls.Add(Me.ListBox1)
        Me.WizardPage1.HasCancelButton = True
        Me.WizardPage1.HasFinishButton = False
        Me.WizardPage1.HasNextButton = True
        Me.WizardPage1.HasPreviousButton = False
        Me.WizardPage1.HeaderCaption = "What data do you want to export?"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_WizardPage1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage1, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage1.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.PageStyle = GNWizardFrameWork.PageStyle.Interior
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage1, True)
        Me.WizardPage1.Size = New System.Drawing.Size(592, 270)
        Me.WizardPage1.SubHeaderCaption = "Determine the fields you want to export."
        Me.WizardPage1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(411, 41)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Fields to Export"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(159, 41)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Sample Field Values"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(15, 41)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fields in the table"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Select Source Table:"
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CNetHelpProvider.SetHelpKeyword(Me.DataGridView1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_DataGridView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DataGridView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DataGridView1.Location = New System.Drawing.Point(158, 57)
        Me.DataGridView1.Name = "DataGridView1"
        Me.CNetHelpProvider.SetShowHelp(Me.DataGridView1, True)
        Me.DataGridView1.Size = New System.Drawing.Size(213, 200)
        Me.DataGridView1.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Location = New System.Drawing.Point(125, 13)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(246, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ListBox2, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_ListBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ListBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.ListBox2.Location = New System.Drawing.Point(409, 57)
        Me.ListBox2.Name = "ListBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.ListBox2, True)
        Me.ListBox2.Size = New System.Drawing.Size(171, 199)
        Me.ListBox2.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(374, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(32, 200)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ListBox1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_ListBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ListBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ListBox1.Location = New System.Drawing.Point(13, 57)
        Me.ListBox1.Name = "ListBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ListBox1, True)
        Me.ListBox1.Size = New System.Drawing.Size(141, 199)
        Me.ListBox1.TabIndex = 0
        '
        'WizardPage2
        '
        Me.WizardPage2.Controls.Add(Me.Panel1)
        Me.WizardPage2.Controls.Add(Me.RadioButton3)
        Me.WizardPage2.Controls.Add(Me.RadioButton2)
        Me.WizardPage2.Controls.Add(Me.RadioButton1)
        Me.WizardPage2.HasCancelButton = True
        Me.WizardPage2.HasFinishButton = False
        Me.WizardPage2.HasNextButton = True
        Me.WizardPage2.HasPreviousButton = True
        Me.WizardPage2.HeaderCaption = "What Format do you want?"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage2, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_WizardPage2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage2, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage2.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage2.Name = "WizardPage2"
        Me.WizardPage2.PageStyle = GNWizardFrameWork.PageStyle.Interior
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage2, True)
        Me.WizardPage2.Size = New System.Drawing.Size(592, 270)
        Me.WizardPage2.SubHeaderCaption = "Panel Item"
        Me.WizardPage2.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(61, 108)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(498, 148)
        Me.Panel1.TabIndex = 5
        '
        'Label7
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(17, 32)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(467, 78)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Sample, Sample, Sample"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(498, 23)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Sample Export"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton3, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_RadioButton3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton3, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton3.Location = New System.Drawing.Point(61, 68)
        Me.RadioButton3.Name = "RadioButton3"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton3, True)
        Me.RadioButton3.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Excel"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton2, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_RadioButton2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton2, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton2.Location = New System.Drawing.Point(61, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(105, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Fixed Width Text"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.RadioButton1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_RadioButton1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.RadioButton1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RadioButton1.Location = New System.Drawing.Point(61, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.CNetHelpProvider.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Comma Delimited  Text"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'WizardPage3
        '
        Me.WizardPage3.Controls.Add(Me.TextBox1)
        Me.WizardPage3.Controls.Add(Me.Label6)
        Me.WizardPage3.Controls.Add(Me.Button3)
        Me.WizardPage3.Controls.Add(Me.TextBox3)
        Me.WizardPage3.Controls.Add(Me.Label5)
        Me.WizardPage3.HasCancelButton = True
        Me.WizardPage3.HasFinishButton = True
        Me.WizardPage3.HasNextButton = False
        Me.WizardPage3.HasPreviousButton = True
        Me.WizardPage3.HeaderCaption = "Where do you want to save it?"
        Me.CNetHelpProvider.SetHelpKeyword(Me.WizardPage3, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_WizardPage3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.WizardPage3, System.Windows.Forms.HelpNavigator.Topic)
        Me.WizardPage3.Location = New System.Drawing.Point(0, 56)
        Me.WizardPage3.Name = "WizardPage3"
        Me.WizardPage3.PageStyle = GNWizardFrameWork.PageStyle.Interior
        Me.CNetHelpProvider.SetShowHelp(Me.WizardPage3, True)
        Me.WizardPage3.Size = New System.Drawing.Size(592, 270)
        Me.WizardPage3.SubHeaderCaption = "Panel Item"
        Me.WizardPage3.TabIndex = 6
        '
        'TextBox1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(151, 34)
        Me.TextBox1.Name = "TextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(135, 20)
        Me.TextBox1.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(33, 37)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Name of File to Export:"
        '
        'Button3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(526, 60)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_TextBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox3.Location = New System.Drawing.Point(151, 60)
        Me.TextBox3.Name = "TextBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(358, 20)
        Me.TextBox3.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmExportWizard.htm#frmExportWizard_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(21, 63)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(126, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Location of File to Import:"
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmExportWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.WizardTemplate1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmExportWizard.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmExportWizard"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export"
        Me.WizardTemplate1.ResumeLayout(False)
        Me.WizardPage4.ResumeLayout(False)
        Me.WizardPage4.PerformLayout()
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.WizardPage2.ResumeLayout(False)
        Me.WizardPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.WizardPage3.ResumeLayout(False)
        Me.WizardPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardTemplate1 As GNWizardFrameWork.WizardTemplate
    Friend WithEvents WizardPage1 As GNWizardFrameWork.WizardPage
    Friend WithEvents WizardPage2 As GNWizardFrameWork.WizardPage
    Friend WithEvents WizardPage3 As GNWizardFrameWork.WizardPage
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents WizardPage4 As GNWizardFrameWork.WizardPage
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
