''' <summary>
''' Accounting > Batch Journal Entries: many journal lines entered in one grid and saved to the
''' ONjournal table together, optionally posted (PostJournal). With SetNew the grid starts with
''' one new line; otherwise it lists the checkbook's unposted entries for editing.
''' </summary>
Public Class frmBatchJE
    Private bSetNew As Boolean = True

    Public Property SetNew() As Boolean
        Get
            Return bSetNew
        End Get
        Set(ByVal value As Boolean)
            bSetNew = value
        End Set
    End Property

    Private Sub frmBatchJE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Cursor.Current = Cursors.Default
        Try
            ' Only some tables are read, so the DataSet's relations are not checked.
            _2008dataDataSet.EnforceConstraints = False
            ONjournalTableAdapter.Connection.ConnectionString = DataConnection
            LoadLists()
            If bSetNew Then
                Me.Text = "New Batch Journal Entries"
                _2008dataDataSet.ONjournal.Clear()
                AddLine()
            Else
                Me.Text = "Edit Batch Journal Entries"
                ONjournalTableAdapter.Fill(_2008dataDataSet.ONjournal)
                ONjournalBindingSource.Filter = "Group_ID = '" & guGroupID.ToString & "' and Recur = False and JE_Type is null"
            End If
            ONjournalBindingSource.Sort = "Entry_Nbr ASC"
            ckPost.Visible = gUser.Edit_Posting
            ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost") And gUser.Edit_Posting
            btnSave.Enabled = gUser.Edit_Accounting
            btnAdd.Enabled = gUser.Edit_Accounting
            ONjournalDataGridView.ReadOnly = Not gUser.Edit_Accounting
            TotalBatch()
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    ' The properties of the checkbook and its accounts, for the grid's two lists.
    Private Sub LoadLists()
        Dim props As New DataTable
        props.Columns.Add("ID", GetType(Guid))
        props.Columns.Add("Property_Name", GetType(String))
        For Each r As DataRowView In frmMain.PropertyBindingSource
            props.Rows.Add(r("ID"), r("Property_Name"))
        Next
        colProperty.DataSource = props
        colProperty.ValueMember = "ID"
        colProperty.DisplayMember = "Property_Name"

        Dim accts As New DataTable
        accts.Columns.Add("Account", GetType(String))
        accts.Columns.Add("Display", GetType(String))
        accts.PrimaryKey = New DataColumn() {accts.Columns("Account")}
        Using conn As New OleDb.OleDbConnection(DataConnection)
            conn.Open()
            Dim cmd As New OleDb.OleDbCommand("SELECT Account, Description FROM GLAccts WHERE Group_ID = ? AND Header = False AND Total = False AND SubTotal = False ORDER BY Account", conn)
            cmd.Parameters.AddWithValue("Group_ID", guGroupID)
            Using rd As OleDb.OleDbDataReader = cmd.ExecuteReader()
                While rd.Read()
                    Dim acct As String = rd("Account").ToString.Trim
                    If accts.Rows.Find(acct) Is Nothing Then accts.Rows.Add(acct, acct & " - " & rd("Description").ToString)
                End While
            End Using
            conn.Close()
        End Using
        colAccount.DataSource = accts
        colAccount.ValueMember = "Account"
        colAccount.DisplayMember = "Display"
    End Sub

    ' The number the next new line takes: the checkbook's next journal number, or past the
    ' highest number in the grid.
    Private Function NextEntryNumber() As Integer
        Dim nbr As Integer = 1000
        If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr")) Then nbr = frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr")
        For Each r As DataRow In _2008dataDataSet.ONjournal.Rows
            If r.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(r("Entry_Nbr")) Then nbr = Math.Max(nbr, r("Entry_Nbr") + 1)
        Next
        Return nbr
    End Function

    ''' <summary>
    ''' Adds a line dated at the posting date, for the property current on the main screen, with the
    ''' next entry number.
    ''' </summary>
    Public Sub AddLine()
        ONjournalBindingSource.EndEdit()
        Dim r As DataRow = _2008dataDataSet.ONjournal.NewRow
        r("ID") = Guid.NewGuid
        r("Group_ID") = guGroupID
        r("Recur") = False
        r("OJ_Date") = gPostingDate
        r("Entry_Nbr") = NextEntryNumber()
        If frmMain.PropertyBindingSource.Current IsNot Nothing Then r("Property_Id") = frmMain.PropertyBindingSource.Current("ID")
        _2008dataDataSet.ONjournal.Rows.Add(r)
        ONjournalBindingSource.Position = ONjournalBindingSource.Find("ID", r("ID"))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        AddLine()
        ONjournalDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Debits, credits and their difference over the lines shown.
    ''' </summary>
    Private Sub TotalBatch()
        Dim debitTotal, creditTotal As Decimal
        For Each r As DataRowView In ONjournalBindingSource
            If Not IsDBNull(r("Debit")) Then debitTotal += r("Debit")
            If Not IsDBNull(r("Credit")) Then creditTotal += r("Credit")
        Next
        txtDebits.Text = debitTotal.ToString("c2")
        txtCredits.Text = creditTotal.ToString("c2")
        txtBalance.Text = (debitTotal - creditTotal).ToString("c2")
        txtBalance.ForeColor = IIf(debitTotal = creditTotal, SystemColors.WindowText, Color.Red)
    End Sub

    Private Sub ONjournalDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ONjournalDataGridView.CellValueChanged, ONjournalDataGridView.RowValidated
        ' The name or description picked in a list is stored as its key (Mono's list cell hands
        ' back the text shown, and raises no CellParsing for it).
        Dim col As DataGridViewComboBoxColumn = If(e.ColumnIndex < 0, Nothing, TryCast(ONjournalDataGridView.Columns(e.ColumnIndex), DataGridViewComboBoxColumn))
        If col IsNot Nothing AndAlso e.RowIndex >= 0 Then
            Dim cell As DataGridViewCell = ONjournalDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
            For Each r As DataRow In CType(col.DataSource, DataTable).Rows
                If cell.Value IsNot Nothing AndAlso r(col.DisplayMember).ToString = cell.Value.ToString Then cell.Value = r(col.ValueMember)
            Next
        End If
        TotalBatch()
    End Sub

    Private Sub ONjournalDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ONjournalDataGridView.CellFormatting
        ' The two lists show the property's name and the account's description, not the stored key.
        Dim col As DataGridViewComboBoxColumn = TryCast(ONjournalDataGridView.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If col Is Nothing OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then Return
        For Each r As DataRow In CType(col.DataSource, DataTable).Rows
            If r(col.ValueMember).Equals(e.Value) Then
                e.Value = r(col.DisplayMember)
                e.FormattingApplied = True
                Return
            End If
        Next
    End Sub

    Private Sub ONjournalDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ONjournalDataGridView.DataError
        ' A value the column cannot take (text in an amount) is refused and the cell keeps its
        ' old value.
        e.ThrowException = False
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If ONjournalBindingSource.Current Is Nothing Then Return
        ONjournalBindingSource.RemoveCurrent()
        TotalBatch()
    End Sub

    ''' <summary>
    ''' Writes the lines to ONjournal, moves the checkbook's next journal number past them and, if
    ''' asked, posts them. Returns False when nothing was written.
    ''' </summary>
    Public Function SaveBatch() As Boolean
        Dim lastNbr As Integer = 0
        Try
            ValidateActive(Me)
            ONjournalBindingSource.EndEdit()
            For Each r As DataRow In _2008dataDataSet.ONjournal.Rows
                If r.RowState = DataRowState.Added Or r.RowState = DataRowState.Modified Then
                    If r("Account").ToString.Trim = "" Or IsDBNull(r("Property_Id")) Then
                        MsgBox("Entry " & r("Entry_Nbr").ToString & " needs a property and an account.")
                        Return False
                    End If
                    ' Type 1 is a credit, 0 a debit; a line holds one of the two amounts.
                    If Not IsDBNull(r("Credit")) AndAlso r("Credit") <> 0 Then
                        r("Type") = 1
                        r("Debit") = DBNull.Value
                    Else
                        r("Type") = 0
                        r("Credit") = DBNull.Value
                    End If
                    r("Date_Update") = Now
                    r("Updated_by") = gUser.Name
                    If r.RowState = DataRowState.Added Then lastNbr = Math.Max(lastNbr, r("Entry_Nbr"))
                End If
            Next
            If txtBalance.ForeColor = Color.Red Then
                If MsgBox("This batch is out of balance. Save it anyway?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False
            End If
            ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)

            If lastNbr > 0 Then
                frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr") = lastNbr + 1
                frmMain.CheckBookBindingSource.EndEdit()
                frmMain.CheckBookTableAdapter.Update(frmMain._2008dataDataSet.CheckBook)
            End If

            If ckPost.Checked And gUser.Edit_Posting Then
                Dim lines As New List(Of DataRowView)
                For Each drv As DataRowView In ONjournalBindingSource
                    lines.Add(drv)
                Next
                For Each drv As DataRowView In lines
                    If PostJournal(drv, drv("OJ_Date"), _2008dataDataSet) Then drv.Delete()
                Next
                ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)
            End If
            TotalBatch()
            Return True
        Catch ex As Exception
            HandleError(ex)
            Return False
        End Try
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveBatch()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ' As the journal window does, closing puts the main menus right for the entries now waiting
    ' (Post and Edit or Delete Journal Entries).
    Private Sub frmBatchJE_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        frmMain.EnableMenus()
    End Sub
End Class
