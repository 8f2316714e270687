' Declares the controls and data components of a Windows Forms form, plus four private fields of
' form state. Each control is a WithEvents field, so handlers in the partial class can attach to
' its events through Handles clauses. A binding source and a table adapter connect the form to the
' tenant alternates table of the typed dataset. Two sets of grid text columns are declared, and
' the second set adds received and ID columns.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMoveIn
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PowerPacks shapes are drawn only inside a ShapeContainer, so LineShape4 needs this container
    ''' to appear on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Sits between the tenant alternates data and the controls bound to it, so those controls
    ''' follow its current position.
    ''' </summary>
    Friend WithEvents TenantAlternatesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The generated adapter moves rows between the database and the dataset's TenantAlternates
    ''' table, which the binding source above then exposes.
    ''' </summary>
    Friend WithEvents TenantAlternatesTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.TenantAlternatesTableAdapter
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtOneTime As System.Windows.Forms.TextBox
    Friend WithEvents btnOneTime As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents DGOneTime As System.Windows.Forms.DataGridView
    Friend WithEvents pnlOneTime As System.Windows.Forms.Panel
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents UsrAcct9 As BRIDEVIK.usrAcct
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtNewAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Account As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgOneTimePaid As System.Windows.Forms.DataGridView
    Friend WithEvents Description1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Received As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Account1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblDailyrate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The leading underscore is needed because a Visual Basic identifier cannot begin with a
    ''' digit.
    ''' </summary>
    Friend WithEvents _2008dataDataSet1 As BRIDEVIK._2008dataDataSet
    Friend WithEvents lblDepWarning As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label

    ''' <summary>
    ''' The state fields below are not set by designer code and keep their type defaults until other
    ''' code assigns them.
    ''' </summary>
    Private TGroup As Guid
    Private bInit As Boolean
    Private strSql As String
    Private iStep As Integer

End Class
