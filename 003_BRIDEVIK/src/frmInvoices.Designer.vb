<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoices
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
        Dim Invoice_NbrLabel As System.Windows.Forms.Label
        Dim Vendor_NameLabel As System.Windows.Forms.Label
        Dim Entry_DateLabel As System.Windows.Forms.Label
        Dim MemoLabel As System.Windows.Forms.Label
        Dim Check_AmtLabel As System.Windows.Forms.Label
        Dim Check_NbrLabel As System.Windows.Forms.Label
        Dim Vendor_CityStateLabel As System.Windows.Forms.Label
        Dim Vendor_Addr1Label As System.Windows.Forms.Label
        Dim PaymentDateLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Due_DateLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoices))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView
        Me.InvoicesDataGridView = New System.Windows.Forms.DataGridView
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.lblType = New System.Windows.Forms.Label
        Me.cmStatus = New System.Windows.Forms.ComboBox
        Me.Vendor_CityStateTextBox = New System.Windows.Forms.TextBox
        Me.Due_DateDateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Entry_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Vendor_Addr2TextBox = New System.Windows.Forms.TextBox
        Me.Vendor_Addr1TextBox = New System.Windows.Forms.TextBox
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.PaymentDateTextBox = New System.Windows.Forms.TextBox
        Me.Check_NbrTextBox = New System.Windows.Forms.TextBox
        Me.Check_AmtTextBox = New System.Windows.Forms.TextBox
        Me.Vendor_NameTextBox = New System.Windows.Forms.TextBox
        Me.Invoice_NbrTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnAddItem = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.InvoicesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BtnNew = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnClear = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.btnSaveAndNew = New System.Windows.Forms.ToolStripButton
        Me.btnVendor = New System.Windows.Forms.ToolStripButton
        Me.InvoiceItemsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.InvoicesTableAdapter
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
        Me.InvoiceItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.InvoiceItemsTableAdapter
        Me.VendorYTDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorYTDTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorYTDTableAdapter
        Me.UsrZip1 = New BRIDEVIK.UsrZip
        Me.UsrCheckItems1 = New BRIDEVIK.usrCheckItems
        Me.Vendor_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Due_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Invoice_NbrLabel = New System.Windows.Forms.Label
        Vendor_NameLabel = New System.Windows.Forms.Label
        Entry_DateLabel = New System.Windows.Forms.Label
        MemoLabel = New System.Windows.Forms.Label
        Check_AmtLabel = New System.Windows.Forms.Label
        Check_NbrLabel = New System.Windows.Forms.Label
        Vendor_CityStateLabel = New System.Windows.Forms.Label
        Vendor_Addr1Label = New System.Windows.Forms.Label
        PaymentDateLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Due_DateLabel1 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.InvoicesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoicesBindingNavigator.SuspendLayout()
        CType(Me.InvoiceItemsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorYTDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Invoice_NbrLabel
        '
        Invoice_NbrLabel.AutoSize = True
        Invoice_NbrLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Invoice_NbrLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Invoice_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Invoice_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Invoice_NbrLabel.Location = New System.Drawing.Point(18, 38)
        Invoice_NbrLabel.Name = "Invoice_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Invoice_NbrLabel, True)
        Invoice_NbrLabel.Size = New System.Drawing.Size(65, 13)
        Invoice_NbrLabel.TabIndex = 0
        Invoice_NbrLabel.Text = "Invoice Nbr:"
        '
        'Vendor_NameLabel
        '
        Vendor_NameLabel.AutoSize = True
        Vendor_NameLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Vendor_NameLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_NameLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Vendor_NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        Vendor_NameLabel.Location = New System.Drawing.Point(39, 65)
        Vendor_NameLabel.Name = "Vendor_NameLabel"
        Me.CNetHelpProvider.SetShowHelp(Vendor_NameLabel, True)
        Vendor_NameLabel.Size = New System.Drawing.Size(44, 13)
        Vendor_NameLabel.TabIndex = 0
        Vendor_NameLabel.Text = "Vendor:"
        '
        'Entry_DateLabel
        '
        Entry_DateLabel.AutoSize = True
        Entry_DateLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Entry_DateLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Entry_DateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Entry_DateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Entry_DateLabel.Location = New System.Drawing.Point(208, 161)
        Entry_DateLabel.Name = "Entry_DateLabel"
        Me.CNetHelpProvider.SetShowHelp(Entry_DateLabel, True)
        Entry_DateLabel.Size = New System.Drawing.Size(60, 13)
        Entry_DateLabel.TabIndex = 0
        Entry_DateLabel.Text = "Entry Date:"
        '
        'MemoLabel
        '
        MemoLabel.AutoSize = True
        MemoLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(MemoLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_MemoLabel")
        Me.CNetHelpProvider.SetHelpNavigator(MemoLabel, System.Windows.Forms.HelpNavigator.Topic)
        MemoLabel.Location = New System.Drawing.Point(44, 188)
        MemoLabel.Name = "MemoLabel"
        Me.CNetHelpProvider.SetShowHelp(MemoLabel, True)
        MemoLabel.Size = New System.Drawing.Size(39, 13)
        MemoLabel.TabIndex = 0
        MemoLabel.Text = "Memo:"
        '
        'Check_AmtLabel
        '
        Check_AmtLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Check_AmtLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Check_AmtLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Check_AmtLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_AmtLabel.Location = New System.Drawing.Point(39, 79)
        Check_AmtLabel.Name = "Check_AmtLabel"
        Me.CNetHelpProvider.SetShowHelp(Check_AmtLabel, True)
        Check_AmtLabel.Size = New System.Drawing.Size(58, 13)
        Check_AmtLabel.TabIndex = 0
        Check_AmtLabel.Text = "Total Paid:"
        '
        'Check_NbrLabel
        '
        Check_NbrLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Check_NbrLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Check_NbrLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Check_NbrLabel, System.Windows.Forms.HelpNavigator.Topic)
        Check_NbrLabel.Location = New System.Drawing.Point(13, 27)
        Check_NbrLabel.Name = "Check_NbrLabel"
        Me.CNetHelpProvider.SetShowHelp(Check_NbrLabel, True)
        Check_NbrLabel.Size = New System.Drawing.Size(84, 13)
        Check_NbrLabel.TabIndex = 2
        Check_NbrLabel.Text = "Last Check Nbr:"
        '
        'Vendor_CityStateLabel
        '
        Vendor_CityStateLabel.AutoSize = True
        Vendor_CityStateLabel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Vendor_CityStateLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_CityStateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(Vendor_CityStateLabel, System.Windows.Forms.HelpNavigator.Topic)
        Vendor_CityStateLabel.Location = New System.Drawing.Point(26, 131)
        Vendor_CityStateLabel.Name = "Vendor_CityStateLabel"
        Me.CNetHelpProvider.SetShowHelp(Vendor_CityStateLabel, True)
        Vendor_CityStateLabel.Size = New System.Drawing.Size(57, 13)
        Vendor_CityStateLabel.TabIndex = 0
        Vendor_CityStateLabel.Text = "City/State:"
        '
        'Vendor_Addr1Label
        '
        Vendor_Addr1Label.AutoSize = True
        Vendor_Addr1Label.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Vendor_Addr1Label, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_Addr1Label")
        Me.CNetHelpProvider.SetHelpNavigator(Vendor_Addr1Label, System.Windows.Forms.HelpNavigator.Topic)
        Vendor_Addr1Label.Location = New System.Drawing.Point(35, 88)
        Vendor_Addr1Label.Name = "Vendor_Addr1Label"
        Me.CNetHelpProvider.SetShowHelp(Vendor_Addr1Label, True)
        Vendor_Addr1Label.Size = New System.Drawing.Size(48, 13)
        Vendor_Addr1Label.TabIndex = 0
        Vendor_Addr1Label.Text = "Address:"
        '
        'PaymentDateLabel
        '
        PaymentDateLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(PaymentDateLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_PaymentDateLabel")
        Me.CNetHelpProvider.SetHelpNavigator(PaymentDateLabel, System.Windows.Forms.HelpNavigator.Topic)
        PaymentDateLabel.Location = New System.Drawing.Point(-3, 53)
        PaymentDateLabel.Name = "PaymentDateLabel"
        Me.CNetHelpProvider.SetShowHelp(PaymentDateLabel, True)
        PaymentDateLabel.Size = New System.Drawing.Size(100, 13)
        PaymentDateLabel.TabIndex = 4
        PaymentDateLabel.Text = "Last Payment Date:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(NotesLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_NotesLabel")
        Me.CNetHelpProvider.SetHelpNavigator(NotesLabel, System.Windows.Forms.HelpNavigator.Topic)
        NotesLabel.Location = New System.Drawing.Point(59, 105)
        NotesLabel.Name = "NotesLabel"
        Me.CNetHelpProvider.SetShowHelp(NotesLabel, True)
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 6
        NotesLabel.Text = "Notes:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(StatusLabel, "2008Prototype_Form_frmInvoices.htm#frmInvoices_StatusLabel")
        Me.CNetHelpProvider.SetHelpNavigator(StatusLabel, System.Windows.Forms.HelpNavigator.Topic)
        StatusLabel.Location = New System.Drawing.Point(497, 16)
        StatusLabel.Name = "StatusLabel"
        Me.CNetHelpProvider.SetShowHelp(StatusLabel, True)
        StatusLabel.Size = New System.Drawing.Size(40, 13)
        StatusLabel.TabIndex = 8
        StatusLabel.Text = "Status:"
        '
        'Due_DateLabel1
        '
        Due_DateLabel1.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Due_DateLabel1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Due_DateLabel1")
        Me.CNetHelpProvider.SetHelpNavigator(Due_DateLabel1, System.Windows.Forms.HelpNavigator.Topic)
        Due_DateLabel1.Location = New System.Drawing.Point(208, 39)
        Due_DateLabel1.Name = "Due_DateLabel1"
        Me.CNetHelpProvider.SetShowHelp(Due_DateLabel1, True)
        Due_DateLabel1.Size = New System.Drawing.Size(56, 13)
        Due_DateLabel1.TabIndex = 0
        Due_DateLabel1.Text = "Due Date:"
        AddHandler Due_DateLabel1.Click, AddressOf Me.Due_DateLabel1_Click
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_SplitContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.Controls.Add(Me.VendorDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.InvoicesDataGridView)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel1, True)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer1.Panel2, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer1.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer1, True)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 441)
        Me.SplitContainer1.SplitterDistance = 250
        Me.SplitContainer1.TabIndex = 0
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.AllowUserToAddRows = False
        Me.VendorDataGridView.AllowUserToDeleteRows = False
        Me.VendorDataGridView.AllowUserToResizeRows = False
        Me.VendorDataGridView.AutoGenerateColumns = False
        Me.VendorDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VendorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19})
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.VendorDataGridView, "2008Prototype_Form_frmInvoices.htm#frmInvoices_VendorDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.VendorDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.VendorDataGridView.Location = New System.Drawing.Point(12, 142)
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.ReadOnly = True
        Me.VendorDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.VendorDataGridView, True)
        Me.VendorDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.VendorDataGridView.TabIndex = 1
        '
        'InvoicesDataGridView
        '
        Me.InvoicesDataGridView.AllowUserToAddRows = False
        Me.InvoicesDataGridView.AllowUserToDeleteRows = False
        Me.InvoicesDataGridView.AllowUserToResizeRows = False
        Me.InvoicesDataGridView.AutoGenerateColumns = False
        Me.InvoicesDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InvoicesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Vendor_Name, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Due_Date})
        Me.InvoicesDataGridView.DataSource = Me.InvoicesBindingSource
        Me.CNetHelpProvider.SetHelpKeyword(Me.InvoicesDataGridView, "2008Prototype_Form_frmInvoices.htm#frmInvoices_InvoicesDataGridView")
        Me.CNetHelpProvider.SetHelpNavigator(Me.InvoicesDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.InvoicesDataGridView.Location = New System.Drawing.Point(12, 13)
        Me.InvoicesDataGridView.Name = "InvoicesDataGridView"
        Me.InvoicesDataGridView.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.InvoicesDataGridView, True)
        Me.InvoicesDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.InvoicesDataGridView.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2, "2008Prototype_Form_frmInvoices.htm#frmInvoices_SplitContainer2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2, System.Windows.Forms.HelpNavigator.Topic)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblType)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmStatus)
        Me.SplitContainer2.Panel1.Controls.Add(StatusLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Vendor_CityStateTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UsrZip1)
        Me.SplitContainer2.Panel1.Controls.Add(Due_DateLabel1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Due_DateDateTimePicker1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Entry_DateDateTimePicker)
        Me.SplitContainer2.Panel1.Controls.Add(Entry_DateLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Vendor_CityStateLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Vendor_Addr2TextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Vendor_Addr1Label)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Vendor_Addr1TextBox)
        Me.SplitContainer2.Panel1.Controls.Add(MemoLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MemoTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Vendor_NameLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Vendor_NameTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Invoice_NbrLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Invoice_NbrTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Panel1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel1, True)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UsrCheckItems1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ToolStrip1)
        Me.CNetHelpProvider.SetHelpKeyword(Me.SplitContainer2.Panel2, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Panel2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.SplitContainer2.Panel2, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2.Panel2, True)
        Me.CNetHelpProvider.SetShowHelp(Me.SplitContainer2, True)
        Me.SplitContainer2.Size = New System.Drawing.Size(738, 441)
        Me.SplitContainer2.SplitterDistance = 242
        Me.SplitContainer2.TabIndex = 0
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.Gray
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblType, "2008Prototype_Form_frmReceipts.htm#frmReceipts_lblType")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblType, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblType.Location = New System.Drawing.Point(10, 8)
        Me.lblType.Name = "lblType"
        Me.CNetHelpProvider.SetShowHelp(Me.lblType, True)
        Me.lblType.Size = New System.Drawing.Size(248, 23)
        Me.lblType.TabIndex = 48
        Me.lblType.Text = "Invoice"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmStatus
        '
        Me.cmStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmStatus.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmStatus, "2008Prototype_Form_frmInvoices.htm#frmInvoices_cmStatus")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmStatus, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmStatus.Items.AddRange(New Object() {"Open", "Paid"})
        Me.cmStatus.Location = New System.Drawing.Point(540, 13)
        Me.cmStatus.Name = "cmStatus"
        Me.CNetHelpProvider.SetShowHelp(Me.cmStatus, True)
        Me.cmStatus.Size = New System.Drawing.Size(121, 21)
        Me.cmStatus.TabIndex = 9
        '
        'Vendor_CityStateTextBox
        '
        Me.Vendor_CityStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Vendor_CityState", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_CityStateTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_CityStateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_CityStateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_CityStateTextBox.Location = New System.Drawing.Point(89, 132)
        Me.Vendor_CityStateTextBox.MaxLength = 82
        Me.Vendor_CityStateTextBox.Name = "Vendor_CityStateTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_CityStateTextBox, True)
        Me.Vendor_CityStateTextBox.Size = New System.Drawing.Size(152, 20)
        Me.Vendor_CityStateTextBox.TabIndex = 1
        '
        'Due_DateDateTimePicker1
        '
        Me.Due_DateDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Due_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Due_DateDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Due_DateDateTimePicker1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Due_DateDateTimePicker1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Due_DateDateTimePicker1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Due_DateDateTimePicker1.Location = New System.Drawing.Point(270, 35)
        Me.Due_DateDateTimePicker1.Name = "Due_DateDateTimePicker1"
        Me.CNetHelpProvider.SetShowHelp(Me.Due_DateDateTimePicker1, True)
        Me.Due_DateDateTimePicker1.Size = New System.Drawing.Size(98, 20)
        Me.Due_DateDateTimePicker1.TabIndex = 1
        '
        'Entry_DateDateTimePicker
        '
        Me.Entry_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Entry_Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.Entry_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CNetHelpProvider.SetHelpKeyword(Me.Entry_DateDateTimePicker, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Entry_DateDateTimePicker")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Entry_DateDateTimePicker, System.Windows.Forms.HelpNavigator.Topic)
        Me.Entry_DateDateTimePicker.Location = New System.Drawing.Point(268, 159)
        Me.Entry_DateDateTimePicker.Name = "Entry_DateDateTimePicker"
        Me.CNetHelpProvider.SetShowHelp(Me.Entry_DateDateTimePicker, True)
        Me.Entry_DateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Entry_DateDateTimePicker.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Ttl_Amt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(89, 159)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(26, 159)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Total Due:"
        '
        'Vendor_Addr2TextBox
        '
        Me.Vendor_Addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Vendor_Addr2", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_Addr2TextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_Addr2TextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_Addr2TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_Addr2TextBox.Location = New System.Drawing.Point(89, 108)
        Me.Vendor_Addr2TextBox.MaxLength = 120
        Me.Vendor_Addr2TextBox.Name = "Vendor_Addr2TextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_Addr2TextBox, True)
        Me.Vendor_Addr2TextBox.Size = New System.Drawing.Size(279, 20)
        Me.Vendor_Addr2TextBox.TabIndex = 1
        '
        'Vendor_Addr1TextBox
        '
        Me.Vendor_Addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Vendor_Addr1", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_Addr1TextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_Addr1TextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_Addr1TextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_Addr1TextBox.Location = New System.Drawing.Point(89, 85)
        Me.Vendor_Addr1TextBox.MaxLength = 120
        Me.Vendor_Addr1TextBox.Name = "Vendor_Addr1TextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_Addr1TextBox, True)
        Me.Vendor_Addr1TextBox.Size = New System.Drawing.Size(279, 20)
        Me.Vendor_Addr1TextBox.TabIndex = 1
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Memo", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.MemoTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_MemoTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.MemoTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.MemoTextBox.Location = New System.Drawing.Point(89, 185)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.MemoTextBox, True)
        Me.MemoTextBox.Size = New System.Drawing.Size(279, 20)
        Me.MemoTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(NotesLabel)
        Me.GroupBox1.Controls.Add(Me.NotesTextBox)
        Me.GroupBox1.Controls.Add(PaymentDateLabel)
        Me.GroupBox1.Controls.Add(Me.PaymentDateTextBox)
        Me.GroupBox1.Controls.Add(Check_NbrLabel)
        Me.GroupBox1.Controls.Add(Me.Check_NbrTextBox)
        Me.GroupBox1.Controls.Add(Check_AmtLabel)
        Me.GroupBox1.Controls.Add(Me.Check_AmtTextBox)
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_GroupBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(438, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(288, 142)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment History for this Invoice"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Notes", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.NotesTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_NotesTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.NotesTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.NotesTextBox.Location = New System.Drawing.Point(102, 102)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.NotesTextBox, True)
        Me.NotesTextBox.Size = New System.Drawing.Size(158, 20)
        Me.NotesTextBox.TabIndex = 7
        '
        'PaymentDateTextBox
        '
        Me.PaymentDateTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PaymentDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "PaymentDate", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.PaymentDateTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_PaymentDateTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.PaymentDateTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.PaymentDateTextBox.Location = New System.Drawing.Point(102, 50)
        Me.PaymentDateTextBox.Name = "PaymentDateTextBox"
        Me.PaymentDateTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.PaymentDateTextBox, True)
        Me.PaymentDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PaymentDateTextBox.TabIndex = 5
        '
        'Check_NbrTextBox
        '
        Me.Check_NbrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Check_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_NbrTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Check_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_NbrTextBox.Location = New System.Drawing.Point(102, 24)
        Me.Check_NbrTextBox.Name = "Check_NbrTextBox"
        Me.Check_NbrTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Check_NbrTextBox, True)
        Me.Check_NbrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_NbrTextBox.TabIndex = 3
        '
        'Check_AmtTextBox
        '
        Me.Check_AmtTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Check_AmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Check_Amt", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Check_AmtTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Check_AmtTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Check_AmtTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Check_AmtTextBox.Location = New System.Drawing.Point(102, 76)
        Me.Check_AmtTextBox.Name = "Check_AmtTextBox"
        Me.Check_AmtTextBox.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.Check_AmtTextBox, True)
        Me.Check_AmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Check_AmtTextBox.TabIndex = 1
        '
        'Vendor_NameTextBox
        '
        Me.Vendor_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Vendor_Name", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Vendor_NameTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Vendor_NameTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Vendor_NameTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Vendor_NameTextBox.Location = New System.Drawing.Point(89, 62)
        Me.Vendor_NameTextBox.MaxLength = 60
        Me.Vendor_NameTextBox.Name = "Vendor_NameTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Vendor_NameTextBox, True)
        Me.Vendor_NameTextBox.Size = New System.Drawing.Size(279, 20)
        Me.Vendor_NameTextBox.TabIndex = 1
        '
        'Invoice_NbrTextBox
        '
        Me.Invoice_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Invoice_Nbr", True))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Invoice_NbrTextBox, "2008Prototype_Form_frmInvoices.htm#frmInvoices_Invoice_NbrTextBox")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Invoice_NbrTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Invoice_NbrTextBox.Location = New System.Drawing.Point(89, 35)
        Me.Invoice_NbrTextBox.MaxLength = 20
        Me.Invoice_NbrTextBox.Name = "Invoice_NbrTextBox"
        Me.CNetHelpProvider.SetShowHelp(Me.Invoice_NbrTextBox, True)
        Me.Invoice_NbrTextBox.Size = New System.Drawing.Size(88, 20)
        Me.Invoice_NbrTextBox.TabIndex = 1
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.AutoScroll = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ShapeContainer1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_ShapeContainer1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ShapeContainer1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape2})
        Me.CNetHelpProvider.SetShowHelp(Me.ShapeContainer1, True)
        Me.ShapeContainer1.Size = New System.Drawing.Size(738, 242)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(4, 8)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(399, 214)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Silver
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape2.Location = New System.Drawing.Point(14, 16)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(395, 210)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.ToolStrip1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_ToolStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ToolStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddItem, Me.btnDeleteItem, Me.ToolStripLabel2, Me.ToolStripComboBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.ToolStrip1, True)
        Me.ToolStrip1.Size = New System.Drawing.Size(738, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnAddItem
        '
        Me.btnAddItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAddItem.Image = CType(resources.GetObject("btnAddItem.Image"), System.Drawing.Image)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.RightToLeftAutoMirrorImage = True
        Me.btnAddItem.Size = New System.Drawing.Size(23, 22)
        Me.btnAddItem.Tag = "Add New"
        Me.btnAddItem.Text = "New"
        Me.btnAddItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteItem.Image = CType(resources.GetObject("btnDeleteItem.Image"), System.Drawing.Image)
        Me.btnDeleteItem.Name = "btnDeleteItem"
        Me.btnDeleteItem.RightToLeftAutoMirrorImage = True
        Me.btnDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.btnDeleteItem.Text = "Delete"
        Me.btnDeleteItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripLabel2.Text = "Terms:"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"1% Net 30", "2% Net 30", "Due on Receipt", "Net 15", "Net 30", "Net 60", "Other"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(150, 25)
        '
        'InvoicesBindingNavigator
        '
        Me.InvoicesBindingNavigator.AddNewItem = Nothing
        Me.InvoicesBindingNavigator.BindingSource = Me.InvoicesBindingSource
        Me.InvoicesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.InvoicesBindingNavigator.DeleteItem = Nothing
        Me.InvoicesBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.InvoicesBindingNavigator, "2008Prototype_Form_frmInvoices.htm#frmInvoices_InvoicesBindingNavigator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.InvoicesBindingNavigator, System.Windows.Forms.HelpNavigator.Topic)
        Me.InvoicesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripLabel1, Me.ToolStripDropDownButton1, Me.ToolStripSeparator1, Me.BtnNew, Me.btnClear, Me.BtnDelete, Me.btnSave, Me.btnSaveAndNew, Me.btnVendor})
        Me.InvoicesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InvoicesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.InvoicesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.InvoicesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.InvoicesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.InvoicesBindingNavigator.Name = "InvoicesBindingNavigator"
        Me.InvoicesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CNetHelpProvider.SetShowHelp(Me.InvoicesBindingNavigator, True)
        Me.InvoicesBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.InvoicesBindingNavigator.TabIndex = 1
        Me.InvoicesBindingNavigator.Text = "BindingNavigator1"
        '
        'BtnNew
        '
        Me.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.RightToLeftAutoMirrorImage = True
        Me.BtnNew.Size = New System.Drawing.Size(23, 22)
        Me.BtnNew.Text = "New"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = CType(resources.GetObject("BtnDelete.Image"), System.Drawing.Image)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.RightToLeftAutoMirrorImage = True
        Me.BtnDelete.Size = New System.Drawing.Size(23, 22)
        Me.BtnDelete.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "Show:"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripDropDownButton1.Items.AddRange(New Object() {"Open", "Paid"})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripDropDownButton1.Sorted = True
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnClear
        '
        Me.btnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClear.Image = CType(resources.GetObject("btnClear.Image"), System.Drawing.Image)
        Me.btnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(23, 22)
        Me.btnClear.Text = "Cancel"
        Me.btnClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClear.ToolTipText = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Text = "Save"
        '
        'btnSaveAndNew
        '
        Me.btnSaveAndNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSaveAndNew.Image = CType(resources.GetObject("btnSaveAndNew.Image"), System.Drawing.Image)
        Me.btnSaveAndNew.Name = "btnSaveAndNew"
        Me.btnSaveAndNew.Size = New System.Drawing.Size(23, 22)
        Me.btnSaveAndNew.Tag = ""
        Me.btnSaveAndNew.Text = "Save  && New"
        Me.btnSaveAndNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveAndNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSaveAndNew.ToolTipText = "Save and New"
        '
        'btnVendor
        '
        Me.btnVendor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnVendor.Image = CType(resources.GetObject("btnVendor.Image"), System.Drawing.Image)
        Me.btnVendor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(23, 22)
        Me.btnVendor.Text = "Vendor"
        Me.btnVendor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'InvoiceItemsBindingSource1
        '
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Vendor_Name"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Vendor "
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me._2008dataDataSet
        '
        'InvoiceItemsBindingSource
        '
        Me.InvoiceItemsBindingSource.DataMember = "InvoiceItems"
        Me.InvoiceItemsBindingSource.DataSource = Me._2008dataDataSet
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'InvoiceItemsTableAdapter
        '
        Me.InvoiceItemsTableAdapter.ClearBeforeFill = True
        '
        'VendorYTDBindingSource
        '
        Me.VendorYTDBindingSource.DataMember = "VendorYTD"
        Me.VendorYTDBindingSource.DataSource = Me._2008dataDataSet
        '
        'VendorYTDTableAdapter
        '
        Me.VendorYTDTableAdapter.ClearBeforeFill = True
        '
        'UsrZip1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrZip1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_UsrZip")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrZip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrZip1.Location = New System.Drawing.Point(233, 132)
        Me.UsrZip1.Name = "UsrZip1"
        Me.CNetHelpProvider.SetShowHelp(Me.UsrZip1, True)
        Me.UsrZip1.Size = New System.Drawing.Size(135, 20)
        Me.UsrZip1.TabIndex = 5
        Me.UsrZip1.Zip = "     -"
        '
        'UsrCheckItems1
        '
        Me.UsrCheckItems1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UsrCheckItems1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UsrCheckItems1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UsrCheckItems1.Enable = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.UsrCheckItems1, "2008Prototype_Form_frmInvoices.htm#frmInvoices_usrCheckItems")
        Me.CNetHelpProvider.SetHelpNavigator(Me.UsrCheckItems1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UsrCheckItems1.Location = New System.Drawing.Point(0, 25)
        Me.UsrCheckItems1.Name = "UsrCheckItems1"
        Me.UsrCheckItems1.SelectedIndex = 0
        Me.CNetHelpProvider.SetShowHelp(Me.UsrCheckItems1, True)
        Me.UsrCheckItems1.Size = New System.Drawing.Size(738, 170)
        Me.UsrCheckItems1.TabIndex = 0
        '
        'Vendor_Name
        '
        Me.Vendor_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Vendor_Name.DataPropertyName = "Vendor_Name"
        Me.Vendor_Name.HeaderText = "Vendor "
        Me.Vendor_Name.Name = "Vendor_Name"
        Me.Vendor_Name.Width = 69
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Invoice_Nbr"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Invoice "
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ttl_Amt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = "$0.00"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ttl  Amt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 68
        '
        'Due_Date
        '
        Me.Due_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Due_Date.DataPropertyName = "Due_Date"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Due_Date.DefaultCellStyle = DataGridViewCellStyle3
        Me.Due_Date.HeaderText = "Due Date"
        Me.Due_Date.Name = "Due_Date"
        Me.Due_Date.Width = 78
        '
        'frmInvoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(992, 466)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.InvoicesBindingNavigator)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmInvoices.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInvoices"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Invoices"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.InvoicesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoicesBindingNavigator.ResumeLayout(False)
        Me.InvoicesBindingNavigator.PerformLayout()
        CType(Me.InvoiceItemsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorYTDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents InvoicesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvoicesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents VendorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents InvoiceItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceItemsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.InvoiceItemsTableAdapter
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Vendor_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invoice_NbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Entry_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_NbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Check_AmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vendor_Addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vendor_Addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceItemsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cmStatus As System.Windows.Forms.ComboBox
    Friend WithEvents UsrCheckItems1 As BRIDEVIK.usrCheckItems
    Friend WithEvents Due_DateDateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents UsrZip1 As BRIDEVIK.UsrZip
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveAndNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnVendor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents VendorYTDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorYTDTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.VendorYTDTableAdapter
    Friend WithEvents Vendor_CityStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vendor_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Due_Date As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
