' Posts the rows ticked in the post form's grids: payable checks go through PostPayable, tenant
' direct deposits through a receipt built and posted by CreateReceipt, and journal entries through
' PostJournal. Each grid routine first copies the IDs of the ticked rows into an array. It then
' clears or narrows its binding source's filter so each ID can be found, and posts one row at a
' time while moving the source's position to it. Afterwards it restores the saved filter and
' reports the failure count in the status label. CreateReceipt spreads a deposit over the tenant's
' unpaid charges, oldest first, and writes any remainder as a prepaid line.
Imports DAO.DBEngine
Partial Public Class frmPost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts each ticked check in ChecksDataGridView. A check counts as failed when its ID is no
    ''' longer in the list or PostPayable returns False.
    ''' </summary>
    Public Sub PostGridPayables()
        '************************************************************
        'Purpose: Posts checked payables in Post Form
        '**********************************************************
        Dim itemids() As String

        ' Processed counts failures, not successes; the success total shown at the end is derived
        ' as J + 1 - Processed.
        Dim Processed As Integer = 0
        Dim strFilter As String
        Dim J, z, pos, count As Integer
        Dim ID As Guid
        Dim Desc As String
        Dim Jdate As DateTime
        Dim I As Integer
        Dim SuccessPosting As Integer = 0
        Dim st As String
        Dim p As Integer
        Dim drvMember As System.Data.DataRowView

        z = 0
        count = ChecksDataGridView.Rows.Count - 1
        ' The bar's maximum is the grid's row count minus one, held between 0 and 100.
        ProgressBar1.Maximum = Max(0, Min(100, count))
        ' J is the last used index of itemids, so J + 1 is the number of ticked rows. With nothing
        ' ticked it stays -1, the posting loop runs zero times and itemids is never read.
        J = -1
        For I = 0 To ChecksDataGridView.Rows.Count - 1
            If ChecksDataGridView.Rows(I).Cells("Post2").Value = True Then
                J = J + 1
                ReDim Preserve itemids(J)
                itemids(J) = ChecksDataGridView.Rows(I).Cells("PostID").Value.ToString
            End If
        Next I
        ' The filter is saved and removed so Find searches every check, including ticked rows the
        ' filter hides, and it is put back after the loop.
        strFilter = ChecksBindingSource.Filter
        ' List-change events stay on while posting: Mono's grid follows the position even with
        ' them off, past the rows it shows.

        ChecksBindingSource.RemoveFilter()

        For I = 0 To J
            ' IDs are kept rather than row indexes because removing the filter widens and reorders
            ' the list. Find returns -1 when the check is gone, which counts as a failure.
            pos = ChecksBindingSource.Find("ID", (itemids(I)))
            If pos > -1 Then

                ChecksBindingSource.Position = pos
                ToolStripStatusLabel1.Text = ("Posting...Check to " & ChecksBindingSource.Current("Vendor_name").ToString())

                ' With RadioButton2 checked every check posts on the picker's date; otherwise each
                ' uses its own Entry_date.
                If RadioButton2.Checked Then
                    Jdate = DateTimePicker1.Value
                Else
                    Jdate = CDate(ChecksBindingSource.Current("Entry_date"))
                End If

                drvMember = ChecksBindingSource.Current
                If PostPayable(drvMember, Jdate) Then
                    Dim status As Integer = 0
                    ' The status written back depends on the form's mode: 0 when NewType is
                    ' "Payables", 1 for any other mode.
                    If NewType = "Payables" Then
                        status = 0
                    Else
                        status = 1
                    End If
                    SetPostStatus((itemids(I)), status, Jdate)
                    ToolStripStatusLabel1.Text = ("Posted.")
                    SuccessPosting = SuccessPosting + 1
                Else
                    Processed = Processed + 1
                    ToolStripStatusLabel1.Text = ("Failed to post.")
                End If
            Else
                Processed = Processed + 1
            End If

            ProgressBar1.Value = Min(100, Max(0, Min(count, J - 1)))
        Next I

        ' After the filter is restored, the Checks table is refilled from the database so the grid
        ' shows the rows as they stand after posting.
        ChecksBindingSource.Filter = strFilter
        ChecksTableAdapter.Fill(_2008dataDataSet.Checks)
        ChecksBindingSource.RaiseListChangedEvents = True

        st = "Item"

        ' Example: 3 ticked and 1 failed gives J = 2, so 2 + 1 - 1 = 2 and the label reads
        ' "Posting completed: 2 Items posted successfully."; the failure note is then appended to
        ' that text.
        If (J + 1 - Processed) > 1 Then
            st = "Items"
        End If
        ProgressBar1.Value = ProgressBar1.Maximum
        ChecksBindingSource.ResetBindings(False)
        ToolStripStatusLabel1.Text = ("Posting completed: " & (J + 1 - Processed).ToString) & " " & st.ToString & " posted successfully."

        If Processed > 0 Then
            st = "Item"
            If Processed > 1 Then
                st = "Items"
            End If
            ToolStripStatusLabel1.Text = (ToolStripStatusLabel1.Text & Processed.ToString) & " " & st.ToString & " failed to post. Review and try again."
        End If

        btnCancel.Text = "&Close"
        ' Posting is disabled only when the refilled grid has no rows left.
        If ChecksDataGridView.RowCount = 0 Then
            btnPost.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Builds a direct deposit receipt for the tenant row Trec dated PDate, saves it with its
    ''' items, then posts it through PostReceipts on a DAO recordset. It returns True whenever every
    ''' step runs without an exception, even if the receipt isn't found again or PostReceipts
    ''' returns False. Any exception is swallowed and gives False.
    ''' </summary>
    Function CreateReceipt(ByRef Trec As System.Data.DataRowView, ByVal PDate As Date) As Boolean
        Dim tBool As Boolean = False
        Try
            Dim fComplete As Boolean = False
            Dim rcpt_items_cnt As Integer = 0
            Dim rcptid As Guid = Guid.NewGuid()
            'Create receipt from Trec
            Dim Amt As Decimal = Trec("DD_Amount")
            Dim CamAmount As Decimal
            If CDec(Amt) >= CDec(Trec("Current_Balance")) Then
                fComplete = True
            End If

            ' AddNew appends a blank receipt row, and the position is moved onto it so the
            ' .Current writes in the With block fill that new row.
            ReceiptsBindingSource.Position = ReceiptsBindingSource.IndexOf(ReceiptsBindingSource.AddNew())
            With ReceiptsBindingSource
                .Current("ID") = rcptid
                .Current("Group_ID") = Trec("Group_ID")
                .Current("Property_ID") = Trec("Property_ID")
                .Current("UNit_ID") = Trec("Unit_ID")
                .Current("Tenant_ID") = Trec("ID")
                .Current("Property_Name") = FindPropertyname(Trec("Property_ID").ToString)
                .Current("Tenant_NAme") = Trec("DisplayName")
                .Current("Type") = 2
                .Current("Description") = 2
                ' Check_nbr "DD" marks the receipt and each of its items as coming from direct
                ' deposit.
                .Current("Check_nbr") = "DD"
                .Current("PostStatus") = 0
                .Current("PmtType") = 2
                .Current("Check_Amt") = Amt
                .Current("Cash_Account") = GetDefaultAccount(Trec("Group_ID"), AcctType.Cash)
                .Current("Entry_Date") = PDate
                'Post date of Receipt 
                .Current("Date_Update") = Now
                .Current("Updated_By") = gUser.Name
                '*******************WRITE RECEIPT ITEMS*******************
                Dim tdrv As DataRowView
                ' Charges are taken in ascending Post_Date order so the deposit pays the oldest
                ' outstanding charges first; the filter limits them to this tenant.
                TChargeBindingSource.Sort = "Post_Date ASC"
                TChargeBindingSource.Filter = "Tenant_ID = '" & Trec("ID").ToString & "'"
                Dim AmtLeft As Decimal = Amt
                For Each tdrv In TChargeBindingSource
                    ' Charges with a null Charge or AmtApplied are skipped, and so are charges
                    ' already fully applied.
                    If Not (IsDBNull(tdrv("Charge"))) And Not (IsDBNull(tdrv("AmtApplied"))) Then
                        If tdrv("Charge") > tdrv("AmtApplied") Then
                            ' Each line pays the lesser of what is still owed and what is left.
                            ' Example: with a deposit of 500, a charge of 300 with 100 applied
                            ' takes 200, then a charge of 400 with none applied takes 300. AmtLeft
                            ' then reaches 0, so later charges give 0 and add no line.
                            CamAmount = Min((tdrv("charge") - tdrv("AmtApplied")), AmtLeft)

                            If CamAmount > 0 Then
                                rcpt_items_cnt += 1
                                ReceiptItemsBindingSource.Position = ReceiptItemsBindingSource.IndexOf(ReceiptItemsBindingSource.AddNew())
                                ' Items are linked to the receipt through its ID, which was set to
                                ' rcptid above.
                                ReceiptItemsBindingSource.Current("Receipt_Id") = ReceiptsBindingSource.Current("ID")
                                ReceiptItemsBindingSource.Current("CAM_Id") = tdrv("ID")
                                ReceiptItemsBindingSource.Current("Check_nbr") = "DD"
                                ReceiptItemsBindingSource.Current("Cam_Description") = tdrv("Description")
                                ReceiptItemsBindingSource.Current("CAM_Account") = tdrv("Account")
                                ReceiptItemsBindingSource.Current("CAM_Amount") = CamAmount
                                ' Typed as the receipt window types a line paying a charge (posting reads the type).
                                ReceiptItemsBindingSource.Current("Type") = ChargeType.Payment
                                AmtLeft = AmtLeft - CamAmount
                                ReceiptItemsBindingSource.EndEdit()
                            End If
                        End If
                    End If
                Next

                'Balance of payment goes to Rent 
                If AmtLeft > 0 Then
                    ' Whatever the charges don't absorb becomes one Prepaid line on the group's
                    ' default rent account. With a deposit of 700 and the charges above, 200 and
                    ' 400 are applied and 100 lands here.
                    rcpt_items_cnt += 1
                    ReceiptItemsBindingSource.Position = ReceiptItemsBindingSource.IndexOf(ReceiptItemsBindingSource.AddNew())
                    ReceiptItemsBindingSource.Current("Receipt_Id") = ReceiptsBindingSource.Current("ID")
                    ReceiptItemsBindingSource.Current("Check_nbr") = "DD"
                    ReceiptItemsBindingSource.Current("Cam_Description") = "Prepaid"
                    ReceiptItemsBindingSource.Current("CAM_Account") = GetDefaultAccount(Trec("Group_ID"), AcctType.Rent)
                    ReceiptItemsBindingSource.Current("CAM_Amount") = AmtLeft
                    ' A prepaid line, as the receipt window writes one: no charge and type Prepaid.
                    ReceiptItemsBindingSource.Current("CAM_Id") = Guid.Empty
                    ReceiptItemsBindingSource.Current("Type") = ChargeType.Prepaid

                    ReceiptItemsBindingSource.EndEdit()
                End If

                ' Items are saved before the receipt row. CAM_Items then records how many lines
                ' were written, which is 0 when the deposit is 0.
                ReceiptItemsTableAdapter.Update(_2008dataDataSet.ReceiptItems)
                .Current("CAM_Items") = rcpt_items_cnt

            End With
            ReceiptsBindingSource.EndEdit()
            ReceiptsTableAdapter.Update(_2008dataDataSet.Receipts)
            ' The saved receipt is located again by its ID. If it isn't found nothing is posted,
            ' yet the function still returns True.
            Dim rpos As Object = ReceiptsBindingSource.Find("ID", rcptid)
            If rpos > -1 Then
                ReceiptsBindingSource.Position = rpos
                Dim rdb As DAO.Database = New DAO.DBEngine().OpenDatabase(gBRIDEVIKDatabase)
                ' The receipt is reopened as a DAO recordset, which is what PostReceipts takes;
                ' the ID is embedded in the query as a GUID literal.
                Dim rrs As DAO.Recordset = rdb.OpenRecordset("SELECT * FROM Receipts WHERE ID = {guid {" & rcptid.ToString & "}}")
                If PostReceipts(rrs, PDate) Then
                    rrs.Edit()
                    ' The receipt is marked only after a successful post. The date round-trips
                    ' through ToShortDateString, which drops its time part, and PostStatus becomes
                    ' 1.
                    rrs("PostDate").Value = CDate(PDate.ToShortDateString)
                    rrs("PostStatus").Value = 1
                    rrs.Update()
                End If
                rdb.Close()
            End If
            tBool = True
        Catch ex As Exception

        End Try
        Return tBool
    End Function

    ''' <summary>
    ''' Creates and posts a direct deposit receipt for each ticked tenant in dgTenant, all dated by
    ''' the picker, and records that date as the tenant's DD_DateProcessed.
    ''' </summary>
    Sub PostGridDirectDeposit()
        Dim itemids() As String
        Dim Processed As Integer = 0
        Dim strFilter As String
        Dim J, Count, pos, DDcnt As Integer
        Dim ID As Guid
        Dim Desc As String
        Dim PDate As DateTime
        Dim I As Integer
        Dim st As String
        ' count is the row count minus one and sets the bar's maximum; Count below is the same
        ' variable, since Visual Basic names ignore case.
        count = dgTenant.Rows.Count - 1
        ProgressBar1.Maximum = Max(0, count)


        J = -1
        For I = 0 To dgTenant.Rows.Count - 1
            If dgTenant.Rows(I).Cells("Post4").Value = True Then
                J = J + 1
                ReDim Preserve itemids(J)
                itemids(J) = dgTenant.Rows(I).Cells("IDDataGridViewTextBoxColumn2").Value.ToString
            End If
        Next I
        strFilter = TenantBindingSource.Filter
        ' List-change events stay off while the source moves through the unfiltered tenants, and
        ' are turned back on before the grid is reattached.
        TenantBindingSource.RaiseListChangedEvents = False

        ' Search all tenants, not just the filtered view, so each collected ID can be found. The grid
        ' lets go of the list meanwhile (Mono's grid threw on the rows that left and came back).
        dgTenant.DataSource = Nothing
        TenantBindingSource.RemoveFilter()

        For I = 0 To J
            pos = TenantBindingSource.Find("ID", (itemids(I)))
            ' A tenant not found by ID counts as a failure, just like a False from CreateReceipt.
            If pos > -1 Then
                TenantBindingSource.Position = pos
                ToolStripStatusLabel1.Text = ("Posting...") & TenantBindingSource.Current("DisplayName").ToString()

                ' Unlike the other routines, the picker date is used whatever RadioButton2 says.
                PDate = DateTimePicker1.Value
                If CreateReceipt(TenantBindingSource.Current, PDate) Then
                    DDcnt = DDcnt + 1
                    TenantBindingSource.Current("DD_DateProcessed") = PDate
                    ' The posting has just written the tenant through DAO, so the date is written
                    ' the same way: the row here is stale and can't be saved over it.
                    Dim tdb As DAO.Database = guDBE.OpenDatabase(gBRIDEVIKDatabase)
                    ' The tenant is looked up by ID through a parameterised query, and its
                    ' DD_DateProcessed is set to the same date written on the bound row.
                    Dim trs As DAO.Recordset = OpenQuery(tdb, "SELECT * FROM Tenant WHERE ID = [p0]", TenantBindingSource.Current("ID").ToString)
                    trs.Edit() : trs.Fields("DD_DateProcessed").Value = PDate : trs.Update()
                    tdb.Close()
                    ToolStripStatusLabel1.Text = ("Posted.")
                Else
                    Processed = Processed + 1
                End If

            Else
                Processed = Processed + 1
            End If
            ' Progress follows the loop index, capped at the bar's maximum.
            ProgressBar1.Value = Min(Count, I + 1)
        Next I

        ' The bound row's pending DD_DateProcessed edit is ended before events come back on.
        TenantBindingSource.EndEdit()

        TenantBindingSource.RaiseListChangedEvents = True
        dgTenant.DataSource = TenantBindingSource
        TenantBindingSource.Filter = strFilter

        ' The failure count is appended to whatever the label last showed, such as "Posted."; with
        ' no failures only a full stop is added.
        If Processed > 0 Then
            st = "item"
            If Processed > 1 Then
                st = "items"
            End If
            ToolStripStatusLabel1.Text = (ToolStripStatusLabel1.Text & Processed.ToString) & " " & st.ToString & " failed to post. Review and try again."
        Else
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text + "."

        End If
        btnCancel.Text = "&Close"
        If dgTenant.RowCount = 0 Then
            btnPost.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Posts each ticked journal entry in ONjournalDataGridView through PostJournal, then saves the
    ''' list's removals and reloads the table.
    ''' </summary>
    Public Sub PostGridJournalEntries()

        Dim itemids() As String
        Dim Processed As Integer = 0
        Dim strFilter As String
        Dim J, Count, pos As Integer
        Dim ID As Guid
        Dim Desc As String
        Dim PDate As DateTime
        Dim I As Integer
        Dim iPosting As Integer = 0
        Dim st As String
        count = ONjournalDataGridView.Rows.Count - 1
        ProgressBar1.Maximum = Max(0, count)


        J = -1
        For I = 0 To ONjournalDataGridView.Rows.Count - 1
            If ONjournalDataGridView.Rows(I).Cells("Post").Value = True Then
                J = J + 1
                ReDim Preserve itemids(J)
                itemids(J) = ONjournalDataGridView.Rows(I).Cells("IDDataGridViewTextBoxColumn1").Value.ToString
            End If
        Next I
        strFilter = ONjournalBindingSource.Filter
        ' List-change events stay on while posting: with them off, Mono's binding keeps the clicked
        ' row's position past the one row the filter leaves, and moving to that row throws.
        ' Disabling the grid keeps the user from changing ticks or selection while the filter is
        ' switched per entry.
        ONjournalDataGridView.Enabled = False
        ' Instead of Find, each pass narrows the filter to one entry's ID. An ID that matches no
        ' row, or more than one, counts as a failure.
        For I = 0 To J
            ONjournalBindingSource.RemoveFilter()
            ONjournalBindingSource.Filter = "ID = '" & itemids(I).ToString & "'"

            If ONjournalBindingSource.Count = 1 Then
                ' pos is never assigned in this method, so it is 0, which is the one row the
                ' filter leaves.
                ONjournalBindingSource.Position = pos
                ToolStripStatusLabel1.Text = ("Posting...") & ONjournalBindingSource.Current("description").ToString()

                If RadioButton2.Checked Then
                    PDate = DateTimePicker1.Value
                Else
                    PDate = CDate(ONjournalBindingSource.Current("OJ_date"))
                End If
                If PostJournal(ONjournalBindingSource.Current, PDate, _2008dataDataSet) Then

                    ' In "RecurJournal" mode posted entries stay in the list; in any other mode
                    ' each posted entry is removed from it.
                    If NewType <> "RecurJournal" Then
                        ONjournalBindingSource.RemoveCurrent()
                    End If

                    iPosting = iPosting + 1
                    ToolStripStatusLabel1.Text = ("Posted.")
                Else
                    Processed = Processed + 1
                End If

            Else
                Processed = Processed + 1
            End If
            ProgressBar1.Value = Min(Count, I + 1)
        Next I

        ' Once every entry was removed there is no row left to end an edit on.
        If ONjournalBindingSource.Count > 0 Then ONjournalBindingSource.EndEdit()
        ' Update writes the removals to the database, and Fill then reloads the table so the grid
        ' matches it.
        ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)

        ONjournalTableAdapter.Fill(_2008dataDataSet.ONjournal)

        ONjournalBindingSource.RaiseListChangedEvents = True
        ONjournalDataGridView.Enabled = True
        ONjournalDataGridView.Refresh()
        ONjournalBindingSource.Filter = strFilter
        If Processed > 0 Then
            st = "item"
            If Processed > 1 Then
                st = "items"
            End If
            ToolStripStatusLabel1.Text = (ToolStripStatusLabel1.Text & Processed.ToString) & " " & st.ToString & " failed to post. Review and try again."
        Else
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text + "."

        End If
        btnCancel.Text = "&Close"
        ' Posting stays possible only while the reloaded grid still has rows.
        btnPost.Enabled = ONjournalDataGridView.RowCount > 0

    End Sub


End Class
