' Builds the record filter for whichever report is chosen on the form and returns it as a string.
' SetFilter works in three stages. First it maps the report name to a table, a group column and a
' property column. Next it scopes rows by the UsrPropSelect1 selection (group, current property,
' ticked properties or none), writing a Crystal formula into strFilter and a SQL-style condition
' into strAcctSel. Last it adds per-report conditions taken from the form's combos, date pickers,
' spinners and check boxes, and chooses which string to return. It reads form state such as
' ReportName, guPropertyID, guGroupID and gPostingDate, and for undeposited deposit slips it also
' updates and reloads receipts.
Imports System.IO
Imports System.ComponentModel
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns either a Crystal record-selection formula (using {Table.Field}, cstr and #date#
    ''' literals) or, for some reports, SQL-style text built from strAcctSel, sometimes led by '
    ''' where '. Typed names, unit numbers, statuses and assignees pass through Replace("'", "''")
    ''' so that an apostrophe stays inside the quoted literal instead of closing it. GUIDs, dates
    ''' and numbers are inserted as they are. The result may be empty, and for a report not matched
    ''' in stage three it is whatever the scope stage produced.
    ''' </summary>
    Function SetFilter() As String
        ' strAcctSel holds the same scope as strFilter but in plain Table.Field = 'value' form,
        ' for reports that return SQL-style conditions rather than a Crystal formula.
        Dim strAcctSel As String = ""
        Dim strFilter As String = ""
        Dim strGroup As String
        Dim strTable As String
        Dim strField As String
        ' The group GUID is read once here. The group-scoped clauses below use this copy, except
        ' the vendor 1099 cases, which read guGroupID.
        Dim guGroup As Guid = UsrPropSelect1.Group
        Dim cs As String
        ' Stage one picks the table that holds the report's rows, the column holding the group
        ' GUID and the column holding the property GUID. For Property rows the property column is
        ' ID; elsewhere it is Property_ID. Names not listed fall to Case Else and leave all three
        ' unset, and & turns that into empty text. Several such names (the check, ticklers and
        ' custom reports) overwrite strFilter in stage three.
        Select Case ReportName.Trim
            Case "Management Fees"

                ' The recap reads posted transactions, so it scopes Trans rows; the other fee
                ' reports scope Property rows by their own ID.
                If cmbOpt1.Text = "Management Account Recap" Then
                    strTable = "Trans"
                    strGroup = "Group_ID"
                    strField = "Property_ID"
                Else
                    strTable = "Property"
                    strGroup = "Group_ID"
                    strField = "ID"
                End If
            Case "Unit/Tenant CAM Detail", "Unit/Tenant CAM Summary", "Details"
                strTable = "Tenant"
                strGroup = "Group_ID"
                strField = "Property_ID"


            Case "Tenant Ledger", "Member Ledger"
                strTable = "TCharge"
                strGroup = "Group_ID"
                strField = "Property_ID"

            Case "Comments", "Alerts"
                ' When cmbOpt1 is shown, its text chooses between property-level and unit-level
                ' rows; when it is hidden, the rows come from Tenant.
                If cmbOpt1.Visible Then
                    If cmbOpt1.Text = "Property" Then
                        strTable = "Property" : strField = "ID"

                    Else
                        strTable = "Unit" : strField = "Property_ID"

                    End If
                Else
                    strTable = "Tenant" : strField = "Property_ID"

                End If
                strGroup = "Group_ID"

            Case "Aged Accounts Receivable", "Billing", "Billing Register", "Billing Summary", "Coupon Books", "Delinquent Tenants", "Delinquent Members", "Rent Detail", "Assessment Detail", "Rent Summary", "Assessment Summary"
                strTable = "Tenant"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Master Leases"
                strTable = "Leases"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Insurance"
                strTable = "Insurance"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Work Order Form", "Work Order Status", "Work Order Summary"
                strTable = "WorkOrder"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts", "Receipt", "Receipts Breakdown"
                strTable = "Receipts"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "All Charges", "Charges to be Posted", "One Time Charges", "Charges by Account"
                strTable = "Tcharge"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Deposit Slips"
                strTable = "Receipts"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Tracking History", "Tracking Details", "Tracking Summary"
                strTable = "Violations"
                strGroup = "Group_ID"
                strField = "Property_ID"

            Case "All Disbursements"
                strTable = "Checks"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Ledger History Figures", "Trial Balance"
                strTable = "GLAccts"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Consolidated Account Journal"
                strTable = "Trans"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Consolidated Account Balance"
                strTable = "GLAccts"
                strGroup = "Group_ID"
                strField = "Property_ID"
                ' Setting the selector to index 0 before stage two reads it makes this report
                ' group-wide, whatever the user picked.
                UsrPropSelect1.ComboBox1.SelectedIndex = 0
            Case "Chart of Accounts"
                strTable = "GLAccts"
                strGroup = "Group_ID"
                strField = "Property_ID"
                ' Index 1 makes stage two scope the chart of accounts to the current property,
                ' guPropertyID.
                UsrPropSelect1.ComboBox1.SelectedIndex = 1
            Case "List Journals", "Cash Flow Statement"
                ' Recurring and unposted journals come from OnJournal and other journals from
                ' Trans. Stage three chooses the date column and the Recur test from this choice,
                ' so the two must stay in step.
                If cmbOpt1.Text.Contains("Recurring") Or cmbOpt1.Text.Contains("Unposted") Then
                    strTable = "OnJournal"
                Else
                    strTable = "Trans"
                End If
                strGroup = "Group_ID"
                strField = "Property_ID"

            Case "Operating Statement"
                strTable = "Property"
                strGroup = "Group_ID"
                strField = "ID"
            Case "Tenant List", "Member List"
                strTable = "Tenant"

                strGroup = "group_ID"
                strField = "Property_ID"
            Case "Tenant Labels", "Directory", "Member Labels", "Rent Roll", "Rent Recap", "Rent Increases", "Security Deposits", "Lease Expiration", "Occupant Status", "Assessment Roll", "Assessment Recap", "Assessment Increases"
                strTable = "Tenant"

                strGroup = "group_ID"
                strField = "Property_ID"
            Case "Vendor Ledger", "Vendor Labels"
                strTable = "Vendor"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Vendor List"
                strTable = "Vendor"

                strGroup = "Group_ID"
                strField = "Property_ID"

            Case "Vendor 1099", "Vendor 1099 Summary"
                strTable = "VendorYTD"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Vendor Insurance"
                strTable = "Vendor"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case "Property List", "Community List"
                strTable = "Property"
                strGroup = "Group_ID"
                strField = "ID"
            Case "Unit List", "Unit Maintenance", "Vacant Units", "Income Per Unit", "Future Vacancies", "Vacancy Loss"
                strTable = "Unit"
                strGroup = "Group_ID"
                strField = "Property_ID" 'Unit.Property_ID

            Case "Owner List", "Owner Labels", "Owner Directory", "Owner 1099", "Owners Profit Report", "Board List", "Board Labels", "Board Directory"
                strTable = "Owner_Property"
                strGroup = "Group_ID"
                strField = "Property_ID"
            Case Else

        End Select
        ' Stage two lets the selector index decide the scope: 0 is the group, 1 the current
        ' property, 2 the properties listed in Props and 3 no scope. For example, index 0 on a
        ' tenant report with group GUID G gives strFilter cstr({Tenant.Group_ID}) ='{guid {G}}'
        ' and strAcctSel Tenant.Group_ID ='G'.
        Select Case UsrPropSelect1.ComboBox1.SelectedIndex
            Case 0
                strFilter = "cstr({" & strTable & "." & strGroup & "}) ='{guid {" & guGroup.ToString & "}}'"
                strAcctSel = strTable & "." & strGroup & " ='" & guGroup.ToString & "'"
            Case 1
                ' Property scope uses strField rather than strGroup, so Property rows are compared
                ' on ID and all others on Property_ID.
                strFilter = "cstr({" & strTable & "." & strField & "}) = '{guid {" & guPropertyID.ToString & "}}'"
                strAcctSel = strTable & "." & strField & " = '" & guPropertyID.ToString & "'"
            Case 2
                ' Two builders run side by side: str for the formula and str1 for the SQL-style
                ' text. Each is wrapped in parentheses so the OR list acts as one term when later
                ' clauses are joined to it with and.
                Dim str As String = "("
                Dim str1 As String = "("
                Dim int As Integer = 0
                ' With properties A and B ticked on a tenant report this yields
                ' (cstr({Tenant.Property_ID}) ='{guid {A}}' or cstr({Tenant.Property_ID}) ='{guid
                ' {B}}'). With nothing ticked it yields just ().
                For Each Value As String In UsrPropSelect1.Props
                    ' The counter places or only between terms, never before the first one. The
                    ' colon keeps both appends inside the single-line If.
                    If int > 0 Then str &= " or " : str1 &= " or "
                    str &= "cstr({" & strTable & "." & strField & "}) ='{guid {" & Value & "}}'"
                    str1 &= strTable & "." & strField & " ='" & Value & "'"
                    int += 1
                Next

                strFilter = str & ")"
                strAcctSel = str1 & ")"
            Case 3
                ' With no scope both strings are empty. Only vendor labels get a condition here,
                ' which drops rows whose property column holds the empty GUID.
                strFilter = ""
                strAcctSel = ""
                If ReportName.Trim = "Vendor Labels" Then
                    strFilter = "not " & strField & " = '" & Guid.Empty.ToString & "'"
                End If

        End Select


        ' Stage three adds each report's own conditions. Select Case stops at the first Case that
        ' matches, so a name listed twice is handled only by its earlier Case. Receipts Breakdown
        ' and Rent Roll are therefore handled here, not in the receipts group or the tenant list
        ' group. Rent Detail and Assessment Detail are handled in the billing group, not the
        ' tenant list group.
        Select Case ReportName.Trim
            Case "Receipts Breakdown"
                ' Account breakdowns keep the Crystal scope and add an entry-date range from
                ' dtStart to dtEnd, limited to PostStatus 1. Any other breakdown returns the
                ' SQL-style scope instead.
                If cmbOpt1.Text.Contains("Account") Then
                    strFilter &= " and {Receipts.Entry_date} >= #" & dtStart.Value.ToShortDateString & "# and {Receipts.Entry_date} <= #" _
                     & dtEnd.Value.ToShortDateString & "# and  {Receipts.PostStatus}  = 1"
                Else
                    strFilter = strAcctSel
                End If
            ' Custom reports ignore stage one's table. rep supplies the field expression for each
            ' scope (pAll, pCurrent, pSelect), and the terms are combined the same way as in stage
            ' two. Index 3 keeps the empty filter from stage two.
            Case "Custom Reports"
                Select Case UsrPropSelect1.ComboBox1.SelectedIndex
                    Case 0
                        strFilter = "cstr(" & rep.pAll & ") ='{guid {" & guGroup.ToString & "}}'"

                    Case 1
                        strFilter = "cstr(" & rep.pCurrent & ") = '{guid {" & guPropertyID.ToString & "}}'"
                    Case 2
                        Dim str As String = "("
                        Dim str1 As String = "("
                        Dim int As Integer = 0
                        For Each Value As String In UsrPropSelect1.Props
                            ' The counter again keeps or between terms only, so a single property
                            ' gives one term inside the parentheses.
                            If int > 0 Then str &= " or "
                            str &= "cstr(" & rep.pSelect & ") ='{guid {" & Value & "}}'"

                            int += 1
                        Next

                        strFilter = str & ")"
                End Select
            Case "Rent Roll"
                ' The standard rent roll returns the SQL-style scope.
                Select Case cmbOpt2.Text
                    Case "Standard"


                        strFilter = strAcctSel

                    Case "Amounts Owing"

                End Select


            Case "Management Fees"
                ' The recap limits Trans rows to the group's default management account, the
                ' inclusive dtStart to dtEnd range and any source code except BF. The stage-two
                ' scope is wrapped in parentheses so a multi-property OR list stays one term.
                ' Without them, x and y or z would let the last property's rows through without
                ' the account and date limits.
                If cmbOpt1.Text = "Management Account Recap" Then
                    strFilter = "{trans.Account} = '" & GetDefaultAccount(guGroup, AcctType.Management) & "' and {trans.Trans_Date} >= #" _
                       & dtStart.Value.ToShortDateString & "# and {trans.Trans_Date} <= #" _
                       & dtEnd.Value.ToShortDateString & "# and {trans.Source_Cd} <> 'BF' and (" & strFilter & ")"


                Else
                    ' Other fee reports return the SQL-style scope.
                    strFilter = strAcctSel
                End If

            Case "Unit/Tenant CAM Detail", "Unit/Tenant CAM Summary"
                ' The CAM reports return the SQL-style scope.
                strFilter = strAcctSel
            Case "Tenant Ledger", "Member Ledger"
                ' cmbLimits narrows by tenant: All adds nothing, One matches cmbTo exactly, and
                ' Some keeps the inclusive range from cmbFrom to cmbTo. cmbSortField decides
                ' whether the test is on tenant name or unit number. The values are quoted text,
                ' so a range from 1 to 2 also takes unit 10, because '10' sorts between '1' and
                ' '2'.
                Select Case cmbLimits.Text
                    Case "All"
                    Case "One"
                        If cmbSortField.Text = "Name" Then
                            strFilter &= " and {Tcharge.Tenant_Name} = '" & cmbTo.Text.Replace("'", "''") & "'"

                        Else
                            strFilter &= " and {Tcharge.Unit_Nbr} = '" & cmbTo.Text.Replace("'", "''") & "'"
                        End If

                    Case "Some"
                        If cmbSortField.Text = "Name" Then
                            strFilter &= " and {Tcharge.Tenant_Name} >= '" & cmbFrom.Text.Replace("'", "''") _
                     & "' and {Tcharge.Tenant_Name} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        Else
                            strFilter &= " and {Tcharge.Unit_Nbr} >= '" & cmbFrom.Text.Replace("'", "''") _
                    & "' and {Tcharge.Unit_Nbr} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        End If
                End Select
                ' In VB, a string compared with > "" is true when it is non-empty, so and is added
                ' only when some condition comes before the date clause.
                If strFilter > "" Then
                    strFilter &= " and "
                End If
                ' Only a start bound applies: charges dated on or after dtStart are kept, with no
                ' upper limit.
                strFilter &= " {TCharge.Chg_Date} >= #" & dtStart.Value.ToShortDateString & "#"
            Case "Details"
                ' This is the same One/Some narrowing as the ledger, applied to tenant rows by
                ' DisplayName or Unit_Nbr.
                Select Case cmbLimits.Text
                    Case "All"
                    Case "One"
                        If cmbSortField.Text = "Name" Then
                            strFilter &= " and {Tenant.DisplayName} = '" & cmbTo.Text.Replace("'", "''") & "'"

                        Else
                            strFilter &= " and {Tenant.Unit_Nbr} = '" & cmbTo.Text.Replace("'", "''") & "'"
                        End If

                    Case "Some"

                        If cmbSortField.Text = "Name" Then
                            strFilter &= " and {Tenant.DisplayName} >= '" & cmbFrom.Text.Replace("'", "''") _
                     & "' and {Tenant.DisplayName} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        Else
                            strFilter &= " and {Tenant.Unit_Nbr} >= '" & cmbFrom.Text.Replace("'", "''") _
                    & "' and {Tcharge.Unit_Nbr} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        End If
                End Select
                strFilter = strFilter


            Case "Delinquent Tenants", "Delinquent Members"
                Dim dtpDate As DateTime
                ' The cutoff is the posting date minus (days - 1). With NumericUpDown1 at 30 the
                ' cutoff is 29 days before gPostingDate; at 1 it is the posting date itself.
                ' Tenants last charged before the cutoff who still have a positive balance are
                ' kept.
                dtpDate = DateAdd(DateInterval.Day, -(NumericUpDown1.Value - 1), gPostingDate)
                If Trim(strFilter).Length > 0 Then
                    strFilter &= " and "
                End If

                strFilter &= " {Tenant.Date_Last_Charge} < #" & dtpDate.ToShortDateString & "# and {Tenant.Current_Balance} >0"

            ' These reports extend strAcctSel rather than the formula and then return it. Their
            ' narrowing therefore uses SQL-style Tenant.Displayname and Tenant.Unit_Nbr without
            ' braces.
            Case "Coupon Books", "Aged Accounts Receivable", "Billing", "Billing Register", "Billing Summary", "Rent Detail", "Assessment Detail", "Rent Summary", "Assessement Summary"
                Select Case cmbLimits.Text
                    Case "All"
                    Case "One"
                        If cmbSortField.Text = "Name" Then
                            strAcctSel &= " and Tenant.Displayname = '" & cmbTo.Text.Replace("'", "''") & "'"

                        Else
                            strAcctSel &= " and Tenant.Unit_Nbr = '" & cmbTo.Text.Replace("'", "''") & "'"
                        End If

                    Case "Some"

                        If cmbSortField.Text = "Name" Then
                            strAcctSel &= " and Tenant.Displayname >= '" & cmbFrom.Text.Replace("'", "''") _
                     & "' and Tenant.Displayname <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        Else
                            strAcctSel &= " and Tenant.Unit_Nbr >= '" & cmbFrom.Text.Replace("'", "''") _
                    & "' and Tenant.Unit_Nbr <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        End If
                End Select
                strFilter = strAcctSel

            Case "Master Leases"
                ' Keeps only leases whose unit GUID is empty.
                strFilter &= " and  cstr({Leases.UNit_id}) ='{guid {" & Guid.Empty.ToString & "}}'"

            Case "Insurance"
                ' The tree node the user selected decides between insurance tied to a tenant
                ' (non-empty tenant GUID) and policies with no tenant.
                If TreeView1.SelectedNode.Name = "TenantInsurance" Then
                    strFilter &= " and cstr({insurance.tenant_ID})<> '{guid {" & Guid.Empty.ToString & "}}'"
                Else
                    strFilter &= " and cstr({insurance.tenant_ID})='{guid {" & Guid.Empty.ToString & "}}'"
                End If

            Case "Future Vacancies"
                ' Both bounds use dtStart, so only units whose available date equals dtStart pass.
                strFilter &= " and {Unit.Available_date} >= #" & dtStart.Value.ToShortDateString & "# and {Unit.Available_date} <= #" & dtStart.Value.ToShortDateString & "#"

            Case "Unit Maintenance"
                ' The lower account bound comes from the current row of frmMain's checkbook
                ' binding source, read late-bound by the column name Expense_Low.
                strFilter &= " and {Checkitems.account} >= '" & frmMain.CheckBookBindingSource.Current!Expense_Low & "'"
            Case "Trial Balance"
                ' Keeps transactions dated up to and including dtStart, with no lower date bound.
                strFilter &= " and {Trans.Trans_date} <= #" & dtStart.Value.ToShortDateString & "#"

            Case "Owner 1099"
                If strFilter.Trim.Length > 0 Then
                End If


            Case "Vendor 1099", "Vendor 1099 Summary"
                ' The scope is rebuilt for the 1099 reports: index 0 tests VendorYTD.group_id
                ' against guGroupID, index 1 clears the filter, and indexes 2 and 3 keep stage
                ' two's result.
                Select Case UsrPropSelect1.ComboBox1.SelectedIndex
                    Case 0
                        strFilter = "cstr({VendorYTd.group_id})= '{guid {" & guGroupID.ToString & "}}'"
                    Case 1
                        strFilter = ""
                End Select

                ' The payment threshold and the vendor type test apply only when the check box is
                ' ticked and the untrimmed name is exactly Vendor 1099, not the summary. The and
                ' joiner is added only if a scope comes before it.
                If CheckBox1.Checked And ReportName = "Vendor 1099" Then
                    If strFilter.Trim.Length > 0 Then
                        strFilter &= " and "
                    End If
                    strFilter &= "{VendorYTD.Calendar_YTD_Pmts} >= 600 and {Vendor.type}<> 'C'"

                End If


            Case "Work Order Form", "Work Order Status", "Work Order Summary"
                ' When the selector text contains Global, the status test replaces the scope, and
                ' All then returns whatever stage two built. Otherwise the status is appended, and
                ' the work order number is limited to the inclusive range between the two
                ' spinners. In both branches Closed maps to 0, Invoiced to 1 and Open to 2.
                If UsrPropSelect1.ComboBox1.Text.Contains("Global") Then
                    Select Case cmbOpt1.Text
                        Case "All"
                        Case "Closed"
                            strFilter = "{WorkOrder.Status}=0"
                        Case "Open"
                            strFilter = "{WorkOrder.Status}=2"
                        Case "Invoiced"
                            strFilter = "{WorkOrder.Status}=1"
                    End Select

                Else

                    Select Case cmbOpt1.Text
                        Case "All"
                        Case "Closed"
                            strFilter &= " and {WorkOrder.Status}=0"
                        Case "Open"
                            strFilter &= " and {WorkOrder.Status}=2"
                        Case "Invoiced"
                            strFilter &= " and {WorkOrder.Status}=1"
                    End Select
                    strFilter &= " and {WorkOrder.WO_Nbr} >= " & NumericUpDown1.Value.ToString & " and {WorkOrder.WO_Nbr} <= " & NumericUpDown2.Value.ToString

                End If
            Case "Ticklers"
                ' Ticklers ignore the scope and start from an inclusive Date_Event range. Done
                ' keeps completed items, and any other choice except All keeps open ones. A
                ' cmbOpt2 value other than All limits rows to that assignee.
                strFilter = "{Tickler.Date_Event} >= #" & dtStart.Value.ToShortDateString _
                  & "# and {Tickler.Date_Event} <= #" & dtEnd.Value.ToShortDateString & "#"

                Select Case cmbOpt1.Text
                    Case "All"
                    Case "Done"
                        strFilter &= " and {Tickler.Completed} = true"
                    Case Else
                        strFilter &= " and {Tickler.Completed} = false"
                End Select
                Select Case cmbOpt2.Text
                    Case "All"
                    Case Else
                        strFilter &= " and {Tickler.Assigned_to} = '" & cmbOpt2.Text.Replace("'", "''") & "'"
                End Select
            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts", "Receipt", "Receipts Breakdown"

                ' The untrimmed name is compared here, and single receipts skip the status and
                ' date limits. Receipts to be Posted takes PostStatus 0 and filters on Entry_Date.
                ' All Receipts and NSF/Reversed Receipts filter on PostDate, and the latter also
                ' keeps only PostStatus 3 or 4.
                If ReportName <> "Receipt" Then
                    Select Case ReportName.Trim
                        Case "Receipts to be Posted"

                            strFilter &= " and {Receipts.PostStatus}=0"
                            strFilter &= " and {Receipts.Entry_Date} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {Receipts.Entry_Date} <= #" & dtEnd.Value.ToShortDateString & "#"
                        Case "All Receipts"

                            strFilter &= " and {Receipts.PostDate} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {Receipts.PostDate} <= #" & dtEnd.Value.ToShortDateString & "#"
                        Case "NSF/Reversed Receipts"

                            strFilter &= " and ({Receipts.PostStatus}=4 or {Receipts.PostStatus}=3)"
                            strFilter &= " and {Receipts.PostDate} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {Receipts.PostDate} <= #" & dtEnd.Value.ToShortDateString & "#"
                    End Select
                End If
                ' Tenant narrowing applies only while cmbLimits is enabled; when it is disabled,
                ' the filter stays at scope plus the status and date conditions.
                If cmbLimits.Enabled Then
                    Select Case cmbLimits.Text
                        Case "All"
                        Case "One"
                            If cmbSortField.Text = "Name" Then
                                strFilter &= " and {Receipts.Tenant_Name} = '" & cmbTo.Text.Replace("'", "''") & "'"

                            Else
                                strFilter &= " and {Receipts.Unit_Nbr} = '" & cmbTo.Text.Replace("'", "''") & "'"
                            End If

                        Case "Some"
                            If cmbSortField.Text = "Name" Then
                                strFilter &= " and {Receipts.Tenant_Name} >= '" & cmbFrom.Text.Replace("'", "''") _
                             & "' and {Receipts.Tenant_Name} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                            Else
                                strFilter &= " and {Receipts.Unit_Nbr} >= '" & cmbFrom.Text.Replace("'", "''") _
                         & "' and {Receipts.Unit_Nbr} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                            End If
                    End Select
                End If
            Case "One Time Charges", "All Charges", "Charges to be Posted", "Charges by Account"

                ' One Time Charges takes type 3 only; the other three take type 3 or any type
                ' above 5. A non-null Post_date marks a posted charge, while a null date or one
                ' before 1/1/1950 counts as not yet posted.
                Select Case ReportName.Trim
                    Case "One Time Charges"
                        strFilter &= " and {Tcharge.type} = 3 and not isnull({Tcharge.Post_date})"
                    Case "All Charges", "Charges by Account"
                        strFilter &= " and ({Tcharge.type} = 3 or {Tcharge.type} > 5) and not isnull({Tcharge.Post_date})"
                    Case "Charges to be Posted"

                        strFilter &= " and ({Tcharge.type} = 3 or {Tcharge.type} > 5) and( isnull({Tcharge.Post_date}) or {Tcharge.Post_date} < #1/1/1950#) "
                End Select
                If cmbLimits.Enabled Then
                    Select Case cmbLimits.Text
                        Case "All"
                        Case "One"
                            If cmbSortField.Text = "Name" Then
                                strFilter &= " and {Tcharge.Tenant_Name} = '" & cmbTo.Text.Replace("'", "''") & "'"

                            Else
                                strFilter &= " and {Tcharge.Unit_Nbr} = '" & cmbTo.Text.Replace("'", "''") & "'"
                            End If

                        Case "Some"
                            If cmbSortField.Text = "Name" Then
                                strFilter &= " and {Tcharge.Tenant_Name} >= '" & cmbFrom.Text.Replace("'", "''") _
                             & "' and {Tcharge.Tenant_Name} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                            Else
                                strFilter &= " and {Tcharge.Unit_Nbr} >= '" & cmbFrom.Text.Replace("'", "''") _
                         & "' and {Tcharge.Unit_Nbr} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                            End If
                    End Select
                End If
                ' Each charge report ends with an inclusive Chg_Date range from dtStart to dtEnd.
                strFilter &= " and {Tcharge.Chg_Date} >= #" & dtStart.Value.ToShortDateString & "#" _
               & " and {Tcharge.Chg_Date}<= #" & dtEnd.Value.ToShortDateString & "#"

            Case "Deposit Slips"
                ' Deposit slips always scope by group, replacing whatever stage two built from the
                ' selector.
                strFilter = "cstr({" & strTable & "." & strGroup & "}) ='{guid {" & guGroup.ToString & "}}'"

                ' cmbOpt2 chooses the key: entry date, post date or deposit number. When both ends
                ' of the range are equal a single equality test is used; otherwise the range is
                ' inclusive.
                Select Case cmbOpt2.Text
                    Case "Date Entered"
                        If dtEnd.Value = dtStart.Value Then
                            strFilter &= " and {Receipts.Entry_date} = #" & dtStart.Value.ToShortDateString & "# "
                        Else

                            strFilter &= " and {Receipts.Entry_date} >= #" & dtStart.Value.ToShortDateString & "# and {Receipts.Entry_date} <= #" _
                             & dtEnd.Value.ToShortDateString & "#"
                        End If
                    Case "Date Posted"
                        If dtEnd.Value = dtStart.Value Then
                            strFilter &= " and {Receipts.Postdate} = #" & dtStart.Value.ToShortDateString & "# "
                        Else

                            strFilter &= " and {Receipts.Postdate} >= #" & dtStart.Value.ToShortDateString _
                       & "# and {Receipts.Postdate} <= #" & dtEnd.Value.ToShortDateString & "#"
                        End If
                    Case "Deposit Number"
                        If NumericUpDown1.Value = NumericUpDown2.Value Then
                            strFilter &= " and {Receipts.DepositNumber} = " & NumericUpDown1.Value.ToString

                        Else

                            strFilter &= " and {Receipts.DepositNumber} >= " & NumericUpDown1.Value.ToString _
                             & " and {Receipts.DepositNumber} <= " & NumericUpDown2.Value.ToString
                        End If
                    Case "Undeposited"
                        ' Undeposited first runs UpdateReceipts for the current receipt row's
                        ' group with NumericUpDown1's value, then refills the Receipts table, and
                        ' then filters on that same deposit number. Building this filter therefore
                        ' changes data, and each call to SetFilter repeats the update.
                        UpdateReceipts(ReceiptsBindingSource1.Current!Group_ID, NumericUpDown1.Value)
                        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
                        strFilter &= " and {Receipts.DepositNumber} = " & NumericUpDown1.Value.ToString

                End Select

                ' The check box keeps only payment types below 3.
                If CheckBox1.Checked Then
                    strFilter &= " and {receipts.PmtType} < 3"
                End If


            Case "Tracking History", "Tracking Details", "Tracking Summary"

                Select Case cmbOpt1.Text
                    Case "All"
                        strFilter = "not isnull({Violations.Status})"
                    Case Else
                        If strFilter > "" Then
                            strFilter &= " and "
                        End If
                        strFilter &= "{Violations.Status} = '" & cmbOpt1.Text.Replace("'", "''") & "'"
                End Select
                strFilter = strFilter

            Case "Checks to be Posted", "Checks to be Printed", "Unreconciled Checks", "Voided and Deleted Checks", "Checks by Number"
                ' Check reports ignore the stage-two scope. They require a type other than 3, the
                ' cash account chosen in UsrAcct2 and the current group; the template report below
                ' keeps only type 3.
                strFilter = "{Checks.type}<>3 and {Checks.Cash_account} = '" & _
                   UsrAcct2.Account.ToString & "' and cstr({checks.group_id}) ='{guid {" & guGroup.ToString & "}}' "
                ' cmbopt3 set to Date filters on entry date; anything else filters on check
                ' number. val() makes the comparison numeric, since as text 100 would sort before
                ' 99.
                If cmbopt3.Text = "Date" Then
                    strFilter &= " and {checks.entry_date} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {checks.entry_date}<= #" & dtEnd.Value.ToShortDateString & "#"
                Else
                    strFilter &= " and val({checks.cHECK_NBR}) >= " & NumericUpDown1.Value.ToString _
                     & " and VAL({checks.cHECK_NBR})<= " & NumericUpDown2.Value.ToString


                End If
                ' Printed is tested before Posted, and the first matching word wins. Checks to be
                ' Printed keeps system-printed checks not yet printed with PostStatus below 2;
                ' Posted wants 0, Unreconciled wants 1 and not reconciled, and Voided wants 2.
                ' Checks by Number gets no status test.
                If ReportName.Contains("Printed") Then
                    strFilter &= " and {Checks.SystemPrint} = true and {Checks.Print}=false and {Checks.PostStatus} <2"
                ElseIf ReportName.Contains("Posted") Then
                    strFilter &= " and {Checks.PostStatus} =0"
                ElseIf ReportName.Contains("Unreconciled") Then
                    strFilter &= " and {Checks.Reconciled} =false and {Checks.PostStatus}=1"
                ElseIf ReportName.Contains("Voided") Then
                    strFilter &= " and {Checks.PostStatus} =2"
                End If



            Case "All Disbursements"
                ' Uses the same base and date or number range as the check reports, without a
                ' status test.
                strFilter = "{Checks.type}<>3 and {Checks.Cash_account} = '" & _
                   UsrAcct2.Account.ToString & "' and cstr({checks.group_id}) ='{guid {" & guGroup.ToString & "}}' "
                If cmbopt3.Text = "Date" Then
                    strFilter &= " and {checks.entry_date} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {checks.entry_date}<= #" & dtEnd.Value.ToShortDateString & "#"
                Else
                    strFilter &= " and VAL({checks.cHECK_NBR}) >= " & NumericUpDown1.Value.ToString _
                     & " and VAL({checks.cHECK_NBR})<= " & NumericUpDown2.Value.ToString
                End If
            Case "Disbursements to be Posted"
                ' Uses the same base again, with PostStatus 0 appended in either branch.
                strFilter = "{Checks.type}<>3 and {Checks.Cash_account} = '" & _
                   UsrAcct2.Account.ToString & "' and cstr({checks.group_id}) ='{guid {" & guGroup.ToString & "}}' "
                If cmbopt3.Text = "Date" Then
                    strFilter &= " and {checks.entry_date} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {checks.entry_date}<= #" & dtEnd.Value.ToShortDateString & "# and {Checks.PostStatus} =0"
                Else
                    strFilter &= " and VAL({checks.cHECK_NBR}) >= " & NumericUpDown1.Value.ToString _
                     & " and VAL({checks.cHECK_NBR})<= " & NumericUpDown2.Value.ToString _
                     & " and {Checks.PostStatus} =0"
                End If
            Case "Check Templates (Permanent Checks)"
                ' Templates keep only type 3 with the chosen cash account and group, and no date
                ' or number range.
                strFilter = "{Checks.type}=3 and {Checks.Cash_account} = '" & _
                             UsrAcct2.Account.ToString & "' and cstr({checks.group_id}) ='{guid {" & guGroup.ToString & "}}' "
            Case "Cash Flow Statement"
                ' Adds an inclusive transaction-date range from dtStart to dtEnd to the stage-two
                ' scope.
                strFilter &= " and  {trans.Trans_date} >= #" & dtStart.Value.ToShortDateString _
                 & "# and {trans.trans_date}<= #" & dtEnd.Value.ToShortDateString & "#"
            Case "Ledger Account History"
                ' Drops rows whose table and field from stage one hold the empty GUID.
                strFilter &= " and cstr({" & strTable & "." & strField & "}) <> '{guid {" & Guid.Empty.ToString & "}}'"

            Case "Consolidated Account Balance"
                ' Stage one forced group scope for this report; this keeps only the account chosen
                ' in UsrAcct1.
                strFilter &= " and {GLAccts.Account} ='" & UsrAcct1.Account.ToString & "'"

            Case "Consolidated Account Journal"
                ' Keeps the UsrAcct1 account's transactions across the group within the inclusive
                ' date range.
                strFilter &= " and {Trans.Account} ='" & UsrAcct1.Account.ToString & "' and  {trans.Trans_date} >= #" & dtStart.Value.ToShortDateString _
                 & "# and {trans.trans_date}<= #" & dtEnd.Value.ToShortDateString & "#"
            Case "List Journals"
                ' cmbOpt1 maps to transaction source codes: JE or GJ for the general journal, MR,
                ' MD, CR and CD for the receipt and disbursement views, and anything but BF for
                ' the daily views. The recurring and unposted choices test OnJournal.Recur
                ' instead; they match the texts that made stage one pick OnJournal.
                Select Case cmbOpt1.Text
                    Case "General Journal"

                        strFilter &= " and ( {Trans.Source_Cd} = 'JE' or {Trans.Source_Cd} = 'GJ')"

                    Case "General Journal - Recurring"

                        strFilter &= " and {OnJOurnal.Recur}"
                    Case "General Journal - Unposted"

                        strFilter &= " and {OnJOurnal.Recur} = False"


                    Case "Daily Transactions"

                        strFilter &= " and {Trans.Source_Cd} <> 'BF'"

                    Case "Miscellaneous Receipts"

                        strFilter &= " and {Trans.Source_Cd} = 'MR'"
                    Case "Miscellaneous Disbursements"

                        strFilter &= " and {Trans.Source_Cd} = 'MD'"

                    Case "Daily Transactions - Diagnostic"

                        strFilter &= " and {Trans.Source_Cd} <> 'BF'"
                    Case "Miscellaneous and Cash Receipts"

                        strFilter &= " and ({Trans.Source_Cd} = 'MR' or  {Trans.Source_Cd} = 'CR')"
                    Case "Miscellaneous and Cash Disbursements"

                        strFilter &= " and ({Trans.Source_Cd} = 'MD' or  {Trans.Source_Cd} = 'CD')"
                End Select

                ' The account range runs from UsrAcct1 to UsrAcct2 inclusive, compared as quoted
                ' text.
                strFilter &= " and ({" & strTable & ".account} >= '" & UsrAcct1.Account _
                & "' and  {" & strTable & ".account} <= '" & UsrAcct2.Account & "')"
                ' OnJournal rows carry OJ_Date while Trans rows carry Trans_Date, so the date
                ' column follows the table picked in stage one.
                If strTable.ToUpper = "ONJOURNAL" Then
                    strFilter &= " AND ({" & strTable & ".OJ_Date} >= #" & dtStart.Value.ToShortDateString _
                 & "# and {" & strTable & ".OJ_Date} <= #" & dtEnd.Value.ToShortDateString & "#)"
                Else
                    strFilter &= " AND ({" & strTable & ".Trans_Date} >= #" & dtStart.Value.ToShortDateString _
                     & "# and {" & strTable & ".Trans_Date} <= #" & dtEnd.Value.ToShortDateString & "#)"
                End If

            Case "Owner Labels", "Board Labels"
                ' The label reports use SQL-style text led by where. One and Some assign a new
                ' string here, so in those cases the result holds only the owner-name test.
                strFilter = " where " & strAcctSel
                If cmbLimits.Enabled Then
                    Select Case cmbLimits.Text
                        Case "All"
                        Case "One"
                            strFilter = " and Owner.Name = '" & cmbTo.Text.Replace("'", "''") & "'"

                        Case "Some"
                            strFilter = " and Owner.Name >= '" & cmbFrom.Text.Replace("'", "''") _
                                & "' and Owner.Name <= '" & cmbTo.Text.Replace("'", "''") & "'"

                    End Select
                End If

            Case "Tenant Labels", "Member Labels"
                ' A where clause is built only while cmbLimits is enabled: All uses the SQL-style
                ' scope, and One and Some test Displayname alone.
                If cmbLimits.Enabled Then
                    Select Case cmbLimits.Text
                        Case "All"
                            strFilter = " where " & strAcctSel
                        Case "One"
                            strFilter = " where Displayname = '" & cmbTo.Text.Replace("'", "''") & "'"

                        Case "Some"
                            strFilter = " where Displayname >= '" & cmbFrom.Text.Replace("'", "''") _
                                            & "' and Displayname <= '" & cmbTo.Text.Replace("'", "''") & "'"

                    End Select
                End If
            Case "Vendor Labels"
                ' For vendor labels, All clears the filter, and One and Some test Vendor_name
                ' alone.
                If cmbLimits.Enabled Then
                    Select Case cmbLimits.Text
                        Case "All"
                            strFilter = ""
                        Case "One"
                            strFilter = " where Vendor_name = '" & cmbTo.Text.Replace("'", "''") & "'"

                        Case "Some"
                            strFilter = " where Vendor_name >= '" & cmbFrom.Text.Replace("'", "''") _
                                            & "' and Vendor_name <= '" & cmbTo.Text.Replace("'", "''") & "'"
                    End Select
                End If
            Case "Rent Increases", "Lease Expiration"
                ' Narrowing is by display name only. Only Lease Expiration adds a date range,
                ' keeping leases that expire from dtStart to dtEnd inclusive.
                Select Case cmbLimits.Text
                    Case "All"
                    Case "One"
                        strFilter &= " and {Tenant.Displayname} = '" & cmbTo.Text.Replace("'", "''") & "'"

                    Case "Some"
                        strFilter &= " and {Tenant.Displayname} >= '" & cmbFrom.Text.Replace("'", "''") _
                            & "' and {Tenant.Displayname} <= '" & cmbTo.Text.Replace("'", "''") & "'"

                End Select
                If ReportName = "Rent Increases" Then

                Else
                    strFilter &= " and {Leases.lease_Expir_Date} >= #" & dtStart.Value.ToShortDateString _
                        & "# and {Leases.lease_Expir_Date}  <= #" & dtEnd.Value.ToShortDateString & "#"
                End If
            Case "Tenant List", "Member List", "Directory", "Rent Roll", "Rent Recap", "Rent Detail", "Security Deposits", "Occupant Status", "Assessment Roll", "Assessment Recap", "Assessment Detail"
                ' Narrowing clauses are written to both the formula and strAcctSel, but only the
                ' formula is returned from this case.
                If cmbLimits.Enabled Then
                    If cmbSortField.Text = "Name" Then
                        Select Case cmbLimits.Text
                            Case "All"
                            Case "One"
                                strFilter &= " and {Tenant.Displayname} = '" & cmbTo.Text.Replace("'", "''") & "'"
                                strAcctSel &= " and Tenant.Displayname = '" & cmbTo.Text.Replace("'", "''") & "'"


                            Case "Some"
                                strFilter &= " and {Tenant.Displayname} >= '" & cmbFrom.Text.Replace("'", "''") _
                                    & "' and {Tenant.Displayname} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                                strAcctSel &= " and Tenant.Displayname >= '" & cmbFrom.Text.Replace("'", "''") _
                                    & "' and Tenant.Displayname <= '" & cmbTo.Text.Replace("'", "''") & "'"
                        End Select
                    Else
                        Select Case cmbLimits.Text
                            Case "All"
                            Case "One"
                                strFilter &= " and {Tenant.Unit_Nbr} = '" & cmbTo.Text.Replace("'", "''") & "'"
                                strAcctSel &= " and Tenant.Unit_Nbr = '" & cmbTo.Text.Replace("'", "''") & "'"
                            Case "Some"
                                strFilter &= " and {Tenant.Unit_Nbr} >= '" & cmbFrom.Text.Replace("'", "''") _
                                    & "' and {Tenant.Unit_Nbr} <= '" & cmbTo.Text.Replace("'", "''") & "'"
                                strAcctSel &= " and Tenant.Unit_Nbr = '" & cmbTo.Text.Replace("'", "''") & "'"
                        End Select
                    End If
                End If

                ' The amounts-owing option keeps positive balances, and Prepaid in cmbOpt1 keeps
                ' negative ones.
                If cmbOpt2.Text = "Only Residents with Amounts Owing" Then
                    strFilter &= " and {Tenant.Current_Balance} >0"
                    strAcctSel &= " and Tenant.Current_Balance >0"
                End If

                ' Tenant and member lists require TenantAlternates.Alternate to be true, unless
                ' cmbOpt1 is Address Only or mentions Manager.
                If (ReportName.Trim = "Tenant List" Or ReportName.Trim = "Member List") And cmbOpt1.Text <> "Address Only" And Not cmbOpt1.Text.Contains("Manager") Then
                    strFilter &= " and {TenantAlternates.Alternate}"
                End If
                If cmbOpt1.Text.Contains("Prepaid") Then
                    strFilter &= " and {Tenant.Current_Balance} <0"
                    strAcctSel &= " and Tenant.Current_Balance <0"
                End If
                ' Status 0 is required for the tenant and member lists and for names containing
                ' Roll. Because Rent Roll is caught earlier, within this case that means
                ' Assessment Roll.
                If ReportName.Trim = "Tenant List" Or ReportName.Trim = "Member List" Or ReportName.Contains("Roll") Then
                    strFilter &= " and {Tenant.Status} = 0"
                End If
            Case "Vendor Ledger"
                ' The vendor ledger starts from the SQL-style scope and appends the vendor-name
                ' narrowing to it.
                strFilter = strAcctSel
                If cmbLimits.Enabled Then

                    Select Case cmbLimits.Text
                        Case "All"

                        Case "One"
                            strFilter &= " where Vendor_name = '" & cmbTo.Text.Replace("'", "''") & "'"
                        Case "Some"
                            strFilter &= " and  Vendor_name >= '" & cmbFrom.Text.Replace("'", "''") _
                                    & "' and Vendor_name <= '" & cmbTo.Text.Replace("'", "''") & "'"
                    End Select
                End If
        End Select
        ' The caller receives whatever string the matching case left in strFilter.
        Return strFilter
    End Function


End Class
