' The designer body of frmReceipts: it creates, places and binds the controls declared in the other pieces.
Partial Class frmReceipts

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TenantDataGrid = New System.Windows.Forms.DataGridView
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TenantPickerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tenGroupID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TenPropID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TenUnitID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DisplayNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TenProp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblDepNum = New System.Windows.Forms.Label
        Me.txtDepNum = New System.Windows.Forms.TextBox
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Charges = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Received = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmtApplied = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Post_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHGID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.nudTaxes = New System.Windows.Forms.NumericUpDown
        Me.lblPercent = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Other_AmtLabel = New System.Windows.Forms.Label
        Me.lblTaxes = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Other_AmtTextBox = New System.Windows.Forms.TextBox
        Me.txtTaxes = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbOther = New BRIDEVIK.usrAcct
        Me.ckPrintReceipt = New System.Windows.Forms.CheckBox
        Me.pnlSpread = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.btnSpread = New System.Windows.Forms.Button
        Me.LblUnposted = New System.Windows.Forms.Label
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.ReceiptsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Me.ReceiptsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ReceiptsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GrpIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PropIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrpPropTenChkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrpPropDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrpPropTenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MultItem10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckChargeAcctDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrpPropUnitTenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OtherAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtherAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ReceiptsDataGridView = New System.Windows.Forms.DataGridView
        Me.TenantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TenantTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
        Me.UnitNbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CurrentBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView
        Me.ReceiptsDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.cmbPmtType = New System.Windows.Forms.ComboBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.Check_NbrTextBox = New System.Windows.Forms.TextBox
        Me.Check_AmtTextBox = New System.Windows.Forms.TextBox
        Me.Tenant_NameTextBox = New System.Windows.Forms.TextBox
        Me.pnlNSF = New System.Windows.Forms.Panel
        Me.NSF_ChargeTextBox = New System.Windows.Forms.TextBox
        Me.cmbProperty = New System.Windows.Forms.ComboBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.GLAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.btnEdit = New System.Windows.Forms.ToolStripButton
        Me.cmbUnit = New System.Windows.Forms.ComboBox
        Me.pnlShortTerm = New System.Windows.Forms.Panel
        Me.UsrState1 = New BRIDEVIK.usrState
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.MoveInDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.MoveOutDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.txtProperty = New System.Windows.Forms.TextBox
        Me.txtUnitNbr = New System.Windows.Forms.TextBox
        Me.Entry_DateTextBox = New System.Windows.Forms.TextBox
        Me.txtCash = New System.Windows.Forms.TextBox
        Me.txtMoveout = New System.Windows.Forms.TextBox
        Me.txtMovein = New System.Windows.Forms.TextBox
        Me.txtPaymentType = New System.Windows.Forms.TextBox
        Me.btnRev = New System.Windows.Forms.ToolStripButton
        Me.btnNSF = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.lblPmtType = New System.Windows.Forms.Label
        Me.cmbCash = New BRIDEVIK.usrAcct
        Me.lblTtl = New System.Windows.Forms.Label
        Me.ttlDuetxt = New System.Windows.Forms.TextBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.lblInfo = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.PostStatus = New System.Windows.Forms.TextBox
        Me.lblAlert = New System.Windows.Forms.Label
        Me.chkTax = New System.Windows.Forms.CheckBox
        Me.btnSaveAndNew = New System.Windows.Forms.ToolStripButton
        Me.ReceiptItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptItemsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ReceiptItemsTableAdapter
        Me.TChargeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TChargeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.TChargeDataGridView = New System.Windows.Forms.DataGridView
        Me.gbDeposits = New System.Windows.Forms.GroupBox
        Me.UsrAcct3 = New usrAcct
        Me.UsrAcct1 = New usrAcct
        Me.UsrAcct2 = New usrAcct
        Me.Cleaning_DepositTextBox = New System.Windows.Forms.TextBox
        Me.Last_Mo_DepositTextBox = New System.Windows.Forms.TextBox
        Me.Security_DepositTextBox = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.UsrZip1 = New BRIDEVIK.UsrZip
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.CurrentProperty = New System.Windows.Forms.ToolStripButton
        Me.AllProperties = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.UsrAcct4 = New BRIDEVIK.usrAcct
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel2 = New System.Windows.Forms.Button
        Me.btnNo = New System.Windows.Forms.Button
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Label19 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.ckPosting2 = New System.Windows.Forms.CheckBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.label7 = New System.Windows.Forms.Label
        Me.gbOutOfBalance = New System.Windows.Forms.Panel
        Me.lblNot = New System.Windows.Forms.Label
        Me.lblBalance = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Z = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.lblType = New System.Windows.Forms.Label
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.UsrAcct5 = New BRIDEVIK.usrAcct
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.cmbStatus = New System.Windows.Forms.ToolStripComboBox
        Me.lblNSFCaption = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnPrintReceipts = New System.Windows.Forms.ToolStripButton
        Me.Unit_NbrLabel = New System.Windows.Forms.Label
        Me.TVUnitBS = New BindingSource(Me.components)
        Me.TVPropBS = New BindingSource(Me.components)
        Me.CNetHelpProvider = New HelpProvider
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn
        Me.Unit_Nbr = New DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn
        Me.btnTree = New ToolStripButton
        Me.btnTable = New ToolStripButton
        Me.SuspendLayout()
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ReceiptsTableAdapter.ClearBeforeFill = True
        Me.OtherAcctsTableAdapter.ClearBeforeFill = True
        Me.TenantTableAdapter.ClearBeforeFill = True
        Me.VendorTableAdapter.ClearBeforeFill = True
        Me.PropertyTableAdapter.ClearBeforeFill = True
        Me.UnitTableAdapter.ClearBeforeFill = True
        Me.GLAcctsTableAdapter.ClearBeforeFill = True
        Me.ReceiptItemsTableAdapter.ClearBeforeFill = True
        Me.TChargeTableAdapter.ClearBeforeFill = True
        Me.TenantPickerBindingSource.DataMember = "Tenant"
        Me.TenantPickerBindingSource.DataSource = Me._2008dataDataSet
        Me.ReceiptsBindingSource.DataMember = "Receipts"
        Me.ReceiptsBindingSource.DataSource = Me._2008dataDataSet
        Me.OtherAcctsBindingSource.DataMember = "OtherAccts"
        Me.OtherAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.TenantBindingSource.DataMember = "Tenant"
        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me._2008dataDataSet
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        Me.GLAcctsBindingSource.DataMember = "GLAccts"
        Me.GLAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.ReceiptItemsBindingSource.DataMember = "ReceiptItems"
        Me.ReceiptItemsBindingSource.DataSource = Me._2008dataDataSet
        Me.TChargeBindingSource.DataMember = "TCharge"
        Me.TChargeBindingSource.DataSource = Me._2008dataDataSet
        Me.TVUnitBS.DataMember = "Unit"
        Me.TVUnitBS.DataSource = Me._2008dataDataSet
        Me.TVPropBS.DataMember = "Property"
        Me.TVPropBS.DataSource = Me._2008dataDataSet
        '
        'ReceiptsBindingNavigator
        '
        Me.ReceiptsBindingNavigator.Name = "ReceiptsBindingNavigator"
        Me.ReceiptsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSeparator1, Me.ReceiptsBindingNavigatorSaveItem, Me.btnEdit, Me.btnRev, Me.btnNSF, Me.ToolStripButton3, Me.btnSaveAndNew, Me.btnCancel, Me.CurrentProperty, Me.AllProperties, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.txtSearch, Me.ToolStripLabel2, Me.ToolStripTextBox2, Me.ToolStripLabel3, Me.ToolStripComboBox1, Me.ToolStripLabel4, Me.cmbStatus, Me.btnPrintReceipts, Me.btnTree, Me.btnTable})
        Me.ReceiptsBindingNavigator.BindingSource = Me.ReceiptsBindingSource
        Me.ReceiptsBindingNavigator.AddNewItem = Nothing
        Me.ReceiptsBindingNavigator.DeleteItem = Nothing
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.ReceiptsBindingNavigatorSaveItem.Name = "ReceiptsBindingNavigatorSaveItem"
        Me.ReceiptsBindingNavigatorSaveItem.Text = "Save"
        Me.ReceiptsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "Save"
        Me.btnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRev.Name = "btnRev"
        Me.btnRev.Text = "Reverse"
        Me.btnRev.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnNSF.Name = "btnNSF"
        Me.btnNSF.Text = "NSF"
        Me.btnNSF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Deposit Slip"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSaveAndNew.Name = "btnSaveAndNew"
        Me.btnSaveAndNew.Text = "Save && New"
        Me.btnSaveAndNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CurrentProperty.Name = "CurrentProperty"
        Me.CurrentProperty.CheckOnClick = True
        Me.CurrentProperty.Checked = True
        Me.CurrentProperty.Text = "Current Property"
        Me.CurrentProperty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AllProperties.Name = "AllProperties"
        Me.AllProperties.CheckOnClick = True
        Me.AllProperties.Text = "All Properties"
        Me.AllProperties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Find:"
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "Type:"
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "Period:"
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Current Year", "Current Month", "Current Quarter"})
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "Status:"
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 25)
        Me.cmbStatus.Items.AddRange(New Object() {"Posted", "Unposted", "All", "NSF/Reversed"})
        Me.btnPrintReceipts.Name = "btnPrintReceipts"
        Me.btnPrintReceipts.Text = "Print Receipt"
        Me.btnPrintReceipts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnTree.Name = "btnTree"
        Me.btnTree.CheckOnClick = True
        Me.btnTree.Checked = True
        Me.btnTree.Text = "Tree"
        Me.btnTree.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnTable.Name = "btnTable"
        Me.btnTable.CheckOnClick = True
        Me.btnTable.Text = "Table"
        Me.btnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReceiptsBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReceiptsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ReceiptsBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 655)
        Me.SplitContainer1.SplitterDistance = 260
        '
        'TreeView1
        '
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Size = New System.Drawing.Size(260, 655)
        '
        'TenantDataGrid
        '
        Me.TenantDataGrid.Name = "TenantDataGrid"
        Me.TenantDataGrid.Visible = False
        Me.TenantDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TenantDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TenantDataGrid.Size = New System.Drawing.Size(260, 655)
        Me.TenantDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TenID, Me.tenGroupID, Me.TenPropID, Me.TenUnitID, Me.DisplayNameDataGridViewTextBoxColumn, Me.TenProp, Me.DataGridViewTextBoxColumn2, Me.GrpIdDataGridViewTextBoxColumn, Me.PropIdDataGridViewTextBoxColumn, Me.GrpPropTenChkDataGridViewTextBoxColumn, Me.GrpPropDataGridViewTextBoxColumn, Me.GrpPropTenDataGridViewTextBoxColumn, Me.MultItem1DataGridViewTextBoxColumn, Me.MultItem2DataGridViewTextBoxColumn, Me.MultItem3DataGridViewTextBoxColumn, Me.MultItem4DataGridViewTextBoxColumn, Me.MultItem5DataGridViewTextBoxColumn, Me.MultItem6DataGridViewTextBoxColumn, Me.MultItem7DataGridViewTextBoxColumn, Me.MultItem8DataGridViewTextBoxColumn, Me.MultItem9DataGridViewTextBoxColumn, Me.MultItem10DataGridViewTextBoxColumn, Me.CheckChargeAcctDataGridViewTextBoxColumn, Me.GrpPropUnitTenDataGridViewTextBoxColumn})
        Me.TenID.Name = "TenID"
        Me.TenID.HeaderText = "Ten ID"
        Me.tenGroupID.Name = "tenGroupID"
        Me.tenGroupID.HeaderText = "Ten Group ID"
        Me.TenPropID.Name = "TenPropID"
        Me.TenPropID.HeaderText = "Ten Prop ID"
        Me.TenUnitID.Name = "TenUnitID"
        Me.TenUnitID.HeaderText = "Ten Unit ID"
        Me.DisplayNameDataGridViewTextBoxColumn.Name = "DisplayNameDataGridViewTextBoxColumn"
        Me.DisplayNameDataGridViewTextBoxColumn.DataPropertyName = "DisplayName"
        Me.DisplayNameDataGridViewTextBoxColumn.HeaderText = "Display Name"
        Me.TenProp.Name = "TenProp"
        Me.TenProp.HeaderText = "Ten Prop"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Business_Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Business Name"
        Me.GrpIdDataGridViewTextBoxColumn.Name = "GrpIdDataGridViewTextBoxColumn"
        Me.GrpIdDataGridViewTextBoxColumn.HeaderText = "Grp Id"
        Me.PropIdDataGridViewTextBoxColumn.Name = "PropIdDataGridViewTextBoxColumn"
        Me.PropIdDataGridViewTextBoxColumn.HeaderText = "Prop Id"
        Me.GrpPropTenChkDataGridViewTextBoxColumn.Name = "GrpPropTenChkDataGridViewTextBoxColumn"
        Me.GrpPropTenChkDataGridViewTextBoxColumn.HeaderText = "Grp Prop Ten Chk"
        Me.GrpPropDataGridViewTextBoxColumn.Name = "GrpPropDataGridViewTextBoxColumn"
        Me.GrpPropDataGridViewTextBoxColumn.HeaderText = "Grp Prop"
        Me.GrpPropTenDataGridViewTextBoxColumn.Name = "GrpPropTenDataGridViewTextBoxColumn"
        Me.GrpPropTenDataGridViewTextBoxColumn.HeaderText = "Grp Prop Ten"
        Me.MultItem1DataGridViewTextBoxColumn.Name = "MultItem1DataGridViewTextBoxColumn"
        Me.MultItem1DataGridViewTextBoxColumn.HeaderText = "Mult Item1"
        Me.MultItem2DataGridViewTextBoxColumn.Name = "MultItem2DataGridViewTextBoxColumn"
        Me.MultItem2DataGridViewTextBoxColumn.HeaderText = "Mult Item2"
        Me.MultItem3DataGridViewTextBoxColumn.Name = "MultItem3DataGridViewTextBoxColumn"
        Me.MultItem3DataGridViewTextBoxColumn.HeaderText = "Mult Item3"
        Me.MultItem4DataGridViewTextBoxColumn.Name = "MultItem4DataGridViewTextBoxColumn"
        Me.MultItem4DataGridViewTextBoxColumn.HeaderText = "Mult Item4"
        Me.MultItem5DataGridViewTextBoxColumn.Name = "MultItem5DataGridViewTextBoxColumn"
        Me.MultItem5DataGridViewTextBoxColumn.HeaderText = "Mult Item5"
        Me.MultItem6DataGridViewTextBoxColumn.Name = "MultItem6DataGridViewTextBoxColumn"
        Me.MultItem6DataGridViewTextBoxColumn.HeaderText = "Mult Item6"
        Me.MultItem7DataGridViewTextBoxColumn.Name = "MultItem7DataGridViewTextBoxColumn"
        Me.MultItem7DataGridViewTextBoxColumn.HeaderText = "Mult Item7"
        Me.MultItem8DataGridViewTextBoxColumn.Name = "MultItem8DataGridViewTextBoxColumn"
        Me.MultItem8DataGridViewTextBoxColumn.HeaderText = "Mult Item8"
        Me.MultItem9DataGridViewTextBoxColumn.Name = "MultItem9DataGridViewTextBoxColumn"
        Me.MultItem9DataGridViewTextBoxColumn.HeaderText = "Mult Item9"
        Me.MultItem10DataGridViewTextBoxColumn.Name = "MultItem10DataGridViewTextBoxColumn"
        Me.MultItem10DataGridViewTextBoxColumn.HeaderText = "Mult Item10"
        Me.CheckChargeAcctDataGridViewTextBoxColumn.Name = "CheckChargeAcctDataGridViewTextBoxColumn"
        Me.CheckChargeAcctDataGridViewTextBoxColumn.HeaderText = "Check Charge Acct"
        Me.GrpPropUnitTenDataGridViewTextBoxColumn.Name = "GrpPropUnitTenDataGridViewTextBoxColumn"
        Me.GrpPropUnitTenDataGridViewTextBoxColumn.HeaderText = "Grp Prop Unit Ten"
        Me.TenantDataGrid.DataSource = Me.TenantPickerBindingSource
        Me.TenantDataGrid.AllowUserToAddRows = False
        '
        'ReceiptsDataGridView
        '
        Me.ReceiptsDataGridView.Name = "ReceiptsDataGridView"
        Me.ReceiptsDataGridView.Visible = False
        Me.ReceiptsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReceiptsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ReceiptsDataGridView.Size = New System.Drawing.Size(260, 655)
        Me.ReceiptsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UnitNbrDataGridViewTextBoxColumn, Me.DisplayName, Me.CurrentBalanceDataGridViewTextBoxColumn})
        Me.UnitNbrDataGridViewTextBoxColumn.Name = "UnitNbrDataGridViewTextBoxColumn"
        Me.UnitNbrDataGridViewTextBoxColumn.DataPropertyName = "Unit_Nbr"
        Me.UnitNbrDataGridViewTextBoxColumn.HeaderText = "Unit Nbr"
        Me.DisplayName.Name = "DisplayName"
        Me.DisplayName.DataPropertyName = "Tenant_Name"
        Me.DisplayName.HeaderText = "Display Name"
        Me.CurrentBalanceDataGridViewTextBoxColumn.Name = "CurrentBalanceDataGridViewTextBoxColumn"
        Me.CurrentBalanceDataGridViewTextBoxColumn.HeaderText = "Current Balance"
        Me.ReceiptsDataGridView.DataSource = Me.ReceiptsBindingSource
        Me.ReceiptsDataGridView.AllowUserToAddRows = False
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.Visible = False
        Me.VendorDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VendorDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.VendorDataGridView.Size = New System.Drawing.Size(260, 655)
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.VendorDataGridView.AllowUserToAddRows = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Size = New System.Drawing.Size(736, 655)
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.SplitterDistance = 240
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Size = New System.Drawing.Size(736, 240)
        Me.SplitContainer3.SplitterDistance = 470
        '
        'lblDepNum
        '
        Me.lblDepNum.Name = "lblDepNum"
        Me.lblDepNum.Location = New System.Drawing.Point(8, 8)
        Me.lblDepNum.Size = New System.Drawing.Size(120, 22)
        Me.lblDepNum.Text = "Dep Num:"
        Me.lblDepNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDepNum
        '
        Me.txtDepNum.Name = "txtDepNum"
        Me.txtDepNum.Location = New System.Drawing.Point(134, 8)
        Me.txtDepNum.Size = New System.Drawing.Size(160, 22)
        Me.txtDepNum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "DepositNumber", True))
        '
        'txtOther
        '
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Location = New System.Drawing.Point(300, 8)
        Me.txtOther.Size = New System.Drawing.Size(160, 22)
        '
        'cmbPmtType
        '
        Me.cmbPmtType.Name = "cmbPmtType"
        Me.cmbPmtType.Location = New System.Drawing.Point(8, 34)
        Me.cmbPmtType.Size = New System.Drawing.Size(160, 22)
        Me.cmbPmtType.Items.AddRange(New Object() {"Cash", "Check", "Money Order", "Credit Card", "Electronic Transfer", "Other"})
        '
        'Check_NbrTextBox
        '
        Me.Check_NbrTextBox.Name = "Check_NbrTextBox"
        Me.Check_NbrTextBox.Location = New System.Drawing.Point(300, 34)
        Me.Check_NbrTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Check_NbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Check_Nbr", True))
        '
        'Check_AmtTextBox
        '
        Me.Check_AmtTextBox.Name = "Check_AmtTextBox"
        Me.Check_AmtTextBox.Location = New System.Drawing.Point(8, 60)
        Me.Check_AmtTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Check_AmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Check_Amt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'Tenant_NameTextBox
        '
        Me.Tenant_NameTextBox.Name = "Tenant_NameTextBox"
        Me.Tenant_NameTextBox.Location = New System.Drawing.Point(174, 60)
        Me.Tenant_NameTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Tenant_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Tenant_Name", True))
        '
        'cmbProperty
        '
        Me.cmbProperty.Name = "cmbProperty"
        Me.cmbProperty.Location = New System.Drawing.Point(8, 86)
        Me.cmbProperty.Size = New System.Drawing.Size(160, 22)
        '
        'cmbUnit
        '
        Me.cmbUnit.Name = "cmbUnit"
        Me.cmbUnit.Location = New System.Drawing.Point(174, 86)
        Me.cmbUnit.Size = New System.Drawing.Size(160, 22)
        '
        'Entry_DateTextBox
        '
        Me.Entry_DateTextBox.Name = "Entry_DateTextBox"
        Me.Entry_DateTextBox.Location = New System.Drawing.Point(8, 112)
        Me.Entry_DateTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Entry_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Entry_Date", True))
        '
        'lblPmtType
        '
        Me.lblPmtType.Name = "lblPmtType"
        Me.lblPmtType.Location = New System.Drawing.Point(174, 34)
        Me.lblPmtType.Size = New System.Drawing.Size(120, 22)
        Me.lblPmtType.Text = "Check Nbr:"
        Me.lblPmtType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbCash
        '
        Me.cmbCash.Name = "cmbCash"
        Me.cmbCash.Location = New System.Drawing.Point(8, 138)
        Me.cmbCash.Size = New System.Drawing.Size(230, 22)
        '
        'lblTtl
        '
        Me.lblTtl.Name = "lblTtl"
        Me.lblTtl.Location = New System.Drawing.Point(8, 164)
        Me.lblTtl.Size = New System.Drawing.Size(120, 22)
        Me.lblTtl.Text = "Total due:"
        Me.lblTtl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ttlDuetxt
        '
        Me.ttlDuetxt.Name = "ttlDuetxt"
        Me.ttlDuetxt.Location = New System.Drawing.Point(134, 164)
        Me.ttlDuetxt.Size = New System.Drawing.Size(160, 22)
        Me.ttlDuetxt.ReadOnly = True
        Me.ttlDuetxt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Current_Balance", True, System.Windows.Forms.DataSourceUpdateMode.Never, "$0.00", "C2"))
        '
        'chkTax
        '
        Me.chkTax.Name = "chkTax"
        Me.chkTax.Location = New System.Drawing.Point(8, 190)
        Me.chkTax.Size = New System.Drawing.Size(170, 22)
        Me.chkTax.Text = "Tax"
        '
        'cmbType
        '
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Location = New System.Drawing.Point(184, 190)
        Me.cmbType.Size = New System.Drawing.Size(160, 22)
        '
        'ckPost
        '
        Me.ckPost.Name = "ckPost"
        Me.ckPost.Location = New System.Drawing.Point(8, 216)
        Me.ckPost.Size = New System.Drawing.Size(170, 22)
        Me.ckPost.Text = "Post"
        '
        'lblType
        '
        Me.lblType.Name = "lblType"
        Me.lblType.Location = New System.Drawing.Point(184, 216)
        Me.lblType.Size = New System.Drawing.Size(120, 22)
        Me.lblType.Text = "Type:"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct5
        '
        Me.UsrAcct5.Name = "UsrAcct5"
        Me.UsrAcct5.Location = New System.Drawing.Point(8, 242)
        Me.UsrAcct5.Size = New System.Drawing.Size(230, 22)
        '
        'Unit_NbrLabel
        '
        Me.Unit_NbrLabel.Name = "Unit_NbrLabel"
        Me.Unit_NbrLabel.Location = New System.Drawing.Point(244, 242)
        Me.Unit_NbrLabel.Size = New System.Drawing.Size(120, 22)
        Me.Unit_NbrLabel.Text = "Unit:"
        Me.Unit_NbrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SplitContainer3.Panel1.AutoScroll = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Location = New System.Drawing.Point(4, 274)
        Me.NoteTextBox.Size = New System.Drawing.Size(462, 44)
        Me.NoteTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'pnlShortTerm
        '
        Me.pnlShortTerm.Name = "pnlShortTerm"
        Me.pnlShortTerm.Visible = False
        Me.pnlShortTerm.Location = New System.Drawing.Point(0, 130)
        Me.pnlShortTerm.Size = New System.Drawing.Size(460, 110)
        Me.pnlShortTerm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'UsrState1
        '
        Me.UsrState1.Name = "UsrState1"
        Me.UsrState1.Location = New System.Drawing.Point(8, 8)
        Me.UsrState1.Size = New System.Drawing.Size(60, 22)
        '
        'CityTextBox
        '
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Location = New System.Drawing.Point(74, 8)
        Me.CityTextBox.Size = New System.Drawing.Size(160, 22)
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "City", True))
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Location = New System.Drawing.Point(240, 8)
        Me.AddressTextBox.Size = New System.Drawing.Size(160, 22)
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TenantBindingSource, "Address", True))
        '
        'MoveInDateTimePicker
        '
        Me.MoveInDateTimePicker.Name = "MoveInDateTimePicker"
        Me.MoveInDateTimePicker.Location = New System.Drawing.Point(8, 34)
        Me.MoveInDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'MoveOutDateTimePicker
        '
        Me.MoveOutDateTimePicker.Name = "MoveOutDateTimePicker"
        Me.MoveOutDateTimePicker.Location = New System.Drawing.Point(154, 34)
        Me.MoveOutDateTimePicker.Size = New System.Drawing.Size(140, 22)
        '
        'txtProperty
        '
        Me.txtProperty.Name = "txtProperty"
        Me.txtProperty.Location = New System.Drawing.Point(8, 60)
        Me.txtProperty.Size = New System.Drawing.Size(160, 22)
        '
        'txtUnitNbr
        '
        Me.txtUnitNbr.Name = "txtUnitNbr"
        Me.txtUnitNbr.Location = New System.Drawing.Point(174, 60)
        Me.txtUnitNbr.Size = New System.Drawing.Size(160, 22)
        '
        'txtCash
        '
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Location = New System.Drawing.Point(8, 86)
        Me.txtCash.Size = New System.Drawing.Size(160, 22)
        '
        'txtMoveout
        '
        Me.txtMoveout.Name = "txtMoveout"
        Me.txtMoveout.Location = New System.Drawing.Point(174, 86)
        Me.txtMoveout.Size = New System.Drawing.Size(160, 22)
        '
        'txtMovein
        '
        Me.txtMovein.Name = "txtMovein"
        Me.txtMovein.Location = New System.Drawing.Point(8, 112)
        Me.txtMovein.Size = New System.Drawing.Size(160, 22)
        '
        'txtPaymentType
        '
        Me.txtPaymentType.Name = "txtPaymentType"
        Me.txtPaymentType.Location = New System.Drawing.Point(174, 112)
        Me.txtPaymentType.Size = New System.Drawing.Size(160, 22)
        '
        'UsrZip1
        '
        Me.UsrZip1.Name = "UsrZip1"
        Me.UsrZip1.Location = New System.Drawing.Point(340, 112)
        Me.UsrZip1.Size = New System.Drawing.Size(110, 22)
        Me.pnlShortTerm.AutoScroll = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Size = New System.Drawing.Size(470, 240)
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape1.Size = New System.Drawing.Size(464, 234)
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 180)
        Me.Panel2.Size = New System.Drawing.Size(262, 60)
        '
        'LblUnposted
        '
        Me.LblUnposted.Name = "LblUnposted"
        Me.LblUnposted.Location = New System.Drawing.Point(8, 8)
        Me.LblUnposted.Size = New System.Drawing.Size(120, 22)
        Me.LblUnposted.Text = "Unposted"
        Me.LblUnposted.Visible = False
        Me.LblUnposted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInfo
        '
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Location = New System.Drawing.Point(8, 34)
        Me.lblInfo.Size = New System.Drawing.Size(120, 22)
        Me.lblInfo.Text = ""
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(8, 60)
        Me.TextBox5.Size = New System.Drawing.Size(160, 22)
        '
        'PostStatus
        '
        Me.PostStatus.Name = "PostStatus"
        Me.PostStatus.Location = New System.Drawing.Point(8, 86)
        Me.PostStatus.Size = New System.Drawing.Size(160, 22)
        Me.PostStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "PostStatus", True))
        '
        'lblAlert
        '
        Me.lblAlert.Name = "lblAlert"
        Me.lblAlert.Location = New System.Drawing.Point(8, 112)
        Me.lblAlert.Size = New System.Drawing.Size(120, 22)
        Me.lblAlert.Text = ""
        Me.lblAlert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Location = New System.Drawing.Point(134, 112)
        Me.StatusLabel.Size = New System.Drawing.Size(120, 22)
        Me.StatusLabel.Text = ""
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label7
        '
        Me.label7.Name = "label7"
        Me.label7.Location = New System.Drawing.Point(8, 138)
        Me.label7.Size = New System.Drawing.Size(120, 22)
        Me.label7.Text = ""
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel2.AutoScroll = True
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(262, 180)
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Size = New System.Drawing.Size(120, 22)
        Me.Label13.Text = ""
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(134, 8)
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsrAcct4
        '
        Me.UsrAcct4.Name = "UsrAcct4"
        Me.UsrAcct4.Location = New System.Drawing.Point(8, 108)
        Me.UsrAcct4.Size = New System.Drawing.Size(230, 22)
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(8, 34)
        Me.Label17.Size = New System.Drawing.Size(360, 44)
        Me.Label17.Text = ""
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(8, 134)
        Me.Label19.Size = New System.Drawing.Size(360, 44)
        Me.Label19.Text = ""
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 182)
        Me.DateTimePicker1.Size = New System.Drawing.Size(140, 22)
        '
        'ckPosting2
        '
        Me.ckPosting2.Name = "ckPosting2"
        Me.ckPosting2.Location = New System.Drawing.Point(160, 182)
        Me.ckPosting2.Size = New System.Drawing.Size(170, 22)
        Me.ckPosting2.Text = "Post"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Size = New System.Drawing.Size(736, 411)
        Me.SplitContainer4.SplitterDistance = 480
        '
        'GroupBox3
        '
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Size = New System.Drawing.Size(480, 411)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 291)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(480, 120)
        '
        'nudTaxes
        '
        Me.nudTaxes.Name = "nudTaxes"
        Me.nudTaxes.Location = New System.Drawing.Point(8, 8)
        Me.nudTaxes.Size = New System.Drawing.Size(70, 22)
        Me.nudTaxes.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'lblPercent
        '
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Location = New System.Drawing.Point(84, 8)
        Me.lblPercent.Size = New System.Drawing.Size(120, 22)
        Me.lblPercent.Text = ""
        Me.lblPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(210, 8)
        Me.Label9.Size = New System.Drawing.Size(120, 22)
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Other_AmtLabel
        '
        Me.Other_AmtLabel.Name = "Other_AmtLabel"
        Me.Other_AmtLabel.Location = New System.Drawing.Point(336, 8)
        Me.Other_AmtLabel.Size = New System.Drawing.Size(120, 22)
        Me.Other_AmtLabel.Text = "Other:"
        Me.Other_AmtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaxes
        '
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Location = New System.Drawing.Point(8, 34)
        Me.lblTaxes.Size = New System.Drawing.Size(120, 22)
        Me.lblTaxes.Text = "Taxes:"
        Me.lblTaxes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(134, 34)
        Me.Label11.Size = New System.Drawing.Size(120, 22)
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(8, 60)
        Me.Label12.Size = New System.Drawing.Size(120, 22)
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(134, 60)
        Me.TextBox4.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(300, 60)
        Me.TextBox6.Size = New System.Drawing.Size(160, 22)
        '
        'Other_AmtTextBox
        '
        Me.Other_AmtTextBox.Name = "Other_AmtTextBox"
        Me.Other_AmtTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Other_AmtTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Other_AmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Other_Amt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'txtTaxes
        '
        Me.txtTaxes.Name = "txtTaxes"
        Me.txtTaxes.Location = New System.Drawing.Point(174, 86)
        Me.txtTaxes.Size = New System.Drawing.Size(160, 22)
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(340, 86)
        Me.Label14.Size = New System.Drawing.Size(120, 22)
        Me.Label14.Text = ""
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOther
        '
        Me.cmbOther.Name = "cmbOther"
        Me.cmbOther.Location = New System.Drawing.Point(8, 112)
        Me.cmbOther.Size = New System.Drawing.Size(230, 22)
        ' Its children are docked, so an auto-sized picker gets no room in the table under Mono.
        Me.cmbOther.AutoSize = False
        '
        'ckPrintReceipt
        '
        Me.ckPrintReceipt.Name = "ckPrintReceipt"
        Me.ckPrintReceipt.Location = New System.Drawing.Point(244, 112)
        Me.ckPrintReceipt.Size = New System.Drawing.Size(170, 22)
        Me.ckPrintReceipt.Text = "Print receipt"
        Me.TableLayoutPanel1.AutoScroll = True
        '
        'TChargeDataGridView
        '
        Me.TChargeDataGridView.Name = "TChargeDataGridView"
        Me.TChargeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TChargeDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TChargeDataGridView.Size = New System.Drawing.Size(480, 291)
        Dim TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TChargeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Title, Me.Charges, Me.Amount, Me.Received, Me.Account, TypeColumn, Me.CHGID, Me.AmtApplied, Me.Post_Date})
        Me.Title.Name = "Title"
        Me.Title.HeaderText = "Title"
        Me.Charges.Name = "Charges"
        Me.Charges.HeaderText = "Charges"
        Me.Amount.Name = "Amount"
        Me.Amount.HeaderText = "Amount"
        Me.Received.Name = "Received"
        Me.Received.HeaderText = "Received"
        Me.Account.Name = "Account"
        Me.Account.HeaderText = "Account"
        TypeColumn.Name = "Type"
        TypeColumn.HeaderText = "Type"
        TypeColumn.Visible = False
        Me.CHGID.Name = "CHGID"
        Me.CHGID.HeaderText = "CHGID"
        Me.CHGID.Visible = False
        Me.AmtApplied.Name = "AmtApplied"
        Me.AmtApplied.HeaderText = "Amt Applied"
        Me.Post_Date.Name = "Post_Date"
        Me.Post_Date.HeaderText = "Post Date"
        Me.TChargeDataGridView.AllowUserToAddRows = False
        '
        'ReceiptsDataGridView1
        '
        Me.ReceiptsDataGridView1.Name = "ReceiptsDataGridView1"
        Me.ReceiptsDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReceiptsDataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.ReceiptsDataGridView1.Size = New System.Drawing.Size(252, 411)
        Me.ReceiptsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.Unit_Nbr, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CAM_Description"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CAM Description"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CAM_Account"
        Me.DataGridViewTextBoxColumn6.HeaderText = "CAM Account"
        Me.Unit_Nbr.Name = "Unit_Nbr"
        Me.Unit_Nbr.HeaderText = "Unit Nbr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CAM_Amount"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CAM Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Check Nbr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CAM"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CAM"
        Me.ReceiptsDataGridView1.DataSource = Me.ReceiptItemsBindingSource
        Me.ReceiptsDataGridView1.AllowUserToAddRows = False
        '
        'gbDeposits
        '
        Me.gbDeposits.Name = "gbDeposits"
        Me.gbDeposits.Location = New System.Drawing.Point(4, 4)
        Me.gbDeposits.Size = New System.Drawing.Size(300, 120)
        Me.gbDeposits.Text = "Deposits"
        '
        'UsrAcct3
        '
        Me.UsrAcct3.Name = "UsrAcct3"
        Me.UsrAcct3.Location = New System.Drawing.Point(8, 8)
        Me.UsrAcct3.Size = New System.Drawing.Size(230, 22)
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Location = New System.Drawing.Point(8, 34)
        Me.UsrAcct1.Size = New System.Drawing.Size(230, 22)
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.Location = New System.Drawing.Point(8, 60)
        Me.UsrAcct2.Size = New System.Drawing.Size(230, 22)
        '
        'Cleaning_DepositTextBox
        '
        Me.Cleaning_DepositTextBox.Name = "Cleaning_DepositTextBox"
        Me.Cleaning_DepositTextBox.Location = New System.Drawing.Point(8, 86)
        Me.Cleaning_DepositTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Cleaning_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Cleaning_Deposit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'Last_Mo_DepositTextBox
        '
        Me.Last_Mo_DepositTextBox.Name = "Last_Mo_DepositTextBox"
        Me.Last_Mo_DepositTextBox.Location = New System.Drawing.Point(8, 112)
        Me.Last_Mo_DepositTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Last_Mo_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Last_Mo_Deposit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'Security_DepositTextBox
        '
        Me.Security_DepositTextBox.Name = "Security_DepositTextBox"
        Me.Security_DepositTextBox.Location = New System.Drawing.Point(8, 138)
        Me.Security_DepositTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Security_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReceiptsBindingSource, "Security_Deposit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "$0.00", "C2"))
        '
        'gbOutOfBalance
        '
        Me.gbOutOfBalance.Name = "gbOutOfBalance"
        Me.gbOutOfBalance.Visible = False
        Me.gbOutOfBalance.Location = New System.Drawing.Point(4, 130)
        Me.gbOutOfBalance.Size = New System.Drawing.Size(300, 120)
        Me.gbOutOfBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'lblNot
        '
        Me.lblNot.Name = "lblNot"
        Me.lblNot.Location = New System.Drawing.Point(8, 8)
        Me.lblNot.Size = New System.Drawing.Size(120, 22)
        Me.lblNot.Text = "Out of balance"
        Me.lblNot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBalance
        '
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Location = New System.Drawing.Point(8, 34)
        Me.lblBalance.Size = New System.Drawing.Size(120, 22)
        Me.lblBalance.Text = ""
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = "$0.00"
        Me.TextBox3.Location = New System.Drawing.Point(134, 34)
        Me.TextBox3.Size = New System.Drawing.Size(160, 22)
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Location = New System.Drawing.Point(8, 60)
        Me.Label3.Size = New System.Drawing.Size(120, 22)
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(8, 86)
        Me.Label5.Size = New System.Drawing.Size(120, 22)
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(134, 86)
        Me.TextBox2.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(8, 112)
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(174, 112)
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gbOutOfBalance.AutoScroll = True
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Size = New System.Drawing.Size(300, 120)
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Z})
        Me.Z.Name = "Z"
        Me.Z.X1 = 8
        Me.Z.X2 = 284
        Me.Z.Y1 = 114
        Me.Z.Y2 = 114
        '
        'pnlSpread
        '
        Me.pnlSpread.Name = "pnlSpread"
        Me.pnlSpread.Visible = False
        Me.pnlSpread.Location = New System.Drawing.Point(300, 200)
        Me.pnlSpread.Size = New System.Drawing.Size(360, 120)
        Me.pnlSpread.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Size = New System.Drawing.Size(120, 22)
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(134, 8)
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.Text = ""
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSpread
        '
        Me.btnSpread.Name = "btnSpread"
        Me.btnSpread.Location = New System.Drawing.Point(8, 34)
        Me.btnSpread.Size = New System.Drawing.Size(100, 22)
        Me.btnSpread.Text = "Spread"
        Me.btnSpread.UseVisualStyleBackColor = True
        '
        'pnlNSF
        '
        Me.pnlNSF.Name = "pnlNSF"
        Me.pnlNSF.Visible = False
        Me.pnlNSF.Location = New System.Drawing.Point(300, 200)
        Me.pnlNSF.Size = New System.Drawing.Size(380, 250)
        Me.pnlNSF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'NSF_ChargeTextBox
        '
        Me.NSF_ChargeTextBox.Name = "NSF_ChargeTextBox"
        Me.NSF_ChargeTextBox.Location = New System.Drawing.Point(134, 82)
        Me.NSF_ChargeTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'btnOk
        '
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Location = New System.Drawing.Point(174, 214)
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel2
        '
        Me.btnCancel2.Name = "btnCancel2"
        Me.btnCancel2.Location = New System.Drawing.Point(260, 214)
        Me.btnCancel2.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel2.Text = "Cancel"
        Me.btnCancel2.UseVisualStyleBackColor = True
        '
        'btnNo
        '
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Location = New System.Drawing.Point(180, 214)
        Me.btnNo.Size = New System.Drawing.Size(75, 23)
        Me.btnNo.Text = "No"
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'lblNSFCaption
        '
        Me.lblNSFCaption.Name = "lblNSFCaption"
        Me.lblNSFCaption.Location = New System.Drawing.Point(8, 8)
        Me.lblNSFCaption.Size = New System.Drawing.Size(360, 22)
        Me.lblNSFCaption.Text = ""
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(8, 82)
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.Text = "NSF charge:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TenantDataGrid)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ReceiptsDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VendorDataGridView)
        Me.pnlShortTerm.Controls.Add(Me.UsrState1)
        Me.pnlShortTerm.Controls.Add(Me.CityTextBox)
        Me.pnlShortTerm.Controls.Add(Me.AddressTextBox)
        Me.pnlShortTerm.Controls.Add(Me.MoveInDateTimePicker)
        Me.pnlShortTerm.Controls.Add(Me.MoveOutDateTimePicker)
        Me.pnlShortTerm.Controls.Add(Me.txtProperty)
        Me.pnlShortTerm.Controls.Add(Me.txtUnitNbr)
        Me.pnlShortTerm.Controls.Add(Me.txtCash)
        Me.pnlShortTerm.Controls.Add(Me.txtMoveout)
        Me.pnlShortTerm.Controls.Add(Me.txtMovein)
        Me.pnlShortTerm.Controls.Add(Me.txtPaymentType)
        Me.pnlShortTerm.Controls.Add(Me.UsrZip1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.pnlShortTerm)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblDepNum)
        Me.SplitContainer3.Panel1.Controls.Add(Me.txtDepNum)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbPmtType)
        Me.SplitContainer3.Panel1.Controls.Add(Me.NoteTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Check_NbrTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Check_AmtTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Tenant_NameTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbProperty)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbUnit)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Entry_DateTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblPmtType)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbCash)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblTtl)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ttlDuetxt)
        Me.SplitContainer3.Panel1.Controls.Add(Me.chkTax)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbType)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ckPost)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblType)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UsrAcct5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Unit_NbrLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel2.Controls.Add(Me.LblUnposted)
        Me.Panel2.Controls.Add(Me.lblInfo)
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.PostStatus)
        Me.Panel2.Controls.Add(Me.lblAlert)
        Me.Panel2.Controls.Add(Me.StatusLabel)
        Me.Panel2.Controls.Add(Me.label7)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.pnlNSF.Controls.Add(Me.UsrAcct4)
        Me.pnlNSF.Controls.Add(Me.Label17)
        Me.pnlNSF.Controls.Add(Me.Label19)
        Me.pnlNSF.Controls.Add(Me.DateTimePicker1)
        Me.pnlNSF.Controls.Add(Me.ckPosting2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        Me.TableLayoutPanel1.Controls.Add(Me.nudTaxes)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPercent)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9)
        Me.TableLayoutPanel1.Controls.Add(Me.Other_AmtLabel)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTaxes)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6)
        Me.TableLayoutPanel1.Controls.Add(Me.Other_AmtTextBox)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTaxes)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbOther)
        Me.TableLayoutPanel1.Controls.Add(Me.ckPrintReceipt)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOther)
        Me.GroupBox3.Controls.Add(Me.TChargeDataGridView)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox3)
        Me.gbDeposits.Controls.Add(Me.UsrAcct3)
        Me.gbDeposits.Controls.Add(Me.UsrAcct1)
        Me.gbDeposits.Controls.Add(Me.UsrAcct2)
        Me.gbDeposits.Controls.Add(Me.Cleaning_DepositTextBox)
        Me.gbDeposits.Controls.Add(Me.Last_Mo_DepositTextBox)
        Me.gbDeposits.Controls.Add(Me.Security_DepositTextBox)
        Me.gbOutOfBalance.Controls.Add(Me.lblNot)
        Me.gbOutOfBalance.Controls.Add(Me.lblBalance)
        Me.gbOutOfBalance.Controls.Add(Me.TextBox3)
        Me.gbOutOfBalance.Controls.Add(Me.Label3)
        Me.gbOutOfBalance.Controls.Add(Me.Label5)
        Me.gbOutOfBalance.Controls.Add(Me.TextBox2)
        Me.gbOutOfBalance.Controls.Add(Me.TextBox1)
        Me.gbOutOfBalance.Controls.Add(Me.Label4)
        Me.gbOutOfBalance.Controls.Add(Me.ShapeContainer3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.gbDeposits)
        Me.SplitContainer4.Panel2.Controls.Add(Me.gbOutOfBalance)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ReceiptsDataGridView1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.pnlSpread.Controls.Add(Me.Label16)
        Me.pnlSpread.Controls.Add(Me.Label21)
        Me.pnlSpread.Controls.Add(Me.btnSpread)
        Me.pnlNSF.Controls.Add(Me.NSF_ChargeTextBox)
        Me.pnlNSF.Controls.Add(Me.btnOk)
        Me.pnlNSF.Controls.Add(Me.btnCancel2)
        Me.pnlNSF.Controls.Add(Me.btnNo)
        Me.pnlNSF.Controls.Add(Me.lblNSFCaption)
        Me.pnlNSF.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.pnlSpread)
        Me.Controls.Add(Me.pnlNSF)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ReceiptsBindingNavigator)
        '
        'frmReceipts
        '
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Text = "Receipts"
        Me.Name = "frmReceipts"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
