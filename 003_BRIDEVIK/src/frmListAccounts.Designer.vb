<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListAccounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListAccounts))
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.CheckBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBookTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
        Me.GLAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLAcctsTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.ColProp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.curbal = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBookBindingSource
        '
        Me.CheckBookBindingSource.DataMember = "CheckBook"
        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
        '
        'CheckBookTableAdapter
        '
        Me.CheckBookTableAdapter.ClearBeforeFill = True
        '
        'GLAcctsBindingSource
        '
        Me.GLAcctsBindingSource.DataMember = "GLAccts"
        Me.GLAcctsBindingSource.DataSource = Me._2008dataDataSet
        '
        'GLAcctsTableAdapter
        '
        Me.GLAcctsTableAdapter.ClearBeforeFill = True
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColProp, Me.Column1, Me.Column3, Me.curbal})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CNetHelpProvider.SetHelpKeyword(Me.DataGridView1, "2008Prototype_Form_frmListAccounts.htm#frmListAccounts_DataGridView1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.DataGridView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.DataGridView1, True)
        Me.DataGridView1.Size = New System.Drawing.Size(594, 466)
        Me.DataGridView1.TabIndex = 0
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "2008Prototype.chm"
        '
        'ColProp
        '
        Me.ColProp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColProp.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColProp.HeaderText = "Property"
        Me.ColProp.Name = "ColProp"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Account"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 72
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "c2"
        DataGridViewCellStyle3.NullValue = "$0.00"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.HeaderText = "Year to Date"
        Me.Column3.MinimumWidth = 60
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 92
        '
        'curbal
        '
        Me.curbal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "c2"
        DataGridViewCellStyle4.NullValue = "$0.00"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.curbal.DefaultCellStyle = DataGridViewCellStyle4
        Me.curbal.HeaderText = "Current Balance"
        Me.curbal.Name = "curbal"
        Me.curbal.Width = 108
        '
        'frmListAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(594, 466)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.CNetHelpProvider.SetHelpKeyword(Me, "2008Prototype_Form_frmListAccounts.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListAccounts"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Account Balances"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents CheckBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBookTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
    Friend WithEvents GLAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLAcctsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents ColProp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents curbal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
