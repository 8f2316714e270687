' Declares the controls of a Windows Forms form as class fields, plus a few form-level Date, Guid
' and Boolean fields. Every control field is declared WithEvents, so event handlers in the class
' can bind to it through Handles clauses. None of the controls is created here, so each field
' holds Nothing until an instance is assigned, and reading a member before then throws a
' NullReferenceException. The Date, Guid and Boolean fields are instance state that every method
' of the form can read and change, and each starts at its type's default value. Option Explicit On
' makes any use of an undeclared variable a compile error.
Option Explicit On

Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This panel is Private, unlike the Friend controls, so only code inside this class can reach
    ''' it, while the Friend fields are visible to any code in the same assembly.
    ''' </summary>
    Private WithEvents pnlHolder As System.Windows.Forms.Panel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents prevannual As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents PREVYTD As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grid columns are declared as fields of their own, so code can refer to a column object
    ''' directly instead of looking it up by name or index.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' usrAcct is a type from the project's own namespace, and WithEvents lets Handles clauses in
    ''' this class bind to any events that type declares.
    ''' </summary>
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents Totals As System.Windows.Forms.GroupBox
    Friend WithEvents NetCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PotentialCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents OperatingCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TotalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DefaultCashCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents cmbProperty As System.Windows.Forms.ComboBox
    Friend WithEvents pnlNewAccount As System.Windows.Forms.Panel
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents DescriptionTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents UsrAcct1 As BRIDEVIK.usrAcct
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents ParentAccountLabel As System.Windows.Forms.Label
    Friend WithEvents DefaultsBindingsource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderLabel1 As System.Windows.Forms.Label
    Friend WithEvents DefaultCashLabel As System.Windows.Forms.Label
    Friend WithEvents btnRecalc As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingNavigator is a ToolStrip with record-navigation buttons, and ToolStrip items such
    ''' as btnRecalc, ToolStripLabel2 and ToolStripComboBox2 are shown only when placed in a
    ''' ToolStrip.
    ''' </summary>
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' PowerPacks shapes are drawn only inside a ShapeContainer, which hosts them on its parent
    ''' control.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal held between the control's Minimum and Maximum, and assigning a value
    ''' outside that range from code throws an ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pnlChangeStart As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents btnExecChange As System.Windows.Forms.Button
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Debit and Credit are grid columns of the same type as the DataGridViewTextBoxColumn fields,
    ''' even though their names lack that prefix.
    ''' </summary>
    Friend WithEvents Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckPot As System.Windows.Forms.CheckBox
    Friend WithEvents ckOp As System.Windows.Forms.CheckBox
    Friend WithEvents ckSub As System.Windows.Forms.CheckBox
    Friend WithEvents cknet As System.Windows.Forms.CheckBox
    Friend WithEvents ckTotal As System.Windows.Forms.CheckBox
    Friend WithEvents HeaderCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CKHeader As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A HelpProvider attaches help strings or topics to other controls and shows them when the
    ''' user presses F1 on a control it has been set up for.
    ''' </summary>
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Radio buttons that share one parent container are mutually exclusive, so checking one clears
    ''' the others in that container.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ShapeContainer7 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' LineShape7 is drawn only while it sits inside a ShapeContainer such as ShapeContainer7.
    ''' </summary>
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label

#Region " Global Variables "
    ''' <summary>
    ''' A Dim at class level makes these fields Private to the class. Each Date starts at
    ''' Date.MinValue until assigned, so any comparison made before the bounds are set runs against
    ''' that minimum.
    ''' </summary>
    Dim CurrentFYStart As Date
    Dim CurrentFYEnd As Date

    ''' <summary>
    ''' The previous-year bounds are separate fields from the current-year pair, so setting one pair
    ''' leaves the other unchanged.
    ''' </summary>
    Dim PreviousFYEnd As Date
    Dim PreviousFYStart As Date

    ''' <summary>
    ''' Guid is a value type, so this field is never Nothing and holds its default value until code
    ''' assigns one.
    ''' </summary>
    Dim defaultProp As Guid

#End Region

#Region " Local Variables "
    ''' <summary>
    ''' Both flags start False, and because they are instance fields, every method of the same form
    ''' instance reads and writes the same value.
    ''' </summary>
    Dim initing As Boolean
    Dim isnew As Boolean

#End Region
End Class
