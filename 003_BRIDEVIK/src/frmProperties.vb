' Declares the fields of the frmProperties Windows Form: a typed dataset, several BindingSource
' objects, navigator tool-strip items, grid columns, text boxes, a copy panel with a list box, and
' private state values. Every control field is declared WithEvents. Methods with a Handles clause
' therefore stay wired to whichever instance the field holds, and reassigning the field moves
' those handlers to the new object. The Imports line brings the OLE DB client types into scope by
' their short names.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed dataset instance. Because it is WithEvents, any handler declared on its events follows
    ''' the field when a new dataset is assigned to it.
    ''' </summary>
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    ''' <summary>
    ''' A BindingSource keeps a zero-based current Position over its list. A BindingNavigator given
    ''' this source moves that Position and shows the record count.
    ''' </summary>
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyBindingNavigator As System.Windows.Forms.BindingNavigator
    ''' <summary>
    ''' When set as a navigator's AddNewItem, a click calls AddNew on the navigator's bound source.
    ''' </summary>
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' When set as a navigator's DeleteItem, a click calls RemoveCurrent on the bound source, which
    ''' removes the row at the current Position.
    ''' </summary>
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttachmentsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The FileName property holds a usable path only after ShowDialog returns DialogResult.OK. On
    ''' Cancel, the earlier value is left as it was.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PropertyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsrState1 As BRIDEVIK.usrState
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UUSerFieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OUserFieldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Lease_AgentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Mgmt_NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Property_NameTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Second set of navigator items, separate from PropertyBindingNavigator's own items.
    ''' </summary>
    Friend WithEvents BindingNavigatorCountItem4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator12 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' As a navigator's PositionItem, this box shows a one-based number. For example,
    ''' BindingSource.Position 0 is shown as 1, and typing 3 moves to Position 2.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The binding source for lease rows. It is independent of PropertyBindingSource, so it keeps
    ''' its own Position.
    ''' </summary>
    Friend WithEvents LeasesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A HelpProvider adds HelpString and HelpKeyword properties to the controls registered with
    ''' it. The help is shown when F1 is pressed on that control.
    ''' </summary>
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents DescriptionDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    ''' <summary>
    ''' A panel that groups btnCopy, btnCopyCancel and the lstProps list.
    ''' </summary>
    Friend WithEvents pnlCopy As System.Windows.Forms.Panel
    Friend WithEvents btnCopyCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' In a ListBox, SelectedIndex is -1 when nothing is chosen. Code that reads the selection has
    ''' to handle that case.
    ''' </summary>
    Friend WithEvents lstProps As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Integer field. It starts at 0 until it is assigned, which matches the first row of a
    ''' zero-based BindingSource.
    ''' </summary>
    Private SelectedPos As Integer
    ''' <summary>
    ''' Booleans start as False, so bNew and bNewIns both read False before any code sets them.
    ''' </summary>
    Private bNew As Boolean
    ''' <summary>
    ''' String fields start as Nothing, not as an empty instance. Calling a method on them before
    ''' assignment raises NullReferenceException.
    ''' </summary>
    Private Words As String
    Private Wordsp As String
    Private bNewIns As Boolean

    ''' <summary>
    ''' Holds a value of the modGeneral.uBusType type. If it is never assigned, it stays at that
    ''' type's default.
    ''' </summary>
    Private Btype As modGeneral.uBusType

    Private xx As Long
    Private yy As Long
    Private tp As TabPage
    Private ml As TabPage
    Private gGroupid As Guid
    ''' <summary>
    ''' Integer that starts at 0 until it is assigned. A caller restoring a BindingSource Position
    ''' from it gets the first row when it is unset.
    ''' </summary>
    Private DefaultPosition As Integer

End Class
