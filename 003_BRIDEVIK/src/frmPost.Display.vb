' Prepares and drives a posting screen whose content depends on NewType, which selects one of nine
' kinds of entry (void checks, payables, disbursements, receivables, journals, recurring journals,
' miscellaneous disbursements, charges and direct deposits). On Shown, the form shows the grid for
' that kind, points the needed table adapters at DataConnection, fills the shared dataset, and
' then filters the binding source to the current checkbook. The Post button sends the same NewType
' to a matching PostGrid routine. The bLoading flag is set while the tables fill, and the receipts
' grid's formatting handler reads it. CurrentChanged handlers then re-gate Post as the filtered
' rows change.
Partial Public Class frmPost
    Inherits System.Windows.Forms.Form

    Private Sub Post_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Keeps ReceiptsDataGridView_CellFormatting from looking up property names for every cell
        ' while the tables fill.
        bLoading = True

        ReceiptsDataGridView.Visible = NewType = "Receivables"

        ChecksDataGridView.Visible = NewType = "Payables" Or NewType = "Disbursements" Or NewType = "VoidChecks"
        ONjournalDataGridView.Visible = NewType = "Journals" Or NewType = "RecurJournal"
        dgMiscd.Visible = NewType = "MiscD"
        TChargeDataGridView.Visible = NewType = "Charges and Credits"
        dgTenant.Visible = NewType = "DirectDeposits"
        ' Delete is offered for every kind except payables, disbursements and direct deposits.
        btnDelete.Visible = NewType = "Charges and Credits" Or NewType = "Journals" Or NewType = "RecurJournal" Or NewType = "MiscD" Or NewType = "Receivables" Or NewType = "VoidChecks"
        btnView.Visible = NewType = "Payables" Or NewType = "Disbursements" Or NewType = "VoidChecks" Or NewType = "Receivables"

        Dim RowCount As Integer = 0
        Dim PostDataType As String
        ' Date mode is the default, so the CheckedChanged handler enables DateTimePicker1. Some
        ' kinds below switch to RadioButton1.
        RadioButton2.Checked = True

        ' Suspend the layout of the following controls BEFORE filling the datasets
        Me.SuspendLayout()

        Select Case NewType
            Case "Payables", "Disbursements", "VoidChecks"

                ' Fill runs on the adapter's own connection, so each connection string must be set
                ' before its Fill. Otherwise the adapter reads from whatever connection it already
                ' holds.
                ChecksTableAdapter.Connection.ConnectionString = DataConnection
                ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
                CheckItemsTableAdapter.Connection.ConnectionString = DataConnection
                CheckItemsTableAdapter.Fill(Me._2008dataDataSet.CheckItems)
            Case "Receivables"
                ReceiptItemsTableAdapter.Connection.ConnectionString = DataConnection
                ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
                ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
                ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
            Case "Journals", "RecurJournal", "MiscD"
                ONjournalTableAdapter.Connection.ConnectionString = DataConnection
                ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)
            Case "Charges and Credits"
                TChargeTableAdapter.Connection.ConnectionString = DataConnection

                TenantTableAdapter.Connection.ConnectionString = DataConnection
                TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
                TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
            ' Five adapters get the connection, but only tenants and charges are filled here.
            Case "DirectDeposits"
                ' The tenants to list, their open charges to spread each deposit over, and the
                ' receipts written for them (PostGridDirectDeposit).
                For Each ta As Object In New Object() {TenantTableAdapter, TChargeTableAdapter, ReceiptsTableAdapter, ReceiptItemsTableAdapter, ONjournalTableAdapter}
                    ' ta is declared as Object, so Connection is resolved late. This lets one loop
                    ' reach adapters of different types.
                    ta.Connection.ConnectionString = DataConnection
                Next
                TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
                TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        End Select
        ' Resume the layout of the following controls
        Me.ResumeLayout()
        ' Cleared after the fills but before the filters below, so formatting runs normally once
        ' rows are filtered into view.
        bLoading = False
        ' Every filter limits rows to the checkbook current on frmMain, compared as a quoted
        ' string. For example, an ID of 12 gives "Group_ID ='12' and ...". The PostStatus value
        ' picked out differs by kind: 4 for void checks, 3 for payables, 0 for receivables,
        ' disbursements and charges. A template check (type 3) keeps its period there, so the
        ' check lists leave templates out.
        Select Case NewType
            Case "VoidChecks"

                ChecksBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and poststatus =4 and type<> 3"
                PostDataType = "Void Checks"


                RowCount = ChecksDataGridView.RowCount > 0
            Case "Receivables"
                ReceiptsBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and PostStatus =0"
                PostDataType = "Accounts Receivable"

                RowCount = ReceiptsDataGridView.RowCount > 0
            Case "Payables"
                ChecksBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and (PostStatus =3) and type<> 3"
                PostDataType = "Accounts Payable"
                RadioButton1.Text = "Due Date"

                RowCount = ChecksDataGridView.RowCount > 0
            Case "Disbursements"
                ' Picks unposted checks that are either printed and marked for system printing, or
                ' not system-printed at all. For example, a check with systemprint true and Print
                ' false is left out.
                ChecksBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and ((PostStatus =0 and Print and systemprint) or ( poststatus =0 and not systemprint )) and type<> 3"
                PostDataType = "Checks"

                RowCount = ChecksDataGridView.RowCount > 0
                RadioButton1.Text = "Due Date"
            Case "Journals"
                ONjournalBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and recur = false and JE_Type is null"
                PostDataType = "Journal Entries"
                RowCount = ONjournalDataGridView.RowCount > 0
            Case "MiscD"
                ONjournalBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and recur = false and JE_Type= 'MD'"
                PostDataType = "Miscellaneous Disbursements"
                RowCount = dgMiscd.RowCount > 0
            Case "RecurJournal"
                ONjournalBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and recur = true  and JE_Type is null"
                PostDataType = "Recurring Journal Entries"
                ' Recurring journals cannot use the RadioButton1 mode, so the RadioButton2 choice
                ' made above stays in force.
                RadioButton1.Enabled = False
                RowCount = ONjournalDataGridView.RowCount > 0
            Case "Charges and Credits"
                TChargeBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and PostStatus =0 "
                PostDataType = NewType
                ' Checking RadioButton1 unchecks RadioButton2, and the CheckedChanged handlers
                ' then disable DateTimePicker1.
                RadioButton1.Checked = True
                RowCount = TChargeDataGridView.RowCount > 0
            Case "DirectDeposits"
                ' Direct deposits are further limited to the property current on frmMain and to
                ' tenants with DD_Enabled set.
                TenantBindingSource.Filter = "Group_ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "' and DD_Enabled =true "
                RadioButton1.Enabled = False
                RadioButton1.Checked = True
                RowCount = dgTenant.RowCount > 0

        End Select
        SelectAll()
        ' The title comes from PostDataType. For DirectDeposits no value is assigned, so the title
        ' is "Post " followed by nothing.
        Text = "Post " & PostDataType
        ' Posting starts gated only by the user's Edit_Posting right. The CurrentChanged handlers
        ' below may change this for some kinds.
        btnPost.Enabled = gUser.Edit_Posting
    End Sub
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        ' Payables and Disbursements share PostGridPayables, and Journals and RecurJournal share
        ' PostGridJournalEntries. Any NewType outside these cases does nothing.
        Select Case NewType
            Case "VoidChecks"
                PostGridVoidChecks()
            Case "Payables"
                PostGridPayables()
            Case "Receivables"
                PostGridReceivables()
            Case "Disbursements"
                PostGridPayables()
            Case "MiscD"
                PostGridMiscD()
            Case "Charges and Credits"
                PostGridCharges()
            Case "Journals"
                PostGridJournalEntries()
            Case "RecurJournal"
                PostGridJournalEntries()
            Case "DirectDeposits"

                PostGridDirectDeposit()
        End Select
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Menus on frmMain are re-enabled before the form is disposed.
        frmMain.EnableMenus()
        Me.Dispose()
    End Sub

    Private Sub ReceiptsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView.CellContentClick

    End Sub

    Private Sub ReceiptsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ReceiptsDataGridView.CellFormatting
        ' Returns while the Shown handler is filling tables, so Property1 and Type cells show
        ' their raw values until bLoading is cleared.
        If bLoading Then Return
        Dim sType As String
        Select Case ReceiptsDataGridView.Columns(e.ColumnIndex).Name
            Case "Property1"
                ' Shows a property name in place of the id held in the hidden Propertyid2 cell of
                ' the same row.
                e.Value = FindPropertyname(ReceiptsDataGridView.Rows(e.RowIndex).Cells("Propertyid2").Value.ToString)

            Case "Type"
                Try
                    ' Codes 0 to 3 become text, for example 2 gives "Tenant". Any other code
                    ' leaves sType Nothing, which blanks the cell. If the value cannot convert,
                    ' such as a null, the exception is swallowed and the raw value is shown.
                    Select Case CInt(ReceiptsDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn1").Value)
                        Case 0
                            sType = "Misc"
                        Case 1
                            sType = "S/T Tenant"
                        Case 2
                            sType = "Tenant"
                        Case 3
                            sType = "Credit"
                    End Select
                    e.Value = sType
                Catch ex As Exception

                End Try

        End Select
    End Sub

    Private Sub ReceiptsDataGridView_CellValueNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValueEventArgs) Handles ReceiptsDataGridView.CellValueNeeded

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Both radio buttons share this rule: the date picker is usable only while RadioButton2 is
        ' checked. Handling either event keeps the picker right whichever button changes.
        DateTimePicker1.Enabled = RadioButton2.Checked
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        DateTimePicker1.Enabled = RadioButton2.Checked
    End Sub

    Private Sub ChecksDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ChecksDataGridView.CellFormatting
        ' Only the Type1 column is translated. Every other column keeps its bound value.
        If ChecksDataGridView.Columns(e.ColumnIndex).Name <> "Type1" Then Exit Sub
        ' Codes 0, 4, 5 and 6 all show as "Check". Any code not listed, such as template type 3,
        ' keeps its number.
        Select Case CInt(ChecksDataGridView.Rows(e.RowIndex).Cells("type1").Value)
            Case 1
                e.Value = "Mgmt. Check"
            Case 0, 4, 5, 6
                e.Value = "Check"
            Case 2
                e.Value = "Owner Check"
        End Select
    End Sub

    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentClick

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint

    End Sub
    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Paint

    End Sub

    Private Sub TChargeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellContentClick


    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' True only between the start of Post_Shown and the end of the table fills.
    ''' </summary>
    Private bLoading As Boolean = False
    ''' <summary>
    ''' Count reflects the active filter, so Post is enabled only while unposted receipts remain,
    ''' and only for a user with the Edit_Posting right.
    ''' </summary>
    Private Sub ReceiptsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsBindingSource.CurrentChanged
        If NewType = "Receivables" Then btnPost.Enabled = gUser.Edit_Posting And ReceiptsBindingSource.Count > 0
    End Sub

    Private Sub ChecksBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChecksBindingSource.CurrentChanged
        ' VoidChecks is not covered here, so for void checks Post keeps the state set in
        ' Post_Shown.
        If NewType = "Payables" Or NewType = "Disbursements" Then btnPost.Enabled = gUser.Edit_Posting And ChecksBindingSource.Count > 0
    End Sub

    Private Sub ONjournalBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ONjournalBindingSource.CurrentChanged
        ' For journal kinds, Post is enabled for a user with the Edit_Posting right whether or not
        ' any rows pass the filter.
        If NewType = "Journals" Or NewType = "RecurJournal" Then btnPost.Enabled = gUser.Edit_Posting

    End Sub

    Private Sub TChargeBindingSource_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TChargeBindingSource.DataSourceChanged
        ' For charges, a change of data source enables Post. Edit_Posting is not consulted here.
        If NewType = "Charges and Credits" Then btnPost.Enabled = NewType = "Charges and Credits"
    End Sub

    Private Sub TenantBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantBindingSource.CurrentChanged
        ' For direct deposits, a change of current tenant keeps the tenant grid shown.
        If NewType = "DirectDeposits" Then dgTenant.Visible = NewType = "DirectDeposits"

    End Sub
End Class
