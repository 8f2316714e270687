' Saves the vendor shown on the form together with its insurance, attachment, user field and
' year-to-date rows, then reloads them and moves back to the saved vendor. Builds the vendor's
' check ledger by turning the chosen date range and group into a filter on the checks list, then
' totals the posted amounts in the grid. Separately recalculates calendar-year, fiscal-year and
' pending totals by reading the Checks table directly through DAO, and writes them into the
' current year-to-date row. Fiscal dates come from the current checkbook on frmMain. After a save,
' the vendor tables held by frmCheck and frmInvoices are refilled when those forms exist, and
' closing the form runs the same save.
Partial Public Class frmVendor
    Inherits System.Windows.Forms.Form

#Region "bridevik code"
    ''' <summary>
    ''' With a current vendor, stamps it with today's date and the user name, commits pending edits
    ''' and writes the child tables before the Vendor table. It then refills everything and moves
    ''' back to the saved vendor by its ID. With no current vendor, only bIsNew is cleared and the
    ''' buttons are refreshed.
    ''' </summary>
    Sub SaveVendor()
        If Not VendorBindingSource.Current Is Nothing Then
            ' List change events stay off while edits are committed and tables written, so bound
            ' controls do not react to half-saved states. The Finally turns them back on even when
            ' an Update throws; the exception then leaves SaveVendor before any refill runs.
            Me.VendorBindingSource.RaiseListChangedEvents = False


            ' The ID is kept before the refill because Fill replaces the rows and the binding
            ' position with them. When the ID is DBNull, the later search uses a new Guid instead.
            Dim gid As New Guid
            If Not IsDBNull(VendorBindingSource.Current("ID")) Then
                gid = VendorBindingSource.Current("ID")
            End If


            ' Converting the short date string back to a date keeps the day and drops the time of
            ' day.
            VendorBindingSource.Current("Date_Update") = CDate(Now.ToShortDateString)
            VendorBindingSource.Current("Updated_by") = gUser.Name
            ValidateActive(Me)
            ' Child sources are ended before the table writes so their pending edits are already
            ' in the dataset rows when Update sends them.
            InsuranceBindingSource.EndEdit()
            AttachmentsBindingSource.EndEdit()
            UserFieldsBindingSource.EndEdit()
            VendorYTDBindingSource.EndEdit()


            Try
                VendorBindingSource.EndEdit()
                AttachmentsTableAdapter.Update(Me._2008dataDataSet.Attachments)
                InsuranceTableAdapter.Update(Me._2008dataDataSet.Insurance)
                UserFieldsTableAdapter.Update(Me._2008dataDataSet.UserFields)
                VendorYTDTableAdapter.Update(Me._2008dataDataSet.VendorYTD)
                VendorTableAdapter.Update(Me._2008dataDataSet.Vendor)
            Finally
                Me.VendorBindingSource.RaiseListChangedEvents = True
            End Try

            ' The refill makes the form show what the database now holds, including values set on
            ' write.
            VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)

            'scroll back to selected and saved record
            Dim position As Integer

            ' Find returns -1 when no row has the kept ID; the position is then left where the
            ' refill put it.
            position = VendorBindingSource.Find("ID", gid)
            If position > -1 Then 'found it
                VendorBindingSource.Position = position
            End If
            UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
            InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
            UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
            VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)
            AttachmentsTableAdapter.Fill(Me._2008dataDataSet.Attachments)

            'As changes can affect check totals in main display -- update main display and frmcheck datasets!
            Try
                ' Testing the backing field rather than frmCheck keeps the default instance from
                ' being created just for this refresh; any error in the refresh is ignored.
                If Not My.Forms.m_frmCheck Is Nothing Then
                    frmCheck.VendorTableAdapter.Fill(frmCheck._2008dataDataSet.Vendor)
                    frmCheck.VendorYTDTableAdapter.Fill(frmCheck._2008dataDataSet.VendorYTD)
                End If
            Catch ex As Exception
            End Try

            Try
                If Not My.Forms.m_frmInvoices Is Nothing Then
                    frmInvoices.VendorTableAdapter.Fill(frmInvoices._2008dataDataSet.Vendor)
                    frmInvoices.VendorYTDTableAdapter.Fill(frmInvoices._2008dataDataSet.VendorYTD)
                End If
            Catch ex As Exception
            End Try
        End If
        bIsNew = False
        enablebuttons()
    End Sub

    ''' <summary>
    ''' True enables the editing fields with Save and Delete and disables Add; False does the
    ''' reverse, so Add is only usable when editing is off.
    ''' </summary>
    Sub EnableInsurance(ByVal Enable As Boolean)
        btnInsAdd.Enabled = Not Enable
        btnInsSave.Enabled = Enable
        btnInsDel.Enabled = Enable


        Insurance_CoTextBox.Enabled = Enable
        TextBox6.Enabled = Enable 'agent id
        Policy_NbrTextBox.Enabled = Enable
        Address1TextBox.Enabled = Enable
        UsrState4.combobox1.Enabled = Enable
        CityTextBox2.Enabled = Enable
        UsrZip4.enabled = Enable
        AgentTextBox.Enabled = Enable
        Policy_Expiration_DateDateTimePicker.Enabled = Enable
        AgentTextBox.Enabled = Enable
        Insured_ValueTextBox.Enabled = Enable
        EmailTextBox1.Enabled = Enable 'premium
        Annual_CostTextBox.Enabled = Enable
        Insurance_Co_PhoneTextBox.Enabled = Enable
        MaskedTextBox6.Enabled = Enable
        MaskedTextBox7.Enabled = Enable


    End Sub
    ''' <summary>
    ''' Returns early with no current vendor, or when the tool strip has fewer than seven items,
    ''' because items 4 to 6 are addressed by index below.
    ''' </summary>
    Sub DisplayLedger()
        Dim CYStartDate As Date, CYEndDate As Date, fystartdate As Date, fyenddate As Date, pystardate As Date, pyenddate As Date, pYFstartdate As Date, pYFendateDate As Date
        Dim GroupID As Guid
        Dim LabelString As String
        If VendorBindingSource.Current Is Nothing Then Return
        If ToolStrip1.Items.Count < 7 Then Return
        fystartdate = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        fyenddate = frmMain.CheckBookBindingSource.Current("Fiscal_End")
        ' The calendar-year bounds for the current year are built as date literal strings and
        ' converted implicitly to Date.
        CYStartDate = "#01/01/" & Year(Now).ToString & "#"
        CYEndDate = "#12/31/" & Year(Now).ToString & "#"
        pystardate = DateAdd(DateInterval.Year, -1, fystartdate)
        pyenddate = DateAdd(DateInterval.Year, -1, fyenddate)
        pYFstartdate = DateAdd(DateInterval.Year, -1, CYStartDate)
        pYFendateDate = DateAdd(DateInterval.Year, -1, CYEndDate)
        ' Items 4 to 6 are usable only while the range is Custom Dates.
        ToolStrip1.Items(4).Enabled = ToolStripComboBox1.Text = "Custom Dates"
        ToolStrip1.Items(5).Enabled = ToolStripComboBox1.Text = "Custom Dates"
        ToolStrip1.Items(6).Enabled = ToolStripComboBox1.Text = "Custom Dates"

        LabelString = ""
        ' A group name other than All is looked up by name in aryGenIDs, and its ID becomes a
        ' Group_ID prefix on the filter. Empty text, All or a name with no match leaves the prefix
        ' empty, so checks of every group are shown.
        If ToolStripComboBox2.Text > "" Then
            If ToolStripComboBox2.Text = "All" Then
                LabelString = ""
            Else
                GroupID = Guid.Empty
                For idx As Integer = 0 To UBound(aryGenIDs) - 1
                    If aryGenIDs(idx).Name = ToolStripComboBox2.Text Then
                        GroupID = aryGenIDs(idx).ID
                        Exit For
                    End If
                Next
                If GroupID <> Guid.Empty Then
                    LabelString = "Group_ID = '" & GroupID.ToString & "' and "
                End If
            End If
        End If


        date1.Visible = ToolStripComboBox1.Text = "Custom Dates"
        date2.Visible = date1.Visible
        LL1.Visible = date1.Visible
        LL2.Visible = date1.Visible

        ' Every case keeps the vendor, type <> 3 and poststatus = 1 clauses and differs only in
        ' the Post_Date test, with dates written as short date strings. Text matching no case
        ' leaves the previous filter in place.
        Select Case ToolStripComboBox1.Text
            Case "All"
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' and type <> 3 and poststatus =1"
            Case "Current Calendar Year"
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' AND  Post_Date >='" & CYStartDate.ToShortDateString + "' and post_date <= '" & CYEndDate.ToShortDateString & "' and type <> 3 and poststatus =1"
                ' The pickers are set to show the range the filter uses.
                date1.DateTimePicker.Value = CYStartDate
                date2.DateTimePicker.Value = CYEndDate
            Case "Current Fiscal Year"
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' AND Post_Date >='" & fystartdate.ToShortDateString + "' and post_date <= '" & fyenddate.ToShortDateString & "' and type <> 3 and poststatus =1"
                date1.DateTimePicker.Value = fystartdate
                date2.DateTimePicker.Value = fyenddate
            Case "Custom Dates"
                date1.DateTimePicker.Value = fystartdate
                date2.DateTimePicker.Value = fyenddate
                ' The range here comes from sdate and edate, which the two date change handlers
                ' set from the pickers' text.
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' AND Post_Date >='" & sdate.ToShortDateString + "' and post_date <= '" & edate.ToShortDateString & "' and type <> 3 and poststatus =1"
            Case "Last Calendar Year"
                ' Shifting the calendar bounds back one year gives the same dates that
                ' pYFstartdate and pYFendateDate hold for the pickers.
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' AND Post_Date >='" & CYStartDate.AddYears(-1).ToShortDateString & "' and post_date <= '" & CYEndDate.AddYears(-1).ToShortDateString & "' and type <> 3 and poststatus =1"
                date1.DateTimePicker.Value = pYFstartdate
                date2.DateTimePicker.Value = pYFendateDate
            Case "Last Fiscal Year"
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' AND Post_Date >='" & fystartdate.AddYears(-1).ToShortDateString & "' and post_date <= '" & fyenddate.AddYears(-1).ToShortDateString & "' and type <> 3 and poststatus =1"
                date1.DateTimePicker.Value = pystardate
                date2.DateTimePicker.Value = pyenddate
            Case "Pending/Unposted"
                ' Pending means no post date yet, while the poststatus = 1 clause still applies.
                ChecksBindingSource.Filter = LabelString & "VENDOR_ID = '" & VendorBindingSource.Current("id").ToString & "' and  Post_Date is null and type <> 3 and poststatus =1"
        End Select
        ' The total is recomputed after each filter change, so it always follows the rows now
        ' shown.
        UpdateTotalDisplayed()
    End Sub
    Private Sub Date2Value_Changed(ByVal sender As Object, ByVal e As System.EventArgs)

        If sender.text = "" Then Return
        ' The text is converted implicitly to Date, then the ledger is rebuilt with the new end
        ' date.
        edate = sender.text
        DisplayLedger() 'temp until datetimepicker goes back
    End Sub

    Private Sub Date1Value_Changed(ByVal sender As Object, ByVal e As System.EventArgs)

        If sender.text = "" Then Return

        sdate = sender.text
        DisplayLedger()
    End Sub
    ''' <summary>
    ''' Sums the Amount column of grid rows whose PostStatus is 1. For example, rows of 100 and 25.5
    ''' give 125.5, shown as currency with two decimals.
    ''' </summary>
    Sub UpdateTotalDisplayed()
        Dim total As Double = 0
        For i As Integer = 0 To ChecksDataGridView.Rows.Count - 1
            If ChecksDataGridView.Rows(i).Cells("PostStatus").Value = 1 Then
                total += ChecksDataGridView.Rows(i).Cells("DataGridViewTextBoxColumn17").Value ' Amount column
            End If
        Next
        TextBox1.Text = total.ToString("c2")
    End Sub

    ''' <summary>
    ''' Totals come straight from the Checks table rather than the filtered grid, so they ignore the
    ''' ledger's date and group choices.
    ''' </summary>
    Sub UpdateCYFYTotals()
        If VendorBindingSource.Current Is Nothing Or VendorYTDBindingSource.Current Is Nothing Then Return
        ' Under Mono the list still holds the previous vendor's row while the vendor picked is set up.
        If Not VendorYTDBindingSource.Current("Vendor_ID").Equals(VendorBindingSource.Current("ID")) Then Return

        Dim thisdb As DAO.DBEngine
        Dim db As DAO.Database
        Dim CYStartDate As Date, CYEndDate As Date, fystartdate As Date, fyenddate As Date
        Dim sVendorSql As String
        Dim VendorRS As DAO.Recordset
        Dim CYTotal As Double
        Dim FYTotal As Double
        Dim PFYTotal As Double
        thisdb = New DAO.DBEngine
        thisdb.SystemDB = "System.mdw"
        ' The database is opened with the System.mdw workgroup file and is closed in the Finally
        ' below even if the loop throws.
        db = thisdb.OpenDatabase(gBRIDEVIKDatabase)
        Try
        fystartdate = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        fyenddate = frmMain.CheckBookBindingSource.Current("Fiscal_End")
        CYStartDate = "#01/01/" & Year(Now).ToString & "#"
        CYEndDate = "#12/31/" & Year(Now).ToString & "#"

        ' Only checks of the current checkbook's group are read. Quotes in the IDs are doubled so
        ' they cannot end the SQL string early.
        sVendorSql = "Select * from Checks where VENDOR_ID = '" & Replace(VendorBindingSource.Current("id").ToString, "'", "''") & "' and Group_ID ='" & Replace(frmMain.CheckBookBindingSource.Current("ID").ToString, "'", "''") & "' and Type <> 3"
        VendorRS = db.OpenRecordset(sVendorSql)
        FYTotal = 0
        CYTotal = 0
        PFYTotal = 0
        While Not VendorRS.EOF
            If Not IsDBNull(VendorRS.Fields("Post_Date")) Then
                ' Posted checks (status 1) count by date; a check dated inside both the calendar
                ' and fiscal years adds to both totals, as happens when the fiscal year starts
                ' mid-year.
                If VendorRS.Fields("PostStatus").Value = 1 Then
                    If Not IsDBNull(VendorRS.Fields("Post_Date").Value) Then
                        If VendorRS.Fields("Post_Date").Value >= CYStartDate And VendorRS.Fields("Post_Date").Value <= CYEndDate Then
                            CYTotal = CYTotal + VendorRS.Fields("Check_Amt").Value
                        End If
                        If VendorRS.Fields("Post_Date").Value >= fystartdate And VendorRS.Fields("Post_Date").Value <= fyenddate Then
                            FYTotal = FYTotal + VendorRS.Fields("Check_Amt").Value
                        End If
                    End If
                Else
                    ' Status 0 adds to pending whatever its date; any other status counts nowhere.
                    If VendorRS.Fields("PostStatus").Value = 0 Then
                        PFYTotal += VendorRS.Fields("Check_Amt").Value
                    End If
                End If
            End If
            VendorRS.MoveNext()
        End While
        ' Calendar and fiscal totals are stored in the year-to-date row and shown, while pending
        ' is only shown, not stored.
        VendorYTDBindingSource.Current("Fiscal_YTD_Pmts") = FYTotal
        txtfytd.Text = FYTotal.ToString("c2")
        VendorYTDBindingSource.Current("Calendar_YTD_Pmts") = CYTotal
        Year_to_Date_PmtsTextBox.Text = CYTotal.ToString("c2")
        txtPending.Text = PFYTotal.ToString("c2")
        Finally
            If Not VendorRS Is Nothing Then VendorRS.Close()
            db.Close()
        End Try
        VendorRS = Nothing
        db = Nothing
        thisdb = Nothing
    End Sub


#End Region

    Private Sub VendorBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendorBindingNavigatorSaveItem.Click
        SaveVendor()
    End Sub

    Private Sub Vendor_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The detail panels stay disabled while there are no vendors to show.
        SplitContainer2.Enabled = VendorBindingSource.Count > 0
    End Sub

    Private Sub frmVendor_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        'Can't find SDI version of this!
    End Sub

    Private Sub frmVendor_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    ''' <summary>
    ''' MsgBox only reports the failure and the event is never cancelled. frmMain.EnableMenus runs
    ''' after the Try, so the main menus are re-enabled whether or not the save succeeded.
    ''' </summary>
    Private Sub frmVendor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing always tries to save; a failure is shown and the form still closes.
            ' The refresh of frmCheck and frmInvoices repeats the one done inside SaveVendor.
            SaveVendor()
            'As changes can affect check totals in main display -- update main display and frmcheck datasets!
            Try
                If Not My.Forms.m_frmCheck Is Nothing Then
                    frmCheck.VendorTableAdapter.Fill(frmCheck._2008dataDataSet.Vendor)
                    frmCheck.VendorYTDTableAdapter.Fill(frmCheck._2008dataDataSet.VendorYTD)
                End If
            Catch ex As Exception
            End Try

            Try
                If Not My.Forms.m_frmInvoices Is Nothing Then
                    frmInvoices.VendorTableAdapter.Fill(frmInvoices._2008dataDataSet.Vendor)
                    frmInvoices.VendorYTDTableAdapter.Fill(frmInvoices._2008dataDataSet.VendorYTD)
                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Vendor")
        End Try
        ' This runs outside the Try, so it is reached even when SaveVendor throws.
        frmMain.EnableMenus()
    End Sub

End Class
