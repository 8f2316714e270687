' Declares the fields of a designer-maintained Windows Forms form: tab pages, data grids and
' columns, binding navigators with toolbar buttons, text, numeric and masked inputs, font and
' page-setup dialogs, and typed table adapters with binding sources over the tables of
' BRIDEVIK._2008dataDataSet. Every field from TabControl1 through MaskedTextBox1 is Friend
' WithEvents, so Handles clauses in this class can attach to its events, and assigning a new
' object to such a field moves those handlers from the old object to the new one. Seven private
' fields at the end hold form state: three strings, three integers and one TabPage.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Register, Printing and Accounting are TabPage fields declared separately; a TabPage shows
    ''' only while it sits in a TabControl's TabPages collection, so these fields are the references
    ''' to use when a page must be reached directly.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' An identifier cannot start with a digit, so both the dataset type and this field begin with
    ''' an underscore. The field shares the type's name, so the type needs the BRIDEVIK qualifier
    ''' wherever it is named inside this class.
    ''' </summary>
    Friend WithEvents _2008dataDataSet As BRIDEVIK._2008dataDataSet
    ''' <summary>
    ''' A BindingSource keeps a zero-based current Position over its list; any BindingNavigator
    ''' whose BindingSource property points here moves that position, and grids or text boxes bound
    ''' to it follow the same current row.
    ''' </summary>
    Friend WithEvents CheckBookBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed table adapter only moves rows between the database and the dataset: Fill loads a
    ''' table and Update writes back added, changed and deleted rows, so edits made through bound
    ''' controls stay in memory until Update runs.
    ''' </summary>
    Friend WithEvents CheckBookTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.CheckBookTableAdapter
    Friend WithEvents CheckBookBindingNavigator As System.Windows.Forms.BindingNavigator
    ''' <summary>
    ''' When set as a navigator's AddNewItem, this button calls AddNew on the navigator's
    ''' BindingSource, which appends a pending row that is committed to its table by EndEdit or by
    ''' moving the position.
    ''' </summary>
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' When set as a navigator's DeleteItem, this button calls RemoveCurrent on the BindingSource;
    ''' in a DataTable the row is marked Deleted rather than dropped, and the database row goes away
    ''' only on the adapter's Update.
    ''' </summary>
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Printing As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LockBox_EnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MICRTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.MICRTableAdapter
    Friend WithEvents dbDefaultBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' dbDefaultAdapter is the only field of type dbDefaultTableAdapter; it is not the same as
    ''' DefaultsTableAdapter, whose declared type differs.
    ''' </summary>
    Friend WithEvents dbDefaultAdapter As BRIDEVIK._2008dataDataSetTableAdapters.dbDefaultTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBook_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' GlAcctsTableAdapter1, GlAcctsTableAdapter and DefaultsTableAdapter share the
    ''' GLAcctsTableAdapter type but are three separate fields, so each must be given its own
    ''' instance and connection before use.
    ''' </summary>
    Friend WithEvents GlAcctsTableAdapter1 As BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
    ''' <summary>
    ''' After ShowDialog returns DialogResult.OK the chosen font is read from the Font property; on
    ''' Cancel that property keeps its previous value.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum, which default to 0 and
    ''' 100; assigning a Value outside that range in code throws ArgumentOutOfRangeException instead
    ''' of clamping.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Register As System.Windows.Forms.TabPage
    Friend WithEvents CheckBookDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ChecksTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ChecksTableAdapter
    Friend WithEvents ChecksDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ReceiptsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.ReceiptsTableAdapter
    Friend WithEvents ReceiptsDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A BindingSource whose DataSource is a parent BindingSource and whose DataMember names a
    ''' DataRelation lists only the child rows of the parent's current row and refreshes as the
    ''' parent moves, so these three sources would change whenever CheckBookBindingSource changes
    ''' position.
    ''' </summary>
    Friend WithEvents FKCheckBookMICRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKCheckBookChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKCheckBookReceiptsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' PageSetupDialog needs its Document, PageSettings or PrinterSettings set before ShowDialog;
    ''' with all three unset, ShowDialog throws ArgumentException.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The navigator shows a one-based position while BindingSource.Position is zero-based: with
    ''' the third row current, this box reads 3 and Position is 2; typing a number here moves the
    ''' source to that number minus one.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    ''' <summary>
    ''' A navigator's count label takes its text from CountItemFormat, by default "of {0}", so with
    ''' 12 rows it reads "of 12".
    ''' </summary>
    Friend WithEvents BindingNavigatorCountItem2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Fiscal_EndTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fiscal_BeginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblinfo1 As System.Windows.Forms.Label
    ''' <summary>
    ''' UsrAcct2 and UsrAcct3 are two separate instances of BRIDEVIK.usrAcct, each with its own
    ''' WithEvents wiring.
    ''' </summary>
    Friend WithEvents UsrAcct2 As BRIDEVIK.usrAcct
    Friend WithEvents btnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Check_Nbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Entry_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Post_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Due_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vendor_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_Amt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Accounting As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A MaskedTextBox returns in Text whatever its TextMaskFormat allows, so literals and prompt
    ''' characters may be included; MaskCompleted tells whether every required position has been
    ''' filled.
    ''' </summary>
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Bank_Addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bank_Addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Bank_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Acct_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Acct_Name1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Acct_MiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Acct_Addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Acct_Addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents DepositNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNbrDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenantNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblCheckInfo As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MicrPage As System.Windows.Forms.TabPage
    Friend WithEvents cmbCheckStyle As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbFont As System.Windows.Forms.ComboBox
    Friend WithEvents udFont As System.Windows.Forms.NumericUpDown
    Friend WithEvents LockBox_Addr_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LockBox_Addr_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bank_IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LockBox_Addr_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LockBox_Addr_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GLAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GlAcctsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
    ''' <summary>
    ''' In spite of its name this field is typed as GLAcctsTableAdapter, so it reads and writes the
    ''' GLAccts table, while dbDefaultAdapter is the one bound to the dbDefault table.
    ''' </summary>
    Friend WithEvents DefaultsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.GLAcctsTableAdapter
    Friend WithEvents DefaultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancelCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblCash As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A HelpProvider shows help for a control on F1 only when help text, a keyword or a navigator
    ''' has been set for that control on this provider.
    ''' </summary>
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Checked is a Boolean; when bound to a nullable column, a DBNull value needs a format or null
    ''' value on the binding before it can show as checked or unchecked.
    ''' </summary>
    Friend WithEvents Print_Check_NumberCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblPrepaid As System.Windows.Forms.Label
    Friend WithEvents UsrAcct3 As BRIDEVIK.usrAcct
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Account As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrepaidAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents CustomCheckTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bill_Credit_PromptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bill_Charge_PromptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbTinType As System.Windows.Forms.ComboBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' A class-level Dim declares a private field, visible throughout this partial class but not
    ''' outside it; the three strings start as Nothing until first assigned.
    ''' </summary>
    Dim strOldName As String
    Dim strOldDescription As String
    Dim strOldFormat As String
    ''' <summary>
    ''' SelectedPos, DefaultPosition and dCheckbook start at 0; if one is used as a
    ''' BindingSource.Position, 0 is also the first row, so an unset value cannot be told apart from
    ''' the first record.
    ''' </summary>
    Dim SelectedPos As Integer
    ''' <summary>
    ''' micrp is a separate reference from the MicrPage field; a TabPage taken out of a TabControl's
    ''' TabPages collection is not disposed, so a page kept here can be added back later with its
    ''' controls intact.
    ''' </summary>
    Dim micrp As TabPage
    Dim DefaultPosition As Integer
    Dim dCheckbook As Integer
End Class
