<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmail))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.txtCC = New System.Windows.Forms.TextBox()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.txtBCC = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtContent = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OwnerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet()
        Me.TenantAlternatesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TenantAlternatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView()
        Me.Vendor_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cell_nbr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lstBCC = New System.Windows.Forms.ListBox()
        Me.LstCC = New System.Windows.Forms.ListBox()
        Me.lstTO = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter()
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter()
        Me.TenantAlternatesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantAlternatesTableAdapter()
        Me.OwnerTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OwnerTableAdapter()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.OwnerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantAlternatesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantAlternatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmEmail.htm#frmEmail_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Send"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Cancel"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Attach"
        Me.ToolStripButton3.ToolTipText = "Attach a file"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.CheckOnClick = True
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Urgent"
        '
        'txtTo
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtTo, "2008Prototype_Form_frmEmail.htm#frmEmail_txtTo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtTo, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTo.Location = New System.Drawing.Point(118, 12)
        Me.txtTo.Name = "txtTo"
        Me.CNetHelpProvider.SetShowHelp(Me.txtTo, True)
        Me.txtTo.Size = New System.Drawing.Size(662, 20)
        Me.txtTo.TabIndex = 1
        '
        'txtCC
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtCC, "2008Prototype_Form_frmEmail.htm#frmEmail_txtCC")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtCC, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCC.Location = New System.Drawing.Point(118, 36)
        Me.txtCC.Name = "txtCC"
        Me.CNetHelpProvider.SetShowHelp(Me.txtCC, True)
        Me.txtCC.Size = New System.Drawing.Size(662, 20)
        Me.txtCC.TabIndex = 2
        '
        'txtSubject
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtSubject, "2008Prototype_Form_frmEmail.htm#frmEmail_txtSubject")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtSubject, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSubject.Location = New System.Drawing.Point(118, 84)
        Me.txtSubject.Name = "txtSubject"
        Me.CNetHelpProvider.SetShowHelp(Me.txtSubject, True)
        Me.txtSubject.Size = New System.Drawing.Size(662, 20)
        Me.txtSubject.TabIndex = 3
        '
        'txtBCC
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtBCC, "2008Prototype_Form_frmEmail.htm#frmEmail_txtBCC")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtBCC, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtBCC.Location = New System.Drawing.Point(118, 60)
        Me.txtBCC.Name = "txtBCC"
        Me.CNetHelpProvider.SetShowHelp(Me.txtBCC, True)
        Me.txtBCC.Size = New System.Drawing.Size(662, 20)
        Me.txtBCC.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmEmail.htm#frmEmail_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(12, 8)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "To&..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmEmail.htm#frmEmail_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(12, 33)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "&CC..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmEmail.htm#frmEmail_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(12, 58)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "&BCC..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "2008Prototype_Form_frmEmail.htm#frmEmail_Button4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(12, 82)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Sub&ject..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtContent
        '
        Me.txtContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtContent, "2008Prototype_Form_frmEmail.htm#frmEmail_txtContent")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtContent, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtContent.Location = New System.Drawing.Point(0, 0)
        Me.txtContent.Multiline = True
        Me.txtContent.Name = "txtContent"
        Me.CNetHelpProvider.SetShowHelp(Me.txtContent, True)
        Me.txtContent.Size = New System.Drawing.Size(792, 322)
        Me.txtContent.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.OwnerDataGridView)
        Me.Panel1.Controls.Add(Me.TenantAlternatesDataGridView)
        Me.Panel1.Controls.Add(Me.TenantDataGridView)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.VendorDataGridView)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.txtaddress)
        Me.Panel1.Controls.Add(Me.lstBCC)
        Me.Panel1.Controls.Add(Me.LstCC)
        Me.Panel1.Controls.Add(Me.lstTO)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.Panel1, "2008Prototype_Form_frmEmail.htm#frmEmail_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(5149, 62)
        Me.Panel1.Name = "Panel1"
        Me.CNetHelpProvider.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(543, 315)
        Me.Panel1.TabIndex = 11
        '
        'OwnerDataGridView
        '
        Me.OwnerDataGridView.AllowUserToAddRows = False
        Me.OwnerDataGridView.AllowUserToDeleteRows = False
        Me.OwnerDataGridView.AllowUserToResizeRows = False
        Me.OwnerDataGridView.AutoGenerateColumns = False
        Me.OwnerDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.OwnerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn20})
        Me.OwnerDataGridView.DataSource = Me.OwnerBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.OwnerDataGridView, "2008Prototype_Form_frmEmail.htm#frmEmail_OwnerDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.OwnerDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.OwnerDataGridView.Location = New System.Drawing.Point(9, 100)
        Me.OwnerDataGridView.Name = "OwnerDataGridView"
        Me.OwnerDataGridView.RowHeadersVisible = False
        Me.OwnerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.OwnerDataGridView, True)
        Me.OwnerDataGridView.Size = New System.Drawing.Size(265, 200)
        Me.OwnerDataGridView.TabIndex = 13
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 57
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Phone_Nbr"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 63
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Cell_nbr"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Cell"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 49
        '
        'OwnerBindingSource
        '
        Me.OwnerBindingSource.DataMember = "Owner"
        Me.OwnerBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TenantAlternatesDataGridView
        '
        Me.TenantAlternatesDataGridView.AllowUserToAddRows = False
        Me.TenantAlternatesDataGridView.AllowUserToDeleteRows = False
        Me.TenantAlternatesDataGridView.AllowUserToResizeRows = False
        Me.TenantAlternatesDataGridView.AutoGenerateColumns = False
        Me.TenantAlternatesDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TenantAlternatesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.TenantAlternatesDataGridView.DataSource = Me.TenantAlternatesBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.TenantAlternatesDataGridView, "2008Prototype_Form_frmEmail.htm#frmEmail_TenantAlternatesDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TenantAlternatesDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TenantAlternatesDataGridView.Location = New System.Drawing.Point(11, 185)
        Me.TenantAlternatesDataGridView.Name = "TenantAlternatesDataGridView"
        Me.TenantAlternatesDataGridView.ReadOnly = True
        Me.TenantAlternatesDataGridView.RowHeadersVisible = False
        Me.TenantAlternatesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TenantAlternatesDataGridView, True)
        Me.TenantAlternatesDataGridView.Size = New System.Drawing.Size(263, 125)
        Me.TenantAlternatesDataGridView.TabIndex = 12
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 57
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Phone_Nbr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Phone "
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 66
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Cell_Nbr"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Cell "
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 49
        '
        'TenantAlternatesBindingSource
        '
        Me.TenantAlternatesBindingSource.DataMember = "TenantAlternates"
        Me.TenantAlternatesBindingSource.DataSource = Me._2008dataDataSet
        '
        'TenantDataGridView
        '
        Me.TenantDataGridView.AllowUserToAddRows = False
        Me.TenantDataGridView.AllowUserToDeleteRows = False
        Me.TenantDataGridView.AllowUserToResizeRows = False
        Me.TenantDataGridView.AutoGenerateColumns = False
        Me.TenantDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TenantDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.TenantDataGridView.DataSource = Me.TenantBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.TenantDataGridView, "2008Prototype_Form_frmEmail.htm#frmEmail_TenantDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TenantDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.TenantDataGridView.Location = New System.Drawing.Point(9, 161)
        Me.TenantDataGridView.Name = "TenantDataGridView"
        Me.TenantDataGridView.ReadOnly = True
        Me.TenantDataGridView.RowHeadersVisible = False
        Me.TenantDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.TenantDataGridView, True)
        Me.TenantDataGridView.Size = New System.Drawing.Size(265, 127)
        Me.TenantDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DisplayName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 57
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Phone_Nbr"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 63
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Cell_Nbr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cell"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 49
        '
        'TenantBindingSource
        '
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboBox1, "2008Prototype_Form_frmEmail.htm#frmEmail_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboBox1.Items.AddRange(New Object() {"Vendors", "Tenant/Members", "Tenant/Member Alternatives", "Owners", ""})
        Me.ComboBox1.Location = New System.Drawing.Point(9, 71)
        Me.ComboBox1.Name = "ComboBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(265, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.AllowUserToAddRows = False
        Me.VendorDataGridView.AllowUserToDeleteRows = False
        Me.VendorDataGridView.AllowUserToResizeRows = False
        Me.VendorDataGridView.AutoGenerateColumns = False
        Me.VendorDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VendorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Vendor_Name, Me.EmailDataGridViewTextBoxColumn, Me.Phone_Nbr, Me.Cell_nbr})
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.VendorDataGridView, "2008Prototype_Form_frmEmail.htm#frmEmail_VendorDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.VendorDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.VendorDataGridView.Location = New System.Drawing.Point(17, 155)
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.ReadOnly = True
        Me.VendorDataGridView.RowHeadersVisible = False
        Me.VendorDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.VendorDataGridView, True)
        Me.VendorDataGridView.Size = New System.Drawing.Size(265, 83)
        Me.VendorDataGridView.TabIndex = 10
        '
        'Vendor_Name
        '
        Me.Vendor_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Vendor_Name.DataPropertyName = "Vendor_Name"
        Me.Vendor_Name.HeaderText = "Name"
        Me.Vendor_Name.Name = "Vendor_Name"
        Me.Vendor_Name.ReadOnly = True
        Me.Vendor_Name.Width = 60
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.ReadOnly = True
        Me.EmailDataGridViewTextBoxColumn.Width = 57
        '
        'Phone_Nbr
        '
        Me.Phone_Nbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Phone_Nbr.DataPropertyName = "Phone_Nbr"
        Me.Phone_Nbr.HeaderText = "Phone"
        Me.Phone_Nbr.Name = "Phone_Nbr"
        Me.Phone_Nbr.ReadOnly = True
        Me.Phone_Nbr.Width = 63
        '
        'Cell_nbr
        '
        Me.Cell_nbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Cell_nbr.DataPropertyName = "Cell_nbr"
        Me.Cell_nbr.HeaderText = "Cell"
        Me.Cell_nbr.Name = "Cell_nbr"
        Me.Cell_nbr.ReadOnly = True
        Me.Cell_nbr.Width = 49
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmEmail.htm#frmEmail_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(6, 23)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(226, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = " Type in an email address or select from the list"
        '
        'Button7
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button7, "2008Prototype_Form_frmEmail.htm#frmEmail_Button7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button7.Location = New System.Drawing.Point(281, 215)
        Me.Button7.Name = "Button7"
        Me.CNetHelpProvider.SetShowHelp(Me.Button7, True)
        Me.Button7.Size = New System.Drawing.Size(49, 23)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "&BCC ->"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button6, "2008Prototype_Form_frmEmail.htm#frmEmail_Button6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button6.Location = New System.Drawing.Point(282, 120)
        Me.Button6.Name = "Button6"
        Me.CNetHelpProvider.SetShowHelp(Me.Button6, True)
        Me.Button6.Size = New System.Drawing.Size(49, 23)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "&CC ->"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmEmail.htm#frmEmail_Button5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(280, 25)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(49, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "&To ->"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'txtaddress
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtaddress, "2008Prototype_Form_frmEmail.htm#frmEmail_txtaddress")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtaddress, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtaddress.Location = New System.Drawing.Point(9, 40)
        Me.txtaddress.Name = "txtaddress"
        Me.CNetHelpProvider.SetShowHelp(Me.txtaddress, True)
        Me.txtaddress.Size = New System.Drawing.Size(265, 20)
        Me.txtaddress.TabIndex = 5
        '
        'lstBCC
        '
        Me.lstBCC.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lstBCC, "2008Prototype_Form_frmEmail.htm#frmEmail_lstBCC")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lstBCC, System.Windows.Forms.HelpNavigator.Topic)
        Me.lstBCC.Location = New System.Drawing.Point(335, 216)
        Me.lstBCC.Name = "lstBCC"
        Me.CNetHelpProvider.SetShowHelp(Me.lstBCC, True)
        Me.lstBCC.Size = New System.Drawing.Size(190, 82)
        Me.lstBCC.TabIndex = 4
        '
        'LstCC
        '
        Me.LstCC.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.LstCC, "2008Prototype_Form_frmEmail.htm#frmEmail_LstCC")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LstCC, System.Windows.Forms.HelpNavigator.Topic)
        Me.LstCC.Location = New System.Drawing.Point(335, 121)
        Me.LstCC.Name = "LstCC"
        Me.CNetHelpProvider.SetShowHelp(Me.LstCC, True)
        Me.LstCC.Size = New System.Drawing.Size(190, 82)
        Me.LstCC.TabIndex = 3
        '
        'lstTO
        '
        Me.lstTO.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lstTO, "2008Prototype_Form_frmEmail.htm#frmEmail_lstTO")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lstTO, System.Windows.Forms.HelpNavigator.Topic)
        Me.lstTO.Location = New System.Drawing.Point(335, 27)
        Me.lstTO.Name = "lstTO"
        Me.CNetHelpProvider.SetShowHelp(Me.lstTO, True)
        Me.lstTO.Size = New System.Drawing.Size(190, 82)
        Me.lstTO.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmEmail.htm#frmEmail_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(541, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Addresses"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'TenantTableAdapter
        '
        Me.TenantTableAdapter.ClearBeforeFill = True
        '
        'TenantAlternatesTableAdapter
        '
        Me.TenantAlternatesTableAdapter.ClearBeforeFill = True
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmEmail.htm#frmEmail_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtContent)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmEmail.htm#frmEmail_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListView1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmEmail.htm#frmEmail_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.SplitContainer1.Panel2Collapsed = True
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 322)
        Me.SplitContainer1.SplitterDistance = 178
        Me.SplitContainer1.TabIndex = 12
        '
        'ListView1
        '
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.ListView1, "2008Prototype_Form_frmEmail.htm#frmEmail_ListView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ListView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.CNetHelpProvider.SetShowHelp(Me.ListView1, True)
        Me.ListView1.Size = New System.Drawing.Size(150, 46)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmEmail.htm#frmEmail_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtBCC)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtTo)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtCC)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtSubject)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmEmail.htm#frmEmail_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmEmail.htm#frmEmail_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(792, 441)
        Me.SplitContainer2.SplitterDistance = 115
        Me.SplitContainer2.TabIndex = 13
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(792, 466)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmEmail.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEmail"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Send Email"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.OwnerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantAlternatesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantAlternatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtCC As System.Windows.Forms.TextBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtBCC As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtContent As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents lstBCC As System.Windows.Forms.ListBox
    Friend WithEvents LstCC As System.Windows.Forms.ListBox
    Friend WithEvents lstTO As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents VendorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents TenantDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Vendor_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone_Nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cell_nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenantAlternatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantAlternatesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantAlternatesTableAdapter
    Friend WithEvents TenantAlternatesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.OwnerTableAdapter
    Friend WithEvents OwnerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
End Class
