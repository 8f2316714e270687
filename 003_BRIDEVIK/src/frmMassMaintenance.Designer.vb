<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMassMaintenance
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
        Me._2008dataDataSet = New BRIDEVIK._2008dataDataSet
        Me.lblTable = New System.Windows.Forms.Label
        Me.cmbTable = New System.Windows.Forms.ComboBox
        Me.lblProperty = New System.Windows.Forms.Label
        Me.cmbProperty = New System.Windows.Forms.ComboBox
        Me.lblField = New System.Windows.Forms.Label
        Me.cmbField = New System.Windows.Forms.ComboBox
        Me.ckOnly = New System.Windows.Forms.CheckBox
        Me.txtOldValue = New System.Windows.Forms.TextBox
        Me.lblNewValue = New System.Windows.Forms.Label
        Me.txtNewValue = New System.Windows.Forms.TextBox
        Me.lblCount = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblTable
        '
        Me.lblTable.Location = New System.Drawing.Point(12, 12)
        Me.lblTable.Name = "lblTable"
        Me.lblTable.Size = New System.Drawing.Size(90, 21)
        Me.lblTable.TabIndex = 0
        Me.lblTable.Text = "Records:"
        Me.lblTable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTable
        '
        Me.cmbTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTable.FormattingEnabled = True
        Me.cmbTable.Location = New System.Drawing.Point(108, 12)
        Me.cmbTable.Name = "cmbTable"
        Me.cmbTable.Size = New System.Drawing.Size(200, 21)
        Me.cmbTable.TabIndex = 1
        '
        'lblProperty
        '
        Me.lblProperty.Location = New System.Drawing.Point(12, 40)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(90, 21)
        Me.lblProperty.TabIndex = 2
        Me.lblProperty.Text = "Property:"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbProperty
        '
        Me.cmbProperty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProperty.FormattingEnabled = True
        Me.cmbProperty.Location = New System.Drawing.Point(108, 40)
        Me.cmbProperty.Name = "cmbProperty"
        Me.cmbProperty.Size = New System.Drawing.Size(200, 21)
        Me.cmbProperty.TabIndex = 3
        '
        'lblField
        '
        Me.lblField.Location = New System.Drawing.Point(12, 68)
        Me.lblField.Name = "lblField"
        Me.lblField.Size = New System.Drawing.Size(90, 21)
        Me.lblField.TabIndex = 4
        Me.lblField.Text = "Field:"
        Me.lblField.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbField
        '
        Me.cmbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbField.FormattingEnabled = True
        Me.cmbField.Location = New System.Drawing.Point(108, 68)
        Me.cmbField.Name = "cmbField"
        Me.cmbField.Size = New System.Drawing.Size(200, 21)
        Me.cmbField.TabIndex = 5
        '
        'ckOnly
        '
        Me.ckOnly.Location = New System.Drawing.Point(12, 96)
        Me.ckOnly.Name = "ckOnly"
        Me.ckOnly.Size = New System.Drawing.Size(90, 20)
        Me.ckOnly.TabIndex = 6
        Me.ckOnly.Text = "Only where"
        Me.ckOnly.UseVisualStyleBackColor = True
        '
        'txtOldValue
        '
        Me.txtOldValue.Location = New System.Drawing.Point(108, 96)
        Me.txtOldValue.Name = "txtOldValue"
        Me.txtOldValue.Size = New System.Drawing.Size(200, 20)
        Me.txtOldValue.TabIndex = 7
        '
        'lblNewValue
        '
        Me.lblNewValue.Location = New System.Drawing.Point(12, 124)
        Me.lblNewValue.Name = "lblNewValue"
        Me.lblNewValue.Size = New System.Drawing.Size(90, 21)
        Me.lblNewValue.TabIndex = 8
        Me.lblNewValue.Text = "New value:"
        Me.lblNewValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNewValue
        '
        Me.txtNewValue.Location = New System.Drawing.Point(108, 124)
        Me.txtNewValue.Name = "txtNewValue"
        Me.txtNewValue.Size = New System.Drawing.Size(200, 20)
        Me.txtNewValue.TabIndex = 9
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(12, 152)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(296, 20)
        Me.lblCount.TabIndex = 10
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(152, 180)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 11
        Me.btnApply.Text = "&Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(233, 180)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmMassMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(320, 215)
        Me.Controls.Add(Me.lblTable)
        Me.Controls.Add(Me.cmbTable)
        Me.Controls.Add(Me.lblProperty)
        Me.Controls.Add(Me.cmbProperty)
        Me.Controls.Add(Me.lblField)
        Me.Controls.Add(Me.cmbField)
        Me.Controls.Add(Me.ckOnly)
        Me.Controls.Add(Me.txtOldValue)
        Me.Controls.Add(Me.lblNewValue)
        Me.Controls.Add(Me.txtNewValue)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMassMaintenance"
        Me.Text = "Mass Maintenance"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents lblTable As System.Windows.Forms.Label
    Friend WithEvents cmbTable As System.Windows.Forms.ComboBox
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents cmbProperty As System.Windows.Forms.ComboBox
    Friend WithEvents lblField As System.Windows.Forms.Label
    Friend WithEvents cmbField As System.Windows.Forms.ComboBox
    Friend WithEvents ckOnly As System.Windows.Forms.CheckBox
    Friend WithEvents txtOldValue As System.Windows.Forms.TextBox
    Friend WithEvents lblNewValue As System.Windows.Forms.Label
    Friend WithEvents txtNewValue As System.Windows.Forms.TextBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
