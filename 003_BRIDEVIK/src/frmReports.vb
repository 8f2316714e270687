' Declares the controls and data components of a Windows Forms report screen, plus a few fields
' for report state. The controls include a tree view, option and sort combo boxes, date pickers,
' numeric spinners, account pickers, grids and an embedded Crystal Reports viewer. Typed table
' adapters fill the binding sources that feed the combo boxes and grids. Two ReportDocument fields
' can each hold a loaded report, and the viewer displays one of them. The Dispose override
' releases the designer component container before the base form tears down its controls and
' window handle.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports BRIDEVIK.modReporting
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the managed dispose path touches the container. When a finalizer calls with
        ' disposing False, other managed objects may already be finalized. The container holds
        ' non-visual designer components such as the table adapters and binding sources, which the
        ' control tree does not dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths and comes after the container cleanup. The base form disposes
        ' its child controls, including the report viewer, and releases the window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every designer field is declared WithEvents, so a Handles clause in the other part of the
    ''' class can bind to it. Assigning a new object to one of these fields moves those handlers to
    ''' the new object.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblOpt2 As System.Windows.Forms.Label
    Friend WithEvents cmbOpt2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbSortField As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblOpt1 As System.Windows.Forms.Label
    Friend WithEvents cmbOpt1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSql As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is a project user control rather than a framework control, and its behaviour is defined
    ''' elsewhere in the BRIDEVIK namespace.
    ''' </summary>
    Friend WithEvents UsrPropSelect1 As BRIDEVIK.usrPropSelect
    Friend WithEvents cmbSortOrder As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is one of two ReportDocument fields. The other, oRpt, is declared further down, so code
    ''' must be clear about which document the viewer is currently showing.
    ''' </summary>
    Friend WithEvents reportDocument1 As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents lblReport As System.Windows.Forms.Label
    Friend WithEvents cmbTo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFrom As System.Windows.Forms.ComboBox
    Friend WithEvents lblOption2 As System.Windows.Forms.Label
    Friend WithEvents lblOption1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbLimits As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is the typed dataset instance that every table adapter below fills. The binding sources
    ''' read their rows from it, so an adapter must fill its table before the bound control shows
    ''' any data.
    ''' </summary>
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    Friend WithEvents TenantBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each adapter and binding source pair serves one table. The second binding sources, such as
    ''' TenantBindingSource2, let two controls bind to the same table while keeping separate current
    ''' positions.
    ''' </summary>
    Friend WithEvents TenantTableAdapter As _2008dataDataSetTableAdapters.TenantTableAdapter
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As _2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTableAdapter As _2008dataDataSetTableAdapters.UnitTableAdapter
    Friend WithEvents ckPageBreak As System.Windows.Forms.CheckBox
    Friend WithEvents Owner_PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Owner_PropertyTableAdapter As _2008dataDataSetTableAdapters.Owner_PropertyTableAdapter
    Friend WithEvents TenantBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ckSeparatePreview As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The viewer is hosted inside the form's split containers. The ckSeparatePreview check box
    ''' sits alongside it as a separate preview option.
    ''' </summary>
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents lblopt3 As System.Windows.Forms.Label
    Friend WithEvents cmbopt3 As System.Windows.Forms.ComboBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents dtEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents dtStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents cmbOpt4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblOpt4 As System.Windows.Forms.Label
    Friend WithEvents ckConsolidate As System.Windows.Forms.CheckBox
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As _2008dataDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents VendorBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Owner_PropertyBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents lblSql As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a second project user control. Two instances are declared, so each one can hold its
    ''' own selection independently.
    ''' </summary>
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents VIOLATIONSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VIOLATIONSTableAdapter As _2008dataDataSetTableAdapters.VIOLATIONSTableAdapter
    Friend WithEvents VIOLATIONSBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents btnAddToGroup2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnDown1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnUp1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteReport2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportsDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnDeleteGroup2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' This adapter and binding source pair serves the Reports table. The table's report name
    ''' column is bound into the grid columns declared below.
    ''' </summary>
    Friend WithEvents ReportsTableAdapter As _2008dataDataSetTableAdapters.ReportsTableAdapter
    Friend WithEvents ReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Rows and Columns are marked Private explicitly. The class-level Dim fields that follow are
    ''' also Private, because Dim at class level defaults to Private access in Visual Basic.
    ''' </summary>
    Private Rows As Integer
    Private Columns As Integer
    Dim ReportName As String
    Dim NewType As String
    Dim SubType As String
    Dim oSql As String

    Dim iOptind As Integer
    Dim iOpt As Integer
    Dim rep As CustRep
    ''' <summary>
    ''' oRpt is declared WithEvents, so handlers for report events can bind to this field. Those
    ''' handlers then follow whichever ReportDocument is currently assigned to it.
    ''' </summary>
    Friend WithEvents oRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
    ''' <summary>
    ''' bCons and iPropIndex take their default values, False and 0, until other code assigns them.
    ''' </summary>
    Dim bCons As Boolean
    Dim iPropIndex As Integer

End Class
