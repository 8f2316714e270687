<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchJE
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
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.ONjournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ONjournalTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter
        Me.ONjournalDataGridView = New System.Windows.Forms.DataGridView
        Me.colOJ_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEntry_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colProperty = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colAccount = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDebit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colCredit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblDebits = New System.Windows.Forms.Label
        Me.txtDebits = New System.Windows.Forms.TextBox
        Me.lblCredits = New System.Windows.Forms.Label
        Me.txtCredits = New System.Windows.Forms.TextBox
        Me.lblBalance = New System.Windows.Forms.Label
        Me.txtBalance = New System.Windows.Forms.TextBox
        Me.ckPost = New System.Windows.Forms.CheckBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ONjournalBindingSource
        '
        Me.ONjournalBindingSource.DataMember = "ONjournal"
        Me.ONjournalBindingSource.DataSource = Me._2008dataDataSet
        '
        'ONjournalTableAdapter
        '
        Me.ONjournalTableAdapter.ClearBeforeFill = True
        '
        'ONjournalDataGridView
        '
        Me.ONjournalDataGridView.AllowUserToAddRows = False
        Me.ONjournalDataGridView.AllowUserToDeleteRows = False
        Me.ONjournalDataGridView.AutoGenerateColumns = False
        Me.ONjournalDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ONjournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colOJ_Date, Me.colEntry_Nbr, Me.colProperty, Me.colAccount, Me.colDescription, Me.colDebit, Me.colCredit})
        Me.ONjournalDataGridView.DataSource = Me.ONjournalBindingSource
        Me.ONjournalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ONjournalDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ONjournalDataGridView.Name = "ONjournalDataGridView"
        Me.ONjournalDataGridView.Size = New System.Drawing.Size(800, 328)
        Me.ONjournalDataGridView.TabIndex = 0
        '
        'colOJ_Date
        '
        Me.colOJ_Date.DataPropertyName = "OJ_Date"
        Me.colOJ_Date.HeaderText = "Date"
        Me.colOJ_Date.Name = "colOJ_Date"
        Me.colOJ_Date.Width = 80
        Me.colOJ_Date.DefaultCellStyle.Format = "d"
        '
        'colEntry_Nbr
        '
        Me.colEntry_Nbr.DataPropertyName = "Entry_Nbr"
        Me.colEntry_Nbr.HeaderText = "Entry #"
        Me.colEntry_Nbr.Name = "colEntry_Nbr"
        Me.colEntry_Nbr.Width = 60
        '
        'colProperty
        '
        Me.colProperty.DataPropertyName = "Property_Id"
        Me.colProperty.HeaderText = "Property"
        Me.colProperty.Name = "colProperty"
        Me.colProperty.Width = 120
        Me.colProperty.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        '
        'colAccount
        '
        Me.colAccount.DataPropertyName = "Account"
        Me.colAccount.HeaderText = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Width = 180
        Me.colAccount.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        '
        'colDescription
        '
        Me.colDescription.DataPropertyName = "Description"
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Width = 150
        '
        'colDebit
        '
        Me.colDebit.DataPropertyName = "Debit"
        Me.colDebit.HeaderText = "Debit"
        Me.colDebit.Name = "colDebit"
        Me.colDebit.Width = 80
        Me.colDebit.DefaultCellStyle.Format = "N2"
        '
        'colCredit
        '
        Me.colCredit.DataPropertyName = "Credit"
        Me.colCredit.HeaderText = "Credit"
        Me.colCredit.Name = "colCredit"
        Me.colCredit.Width = 80
        Me.colCredit.DefaultCellStyle.Format = "N2"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblDebits)
        Me.Panel1.Controls.Add(Me.txtDebits)
        Me.Panel1.Controls.Add(Me.lblCredits)
        Me.Panel1.Controls.Add(Me.txtCredits)
        Me.Panel1.Controls.Add(Me.lblBalance)
        Me.Panel1.Controls.Add(Me.txtBalance)
        Me.Panel1.Controls.Add(Me.ckPost)
        Me.Panel1.Controls.Add(Me.btnAdd)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 328)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 72)
        Me.Panel1.TabIndex = 1
        '
        'lblDebits
        '
        Me.lblDebits.Location = New System.Drawing.Point(0, 8)
        Me.lblDebits.Name = "lblDebits"
        Me.lblDebits.Size = New System.Drawing.Size(60, 20)
        Me.lblDebits.TabIndex = 0
        Me.lblDebits.Text = "Debits:"
        Me.lblDebits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDebits
        '
        Me.txtDebits.Location = New System.Drawing.Point(62, 8)
        Me.txtDebits.Name = "txtDebits"
        Me.txtDebits.ReadOnly = True
        Me.txtDebits.Size = New System.Drawing.Size(90, 20)
        Me.txtDebits.TabIndex = 1
        Me.txtDebits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCredits
        '
        Me.lblCredits.Location = New System.Drawing.Point(152, 8)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(60, 20)
        Me.lblCredits.TabIndex = 2
        Me.lblCredits.Text = "Credits:"
        Me.lblCredits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCredits
        '
        Me.txtCredits.Location = New System.Drawing.Point(214, 8)
        Me.txtCredits.Name = "txtCredits"
        Me.txtCredits.ReadOnly = True
        Me.txtCredits.Size = New System.Drawing.Size(90, 20)
        Me.txtCredits.TabIndex = 3
        Me.txtCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBalance
        '
        Me.lblBalance.Location = New System.Drawing.Point(304, 8)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(60, 20)
        Me.lblBalance.TabIndex = 4
        Me.lblBalance.Text = "Balance:"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBalance
        '
        Me.txtBalance.Location = New System.Drawing.Point(366, 8)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.ReadOnly = True
        Me.txtBalance.Size = New System.Drawing.Size(90, 20)
        Me.txtBalance.TabIndex = 5
        Me.txtBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ckPost
        '
        Me.ckPost.Location = New System.Drawing.Point(12, 40)
        Me.ckPost.Name = "ckPost"
        Me.ckPost.Size = New System.Drawing.Size(200, 20)
        Me.ckPost.TabIndex = 6
        Me.ckPost.Text = "&Post the entries when saved"
        Me.ckPost.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(465, 38)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 23)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "&Add Line"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(551, 38)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "&Delete Line"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(637, 38)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(718, 38)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmBatchJE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(800, 400)
        Me.Controls.Add(Me.ONjournalDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmBatchJE"
        Me.Text = "Batch Journal Entries"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ONjournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents ONjournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ONjournalTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ONjournalTableAdapter
    Friend WithEvents ONjournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents colOJ_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEntry_Nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProperty As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colAccount As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDebits As System.Windows.Forms.Label
    Friend WithEvents txtDebits As System.Windows.Forms.TextBox
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents txtCredits As System.Windows.Forms.TextBox
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents ckPost As System.Windows.Forms.CheckBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
