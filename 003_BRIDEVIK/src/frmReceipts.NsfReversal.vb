' Reverses or marks as NSF the receipt currently selected in the form, and filters the receipts
' grid. ReverseNSFReceipt sets the original row's status and adds an offsetting row that copies
' its fields and negates its amounts. For an NSF it can add a tenant charge; for type 2 receipts
' it also copies the item lines. It then saves through the table adapters and can post the new row
' through DAO. btnOk and btnNo both run it with bNSF, and IsNew stays True for the duration.
' UpdateFilter rebuilds ReceiptsBindingSource.Filter from the toolbar receipt kind, the status
' combo and a date range ending at gPostingDate.
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    Dim ReceiptGUID As Guid = Guid.Empty
    Dim StartNewRunning As Boolean = False

    ''' <summary>
    ''' The NSF flag picks the status for the original row and the suffix for the new row. The
    ''' original's status is committed with EndEdit before AddNew, because AddNew moves Current to
    ''' the new row while cRecord keeps pointing at the original.
    ''' </summary>
    Public Sub ReverseNSFReceipt(ByVal NSF As Boolean)
        Dim cRecord As DataRowView = ReceiptsBindingSource.Current
        cRecord.BeginEdit()
        IsNew = True ' So Update button will function

        ' For example, NSF=True gives the original PostStatus 4 and a check number such as
        ' "1042-NSF"; NSF=False gives 3 and "1042-REV".
        Dim iType As Integer = 3 'Reversed is 3, NSF is 4
        Dim NRcptID As New Guid
        Dim StrRevNSF As String = "-REV"

        If NSF = True Then
            iType = 4
            StrRevNSF = "-NSF"
        End If

        cRecord.Item("PostStatus") = iType
        cRecord.EndEdit()
        ' AddNew returns the new row, and setting Position to its index makes every following
        ' ReceiptsBindingSource.Current write go to the reversal row.
        ReceiptsBindingSource.Position = ReceiptsBindingSource.IndexOf(ReceiptsBindingSource.AddNew())
        NRcptID = Guid.NewGuid
        ReceiptsBindingSource.Current.Item("ID") = NRcptID

        ReceiptsBindingSource.Current.Item("Group_ID") = cRecord.Item("Group_ID")
        ' Optional reference and name fields are copied only when present; the unguarded fields
        ' are copied as they stand, nulls included.
        If Not IsDBNull(cRecord.Item("Property_ID")) Then ReceiptsBindingSource.Current.Item("Property_ID") = cRecord.Item("Property_ID")
        If Not IsDBNull(cRecord.Item("Unit_ID")) Then ReceiptsBindingSource.Current.Item("Unit_ID") = cRecord.Item("Unit_ID")
        If Not IsDBNull(cRecord.Item("Tenant_ID")) Then ReceiptsBindingSource.Current.Item("Tenant_ID") = cRecord.Item("Tenant_ID")
        If Not IsDBNull(cRecord.Item("Unit_nbr")) Then ReceiptsBindingSource.Current.Item("Unit_nbr") = cRecord.Item("Unit_nbr")
        If Not IsDBNull(cRecord.Item("Tenant_name")) Then ReceiptsBindingSource.Current.Item("Tenant_name") = cRecord.Item("Tenant_name")
        If Not IsDBNull(cRecord.Item("Property_name")) Then ReceiptsBindingSource.Current.Item("Property_name") = cRecord.Item("Property_name")
        ReceiptsBindingSource.Current.Item("Description") = cRecord.Item("Description")
        ' UpdateFilter matches on these suffixes to tell reversal rows apart from ordinary posted
        ' receipts.
        ReceiptsBindingSource.Current.Item("Check_nbr") = cRecord.Item("Check_nbr") & StrRevNSF
        ReceiptsBindingSource.Current.Item("Type") = cRecord.Item("Type")
        ReceiptsBindingSource.Current.Item("PmtType") = cRecord.Item("PmtType")
        ReceiptsBindingSource.Current.Item("Entry_date") = cRecord.Item("Entry_date")
        ReceiptsBindingSource.Current.Item("Postdate") = DateTimePicker1.Value
        ' Amounts are negated so the new row cancels the original, e.g. a Check_AMt of 500 becomes
        ' -500. The optional amounts are guarded because negating DBNull would throw.
        ReceiptsBindingSource.Current.Item("Check_AMt") = -cRecord.Item("Check_AMt")
        ReceiptsBindingSource.Current.Item("Cash_account") = cRecord.Item("Cash_account")
        ReceiptsBindingSource.Current.Item("Acct_Last_Mo_Dep") = cRecord.Item("Acct_Last_Mo_Dep")
        If Not IsDBNull(cRecord.Item("Last_Mo_Deposit")) Then ReceiptsBindingSource.Current.Item("Last_Mo_Deposit") = -cRecord.Item("Last_Mo_Deposit")
        ReceiptsBindingSource.Current.Item("Acct_Cleaning_Dep") = cRecord.Item("Acct_Cleaning_Dep")
        If Not IsDBNull(cRecord.Item("Cleaning_Deposit")) Then ReceiptsBindingSource.Current.Item("Cleaning_Deposit") = -cRecord.Item("Cleaning_Deposit")
        ReceiptsBindingSource.Current.Item("Acct_Security_Dep") = cRecord.Item("Acct_Security_Dep")
        If Not IsDBNull(cRecord.Item("Security_Deposit")) Then ReceiptsBindingSource.Current.Item("Security_Deposit") = -cRecord.Item("Security_Deposit")
        If Not IsDBNull(cRecord.Item("Tax_Amt")) Then ReceiptsBindingSource.Current.Item("Tax_Amt") = -cRecord.Item("Tax_Amt")
        ReceiptsBindingSource.Current.Item("Dep_Cash_Account") = cRecord.Item("Dep_Cash_Account")
        ' The reversal row always starts unposted; it is posted only by the DAO step at the end
        ' when posting is requested.
        ReceiptsBindingSource.Current.Item("PostStatus") = 0
        If Not IsDBNull(cRecord.Item("Other_AMt")) Then ReceiptsBindingSource.Current.Item("Other_AMt") = -cRecord.Item("Other_AMt")
        If Not IsDBNull(cRecord.Item("Other_account")) Then ReceiptsBindingSource.Current.Item("Other_account") = cRecord.Item("Other_account")
        ' Holds the date without time for now; it is overwritten with the full timestamp just
        ' before saving.
        ReceiptsBindingSource.Current.Item("Date_Update") = CDate(Now.ToShortDateString)
        ReceiptsBindingSource.Current.Item("Updated_by") = gUser.Name
        ' A charge is created only for an NSF, when the text is numeric and greater than zero, and
        ' when the tenant filter finds exactly one row. The tenant filter is left in place
        ' afterwards.
        If NSF Then
            If IsNumeric(NSF_ChargeTextBox.Text) Then
                If CDec(NSF_ChargeTextBox.Text) > 0 Then
                    TenantBindingSource.Filter = "ID = '" & ReceiptsBindingSource.Current.Item("Tenant_ID").ToString & "'"
                    If TenantBindingSource.Count = 1 Then
                        ' The filtered row by index: Mono keeps the position the tenant had before the filter.
                        Call CreateCharge(TenantBindingSource(0), UsrAcct4.Account, CDec(NSF_ChargeTextBox.Text), "NSF Charge: Check #" & cRecord.Item("Check_nbr").ToString, ChargeType.OneTime, DateTimePicker1.Value, ckPosting2.Checked, 0, "")
                    End If
                End If
            End If
        End If
        ' Type 2 is the value UpdateFilter assigns to "Tenant Receipt" and "Member Receipt"; only
        ' these receipts carry item lines to copy.
        If cRecord.Item("Type") = 2 Then
            ReceiptsBindingSource.Current.Item("Cam_Items") = cRecord.Item("Cam_Items")

            ' A temporary binding source over the same dataset table selects the original
            ' receipt's items. Fill first reloads ReceiptItems from the database through
            ' DataConnection.
            Dim rceiptitemsbindingsource = New BindingSource
            Dim receiptitemstableadaptre As New _2008dataDataSetTableAdapters.ReceiptItemsTableAdapter

            rceiptitemsbindingsource.DataSource = _2008dataDataSet
            rceiptitemsbindingsource.DataMember = "ReceiptItems"
            rceiptitemsbindingsource.Filter = "Receipt_ID = '" & cRecord.Item("id").ToString & "'"
            receiptitemstableadaptre.Connection.ConnectionString = DataConnection
            receiptitemstableadaptre.Fill(_2008dataDataSet.ReceiptItems)
            ' Each item becomes a new row in the form's ReceiptItemsBindingSource, tied to the new
            ' receipt ID, with the same suffix and a negated amount.
            For Each crecords As DataRowView In rceiptitemsbindingsource
                ReceiptItemsBindingSource.Position = ReceiptItemsBindingSource.IndexOf(ReceiptItemsBindingSource.AddNew())
                ReceiptItemsBindingSource.Current.Item("Receipt_Id") = NRcptID
                ReceiptItemsBindingSource.Current.Item("CAM_Id") = crecords.Item("CAM_Id")
                ReceiptItemsBindingSource.Current.Item("Check_nbr") = crecords.Item("Check_nbr") & StrRevNSF
                ReceiptItemsBindingSource.Current.Item("Cam_Description") = crecords.Item("Cam_Description")
                ReceiptItemsBindingSource.Current.Item("CAM_Account") = crecords.Item("CAM_Account")
                ReceiptItemsBindingSource.Current.Item("CAM_Amount") = -crecords.Item("CAM_Amount")
                ReceiptItemsBindingSource.Current.Item("Type") = crecords.Item("Type")
                ReceiptItemsBindingSource.EndEdit()
            Next

            ' Item lines are saved before the receipt rows themselves are saved below.
            ReceiptItemsTableAdapter.Update(_2008dataDataSet.ReceiptItems)

            receiptitemstableadaptre.Dispose()
            rceiptitemsbindingsource.Dispose()
        Else

            ' For a non-type-2 receipt of the vendor kind, the property name comes from the combo
            ' and Tenant_ID is cleared to Guid.Empty.
            If ToolStripTextBox2.Text.Contains("Vendor") Then
                ReceiptsBindingSource.Current.Item("Property_Name") = cmbProperty.Text
                ReceiptsBindingSource.Current.Item("Tenant_ID") = Guid.Empty
            End If
        End If

        ReceiptsBindingSource.Current.Item("Date_Update") = Now()
        ReceiptsBindingSource.Current.Item("Updated_By") = gUser.Name
        ValidateActive(Me)
        ReceiptsBindingSource.EndEdit()

        ' This one Update saves both the original's changed PostStatus and the new reversal row.
        ReceiptsTableAdapter.Update(_2008dataDataSet.Receipts)
        'Update Posting Dates on recordset if Posting.
        If ckPosting2.Checked And gUser.Edit_Posting = True Then

            Dim db As DAO.Database
            db = guDBE.OpenDatabase(gBRIDEVIKDatabase)
            Dim rs As DAO.Recordset
            rs = db.OpenRecordset("Select * from Receipts where ID = {guid {" & NRcptID.ToString & "}}")
            Dim tmpDate As Date = DateTimePicker1.Value
            ' If the row is not found exactly once, or PostReceipts returns False, the same
            ' message appears. The reversal stays saved, unposted, with PostStatus 0.
            If rs.RecordCount = 1 Then
                If PostReceipts(rs, tmpDate) Then
                    rs.Edit()
                    ' On success the post date is stored without time and PostStatus becomes 1, so
                    ' the row moves to the posted views of UpdateFilter.
                    rs("Postdate").Value = CDate(tmpDate.ToShortDateString)
                    rs("PostStatus").Value = 1
                    rs.Update()
                Else
                    MsgBox("Error posting Transaction. Review and try again.", , "Reverse/NSF")
                End If
            Else
                MsgBox("Error posting Transaction. Review and try again.", , "Reverse/NSF")
            End If
            rs.Close()
            db.Close()
            rs = Nothing
            db = Nothing
        End If
        ' Reset only after the save and optional posting are finished.
        IsNew = False ' Update done, reset
    End Sub

    Public Sub NSFReceipt()

    End Sub

    Private Sub NSF_ChargeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The split container is hidden while the reversal runs and the format is refreshed. btnNo
    ''' runs the same reversal without hiding the container or calling UpdateFormat.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        SplitContainer2.Visible = False
        ReverseNSFReceipt(bNSF)
        UpdateFormat()
        SplitContainer2.Visible = True
        pnlNSF.Visible = False
    End Sub

    ''' <summary>
    ''' Closes the NSF panel without reversing anything.
    ''' </summary>
    Private Sub btnCancel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel2.Click
        SplitContainer2.Enabled = True
        pnlNSF.Visible = False
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        ReverseNSFReceipt(bNSF)
        SplitContainer2.Enabled = True
        pnlNSF.Visible = False

    End Sub

    ''' <summary>
    ''' Ok is enabled only for a numeric, non-zero charge. Conversion errors are swallowed, which
    ''' leaves Ok disabled. A negative charge enables Ok, but ReverseNSFReceipt creates a charge
    ''' only when the amount is greater than zero.
    ''' </summary>
    Private Sub NSF_ChargeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NSF_ChargeTextBox.TextChanged
        Try

            btnOk.Enabled = False
            If IsNumeric(NSF_ChargeTextBox.Text) Then
                If CDec(NSF_ChargeTextBox.Text) <> 0 Then
                    btnOk.Enabled = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reformats a numeric entry as currency with two decimals, following the current culture, e.g.
    ''' "25" shows as "$25.00" under a US culture.
    ''' </summary>
    Private Sub NSF_ChargeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NSF_ChargeTextBox.Validating
        If IsNumeric(NSF_ChargeTextBox.Text) Then
            NSF_ChargeTextBox.Text = (CDec(NSF_ChargeTextBox.Text)).ToString("c2")
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub
    Dim FirstPrepaid As Integer = 0
    Dim bSelecting As Boolean = False
    Dim bSpread As Boolean = True

    Dim unposted As Decimal = 0
    Private Sub SplitContainer3_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer3.Paint

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The designer controls must exist before any handler in this class touches them.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub


    Private Sub ToolStripTextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.Click

    End Sub
    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub
    ''' <summary>
    ''' Reapplies the filter whenever the date-range choice changes.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        UpdateFilter()
    End Sub
    ''' <summary>
    ''' Builds the filter from three parts: the current checkbook's Group_ID, the receipt Type
    ''' mapped from the toolbar text, and a status clause. For example, "Tenant Receipt", "Posted"
    ''' and "All" give Group_ID = '…' and Type = 2 and PostStatus = 1 and the not-like suffix test.
    ''' </summary>
    Public Sub UpdateFilter()


        ' Layout is suspended so the grids do not redraw repeatedly while the filter is applied;
        ' it is resumed in reverse order.
        Me.Cursor = Cursors.WaitCursor
        Me.SuspendLayout()
        ReceiptsDataGridView.SuspendLayout()
        TChargeDataGridView.SuspendLayout()
        Dim str As String = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
        Dim bDateField As String = "Entry_Date"
        Dim iType As Integer
        Dim sClause As String
        ' For unmatched text, iType keeps its default of 0, the same value as "Miscellaneous
        ' Receipt".
        Select Case ToolStripTextBox2.Text
            Case = "Miscellaneous Receipt"
                iType = 0
            Case = "Short Term Tenant Receipt"
                iType = 1
            Case = "Tenant Receipt", "Member Receipt"
                iType = 2
            Case = "Vendor Credit/Refund"
                iType = 3
        End Select

        ' For an unmatched status, sClause stays Nothing, which concatenates as empty, so no
        ' status condition is added. Unposted rows are dated by Entry_Date and the other views by
        ' PostDate.
        Select Case cmbStatus.Text

            Case = "Posted"
                ' Posted excludes the suffixed reversal rows. NSF/Reversed shows both the
                ' originals, which have status 3 or 4, and the suffixed rows.
                sClause = " and PostStatus = 1 and (Check_nbr not like '*-NSF' and Check_nbr not like '*-REV')"
                bDateField = "PostDate"
            Case = "Unposted"
                sClause = " and PostStatus =0"
            Case = "NSF/Reversed"
                sClause = " and (PostStatus > 2 or (Check_nbr like '*-NSF' or Check_nbr like '*-REV'))"
                bDateField = "PostDate"

        End Select
        Select Case ToolStripComboBox1.Text
            Case "All"
            Case "Current Year"
                ' Dates use MM/dd/yyyy with the invariant culture, which is how the #…# literals
                ' of DataView filters are read. The range runs inclusively from the start of the
                ' period to gPostingDate.
                str &= " and " & bDateField & " >= #1/1/" & Year(gPostingDate).ToString & "# and " & bDateField & " < = #" & gPostingDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Case "Current Month"
                str &= " and " & bDateField & " >= #" & StartOfMonth(gPostingDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " & bDateField & " < = #" & gPostingDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Case "Current Quarter"
                str &= " and " & bDateField & " >= #" & StartOfQuarter(gPostingDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " & bDateField & " < = #" & gPostingDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        End Select
        ReceiptsBindingSource.Filter = str & " and Type = " & iType & sClause
        TChargeDataGridView.ResumeLayout()
        ReceiptsDataGridView.ResumeLayout()
        Me.ResumeLayout()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub UsrAcct5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct5.Load

    End Sub

    Private Sub UsrAcct5_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct5.ValueChanged

    End Sub

    Private Sub UsrAcct1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct1.Load

    End Sub

End Class
