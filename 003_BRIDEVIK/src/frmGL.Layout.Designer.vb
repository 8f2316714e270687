' The designer body of frmGL: it creates, places and binds the controls declared in the other pieces.
Partial Class frmGL

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlHolder = New System.Windows.Forms.Panel
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.prevannual = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.PREVYTD = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsrAcct2 = New BRIDEVIK.usrAcct
        Me.Totals = New System.Windows.Forms.GroupBox
        Me.NetCheckBox = New System.Windows.Forms.CheckBox
        Me.PotentialCheckBox1 = New System.Windows.Forms.CheckBox
        Me.OperatingCheckBox1 = New System.Windows.Forms.CheckBox
        Me.TotalCheckBox = New System.Windows.Forms.CheckBox
        Me.DefaultCashCheckBox = New System.Windows.Forms.CheckBox
        Me.cmbProperty = New System.Windows.Forms.ComboBox
        Me.pnlNewAccount = New System.Windows.Forms.Panel
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.DescriptionTextBox1 = New System.Windows.Forms.TextBox
        Me.AccountTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.Label111 = New System.Windows.Forms.Label
        Me.ParentAccountLabel = New System.Windows.Forms.Label
        Me.DefaultsBindingsource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderLabel1 = New System.Windows.Forms.Label
        Me.DefaultCashLabel = New System.Windows.Forms.Label
        Me.btnRecalc = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.btnSet = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.pnlChangeStart = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.btnExecChange = New System.Windows.Forms.Button
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Debit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Credit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ckPot = New System.Windows.Forms.CheckBox
        Me.ckOp = New System.Windows.Forms.CheckBox
        Me.ckSub = New System.Windows.Forms.CheckBox
        Me.cknet = New System.Windows.Forms.CheckBox
        Me.ckTotal = New System.Windows.Forms.CheckBox
        Me.HeaderCheckBox2 = New System.Windows.Forms.CheckBox
        Me.CKHeader = New System.Windows.Forms.CheckBox
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.GLAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.GLAcctsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.GLAcctsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.PotentialCheckBox = New System.Windows.Forms.CheckBox
        Me.OperatingCheckBox = New System.Windows.Forms.CheckBox
        Me.SubtotalCheckBox = New System.Windows.Forms.CheckBox
        Me.HeaderCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBookTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
        Me.CheckBook_NameTextBox = New System.Windows.Forms.TextBox
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Actuals = New System.Windows.Forms.TabPage
        Me.History = New System.Windows.Forms.TabPage
        Me.PrevBudget = New System.Windows.Forms.TabPage
        Me.Transactions = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CurrentBalanceTextBox = New System.Windows.Forms.TextBox
        Me.Fiscal_Start_BalanceTextBox = New System.Windows.Forms.TextBox
        Me.YTD_TotalTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GlAcctsTableAdapter1 = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.SubtotalCheckBox1 = New System.Windows.Forms.CheckBox
        Me.HeaderCheckBox1 = New System.Windows.Forms.CheckBox
        Me.TransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.TransTableAdapter
        Me.TransDataGridView = New System.Windows.Forms.DataGridView
        Me.Q1P = New System.Windows.Forms.TextBox
        Me.LBLQ3P = New System.Windows.Forms.Label
        Me.LBLQ3PB = New System.Windows.Forms.Label
        Me.LBLQ4P = New System.Windows.Forms.Label
        Me.LBLQ2P = New System.Windows.Forms.Label
        Me.Q2P = New System.Windows.Forms.TextBox
        Me.Q3P = New System.Windows.Forms.TextBox
        Me.Q4P = New System.Windows.Forms.TextBox
        Me.LBLQ1P = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.LBLQ4PB = New System.Windows.Forms.Label
        Me.LBLQ2PB = New System.Windows.Forms.Label
        Me.LBLQ1PB = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Q1PB = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Q2PB = New System.Windows.Forms.TextBox
        Me.Q3PB = New System.Windows.Forms.TextBox
        Me.Q4PB = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Budget = New System.Windows.Forms.TabPage
        Me.lblq4b = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.q1b = New System.Windows.Forms.TextBox
        Me.q2b = New System.Windows.Forms.TextBox
        Me.q3b = New System.Windows.Forms.TextBox
        Me.q4b = New System.Windows.Forms.TextBox
        Me.lblq1b = New System.Windows.Forms.Label
        Me.lblq2b = New System.Windows.Forms.Label
        Me.lblq3b = New System.Windows.Forms.Label
        Me.lblAt = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtAnnual = New System.Windows.Forms.TextBox
        Me.Label301 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.txtCredits = New System.Windows.Forms.TextBox
        Me.txtDebits = New System.Windows.Forms.TextBox
        Me.lblDefault = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TreeBindingsource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreeTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.lblq3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblq4 = New System.Windows.Forms.Label
        Me.lblq2 = New System.Windows.Forms.Label
        Me.q4 = New System.Windows.Forms.TextBox
        Me.q3 = New System.Windows.Forms.TextBox
        Me.q2 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Hist_AprTextBox = New System.Windows.Forms.TextBox
        Me.Hist_MayTextBox = New System.Windows.Forms.TextBox
        Me.Hist_JunTextBox = New System.Windows.Forms.TextBox
        Me.Hist_JulTextBox = New System.Windows.Forms.TextBox
        Me.Hist_AugTextBox = New System.Windows.Forms.TextBox
        Me.Hist_DecTextBox = New System.Windows.Forms.TextBox
        Me.Hist_SepTextBox = New System.Windows.Forms.TextBox
        Me.q1 = New System.Windows.Forms.TextBox
        Me.Hist_MarTextBox = New System.Windows.Forms.TextBox
        Me.Hist_FebTextBox = New System.Windows.Forms.TextBox
        Me.Hist_JanTextBox = New System.Windows.Forms.TextBox
        Me.lblq1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Hist_NovTextBox = New System.Windows.Forms.TextBox
        Me.Hist_OctTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Budg_SepTextBox = New System.Windows.Forms.TextBox
        Me.Budg_AugTextBox = New System.Windows.Forms.TextBox
        Me.Budg_JulTextBox = New System.Windows.Forms.TextBox
        Me.Budg_JunTextBox = New System.Windows.Forms.TextBox
        Me.Budg_MayTextBox = New System.Windows.Forms.TextBox
        Me.Budg_AprTextBox = New System.Windows.Forms.TextBox
        Me.Budg_MarTextBox = New System.Windows.Forms.TextBox
        Me.Budg_FebTextBox = New System.Windows.Forms.TextBox
        Me.Budg_JanTextBox = New System.Windows.Forms.TextBox
        Me.Budg_DecTextBox = New System.Windows.Forms.TextBox
        Me.Budg_NovTextBox = New System.Windows.Forms.TextBox
        Me.Budg_OctTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Prev_Hist_JanTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Prev_Hist_DecTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_NovTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_OctTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_SepTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_AugTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_JulTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_JunTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_MayTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_MarTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_FebTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Hist_AprTextBox = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Prev_Budg_MarTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_FebTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_JanTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_JunTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_MayTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_AprTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_SepTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_AugTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_JulTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_NovTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_OctTextBox = New System.Windows.Forms.TextBox
        Me.Prev_Budg_DecTextBox = New System.Windows.Forms.TextBox
        Me.Projected = New System.Windows.Forms.TabPage
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Button6 = New System.Windows.Forms.Button
        Me.ProjYTD = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.q3prb = New System.Windows.Forms.TextBox
        Me.q4prb = New System.Windows.Forms.TextBox
        Me.q2prb = New System.Windows.Forms.TextBox
        Me.lblq3prb = New System.Windows.Forms.Label
        Me.lblq4prb = New System.Windows.Forms.Label
        Me.lblq2prb = New System.Windows.Forms.Label
        Me.lblq1prb = New System.Windows.Forms.Label
        Me.q1prb = New System.Windows.Forms.TextBox
        Me.Proj_Budg_DecTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_NovTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_SepTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_AugTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_JulTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_OctTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_JunTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_MayTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_AprTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_MarTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_FebTextBox = New System.Windows.Forms.TextBox
        Me.Proj_Budg_JanTextBox = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.SyraLioHelpProvider = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GLAcctsTableAdapter.ClearBeforeFill = True
        Me.CheckBookTableAdapter.ClearBeforeFill = True
        Me.PropertyTableAdapter.ClearBeforeFill = True
        Me.GlAcctsTableAdapter1.ClearBeforeFill = True
        Me.TransTableAdapter.ClearBeforeFill = True
        Me.TreeTableAdapter.ClearBeforeFill = True
        Me.DefaultsBindingsource.DataMember = "GLAccts"
        Me.DefaultsBindingsource.DataSource = Me._2008dataDataSet
        Me.GLAcctsBindingSource.DataMember = "GLAccts"
        Me.GLAcctsBindingSource.DataSource = Me._2008dataDataSet
        Me.CheckBookBindingSource.DataMember = "CheckBook"
        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        Me.TransBindingSource.DataMember = "Trans"
        Me.TransBindingSource.DataSource = Me._2008dataDataSet
        Me.TreeBindingsource.DataMember = "GLAccts"
        Me.TreeBindingsource.DataSource = Me._2008dataDataSet
        '
        'GLAcctsBindingNavigator
        '
        Me.GLAcctsBindingNavigator.Name = "GLAcctsBindingNavigator"
        Me.GLAcctsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.GLAcctsBindingNavigatorSaveItem, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripButton4})
        Me.GLAcctsBindingNavigator.BindingSource = Me.GLAcctsBindingSource
        Me.GLAcctsBindingNavigator.AddNewItem = Nothing
        Me.GLAcctsBindingNavigator.DeleteItem = Nothing
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GLAcctsBindingNavigatorSaveItem.Name = "GLAcctsBindingNavigatorSaveItem"
        Me.GLAcctsBindingNavigatorSaveItem.Text = "Save"
        Me.GLAcctsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Find:"
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Print"
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GLAcctsBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.GLAcctsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.GLAcctsBindingNavigator.Size = New System.Drawing.Size(860, 25)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Size = New System.Drawing.Size(860, 475)
        Me.SplitContainer1.SplitterDistance = 250
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripComboBox2, Me.btnRecalc})
        Me.BindingNavigator1.BindingSource = Me.TransBindingSource
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Text = "Recalculate"
        Me.btnRecalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "Period:"
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"All", "Current Fiscal Year", "Previous Fiscal Year", "Previous Calendar Year", "Current Month", "Custom Dates..."})
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(160, 25)
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.Size = New System.Drawing.Size(598, 25)
        '
        'TreeView1
        '
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 25)
        Me.TreeView1.Size = New System.Drawing.Size(250, 450)
        '
        'Panel5
        '
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Size = New System.Drawing.Size(606, 196)
        '
        'UsrAcct2
        '
        Me.UsrAcct2.Name = "UsrAcct2"
        Me.UsrAcct2.Location = New System.Drawing.Point(214, 72)
        Me.UsrAcct2.Size = New System.Drawing.Size(230, 22)
        '
        'DefaultCashCheckBox
        '
        Me.DefaultCashCheckBox.Name = "DefaultCashCheckBox"
        Me.DefaultCashCheckBox.Location = New System.Drawing.Point(244, 8)
        Me.DefaultCashCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.DefaultCashCheckBox.Text = "Default Cash"
        Me.DefaultCashCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "DefaultCash", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'cmbProperty
        '
        Me.cmbProperty.Name = "cmbProperty"
        Me.cmbProperty.Location = New System.Drawing.Point(420, 8)
        Me.cmbProperty.Size = New System.Drawing.Size(160, 22)
        '
        'DefaultCashLabel
        '
        Me.DefaultCashLabel.Name = "DefaultCashLabel"
        Me.DefaultCashLabel.Location = New System.Drawing.Point(8, 34)
        Me.DefaultCashLabel.Size = New System.Drawing.Size(120, 22)
        Me.DefaultCashLabel.Text = ""
        Me.DefaultCashLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSet
        '
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Location = New System.Drawing.Point(134, 34)
        Me.btnSet.Size = New System.Drawing.Size(100, 22)
        Me.btnSet.Text = "Change..."
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.Location = New System.Drawing.Point(240, 34)
        Me.Label15.Size = New System.Drawing.Size(120, 22)
        Me.Label15.Text = "Starting balance:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AccountTextBox1
        '
        Me.AccountTextBox1.Name = "AccountTextBox1"
        Me.AccountTextBox1.Location = New System.Drawing.Point(8, 112)
        Me.AccountTextBox1.Size = New System.Drawing.Size(160, 22)
        Me.AccountTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Account", True))
        '
        'RadioButton2
        '
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(214, 46)
        Me.RadioButton2.Size = New System.Drawing.Size(230, 22)
        Me.RadioButton2.Text = "Under the account:"
        '
        'RadioButton1
        '
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton1.Size = New System.Drawing.Size(200, 22)
        Me.RadioButton1.Text = "A new category"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(320, 60)
        Me.TextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'Label115
        '
        Me.Label115.Name = "Label115"
        Me.Label115.Location = New System.Drawing.Point(8, 86)
        Me.Label115.Size = New System.Drawing.Size(120, 22)
        Me.Label115.Text = "Check Book Name:"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBook_NameTextBox
        '
        Me.CheckBook_NameTextBox.Name = "CheckBook_NameTextBox"
        Me.CheckBook_NameTextBox.Location = New System.Drawing.Point(134, 86)
        Me.CheckBook_NameTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'CurrentBalanceTextBox
        '
        Me.CurrentBalanceTextBox.Name = "CurrentBalanceTextBox"
        Me.CurrentBalanceTextBox.Location = New System.Drawing.Point(300, 86)
        Me.CurrentBalanceTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Fiscal_Start_BalanceTextBox
        '
        Me.Fiscal_Start_BalanceTextBox.Name = "Fiscal_Start_BalanceTextBox"
        Me.Fiscal_Start_BalanceTextBox.Location = New System.Drawing.Point(366, 34)
        Me.Fiscal_Start_BalanceTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Fiscal_Start_BalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Fiscal_Start_Balance", True))
        '
        'YTD_TotalTextBox
        '
        Me.YTD_TotalTextBox.Name = "YTD_TotalTextBox"
        Me.YTD_TotalTextBox.Location = New System.Drawing.Point(174, 112)
        Me.YTD_TotalTextBox.Size = New System.Drawing.Size(160, 22)
        Me.YTD_TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "YTD_Total", True))
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Location = New System.Drawing.Point(340, 112)
        Me.DescriptionTextBox.Size = New System.Drawing.Size(160, 22)
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Description", True))
        '
        'lblDefault
        '
        Me.lblDefault.Name = "lblDefault"
        Me.lblDefault.Location = New System.Drawing.Point(560, 150)
        Me.lblDefault.Size = New System.Drawing.Size(160, 22)
        Me.Panel5.AutoScroll = True
        '
        'Totals
        '
        Me.Totals.Name = "Totals"
        Me.Totals.Location = New System.Drawing.Point(560, 4)
        Me.Totals.Size = New System.Drawing.Size(230, 140)
        Me.Totals.Text = "Totals"
        '
        'NetCheckBox
        '
        Me.NetCheckBox.Name = "NetCheckBox"
        Me.NetCheckBox.Location = New System.Drawing.Point(8, 8)
        Me.NetCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.NetCheckBox.Text = "Net"
        Me.NetCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Net", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'PotentialCheckBox1
        '
        Me.PotentialCheckBox1.Name = "PotentialCheckBox1"
        Me.PotentialCheckBox1.Location = New System.Drawing.Point(8, 34)
        Me.PotentialCheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.PotentialCheckBox1.Text = "Potential"
        Me.PotentialCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Potential", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'OperatingCheckBox1
        '
        Me.OperatingCheckBox1.Name = "OperatingCheckBox1"
        Me.OperatingCheckBox1.Location = New System.Drawing.Point(8, 60)
        Me.OperatingCheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.OperatingCheckBox1.Text = "Operating"
        Me.OperatingCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Operating", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'TotalCheckBox
        '
        Me.TotalCheckBox.Name = "TotalCheckBox"
        Me.TotalCheckBox.Location = New System.Drawing.Point(8, 86)
        Me.TotalCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.TotalCheckBox.Text = "Total"
        Me.TotalCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Total", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'HeaderLabel1
        '
        Me.HeaderLabel1.Name = "HeaderLabel1"
        Me.HeaderLabel1.Location = New System.Drawing.Point(8, 112)
        Me.HeaderLabel1.Size = New System.Drawing.Size(120, 22)
        Me.HeaderLabel1.Text = ""
        Me.HeaderLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SubtotalCheckBox1
        '
        Me.SubtotalCheckBox1.Name = "SubtotalCheckBox1"
        Me.SubtotalCheckBox1.Location = New System.Drawing.Point(8, 138)
        Me.SubtotalCheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.SubtotalCheckBox1.Text = "Subtotal"
        Me.SubtotalCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'HeaderCheckBox1
        '
        Me.HeaderCheckBox1.Name = "HeaderCheckBox1"
        Me.HeaderCheckBox1.Location = New System.Drawing.Point(8, 164)
        Me.HeaderCheckBox1.Size = New System.Drawing.Size(170, 22)
        Me.HeaderCheckBox1.Text = "Header"
        Me.HeaderCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Header", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 138)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(540, 54)
        '
        'PotentialCheckBox
        '
        Me.PotentialCheckBox.Name = "PotentialCheckBox"
        Me.PotentialCheckBox.Location = New System.Drawing.Point(8, 8)
        Me.PotentialCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.PotentialCheckBox.Text = "Potential"
        Me.PotentialCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Potential", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'OperatingCheckBox
        '
        Me.OperatingCheckBox.Name = "OperatingCheckBox"
        Me.OperatingCheckBox.Location = New System.Drawing.Point(184, 8)
        Me.OperatingCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.OperatingCheckBox.Text = "Operating"
        Me.OperatingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Operating", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'SubtotalCheckBox
        '
        Me.SubtotalCheckBox.Name = "SubtotalCheckBox"
        Me.SubtotalCheckBox.Location = New System.Drawing.Point(360, 8)
        Me.SubtotalCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.SubtotalCheckBox.Text = "Subtotal"
        Me.SubtotalCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'HeaderCheckBox
        '
        Me.HeaderCheckBox.Name = "HeaderCheckBox"
        Me.HeaderCheckBox.Location = New System.Drawing.Point(8, 34)
        Me.HeaderCheckBox.Size = New System.Drawing.Size(170, 22)
        Me.HeaderCheckBox.Text = "Header"
        Me.HeaderCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Header", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TableLayoutPanel1.AutoScroll = True
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Size = New System.Drawing.Size(606, 150)
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7})
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 8
        Me.LineShape7.X2 = 590
        Me.LineShape7.Y1 = 144
        Me.LineShape7.Y2 = 144
        '
        'TabControl1
        '
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 150)
        Me.TabControl1.Size = New System.Drawing.Size(606, 325)
        '
        'Actuals
        '
        Me.Actuals.Name = "Actuals"
        Me.Actuals.Text = "Actuals"
        Me.Actuals.UseVisualStyleBackColor = True
        Me.Actuals.Location = New System.Drawing.Point(4, 22)
        Me.Actuals.Size = New System.Drawing.Size(598, 299)
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 259)
        Me.Panel3.Size = New System.Drawing.Size(598, 40)
        '
        'lblq3
        '
        Me.lblq3.Name = "lblq3"
        Me.lblq3.Location = New System.Drawing.Point(8, 8)
        Me.lblq3.Size = New System.Drawing.Size(80, 22)
        Me.lblq3.Text = ""
        Me.lblq3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(134, 8)
        Me.Label4.Size = New System.Drawing.Size(80, 22)
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq4
        '
        Me.lblq4.Name = "lblq4"
        Me.lblq4.Location = New System.Drawing.Point(260, 8)
        Me.lblq4.Size = New System.Drawing.Size(80, 22)
        Me.lblq4.Text = ""
        Me.lblq4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq2
        '
        Me.lblq2.Name = "lblq2"
        Me.lblq2.Location = New System.Drawing.Point(8, 34)
        Me.lblq2.Size = New System.Drawing.Size(80, 22)
        Me.lblq2.Text = "Q4:"
        Me.lblq2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'q4
        '
        Me.q4.Name = "q4"
        Me.q4.Location = New System.Drawing.Point(134, 34)
        Me.q4.Size = New System.Drawing.Size(160, 22)
        '
        'q3
        '
        Me.q3.Name = "q3"
        Me.q3.Location = New System.Drawing.Point(300, 34)
        Me.q3.Size = New System.Drawing.Size(160, 22)
        '
        'q2
        '
        Me.q2.Name = "q2"
        Me.q2.Location = New System.Drawing.Point(8, 60)
        Me.q2.Size = New System.Drawing.Size(160, 22)
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(174, 60)
        Me.Label12.Size = New System.Drawing.Size(80, 22)
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(300, 60)
        Me.Label6.Size = New System.Drawing.Size(80, 22)
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(426, 60)
        Me.Label9.Size = New System.Drawing.Size(80, 22)
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(8, 86)
        Me.Label10.Size = New System.Drawing.Size(80, 22)
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.Location = New System.Drawing.Point(134, 86)
        Me.Label8.Size = New System.Drawing.Size(80, 22)
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Location = New System.Drawing.Point(260, 86)
        Me.Label7.Size = New System.Drawing.Size(80, 22)
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(386, 86)
        Me.Label11.Size = New System.Drawing.Size(80, 22)
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(8, 112)
        Me.Label5.Size = New System.Drawing.Size(80, 22)
        Me.Label5.Text = "Hist Apr:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Hist_AprTextBox
        '
        Me.Hist_AprTextBox.Name = "Hist_AprTextBox"
        Me.Hist_AprTextBox.Location = New System.Drawing.Point(134, 112)
        Me.Hist_AprTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_AprTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Apr", True))
        '
        'Hist_MayTextBox
        '
        Me.Hist_MayTextBox.Name = "Hist_MayTextBox"
        Me.Hist_MayTextBox.Location = New System.Drawing.Point(300, 112)
        Me.Hist_MayTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_MayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_May", True))
        '
        'Hist_JunTextBox
        '
        Me.Hist_JunTextBox.Name = "Hist_JunTextBox"
        Me.Hist_JunTextBox.Location = New System.Drawing.Point(8, 138)
        Me.Hist_JunTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_JunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Jun", True))
        '
        'Hist_JulTextBox
        '
        Me.Hist_JulTextBox.Name = "Hist_JulTextBox"
        Me.Hist_JulTextBox.Location = New System.Drawing.Point(174, 138)
        Me.Hist_JulTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_JulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Jul", True))
        '
        'Hist_AugTextBox
        '
        Me.Hist_AugTextBox.Name = "Hist_AugTextBox"
        Me.Hist_AugTextBox.Location = New System.Drawing.Point(340, 138)
        Me.Hist_AugTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_AugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Aug", True))
        '
        'Hist_DecTextBox
        '
        Me.Hist_DecTextBox.Name = "Hist_DecTextBox"
        Me.Hist_DecTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Hist_DecTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_DecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Dec", True))
        '
        'Hist_SepTextBox
        '
        Me.Hist_SepTextBox.Name = "Hist_SepTextBox"
        Me.Hist_SepTextBox.Location = New System.Drawing.Point(174, 164)
        Me.Hist_SepTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_SepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Sep", True))
        '
        'q1
        '
        Me.q1.Name = "q1"
        Me.q1.Location = New System.Drawing.Point(340, 164)
        Me.q1.Size = New System.Drawing.Size(160, 22)
        '
        'Hist_MarTextBox
        '
        Me.Hist_MarTextBox.Name = "Hist_MarTextBox"
        Me.Hist_MarTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Hist_MarTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_MarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Mar", True))
        '
        'Hist_FebTextBox
        '
        Me.Hist_FebTextBox.Name = "Hist_FebTextBox"
        Me.Hist_FebTextBox.Location = New System.Drawing.Point(174, 190)
        Me.Hist_FebTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_FebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Feb", True))
        '
        'Hist_JanTextBox
        '
        Me.Hist_JanTextBox.Name = "Hist_JanTextBox"
        Me.Hist_JanTextBox.Location = New System.Drawing.Point(340, 190)
        Me.Hist_JanTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_JanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Jan", True))
        '
        'lblq1
        '
        Me.lblq1.Name = "lblq1"
        Me.lblq1.Location = New System.Drawing.Point(8, 216)
        Me.lblq1.Size = New System.Drawing.Size(80, 22)
        Me.lblq1.Text = ""
        Me.lblq1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Location = New System.Drawing.Point(134, 216)
        Me.Label3.Size = New System.Drawing.Size(80, 22)
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Location = New System.Drawing.Point(260, 216)
        Me.Label2.Size = New System.Drawing.Size(80, 22)
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(8, 242)
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.Text = "Hist Nov:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Hist_NovTextBox
        '
        Me.Hist_NovTextBox.Name = "Hist_NovTextBox"
        Me.Hist_NovTextBox.Location = New System.Drawing.Point(134, 242)
        Me.Hist_NovTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Nov", True))
        '
        'Hist_OctTextBox
        '
        Me.Hist_OctTextBox.Name = "Hist_OctTextBox"
        Me.Hist_OctTextBox.Location = New System.Drawing.Point(300, 242)
        Me.Hist_OctTextBox.Size = New System.Drawing.Size(90, 22)
        Me.Hist_OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Hist_Oct", True))
        Me.Actuals.AutoScroll = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Size = New System.Drawing.Size(598, 299)
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 8
        Me.LineShape2.X2 = 582
        Me.LineShape2.Y1 = 293
        Me.LineShape2.Y2 = 293
        '
        'Budget
        '
        Me.Budget.Name = "Budget"
        Me.Budget.Text = "Budget"
        Me.Budget.UseVisualStyleBackColor = True
        Me.Budget.Location = New System.Drawing.Point(4, 22)
        Me.Budget.Size = New System.Drawing.Size(598, 299)
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.ColumnCount = 6
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 179)
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(598, 120)
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Location = New System.Drawing.Point(8, 8)
        Me.TextBox66.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Location = New System.Drawing.Point(174, 8)
        Me.TextBox67.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Location = New System.Drawing.Point(340, 8)
        Me.TextBox68.Size = New System.Drawing.Size(160, 22)
        '
        'Label53
        '
        Me.Label53.Name = "Label53"
        Me.Label53.Location = New System.Drawing.Point(8, 34)
        Me.Label53.Size = New System.Drawing.Size(120, 22)
        Me.Label53.Text = ""
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Name = "Label70"
        Me.Label70.Location = New System.Drawing.Point(134, 34)
        Me.Label70.Size = New System.Drawing.Size(120, 22)
        Me.Label70.Text = ""
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Name = "Label71"
        Me.Label71.Location = New System.Drawing.Point(260, 34)
        Me.Label71.Size = New System.Drawing.Size(120, 22)
        Me.Label71.Text = ""
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Name = "Label72"
        Me.Label72.Location = New System.Drawing.Point(8, 60)
        Me.Label72.Size = New System.Drawing.Size(120, 22)
        Me.Label72.Text = ""
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Location = New System.Drawing.Point(134, 60)
        Me.TextBox69.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Location = New System.Drawing.Point(300, 60)
        Me.TextBox70.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Location = New System.Drawing.Point(8, 86)
        Me.TextBox71.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Location = New System.Drawing.Point(174, 86)
        Me.TextBox72.Size = New System.Drawing.Size(160, 22)
        '
        'Label73
        '
        Me.Label73.Name = "Label73"
        Me.Label73.Location = New System.Drawing.Point(340, 86)
        Me.Label73.Size = New System.Drawing.Size(120, 22)
        Me.Label73.Text = ""
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Name = "Label74"
        Me.Label74.Location = New System.Drawing.Point(466, 86)
        Me.Label74.Size = New System.Drawing.Size(120, 22)
        Me.Label74.Text = ""
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Name = "Label75"
        Me.Label75.Location = New System.Drawing.Point(8, 112)
        Me.Label75.Size = New System.Drawing.Size(120, 22)
        Me.Label75.Text = ""
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Location = New System.Drawing.Point(134, 112)
        Me.TextBox73.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Location = New System.Drawing.Point(300, 112)
        Me.TextBox74.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Location = New System.Drawing.Point(8, 138)
        Me.TextBox75.Size = New System.Drawing.Size(160, 22)
        '
        'Label76
        '
        Me.Label76.Name = "Label76"
        Me.Label76.Location = New System.Drawing.Point(174, 138)
        Me.Label76.Size = New System.Drawing.Size(120, 22)
        Me.Label76.Text = ""
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Name = "Label77"
        Me.Label77.Location = New System.Drawing.Point(300, 138)
        Me.Label77.Size = New System.Drawing.Size(120, 22)
        Me.Label77.Text = ""
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.Name = "Label78"
        Me.Label78.Location = New System.Drawing.Point(8, 164)
        Me.Label78.Size = New System.Drawing.Size(120, 22)
        Me.Label78.Text = ""
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Location = New System.Drawing.Point(134, 164)
        Me.TextBox76.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Location = New System.Drawing.Point(300, 164)
        Me.TextBox77.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Location = New System.Drawing.Point(8, 190)
        Me.TextBox78.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Location = New System.Drawing.Point(174, 190)
        Me.TextBox79.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Location = New System.Drawing.Point(340, 190)
        Me.TextBox80.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Location = New System.Drawing.Point(8, 216)
        Me.TextBox81.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Location = New System.Drawing.Point(174, 216)
        Me.TextBox82.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Location = New System.Drawing.Point(340, 216)
        Me.TextBox83.Size = New System.Drawing.Size(160, 22)
        '
        'Label79
        '
        Me.Label79.Name = "Label79"
        Me.Label79.Location = New System.Drawing.Point(8, 242)
        Me.Label79.Size = New System.Drawing.Size(120, 22)
        Me.Label79.Text = ""
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Name = "Label80"
        Me.Label80.Location = New System.Drawing.Point(134, 242)
        Me.Label80.Size = New System.Drawing.Size(120, 22)
        Me.Label80.Text = ""
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.Name = "Label81"
        Me.Label81.Location = New System.Drawing.Point(260, 242)
        Me.Label81.Size = New System.Drawing.Size(120, 22)
        Me.Label81.Text = ""
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Name = "Label82"
        Me.Label82.Location = New System.Drawing.Point(386, 242)
        Me.Label82.Size = New System.Drawing.Size(120, 22)
        Me.Label82.Text = ""
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.Name = "Label83"
        Me.Label83.Location = New System.Drawing.Point(8, 268)
        Me.Label83.Size = New System.Drawing.Size(120, 22)
        Me.Label83.Text = ""
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel6.AutoScroll = True
        '
        'Label30
        '
        Me.Label30.Name = "Label30"
        Me.Label30.Location = New System.Drawing.Point(8, 8)
        Me.Label30.Size = New System.Drawing.Size(120, 22)
        Me.Label30.Text = ""
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Location = New System.Drawing.Point(134, 8)
        Me.Label32.Size = New System.Drawing.Size(120, 22)
        Me.Label32.Text = ""
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(260, 8)
        Me.Label33.Size = New System.Drawing.Size(120, 22)
        Me.Label33.Text = ""
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Location = New System.Drawing.Point(386, 8)
        Me.Label34.Size = New System.Drawing.Size(120, 22)
        Me.Label34.Text = ""
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Name = "Label35"
        Me.Label35.Location = New System.Drawing.Point(8, 34)
        Me.Label35.Size = New System.Drawing.Size(120, 22)
        Me.Label35.Text = ""
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Name = "Label36"
        Me.Label36.Location = New System.Drawing.Point(134, 34)
        Me.Label36.Size = New System.Drawing.Size(120, 22)
        Me.Label36.Text = ""
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.Location = New System.Drawing.Point(260, 34)
        Me.Label37.Size = New System.Drawing.Size(120, 22)
        Me.Label37.Text = ""
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.Location = New System.Drawing.Point(386, 34)
        Me.Label38.Size = New System.Drawing.Size(120, 22)
        Me.Label38.Text = ""
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Name = "Label39"
        Me.Label39.Location = New System.Drawing.Point(8, 60)
        Me.Label39.Size = New System.Drawing.Size(120, 22)
        Me.Label39.Text = ""
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.Location = New System.Drawing.Point(134, 60)
        Me.Label40.Size = New System.Drawing.Size(120, 22)
        Me.Label40.Text = ""
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(260, 60)
        Me.Label14.Size = New System.Drawing.Size(120, 22)
        Me.Label14.Text = ""
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(386, 60)
        Me.Label13.Size = New System.Drawing.Size(120, 22)
        Me.Label13.Text = ""
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Location = New System.Drawing.Point(512, 60)
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        '
        'lblq4b
        '
        Me.lblq4b.Name = "lblq4b"
        Me.lblq4b.Location = New System.Drawing.Point(8, 86)
        Me.lblq4b.Size = New System.Drawing.Size(120, 22)
        Me.lblq4b.Text = ""
        Me.lblq4b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(134, 86)
        Me.Label17.Size = New System.Drawing.Size(120, 22)
        Me.Label17.Text = ""
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(260, 86)
        Me.Label18.Size = New System.Drawing.Size(120, 22)
        Me.Label18.Text = ""
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(386, 86)
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.Text = ""
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(8, 112)
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.Text = ""
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(134, 112)
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.Text = ""
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(260, 112)
        Me.Label22.Size = New System.Drawing.Size(120, 22)
        Me.Label22.Text = ""
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(386, 112)
        Me.Label23.Size = New System.Drawing.Size(120, 22)
        Me.Label23.Text = ""
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(8, 138)
        Me.Label24.Size = New System.Drawing.Size(120, 22)
        Me.Label24.Text = ""
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(134, 138)
        Me.Label25.Size = New System.Drawing.Size(120, 22)
        Me.Label25.Text = "Q1b:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'q1b
        '
        Me.q1b.Name = "q1b"
        Me.q1b.Location = New System.Drawing.Point(260, 138)
        Me.q1b.Size = New System.Drawing.Size(160, 22)
        '
        'q2b
        '
        Me.q2b.Name = "q2b"
        Me.q2b.Location = New System.Drawing.Point(426, 138)
        Me.q2b.Size = New System.Drawing.Size(160, 22)
        '
        'q3b
        '
        Me.q3b.Name = "q3b"
        Me.q3b.Location = New System.Drawing.Point(8, 164)
        Me.q3b.Size = New System.Drawing.Size(160, 22)
        '
        'q4b
        '
        Me.q4b.Name = "q4b"
        Me.q4b.Location = New System.Drawing.Point(174, 164)
        Me.q4b.Size = New System.Drawing.Size(160, 22)
        '
        'lblq1b
        '
        Me.lblq1b.Name = "lblq1b"
        Me.lblq1b.Location = New System.Drawing.Point(340, 164)
        Me.lblq1b.Size = New System.Drawing.Size(120, 22)
        Me.lblq1b.Text = ""
        Me.lblq1b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq2b
        '
        Me.lblq2b.Name = "lblq2b"
        Me.lblq2b.Location = New System.Drawing.Point(466, 164)
        Me.lblq2b.Size = New System.Drawing.Size(120, 22)
        Me.lblq2b.Text = ""
        Me.lblq2b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq3b
        '
        Me.lblq3b.Name = "lblq3b"
        Me.lblq3b.Location = New System.Drawing.Point(8, 190)
        Me.lblq3b.Size = New System.Drawing.Size(120, 22)
        Me.lblq3b.Text = ""
        Me.lblq3b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAt
        '
        Me.lblAt.Name = "lblAt"
        Me.lblAt.Location = New System.Drawing.Point(134, 190)
        Me.lblAt.Size = New System.Drawing.Size(120, 22)
        Me.lblAt.Text = ""
        Me.lblAt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(260, 190)
        Me.Button2.Size = New System.Drawing.Size(100, 22)
        Me.Button2.Text = "Spread"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtAnnual
        '
        Me.txtAnnual.Name = "txtAnnual"
        Me.txtAnnual.Location = New System.Drawing.Point(366, 190)
        Me.txtAnnual.Size = New System.Drawing.Size(160, 22)
        '
        'Label301
        '
        Me.Label301.Name = "Label301"
        Me.Label301.Location = New System.Drawing.Point(8, 216)
        Me.Label301.Size = New System.Drawing.Size(120, 22)
        Me.Label301.Text = ""
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(134, 216)
        Me.Button3.Size = New System.Drawing.Size(100, 22)
        Me.Button3.Text = "Copy"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label310
        '
        Me.Label310.Name = "Label310"
        Me.Label310.Location = New System.Drawing.Point(240, 216)
        Me.Label310.Size = New System.Drawing.Size(120, 22)
        Me.Label310.Text = "Budg Sep:"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Budg_SepTextBox
        '
        Me.Budg_SepTextBox.Name = "Budg_SepTextBox"
        Me.Budg_SepTextBox.Location = New System.Drawing.Point(366, 216)
        Me.Budg_SepTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_SepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Sep", True))
        '
        'Budg_AugTextBox
        '
        Me.Budg_AugTextBox.Name = "Budg_AugTextBox"
        Me.Budg_AugTextBox.Location = New System.Drawing.Point(8, 242)
        Me.Budg_AugTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_AugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Aug", True))
        '
        'Budg_JulTextBox
        '
        Me.Budg_JulTextBox.Name = "Budg_JulTextBox"
        Me.Budg_JulTextBox.Location = New System.Drawing.Point(174, 242)
        Me.Budg_JulTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_JulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Jul", True))
        '
        'Budg_JunTextBox
        '
        Me.Budg_JunTextBox.Name = "Budg_JunTextBox"
        Me.Budg_JunTextBox.Location = New System.Drawing.Point(340, 242)
        Me.Budg_JunTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_JunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Jun", True))
        '
        'Budg_MayTextBox
        '
        Me.Budg_MayTextBox.Name = "Budg_MayTextBox"
        Me.Budg_MayTextBox.Location = New System.Drawing.Point(8, 268)
        Me.Budg_MayTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_MayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_May", True))
        '
        'Budg_AprTextBox
        '
        Me.Budg_AprTextBox.Name = "Budg_AprTextBox"
        Me.Budg_AprTextBox.Location = New System.Drawing.Point(174, 268)
        Me.Budg_AprTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_AprTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Apr", True))
        '
        'Budg_MarTextBox
        '
        Me.Budg_MarTextBox.Name = "Budg_MarTextBox"
        Me.Budg_MarTextBox.Location = New System.Drawing.Point(340, 268)
        Me.Budg_MarTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_MarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Mar", True))
        '
        'Budg_FebTextBox
        '
        Me.Budg_FebTextBox.Name = "Budg_FebTextBox"
        Me.Budg_FebTextBox.Location = New System.Drawing.Point(8, 294)
        Me.Budg_FebTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_FebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Feb", True))
        '
        'Budg_JanTextBox
        '
        Me.Budg_JanTextBox.Name = "Budg_JanTextBox"
        Me.Budg_JanTextBox.Location = New System.Drawing.Point(174, 294)
        Me.Budg_JanTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_JanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Jan", True))
        '
        'Budg_DecTextBox
        '
        Me.Budg_DecTextBox.Name = "Budg_DecTextBox"
        Me.Budg_DecTextBox.Location = New System.Drawing.Point(340, 294)
        Me.Budg_DecTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_DecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Dec", True))
        '
        'Budg_NovTextBox
        '
        Me.Budg_NovTextBox.Name = "Budg_NovTextBox"
        Me.Budg_NovTextBox.Location = New System.Drawing.Point(8, 320)
        Me.Budg_NovTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Nov", True))
        '
        'Budg_OctTextBox
        '
        Me.Budg_OctTextBox.Name = "Budg_OctTextBox"
        Me.Budg_OctTextBox.Location = New System.Drawing.Point(174, 320)
        Me.Budg_OctTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Budg_OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Budg_Oct", True))
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.Location = New System.Drawing.Point(340, 320)
        Me.Label31.Size = New System.Drawing.Size(120, 22)
        Me.Label31.Text = ""
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Budget.AutoScroll = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Size = New System.Drawing.Size(598, 299)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 8
        Me.LineShape1.X2 = 582
        Me.LineShape1.Y1 = 293
        Me.LineShape1.Y2 = 293
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Size = New System.Drawing.Size(598, 299)
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 8
        Me.LineShape3.X2 = 582
        Me.LineShape3.Y1 = 293
        Me.LineShape3.Y2 = 293
        '
        'History
        '
        Me.History.Name = "History"
        Me.History.Text = "History"
        Me.History.UseVisualStyleBackColor = True
        Me.History.Location = New System.Drawing.Point(4, 22)
        Me.History.Size = New System.Drawing.Size(598, 299)
        '
        'Q1P
        '
        Me.Q1P.Name = "Q1P"
        Me.Q1P.Location = New System.Drawing.Point(8, 8)
        Me.Q1P.Size = New System.Drawing.Size(160, 22)
        '
        'LBLQ3P
        '
        Me.LBLQ3P.Name = "LBLQ3P"
        Me.LBLQ3P.Location = New System.Drawing.Point(174, 8)
        Me.LBLQ3P.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ3P.Text = ""
        Me.LBLQ3P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLQ4P
        '
        Me.LBLQ4P.Name = "LBLQ4P"
        Me.LBLQ4P.Location = New System.Drawing.Point(300, 8)
        Me.LBLQ4P.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ4P.Text = ""
        Me.LBLQ4P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLQ2P
        '
        Me.LBLQ2P.Name = "LBLQ2P"
        Me.LBLQ2P.Location = New System.Drawing.Point(8, 34)
        Me.LBLQ2P.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ2P.Text = "Q2 P:"
        Me.LBLQ2P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Q2P
        '
        Me.Q2P.Name = "Q2P"
        Me.Q2P.Location = New System.Drawing.Point(134, 34)
        Me.Q2P.Size = New System.Drawing.Size(160, 22)
        '
        'Q3P
        '
        Me.Q3P.Name = "Q3P"
        Me.Q3P.Location = New System.Drawing.Point(300, 34)
        Me.Q3P.Size = New System.Drawing.Size(160, 22)
        '
        'Q4P
        '
        Me.Q4P.Name = "Q4P"
        Me.Q4P.Location = New System.Drawing.Point(8, 60)
        Me.Q4P.Size = New System.Drawing.Size(160, 22)
        '
        'LBLQ1P
        '
        Me.LBLQ1P.Name = "LBLQ1P"
        Me.LBLQ1P.Location = New System.Drawing.Point(174, 60)
        Me.LBLQ1P.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ1P.Text = ""
        Me.LBLQ1P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Name = "Label41"
        Me.Label41.Location = New System.Drawing.Point(300, 60)
        Me.Label41.Size = New System.Drawing.Size(120, 22)
        Me.Label41.Text = ""
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.Location = New System.Drawing.Point(426, 60)
        Me.Label42.Size = New System.Drawing.Size(120, 22)
        Me.Label42.Text = ""
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Name = "Label43"
        Me.Label43.Location = New System.Drawing.Point(8, 86)
        Me.Label43.Size = New System.Drawing.Size(120, 22)
        Me.Label43.Text = ""
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Name = "Label44"
        Me.Label44.Location = New System.Drawing.Point(134, 86)
        Me.Label44.Size = New System.Drawing.Size(120, 22)
        Me.Label44.Text = ""
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Name = "Label45"
        Me.Label45.Location = New System.Drawing.Point(260, 86)
        Me.Label45.Size = New System.Drawing.Size(120, 22)
        Me.Label45.Text = ""
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Name = "Label46"
        Me.Label46.Location = New System.Drawing.Point(386, 86)
        Me.Label46.Size = New System.Drawing.Size(120, 22)
        Me.Label46.Text = ""
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Name = "Label47"
        Me.Label47.Location = New System.Drawing.Point(8, 112)
        Me.Label47.Size = New System.Drawing.Size(120, 22)
        Me.Label47.Text = ""
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Name = "Label48"
        Me.Label48.Location = New System.Drawing.Point(134, 112)
        Me.Label48.Size = New System.Drawing.Size(120, 22)
        Me.Label48.Text = ""
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Location = New System.Drawing.Point(260, 112)
        Me.Label49.Size = New System.Drawing.Size(120, 22)
        Me.Label49.Text = ""
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(386, 112)
        Me.Label50.Size = New System.Drawing.Size(120, 22)
        Me.Label50.Text = ""
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Name = "Label51"
        Me.Label51.Location = New System.Drawing.Point(8, 138)
        Me.Label51.Size = New System.Drawing.Size(120, 22)
        Me.Label51.Text = ""
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Name = "Label52"
        Me.Label52.Location = New System.Drawing.Point(134, 138)
        Me.Label52.Size = New System.Drawing.Size(120, 22)
        Me.Label52.Text = "Prev Hist Jan:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Prev_Hist_JanTextBox
        '
        Me.Prev_Hist_JanTextBox.Name = "Prev_Hist_JanTextBox"
        Me.Prev_Hist_JanTextBox.Location = New System.Drawing.Point(260, 138)
        Me.Prev_Hist_JanTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_JanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Jan", True))
        '
        'Prev_Hist_DecTextBox
        '
        Me.Prev_Hist_DecTextBox.Name = "Prev_Hist_DecTextBox"
        Me.Prev_Hist_DecTextBox.Location = New System.Drawing.Point(426, 138)
        Me.Prev_Hist_DecTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_DecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Dec", True))
        '
        'Prev_Hist_NovTextBox
        '
        Me.Prev_Hist_NovTextBox.Name = "Prev_Hist_NovTextBox"
        Me.Prev_Hist_NovTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Prev_Hist_NovTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Nov", True))
        '
        'Prev_Hist_OctTextBox
        '
        Me.Prev_Hist_OctTextBox.Name = "Prev_Hist_OctTextBox"
        Me.Prev_Hist_OctTextBox.Location = New System.Drawing.Point(174, 164)
        Me.Prev_Hist_OctTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Oct", True))
        '
        'Prev_Hist_SepTextBox
        '
        Me.Prev_Hist_SepTextBox.Name = "Prev_Hist_SepTextBox"
        Me.Prev_Hist_SepTextBox.Location = New System.Drawing.Point(340, 164)
        Me.Prev_Hist_SepTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_SepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Sep", True))
        '
        'Prev_Hist_AugTextBox
        '
        Me.Prev_Hist_AugTextBox.Name = "Prev_Hist_AugTextBox"
        Me.Prev_Hist_AugTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Prev_Hist_AugTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_AugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Aug", True))
        '
        'Prev_Hist_JulTextBox
        '
        Me.Prev_Hist_JulTextBox.Name = "Prev_Hist_JulTextBox"
        Me.Prev_Hist_JulTextBox.Location = New System.Drawing.Point(174, 190)
        Me.Prev_Hist_JulTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_JulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Jul", True))
        '
        'Prev_Hist_JunTextBox
        '
        Me.Prev_Hist_JunTextBox.Name = "Prev_Hist_JunTextBox"
        Me.Prev_Hist_JunTextBox.Location = New System.Drawing.Point(340, 190)
        Me.Prev_Hist_JunTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_JunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Jun", True))
        '
        'Prev_Hist_MayTextBox
        '
        Me.Prev_Hist_MayTextBox.Name = "Prev_Hist_MayTextBox"
        Me.Prev_Hist_MayTextBox.Location = New System.Drawing.Point(8, 216)
        Me.Prev_Hist_MayTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_MayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_May", True))
        '
        'Prev_Hist_MarTextBox
        '
        Me.Prev_Hist_MarTextBox.Name = "Prev_Hist_MarTextBox"
        Me.Prev_Hist_MarTextBox.Location = New System.Drawing.Point(174, 216)
        Me.Prev_Hist_MarTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_MarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Mar", True))
        '
        'Prev_Hist_FebTextBox
        '
        Me.Prev_Hist_FebTextBox.Name = "Prev_Hist_FebTextBox"
        Me.Prev_Hist_FebTextBox.Location = New System.Drawing.Point(340, 216)
        Me.Prev_Hist_FebTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_FebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Feb", True))
        '
        'Prev_Hist_AprTextBox
        '
        Me.Prev_Hist_AprTextBox.Name = "Prev_Hist_AprTextBox"
        Me.Prev_Hist_AprTextBox.Location = New System.Drawing.Point(8, 242)
        Me.Prev_Hist_AprTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Hist_AprTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Hist_Apr", True))
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.Location = New System.Drawing.Point(174, 242)
        Me.Label28.Size = New System.Drawing.Size(120, 22)
        Me.Label28.Text = ""
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.Location = New System.Drawing.Point(300, 242)
        Me.Label26.Size = New System.Drawing.Size(120, 22)
        Me.Label26.Text = ""
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.Location = New System.Drawing.Point(426, 242)
        Me.Label27.Size = New System.Drawing.Size(120, 22)
        Me.Label27.Text = ""
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlHolder
        '
        Me.pnlHolder.Name = "pnlHolder"
        Me.pnlHolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHolder.Location = New System.Drawing.Point(0, 0)
        Me.pnlHolder.Size = New System.Drawing.Size(598, 299)
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.ColumnCount = 6
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 149)
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(598, 150)
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Location = New System.Drawing.Point(8, 8)
        Me.TextBox86.Size = New System.Drawing.Size(160, 22)
        '
        'Label87
        '
        Me.Label87.Name = "Label87"
        Me.Label87.Location = New System.Drawing.Point(174, 8)
        Me.Label87.Size = New System.Drawing.Size(120, 22)
        Me.Label87.Text = ""
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.Name = "Label88"
        Me.Label88.Location = New System.Drawing.Point(300, 8)
        Me.Label88.Size = New System.Drawing.Size(120, 22)
        Me.Label88.Text = ""
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.Name = "Label89"
        Me.Label89.Location = New System.Drawing.Point(426, 8)
        Me.Label89.Size = New System.Drawing.Size(120, 22)
        Me.Label89.Text = ""
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.Name = "Label90"
        Me.Label90.Location = New System.Drawing.Point(8, 34)
        Me.Label90.Size = New System.Drawing.Size(120, 22)
        Me.Label90.Text = ""
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.Name = "Label91"
        Me.Label91.Location = New System.Drawing.Point(134, 34)
        Me.Label91.Size = New System.Drawing.Size(120, 22)
        Me.Label91.Text = ""
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Location = New System.Drawing.Point(260, 34)
        Me.TextBox87.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Location = New System.Drawing.Point(426, 34)
        Me.TextBox88.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Location = New System.Drawing.Point(8, 60)
        Me.TextBox89.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Location = New System.Drawing.Point(174, 60)
        Me.TextBox90.Size = New System.Drawing.Size(160, 22)
        '
        'Label92
        '
        Me.Label92.Name = "Label92"
        Me.Label92.Location = New System.Drawing.Point(340, 60)
        Me.Label92.Size = New System.Drawing.Size(120, 22)
        Me.Label92.Text = ""
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.Name = "Label93"
        Me.Label93.Location = New System.Drawing.Point(466, 60)
        Me.Label93.Size = New System.Drawing.Size(120, 22)
        Me.Label93.Text = ""
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.Name = "Label94"
        Me.Label94.Location = New System.Drawing.Point(8, 86)
        Me.Label94.Size = New System.Drawing.Size(120, 22)
        Me.Label94.Text = ""
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Location = New System.Drawing.Point(134, 86)
        Me.TextBox91.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Location = New System.Drawing.Point(300, 86)
        Me.TextBox92.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Location = New System.Drawing.Point(8, 112)
        Me.TextBox93.Size = New System.Drawing.Size(160, 22)
        '
        'Label95
        '
        Me.Label95.Name = "Label95"
        Me.Label95.Location = New System.Drawing.Point(174, 112)
        Me.Label95.Size = New System.Drawing.Size(120, 22)
        Me.Label95.Text = ""
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label96
        '
        Me.Label96.Name = "Label96"
        Me.Label96.Location = New System.Drawing.Point(300, 112)
        Me.Label96.Size = New System.Drawing.Size(120, 22)
        Me.Label96.Text = ""
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Me.Label97.Name = "Label97"
        Me.Label97.Location = New System.Drawing.Point(8, 138)
        Me.Label97.Size = New System.Drawing.Size(120, 22)
        Me.Label97.Text = ""
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Location = New System.Drawing.Point(134, 138)
        Me.TextBox94.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Location = New System.Drawing.Point(300, 138)
        Me.TextBox95.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Location = New System.Drawing.Point(8, 164)
        Me.TextBox96.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Location = New System.Drawing.Point(174, 164)
        Me.TextBox97.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Location = New System.Drawing.Point(340, 164)
        Me.TextBox98.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Location = New System.Drawing.Point(8, 190)
        Me.TextBox99.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Location = New System.Drawing.Point(174, 190)
        Me.TextBox100.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Location = New System.Drawing.Point(340, 190)
        Me.TextBox101.Size = New System.Drawing.Size(160, 22)
        '
        'Label98
        '
        Me.Label98.Name = "Label98"
        Me.Label98.Location = New System.Drawing.Point(8, 216)
        Me.Label98.Size = New System.Drawing.Size(120, 22)
        Me.Label98.Text = ""
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.Name = "Label99"
        Me.Label99.Location = New System.Drawing.Point(134, 216)
        Me.Label99.Size = New System.Drawing.Size(120, 22)
        Me.Label99.Text = ""
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.Name = "Label100"
        Me.Label100.Location = New System.Drawing.Point(260, 216)
        Me.Label100.Size = New System.Drawing.Size(120, 22)
        Me.Label100.Text = ""
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Me.Label101.Name = "Label101"
        Me.Label101.Location = New System.Drawing.Point(386, 216)
        Me.Label101.Size = New System.Drawing.Size(120, 22)
        Me.Label101.Text = ""
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.Name = "Label102"
        Me.Label102.Location = New System.Drawing.Point(8, 242)
        Me.Label102.Size = New System.Drawing.Size(120, 22)
        Me.Label102.Text = ""
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label103
        '
        Me.Label103.Name = "Label103"
        Me.Label103.Location = New System.Drawing.Point(134, 242)
        Me.Label103.Size = New System.Drawing.Size(120, 22)
        Me.Label103.Text = ""
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel7.AutoScroll = True
        '
        'Label84
        '
        Me.Label84.Name = "Label84"
        Me.Label84.Location = New System.Drawing.Point(8, 8)
        Me.Label84.Size = New System.Drawing.Size(120, 22)
        Me.Label84.Text = ""
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.Name = "Label86"
        Me.Label86.Location = New System.Drawing.Point(134, 8)
        Me.Label86.Size = New System.Drawing.Size(120, 22)
        Me.Label86.Text = ""
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Location = New System.Drawing.Point(260, 8)
        Me.TextBox84.Size = New System.Drawing.Size(160, 22)
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Location = New System.Drawing.Point(426, 8)
        Me.TextBox85.Size = New System.Drawing.Size(160, 22)
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(8, 34)
        Me.Button4.Size = New System.Drawing.Size(100, 22)
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'prevannual
        '
        Me.prevannual.Name = "prevannual"
        Me.prevannual.Location = New System.Drawing.Point(114, 34)
        Me.prevannual.Size = New System.Drawing.Size(160, 22)
        '
        'Label105
        '
        Me.Label105.Name = "Label105"
        Me.Label105.Location = New System.Drawing.Point(280, 34)
        Me.Label105.Size = New System.Drawing.Size(120, 22)
        Me.Label105.Text = ""
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.Name = "Label108"
        Me.Label108.Location = New System.Drawing.Point(8, 60)
        Me.Label108.Size = New System.Drawing.Size(120, 22)
        Me.Label108.Text = "PREVYTD:"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PREVYTD
        '
        Me.PREVYTD.Name = "PREVYTD"
        Me.PREVYTD.Location = New System.Drawing.Point(134, 60)
        Me.PREVYTD.Size = New System.Drawing.Size(160, 22)
        Me.PREVYTD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_YTD", True))
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Size = New System.Drawing.Size(598, 299)
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 8
        Me.LineShape4.X2 = 582
        Me.LineShape4.Y1 = 293
        Me.LineShape4.Y2 = 293
        '
        'PrevBudget
        '
        Me.PrevBudget.Name = "PrevBudget"
        Me.PrevBudget.Text = "Previous Budget"
        Me.PrevBudget.UseVisualStyleBackColor = True
        Me.PrevBudget.Location = New System.Drawing.Point(4, 22)
        Me.PrevBudget.Size = New System.Drawing.Size(598, 299)
        '
        'LBLQ3PB
        '
        Me.LBLQ3PB.Name = "LBLQ3PB"
        Me.LBLQ3PB.Location = New System.Drawing.Point(8, 8)
        Me.LBLQ3PB.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ3PB.Text = ""
        Me.LBLQ3PB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.Name = "Label69"
        Me.Label69.Location = New System.Drawing.Point(134, 8)
        Me.Label69.Size = New System.Drawing.Size(120, 22)
        Me.Label69.Text = ""
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLQ4PB
        '
        Me.LBLQ4PB.Name = "LBLQ4PB"
        Me.LBLQ4PB.Location = New System.Drawing.Point(260, 8)
        Me.LBLQ4PB.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ4PB.Text = ""
        Me.LBLQ4PB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLQ2PB
        '
        Me.LBLQ2PB.Name = "LBLQ2PB"
        Me.LBLQ2PB.Location = New System.Drawing.Point(386, 8)
        Me.LBLQ2PB.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ2PB.Text = ""
        Me.LBLQ2PB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLQ1PB
        '
        Me.LBLQ1PB.Name = "LBLQ1PB"
        Me.LBLQ1PB.Location = New System.Drawing.Point(8, 34)
        Me.LBLQ1PB.Size = New System.Drawing.Size(120, 22)
        Me.LBLQ1PB.Text = ""
        Me.LBLQ1PB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Location = New System.Drawing.Point(134, 34)
        Me.Label58.Size = New System.Drawing.Size(120, 22)
        Me.Label58.Text = ""
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Name = "Label59"
        Me.Label59.Location = New System.Drawing.Point(260, 34)
        Me.Label59.Size = New System.Drawing.Size(120, 22)
        Me.Label59.Text = ""
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Name = "Label60"
        Me.Label60.Location = New System.Drawing.Point(386, 34)
        Me.Label60.Size = New System.Drawing.Size(120, 22)
        Me.Label60.Text = ""
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Name = "Label61"
        Me.Label61.Location = New System.Drawing.Point(8, 60)
        Me.Label61.Size = New System.Drawing.Size(120, 22)
        Me.Label61.Text = ""
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Name = "Label62"
        Me.Label62.Location = New System.Drawing.Point(134, 60)
        Me.Label62.Size = New System.Drawing.Size(120, 22)
        Me.Label62.Text = ""
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Name = "Label63"
        Me.Label63.Location = New System.Drawing.Point(260, 60)
        Me.Label63.Size = New System.Drawing.Size(120, 22)
        Me.Label63.Text = "Q1 PB:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Q1PB
        '
        Me.Q1PB.Name = "Q1PB"
        Me.Q1PB.Location = New System.Drawing.Point(386, 60)
        Me.Q1PB.Size = New System.Drawing.Size(160, 22)
        '
        'Label64
        '
        Me.Label64.Name = "Label64"
        Me.Label64.Location = New System.Drawing.Point(8, 86)
        Me.Label64.Size = New System.Drawing.Size(120, 22)
        Me.Label64.Text = ""
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Name = "Label65"
        Me.Label65.Location = New System.Drawing.Point(134, 86)
        Me.Label65.Size = New System.Drawing.Size(120, 22)
        Me.Label65.Text = "Q2 PB:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Q2PB
        '
        Me.Q2PB.Name = "Q2PB"
        Me.Q2PB.Location = New System.Drawing.Point(260, 86)
        Me.Q2PB.Size = New System.Drawing.Size(160, 22)
        '
        'Q3PB
        '
        Me.Q3PB.Name = "Q3PB"
        Me.Q3PB.Location = New System.Drawing.Point(426, 86)
        Me.Q3PB.Size = New System.Drawing.Size(160, 22)
        '
        'Q4PB
        '
        Me.Q4PB.Name = "Q4PB"
        Me.Q4PB.Location = New System.Drawing.Point(8, 112)
        Me.Q4PB.Size = New System.Drawing.Size(160, 22)
        '
        'Label66
        '
        Me.Label66.Name = "Label66"
        Me.Label66.Location = New System.Drawing.Point(174, 112)
        Me.Label66.Size = New System.Drawing.Size(120, 22)
        Me.Label66.Text = ""
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Name = "Label67"
        Me.Label67.Location = New System.Drawing.Point(300, 112)
        Me.Label67.Size = New System.Drawing.Size(120, 22)
        Me.Label67.Text = ""
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.Name = "Label68"
        Me.Label68.Location = New System.Drawing.Point(8, 138)
        Me.Label68.Size = New System.Drawing.Size(120, 22)
        Me.Label68.Text = "Prev Budg Mar:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Prev_Budg_MarTextBox
        '
        Me.Prev_Budg_MarTextBox.Name = "Prev_Budg_MarTextBox"
        Me.Prev_Budg_MarTextBox.Location = New System.Drawing.Point(134, 138)
        Me.Prev_Budg_MarTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_MarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Mar", True))
        '
        'Prev_Budg_FebTextBox
        '
        Me.Prev_Budg_FebTextBox.Name = "Prev_Budg_FebTextBox"
        Me.Prev_Budg_FebTextBox.Location = New System.Drawing.Point(300, 138)
        Me.Prev_Budg_FebTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_FebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Feb", True))
        '
        'Prev_Budg_JanTextBox
        '
        Me.Prev_Budg_JanTextBox.Name = "Prev_Budg_JanTextBox"
        Me.Prev_Budg_JanTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Prev_Budg_JanTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_JanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Jan", True))
        '
        'Prev_Budg_JunTextBox
        '
        Me.Prev_Budg_JunTextBox.Name = "Prev_Budg_JunTextBox"
        Me.Prev_Budg_JunTextBox.Location = New System.Drawing.Point(174, 164)
        Me.Prev_Budg_JunTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_JunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Jun", True))
        '
        'Prev_Budg_MayTextBox
        '
        Me.Prev_Budg_MayTextBox.Name = "Prev_Budg_MayTextBox"
        Me.Prev_Budg_MayTextBox.Location = New System.Drawing.Point(340, 164)
        Me.Prev_Budg_MayTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_MayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_May", True))
        '
        'Prev_Budg_AprTextBox
        '
        Me.Prev_Budg_AprTextBox.Name = "Prev_Budg_AprTextBox"
        Me.Prev_Budg_AprTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Prev_Budg_AprTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_AprTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Apr", True))
        '
        'Prev_Budg_SepTextBox
        '
        Me.Prev_Budg_SepTextBox.Name = "Prev_Budg_SepTextBox"
        Me.Prev_Budg_SepTextBox.Location = New System.Drawing.Point(174, 190)
        Me.Prev_Budg_SepTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_SepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Sep", True))
        '
        'Prev_Budg_AugTextBox
        '
        Me.Prev_Budg_AugTextBox.Name = "Prev_Budg_AugTextBox"
        Me.Prev_Budg_AugTextBox.Location = New System.Drawing.Point(340, 190)
        Me.Prev_Budg_AugTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_AugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Aug", True))
        '
        'Prev_Budg_JulTextBox
        '
        Me.Prev_Budg_JulTextBox.Name = "Prev_Budg_JulTextBox"
        Me.Prev_Budg_JulTextBox.Location = New System.Drawing.Point(8, 216)
        Me.Prev_Budg_JulTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_JulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Jul", True))
        '
        'Prev_Budg_NovTextBox
        '
        Me.Prev_Budg_NovTextBox.Name = "Prev_Budg_NovTextBox"
        Me.Prev_Budg_NovTextBox.Location = New System.Drawing.Point(174, 216)
        Me.Prev_Budg_NovTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Nov", True))
        '
        'Prev_Budg_OctTextBox
        '
        Me.Prev_Budg_OctTextBox.Name = "Prev_Budg_OctTextBox"
        Me.Prev_Budg_OctTextBox.Location = New System.Drawing.Point(340, 216)
        Me.Prev_Budg_OctTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Oct", True))
        '
        'Prev_Budg_DecTextBox
        '
        Me.Prev_Budg_DecTextBox.Name = "Prev_Budg_DecTextBox"
        Me.Prev_Budg_DecTextBox.Location = New System.Drawing.Point(8, 242)
        Me.Prev_Budg_DecTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Prev_Budg_DecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Prev_Budg_Dec", True))
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Size = New System.Drawing.Size(598, 299)
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5})
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 8
        Me.LineShape5.X2 = 582
        Me.LineShape5.Y1 = 293
        Me.LineShape5.Y2 = 293
        '
        'Projected
        '
        Me.Projected.Name = "Projected"
        Me.Projected.Text = "Projected"
        Me.Projected.UseVisualStyleBackColor = True
        Me.Projected.Location = New System.Drawing.Point(4, 22)
        Me.Projected.Size = New System.Drawing.Size(598, 299)
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Location = New System.Drawing.Point(8, 8)
        Me.Button6.Size = New System.Drawing.Size(100, 22)
        Me.Button6.Text = "Apply %"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ProjYTD
        '
        Me.ProjYTD.Name = "ProjYTD"
        Me.ProjYTD.Location = New System.Drawing.Point(114, 8)
        Me.ProjYTD.Size = New System.Drawing.Size(160, 22)
        '
        'Label107
        '
        Me.Label107.Name = "Label107"
        Me.Label107.Location = New System.Drawing.Point(280, 8)
        Me.Label107.Size = New System.Drawing.Size(120, 22)
        Me.Label107.Text = ""
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Location = New System.Drawing.Point(406, 8)
        Me.Button5.Size = New System.Drawing.Size(100, 22)
        Me.Button5.Text = "Spread Annual"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'q3prb
        '
        Me.q3prb.Name = "q3prb"
        Me.q3prb.Location = New System.Drawing.Point(8, 34)
        Me.q3prb.Size = New System.Drawing.Size(160, 22)
        '
        'q4prb
        '
        Me.q4prb.Name = "q4prb"
        Me.q4prb.Location = New System.Drawing.Point(174, 34)
        Me.q4prb.Size = New System.Drawing.Size(160, 22)
        '
        'q2prb
        '
        Me.q2prb.Name = "q2prb"
        Me.q2prb.Location = New System.Drawing.Point(340, 34)
        Me.q2prb.Size = New System.Drawing.Size(160, 22)
        '
        'lblq3prb
        '
        Me.lblq3prb.Name = "lblq3prb"
        Me.lblq3prb.Location = New System.Drawing.Point(8, 60)
        Me.lblq3prb.Size = New System.Drawing.Size(120, 22)
        Me.lblq3prb.Text = ""
        Me.lblq3prb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq4prb
        '
        Me.lblq4prb.Name = "lblq4prb"
        Me.lblq4prb.Location = New System.Drawing.Point(134, 60)
        Me.lblq4prb.Size = New System.Drawing.Size(120, 22)
        Me.lblq4prb.Text = ""
        Me.lblq4prb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq2prb
        '
        Me.lblq2prb.Name = "lblq2prb"
        Me.lblq2prb.Location = New System.Drawing.Point(260, 60)
        Me.lblq2prb.Size = New System.Drawing.Size(120, 22)
        Me.lblq2prb.Text = ""
        Me.lblq2prb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblq1prb
        '
        Me.lblq1prb.Name = "lblq1prb"
        Me.lblq1prb.Location = New System.Drawing.Point(8, 86)
        Me.lblq1prb.Size = New System.Drawing.Size(120, 22)
        Me.lblq1prb.Text = "Q1prb:"
        Me.lblq1prb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'q1prb
        '
        Me.q1prb.Name = "q1prb"
        Me.q1prb.Location = New System.Drawing.Point(134, 86)
        Me.q1prb.Size = New System.Drawing.Size(160, 22)
        '
        'Proj_Budg_DecTextBox
        '
        Me.Proj_Budg_DecTextBox.Name = "Proj_Budg_DecTextBox"
        Me.Proj_Budg_DecTextBox.Location = New System.Drawing.Point(300, 86)
        Me.Proj_Budg_DecTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_DecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Dec", True))
        '
        'Proj_Budg_NovTextBox
        '
        Me.Proj_Budg_NovTextBox.Name = "Proj_Budg_NovTextBox"
        Me.Proj_Budg_NovTextBox.Location = New System.Drawing.Point(8, 112)
        Me.Proj_Budg_NovTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Nov", True))
        '
        'Proj_Budg_SepTextBox
        '
        Me.Proj_Budg_SepTextBox.Name = "Proj_Budg_SepTextBox"
        Me.Proj_Budg_SepTextBox.Location = New System.Drawing.Point(174, 112)
        Me.Proj_Budg_SepTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_SepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Sep", True))
        '
        'Proj_Budg_AugTextBox
        '
        Me.Proj_Budg_AugTextBox.Name = "Proj_Budg_AugTextBox"
        Me.Proj_Budg_AugTextBox.Location = New System.Drawing.Point(340, 112)
        Me.Proj_Budg_AugTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_AugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Aug", True))
        '
        'Proj_Budg_JulTextBox
        '
        Me.Proj_Budg_JulTextBox.Name = "Proj_Budg_JulTextBox"
        Me.Proj_Budg_JulTextBox.Location = New System.Drawing.Point(8, 138)
        Me.Proj_Budg_JulTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_JulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Jul", True))
        '
        'Proj_Budg_OctTextBox
        '
        Me.Proj_Budg_OctTextBox.Name = "Proj_Budg_OctTextBox"
        Me.Proj_Budg_OctTextBox.Location = New System.Drawing.Point(174, 138)
        Me.Proj_Budg_OctTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Oct", True))
        '
        'Proj_Budg_JunTextBox
        '
        Me.Proj_Budg_JunTextBox.Name = "Proj_Budg_JunTextBox"
        Me.Proj_Budg_JunTextBox.Location = New System.Drawing.Point(340, 138)
        Me.Proj_Budg_JunTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_JunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Jun", True))
        '
        'Proj_Budg_MayTextBox
        '
        Me.Proj_Budg_MayTextBox.Name = "Proj_Budg_MayTextBox"
        Me.Proj_Budg_MayTextBox.Location = New System.Drawing.Point(8, 164)
        Me.Proj_Budg_MayTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_MayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_May", True))
        '
        'Proj_Budg_AprTextBox
        '
        Me.Proj_Budg_AprTextBox.Name = "Proj_Budg_AprTextBox"
        Me.Proj_Budg_AprTextBox.Location = New System.Drawing.Point(174, 164)
        Me.Proj_Budg_AprTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_AprTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Apr", True))
        '
        'Proj_Budg_MarTextBox
        '
        Me.Proj_Budg_MarTextBox.Name = "Proj_Budg_MarTextBox"
        Me.Proj_Budg_MarTextBox.Location = New System.Drawing.Point(340, 164)
        Me.Proj_Budg_MarTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_MarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Mar", True))
        '
        'Proj_Budg_FebTextBox
        '
        Me.Proj_Budg_FebTextBox.Name = "Proj_Budg_FebTextBox"
        Me.Proj_Budg_FebTextBox.Location = New System.Drawing.Point(8, 190)
        Me.Proj_Budg_FebTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_FebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Feb", True))
        '
        'Proj_Budg_JanTextBox
        '
        Me.Proj_Budg_JanTextBox.Name = "Proj_Budg_JanTextBox"
        Me.Proj_Budg_JanTextBox.Location = New System.Drawing.Point(174, 190)
        Me.Proj_Budg_JanTextBox.Size = New System.Drawing.Size(160, 22)
        Me.Proj_Budg_JanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLAcctsBindingSource, "Proj_Budg_Jan", True))
        '
        'Label29
        '
        Me.Label29.Name = "Label29"
        Me.Label29.Location = New System.Drawing.Point(340, 190)
        Me.Label29.Size = New System.Drawing.Size(120, 22)
        Me.Label29.Text = ""
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Size = New System.Drawing.Size(598, 299)
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6})
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 8
        Me.LineShape6.X2 = 582
        Me.LineShape6.Y1 = 293
        Me.LineShape6.Y2 = 293
        '
        'Transactions
        '
        Me.Transactions.Name = "Transactions"
        Me.Transactions.Text = "Transactions"
        Me.Transactions.UseVisualStyleBackColor = True
        Me.Transactions.Location = New System.Drawing.Point(4, 22)
        Me.Transactions.Size = New System.Drawing.Size(598, 299)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Size = New System.Drawing.Size(598, 299)
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.SplitterDistance = 180
        '
        'TransDataGridView
        '
        Me.TransDataGridView.Name = "TransDataGridView"
        Me.TransDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TransDataGridView.Size = New System.Drawing.Size(598, 180)
        Me.TransDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.Debit, Me.Credit, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Unit_nbr"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Unit nbr"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Account"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Account"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Trans_Date"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Trans Date"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Source_Cd"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Source Cd"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "From_To"
        Me.DataGridViewTextBoxColumn13.HeaderText = "From To"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Check_Nbr"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Check Nbr"
        Me.Debit.Name = "Debit"
        Me.Debit.DataPropertyName = "Debit"
        Me.Debit.HeaderText = "Debit"
        Me.Credit.Name = "Credit"
        Me.Credit.DataPropertyName = "Credit"
        Me.Credit.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Total_Amt"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Total Amt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.TransDataGridView.DataSource = Me.TransBindingSource
        Me.TransDataGridView.AllowUserToAddRows = False
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(398, 0)
        Me.Panel2.Size = New System.Drawing.Size(200, 115)
        '
        'txtCredits
        '
        Me.txtCredits.Name = "txtCredits"
        Me.txtCredits.Location = New System.Drawing.Point(8, 8)
        Me.txtCredits.Size = New System.Drawing.Size(160, 22)
        '
        'txtDebits
        '
        Me.txtDebits.Name = "txtDebits"
        Me.txtDebits.Location = New System.Drawing.Point(8, 34)
        Me.txtDebits.Size = New System.Drawing.Size(160, 22)
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(398, 115)
        '
        'txtTotal
        '
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Location = New System.Drawing.Point(8, 8)
        Me.txtTotal.Size = New System.Drawing.Size(160, 22)
        '
        'Label123
        '
        Me.Label123.Name = "Label123"
        Me.Label123.Location = New System.Drawing.Point(174, 8)
        Me.Label123.Size = New System.Drawing.Size(120, 22)
        Me.Label123.Text = ""
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label125
        '
        Me.Label125.Name = "Label125"
        Me.Label125.Location = New System.Drawing.Point(8, 34)
        Me.Label125.Size = New System.Drawing.Size(120, 22)
        Me.Label125.Text = ""
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.Name = "Label124"
        Me.Label124.Location = New System.Drawing.Point(134, 34)
        Me.Label124.Size = New System.Drawing.Size(120, 22)
        Me.Label124.Text = ""
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlNewAccount
        '
        Me.pnlNewAccount.Name = "pnlNewAccount"
        Me.pnlNewAccount.Visible = False
        Me.pnlNewAccount.Location = New System.Drawing.Point(200, 100)
        Me.pnlNewAccount.Size = New System.Drawing.Size(460, 260)
        Me.pnlNewAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'GroupBox1
        '
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(0, 180)
        Me.GroupBox1.Size = New System.Drawing.Size(460, 80)
        Me.GroupBox1.Text = "Type"
        '
        'ckPot
        '
        Me.ckPot.Name = "ckPot"
        Me.ckPot.Location = New System.Drawing.Point(8, 8)
        Me.ckPot.Size = New System.Drawing.Size(170, 22)
        Me.ckPot.Text = "Pot"
        '
        'ckOp
        '
        Me.ckOp.Name = "ckOp"
        Me.ckOp.Location = New System.Drawing.Point(184, 8)
        Me.ckOp.Size = New System.Drawing.Size(170, 22)
        Me.ckOp.Text = "Op"
        '
        'ckSub
        '
        Me.ckSub.Name = "ckSub"
        Me.ckSub.Location = New System.Drawing.Point(8, 34)
        Me.ckSub.Size = New System.Drawing.Size(170, 22)
        Me.ckSub.Text = "Sub"
        '
        'cknet
        '
        Me.cknet.Name = "cknet"
        Me.cknet.Location = New System.Drawing.Point(184, 34)
        Me.cknet.Size = New System.Drawing.Size(170, 22)
        Me.cknet.Text = "Cknet"
        '
        'ckTotal
        '
        Me.ckTotal.Name = "ckTotal"
        Me.ckTotal.Location = New System.Drawing.Point(8, 60)
        Me.ckTotal.Size = New System.Drawing.Size(170, 22)
        Me.ckTotal.Text = "Total"
        '
        'HeaderCheckBox2
        '
        Me.HeaderCheckBox2.Name = "HeaderCheckBox2"
        Me.HeaderCheckBox2.Location = New System.Drawing.Point(184, 60)
        Me.HeaderCheckBox2.Size = New System.Drawing.Size(170, 22)
        Me.HeaderCheckBox2.Text = "Header"
        Me.HeaderCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GLAcctsBindingSource, "Header", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        '
        'CKHeader
        '
        Me.CKHeader.Name = "CKHeader"
        Me.CKHeader.Location = New System.Drawing.Point(8, 86)
        Me.CKHeader.Size = New System.Drawing.Size(170, 22)
        Me.CKHeader.Text = "Header"
        '
        'Label110
        '
        Me.Label110.Name = "Label110"
        Me.Label110.Location = New System.Drawing.Point(8, 150)
        Me.Label110.Size = New System.Drawing.Size(120, 22)
        Me.Label110.Text = ""
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.Name = "Label109"
        Me.Label109.Location = New System.Drawing.Point(8, 4)
        Me.Label109.Size = New System.Drawing.Size(444, 42)
        Me.Label109.Text = ""
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 124)
        Me.ProgressBar1.Size = New System.Drawing.Size(200, 22)
        '
        'btnCancel
        '
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Location = New System.Drawing.Point(214, 124)
        Me.btnCancel.Size = New System.Drawing.Size(100, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Location = New System.Drawing.Point(320, 124)
        Me.btnAdd.Size = New System.Drawing.Size(100, 22)
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'DescriptionTextBox1
        '
        Me.DescriptionTextBox1.Name = "DescriptionTextBox1"
        Me.DescriptionTextBox1.Location = New System.Drawing.Point(174, 98)
        Me.DescriptionTextBox1.Size = New System.Drawing.Size(160, 22)
        '
        'AccountTextBox
        '
        Me.AccountTextBox.Name = "AccountTextBox"
        Me.AccountTextBox.Location = New System.Drawing.Point(8, 98)
        Me.AccountTextBox.Size = New System.Drawing.Size(160, 22)
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(340, 98)
        Me.Button1.Size = New System.Drawing.Size(100, 22)
        Me.Button1.Text = "Validate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UsrAcct1
        '
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Location = New System.Drawing.Point(8, 8)
        Me.UsrAcct1.Size = New System.Drawing.Size(230, 22)
        '
        'Label111
        '
        Me.Label111.Name = "Label111"
        Me.Label111.Location = New System.Drawing.Point(244, 150)
        Me.Label111.Size = New System.Drawing.Size(120, 22)
        Me.Label111.Text = ""
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ParentAccountLabel
        '
        Me.ParentAccountLabel.Name = "ParentAccountLabel"
        Me.ParentAccountLabel.Location = New System.Drawing.Point(134, 150)
        Me.ParentAccountLabel.Size = New System.Drawing.Size(120, 22)
        Me.ParentAccountLabel.Text = ""
        Me.ParentAccountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlChangeStart
        '
        Me.pnlChangeStart.Name = "pnlChangeStart"
        Me.pnlChangeStart.Visible = False
        Me.pnlChangeStart.Location = New System.Drawing.Point(250, 150)
        Me.pnlChangeStart.Size = New System.Drawing.Size(360, 120)
        Me.pnlChangeStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Size = New System.Drawing.Size(120, 22)
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Name = "Label55"
        Me.Label55.Location = New System.Drawing.Point(134, 8)
        Me.Label55.Size = New System.Drawing.Size(120, 22)
        Me.Label55.Text = ""
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Location = New System.Drawing.Point(8, 34)
        Me.Button7.Size = New System.Drawing.Size(100, 22)
        Me.Button7.Text = "Cancel"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'btnExecChange
        '
        Me.btnExecChange.Name = "btnExecChange"
        Me.btnExecChange.Location = New System.Drawing.Point(114, 34)
        Me.btnExecChange.Size = New System.Drawing.Size(100, 22)
        Me.btnExecChange.Text = "Change"
        Me.btnExecChange.UseVisualStyleBackColor = True
        '
        'txtAmount
        '
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Location = New System.Drawing.Point(8, 60)
        Me.txtAmount.Size = New System.Drawing.Size(160, 22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.Totals.Controls.Add(Me.NetCheckBox)
        Me.Totals.Controls.Add(Me.PotentialCheckBox1)
        Me.Totals.Controls.Add(Me.OperatingCheckBox1)
        Me.Totals.Controls.Add(Me.TotalCheckBox)
        Me.Totals.Controls.Add(Me.HeaderLabel1)
        Me.Totals.Controls.Add(Me.SubtotalCheckBox1)
        Me.Totals.Controls.Add(Me.HeaderCheckBox1)
        Me.TableLayoutPanel1.Controls.Add(Me.PotentialCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.OperatingCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.SubtotalCheckBox)
        Me.TableLayoutPanel1.Controls.Add(Me.HeaderCheckBox)
        Me.Panel5.Controls.Add(Me.Totals)
        Me.Panel5.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel5.Controls.Add(Me.UsrAcct1)
        Me.Panel5.Controls.Add(Me.DefaultCashCheckBox)
        Me.Panel5.Controls.Add(Me.cmbProperty)
        Me.Panel5.Controls.Add(Me.DefaultCashLabel)
        Me.Panel5.Controls.Add(Me.btnSet)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.AccountTextBox1)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Controls.Add(Me.Label115)
        Me.Panel5.Controls.Add(Me.CheckBook_NameTextBox)
        Me.Panel5.Controls.Add(Me.CurrentBalanceTextBox)
        Me.Panel5.Controls.Add(Me.Fiscal_Start_BalanceTextBox)
        Me.Panel5.Controls.Add(Me.YTD_TotalTextBox)
        Me.Panel5.Controls.Add(Me.DescriptionTextBox)
        Me.Panel5.Controls.Add(Me.lblDefault)
        Me.Panel5.Controls.Add(Me.ShapeContainer7)
        Me.TabControl1.Controls.Add(Me.Actuals)
        Me.Actuals.Controls.Add(Me.Panel3)
        Me.Actuals.Controls.Add(Me.lblq3)
        Me.Actuals.Controls.Add(Me.Label4)
        Me.Actuals.Controls.Add(Me.lblq4)
        Me.Actuals.Controls.Add(Me.lblq2)
        Me.Actuals.Controls.Add(Me.q4)
        Me.Actuals.Controls.Add(Me.q3)
        Me.Actuals.Controls.Add(Me.q2)
        Me.Actuals.Controls.Add(Me.Label12)
        Me.Actuals.Controls.Add(Me.Label6)
        Me.Actuals.Controls.Add(Me.Label9)
        Me.Actuals.Controls.Add(Me.Label10)
        Me.Actuals.Controls.Add(Me.Label8)
        Me.Actuals.Controls.Add(Me.Label7)
        Me.Actuals.Controls.Add(Me.Label11)
        Me.Actuals.Controls.Add(Me.Label5)
        Me.Actuals.Controls.Add(Me.Hist_AprTextBox)
        Me.Actuals.Controls.Add(Me.Hist_MayTextBox)
        Me.Actuals.Controls.Add(Me.Hist_JunTextBox)
        Me.Actuals.Controls.Add(Me.Hist_JulTextBox)
        Me.Actuals.Controls.Add(Me.Hist_AugTextBox)
        Me.Actuals.Controls.Add(Me.Hist_DecTextBox)
        Me.Actuals.Controls.Add(Me.Hist_SepTextBox)
        Me.Actuals.Controls.Add(Me.q1)
        Me.Actuals.Controls.Add(Me.Hist_MarTextBox)
        Me.Actuals.Controls.Add(Me.Hist_FebTextBox)
        Me.Actuals.Controls.Add(Me.Hist_JanTextBox)
        Me.Actuals.Controls.Add(Me.lblq1)
        Me.Actuals.Controls.Add(Me.Label3)
        Me.Actuals.Controls.Add(Me.Label2)
        Me.Actuals.Controls.Add(Me.Label1)
        Me.Actuals.Controls.Add(Me.Hist_NovTextBox)
        Me.Actuals.Controls.Add(Me.Hist_OctTextBox)
        Me.Actuals.Controls.Add(Me.ShapeContainer2)
        Me.TabControl1.Controls.Add(Me.Budget)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox66)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox67)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox68)
        Me.TableLayoutPanel6.Controls.Add(Me.Label53)
        Me.TableLayoutPanel6.Controls.Add(Me.Label70)
        Me.TableLayoutPanel6.Controls.Add(Me.Label71)
        Me.TableLayoutPanel6.Controls.Add(Me.Label72)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox69)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox70)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox71)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox72)
        Me.TableLayoutPanel6.Controls.Add(Me.Label73)
        Me.TableLayoutPanel6.Controls.Add(Me.Label74)
        Me.TableLayoutPanel6.Controls.Add(Me.Label75)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox73)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox74)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox75)
        Me.TableLayoutPanel6.Controls.Add(Me.Label76)
        Me.TableLayoutPanel6.Controls.Add(Me.Label77)
        Me.TableLayoutPanel6.Controls.Add(Me.Label78)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox76)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox77)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox78)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox79)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox80)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox81)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox82)
        Me.TableLayoutPanel6.Controls.Add(Me.TextBox83)
        Me.TableLayoutPanel6.Controls.Add(Me.Label79)
        Me.TableLayoutPanel6.Controls.Add(Me.Label80)
        Me.TableLayoutPanel6.Controls.Add(Me.Label81)
        Me.TableLayoutPanel6.Controls.Add(Me.Label82)
        Me.TableLayoutPanel6.Controls.Add(Me.Label83)
        Me.Budget.Controls.Add(Me.TableLayoutPanel6)
        Me.Projected.Controls.Add(Me.Label30)
        Me.Projected.Controls.Add(Me.Label32)
        Me.Projected.Controls.Add(Me.Label33)
        Me.Projected.Controls.Add(Me.Label34)
        Me.Projected.Controls.Add(Me.Label35)
        Me.Projected.Controls.Add(Me.Label36)
        Me.Projected.Controls.Add(Me.Label37)
        Me.Projected.Controls.Add(Me.Label38)
        Me.Projected.Controls.Add(Me.Label39)
        Me.Projected.Controls.Add(Me.Label40)
        Me.Budget.Controls.Add(Me.Label14)
        Me.Budget.Controls.Add(Me.Label13)
        Me.Budget.Controls.Add(Me.NumericUpDown1)
        Me.Budget.Controls.Add(Me.lblq4b)
        Me.Budget.Controls.Add(Me.Label17)
        Me.Budget.Controls.Add(Me.Label18)
        Me.Budget.Controls.Add(Me.Label19)
        Me.Budget.Controls.Add(Me.Label20)
        Me.Budget.Controls.Add(Me.Label21)
        Me.Budget.Controls.Add(Me.Label22)
        Me.Budget.Controls.Add(Me.Label23)
        Me.Budget.Controls.Add(Me.Label24)
        Me.Budget.Controls.Add(Me.Label25)
        Me.Budget.Controls.Add(Me.q1b)
        Me.Budget.Controls.Add(Me.q2b)
        Me.Budget.Controls.Add(Me.q3b)
        Me.Budget.Controls.Add(Me.q4b)
        Me.Budget.Controls.Add(Me.lblq1b)
        Me.Budget.Controls.Add(Me.lblq2b)
        Me.Budget.Controls.Add(Me.lblq3b)
        Me.Budget.Controls.Add(Me.lblAt)
        Me.Budget.Controls.Add(Me.Button2)
        Me.Budget.Controls.Add(Me.txtAnnual)
        Me.Budget.Controls.Add(Me.Label301)
        Me.Budget.Controls.Add(Me.Button3)
        Me.Budget.Controls.Add(Me.Label310)
        Me.Budget.Controls.Add(Me.Budg_SepTextBox)
        Me.Budget.Controls.Add(Me.Budg_AugTextBox)
        Me.Budget.Controls.Add(Me.Budg_JulTextBox)
        Me.Budget.Controls.Add(Me.Budg_JunTextBox)
        Me.Budget.Controls.Add(Me.Budg_MayTextBox)
        Me.Budget.Controls.Add(Me.Budg_AprTextBox)
        Me.Budget.Controls.Add(Me.Budg_MarTextBox)
        Me.Budget.Controls.Add(Me.Budg_FebTextBox)
        Me.Budget.Controls.Add(Me.Budg_JanTextBox)
        Me.Budget.Controls.Add(Me.Budg_DecTextBox)
        Me.Budget.Controls.Add(Me.Budg_NovTextBox)
        Me.Budget.Controls.Add(Me.Budg_OctTextBox)
        Me.Projected.Controls.Add(Me.Label31)
        Me.Budget.Controls.Add(Me.ShapeContainer1)
        Me.Budget.Controls.Add(Me.ShapeContainer3)
        Me.TabControl1.Controls.Add(Me.History)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox86)
        Me.TableLayoutPanel7.Controls.Add(Me.Label87)
        Me.TableLayoutPanel7.Controls.Add(Me.Label88)
        Me.TableLayoutPanel7.Controls.Add(Me.Label89)
        Me.TableLayoutPanel7.Controls.Add(Me.Label90)
        Me.TableLayoutPanel7.Controls.Add(Me.Label91)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox87)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox88)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox89)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox90)
        Me.TableLayoutPanel7.Controls.Add(Me.Label92)
        Me.TableLayoutPanel7.Controls.Add(Me.Label93)
        Me.TableLayoutPanel7.Controls.Add(Me.Label94)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox91)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox92)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox93)
        Me.TableLayoutPanel7.Controls.Add(Me.Label95)
        Me.TableLayoutPanel7.Controls.Add(Me.Label96)
        Me.TableLayoutPanel7.Controls.Add(Me.Label97)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox94)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox95)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox96)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox97)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox98)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox99)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox100)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox101)
        Me.TableLayoutPanel7.Controls.Add(Me.Label98)
        Me.TableLayoutPanel7.Controls.Add(Me.Label99)
        Me.TableLayoutPanel7.Controls.Add(Me.Label100)
        Me.TableLayoutPanel7.Controls.Add(Me.Label101)
        Me.TableLayoutPanel7.Controls.Add(Me.Label102)
        Me.TableLayoutPanel7.Controls.Add(Me.Label103)
        Me.pnlHolder.Controls.Add(Me.TableLayoutPanel7)
        Me.pnlHolder.Controls.Add(Me.Label84)
        Me.pnlHolder.Controls.Add(Me.Label86)
        Me.pnlHolder.Controls.Add(Me.TextBox84)
        Me.pnlHolder.Controls.Add(Me.TextBox85)
        Me.pnlHolder.Controls.Add(Me.Button4)
        Me.pnlHolder.Controls.Add(Me.prevannual)
        Me.pnlHolder.Controls.Add(Me.Label105)
        Me.pnlHolder.Controls.Add(Me.Label108)
        Me.pnlHolder.Controls.Add(Me.PREVYTD)
        Me.History.Controls.Add(Me.pnlHolder)
        Me.History.Controls.Add(Me.Q1P)
        Me.History.Controls.Add(Me.LBLQ3P)
        Me.History.Controls.Add(Me.LBLQ4P)
        Me.History.Controls.Add(Me.LBLQ2P)
        Me.History.Controls.Add(Me.Q2P)
        Me.History.Controls.Add(Me.Q3P)
        Me.History.Controls.Add(Me.Q4P)
        Me.History.Controls.Add(Me.LBLQ1P)
        Me.History.Controls.Add(Me.Label41)
        Me.History.Controls.Add(Me.Label42)
        Me.History.Controls.Add(Me.Label43)
        Me.History.Controls.Add(Me.Label44)
        Me.History.Controls.Add(Me.Label45)
        Me.History.Controls.Add(Me.Label46)
        Me.History.Controls.Add(Me.Label47)
        Me.History.Controls.Add(Me.Label48)
        Me.History.Controls.Add(Me.Label49)
        Me.History.Controls.Add(Me.Label50)
        Me.History.Controls.Add(Me.Label51)
        Me.History.Controls.Add(Me.Label52)
        Me.History.Controls.Add(Me.Prev_Hist_JanTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_DecTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_NovTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_OctTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_SepTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_AugTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_JulTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_JunTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_MayTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_MarTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_FebTextBox)
        Me.History.Controls.Add(Me.Prev_Hist_AprTextBox)
        Me.Budget.Controls.Add(Me.Label28)
        Me.Budget.Controls.Add(Me.Label26)
        Me.Budget.Controls.Add(Me.Label27)
        Me.History.Controls.Add(Me.ShapeContainer4)
        Me.TabControl1.Controls.Add(Me.PrevBudget)
        Me.PrevBudget.Controls.Add(Me.LBLQ3PB)
        Me.PrevBudget.Controls.Add(Me.Label69)
        Me.PrevBudget.Controls.Add(Me.LBLQ4PB)
        Me.PrevBudget.Controls.Add(Me.LBLQ2PB)
        Me.PrevBudget.Controls.Add(Me.LBLQ1PB)
        Me.PrevBudget.Controls.Add(Me.Label58)
        Me.PrevBudget.Controls.Add(Me.Label59)
        Me.PrevBudget.Controls.Add(Me.Label60)
        Me.PrevBudget.Controls.Add(Me.Label61)
        Me.PrevBudget.Controls.Add(Me.Label62)
        Me.PrevBudget.Controls.Add(Me.Label63)
        Me.PrevBudget.Controls.Add(Me.Q1PB)
        Me.PrevBudget.Controls.Add(Me.Label64)
        Me.PrevBudget.Controls.Add(Me.Label65)
        Me.PrevBudget.Controls.Add(Me.Q2PB)
        Me.PrevBudget.Controls.Add(Me.Q3PB)
        Me.PrevBudget.Controls.Add(Me.Q4PB)
        Me.PrevBudget.Controls.Add(Me.Label66)
        Me.PrevBudget.Controls.Add(Me.Label67)
        Me.PrevBudget.Controls.Add(Me.Label68)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_MarTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_FebTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_JanTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_JunTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_MayTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_AprTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_SepTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_AugTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_JulTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_NovTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_OctTextBox)
        Me.PrevBudget.Controls.Add(Me.Prev_Budg_DecTextBox)
        Me.PrevBudget.Controls.Add(Me.ShapeContainer5)
        Me.TabControl1.Controls.Add(Me.Projected)
        Me.Projected.Controls.Add(Me.Button6)
        Me.Projected.Controls.Add(Me.ProjYTD)
        Me.Projected.Controls.Add(Me.Label107)
        Me.Projected.Controls.Add(Me.Button5)
        Me.Projected.Controls.Add(Me.q3prb)
        Me.Projected.Controls.Add(Me.q4prb)
        Me.Projected.Controls.Add(Me.q2prb)
        Me.Projected.Controls.Add(Me.lblq3prb)
        Me.Projected.Controls.Add(Me.lblq4prb)
        Me.Projected.Controls.Add(Me.lblq2prb)
        Me.Projected.Controls.Add(Me.lblq1prb)
        Me.Projected.Controls.Add(Me.q1prb)
        Me.Projected.Controls.Add(Me.Proj_Budg_DecTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_NovTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_SepTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_AugTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_JulTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_OctTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_JunTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_MayTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_AprTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_MarTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_FebTextBox)
        Me.Projected.Controls.Add(Me.Proj_Budg_JanTextBox)
        Me.Projected.Controls.Add(Me.Label29)
        Me.Projected.Controls.Add(Me.ShapeContainer6)
        Me.TabControl1.Controls.Add(Me.Transactions)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TransDataGridView)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.Panel2.Controls.Add(Me.txtCredits)
        Me.Panel2.Controls.Add(Me.txtDebits)
        Me.Panel1.Controls.Add(Me.txtTotal)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel2)
        Me.Transactions.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.ckPot)
        Me.GroupBox1.Controls.Add(Me.ckOp)
        Me.GroupBox1.Controls.Add(Me.ckSub)
        Me.GroupBox1.Controls.Add(Me.cknet)
        Me.GroupBox1.Controls.Add(Me.ckTotal)
        Me.GroupBox1.Controls.Add(Me.HeaderCheckBox2)
        Me.GroupBox1.Controls.Add(Me.CKHeader)
        Me.pnlNewAccount.Controls.Add(Me.GroupBox1)
        Me.pnlNewAccount.Controls.Add(Me.Label110)
        Me.pnlNewAccount.Controls.Add(Me.Label109)
        Me.pnlNewAccount.Controls.Add(Me.ProgressBar1)
        Me.pnlNewAccount.Controls.Add(Me.btnCancel)
        Me.pnlNewAccount.Controls.Add(Me.btnAdd)
        Me.pnlNewAccount.Controls.Add(Me.DescriptionTextBox1)
        Me.pnlNewAccount.Controls.Add(Me.AccountTextBox)
        Me.pnlNewAccount.Controls.Add(Me.Button1)
        Me.pnlNewAccount.Controls.Add(Me.UsrAcct2)
        Me.pnlNewAccount.Controls.Add(Me.RadioButton1)
        Me.pnlNewAccount.Controls.Add(Me.RadioButton2)
        Me.pnlNewAccount.Controls.Add(Me.Label111)
        Me.pnlNewAccount.Controls.Add(Me.ParentAccountLabel)
        Me.pnlChangeStart.Controls.Add(Me.Label16)
        Me.pnlChangeStart.Controls.Add(Me.Label55)
        Me.pnlChangeStart.Controls.Add(Me.Button7)
        Me.pnlChangeStart.Controls.Add(Me.btnExecChange)
        Me.pnlChangeStart.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.pnlNewAccount)
        Me.Controls.Add(Me.pnlChangeStart)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.GLAcctsBindingNavigator)
        '
        'frmGL
        '
        Me.ClientSize = New System.Drawing.Size(860, 500)
        Me.Text = "Chart of Accounts"
        Me.Name = "frmGL"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
