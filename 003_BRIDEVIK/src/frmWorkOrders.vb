' Declares the fields of a Windows Forms work-order screen: its layout containers, a typed dataset
' with table adapters and binding sources, a binding navigator, a data grid, a tree view, and the
' text boxes, pickers and combo boxes used to edit a record. It also holds a few private flags and
' Guid values that track state between handlers. Because the class is Partial, these declarations
' join the form's other parts into one class at compile time. The Dispose override frees the
' component container when the form is closed or disposed.
Imports System.Drawing.Graphics
Imports CrystalDecisions
Imports System.Drawing

Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWorkOrders

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are freed only when disposing is True, meaning Dispose was called
        ' from code rather than from the finalizer. The Nothing test covers a form whose designer
        ' never created a component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window handle and child controls are
        ' released even when the container was never created.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods use Handles clauses on these fields, and Friend lets other code in
    ''' the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' This is a single typed dataset instance, and the binding sources below can read and write
    ''' through it.
    ''' </summary>
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents WorkOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorkOrderTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.WorkOrderTableAdapter
    ''' <summary>
    ''' The navigator's add and delete buttons are declared just below as separate fields.
    ''' </summary>
    Friend WithEvents WorkOrderBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The grid columns declared further down are typed fields, so code can refer to a column by
    ''' name instead of by index.
    ''' </summary>
    Friend WithEvents WorkOrderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents WO_NbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Tenant, vendor, property, unit and checkbook data each have their own BindingSource and
    ''' TableAdapter pair, as the declarations from here to 53 show.
    ''' </summary>
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenantTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents Business_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Est_Comp_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.UnitTableAdapter
    Friend WithEvents CheckBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBookTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCurrent As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents Zip_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbVendor As System.Windows.Forms.ComboBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Act_Comp_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Check_NbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Check_AmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents Add_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents Check_Date_PaidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ckPrintWO As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite the button-style name, the type is ToolStripSeparator, so this field is only a
    ''' divider in the tool strip.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtCheckbook As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty As System.Windows.Forms.TextBox
    Friend WithEvents Unit_nbrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This and the next BindingSource are declared separately from PropertyBindingSource and
    ''' UnitBindingSource, so each pair can hold its own position and filter.
    ''' </summary>
    Friend WithEvents TreeviewPropBindingsource As System.Windows.Forms.BindingSource
    Friend WithEvents TreeviewUnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnReports As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrintWO As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' These four are MaskedTextBox controls, not TextBox, so what the user types is checked
    ''' against an input mask.
    ''' </summary>
    Friend WithEvents Cell_NbrTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Phone_NbrTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents faxnbrtextbox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Phone_NbrTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents WorkOrderBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Est_CostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Act_CostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnBill As System.Windows.Forms.Button
    ''' <summary>
    ''' Some grid columns, such as WO_NBR, Status and Property_ID, have readable names, while others
    ''' keep generated names like DataGridViewTextBoxColumn16.
    ''' </summary>
    Friend WithEvents WO_NBR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColProp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit_nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Property_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView

    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Private IsNew As Boolean

    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, so code that reads it before
    ''' assignment must handle Nothing.
    ''' </summary>
    Private sShowWO As String
    ''' <summary>
    ''' Each Guid field here starts as Guid.Empty until assigned, so comparing a field with
    ''' Guid.Empty shows whether a value has been set yet.
    ''' </summary>
    Private NEWPROP As System.Guid
    Private NewUnit As System.Guid
    Private IncomingUnit As System.Guid
    Private DefaultWO As System.Guid
#End Region

End Class
