Partial Class usrTenant
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents MiddleInitial2 As System.Windows.Forms.TextBox
    Friend WithEvents Title2 As System.Windows.Forms.TextBox
    Friend WithEvents LastName2 As System.Windows.Forms.TextBox
    Friend WithEvents FirstName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttachmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AttachmentsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.AttachmentsTableAdapter
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl

    Friend WithEvents Annual As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Rent_OctTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rent_NovTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rent_DecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeasesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LeasesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.LeasesTableAdapter
    Friend WithEvents TenantAlternatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantAlternatesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantAlternatesTableAdapter
    Friend WithEvents EmploymentAlternateBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents TransTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TransTableAdapter
    Friend WithEvents TChargeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TChargeTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TChargeTableAdapter
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBookTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
    Friend WithEvents ViolationRulesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViolationRulesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ViolationRulesTableAdapter
    Friend WithEvents ViolationMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViolationMasterTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ViolationMasterTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tenant As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents lblOwnerOcc As System.Windows.Forms.Label
    Friend WithEvents cmbTin As System.Windows.Forms.ComboBox
    Friend WithEvents AddressTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cbLoan As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Drivers_LicTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tenant_OccupiedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MskSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AlertTextBox As System.Windows.Forms.TextBox
End Class
