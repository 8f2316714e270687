' Declares the controls of a reconciliation window as fields of a partial designer class, and
' handles the form's construction and disposal. The constructor builds the controls through
' InitializeComponent, and the WithEvents fields let event handlers in the rest of the class
' attach to them. Dispose releases the components container before the base form cleans up.
Imports VB = Microsoft.VisualBasic
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Object
Imports System.DateTime
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.PowerPacks
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReconciliation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler with a Handles clause for a field
    ''' attaches when the field is assigned and detaches when it is reassigned.
    ''' </summary>
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDrill As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlJE As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Prop1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents prop2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents bkchg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents interest1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSkip As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two fields use the project's own usrAcct control type rather than a standard Windows
    ''' Forms control.
    ''' </summary>
    Friend WithEvents UsrAcct3 As BRIDEVIK.usrAcct
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed table adapter from the project's generated dataset; it sits next to
    ''' PropertyBindingSource, which is the usual pairing for binding a control to the Property
    ''' table.
    ''' </summary>
    Friend WithEvents PropertyTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents dgdeposits As System.Windows.Forms.DataGridView
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents btnSelectDep As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClearDep As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveDeps As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveChecks As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCkReconcile As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCkUnreconcile As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label37 As Label
    Friend WithEvents Label20 As Label
    ''' <summary>
    ''' Despite its name, this field is a check box column, as are Reconciled and Recon1 below.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents Entry_Date As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents ID2 As DataGridViewTextBoxColumn
    Friend WithEvents Reconciled As DataGridViewCheckBoxColumn
    Friend WithEvents Recon1 As DataGridViewCheckBoxColumn
    Friend WithEvents DepNum As DataGridViewTextBoxColumn
    Friend WithEvents colDate As DataGridViewTextBoxColumn
    Friend WithEvents NumItems As DataGridViewTextBoxColumn
    Friend WithEvents TtlAmount As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Starts False because of its initializer.
    ''' </summary>
    Private bIniting As Boolean = False
    ''' <summary>
    ''' A Dim at class level is Private, so this string is visible only inside the class and is
    ''' Nothing until something assigns it.
    ''' </summary>
    Dim Depsql As String

    ''' <summary>
    ''' InitializeComponent must run before any of the control fields are read; until then they are
    ''' Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and then other managed
            ' objects must not be touched; components is Nothing when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last so that the form's own window and controls are released
            ' after the container.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
