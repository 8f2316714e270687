' Designer-generated part of a Windows Forms form that declares its controls (a lease grid with
' checkbox and text columns, a status combo box, a property selector, a progress bar and labels)
' alongside a few string and flag fields, and releases its component container on disposal. The
' constructor builds the controls through InitializeComponent before any other code can use them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMailMerge
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (disposing is True), not
        ' during finalization, and it may be Nothing when no designer component needed one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path so the Form still releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class attach through Handles clauses, and assigning a new
    ''' object to one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents IDO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents UsrPropSelect1 As BRIDEVIK.usrPropSelect
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblStatus2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnLease As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LeasesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LeasesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.LeasesTableAdapter
    Friend WithEvents dgLeases As System.Windows.Forms.DataGridView
    Friend WithEvents Merge As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents chkTenant As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Prop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitNbrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Property_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtSql As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These strings start as Nothing, unlike SQL and Filter, which start empty, so code that reads
    ''' them before assigning them must allow for Nothing.
    ''' </summary>
    Dim folderpath, temp, title, RootPath As String
    Dim SQL As String = "", Filter As String = ""
    Dim bMerge As Boolean = False

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so it must come
    ''' before any code that uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
