<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQueryBuilder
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQueryBuilder))
        Me.dgQuery = New System.Windows.Forms.DataGridView
        Me.andor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LeftParen = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RightParen = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtsql = New System.Windows.Forms.TextBox
        Me.cmbField = New System.Windows.Forms.ComboBox
        Me.cmbOperator = New System.Windows.Forms.ComboBox
        Me.cmbValue = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnRemAll = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.dgResults = New System.Windows.Forms.DataGridView
        Me.btnPreview = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbTables = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.cmbLP = New System.Windows.Forms.ComboBox
        Me.cmbRP = New System.Windows.Forms.ComboBox
        Me.cmbConj = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.btnOpen = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.Label9 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Button3 = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label10 = New System.Windows.Forms.Label
        Me.pnlFields = New System.Windows.Forms.Panel
        Me.lblCount = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnAll = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnReview = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.dgQuery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlFields.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgQuery
        '
        Me.dgQuery.AllowUserToAddRows = False
        Me.dgQuery.AllowUserToDeleteRows = False
        Me.dgQuery.AllowUserToResizeColumns = False
        Me.dgQuery.AllowUserToResizeRows = False
        Me.dgQuery.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgQuery.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgQuery.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgQuery.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.andor, Me.LeftParen, Me.Column2, Me.Column3, Me.Column4, Me.RightParen})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgQuery.DefaultCellStyle = DataGridViewCellStyle2
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgQuery, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_dgQuery")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgQuery, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgQuery.Location = New System.Drawing.Point(11, 130)
        Me.dgQuery.Name = "dgQuery"
        Me.dgQuery.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgQuery.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgQuery.RowHeadersVisible = False
        Me.dgQuery.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgQuery, True)
        Me.dgQuery.Size = New System.Drawing.Size(646, 114)
        Me.dgQuery.TabIndex = 0
        '
        'andor
        '
        Me.andor.HeaderText = "And/Or"
        Me.andor.MinimumWidth = 25
        Me.andor.Name = "andor"
        Me.andor.ReadOnly = True
        Me.andor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.andor.Width = 50
        '
        'LeftParen
        '
        Me.LeftParen.HeaderText = " ("
        Me.LeftParen.MinimumWidth = 25
        Me.LeftParen.Name = "LeftParen"
        Me.LeftParen.ReadOnly = True
        Me.LeftParen.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LeftParen.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LeftParen.Width = 50
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column2.HeaderText = "Field"
        Me.Column2.MinimumWidth = 60
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column3.HeaderText = "Operator"
        Me.Column3.MinimumWidth = 60
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 73
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.HeaderText = "Value"
        Me.Column4.MinimumWidth = 60
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'RightParen
        '
        Me.RightParen.HeaderText = ")"
        Me.RightParen.MinimumWidth = 25
        Me.RightParen.Name = "RightParen"
        Me.RightParen.ReadOnly = True
        Me.RightParen.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RightParen.Width = 50
        '
        'txtsql
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtsql, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_txtsql")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtsql, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtsql.Location = New System.Drawing.Point(12, 265)
        Me.txtsql.Multiline = True
        Me.txtsql.Name = "txtsql"
        Me.CNetHelpProvider.SetShowHelp(Me.txtsql, True)
        Me.txtsql.Size = New System.Drawing.Size(646, 31)
        Me.txtsql.TabIndex = 1
        '
        'cmbField
        '
        Me.cmbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbField.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbField, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbField")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbField, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbField.Location = New System.Drawing.Point(133, 107)
        Me.cmbField.Name = "cmbField"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbField, True)
        Me.cmbField.Size = New System.Drawing.Size(159, 21)
        Me.cmbField.Sorted = True
        Me.cmbField.TabIndex = 2
        '
        'cmbOperator
        '
        Me.cmbOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOperator.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbOperator, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbOperator")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbOperator, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbOperator.Location = New System.Drawing.Point(300, 107)
        Me.cmbOperator.Name = "cmbOperator"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbOperator, True)
        Me.cmbOperator.Size = New System.Drawing.Size(134, 21)
        Me.cmbOperator.TabIndex = 3
        '
        'cmbValue
        '
        Me.cmbValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbValue.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbValue, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbValue")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbValue, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbValue.Location = New System.Drawing.Point(442, 107)
        Me.cmbValue.Name = "cmbValue"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbValue, True)
        Me.cmbValue.Size = New System.Drawing.Size(157, 21)
        Me.cmbValue.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(686, 107)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(89, 25)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&Add to Query"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRefresh.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnRefresh, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnRefresh")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnRefresh, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnRefresh.Location = New System.Drawing.Point(686, 133)
        Me.btnRefresh.Name = "btnRefresh"
        Me.CNetHelpProvider.SetShowHelp(Me.btnRefresh, True)
        Me.btnRefresh.Size = New System.Drawing.Size(89, 25)
        Me.btnRefresh.TabIndex = 7
        Me.btnRefresh.Text = "&Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDown.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnDown, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnDown")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnDown, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnDown.Location = New System.Drawing.Point(686, 186)
        Me.btnDown.Name = "btnDown"
        Me.CNetHelpProvider.SetShowHelp(Me.btnDown, True)
        Me.btnDown.Size = New System.Drawing.Size(89, 25)
        Me.btnDown.TabIndex = 9
        Me.btnDown.Text = "Move &Down"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnUp.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnUp, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnUp")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnUp, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnUp.Location = New System.Drawing.Point(686, 160)
        Me.btnUp.Name = "btnUp"
        Me.CNetHelpProvider.SetShowHelp(Me.btnUp, True)
        Me.btnUp.Size = New System.Drawing.Size(89, 25)
        Me.btnUp.TabIndex = 8
        Me.btnUp.Text = "Move &Up"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnRemAll
        '
        Me.btnRemAll.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRemAll.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnRemAll, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnRemAll")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnRemAll, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnRemAll.Location = New System.Drawing.Point(686, 239)
        Me.btnRemAll.Name = "btnRemAll"
        Me.CNetHelpProvider.SetShowHelp(Me.btnRemAll, True)
        Me.btnRemAll.Size = New System.Drawing.Size(89, 25)
        Me.btnRemAll.TabIndex = 11
        Me.btnRemAll.Text = "Remove &All"
        Me.btnRemAll.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRemove.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnRemove, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnRemove")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnRemove, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnRemove.Location = New System.Drawing.Point(686, 213)
        Me.btnRemove.Name = "btnRemove"
        Me.CNetHelpProvider.SetShowHelp(Me.btnRemove, True)
        Me.btnRemove.Size = New System.Drawing.Size(89, 25)
        Me.btnRemove.TabIndex = 10
        Me.btnRemove.Text = "&Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'dgResults
        '
        Me.dgResults.AllowUserToAddRows = False
        Me.dgResults.AllowUserToDeleteRows = False
        Me.dgResults.AllowUserToOrderColumns = True
        Me.dgResults.AllowUserToResizeColumns = False
        Me.dgResults.AllowUserToResizeRows = False
        Me.dgResults.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgResults.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgResults.DefaultCellStyle = DataGridViewCellStyle5
        Me.CNetHelpProvider.SetHelpKeyword(Me.dgResults, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_dgResults")
        Me.CNetHelpProvider.SetHelpNavigator(Me.dgResults, System.Windows.Forms.HelpNavigator.Topic)
        Me.dgResults.Location = New System.Drawing.Point(11, 317)
        Me.dgResults.Name = "dgResults"
        Me.dgResults.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgResults.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgResults.RowHeadersVisible = False
        Me.dgResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.dgResults, True)
        Me.dgResults.Size = New System.Drawing.Size(764, 91)
        Me.dgResults.TabIndex = 12
        '
        'btnPreview
        '
        Me.btnPreview.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnPreview, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnPreview")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnPreview, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnPreview.Location = New System.Drawing.Point(686, 265)
        Me.btnPreview.Name = "btnPreview"
        Me.CNetHelpProvider.SetShowHelp(Me.btnPreview, True)
        Me.btnPreview.Size = New System.Drawing.Size(89, 25)
        Me.btnPreview.TabIndex = 13
        Me.btnPreview.Text = "&Test Query"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(128, 92)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Field Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(295, 92)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Operator"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(436, 92)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Value"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(8, 71)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(108, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Table to Select From:"
        '
        'cmbTables
        '
        Me.cmbTables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTables.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbTables, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbTables")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbTables, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbTables.Location = New System.Drawing.Point(116, 68)
        Me.cmbTables.Name = "cmbTables"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbTables, True)
        Me.cmbTables.Size = New System.Drawing.Size(165, 21)
        Me.cmbTables.Sorted = True
        Me.cmbTables.TabIndex = 17
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckBox1, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_CheckBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckBox1.Location = New System.Drawing.Point(287, 70)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckBox1, True)
        Me.CheckBox1.Size = New System.Drawing.Size(135, 17)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "Select Fields to Display"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(7, 249)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "SQL Statement"
        '
        'txtValue
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtValue, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_txtValue")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtValue, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtValue.Location = New System.Drawing.Point(441, 107)
        Me.txtValue.Name = "txtValue"
        Me.CNetHelpProvider.SetShowHelp(Me.txtValue, True)
        Me.txtValue.Size = New System.Drawing.Size(158, 20)
        Me.txtValue.TabIndex = 21
        '
        'cmbLP
        '
        Me.cmbLP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLP.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbLP, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbLP")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbLP, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbLP.Items.AddRange(New Object() {" ", "(", "((", "(((", "((((", "((((("})
        Me.cmbLP.Location = New System.Drawing.Point(74, 106)
        Me.cmbLP.Name = "cmbLP"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbLP, True)
        Me.cmbLP.Size = New System.Drawing.Size(51, 21)
        Me.cmbLP.TabIndex = 22
        '
        'cmbRP
        '
        Me.cmbRP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRP.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbRP, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbRP")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbRP, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbRP.Items.AddRange(New Object() {" ", ")", "))", ")))", "))))", ")))))"})
        Me.cmbRP.Location = New System.Drawing.Point(607, 106)
        Me.cmbRP.Name = "cmbRP"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbRP, True)
        Me.cmbRP.Size = New System.Drawing.Size(51, 21)
        Me.cmbRP.TabIndex = 23
        '
        'cmbConj
        '
        Me.cmbConj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConj.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbConj, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_cmbConj")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbConj, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbConj.Items.AddRange(New Object() {" ", "And", "Or"})
        Me.cmbConj.Location = New System.Drawing.Point(12, 106)
        Me.cmbConj.Name = "cmbConj"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbConj, True)
        Me.cmbConj.Size = New System.Drawing.Size(54, 21)
        Me.cmbConj.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(87, 91)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "("
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(621, 91)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(10, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = ")"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(7, 91)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "And/Or"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CNetHelpProvider.SetHelpKeyword(Me.BindingNavigator1, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_BindingNavigator1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.btnSave, Me.BindingNavigatorSeparator1, Me.btnCancel, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.HelpToolStripButton})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.CNetHelpProvider.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(794, 25)
        Me.BindingNavigator1.TabIndex = 28
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnOpen
        '
        Me.btnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(23, 22)
        Me.btnOpen.Text = "ToolStripButton1"
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Tag = ""
        Me.btnSave.Text = "Save && Close"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSave.ToolTipText = "Save and Close"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(23, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        Me.HelpToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(10, 299)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Sample Data"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button3, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Button3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button3.Location = New System.Drawing.Point(399, 415)
        Me.Button3.Name = "Button3"
        Me.CNetHelpProvider.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "&Cancel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.StatusStrip1, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_StatusStrip1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.StatusStrip1, System.Windows.Forms.HelpNavigator.Topic)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 446)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.CNetHelpProvider.SetShowHelp(Me.StatusStrip1, True)
        Me.StatusStrip1.Size = New System.Drawing.Size(794, 22)
        Me.StatusStrip1.TabIndex = 32
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(110, 17)
        Me.ToolStripStatusLabel1.Text = "Records Returned:  0"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(0, 34)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(779, 21)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Select the fields and conditions below to create a SQL query. This query will lim" & _
            "it the data you see in the sample data below."
        '
        'pnlFields
        '
        Me.pnlFields.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFields.Controls.Add(Me.lblCount)
        Me.pnlFields.Controls.Add(Me.btnClear)
        Me.pnlFields.Controls.Add(Me.btnAll)
        Me.pnlFields.Controls.Add(Me.Label12)
        Me.pnlFields.Controls.Add(Me.CheckedListBox1)
        Me.pnlFields.Controls.Add(Me.Button5)
        Me.pnlFields.Controls.Add(Me.Label11)
        Me.CNetHelpProvider.SetHelpKeyword(Me.pnlFields, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_pnlFields")
        Me.CNetHelpProvider.SetHelpNavigator(Me.pnlFields, System.Windows.Forms.HelpNavigator.Topic)
        Me.pnlFields.Location = New System.Drawing.Point(-418, 28)
        Me.pnlFields.Name = "pnlFields"
        Me.CNetHelpProvider.SetShowHelp(Me.pnlFields, True)
        Me.pnlFields.Size = New System.Drawing.Size(335, 283)
        Me.pnlFields.TabIndex = 34
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblCount, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_lblCount")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblCount, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblCount.Location = New System.Drawing.Point(220, 219)
        Me.lblCount.Name = "lblCount"
        Me.CNetHelpProvider.SetShowHelp(Me.lblCount, True)
        Me.lblCount.Size = New System.Drawing.Size(94, 13)
        Me.lblCount.TabIndex = 38
        Me.lblCount.Text = "Fields Selected: 0 "
        '
        'btnClear
        '
        Me.btnClear.Enabled = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnClear, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnClear")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnClear, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnClear.Location = New System.Drawing.Point(223, 79)
        Me.btnClear.Name = "btnClear"
        Me.CNetHelpProvider.SetShowHelp(Me.btnClear, True)
        Me.btnClear.Size = New System.Drawing.Size(91, 25)
        Me.btnClear.TabIndex = 37
        Me.btnClear.Text = "&Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnAll
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnAll, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnAll")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnAll, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnAll.Location = New System.Drawing.Point(223, 53)
        Me.btnAll.Name = "btnAll"
        Me.CNetHelpProvider.SetShowHelp(Me.btnAll, True)
        Me.btnAll.Size = New System.Drawing.Size(91, 25)
        Me.btnAll.TabIndex = 36
        Me.btnAll.Text = "&Select All"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label12")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(20, 34)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(208, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Check the Fields to Display (100 maximum)"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.CheckedListBox1, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_CheckedListBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.CheckedListBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CheckedListBox1.Location = New System.Drawing.Point(21, 50)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.CheckedListBox1, True)
        Me.CheckedListBox1.Size = New System.Drawing.Size(180, 184)
        Me.CheckedListBox1.TabIndex = 34
        '
        'Button5
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button5, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Button5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button5.Location = New System.Drawing.Point(138, 249)
        Me.Button5.Name = "Button5"
        Me.CNetHelpProvider.SetShowHelp(Me.Button5, True)
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "&OK"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Label11")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(333, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Fields to Display"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReview
        '
        Me.btnReview.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnReview, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_btnReview")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnReview, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnReview.Location = New System.Drawing.Point(428, 66)
        Me.btnReview.Name = "btnReview"
        Me.CNetHelpProvider.SetShowHelp(Me.btnReview, True)
        Me.btnReview.Size = New System.Drawing.Size(134, 23)
        Me.btnReview.TabIndex = 35
        Me.btnReview.Text = "Review Fields"
        Me.btnReview.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "2008Prototype_Form_frmQueryBuilder.htm#frmQueryBuilder_Button2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(318, 415)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "&OK"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'frmQueryBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.backgrounda
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 468)
        Me.Controls.Add(Me.pnlFields)
        Me.Controls.Add(Me.btnReview)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbConj)
        Me.Controls.Add(Me.cmbRP)
        Me.Controls.Add(Me.cmbLP)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbTables)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.dgResults)
        Me.Controls.Add(Me.btnRemAll)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbValue)
        Me.Controls.Add(Me.cmbOperator)
        Me.Controls.Add(Me.cmbField)
        Me.Controls.Add(Me.txtsql)
        Me.Controls.Add(Me.dgQuery)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmQueryBuilder.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmQueryBuilder"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Query Builder"
        CType(Me.dgQuery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlFields.ResumeLayout(False)
        Me.pnlFields.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgQuery As System.Windows.Forms.DataGridView
    Friend WithEvents txtsql As System.Windows.Forms.TextBox
    Friend WithEvents cmbField As System.Windows.Forms.ComboBox
    Friend WithEvents cmbOperator As System.Windows.Forms.ComboBox
    Friend WithEvents cmbValue As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Public WithEvents btnDown As System.Windows.Forms.Button
    Public WithEvents btnUp As System.Windows.Forms.Button
    Public WithEvents btnRemAll As System.Windows.Forms.Button
    Public WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents dgResults As System.Windows.Forms.DataGridView
    Public WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbTables As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents cmbLP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConj As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents andor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeftParen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RightParen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnlFields As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents btnReview As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider

End Class
