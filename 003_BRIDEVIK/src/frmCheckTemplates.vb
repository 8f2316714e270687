' Lists template checks (Type 3) in a grid, filtered by a period code stored in PostStatus, and
' lets the user tick rows and copy each ticked template into a new one-time check. Load fills the
' typed dataset and applies the period filter, and the tick column drives enablebuttons, which
' enables Create only while some row is ticked. CreateChecksfromTemplates walks the grid and calls
' CreateCheckCopy for each ticked row. That copy writes the new check and its items through DAO
' straight to gBRIDEVIKDatabase, then uses the dataset and ChecksBindingSource to post it when the
' template's Post flag is set. Because the DAO writes bypass the dataset, the form refills it
' before posting and after each batch so the grid matches the database.
Imports System.Data
Imports System.Data.SqlClient
Imports DAO

Public Class frmCheckTemplates

    ''' <summary>
    ''' Copies one template check, and its items, into a new check and returns False if any step
    ''' throws. The template is reread by ID through DAO. If no row matches, nothing is written and
    ''' True is still returned.
    ''' </summary>
    Function CreateCheckCopy(ByVal CheckID As String) As Boolean
        Dim rs_original_checks As Recordset
        Dim rsCheckItems, rsOriginalCheckItems As Recordset
        Dim ChkNbr As String
        Dim CashAcct As String
        Dim lGroupID As Guid
        Dim CreateCheckSucceeded As Boolean = True
        Dim DB As Database
        Dim DBEng As DBEngine
        DBEng = New DBEngine
        ' The workgroup file is set on the engine before OpenDatabase so the database is opened
        ' with it.
        DBEng.SystemDB = "System.mdw"
        DB = DBEng.OpenDatabase(gBRIDEVIKDatabase)
        rs_original_checks = DB.OpenRecordset("Checks")
        rsCheckItems = DB.OpenRecordset("Checkitems")

        ' Single quotes in the ID are doubled so the value stays one SQL string literal, e.g. a'b
        ' becomes 'a''b'.
        Dim rsOriginalCheck As Recordset = DB.OpenRecordset("select * from Checks where id ='" & CheckID.ToString.Replace("'", "''") & "'")
        Try
            If rsOriginalCheck.RecordCount > 0 Then

                ' Group_ID is parsed from the same "{guid {...}}" wrapper that new IDs are written
                ' in below. The prefix "{guid {" is 7 characters, so Substring(7, 36) takes the
                ' 36-character hyphenated GUID. A shorter or differently shaped value throws, and
                ' the copy is reported as failed.
                lGroupID = New Guid(rsOriginalCheck.Fields("Group_ID").Value.ToString.Substring(7, 36))
                ' Get the next check number.
                CashAcct = CStr(rsOriginalCheck.Fields("Cash_Account").Value)
                ChkNbr = CStr(GetNextCheckNumber(lGroupID, CashAcct))

                ' Hook in this check buffer.
                Dim checkGuid As Guid
                checkGuid = Guid.NewGuid

                ' Capture Post Checkbox Status
                Dim PostStatus As Boolean
                ' Read before the new row is added. This flag decides whether the new check is
                ' posted after its items exist.
                PostStatus = rsOriginalCheck.Fields("Post").Value

                With rs_original_checks
                    .AddNew()
                    .Fields("ID").Value = "{guid {" + checkGuid.ToString + "}}"
                    .Fields("Item_Count").Value = rsOriginalCheck.Fields("Item_Count").Value
                    .Fields("Group_ID").Value = rsOriginalCheck.Fields("Group_ID").Value
                    .Fields("Vendor_ID").Value = rsOriginalCheck.Fields("Vendor_ID").Value
                    If Not IsDBNull(rsOriginalCheck.Fields("Vendor_Name").Value) Then .Fields("Vendor_Name").Value = rsOriginalCheck.Fields("Vendor_Name").Value
                    If Not IsDBNull(rsOriginalCheck.Fields("Vendor_Addr1").Value) Then .Fields("Vendor_Addr1").Value = rsOriginalCheck.Fields("Vendor_Addr1").Value
                    If Not IsDBNull(rsOriginalCheck.Fields("Vendor_Addr2").Value) Then .Fields("Vendor_Addr2").Value = rsOriginalCheck.Fields("Vendor_Addr2").Value
                    If Not IsDBNull(rsOriginalCheck.Fields("Vendor_CityState").Value) Then .Fields("Vendor_CityState").Value = rsOriginalCheck.Fields("Vendor_CityState").Value
                    If Not IsDBNull(rsOriginalCheck.Fields("Vendor_Zip").Value) Then .Fields("Vendor_Zip").Value = rsOriginalCheck.Fields("Vendor_Zip").Value
                    .Fields("SystemPrint").Value = rsOriginalCheck.Fields("SystemPrint").Value
                    ' Round-tripping through ToShortDateString drops the time part, so the due
                    ' date is the picked calendar day at midnight.
                    .Fields("Due_Date").Value = CDate(DateTimePicker1.Value.ToShortDateString)
                    .Fields("Entry_Date").Value = gPostingDate
                    If Not IsDBNull(rsOriginalCheck.Fields("Memo").Value) Then .Fields("Memo").Value = rsOriginalCheck.Fields("Memo").Value
                    If Not IsDBNull(rsOriginalCheck.Fields("Vendor_Account").Value) Then .Fields("Vendor_Account").Value = rsOriginalCheck.Fields("Vendor_Account").Value
                    .Fields("Invoice_Number").Value = rsOriginalCheck.Fields("Invoice_Number").Value
                    .Fields("WO_Number").Value = rsOriginalCheck.Fields("WO_Number").Value
                    .Fields("Check_Amt").Value = rsOriginalCheck.Fields("Check_Amt").Value
                    .Fields("Check_nbr").Value = ChkNbr
                    ' The new check gets Type 4, not 3. SetFilter shows only TYPE = 3, so copies
                    ' never appear in this grid as templates.
                    .Fields("PostStatus").Value = 0
                    .Fields("Cash_Account").Value = rsOriginalCheck.Fields("Cash_Account").Value
                    .Fields("Type").Value = 4
                    .Fields("Date_Update").Value = Now
                    .Fields("Updated_By").Value = gUser.Name
                    .Update()

                End With

                ' Items are matched on the template's ID, using the same quote doubling as above.
                ' If the template lookup found no row, this recordset is never opened and stays
                ' Nothing.
                rsOriginalCheckItems = DB.OpenRecordset("select * from CheckItems where Check_id ='" & CheckID.ToString.Replace("'", "''") & "'")
                If rsOriginalCheckItems.RecordCount > 0 Then
                    ' MoveLast then MoveFirst fully populates the DAO recordset and leaves it on
                    ' the first item, where the loop starts.
                    rsOriginalCheckItems.MoveLast()
                    rsOriginalCheckItems.MoveFirst()

                    Do Until rsOriginalCheckItems.EOF
                        With rsCheckItems
                            ' Add new checkitem
                            .AddNew()
                            .Fields("ID").Value = "{guid {" + Guid.NewGuid().ToString + "}}"
                            .Fields("Check_ID").Value = "{guid {" + checkGuid.ToString + "}}"
                            .Fields("Item_Number").Value = rsOriginalCheckItems.Fields("Item_Number").Value
                            .Fields("Account").Value = rsOriginalCheckItems.Fields("Account").Value
                            .Fields("Amt").Value = rsOriginalCheckItems.Fields("Amt").Value
                            .Fields("Description").Value = rsOriginalCheckItems.Fields("Description").Value
                            .Fields("Cash_account").Value = rsOriginalCheckItems.Fields("Cash_account").Value
                            .Fields("Property_Name").Value = rsOriginalCheckItems.Fields("Property_Name").Value
                            .Fields("Group_ID").Value = rsOriginalCheckItems.Fields("Group_ID").Value
                            .Fields("Property_ID").Value = rsOriginalCheckItems.Fields("Property_ID").Value
                            ' Every copied item carries the new check number, so header and items
                            ' agree.
                            .Fields("Check_nbr").Value = ChkNbr ' Replace Checkitem check number copied from original.
                            .Fields("Unit_nbr").Value = rsOriginalCheckItems.Fields("Unit_nbr").Value
                            .Fields("Unit_ID").Value = rsOriginalCheckItems.Fields("Unit_ID").Value
                            .Fields("WO_Number").Value = rsOriginalCheckItems.Fields("WO_Number").Value
                            .Fields("Date_Update").Value = CDate(Now.ToShortDateString)
                            .Fields("Updated_By").Value = gUser.Name
                            .Update()
                            .MoveNext()
                        End With
                        rsOriginalCheckItems.MoveNext()
                    Loop
                End If
                ' update Check Number
                UpdateCheckNumber(lGroupID, CashAcct, Val(ChkNbr))


                If PostStatus Then
                    ' The binding source is refiltered to the new check below, so the user's
                    ' period filter is saved here and put back afterwards.
                    Dim oldfilter As String = ChecksBindingSource.Filter
                    ' -- PostPayable takes a datarowview as its arg, this seems to be the way to get one

                    Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
                    ChecksBindingSource.Filter = "id = '" + checkGuid.ToString + "'"
                    Dim oChk As DataRowView
                    oChk = ChecksBindingSource.Current
                    If PostPayable(oChk, DateTimePicker1.Value) Then
                        ' When the main form's current checkbook has Accounting_Method 1, the
                        ' check's post status is reset to 0. The dataset is then refilled and the
                        ' check posted a second time, so it is posted twice in that mode.
                        ' SetPostStatus 1 afterwards runs only if the first PostPayable succeeded.
                        If frmMain.CheckBookBindingSource.Current("Accounting_Method") = 1 Then
                            SetPostStatus(ChecksBindingSource.Current()("ID"), 0)


                            Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
                            ChecksBindingSource.Filter = "id = '" + checkGuid.ToString + "'"
                            If ChecksBindingSource.Count > 0 Then
                                ' -- PostPayable takes a datarowview as its arg, this seems to be the way to get one
                                oChk = ChecksBindingSource.Current
                                PostPayable(oChk, DateTimePicker1.Value)


                            End If

                        End If

                        SetPostStatus(ChecksBindingSource.Current()("ID"), 1)

                    End If

                    ChecksBindingSource.Filter = oldfilter

                End If

                ' After the copy, the template's own Due_Date is moved to the posting date.
                With rsOriginalCheck
                    .Edit()
                    .Fields("Due_Date").Value = gPostingDate
                    .Update()
                End With
            End If


        Catch ex As Exception
            CreateCheckSucceeded = False
        End Try

        ' Each Close sits in its own Try so that a recordset left as Nothing does not stop the
        ' others from closing. For example, rsOriginalCheckItems is Nothing when the template was
        ' not found.
        Try

            rs_original_checks.Close()
        Catch ex As Exception

        End Try

        Try

            rsOriginalCheck.Close()
        Catch ex As Exception

        End Try

        Try

            rsOriginalCheckItems.Close()
        Catch ex As Exception

        End Try

        DB.Close()

        rsOriginalCheck = Nothing
        rsOriginalCheckItems = Nothing
        rs_original_checks = Nothing
        DB = Nothing
        DBEng = Nothing
        Return CreateCheckSucceeded
    End Function

    ' ----------------------------------------------------------------------------
    Sub CreateChecksfromTemplates()

        Dim i As Integer = 0
        Dim iLast As Integer
        Dim iRowsDone As Integer = 0
        Dim iNbrErrors As Integer = 0

        ' Index of the last grid row. It is -1 for an empty grid, which the row check below exits
        ' on, leaving the label showing.
        iLast = Me.ChecksDataGridView.Rows.Count - 1

        ProgressBar1.Visible = True
        lblinfo.Visible = True

        lblinfo.Text = "Creating one-time checks..."

        ' Make sure we have something to do
        If Me.ChecksDataGridView.Rows.Count < 1 Then
            Exit Sub
        End If

        ProgressBar1.Maximum = iLast


        For iRow As Integer = 0 To iLast
            ' Only rows whose colCreate cell is True are copied. A cell that was never set
            ' compares as False and is skipped.
            If Me.ChecksDataGridView.Rows(iRow).Cells("colCreate").Value = True Then
                If CreateCheckCopy(Me.ChecksDataGridView.Rows(iRow).Cells("ID").Value.ToString) = False Then
                    iNbrErrors += 1
                End If
                iRowsDone += 1
            End If
            ' The bar value is clamped to 0–100 and to the last row index. With 5 rows Maximum is
            ' 4 and row 3 sets 3. With 250 rows the value never goes past 100.
            ProgressBar1.Value = Min(100, Max(0, Min(iLast, iRow)))
            ProgressBar1.Update()
        Next

        If iNbrErrors > 0 Then
            ' Successful copies are ticked rows minus failures. For example, 5 ticked and 2 failed
            ' gives "Created 3 one-time checks, and had 2 error(s)."
            lblinfo.Text = "Created " & (iRowsDone - iNbrErrors).ToString & " one-time checks, and had " & iNbrErrors.ToString & " error(s)."
        Else
            lblinfo.Text = "Done."
            ProgressBar1.Value = ProgressBar1.Maximum

        End If

        Me.Refresh()


    End Sub

    Private Sub frmCheckTemplates_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        enablebuttons()
    End Sub


    Private Sub frmCheckTemplates_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.EnableMenus()

    End Sub

    Private Sub frmCheckTemplates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Constraints are switched off before the fill, so rows that break the dataset's schema
        ' constraints do not raise errors during Fill.
        Me._2008dataDataSet.EnforceConstraints = False
        Me.ChecksTableAdapter.Connection.ConnectionString = DataConnection
        Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)

        ' "All" adds no PostStatus condition, so the first view shows every Type 3 template.
        ' SetFilter is then called directly rather than relying on the combo's event.
        Me.cmbPeriod.Text = "All"

        SetFilter()
        enablebuttons()

    End Sub

    Private Sub btnRepair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        CreateChecksfromTemplates()
        ' The refill picks up the DAO changes, such as the templates' updated Due_Date, so the
        ' grid shows current values.
        Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Close raises FormClosing, which re-enables the main menus, and Dispose then releases
        ' the form.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Ticks every row, then refreshes button state so Create becomes enabled.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim gridrow As DataGridViewRow

        For Each gridrow In ChecksDataGridView.Rows
            gridrow.Cells("colCreate").Value = True
        Next
        enablebuttons()

    End Sub

    ''' <summary>
    ''' Clears every tick. enablebuttons then disables Create, because no row is ticked.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim gridrow As DataGridViewRow

        For Each gridrow In ChecksDataGridView.Rows
            gridrow.Cells("colCreate").Value = False
        Next
        enablebuttons()

    End Sub

    ''' <summary>
    ''' Create is enabled as soon as one ticked row is found. The select and clear buttons depend
    ''' only on the grid having rows.
    ''' </summary>
    Sub enablebuttons()
        Dim gridrow As DataGridViewRow
        Dim repair As Boolean = False

        For Each gridrow In ChecksDataGridView.Rows

            If gridrow.Cells("colCreate").Value = True Then
                repair = True
                Exit For
            End If
        Next

        Button2.Enabled = (ChecksDataGridView.RowCount > 0)
        Button3.Enabled = (ChecksDataGridView.RowCount > 0)
        btnCreate.Enabled = repair

    End Sub

    Private Sub ChecksDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellClick
        ' Clicking anywhere in the cell at column index 1 flips its value. RowIndex -1, a header
        ' click, is ignored.
        If e.ColumnIndex = 1 AndAlso e.RowIndex >= 0 Then
            ChecksDataGridView.Rows(e.RowIndex).Cells(1).Value = Not (ChecksDataGridView.Rows(e.RowIndex).Cells(1).Value)
            enablebuttons()

        End If
    End Sub

    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentClick


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPeriod.SelectedIndexChanged
        SetFilter()

    End Sub

    ''' <summary>
    ''' Maps the period name to its PostStatus code and always keeps the TYPE = 3 condition. For
    ''' example, "Monthly" gives "TYPE = 3 and PostStatus = 2". "All", or any text not listed,
    ''' leaves only "TYPE = 3".
    ''' </summary>
    Sub SetFilter()
        Dim strfilter As String
        Dim selitem As String
        strfilter = ""

        selitem = cmbPeriod.Text

        Select Case selitem

            Case "Annually"

                strfilter = " and PostStatus = 0"
            Case "Bi-Weekly"

                strfilter = " and PostStatus = 1"

            Case "Monthly"

                strfilter = " and PostStatus = 2"

            Case "Quarterly"

                strfilter = " and PostStatus = 3"

            Case "Semi-Annually"

                strfilter = " and PostStatus = 4"
            Case "Weekly"

                strfilter = " and PostStatus = 5"
            Case "All"
        End Select

        ChecksBindingSource.Filter = "TYPE = 3" & strfilter
    End Sub

    Private Sub ChecksDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ChecksDataGridView.CellFormatting
        Dim strfilter As String
        Dim selitem As Object
        ' Column index 4 shows the period name in place of the numeric PostStatus, using the
        ' inverse of SetFilter's mapping. A code outside 0–5 displays as an empty string.
        If e.ColumnIndex = 4 Then
            strfilter = ""
            selitem = ChecksDataGridView.Rows(e.RowIndex).Cells("PostStatus").Value


            Select Case selitem
                Case 0

                    strfilter = "Annually"
                Case 1

                    strfilter = "Bi-Weekly"

                Case 2

                    strfilter = "Monthly"

                Case 3

                    strfilter = "Quarterly"

                Case 4

                    strfilter = "Semi-Annually"
                Case 5

                    strfilter = "Weekly"

            End Select

            e.Value = strfilter

        End If

    End Sub

    Private Sub ChecksDataGridView_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ChecksDataGridView.CellMouseUp

    End Sub

    Private Sub ChecksDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellValueChanged
    End Sub
End Class
