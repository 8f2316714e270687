<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrRowItems
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TXTNum = New System.Windows.Forms.TextBox
        Me.UsrAcct1 = New BRIDEVIK.usrAcct
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.cmbProperty = New System.Windows.Forms.ComboBox
        Me.cmbUnit = New System.Windows.Forms.ComboBox
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.ID = New System.Windows.Forms.Label
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TXTNum
        '
        Me.TXTNum.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TXTNum.Location = New System.Drawing.Point(0, 1)
        Me.TXTNum.Name = "TXTNum"
        Me.TXTNum.ReadOnly = True
        Me.TXTNum.Size = New System.Drawing.Size(30, 20)
        Me.TXTNum.TabIndex = 0
        Me.TXTNum.TabStop = False
        Me.TXTNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UsrAcct1
        '
        Me.UsrAcct1.AutoSize = False
        Me.UsrAcct1.Enable = True
        Me.UsrAcct1.Location = New System.Drawing.Point(32, 1)
        Me.UsrAcct1.Name = "UsrAcct1"
        Me.UsrAcct1.Size = New System.Drawing.Size(200, 21)
        Me.UsrAcct1.TabIndex = 1
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(234, 1)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(200, 20)
        Me.txtDescription.TabIndex = 2
        '
        'cmbProperty
        '
        Me.cmbProperty.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbProperty.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProperty.FormattingEnabled = True
        Me.cmbProperty.Location = New System.Drawing.Point(436, 1)
        Me.cmbProperty.Name = "cmbProperty"
        Me.cmbProperty.Size = New System.Drawing.Size(130, 21)
        Me.cmbProperty.TabIndex = 3
        '
        'cmbUnit
        '
        Me.cmbUnit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUnit.FormattingEnabled = True
        Me.cmbUnit.Location = New System.Drawing.Point(568, 1)
        Me.cmbUnit.Name = "cmbUnit"
        Me.cmbUnit.Size = New System.Drawing.Size(60, 21)
        Me.cmbUnit.TabIndex = 4
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(630, 1)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(85, 20)
        Me.txtAmount.TabIndex = 5
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(717, 1)
        Me.ID.Name = "ID"
        Me.ID.Size = New System.Drawing.Size(0, 20)
        Me.ID.Visible = False
        '
        'usrRowItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TXTNum)
        Me.Controls.Add(Me.UsrAcct1)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.cmbProperty)
        Me.Controls.Add(Me.cmbUnit)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.ID)
        Me.Name = "usrRowItems"
        Me.Size = New System.Drawing.Size(717, 23)
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TXTNum As System.Windows.Forms.TextBox
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents cmbProperty As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents ID As System.Windows.Forms.Label
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource

End Class
