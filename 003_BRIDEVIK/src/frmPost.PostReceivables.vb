' Posts the checked rows of the charge and receipt grids into the database named by
' gBRIDEVIKDatabase through DAO, then refills the bound dataset and reports posted and failed
' counts on the status bar. Each posting routine first copies the IDs of checked rows into an
' array, then reopens each record by GUID, takes a posting date from the picker or from the
' record, and calls PostAccrualCharges or PostReceipts. A record gets a post date and PostStatus 1
' only when that call returns True; other outcomes add to the failure counter j. The charge
' routines also change the filters of the Charges, TenantBindingSource and TChargeBindingSource
' binding sources during the loop.
Partial Public Class frmPost
    Inherits System.Windows.Forms.Form

    Public Sub PostGridCharges()
        Dim B() As String
        Dim rs As DAO.Recordset
        Dim i, iCount, RowCount As Integer
        Dim OldFilter, msg, strsql, Str As String
        Dim tennant_id As Guid
        Dim dbe As DAO.DBEngine
        Dim db As DAO.Database
        ' j counts failed items, so k + 1 - j is the number posted; with 5 checked and 2 failed
        ' the status reads 3 posted and 2 failed.
        Dim j As Integer = 0 ' Keep Track of Errors

        iCount = TChargeDataGridView.Rows.Count
        dbe = New DAO.DBEngine
        ' The workgroup file is set on the engine before OpenDatabase, which opens the file under
        ' that engine.
        dbe.SystemDB = "System.mdw"

        ProgressBar1.Maximum = iCount
        Dim Req_ID As Guid
        Dim d As String
        ' k is the last filled index of B, so it stays -1 when nothing is checked and the posting
        ' loop then runs zero times.
        Dim k As Integer = -1

        Dim CAM_ID As Guid
        Dim GL_ID As Guid
        Dim PostingDate As Date
        Dim msg3, msg2 As String

        Dim AmountToApply As Decimal
        Dim err As Exception
        'Create the array of selected IDs

        With TChargeDataGridView
            ' IDs are copied out before posting because the table adapter refills TCharge inside
            ' the loop, which rebuilds the grid rows.
            For i = 0 To .Rows.Count - 1
                If .Rows(i).Cells("Post3").Value = True Then
                    k += 1
                    ReDim Preserve B(k)
                    B(k) = .Rows(i).Cells("ID3").Value.ToString
                End If
            Next
        End With

        ' List-change events stay off while records are edited; they are switched back on in the
        ' Finally block and the grid is then refreshed with ResetBindings.
        TChargeBindingSource.RaiseListChangedEvents = False
        OldFilter = TChargeBindingSource.Filter

        db = dbe.OpenDatabase(gBRIDEVIKDatabase)
        Try
        For i = 0 To k
            d = "SELECT * FROM TCharge WHERE ID = {guid {" & New Guid(B(i).Trim).ToString & "}}"
            rs = db.OpenRecordset(d)
            ' Only a single matching record is posted; any other count is a failure and that
            ' record is left unchanged.
            If rs.RecordCount = 1 Then
                ToolStripStatusLabel1.Text = "Posting..." & rs("tenant_name").Value.ToString

                ' Tenant_ID comes back as text in the same "{guid {...}}" form the query uses, so
                ' the 36 characters starting at index 7 are the bare GUID text.
                tennant_id = New System.Guid(rs("Tenant_ID").Value.ToString.Substring(7, 36))

                ' With RadioButton2 the picker date is used for every item. Otherwise the chg_date
                ' of the item's own record is used. Going through ToShortDateString
                ' drops the time part.
                If RadioButton2.Checked Then
                    PostingDate = CDate(DateTimePicker1.Value.ToShortDateString)
                Else
                    PostingDate = CDate(CDate(rs("chg_date").Value).ToShortDateString)
                End If
                ' When PostAccrualCharges returns False the record is not stamped as posted and
                ' the item counts as failed.
                If PostAccrualCharges(rs, PostingDate) Then
                    If rs("Type").Value = 2 Then
                        GL_ID = New System.Guid(rs("Group_ID").Value.ToString.Substring(7, 36))
                        ' If the record uses the group's default prepaid account, no amount is
                        ' applied to a linked charge.
                        If rs("Account").Value = GetDefaultAccount(GL_ID, AcctType.PrePaid) Then
                        Else
                            Charges.Filter = "RecNum = " & rs("CAMID").Value
                            AmountToApply = Charges.Current("AmtApplied") + rs("Payment").Value
                            ' The applied amount is capped at the charge; AmtApplied 80 plus
                            ' Payment 50 against Charge 100 gives 130, which is stored as 100.
                            AmountToApply = Min(Charges.Current("Charge"), AmountToApply)
                            Charges.Current("AmtApplied") = AmountToApply
                            Charges.EndEdit()

                            ' The change is saved and TCharge is reloaded at once, so later items
                            ' in the batch read the updated table.
                            TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
                            TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
                        End If
                    ElseIf rs("Type").Value = -1 Then
                    End If

                    'Update Tenant Ledger
                    'Tenant ID
                    TenantBindingSource.RemoveFilter()
                    TenantBindingSource.Filter = "ID = '" & tennant_id.ToString & "'"

                    ' Editing starts before UseTenantCredit so that its changes and the post date
                    ' below are written by the single Update call.
                    rs.Edit()
                    ' Tenant credit is used only when the tenant filter found a current row.
                    If TenantBindingSource.Count > 0 Then
                        If Not IsNothing(TenantBindingSource.Current) Then
                            UseTenantCredit(rs)
                        End If
                    End If
                    rs("Post_date").Value = CDate(PostingDate.ToShortDateString)
                    rs("PostStatus").Value = 1
                    rs.Update()

                    rs.Close()
                    ToolStripStatusLabel1.Text = "Posted."
                Else
                    j = j + 1
                    rs.Close()
                End If

                ' The ledger balance is recomputed for every record found, whether its posting
                ' succeeded or failed.
                UpdateTenantLedgerBalance(tennant_id, True, "", False)

            Else
                j = j + 1
                rs.Close()
            End If
            ' The value is capped at iCount, which is the total number of grid rows and so the
            ' progress bar's maximum.
            ProgressBar1.Value = Min(iCount, i + 1)
        Next

        msg = "item"
        ' The singular word is kept when the posted count is 0 or 1.
        If k + 1 - j > 1 Then msg = "items"

        ProgressBar1.Value = ProgressBar1.Maximum
        Finally
        ' rs is usually closed already, or Nothing when no rows were checked; the empty Catch
        ' absorbs the error from closing it again.
        Try
            rs.Close()
        Catch err
        End Try
        db.Close()
        rs = Nothing
        db = Nothing
        dbe = Nothing

        TChargeBindingSource.RaiseListChangedEvents = True
        End Try
        ' This reload and the status text below run only if the loop finished, because an
        ' exception raised inside the Try leaves the Sub after the Finally block.
        TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
        TChargeBindingSource.ResetBindings(False)

        ToolStripStatusLabel1.Text = "Posting completed: " & (k + 1 - j).ToString & " " & msg.ToString & " posted. "
        If j > 0 Then
            msg = "item"
            If j > 1 Then msg = "items"
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text & j.ToString & " " & msg.ToString _
                & " failed to post. Review and try again."
        End If

        TChargeBindingSource.Filter = OldFilter
        btnCancel.Text = "&Close"
        ' Posting stays possible only while the grid still shows rows.
        If TChargeDataGridView.RowCount = 0 Then btnPost.Enabled = False
    End Sub
    Public Sub PostGridChargeReversals()
        Dim B() As String
        Dim rs As DAO.Recordset
        Dim i, iCount, RowCount As Integer
        Dim OldFilter, msg, strsql, Str As String
        Dim tenant_id As Guid
        Dim dbe As DAO.DBEngine
        Dim db As DAO.Database
        Dim j As Integer = 0 ' Keep Track of Errors

        iCount = TChargeDataGridView.Rows.Count
        dbe = New DAO.DBEngine
        dbe.SystemDB = "System.mdw"

        ProgressBar1.Maximum = iCount
        Dim Req_ID As Guid
        Dim d As String
        Dim k As Integer = -1

        Dim CAM_ID As Guid
        Dim GL_ID As Guid
        Dim PostingDate As Date
        Dim msg3, msg2 As String
        Dim AmountToApply As Decimal
        Dim err As Exception
        'Create the array of selected IDs

        With TChargeDataGridView
            For i = 0 To .Rows.Count - 1
                If .Rows(i).Cells("Post3").Value = True Then
                    k += 1
                    ReDim Preserve B(k)
                    B(k) = .Rows(i).Cells("ID3").Value.ToString
                End If
            Next
        End With

        TChargeBindingSource.RaiseListChangedEvents = False
        OldFilter = TChargeBindingSource.Filter
        ' The filter is removed for the whole batch, and OldFilter is restored at the end.
        TChargeBindingSource.RemoveFilter()

        db = dbe.OpenDatabase(gBRIDEVIKDatabase)

        For i = 0 To k
            d = "SELECT * FROM TCharge WHERE ID = {guid {" & New Guid(B(i).Trim).ToString & "}}"
            rs = db.OpenRecordset(d)
            If rs.RecordCount = 1 Then
                ToolStripStatusLabel1.Text = "Posting..." & rs("tenant_name").Value.ToString

                tenant_id = New System.Guid(rs("Tenant_ID").Value.ToString.Substring(7, 36))
                If RadioButton2.Checked Then
                    ' Here the posting date keeps any time part; only the stored Post_date below
                    ' is cut to the date.
                    PostingDate = CDate(DateTimePicker1.Value)
                Else
                    PostingDate = CDate(rs("chg_date").Value)
                End If
                If PostAccrualCharges(rs, PostingDate) Then
                    If rs("Type").Value = 2 Then
                        If rs("Account").Value = GetDefaultAccount(rs("Group_ID").Value, AcctType.PrePaid) Then
                        Else
                            ' The linked charge is found by RecNum taken from the record's CAMID.
                            Charges.Filter = "RecNum = " & rs("CAMID").Value
                            AmountToApply = Charges.Current("AmtApplied") + rs("Payment").Value
                            AmountToApply = Min(Charges.Current("Charge"), AmountToApply)
                            Charges.Current("AmtApplied") = AmountToApply
                        End If
                    ElseIf rs("Type").Value = -1 Then
                    End If
                    'Update Tenant Ledger
                    'Tenant ID
                    TenantBindingSource.RemoveFilter()
                    TenantBindingSource.Filter = "ID = '" & tenant_id.ToString & "'"
                    rs.Edit()
                    If TenantBindingSource.Count > 0 Then
                        If Not IsNothing(TenantBindingSource.Current) Then
                            UseTenantCredit(rs)
                        End If
                    End If
                    rs("Post_date").Value = CDate(PostingDate.ToShortDateString)
                    rs("PostStatus").Value = 1
                    rs.Update()
                    rs.Close()
                    ' EndEdit and the table update run after every posted item, whether or not the
                    ' Type 2 branch changed Charges.
                    Charges.EndEdit()
                    TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
                    ' The ledger balance is recomputed only for items that posted.
                    UpdateTenantLedgerBalance(tenant_id, True, "", False)
                    ToolStripStatusLabel1.Text = "Posted."
                Else
                    j = j + 1
                    rs.Close()
                End If

            Else
                j = j + 1
                rs.Close()
            End If
            ProgressBar1.Value = Min(iCount, i + 1)
        Next
        msg = "item"
        If k + 1 - j > 1 Then msg = "items"

        ProgressBar1.Value = ProgressBar1.Maximum
        Try
            rs.Close()
        Catch err
        End Try
        db.Close()
        rs = Nothing
        db = Nothing
        dbe = Nothing

        TChargeBindingSource.RaiseListChangedEvents = True
        TChargeBindingSource.ResetBindings(False)

        ToolStripStatusLabel1.Text = "Posting completed: " & (k + 1 - j).ToString & " " & msg.ToString & " posted. "
        If j > 0 Then
            msg = "item"
            If j > 1 Then msg = "items"
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text & j.ToString & " " & msg.ToString _
                & " failed to post. Review and try again."
        End If

        TChargeBindingSource.Filter = OldFilter
        btnCancel.Text = "&Close"
        If TChargeDataGridView.RowCount = 0 Then btnPost.Enabled = False
    End Sub
    Public Sub PostGridReceivables()
        'Posts items in the datagrid
        Dim B() As String
        Dim rs As DAO.Recordset
        Dim i, iCount, RowCount As Integer
        Dim OldFilter, msg, strsql, Str As String
        Dim Tenant_ID, param As Guid
        Dim dbe As DAO.DBEngine
        Dim db As DAO.Database
        Dim j As Integer = 0 ' Keep Track of Errors
        Dim err1 As Exception
        Dim err2 As Exception
        Dim err3 As Exception
        iCount = ReceiptsDataGridView.Rows.Count
        ProgressBar1.Maximum = iCount
        Dim Req_ID As Guid
        Dim d As String
        Dim k As Integer = -1

        Dim CAM_ID As Guid
        Dim GL_ID As Guid
        Dim PostingDate As Date
        Dim msg3, msg2 As String

        With ReceiptsDataGridView
            For i = 0 To .Rows.Count - 1
                If .Rows(i).Cells("Post1").Value = True Then
                    k = k + 1
                    ReDim Preserve B(k)
                    ' Receipt IDs are collected first because ReceiptsTableAdapter.Fill runs after
                    ' each item and reloads the grid's data.
                    B(k) = .Rows(i).Cells("IDDataGridViewTextBoxColumn").Value.ToString
                End If

            Next
        End With

        OldFilter = ReceiptsBindingSource.Filter

        dbe = New DAO.DBEngine
        dbe.SystemDB = "System.mdw"

        db = dbe.OpenDatabase(gBRIDEVIKDatabase)
        'Loop the selections Stored in B
        For i = 0 To k
            ' Each receipt has its own Try, so an exception counts that item as failed and the
            ' loop moves on to the next one.
            Try
                rs = db.OpenRecordset("SElect * from Receipts where ID = {guid {" & New Guid(B(i)).ToString & "}}")
                If rs.RecordCount > 0 Then
                    ToolStripStatusLabel1.Text = "Posting..." & rs("tenant_name").Value.ToString
                    If RadioButton2.Checked Then
                        PostingDate = CDate(DateTimePicker1.Value)
                    Else
                        PostingDate = CDate(rs("Entry_date").Value)
                    End If
                    ' Types 1 and 2 belong to a tenant. Without a Tenant_ID they count as
                    ' failed, and nothing is posted.
                    If (rs("Type").Value <> 1 And rs("Type").Value <> 2 Or Not IsDBNull(rs("Tenant_ID").Value)) AndAlso PostReceipts(rs, PostingDate) Then
                        ' The post date and status are set inside one edit and saved together by
                        ' the Update call further down.
                        rs.Edit()
                        rs("Postdate").Value = CDate(PostingDate.ToShortDateString)
                        rs("PostStatus").Value = 1
                        If rs("Type").Value = 1 Or rs("Type").Value = 2 Then
                            If Not IsDBNull(rs("Tenant_ID").Value) Then
                                Tenant_ID = New System.Guid(rs("Tenant_ID").Value.ToString.Substring(7, 36))
                                UpdateTenantLedgerBalance(Tenant_ID, True, "", False)
                                ToolStripStatusLabel1.Text = "Posted."
                            Else
                                j = j + 1
                                ToolStripStatusLabel1.Text = "Failed to post."
                            End If
                        Else
                            ToolStripStatusLabel1.Text = "Posted."
                        End If
                        rs.Update()
                        rs.Close()
                    Else
                        j = j + 1
                        rs.Close()
                        ToolStripStatusLabel1.Text = "Failed to post."
                    End If
                Else
                    j = j + 1
                    rs.Close()
                End If
                ProgressBar1.Value = Min(iCount, i + 1)
                ' The reload runs after each receipt, but it is skipped when that receipt raised
                ' an exception.
                ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
            Catch err1
                j = j + 1
            End Try

        Next
        'Loop the selections
        Try
            rs.Close()
        Catch err2
        End Try

        db.Close()
        rs = Nothing
        db = Nothing
        dbe = Nothing

        msg = "Item"
        If k + 1 - j > 1 Then msg = "Items"
        Try
            ProgressBar1.Value = ProgressBar1.Maximum
        Catch err3
        End Try

        ' A final reload shows the posted states even when the last item failed before its own
        ' reload.
        ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        ToolStripStatusLabel1.Text = "Posting completed: " & (k + 1 - j).ToString & " " & msg.ToString & " posted successfully.          "
        If j > 0 Then
            msg = "Item"
            If j > 1 Then msg = "Items"
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text & j.ToString & " " & msg.ToString _
                & " failed to post. Review and try again."

        End If
        btnCancel.Text = "&Close"
        ' Post, Delete and View are enabled only while the receipts grid still has rows.
        btnPost.Enabled = (ReceiptsDataGridView.RowCount <> 0)
        btnDelete.Enabled = btnPost.Enabled
        btnView.Enabled = btnPost.Enabled
    End Sub

    ''' <summary>
    ''' Reads and writes the NewType field directly.
    ''' </summary>
    Public Property SetType() As String
        Get
            Return NewType
        End Get
        Set(ByVal Value As String)
            NewType = Value
        End Set
    End Property

    Private Sub frmPost_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Static FormActivating As Boolean = False ' = true when form is activating

        If FormActivating = False Then
            FormActivating = True
        End If
    End Sub
    Private Sub frmPost_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form turns the main form's menus back on.
        frmMain.EnableMenus()
    End Sub
    Private Sub frmPost_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
    End Sub
    Private Sub Post_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each grid is docked to fill the same area, so whichever grid is visible uses the full
        ' space.
        ReceiptsDataGridView.Dock = DockStyle.Fill
        ChecksDataGridView.Dock = DockStyle.Fill
        ONjournalDataGridView.Dock = DockStyle.Fill
        TChargeDataGridView.Dock = DockStyle.Fill
        dgTenant.Dock = DockStyle.Fill
        dgMiscd.Dock = DockStyle.Fill


        ' Turning off constraints lets single tables in the dataset be filled and updated on their
        ' own without raising constraint errors.
        Me._2008dataDataSet.EnforceConstraints = False
        ' The picker starts at the shared posting date, which RadioButton2 then applies to every
        ' item.
        DateTimePicker1.Value = gPostingDate

        ToolStripStatusLabel1.Text = ""
        ProgressBar1.Value = 0
    End Sub
End Class
