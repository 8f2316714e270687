<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrCheckItems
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
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblNum = New System.Windows.Forms.Label
        Me.lblAccount = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblProperty = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.lblAmount = New System.Windows.Forms.Label
        Me.pnlRows = New System.Windows.Forms.Panel
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblNum)
        Me.pnlHeader.Controls.Add(Me.lblAccount)
        Me.pnlHeader.Controls.Add(Me.lblDescription)
        Me.pnlHeader.Controls.Add(Me.lblProperty)
        Me.pnlHeader.Controls.Add(Me.lblUnit)
        Me.pnlHeader.Controls.Add(Me.lblAmount)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(739, 18)
        Me.pnlHeader.TabIndex = 0
        '
        'lblNum
        '
        Me.lblNum.Location = New System.Drawing.Point(0, 2)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(30, 15)
        Me.lblNum.Text = "#"
        Me.lblNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAccount
        '
        Me.lblAccount.Location = New System.Drawing.Point(32, 2)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(200, 15)
        Me.lblAccount.Text = "Account"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(234, 2)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(200, 15)
        Me.lblDescription.Text = "Description"
        '
        'lblProperty
        '
        Me.lblProperty.Location = New System.Drawing.Point(436, 2)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(130, 15)
        Me.lblProperty.Text = "Property"
        '
        'lblUnit
        '
        Me.lblUnit.Location = New System.Drawing.Point(568, 2)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(60, 15)
        Me.lblUnit.Text = "Unit"
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(630, 2)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(85, 15)
        Me.lblAmount.Text = "Amount"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlRows
        '
        Me.pnlRows.AutoScroll = True
        Me.pnlRows.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRows.Location = New System.Drawing.Point(0, 18)
        Me.pnlRows.Name = "pnlRows"
        Me.pnlRows.Size = New System.Drawing.Size(739, 84)
        Me.pnlRows.TabIndex = 1
        '
        'usrCheckItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.pnlRows)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "usrCheckItems"
        Me.Size = New System.Drawing.Size(739, 102)
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents pnlRows As System.Windows.Forms.Panel

End Class
