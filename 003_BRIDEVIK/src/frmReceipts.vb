' Declares the fields of a Windows Forms form: a data grid and its columns, labels, text boxes, a
' numeric up-down, a check box, a panel, a button and a binding source, plus private and public
' state fields. It holds no methods, so these fields only keep controls and values for the rest of
' the partial class to read and set.
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.SqlClient
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in the class bind to these controls' events, and
    ''' assigning a new control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents TenantDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it, tracking the
    ''' current item and passing on list changes.
    ''' </summary>
    Friend WithEvents TenantPickerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TenID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tenGroupID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenPropID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenUnitID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenProp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblDepNum As System.Windows.Forms.Label
    Friend WithEvents txtDepNum As System.Windows.Forms.TextBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Charges As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Received As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmtApplied As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Account As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Post_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The brackets escape the keyword Type so it can be used as this column field's name.
    ''' </summary>
    Friend WithEvents [Type] As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHGID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' NumericUpDown exposes a Decimal Value that is kept within its Minimum and Maximum.
    ''' </summary>
    Friend WithEvents nudTaxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Other_AmtLabel As System.Windows.Forms.Label
    Friend WithEvents lblTaxes As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Other_AmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxes As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbOther As BRIDEVIK.usrAcct
    Friend WithEvents ckPrintReceipt As System.Windows.Forms.CheckBox
    Friend WithEvents pnlSpread As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnSpread As System.Windows.Forms.Button
    Friend WithEvents LblUnposted As System.Windows.Forms.Label

    Private PrepaidAccount As Integer
    ''' <summary>
    ''' Typed as Object, so it can hold any value, and member calls on it are resolved late, at run
    ''' time.
    ''' </summary>
    Dim bNSF As Object

    ''' <summary>
    ''' Public, so code outside the form can set it, and it is Nothing until assigned.
    ''' </summary>
    Public tnode As TreeNode
    Dim VendorRow As Integer

    ''' <summary>
    ''' Dim at class level makes these fields Private, and they start as False or Nothing.
    ''' </summary>
    Dim IsNew As Boolean
    Private DefaultGroup As Guid
    ''' <summary>
    ''' Both flags are Public and start as False, so code outside the form can set them before or
    ''' while it loads.
    ''' </summary>
    Public Initing As Boolean
    Public bLoad As Boolean
    Dim bSetNew As Boolean
    Dim NewType As String
End Class
