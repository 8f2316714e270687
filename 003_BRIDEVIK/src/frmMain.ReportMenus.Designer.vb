Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents PostJournalEntriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdHocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinancialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayablesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceivablesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinancialsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorkOrdersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dbDefaultBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dbDefaultTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.dbDefaultTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents editdeletereceipts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditMemoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditDisbursementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DepositsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropertiesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditOrDeleteBillsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMainLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
End Class
