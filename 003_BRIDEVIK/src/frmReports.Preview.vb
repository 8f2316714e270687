' Builds one Crystal report chosen by ReportName and then previews, prints or exports it from the
' reports form. A large Select Case turns the report name and the option controls into several
' settings: a .rpt path under the Reports folder, a data source, an optional table with sort field
' names, a sort field index and a list of numbered parameter values. The data source is the main
' database, the tickler path or a working database returned by a Build helper. One of two load
' paths then runs. Reports on built data get only parameters and a connection, while reports on
' live tables also get a record selection formula from gSQL or SetFilter, a swapped sort field and
' a sort direction. The form-level reportDocument1 is closed if present and replaced on each call,
' then handed to the printer, a PDF file, the embedded viewer or frmReportView, before the busy
' cursor, progress bar and Button2 are restored.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports BRIDEVIK.modGeneral

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Target of "Printer" prints and "PDF" exports. Any other value, including the default empty
    ''' string, shows the report in a viewer. The Deposit Slips counter refresh and the final
    ''' restoring of the cursor, progress bar and Button2 run whichever target is chosen, and also
    ''' when no report was loaded.
    ''' </summary>
    Public Sub PreviewReport(Optional ByVal Target As String = "")
        ' Report preview 
        'The target variable determines whether a report is printed, exported or previewed.
        Dim lParams() As Par
        Dim lblnBuild As Boolean = False
        Dim lstrSelection, lstrFrom, lstrTo As String
        Dim lstrTable As String
        Dim llngRecords As Int32
        ' lstrDBase starts as the main database and is replaced by the return value of a Build
        ' helper for reports on generated data. lintPageBreak is not a flag: it is the index into
        ' the report's SortFields that gets the user's sort field and sort direction, 1 unless a
        ' case changes it.
        Dim lstrDBase As String = gBRIDEVIKDatabase, lintPageBreak As Int32 = 1
        ' The four field names are columns of lstrTable. cmbSortField index 1 picks lstrField1,
        ' index 0 picks lstrField2, and indexes 2 and 3 pick lstrField3 and lstrField4. They stay
        ' Nothing unless a case sets them, and the sort field step is skipped when both of the
        ' first two are Nothing.
        Dim lstrField1 As String
        Dim lstrField2 As String
        Dim lstrField3 As String
        Dim lstrField4 As String
        ' Chooses the load path. True means the data was prepared ahead, so only parameters and a
        ' connection are applied. False means the report reads live tables and gets a selection
        ' formula, sort field and sort direction as well.
        Dim lblnConsolidate As Boolean = False
        Dim lPath As String
        Dim lintWeek As Int32 = -1
        Dim lstrLandscape, lstrFooting, lstrHeading As String
        Dim lstrCriteria As String
        Dim FD1 As DatabaseFieldDefinition
        ' The busy state set here (wait cursor, visible progress bar, Button2 disabled) is undone
        ' only by the last three lines of the method, so every path through the Select must reach
        ' them.
        Me.Cursor = Cursors.WaitCursor
        lstrFooting = ""
        lstrHeading = ""

        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Value = 0
        Me.Button2.Enabled = False

        ' Heading and footing come from the current property record. They feed parameters only in
        ' List Journals, Chart of Accounts and Consolidated Account Journal, and stay empty
        ' strings otherwise.
        If Not IsDBNull(frmMain.PropertyBindingSource.Current("rEPORT_Heading").ToString) Then
            lstrHeading = frmMain.PropertyBindingSource.Current("rEPORT_Heading").ToString
        End If

        If Not IsDBNull(frmMain.PropertyBindingSource.Current("Report_Footing").ToString) Then
            lstrFooting = frmMain.PropertyBindingSource.Current("Report_Footing").ToString
        End If

        Dim lAppName As String

        ' Closing the previous document before creating the next one frees the report that the
        ' viewer or the last print was holding. On the first call there is nothing to close.
        If Not reportDocument1 Is Nothing Then
            reportDocument1.Close()
        End If

        reportDocument1 = New ReportDocument

        ' IO.Path.Combine with "Reports\" leaves a trailing separator. The cases can therefore
        ' append a subfolder name by plain concatenation, so lAppName & "Receivables" becomes the
        ' Receivables folder inside Reports before the file name is combined onto it.
        lAppName = GetParentPath(My.Application.Info.DirectoryPath)
        lAppName = IO.Path.Combine(lAppName, "Reports\")

        ' set up the select statement
        Select Case ReportName.Trim
            ' "Account Breakdown" reads the live Receipts table with no sort fields. Any other
            ' option builds a breakdown database and sorts by Unit_Nbr or Tenant_Name.
            Case "Receipts Breakdown"
                If cmbOpt1.Text = "Account Breakdown" Then
                    lstrTable = "Receipts"
                    lstrDBase = gBRIDEVIKDatabase
                    lPath = IO.Path.Combine(lAppName & "Receivables", "ReceiptsBreakdownAccount.rpt")
                    lstrField1 = Nothing
                    lstrField2 = Nothing
                Else
                    lblnConsolidate = True
                    lstrDBase = BuildBreakdown(lAppName)
                    lPath = IO.Path.Combine(lAppName & "Receivables", "ReceiptsBreakdown.rpt")
                    lstrField2 = "Tenant_Name"
                    lstrField1 = "Unit_Nbr"

                End If
                ' Page break index 0 makes the first sort field the one the sort choice replaces.
                ' The three parameters hold start date, end date and report title, in parameter
                ' order 0, 1 and 2.
                lintPageBreak = 0
                ReDim lParams(2)
                lParams(1).ParamNum = 0
                lParams(1).ParamVal = dtStart.Value
                lParams(2).ParamNum = 1
                lParams(2).ParamVal = dtEnd.Value
                lParams(0).ParamNum = 2
                lParams(0).ParamVal = ReportName.Trim

            Case "Custom Reports"
                ' An empty custom report selection leaves before the report is built, with Preview
                ' given back at the end.
                If TextBox4.Text = "" Then
                    Exit Select
                End If
                ' Any exception while reading the custom report file is swallowed. lPath then
                ' stays Nothing and nothing is loaded or shown.
                Try
                    If File.Exists(TextBox4.Text) Then
                        Dim ifs As FileStream
                        Dim ifsr As StreamReader
                        ifs = File.OpenRead(TextBox4.Text)
                        ifsr = New StreamReader(ifs)
                        ' The custom report file is read as four lines in a fixed order: current,
                        ' select, all, then the .rpt file name. Only the fourth line is used in
                        ' this method.
                        rep.pCurrent = ifsr.ReadLine
                        rep.pSelect = ifsr.ReadLine
                        rep.pAll = ifsr.ReadLine
                        rep.pReport = ifsr.ReadLine

                        ifsr.Close()
                        ifsr = Nothing
                        ifs.Close()
                        ifs = Nothing
                    Else
                        MsgBox("Custom Report ' " & TextBox4.Text & "' does not exist or is incomplete.", Title:="Custom Reports")
                        Exit Select
                    End If
                    ' The .rpt named in the file is looked up in the same folder as the file
                    ' itself, through GetParentPath. The report then runs on the main database
                    ' through the live table path, with gSQL or SetFilter as its selection.
                    lPath = GetParentPath(TextBox4.Text) & rep.pReport
                Catch ex As Exception

                End Try
            ' The two dates become parameters 0 and 1 for both options. The recap reads live Trans
            ' data, while the fees report runs on a built summary.
            Case "Management Fees"
                ReDim lParams(1)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtStart.Value
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtEnd.Value
                If cmbOpt1.Text = "Management Account Recap" Then
                    lstrTable = "Trans"
                    lstrDBase = gBRIDEVIKDatabase
                    lPath = IO.Path.Combine(lAppName & "Property", "ManagementAccount.rpt")
                Else
                    lblnConsolidate = True
                    lstrDBase = BuildFeeSummary(lAppName)
                    lPath = IO.Path.Combine(lAppName & "Property", "ManagementFees.rpt")
                End If
            ' lstrTo, lstrFrom and lstrSelection go to BuildAdhoc and are then passed as
            ' parameters 0, 1 and 3. The template's file name from TextBox3 is passed as parameter
            ' 2.
            Case "Ad Hoc"
                lblnConsolidate = True
                lstrDBase = BuildAdhoc(TextBox4.Text, lstrTo, lstrFrom, lstrSelection)
                ' The Landscape flag on guAryReport chooses between the landscape and portrait
                ' template.
                If guAryReport.Landscape = CBool("True") Then
                    lPath = IO.Path.Combine(lAppName & "User", "LandscapeTemplate.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "User", "Template.rpt")
                End If
                ReDim lParams(3)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = lstrTo
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = lstrFrom
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = IO.Path.GetFileName(TextBox3.Text)
                lParams(3).ParamNum = 3
                lParams(3).ParamVal = lstrSelection

            ' Summary and detail read the same BuildCamSummary database and differ only in layout.
            Case "Unit/Tenant CAM Summary"
                lPath = IO.Path.Combine(lAppName & "Tenants", "CAMSummary.rpt")
                lstrDBase = BuildCamSummary(lAppName)
                lblnConsolidate = True
            Case "Unit/Tenant CAM Detail"
                lPath = IO.Path.Combine(lAppName & "Tenants", "CAMDetail.rpt")
                lstrDBase = BuildCamSummary(lAppName)
                lblnConsolidate = True

            Case "Tenant Ledger", "Member Ledger"
                ' "Date Ascending" picks TenantLedger.rpt, and every other choice picks the
                ' descending layout TenantLedgerD.rpt. Both use the main database, with index 0 as
                ' the sort field to swap.
                If cmbOpt1.Text = "Date Ascending" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "TenantLedger.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "TenantLedgerD.rpt")
                End If
                lstrDBase = gBRIDEVIKDatabase
                lintPageBreak = 0
                ' gSQL is global, so the start-date condition stays in it after this report. A
                ' repeated preview cuts the earlier condition off and adds the start date shown
                ' now. The date is written in the short date format of the current culture inside
                ' # delimiters.
                If gSQL > "" Then
                    gSQL = Split(gSQL, " and {Tcharge.Chg_date}")(0) & " and {Tcharge.Chg_date} >= #" & dtStart.Value.ToShortDateString & "#"
                End If
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtStart.Value
            Case "Details"
                lPath = IO.Path.Combine(lAppName & "Tenants", "TenantDetails.rpt")
                lstrDBase = gBRIDEVIKDatabase
                lintPageBreak = 0
            ' The tenant ledgers are brought up to date before the report reads them. A property
            ' selector showing "Global" updates all ledgers, and otherwise only those of guGroupID
            ' are updated.
            Case "Delinquent Tenants", "Delinquent Members"

                If cmbOpt1.Text = "Standard" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "Delinquencies.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "DelinquenciesSimplified.rpt")
                End If
                If UsrPropSelect1.ComboBox1.Text.Contains("Global") Then
                    UpdateGlobalTenantLedgers()
                Else
                    UpdateAllTenantLedgers(guGroupID)
                End If
                lstrDBase = gBRIDEVIKDatabase
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = gPostingDate
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = NumericUpDown1.Value
                lParams(2).ParamNum = 2
                ' Parameter 2 is the inverse of the Consolidate box: checked passes False.
                lParams(2).ParamVal = Not ckConsolidate.Checked
            ' "With Stub" picks Coupon.rpt and any other option picks Coupon2.rpt. Both run on the
            ' coupon database that BuildCoupons creates.
            Case "Coupon Books"
                If cmbOpt2.Text = "With Stub" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "Coupon.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "Coupon2.rpt")
                End If
                lstrDBase = BuildCoupons(lAppName)
                lblnConsolidate = True
            Case "Alerts"
                lstrDBase = gBRIDEVIKDatabase
                lPath = IO.Path.Combine(lAppName & "Tenants", "Alerts.rpt")
            Case "Comments"
                lstrDBase = gBRIDEVIKDatabase
                ' The tree node's parent text decides the scope. Under "Tenants" the tenant
                ' comments report is used, and otherwise cmbOpt1 chooses between property and unit
                ' comments. The code reads SelectedNode.Parent directly, so it assumes a child
                ' node is selected.
                If TreeView1.SelectedNode.Parent.Text = "Tenants" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "CommentTenant.rpt")
                Else
                    If cmbOpt1.Text = "Property" Then
                        lPath = IO.Path.Combine(lAppName & "Property", "CommentProperty.rpt")
                    Else
                        lPath = IO.Path.Combine(lAppName & "Property", "CommentUnits.rpt")
                    End If
                End If
            ' Billing gets its own layout, while Rent Detail and Assessment Detail share
            ' Detail.rpt. All three run on the BuildBilling database.
            Case "Billing", "Rent Detail", "Assessment Detail"
                If ReportName.Contains("Billing") Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "Billing.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "Detail.rpt")
                End If
                lstrDBase = BuildBilling(lAppName)
                lblnConsolidate = True
            ' The Billing register and summary use the same built data. Parameter 0 carries the
            ' page break box, which the step after loading sets again when that box is enabled.
            Case "Billing Register", "Billing Summary"

                If ReportName = "Billing Summary" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "BillingSummary.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "BillingRegister.rpt")
                End If
                lstrDBase = BuildBilling(lAppName)
                lblnConsolidate = True
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ckPageBreak.Checked
            ' The page break box picks the layout: checked uses the per-tenant layout, and
            ' unchecked uses the Cons layout. The box's value is also passed as parameter 0.
            Case "Aged Accounts Receivable"
                If ckPageBreak.Checked Then
                    lPath = IO.Path.Combine(lAppName & "Receivables", "AgedAccountsReceivables.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Receivables", "AgedAccountsReceivablesCons.rpt")
                End If
                lstrDBase = BuildAged(lAppName)
                lblnConsolidate = True
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ckPageBreak.Checked
            Case "Master Leases"
                If cmbOpt1.Text = "Summary" Then
                    lPath = IO.Path.Combine(lAppName & "Property", "MasterLeases.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "MasterLeasesDetail.rpt")
                End If
                lstrDBase = gBRIDEVIKDatabase
            Case "Vacancy Loss"
                lPath = IO.Path.Combine(lAppName & "Property", "VacancyLoss.rpt")
                lstrDBase = gBRIDEVIKDatabase
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtEnd.Value
            Case "Insurance"
                If TreeView1.SelectedNode.Name.Contains("Tenant") Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "Insurance.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "Insurance.rpt")
                End If
                lstrDBase = gBRIDEVIKDatabase
            Case "Future Vacancies"
                lPath = IO.Path.Combine(lAppName & "Property", "FutureVacancies.rpt")
                lstrDBase = gBRIDEVIKDatabase
                ReDim lParams(1)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtStart.Value
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtEnd.Value
            Case "Vacant Units"
                If cmbOpt1.Text = "Vacancy Listing" Then
                    lPath = IO.Path.Combine(lAppName & "Property", "VacantUnits.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "VacancyRecap.rpt")
                End If
                lstrDBase = gBRIDEVIKDatabase
            ' BuildPotential fills the working database at GetTempPath, and the report connects to
            ' that path.
            Case "Potential Income Profit and Loss"
                lPath = IO.Path.Combine(lAppName & "Financial", "PotentialPandL.rpt")
                lstrDBase = GetTempPath(lAppName)
                lblnConsolidate = True
                BuildPotential(lAppName)
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                ' cmbOpt1 index 0, 1 or 2 sets parameter 0 True, and index 0 or 4 sets parameter 1
                ' True. So index 0 gives True/True, index 4 gives False/True and index 3 gives
                ' False/False. VB Or evaluates every comparison here.
                lParams(0).ParamVal = cmbOpt1.SelectedIndex = 0 Or cmbOpt1.SelectedIndex = 1 Or cmbOpt1.SelectedIndex = 2
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = cmbOpt1.SelectedIndex = 0 Or cmbOpt1.SelectedIndex = 4
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = "Totals through " & dtEnd.Value.ToShortDateString
            Case "Twelve Month Profit and Loss"
                lPath = IO.Path.Combine(lAppName & "Financial", "TwelveMonthPandL.rpt")
                lstrDBase = Build12MonPandL(lAppName)
                lblnConsolidate = True
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                ' The start month parameter is the month part of the checkbook's Fiscal_Begin date
                ' when the option mentions "Fiscal", otherwise 1 for a calendar year. A fiscal
                ' year beginning in the fourth month passes 4.
                If cmbopt3.Text.Contains("Fiscal") Then
                    lParams(0).ParamVal = Month(CDate(frmMain.CheckBookBindingSource.Current("Fiscal_Begin")))
                Else
                    lParams(0).ParamVal = 1
                End If
            Case "Ledger Budget Figures"
                Dim lintStartMonth As Int32
                lPath = IO.Path.Combine(lAppName & "Financial", "TwelveMonthBudgeting.rpt")
                lstrDBase = Build12MonBudgeting(lAppName)
                If cmbopt3.Text.Contains("Fiscal") Then
                    ' The month is read straight from Fiscal_Yr_Start_Mo here, not derived from
                    ' Fiscal_Begin as in the twelve month profit and loss.
                    lintStartMonth = frmMain.CheckBookBindingSource.Current("Fiscal_Yr_Start_Mo")
                ElseIf cmbopt3.Text.Contains("Calendar") Then
                    lintStartMonth = 1
                End If
                lblnConsolidate = True
                ReDim lParams(1)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = lintStartMonth
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = cmbopt3.Text
            Case "Budgeting"
                If cmbOpt1.Text = "Twelve Month Budget Detail" Then
                ElseIf cmbOpt1.Text = "Current and Year-to-Date" Then
                    lPath = IO.Path.Combine(lAppName & "Financial", "CYTDBudgeting.rpt")
                    lstrDBase = BuildBudgeting(lAppName)
                    ReDim lParams(1)
                    lParams(0).ParamNum = 0
                    lParams(0).ParamVal = cmbOpt2.SelectedIndex = 0
                    lParams(1).ParamNum = 1
                    ' Parameter 0 is True only for the first cmbOpt2 entry, and parameter 1 is the
                    ' title line built from the option text and the end date.
                    lParams(1).ParamVal = cmbOpt1.Text & "Totals through " & dtEnd.Value.ToShortDateString
                ElseIf cmbOpt1.Text = "Comparative Operating Statement (Actuals)" Then
                    lPath = IO.Path.Combine(lAppName & "Accounting", "ComparativeOperatingStatement.rpt")
                    lblnConsolidate = True
                    lstrDBase = BuildCompOperating(lAppName)
                    ReDim lParams(2)
                    lParams(0).ParamNum = 0
                    lParams(0).ParamVal = cmbOpt1.SelectedIndex = 0 Or cmbOpt1.SelectedIndex = 1 Or cmbOpt1.SelectedIndex = 2
                    lParams(1).ParamNum = 1
                    lParams(1).ParamVal = cmbOpt1.SelectedIndex = 0 Or cmbOpt1.SelectedIndex = 4
                    lParams(2).ParamNum = 2
                    lParams(2).ParamVal = "Totals through " & dtEnd.Value.ToShortDateString
                Else
                    lPath = IO.Path.Combine(lAppName & "Financial", "Budgeting.rpt")
                    lstrDBase = BuildBudgeting(lAppName)
                    ReDim lParams(3)
                    lParams(0).ParamNum = 0
                    lParams(0).ParamVal = cmbOpt2.SelectedIndex = 0
                    lParams(1).ParamNum = 1
                    lParams(1).ParamVal = cmbOpt1.Text & " through " & dtEnd.Value.ToShortDateString
                    ' For the budget comparison, parameters 2 and 3 label the two columns with the
                    ' current and prior fiscal years. For other options they are the fixed
                    ' captions "Actuals" and "Budget".
                    If cmbOpt1.Text = "Comparative Operating Statement (Budget)" Then
                        Dim lintYearStart, lintYEarEnd As Int32
                        lintYearStart = Year(CDate(frmMain.CheckBookBindingSource.Current("Fiscal_Begin")))
                        lintYEarEnd = Year(CDate(frmMain.CheckBookBindingSource.Current("Fiscal_end")))
                        ' With Fiscal_Begin and Fiscal_end in the same year Y, the labels are
                        ' "Year Y" and "Year Y-1". A fiscal year running from Y into Y+1 gives
                        ' "Year Y-Y+1" and "Year Y-1-Y".
                        If lintYearStart = lintYEarEnd Then
                            lstrTo = "Year " & lintYearStart.ToString
                            lstrFrom = "Year " & (lintYearStart - 1).ToString
                        Else
                            lstrTo = "Year " & lintYearStart.ToString & "-" & lintYEarEnd.ToString
                            lstrFrom = "Year " & (lintYearStart - 1).ToString & "-" & (lintYEarEnd - 1).ToString
                        End If
                        lParams(2).ParamNum = 2
                        lParams(2).ParamVal = lstrTo
                        lParams(3).ParamNum = 3
                        lParams(3).ParamVal = lstrFrom
                    Else
                        lParams(2).ParamNum = 2
                        lParams(2).ParamVal = "Actuals"
                        lParams(3).ParamNum = 3
                        lParams(3).ParamVal = "Budget"
                    End If
                End If
                ' Set after the If chain, so every Budgeting option takes the built data path.
                lblnConsolidate = True
            Case "Balance Sheet"
                lPath = IO.Path.Combine(lAppName & "Financial", "BalanceSheet.rpt")
                lstrDBase = BuildBalance(lAppName)
                lblnConsolidate = True
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = cmbOpt1.Text & " Totals through " & dtEnd.Value.ToShortDateString
            ' Parameter 1 is the period caption and parameter 0 names the account and checkbook,
            ' so element order and ParamNum differ here. Parameter 2 is the starting cash.
            Case "Bank Reconciliation Summary"
                lPath = IO.Path.Combine(lAppName & "Accounting", "BankReconciliation.rpt")
                lstrDBase = BuildBankRec(lAppName)
                lblnConsolidate = True
                ReDim lParams(2)
                lParams(0).ParamNum = 1
                lParams(0).ParamVal = "Receipts and Disbursements to " & dtEnd.Value.ToShortDateString
                lParams(1).ParamNum = 0
                lParams(1).ParamVal = "For Account " & UsrAcct1.Account.ToString & " of Checkbook '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name") & "'"
                lParams(2).ParamNum = 2
                ' When iOpt is 1, the starting cash is the figure typed on the reconciliation
                ' form, converted with CDec. Otherwise it is computed by GetBalance for the
                ' account, the date range and guGroupID.
                If iOpt = 1 Then
                    lParams(2).ParamVal = CDec(frmReconciliation.StartingCash.Text)
                Else
                    lParams(2).ParamVal = GetBalance(dtStart.Value, dtEnd.Value, True, UsrAcct1.Account, guGroupID, Nothing, False)
                End If
            Case "General Ledger", "Consolidated Cash Journal"
                lPath = IO.Path.Combine(lAppName & "Accounting", "GeneralLedger.rpt")
                ' The cash journal copies the first account selector into the second, so both ends
                ' of the account choice are the same account before BuildGL runs. Only a
                ' consolidated General Ledger switches to ConsGeneralLedger.rpt.
                If ReportName.Contains("Cash Journal") Then
                    UsrAcct2.Account = UsrAcct1.Account
                ElseIf ReportName = "General Ledger" And ckConsolidate.Checked Then
                    lPath = IO.Path.Combine(lAppName & "Accounting", "ConsGeneralLedger.rpt")
                End If
                lstrDBase = BuildGL(lAppName)
                lblnConsolidate = True
                ReDim lParams(1)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = cmbOpt1.Text & " Totals through " & dtEnd.Value.ToShortDateString
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = ReportName

            ' No data source is set for the work order reports, so they use the default main
            ' database through the live table path. The form has no parameters.
            Case "Work Order Form"
                lPath = IO.Path.Combine(lAppName & "Work Orders", "WorkOrder.rpt")
            Case "Work Order Status"
                lPath = IO.Path.Combine(lAppName & "Work Orders", "WorkOrderStatus.rpt")
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ckPageBreak.Checked
            Case "Work Order Summary"
                lPath = IO.Path.Combine(lAppName & "Work Orders", "WorkOrderSummary.rpt")
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = cmbOpt1.Text & " Work Orders from " & NumericUpDown1.Value.ToString & " to " & NumericUpDown2.Value.ToString
            Case "Ticklers"
                lPath = IO.Path.Combine(lAppName & "Ticklers", "Ticklers.rpt")
                ' Ticklers read their own store at gTicklerPath instead of the main database.
                lstrDBase = gTicklerPath
            ' ReportName "Receipt" does not contain "Receipts". So unlike the other receipt
            ' reports, its first subreport also gets the record selection formula.
            Case "Receipt"
                lstrTable = "Receipts"
                lPath = IO.Path.Combine(lAppName & "Receivables", "TenantReceipt.rpt")
                lstrField1 = "Tenant_Name"
                lstrField2 = "Unit_Nbr"
                ReDim lParams(2)
                lParams(1).ParamNum = 0
                lParams(1).ParamVal = dtStart.Value
                lParams(2).ParamNum = 1
                lParams(2).ParamVal = dtEnd.Value
                lParams(0).ParamNum = 2
                lParams(0).ParamVal = ReportName.Trim
            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts"
                lstrTable = "Receipts"
                ' The cmbOpt1 index picks the layout: 0 is detail, 1 is the list and 2 is the date
                ' summary. For index 2 no sort field names are set, so the sort field step is
                ' skipped.
                Select Case cmbOpt1.SelectedIndex
                    Case 0
                        lPath = IO.Path.Combine(lAppName & "Receivables", "ReceiptsDetail.rpt")
                        lintPageBreak = 0
                        lstrField2 = "Tenant_Name"
                        lstrField1 = "Unit_Nbr"
                    Case 1
                        lPath = IO.Path.Combine(lAppName & "Receivables", "Receipts.rpt")
                        ' With "Unit" both field names are Unit_Nbr, and otherwise both are
                        ' Tenant_Name. Either cmbSortField index 0 or 1 therefore yields the same
                        ' column, placed at sort index 1.
                        If cmbSortField.Text = "Unit" Then
                            lstrField2 = "Unit_Nbr"
                            lstrField1 = "Unit_Nbr"
                        Else
                            lstrField1 = "Tenant_Name"
                            lstrField2 = "Tenant_Name"
                        End If
                        lintPageBreak = 1
                    Case 2
                        lPath = IO.Path.Combine(lAppName & "Receivables", "ReceiptsDateSummary.rpt")
                        lintPageBreak = 0

                End Select
                ReDim lParams(2)
                lParams(1).ParamNum = 0
                lParams(1).ParamVal = dtStart.Value
                lParams(2).ParamNum = 1
                lParams(2).ParamVal = dtEnd.Value
                lParams(0).ParamNum = 2
                lParams(0).ParamVal = ReportName.Trim
            Case "Charges by Account"
                lPath = IO.Path.Combine(lAppName & "Receivables", "ChargesbyAccount.rpt")
                lstrField1 = "Tenant_Name"
                lstrField2 = "Unit_Nbr"
                lstrTable = "Tcharge"
                lintPageBreak = 0
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ReportName.Trim
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtStart.Value
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = dtEnd.Value
            Case "All Charges", "One Time Charges", "Charges to be Posted"
                lPath = IO.Path.Combine(lAppName & "Receivables", "ListofCharges.rpt")
                lstrField1 = "Tenant_Name"
                lstrField2 = "Unit_Nbr"
                lstrTable = "Tcharge"
                lintPageBreak = 0
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ReportName.Trim
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtStart.Value
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = dtEnd.Value
            Case "Deposit Slips"
                If cmbOpt1.Text = "Standard" Then
                    lPath = IO.Path.Combine(lAppName & "Receivables", "DepositSlip.rpt")
                ElseIf cmbOpt1.Text = "Standard, by Name" Then
                    lPath = IO.Path.Combine(lAppName & "Receivables", "DepositSlipbyName.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Receivables", "DeluxeDepositSlip.rpt")
                End If
                If cmbOpt2.Text = "Undeposited" Then
                    ' We've selected to print only the deposits that have not been printed. 
                    ' If there are undeposited deposits
                    Dim lAccountID As Guid = New Guid(frmMain.CheckBookBindingSource.Current("ID").ToString)
                    ' Only when the checkbook has undeposited receipts is the next deposit number
                    ' set ahead of the print. The Boolean result of SetNextDepositNumber does not
                    ' change what happens next.
                    If CountUpdepositedReceipts(lAccountID) > 0 Then
                        ' the setnextdepositnumber function gets the next deposit # regardless of the numberrange selected by the user
                        If SetNextDepositNumber(lAccountID) Then
                        End If
                    End If
                End If
                ' The sort field to replace sits at index 4 when sorting by unit number and at
                ' index 3 otherwise.
                If cmbSortField.Text = "Unit Number" Then
                    lintPageBreak = 4
                Else
                    lintPageBreak = 3
                End If
                lstrField1 = "Unit_Nbr"
                lstrField2 = "Tenant_Name"
                lstrTable = "Receipts"
            ' Tracking reports are the only ones that set all four field names, so cmbSortField
            ' indexes 2 and 3 can sort by Tenant and Unit_nbr.
            Case "Tracking History", "Tracking Details", "Tracking Summary"
                lstrTable = "Violations"
                Select Case ReportName.Trim
                    Case "Tracking History"
                        lPath = IO.Path.Combine(lAppName & "Tenants", "TrackingHistory.rpt")
                    Case "Tracking Details"
                        lPath = IO.Path.Combine(lAppName & "Tenants", "TrackingDetails.rpt")
                    Case "Tracking Summary"
                        lPath = IO.Path.Combine(lAppName & "Tenants", "TrackingSummary.rpt")
                End Select
                lstrField1 = "Title"
                lstrField2 = "Violation_ID"
                lstrField3 = "Tenant"
                lstrField4 = "Unit_nbr"
                lintPageBreak = 0
            ' All eight check lists share one layout pair chosen by Summary or detail. ReportName
            ' goes in as parameter 2 so the report can title itself, and sorting is by Due_date or
            ' Vendor_Name.
            Case "All Disbursements", "Disbursements to be Posted", "Check Templates (Permanent Checks)", "Checks to be Posted", "Checks to be Printed", "Unreconciled Checks", "Voided and Deleted Checks", "Checks by Number"
                lstrTable = "Checks"
                If cmbOpt1.Text = "Summary" Then
                    lPath = IO.Path.Combine(lAppName & "Payables", "CashDisbursementsSummary.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Payables", "CashDisbursements.rpt")
                End If
                lstrField2 = "Vendor_Name"
                lstrField1 = "Due_date"
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtStart.Value
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtEnd.Value
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = ReportName.Trim
            ' Cash Flow gets the date range as parameters 0 and 1 and runs on the BuildCashFlow
            ' database.
            Case "Cash Flow Statement"
                lstrTable = "Trans"
                lstrDBase = BuildCashFlow(lAppName)
                lPath = IO.Path.Combine(lAppName & "Financial", "CashFlow.rpt")
                ReDim lParams(1)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtStart.Value
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtEnd.Value
                lblnConsolidate = True
            ' The trial balance runs on BuildTrial data. Parameter 0 is True for cmbOpt2 index 1,
            ' parameter 1 is True for cmbOpt1 index 0, and parameter 2 is the start date.
            Case "Trial Balance"
                lblnConsolidate = True
                lstrTable = "GLAccts"
                lPath = IO.Path.Combine(lAppName & "Financial", "TrialBalance.rpt")
                lstrDBase = BuildTrial(lAppName)
                cmbSortOrder.SelectedIndex = 0
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = cmbOpt2.SelectedIndex = 1
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = cmbOpt1.SelectedIndex = 0
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = dtStart.Value

            Case "Ledger History Figures"
                lstrTable = "GLAccts"
                ' cmbOpt1 index 0 shows the current year history and any other index the previous
                ' year. Both read GLAccts live.
                If cmbOpt1.SelectedIndex = 0 Then
                    lPath = IO.Path.Combine(lAppName & "Financial", "CurrentYearHistory.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Financial", "PreviousYearHistory.rpt")
                End If
                cmbSortOrder.SelectedIndex = 0
            Case "Consolidated Account Balance"
                lblnConsolidate = True
                lstrDBase = BuildConsolidated(lAppName)
                lstrTable = "Trans"
                lPath = IO.Path.Combine(lAppName & "Accounting", "ConsolidatedAccountBalance.rpt")
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtEnd.Value
            Case "List Journals"
                lstrTable = "GLAccts"
                ' The checks run in order, so an option containing "Diagnostic" wins even if it
                ' also contains "Recurring" or "Unposted". Only the unposted layout reads
                ' OnJournal instead of GLAccts.
                If cmbOpt1.Text.Contains("Diagnostic") Then
                    lPath = IO.Path.Combine(lAppName & "Accounting", "JournalDiagnostic.rpt")
                ElseIf cmbOpt1.Text.Contains("Recurring") Or cmbOpt1.Text.Contains("Unposted") Then
                    lstrTable = "OnJournal"
                    lPath = IO.Path.Combine(lAppName & "Accounting", "ListJournalsUnposted.rpt")
                Else
                    If ckConsolidate.Checked Then
                        lPath = IO.Path.Combine(lAppName & "Accounting", "ListJournalsCons.rpt")
                    Else
                        lPath = IO.Path.Combine(lAppName & "Accounting", "ListJournals.rpt")
                    End If
                End If
                ' Five parameters are passed: the date range, the option text, the property
                ' footing and the Consolidate box.
                ReDim lParams(4)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = dtStart.Value
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = dtEnd.Value
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = cmbOpt1.Text
                lParams(3).ParamNum = 3
                lParams(3).ParamVal = lstrFooting
                lParams(4).ParamNum = 4
                lParams(4).ParamVal = ckConsolidate.Checked
            Case "Chart of Accounts"
                lblnConsolidate = True
                lPath = IO.Path.Combine(lAppName & "Accounting", "ChartofAccounts.rpt")
                lstrDBase = BuildCofA(lAppName)
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = lstrHeading
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = lstrFooting
                lParams(2).ParamNum = 2
                ' Parameter 2 is True when cmbOpt1 index 1 is chosen.
                lParams(2).ParamVal = cmbOpt1.SelectedIndex = 1 ' caption or number
                cmbSortOrder.SelectedIndex = 0

            Case "Vendor Labels", "Owner Labels", "Tenant Labels", "Member Labels", "Board Labels"
                ' The labels are created in an access table from which we can create labels
                Dim tFile, tTable, tName As String
                Dim lAdd As Int32

                ' cmbOpt1 holds the label layout name, which is used directly as the .rpt file
                ' name in the Labels folder.
                tFile = cmbOpt1.Text & ".rpt"
                lPath = IO.Path.Combine(lAppName & "Labels", tFile)
                ' The first word of the report name picks the source: "Member" is treated as
                ' Tenant and "Board" as Owner, so "Board Labels" reads Owner data. That name also
                ' becomes the table the report reads.
                tName = ReportName.Split(" ")(0)
                If tName = "Member" Then
                    tName = "Tenant"
                End If
                If tName = "Board" Then
                    tName = "Owner"
                End If

                ' The count passed to CopyToLabels is the (NumericUpDown1 - 1) row times
                ' NumericUpDown2's maximum, plus (NumericUpDown2 - 1). With values 2 and 3 and a
                ' maximum of 3 this is 1 * 3 + 2 = 5, and with both at 1 it is 0.
                lAdd = ((NumericUpDown1.Value - 1) * NumericUpDown2.Maximum) + (NumericUpDown2.Value - 1)
                ' If the label data cannot be copied, no report is loaded and Preview is given
                ' back at the end.
                If CopyToLabels(lAppName, tName, lAdd, "", lstrDBase) Then
                    lstrTable = tName
                    lblnConsolidate = True
                Else
                    lPath = Nothing
                    Exit Select
                End If
            Case "Consolidated Account Journal"
                lPath = IO.Path.Combine(lAppName & "Accounting", "ConsolidatedAccountJournal.rpt")
                ' ConsolidatedAccountJournal receives lstrDBase along with the date range and
                ' account, and its Boolean result decides whether the report runs at all.
                If ConsolidatedAccountJournal(lAppName, dtStart.Value, dtEnd.Value, UsrAcct1.Account, lstrDBase) Then
                    lstrTable = "Trans"
                    lblnConsolidate = True
                    ReDim lParams(4)
                    lParams(0).ParamNum = 0
                    lParams(0).ParamVal = lstrHeading
                    lParams(1).ParamNum = 1
                    lParams(1).ParamVal = lstrFooting
                    lParams(2).ParamNum = 2
                    ' Parameter 2 passes the checkbook's Fiscal_Begin value as read from the
                    ' binding source.
                    lParams(2).ParamVal = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                    lParams(3).ParamNum = 3
                    lParams(3).ParamVal = dtStart.Value
                    lParams(4).ParamNum = 4
                    lParams(4).ParamVal = dtEnd.Value
                Else
                    lPath = Nothing
                    Exit Select
                End If
            Case "Vendor Insurance"
                lstrTable = "Insurance"
                lPath = IO.Path.Combine(lAppName & "Vendors", "VendorInsurance.rpt")
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                ' The caption names the current database through modGeneral.GetName.
                lParams(0).ParamVal = "Vendor Insurance for Database '" & modGeneral.GetName(gBRIDEVIKDatabase) & "'"
            Case "Operating Statement"
                ' An option containing "With Owner" switches to the owner layout. Both layouts use
                ' the BuildOperating data.
                If cmbopt3.Text.Contains("With Owner") Then
                    lPath = IO.Path.Combine(lAppName & "Financial", "OwnerOperatingStatement.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Financial", "OperatingStatement.rpt")
                End If

                lstrDBase = BuildOperating(lAppName)
                lblnConsolidate = True
                ReDim lParams(2)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = cmbOpt1.SelectedIndex = 0 Or cmbOpt1.SelectedIndex = 1 Or cmbOpt1.SelectedIndex = 2 ' display the calendar year information only if we're asking for a calendar year statement
                lParams(1).ParamNum = 1
                ' Parameter 1 is True for cmbOpt1 index 1 or 5.
                lParams(1).ParamVal = cmbOpt1.SelectedIndex = 1 Or cmbOpt1.SelectedIndex = 5
                lParams(2).ParamNum = 2
                lParams(2).ParamVal = "Totals through " & dtEnd.Value.ToShortDateString

            Case "Vendor Ledger"
                lstrTable = "Vendor"
                lPath = IO.Path.Combine(lAppName & "Vendors", "VendorLedger.rpt")
                ' VendorLedger gets the report path and the current SetFilter criteria, and
                ' returns the data source. DoEvents lets the form repaint before loading
                ' continues.
                lstrDBase = VendorLedger(lAppName, lPath, SetFilter())
                My.Application.DoEvents()
                lstrTable = "Vendor"
                lblnConsolidate = True
            Case "Directory"
                lstrTable = "Tenant"
                ' A checkbook whose business type is Condo gets the HOA directory layout.
                If frmMain.CheckBookBindingSource.Current("business") = uBusType.Condo Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "TenantDirectoryHOA.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "TenantDirectory.rpt")
                End If
                lintPageBreak = 0
                lstrField1 = "Unit_Nbr"
                lstrField2 = "DisplayName"
            Case "Rent Summary", "Assessment Summary"
                ' Rent and assessment summaries share one layout and the BuildBilling data. The
                ' report name is passed in so it can title itself.
                lPath = IO.Path.Combine(lAppName & "Tenants", "RentSummary.rpt")
                lstrDBase = BuildBilling(lAppName)
                lblnConsolidate = True
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ReportName
            Case "Rent Roll", "Assessment Roll"
                ' UpdateMTDYTD runs before any layout is chosen. The two simplified layouts read
                ' the main database live, while the full roll builds its own data and takes the
                ' built data path.
                UpdateMTDYTD()
                If cmbOpt2.Text = "Simplified" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "RentRoll.rpt")
                ElseIf cmbOpt2.Text = "Simplified With Alerts" Then
                    lPath = IO.Path.Combine(lAppName & "Tenants", "RentRollwithAlert.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Tenants", "FullRentRoll.rpt")
                    lstrDBase = Buildroll(lAppName)
                    lblnConsolidate = True
                End If
                ReDim lParams(1)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ReportName
                lParams(1).ParamNum = 1
                lParams(1).ParamVal = ckConsolidate.Checked
                lstrTable = "Tenant"
                lstrField1 = "Unit_Nbr"
                lstrField2 = "DisplayName"
                lintPageBreak = 0
            ' The defaults set here are parameter 0 = report name and sort index 0. Each matched
            ' name then sets the sort index to 1, and Security Deposits and the
            ' increase/expiration reports resize the parameter list. If no Tenant List option text
            ' matches, lPath stays Nothing and no report is shown.
            Case "Tenant List", "Member List", "Rent Recap", "Rent Increases", "Security Deposits", "Lease Expiration", "Occupant Status", "Assessment Recap", "Assessment Increases"
                lstrTable = "Tenant"
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = ReportName
                lintPageBreak = 0
                Select Case ReportName
                    Case "Occupant Status"
                        lPath = IO.Path.Combine(lAppName & "Tenants", "OccupantStatus.rpt")
                        lintPageBreak = 1
                    Case "Security Deposits"
                        If ckConsolidate.Checked Then
                            lPath = IO.Path.Combine(lAppName & "Tenants", "ConsolidatedSecurityDeposits.rpt")
                        Else
                            lPath = IO.Path.Combine(lAppName & "Tenants", "SecurityDeposits.rpt")
                        End If
                        ' Security Deposits replace the single parameter with four: the page break
                        ' box, the name, then the cmbTo and cmbFrom texts as parameters 2 and 3.
                        ReDim lParams(3)
                        lParams(0).ParamNum = 0
                        lParams(0).ParamVal = ckPageBreak.Checked
                        lParams(1).ParamNum = 1
                        lParams(1).ParamVal = ReportName
                        lParams(2).ParamNum = 2
                        lParams(2).ParamVal = cmbTo.Text
                        lParams(3).ParamNum = 3
                        lParams(3).ParamVal = cmbFrom.Text
                        lintPageBreak = 1
                    Case "Rent Increases", "Lease Expiration", "Assessment Increases"
                        If ReportName.Contains("Expiration") Then
                            lPath = IO.Path.Combine(lAppName & "Tenants", "LeaseExpiration.rpt")
                        Else
                            lPath = IO.Path.Combine(lAppName & "Tenants", "RentIncreases.rpt")
                        End If
                        ReDim lParams(2)
                        lParams(0).ParamNum = 0
                        lParams(0).ParamVal = ReportName
                        lParams(1).ParamNum = 1
                        ' The date range is passed as short date strings, not as DateTime values.
                        lParams(1).ParamVal = dtStart.Value.Date.ToShortDateString
                        lParams(2).ParamNum = 2
                        lParams(2).ParamVal = dtEnd.Value.Date.ToShortDateString
                        lintPageBreak = 1
                    Case "Rent Recap", "Assessment Recap"
                        lPath = IO.Path.Combine(lAppName & "Tenants", "Rentrecap.rpt")
                        UpdateMTDYTD()
                        lintPageBreak = 1
                    Case "Tenant List", "Member List"
                        lintPageBreak = 1
                        If cmbOpt1.Text = "Address Only" Then
                            lPath = IO.Path.Combine(lAppName & "Tenants", "TenantListing.rpt")
                        ElseIf cmbOpt1.Text = "Address and Alternate Address" Then
                            lPath = IO.Path.Combine(lAppName & "Tenants", "TenantListingwAlt.rpt")
                        ElseIf cmbOpt1.Text = "Address, Alternate, Phone and Email" Then
                            lPath = IO.Path.Combine(lAppName & "Tenants", "TenantListingwAll.rpt")
                        ElseIf cmbOpt1.Text = "Manager's List: Name, Unit, Rent and Size" Then
                            lPath = IO.Path.Combine(lAppName & "Tenants", "ManagerList.rpt")
                        End If
                        ' The title parameter adds the chosen listing style, for example "Member
                        ' List - Address Only".
                        lParams(0).ParamVal = ReportName & " - " & cmbOpt1.Text
                End Select
                lstrField1 = "Unit_Nbr"
                lstrField2 = "DisplayName"
            Case "Vendor List"
                lstrTable = "Vendor"
                lPath = IO.Path.Combine(lAppName & "Vendors", "VendorList.rpt")
                lstrField1 = "vendor_Name"
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = "Vendors for Database '" & modGeneral.GetName(gBRIDEVIKDatabase) & "'"
            Case "Vendor 1099", "Vendor 1099 Summary"
                lstrTable = "Vendor"
                ' UpdateVendorYTD returns the data source and supplies lstrTo and lstrFrom for the
                ' summary's parameters 1 and 2. In the built data path, the Vendor 1099 reports
                ' also get SetFilter as their selection formula.
                lstrDBase = UpdateVendorYTD(lAppName, lstrTo, lstrFrom)
                lblnConsolidate = True
                If Not ReportName.Contains("Summary") Then
                    lPath = IO.Path.Combine(lAppName & "Vendors", "Vendor1099.rpt")
                    ReDim lParams(0)
                    lParams(0).ParamNum = 0
                    ' Parameter 0 is True when the chosen 1099 option text contains "5".
                    lParams(0).ParamVal = cmbOpt1.Text.Contains("5")
                Else
                    lPath = IO.Path.Combine(lAppName & "Vendors", "Vendor1099Summary.rpt")
                    ReDim lParams(2)
                    lParams(0).ParamNum = 0
                    lParams(0).ParamVal = cmbOpt1.Text & " For Checkbook '" & frmMain.CheckBookBindingSource.Current("Description").ToString & "'"
                    lParams(1).ParamNum = 1
                    lParams(1).ParamVal = lstrTo
                    lParams(2).ParamNum = 2
                    lParams(2).ParamVal = lstrFrom
                End If

            Case "Property List", "Community List"
                lstrTable = "Property"
                If cmbOpt1.Text = "Summary" Then
                    lPath = IO.Path.Combine(lAppName & "Property", "PropertyListSummary.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "PropertyList.rpt")
                End If
            Case "Unit Maintenance"
                lstrTable = "Property"
                lPath = IO.Path.Combine(lAppName & "Property", "UnitMaintenance.rpt")
            Case "Income Per Unit"
                lstrTable = "Property"
                If cmbOpt1.Text = "Detail" Then
                    lPath = IO.Path.Combine(lAppName & "Property", "IncomePerUnit.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "UnitRentSummary.rpt")
                End If
            Case "Unit List"
                lstrTable = "Property"
                If cmbOpt1.Text = "Summary" Then
                    lPath = IO.Path.Combine(lAppName & "Property", "UnitSummary.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "UnitList.rpt")
                End If
                ReDim lParams(0)
                lParams(0).ParamNum = 0
                lParams(0).ParamVal = False
            Case "Owner List", "Owner Directory", "Owner 1099", "Owners Profit Report", "Board List", "Board Directory"
                lstrTable = "Owner"
                ' The list names are compared after trimming, and the other owner names as they
                ' are. Any owner or board name that is not a list, profit report or 1099 falls to
                ' OwnerDirectory.rpt.
                If ReportName.Trim = "Owner List" Or ReportName.Trim = "Board List" Then
                    lPath = IO.Path.Combine(lAppName & "Property", "OwnerList.rpt")
                ElseIf ReportName = "Owners Profit Report" Then
                    ' Property profit figures are updated before the profit and 1099 reports read
                    ' them.
                    UpdatePropertyProfit()
                    lPath = IO.Path.Combine(lAppName & "Property", "OwnersProfitReport.rpt")
                ElseIf ReportName = "Owner 1099" Then
                    UpdatePropertyProfit()
                    lPath = IO.Path.Combine(lAppName & "Property", "Owner1099.rpt")
                Else
                    lPath = IO.Path.Combine(lAppName & "Property", "OwnerDirectory.rpt")
                End If
                ' The owner reports open the form's second split panel.
                SplitContainer3.Panel2Collapsed = False
        End Select

        Me.ProgressBar1.Value = 10
        ' lPath is Nothing when no case matched, the custom report file could not be read, or the
        ' label data or account journal could not be built. In that case nothing is printed or shown
        ' and no further message appears.
        If Not IsNothing(lPath) Then
            ' The message includes the full path the code looked for, so the folder and file name
            ' can be checked.
            If Not IO.File.Exists(lPath) Then
                MsgBox("The report file may be missing. Please contact Brightwater Systems." & vbCr & "Report: " & lPath, Title:="Reporting Error")
            Else
                If lblnConsolidate Then
                    ' Built data reports load the file into the document created at the start of
                    ' the call, with no selection formula and no sort change, because the built
                    ' data is already filtered.
                    reportDocument1.Load(lPath)
                    If Not lParams Is Nothing Then
                        If UBound(lParams) > -1 Then
                            For CTR As Int32 = 0 To UBound(lParams)
                                ' Negative ParamNum entries are skipped. A value the report
                                ' rejects, or an index it lacks, is swallowed so the remaining
                                ' parameters still get set.
                                If lParams(CTR).ParamNum >= 0 Then
                                    Try
                                        reportDocument1.SetParameterValue(lParams(CTR).ParamNum, lParams(CTR).ParamVal)
                                    Catch ex As Exception

                                    End Try
                                End If
                            Next
                        End If
                    End If
                    ' This runs after the list, so when the page break box is enabled it overrides
                    ' whatever value the list put into parameter 0.
                    If ckPageBreak.Enabled Then
                        reportDocument1.SetParameterValue(0, ckPageBreak.Checked)
                    End If
                    ' SetConnection takes server, database and integrated security. The same path
                    ' is given as both server and database, with integrated security off.
                    reportDocument1.DataSourceConnections(0).SetConnection(lstrDBase, lstrDBase, False)

                    If Me.ReportName.Contains("Vendor 1099") Then
                        lstrCriteria = SetFilter()
                        reportDocument1.DataDefinition.RecordSelectionFormula = lstrCriteria
                    End If
                Else
                    ' A non-empty global gSQL takes priority over the form's own SetFilter
                    ' criteria. This is the value the Tenant Ledger case rewrites.
                    If gSQL > "" Then
                        lstrCriteria = gSQL
                    Else
                        lstrCriteria = SetFilter()
                    End If
                    Me.ProgressBar1.Value = 30

                    ' Live table reports load into a second new document, which replaces the one
                    ' created before the Select.
                    reportDocument1 = New CrystalDecisions.CrystalReports.Engine.ReportDocument
                    reportDocument1.Load(lPath)
                    reportDocument1.DataSourceConnections(0).SetConnection(lstrDBase, lstrDBase, False)

                    ' Only the first subreport is pointed at the data source, and later subreports
                    ' are not changed here.
                    If reportDocument1.Subreports.Count > 0 Then
                        reportDocument1.Subreports(0).DataSourceConnections(0).SetConnection(lstrDBase, lstrDBase, False)

                    End If
                    ' if the report has a sortfield
                    If cmbSortField.Enabled And (Not lstrField1 Is Nothing Or Not lstrField2 Is Nothing) Then
                        ' With Charges by Account, index 0 puts Tcharge.Unit_Nbr and index 1 puts
                        ' Tcharge.Tenant_Name into the sort field at lintPageBreak. An index with
                        ' no matching branch leaves FD1 as it was.
                        If cmbSortField.SelectedIndex = 1 Then
                            FD1 = reportDocument1.Database.Tables(lstrTable).Fields(lstrField1)
                        ElseIf cmbSortField.SelectedIndex = 0 Then
                            FD1 = reportDocument1.Database.Tables(lstrTable).Fields(lstrField2)
                        ElseIf cmbSortField.SelectedIndex = 2 Then
                            FD1 = reportDocument1.Database.Tables(lstrTable).Fields(lstrField3)
                        ElseIf cmbSortField.SelectedIndex = 3 Then
                            FD1 = reportDocument1.Database.Tables(lstrTable).Fields(lstrField4)
                        End If
                        Try
                            ' A report whose SortFields has no entry at lintPageBreak, or a field
                            ' the table lacks, fails here silently and keeps the sort stored in
                            ' the .rpt.
                            reportDocument1.DataDefinition.SortFields(lintPageBreak).Field = FD1
                        Catch ex As Exception
                        End Try
                    End If

                    reportDocument1.DataDefinition.RecordSelectionFormula = lstrCriteria
                    ' Details and any report whose name contains "Receipts" keep their first
                    ' subreport's own selection. Other reports filter it with the same criteria as
                    ' the main report.
                    If reportDocument1.Subreports.Count > 0 And ReportName <> "Details" And Not ReportName.Contains("Receipts") Then
                        reportDocument1.Subreports(0).DataDefinition.RecordSelectionFormula = lstrCriteria

                    End If
                    Me.ProgressBar1.Value = 40

                    ' The direction is applied only when the sort order list is both enabled and
                    ' visible and the report has at least one sort field. Index 0 means ascending,
                    ' and any other index means descending.
                    If cmbSortOrder.Enabled And cmbSortOrder.Visible Then
                        If reportDocument1.DataDefinition.SortFields.Count > 0 Then
                            If cmbSortOrder.SelectedIndex = 0 Then
                                reportDocument1.DataDefinition.SortFields(lintPageBreak).SortDirection = CrystalDecisions.Shared.SortDirection.AscendingOrder
                            Else
                                reportDocument1.DataDefinition.SortFields(lintPageBreak).SortDirection = CrystalDecisions.Shared.SortDirection.DescendingOrder
                            End If
                        End If
                    End If
                    ' Parameters are set after the selection formula and sorting, and each one is
                    ' written to the debug output. Failures are swallowed as in the built data
                    ' path.
                    If Not lParams Is Nothing Then
                        If UBound(lParams) > -1 Then
                            For CTR As Int32 = 0 To UBound(lParams)
                                If lParams(CTR).ParamNum >= 0 Then
                                    Try
                                        reportDocument1.SetParameterValue(lParams(CTR).ParamNum, lParams(CTR).ParamVal)
                                        Debug.Print(lParams(CTR).ParamNum.ToString & " : " & lParams(CTR).ParamVal.ToString)
                                    Catch ex As Exception

                                    End Try
                                End If
                            Next
                        End If
                    End If
                    Me.ProgressBar1.Value = 50

                    ' As in the built data path, an enabled page break box overrides parameter 0
                    ' last.
                    If ckPageBreak.Enabled Then
                        reportDocument1.SetParameterValue(0, ckPageBreak.Checked)
                    End If


                End If
                Me.ProgressBar1.Value = 60
                ' if the print switch has been thrown
                If Target = "Printer" Then
                    ' Prints one copy, uncollated, pages 1 to 999, to the report's default
                    ' printer.
                    reportDocument1.PrintToPrinter(1, False, 1, 999)
                ElseIf Target = "PDF" Then
                    ' The PDF is named after the report ("/" as in "NSF/Reversed Receipts" becomes "-") and placed in the reports folder.
                    reportDocument1.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, guReportsPath & "\" & Replace(ReportName, "/", "-") & ".pdf")
                Else

                    ' if it's a grid preview not in a separate window
                    If Not ckSeparatePreview.Checked Then
                        ' The viewer's source is cleared before the new document is assigned, so
                        ' it lets go of the previous report before showing this one. Zoom 45 is a
                        ' percentage.
                        CrystalReportViewer1.ReportSource = Nothing
                        CrystalReportViewer1.ReportSource = reportDocument1
                        CrystalReportViewer1.Zoom(45)
                    Else
                        ' if it's a modal window
                        If Modal = True Then
                            frmReportView.StartPosition = FormStartPosition.CenterScreen
                            frmReportView.CrystalReportViewer1.ReportSource = Nothing
                            frmReportView.CrystalReportViewer1.ReportSource = reportDocument1
                            frmReportView.ShowDialog()
                        Else
                            ' if it's a non-modal window
                            frmReportView.MdiParent = frmMain
                            frmReportView.StartPosition = FormStartPosition.CenterScreen
                            frmReportView.CrystalReportViewer1.ReportSource = Nothing
                            frmReportView.CrystalReportViewer1.ReportSource = reportDocument1
                            frmReportView.Show()
                        End If

                    End If
                End If

            End If
        End If
        ' After any target, the deposit slip range controls are reset to the next deposit number.
        ' Each maximum is set before the values, because a NumericUpDown throws when given a Value
        ' above its Maximum.
        If ReportName = "Deposit Slips" Then
            Dim lAccountID As Guid = New Guid(frmMain.CheckBookBindingSource.Current("ID").ToString)
            Dim lNum As Long = GetNextDepositNumber(lAccountID)
            NumericUpDown1.Maximum = lNum
            ' The second control's maximum is one above the next number, while both values start
            ' at that number.
            NumericUpDown2.Maximum = lNum + 1
            NumericUpDown1.Value = lNum
            NumericUpDown2.Value = lNum
            Me.Refresh()
        End If
        ' Restores the state set at the start of the method.
        Me.Cursor = Cursors.Default
        Me.ProgressBar1.Visible = False
        Me.Button2.Enabled = True
    End Sub
End Class
