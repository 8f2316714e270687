<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnits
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
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
        Me.UnitTableAdapter = New BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbProperty = New System.Windows.Forms.ComboBox
        Me.UnitDataGridView = New System.Windows.Forms.DataGridView
        Me.colUnit_Nbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSize_Sq_Ft = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colBedrooms = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colBathrooms = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPotential_Rent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAvailable_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colCommercial = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colComments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_2008dataDataSet
        '
        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
        '
        'UnitBindingSource
        '
        Me.UnitBindingSource.DataMember = "Unit"
        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmbProperty)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 34)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Property:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbProperty
        '
        Me.cmbProperty.DataSource = Me.PropertyBindingSource
        Me.cmbProperty.DisplayMember = "Property_Name"
        Me.cmbProperty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProperty.FormattingEnabled = True
        Me.cmbProperty.Location = New System.Drawing.Point(75, 7)
        Me.cmbProperty.Name = "cmbProperty"
        Me.cmbProperty.Size = New System.Drawing.Size(250, 21)
        Me.cmbProperty.TabIndex = 1
        Me.cmbProperty.ValueMember = "ID"
        '
        'UnitDataGridView
        '
        Me.UnitDataGridView.AllowUserToAddRows = False
        Me.UnitDataGridView.AllowUserToDeleteRows = False
        Me.UnitDataGridView.AutoGenerateColumns = False
        Me.UnitDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.UnitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colUnit_Nbr, Me.colDescription, Me.colStatus, Me.colSize_Sq_Ft, Me.colBedrooms, Me.colBathrooms, Me.colPotential_Rent, Me.colAvailable_Date, Me.colCommercial, Me.colComments})
        Me.UnitDataGridView.DataSource = Me.UnitBindingSource
        Me.UnitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnitDataGridView.Location = New System.Drawing.Point(0, 34)
        Me.UnitDataGridView.Name = "UnitDataGridView"
        Me.UnitDataGridView.Size = New System.Drawing.Size(784, 326)
        Me.UnitDataGridView.TabIndex = 2
        '
        'colUnit_Nbr
        '
        Me.colUnit_Nbr.DataPropertyName = "Unit_Nbr"
        Me.colUnit_Nbr.HeaderText = "Unit #"
        Me.colUnit_Nbr.Name = "colUnit_Nbr"
        Me.colUnit_Nbr.Width = 70
        '
        'colDescription
        '
        Me.colDescription.DataPropertyName = "Description"
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Width = 160
        '
        'colStatus
        '
        Me.colStatus.DataPropertyName = "Status"
        Me.colStatus.HeaderText = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Width = 50
        '
        'colSize_Sq_Ft
        '
        Me.colSize_Sq_Ft.DataPropertyName = "Size_Sq_Ft"
        Me.colSize_Sq_Ft.HeaderText = "Sq. Ft."
        Me.colSize_Sq_Ft.Name = "colSize_Sq_Ft"
        Me.colSize_Sq_Ft.Width = 60
        '
        'colBedrooms
        '
        Me.colBedrooms.DataPropertyName = "Bedrooms"
        Me.colBedrooms.HeaderText = "Bedrooms"
        Me.colBedrooms.Name = "colBedrooms"
        Me.colBedrooms.Width = 60
        '
        'colBathrooms
        '
        Me.colBathrooms.DataPropertyName = "Bathrooms"
        Me.colBathrooms.HeaderText = "Baths"
        Me.colBathrooms.Name = "colBathrooms"
        Me.colBathrooms.Width = 50
        '
        'colPotential_Rent
        '
        Me.colPotential_Rent.DataPropertyName = "Potential_Rent"
        Me.colPotential_Rent.HeaderText = "Potential Rent"
        Me.colPotential_Rent.Name = "colPotential_Rent"
        Me.colPotential_Rent.Width = 90
        Me.colPotential_Rent.DefaultCellStyle.Format = "N2"
        '
        'colAvailable_Date
        '
        Me.colAvailable_Date.DataPropertyName = "Available_Date"
        Me.colAvailable_Date.HeaderText = "Available"
        Me.colAvailable_Date.Name = "colAvailable_Date"
        Me.colAvailable_Date.Width = 80
        Me.colAvailable_Date.DefaultCellStyle.Format = "d"
        '
        'colCommercial
        '
        Me.colCommercial.DataPropertyName = "Commercial"
        Me.colCommercial.HeaderText = "Commercial"
        Me.colCommercial.Name = "colCommercial"
        Me.colCommercial.Width = 70
        '
        'colComments
        '
        Me.colComments.DataPropertyName = "Comments"
        Me.colComments.HeaderText = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.Width = 160
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnAdd)
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 360)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(784, 40)
        Me.Panel2.TabIndex = 3
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(9, 8)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(90, 8)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(616, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(697, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmUnits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(784, 400)
        Me.Controls.Add(Me.UnitDataGridView)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmUnits"
        Me.Text = "Units"
        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents UnitTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbProperty As System.Windows.Forms.ComboBox
    Friend WithEvents UnitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents colUnit_Nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSize_Sq_Ft As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBedrooms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBathrooms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPotential_Rent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAvailable_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCommercial As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colComments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
