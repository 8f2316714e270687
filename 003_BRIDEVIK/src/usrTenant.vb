' Declares the designer-built controls and the private state of a user control whose layout is an
' Attachments tab page, an insurance grid inside a split container, a ledger-style grid of charge,
' payment, applied and balance columns, a grid for other accounts, and a panel with two date
' pickers plus OK and Cancel buttons. The controls are Friend and WithEvents, so code in the same
' assembly can reach them and methods can bind to their events through Handles clauses. Running
' balances are kept in a Decimal array and a Double, separate from the controls. Seven public
' events let a container react to renaming, saving, moving and disposing.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class usrTenant
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The BindingNavigator and the count, delete, move, position and add items declared after it
    ''' form one navigator toolbar, and the items with suffix 4 form a second one; each item drives
    ''' whatever BindingSource its navigator is given.
    ''' </summary>
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ONjournalBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton25 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The Attachments tab page hosts its own grid with three text box columns, kept apart from the
    ''' insurance and ledger grids.
    ''' </summary>
    Friend WithEvents Attachments As System.Windows.Forms.TabPage
    Friend WithEvents AttachmentsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator4 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRun As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The split container holds the insurance grid, whose columns follow the designer naming of
    ''' field name plus DataGridViewTextBoxColumn, along with TypeCol and Company.
    ''' </summary>
    Friend WithEvents SplitContainer13 As System.Windows.Forms.SplitContainer
    Friend WithEvents InsuranceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TypeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PropertyIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PolicyNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmergencyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The truncate panel groups two date pickers with OK and Cancel buttons, so a single Visible
    ''' change on the panel shows or hides the whole date-range prompt.
    ''' </summary>
    Friend WithEvents pnlTruncate As System.Windows.Forms.Panel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnCancelTruncate As System.Windows.Forms.Button
    Friend WithEvents btnOkTruncate As System.Windows.Forms.Button
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Unit_sqftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnShowApplied As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtProperty As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The columns from DatePosted to transtype make up a ledger row, with separate Charge and
    ''' Payment amounts, the amount applied and a running Balance.
    ''' </summary>
    Friend WithEvents DatePosted As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_Nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Charge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Payment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmtApplied As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents transtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The other-accounts grid carries charge, due, past-due and two format columns, plus a
    ''' MasterID column that relates each row to another record.
    ''' </summary>
    Friend WithEvents OtherAcctsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Format As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAMCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CamDue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAM_PastDue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAM_FORMAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmtAppliedLabel As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    ''' <summary>
    ''' The check box and the last-charge date picker are separate inputs; changing one does not
    ''' change the other unless an event handler links them.
    ''' </summary>
    Friend WithEvents NoLateFeeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Date_Last_ChargeDateTimePicker As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' All three UsrZip instances are the same control type from the BRIDEVIK namespace, so they
    ''' behave alike and differ only in where they are placed and what they are bound to.
    ''' </summary>
    Friend WithEvents UsrZip2 As BRIDEVIK.UsrZip
    Friend WithEvents UsrZip5 As BRIDEVIK.UsrZip
    Friend WithEvents UsrZip3 As BRIDEVIK.UsrZip
    Friend WithEvents ToolStripButton30 As System.Windows.Forms.ToolStripButton
    Friend WithEvents colCompany As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColInsType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblAccrual As System.Windows.Forms.Label

    ''' <summary>
    ''' The array is declared without bounds, so it stays Nothing until an array is assigned or
    ''' ReDim runs, and indexing it before then throws a NullReferenceException.
    ''' </summary>
    Private aryBalance() As Decimal
    ''' <summary>
    ''' Double is binary floating point while the array above holds Decimal, so a value moved
    ''' between the two may not come back exactly the same.
    ''' </summary>
    Private dBalance As Double
    ''' <summary>
    ''' As an Integer field it starts at zero each time the control is created.
    ''' </summary>
    Private numdays As Integer 'used with rent adjustments

    ''' <summary>
    ''' Raising an event that has no subscribers does nothing, so the control works the same whether
    ''' or not a host handles these events.
    ''' </summary>
    Public Event NameChange As NameChangeEventHandler   'for renaming tabs
    Public Event DisplayNameChanged As DisplayNameChangedEventHandler
    Public Event SaveCompleted As SaveCompletedEventHandler
    ''' <summary>
    ''' Guid is a structure, so this field is never Nothing, and an unassigned value cannot be found
    ''' by testing for Nothing.
    ''' </summary>
    Private tGroup As System.Guid
    ''' <summary>
    ''' This BindingSource is Private and not WithEvents, so no Handles clause can target it; its
    ''' events can only be wired with AddHandler once an instance is assigned.
    ''' </summary>
    Private PropertyBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The flag starts as False until code sets it.
    ''' </summary>
    Private bShowCaption As Boolean 'used in on-going rent
    ''' <summary>
    ''' The field stays Nothing until it is assigned, so any code that adds into this tab page must
    ''' run after the assignment.
    ''' </summary>
    Private tp As System.Windows.Forms.TabPage   'set from main code for adding tab into
    ''' <summary>
    ''' The MoveTenant and DisposeTenant events hand those actions to the subscriber; the control
    ''' only announces them, and only a handler attached to the event responds.
    ''' </summary>
    Public Event MoveTenant As MoveTenantEventHandler
    Public Event DisposeTenant As DisposeTenantEventHandler

End Class
