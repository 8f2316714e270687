' Lays out the options panel of frmReports for the report that ReportName names. FormatInterface
' first returns every option control to one common hidden or default state. A Select Case on the
' trimmed report name then shows, labels, positions and fills only the controls that report uses,
' and a closing block lines up the date pickers, number boxes and consolidate check box under
' lblStart. Defaults come from shared state: gPostingDate, guGroupID, oSql, iOpt, the selected
' TreeView1 node and the current rows of frmMain's CheckBookBindingSource and
' PropertyBindingSource. Controls keep whatever an earlier call left unless the reset or the
' chosen case sets them, so the method must run in full whenever the report changes, and the
' closing block must run after the cases.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms.ListView
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports ICSharpCode.SharpZipLib.Zip
Imports System.IO
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments, so ReportName must be set before this is called; every choice below
    ''' reads it along with the tree selection and the shared posting and group values. The work has
    ''' three stages. A baseline pass stops options one report turned on from lingering into the
    ''' next. The Select Case changes only what its report needs. The closing lines then place the
    ''' date and number boxes relative to wherever the case left lblStart.
    ''' </summary>
    Public Sub FormatInterface()

        ' Loop counter, used only to copy the assignee list into cmbOpt2 for Ticklers.
        Dim i As Integer
        ' Set in the Management Fees case to cmbOpt1.Items itself, so clearing and adding through
        ' it changes cmbOpt1's list directly.
        Dim ab As ComboBox.ObjectCollection


        ' The baseline begins here, and every Case starts from these values. A setting that one
        ' case changes should also be reset here, or it carries into later reports that never
        ' touch it.
        UsrPropSelect1.Enabled = True
        Label1.Text = "Property:"
        cmbSortField.Items.Clear()
        ' The global entry in the property selector is off by default; the delinquency, vendor,
        ' 1099, work order, tracking, directory and list cases turn it back on.
        UsrPropSelect1.ShowGlobal = False
        cmbSortOrder.Visible = True
        cmbSortField.Visible = True
        cmbSortOrder.Enabled = True
        ' The sort field starts disabled and (cleared above) empty. A case that offers sorting
        ' adds its own items, usually Name and Unit, and enables it.
        cmbSortField.Enabled = False
        cmbLimits.Enabled = True
        GroupBox3.Visible = False
        ckPageBreak.Enabled = False
        ' Page break starts checked but hidden and disabled. The billing register/summary branch
        ' and the aged receivables case show it. The vendor ledger case gives it its own text and
        ' enables it.
        ckPageBreak.Checked = True
        ckPageBreak.Text = "New page after every property"
        ckPageBreak.Visible = False
        ckConsolidate.Left = cmbOpt1.Left
        ' ckConsolidate goes back to the first option column at Top 178. Cases may move it, and
        ' the closing block moves it again below dtEnd when dtEnd is enabled.
        ckConsolidate.Top = 178
        ckConsolidate.Checked = False
        ckConsolidate.Visible = False

        ' Both panels are reopened because many cases collapse one of them; without this, a panel
        ' collapsed for one report would stay hidden for the next.
        SplitContainer3.Panel2Collapsed = False
        SplitContainer4.Panel1Collapsed = False

        ' Default splitter positions. Cases with few option rows shrink SplitContainer4 to 51, and
        ' the delinquency and billing cases set it to 180.
        SplitContainer4.SplitterDistance = 215
        SplitContainer3.SplitterDistance = 25
        ' Keeps the third option label level with its combo; some cases later use lblopt3.Top as
        ' an anchor for the date block.
        lblopt3.Top = cmbopt3.Top

        ' Every option row after the first starts hidden, and each case shows only the rows it
        ' labels and fills.
        cmbOpt2.Visible = False
        cmbopt3.Visible = False
        cmbOpt4.Visible = False
        cmbOpt5.Visible = False

        lblOpt2.Visible = False
        lblopt3.Visible = False
        lblOpt4.Visible = False
        lblOpt5.Visible = False
        cmbOpt5.Visible = False
        Button1.Visible = False

        ' Both account pickers start hidden. Cases that need an account range or a cash account
        ' show them and place them on an option row.
        UsrAcct1.Visible = False
        UsrAcct2.Visible = False

        lblStart.Visible = False
        ' Date label texts are restored because cases rename them, for example to "From:"/"To:"
        ' for work orders or "Row:"/"Column:" for labels.
        lblStart.Text = "Starting Date:"
        lblEnd.Visible = False
        Button1.Width = 94
        lblEnd.Text = "Ending Date:"
        ' Default row for the date block, 30 below the fourth option row. Cases that use dates
        ' usually move lblStart, and the closing block positions dtStart, lblEnd, dtEnd and the
        ' number boxes from it.
        lblStart.Top = cmbOpt4.Top + 30

        ' Date pickers and number boxes start hidden; each case that needs a range shows the pair
        ' it uses.
        dtEnd.Visible = False
        dtStart.Visible = False
        NumericUpDown1.Visible = False
        NumericUpDown2.Visible = False

        ' SplitContainer3's first panel is reopened here because the Deposit Slips case collapses
        ' it; SplitContainer4's first panel is set open a second time with the same effect.
        SplitContainer3.Panel1Collapsed = False
        SplitContainer4.Panel1Collapsed = False

        UsrPropSelect1.Enabled = True

        ' The SQL button starts disabled, and only the label reports enable it.
        btnSql.Enabled = False
        cmbOpt1.Visible = True
        lblOpt1.Visible = True
        ' Every option list is emptied, so each case can fill its lists with Add without picking
        ' up items from the previous report.
        cmbOpt1.Items.Clear()
        cmbOpt2.Items.Clear()
        cmbopt3.Items.Clear()
        cmbOpt4.Items.Clear()
        cmbOpt5.Items.Clear()
        ' Baseline Top for the fifth option row; the Budgeting case moves it below the account
        ' pickers.
        cmbOpt5.Top = 128

        ' CheckBox1 starts hidden in the first option column; cases that use it set their own Top
        ' and Text.
        CheckBox1.Visible = False
        CheckBox1.Left = ckConsolidate.Left
        lblExtra.Left = lblOpt1.Left
        lblExtra.Width = lblOpt1.Width
        lblExtra.Visible = False
        ' The property selector shows its select control by default; only the 1099 reports hide
        ' it.
        UsrPropSelect1.HideSelect = False
        UsrPropSelect1.ShowGlobal = False


        ' When the property selector has any entries, the entry at index 1 becomes the starting
        ' selection. Several cases below change it again only when an entry past index 0 is
        ' already selected.
        If UsrPropSelect1.ComboBox1.Items.Count > 0 Then _
            UsrPropSelect1.ComboBox1.SelectedIndex = 1

        ' Free-text boxes start hidden; the coupon, billing, custom and ad hoc cases show the ones
        ' they use.
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        ' The custom and ad hoc reports' file and the bill message share these boxes: each report starts with them empty.
        TextBox3.Text = "" : TextBox4.Text = ""
        ' The ad hoc editor button is hidden, and Button2 is enabled for every report except Ad
        ' Hoc, which disables it.
        btnAdHoc.Visible = False
        Button2.Enabled = True
        ' Baseline position and size for Button1 and TextBox3, which Custom Reports, Ad Hoc and
        ' the billing bills each rearrange. TextBox3 goes back to editable because Ad Hoc makes it
        ' read-only.
        Button1.Left = 218
        TextBox3.ReadOnly = False
        TextBox3.Width = 124
        ' No case below enables ckConsolidate again; cases only make it visible, so it always
        ' appears disabled.
        ckConsolidate.Enabled = False
        ' The panel stays usable only while oSql holds no text, because no string compares below
        ' the empty one and Nothing compares as empty in Visual Basic.
        SplitContainer3.Enabled = oSql <= ""

        ' The trimmed name chooses one case, and a name matching no case falls to Case Else and
        ' keeps the baseline. A name listed in two cases is handled only by the first, because
        ' Select Case stops at the first match.
        Select Case ReportName.Trim
            Case "Custom Reports"
                ' Only one option row is used, so SplitContainer4 shrinks to 51 and
                ' SplitContainer3's second panel collapses. TextBox3 takes cmbOpt1's place to hold
                ' the custom report's file, and Button1 becomes a narrow "..." button at the right
                ' end of that row.
                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True
                lblOpt1.Text = "Custom Report:"
                TextBox3.Visible = True
                TextBox3.Top = cmbOpt1.Top
                Button1.Top = cmbOpt1.Top
                Button1.Width = 30
                ' Puts the button flush with the right edge of cmbOpt1. For example, Left 100 and
                ' Width 200 give a right edge of 300, so the 30-wide button starts at 270.
                Button1.Left = (cmbOpt1.Left + cmbOpt1.Width) - Button1.Width
                Button1.Text = "..."
                ' Fills the space left of the button with a 5-pixel gap, measured from TextBox1's
                ' left edge. With TextBox1.Left at 100 and Button1.Left at 270, the width comes to
                ' 165.
                TextBox3.Width = Button1.Left - TextBox1.Left - 5
                Button1.Visible = True
                cmbOpt1.Visible = False

            Case "Management Fees"

                ' The start date goes on option row 2 and the end date on row 3. The closing block
                ' re-places both pickers from lblStart, so lblStart.Top is what decides their
                ' final rows.
                lblStart.Top = lblOpt2.Top
                lblStart.Text = "Starting Date:"
                lblStart.Visible = True
                lblEnd.Visible = True
                lblEnd.Text = "Ending Date:"

                dtStart.Enabled = True
                dtStart.Visible = True
                dtStart.Top = cmbOpt2.Top
                dtEnd.Top = cmbopt3.Top
                dtEnd.Visible = True

                ' Opens the range at the start of the fiscal year that holds the posting date. If
                ' Fiscal_Begin lies four months after gPostingDate, it steps back one year, so
                ' dtStart lands eight months before the posting date. The end date is the posting
                ' date.
                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate
                ' The format list is rebuilt through ab, which is cmbOpt1's own item collection.
                ab = cmbOpt1.Items
                With ab
                    .Clear()
                    .Add("Fees Summary")
                    .Add("Management Account Recap")
                End With
                ' Index 1 makes "Management Account Recap" the default format.
                cmbOpt1.SelectedIndex = 1
                lblOpt1.Text = "Format:"
                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                ' CheckBox1 is placed on row 4 and given its text here, but this case does not
                ' make it visible.
                CheckBox1.Top = cmbOpt4.Top
                CheckBox1.Text = "Separate page for every Property"
                GroupBox3.Visible = True


            Case "Ad Hoc"

                ' SplitContainer4's first panel collapses. TextBox3 becomes a read-only display of
                ' the ad hoc report chosen through Button1 ("Open..."). btnAdHoc sits one row
                ' lower with the same left edge and width, for creating or editing a report.
                ' Button2 is disabled for this report.
                SplitContainer4.Panel1Collapsed = True
                cmbOpt1.Visible = False
                TextBox3.Visible = True
                TextBox3.ReadOnly = True
                TextBox3.Top = cmbOpt1.Top
                Button1.Top = cmbOpt1.Top
                Button1.Text = "Open..."
                btnAdHoc.Left = Button1.Left
                btnAdHoc.Width = Button1.Width
                btnAdHoc.Text = "New/Edit"
                btnAdHoc.Visible = True
                Button1.Visible = True
                GroupBox3.Visible = True
                btnAdHoc.Top = cmbOpt2.Top
                lblOpt1.Text = "Ad Hoc Report:"
                Button2.Enabled = False


            ' Offers only sorting (Name or Unit) with the first sort order and first limit
            ' selected, and no extra option rows. The "Details" case below is set up the same way.
            Case "Unit/Tenant CAM Detail", "Unit/Tenant CAM Summary"
                btnSql.Enabled = False
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0

            Case "Details"
                btnSql.Enabled = False
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0

            ' Adds the same Name/Unit sorting plus an Item Order row for ascending or descending
            ' dates, and a start date. dtEnd stays hidden, so only the lower bound of the ledger
            ' range is offered.
            Case "Tenant Ledger", "Member Ledger"
                btnSql.Enabled = False
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                GroupBox3.Visible = True
                cmbOpt1.Visible = True
                cmbOpt1.Enabled = True
                lblOpt1.Text = "Item Order:"
                lblOpt1.Visible = True
                cmbOpt1.Items.Add("Date Ascending")
                cmbOpt1.Items.Add("Date Descending")
                cmbOpt1.Text = "Date Ascending"
                lblStart.Top = lblOpt2.Top
                lblStart.Visible = True
                dtStart.Visible = True
                ' The start date defaults to exactly one year before the posting date.
                dtStart.Value = DateAdd(DateInterval.Year, -1, gPostingDate)
                lblStart.Text = "Start Date:"

            Case "Delinquent Tenants", "Delinquent Members"

                ' SplitContainer4 widens to 180, the limit choice is disabled, and the property
                ' selector offers its global entry. The two delinquency reports share this setup.
                SplitContainer4.SplitterDistance = 180
                cmbSortField.Enabled = True
                GroupBox3.Visible = True
                cmbLimits.Enabled = False
                UsrPropSelect1.ShowGlobal = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                lblOpt1.Text = "Format:"
                lblOpt1.Visible = True
                lblOpt2.Visible = True
                cmbOpt1.Items.Add("Simplified")
                cmbOpt1.Items.Add("Standard")
                cmbOpt1.Text = "Standard"
                cmbOpt2.Visible = False
                ' The minimum-days-late box replaces the hidden cmbOpt2 on row 2, with a range of
                ' 1 to 365 and a default of 5. The closing block skips repositioning the number
                ' boxes for these two report names, so it stays on row 2.
                NumericUpDown1.Top = cmbOpt2.Top
                NumericUpDown1.Maximum = 365
                NumericUpDown1.Minimum = 1
                NumericUpDown1.Value = 5
                NumericUpDown1.Visible = True
                lblOpt2.Text = "Min. Days Late:"
                ckConsolidate.Visible = True

            ' Coupon books take a span (one to twelve months, twelve by default), a stub format on
            ' row 2, a start date on row 3 and a free-text message on row 4.
            Case "Coupon Books"
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                GroupBox3.Visible = True
                lblOpt1.Text = "Coupons:"
                cmbOpt1.Items.Add("One Month")
                cmbOpt1.Items.Add("Three Months")
                cmbOpt1.Items.Add("Six Months")
                cmbOpt1.Items.Add("Twelve Months")
                cmbOpt1.Text = "Twelve Months"
                cmbOpt2.Items.Add("With Stub")
                cmbOpt2.Items.Add("Without Stub")
                cmbOpt2.Visible = True
                cmbOpt2.Text = "With Stub"
                lblOpt2.Text = "Format:"
                lblOpt2.Visible = True
                lblStart.Top = cmbopt3.Top
                lblStart.Visible = True
                dtStart.Visible = True
                ' The first coupon month is the one after the posting date, passed through
                ' FirstOfMonth.
                dtStart.Value = FirstOfMonth(DateAdd(DateInterval.Month, 1, gPostingDate))
                TextBox1.Top = cmbOpt4.Top
                lblOpt4.Visible = True
                TextBox1.Visible = True
                lblOpt4.Text = "Message:"

            Case "Comments", "Alerts"

                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0

                ' Requires the selected tree node to have a parent. Under a "Tenants" or "Members"
                ' parent, the report keeps sort and limit choices with no option group. Otherwise
                ' sorting is hidden and a Scope choice between Property and Units is shown
                ' instead.
                If TreeView1.SelectedNode.Parent.Text = "Tenants" Or _
                    TreeView1.SelectedNode.Parent.Text = "Members" Then
                    cmbLimits.Enabled = True
                    GroupBox3.Visible = False
                Else
                    SplitContainer4.SplitterDistance = 51
                    cmbSortField.Visible = False
                    GroupBox3.Visible = True
                    lblOpt1.Text = "Scope:"
                    cmbOpt1.Items.Add("Property")
                    cmbOpt1.Items.Add("Units")
                    cmbOpt1.SelectedIndex = 0
                End If

            Case "Billing", "Billing Register", "Billing Summary", _
                "Rent Detail", "Assessment Detail"

                ' The billing reports share cycle, period and scope rows. Bills also get
                ' date-printed, prompt and message fields, which the register, summary and detail
                ' reports leave out.
                SplitContainer4.SplitterDistance = 180
                GroupBox3.Visible = True
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0

                lblOpt1.Text = "Billing Cycle:"
                lblOpt2.Text = "Billing Period:"
                lblopt3.Text = "Scope:"
                lblOpt4.Text = "Date Printed:"
                lblOpt5.Top = cmbOpt5.Top
                lblOpt5.Text = "Charge Prompt:"
                lblEnd.Text = "Credit Prompt:"
                lblExtra.Text = "Message:"


                lblOpt2.Visible = True
                cmbOpt2.Visible = True
                lblopt3.Visible = True
                cmbopt3.Visible = True

                ' The charge prompt, credit prompt and message boxes stack 25 pixels apart,
                ' starting at the fifth option row.
                TextBox1.Top = cmbOpt5.Top
                TextBox2.Top = TextBox1.Top + 25
                TextBox3.Top = TextBox2.Top + 25
                ' The charge prompt comes from the checkbook's Bill_Charge_Prompt when it is not
                ' DBNull. Otherwise Business = 1 gives "Association Fee" and any other value gives
                ' "Rent". The credit prompt below follows the same rule.
                If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Bill_Charge_Prompt")) Then
                    TextBox1.Text = frmMain.CheckBookBindingSource.Current("Bill_Charge_Prompt")
                Else
                    If frmMain.CheckBookBindingSource.Current("Business") = 1 Then
                        TextBox1.Text = "Association Fee"
                    Else
                        TextBox1.Text = "Rent"
                    End If
                End If

                cmbOpt1.Items.Add("Monthly")
                cmbOpt1.Items.Add("Weekly")
                cmbOpt1.Items.Add("Biweekly")
                cmbOpt1.Items.Add("Semiannually")
                cmbOpt1.Items.Add("Annually")
                cmbOpt1.Items.Add("Quarterly")
                cmbOpt1.Text = "Monthly"

                ' The period list names the posting month and the month after it, and the current
                ' month is selected.
                cmbOpt2.Items.Add("Current Month - " & GetMonthName(gPostingDate))
                cmbOpt2.Items.Add("Next Month - " & GetMonthName(DateAdd(DateInterval.Month, 1, gPostingDate)))
                cmbOpt2.SelectedIndex = 0

                cmbopt3.Items.Add("Bills with Amounts Owing")
                cmbopt3.Items.Add("All Bills")
                cmbopt3.Items.Add("Late Bills")
                cmbopt3.SelectedIndex = 0

                ' Register and Summary skip the bill-printing fields and only show the page break
                ' choice. Every other billing report, including the Detail ones, runs the first
                ' branch.
                If ReportName.Trim <> "Billing Register" And _
                    ReportName.Trim <> "Billing Summary" Then

                    cmbOpt4.Items.Add("Print Month on Bill")
                    cmbOpt4.Items.Add("Do Not Print Month on Bill")
                    cmbOpt4.SelectedIndex = 1

                    lblExtra.Top = TextBox3.Top
                    Button1.Top = TextBox3.Top
                    ' The Integer 1 And the Boolean give 1 when the name lacks "Detail" (True is
                    ' -1) and 0 when it has it, and that converts back to True or False. So Rent
                    ' Detail and Assessment Detail keep these fields hidden, while Billing shows
                    ' them.
                    Button1.Visible = 1 And Not ReportName.Contains("Detail")
                    TextBox1.Visible = 1 And Not ReportName.Contains("Detail")
                    lblOpt4.Visible = 1 And Not ReportName.Contains("Detail")
                    cmbOpt4.Visible = 1 And Not ReportName.Contains("Detail")
                    lblOpt5.Visible = 1 And Not ReportName.Contains("Detail")
                    lblEnd.Visible = 1 And Not ReportName.Contains("Detail")
                    lblExtra.Visible = 1 And Not ReportName.Contains("Detail")
                    If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Bill_Credit_Prompt")) Then
                        TextBox2.Text = frmMain.CheckBookBindingSource.Current("Bill_Credit_Prompt")
                    Else
                        If frmMain.CheckBookBindingSource.Current("Business") = 1 Then
                            TextBox2.Text = "Fee Credit"
                        Else
                            TextBox2.Text = "Rent Credit"
                        End If
                    End If

                    ' The bill message is preloaded from the current property's Billing_Memo, or
                    ' emptied when that field is DBNull.
                    If Not IsDBNull(frmMain.PropertyBindingSource.Current("Billing_Memo")) Then
                        TextBox3.Text = frmMain.PropertyBindingSource.Current("Billing_Memo")
                    Else
                        TextBox3.Text = ""
                    End If

                    TextBox2.Visible = 1 And Not ReportName.Contains("Detail")
                    TextBox3.Visible = 1 And Not ReportName.Contains("Detail")
                Else

                    ckPageBreak.Visible = True

                End If

            Case "Aged Accounts Receivable"

                ' One option row with an active/inactive filter, defaulting to "Active Only", plus
                ' a visible but disabled page break.
                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                ckPageBreak.Visible = True
                GroupBox3.Visible = True
                lblOpt1.Text = "Include:"
                cmbOpt1.Items.Add("Active Only")
                cmbOpt1.Items.Add("All")
                cmbOpt1.Items.Add("Inactive Only")
                cmbOpt1.Text = "Active Only"

            Case "Master Leases"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True
                lblOpt1.Text = "Format:"
                cmbOpt1.Items.Add("Summary")
                cmbOpt1.Items.Add("Detail")
                cmbOpt1.Text = "Summary"

            ' Potential income uses a fixed fiscal-year start and an editable end date. It also
            ' offers the scope and account-activity rows and a shown but disabled consolidate box.
            Case "Potential Income Profit and Loss"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True

                lblStart.Top = lblopt3.Top
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                ' The start picker is disabled, so it only displays the fiscal start computed
                ' below; dtEnd is the date the user may change.
                dtStart.Enabled = False
                dtEnd.Enabled = True

                dtEnd.Value = gPostingDate

                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate


                ckConsolidate.Visible = True
                ckConsolidate.Enabled = False

                lblOpt1.Text = "Format:"
                ' Moves the property selection to index 1 only when an entry past index 0 is
                ' already selected; a selection at index 0 is left alone.
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                UsrPropSelect1.ComboBox1.SelectedIndex = 1

                lblOpt1.Text = "Scope:"
                cmbOpt1.Items.Add("Month-to-Date & Year-to-Date")
                cmbOpt1.Items.Add("Month-to-Date & Quarter-to-Date")
                cmbOpt1.Items.Add("Quarter-to-Date & Year-to-Date")
                cmbOpt1.Items.Add("Previous Fiscal Year")
                cmbOpt1.Text = "Month-to-Date & Year-to-Date"


                lblOpt2.Text = "Accounts:"
                cmbOpt2.Items.Add("All Accounts")
                cmbOpt2.Items.Add("Only Accounts with Activity")
                cmbOpt2.Text = "Only Accounts with Activity"
                cmbOpt2.Visible = True
                lblOpt2.Visible = True

            ' These two reports share an account range, format, account-set and scope rows. Ledger
            ' Budget Figures adds two projected-year scopes.
            Case "Ledger Budget Figures", "Twelve Month Profit and Loss"


                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                UsrPropSelect1.ComboBox1.SelectedIndex = 1

                SplitContainer4.SplitterDistance = 51

                SplitContainer3.Panel2Collapsed = True

                ' Both account pickers are placed from row 4 down, 30 pixels apart. ckConsolidate
                ' goes 30 below the first picker, though the closing block may move it under
                ' dtEnd.
                UsrAcct1.Top = cmbOpt4.Top
                UsrAcct2.Top = UsrAcct1.Top + 30

                ckConsolidate.Top = UsrAcct1.Top + 30
                UsrAcct1.Visible = True
                UsrAcct2.Visible = True
                ' The pickers are shown but disabled, listing every account type.
                UsrAcct1.Enabled = False
                UsrAcct2.Enabled = False

                UsrAcct1.Type = usrAcct.uType.All
                UsrAcct2.Type = usrAcct.uType.All

                ' The range starts at the checkbook's Income_Low account and ends at the last
                ' entry in UsrAcct2's list.
                UsrAcct1.Account = CStr(frmMain.CheckBookBindingSource.Current("Income_Low"))
                UsrAcct2.ComboBox1.SelectedIndex = UsrAcct2.ComboBox1.Items.Count - 1

                lblOpt4.Top = UsrAcct1.Top
                lblOpt4.Text = "From:"
                lblOpt5.Top = UsrAcct2.Top
                lblOpt5.Text = "To:"

                lblOpt2.Visible = True
                lblopt3.Visible = True
                lblOpt4.Visible = True
                lblOpt5.Visible = True
                cmbOpt2.Visible = True
                cmbopt3.Visible = True

                ckConsolidate.Visible = True
                ckConsolidate.Enabled = False

                lblOpt1.Text = "Format:"
                cmbOpt1.Items.Add("Without Account Numbers")
                cmbOpt1.Items.Add("With Account Numbers")
                cmbOpt1.Text = "With Account Numbers"

                lblOpt2.Text = "Accounts:"
                cmbOpt2.Items.Add("All Accounts")
                cmbOpt2.Items.Add("Only Accounts with Activity")
                cmbOpt2.Items.Add("Custom Accounts")
                cmbOpt2.Text = "Only Accounts with Activity"

                lblopt3.Text = "Scope:"
                cmbopt3.Items.Add("Current Calendar Year")
                cmbopt3.Items.Add("Current Fiscal Year")
                cmbopt3.Items.Add("Previous Calendar Year")
                cmbopt3.Items.Add("Previous Fiscal Year")
                ' Compared against the untrimmed name, so the projected scopes are added only when
                ' ReportName is exactly "Ledger Budget Figures".
                If ReportName = "Ledger Budget Figures" Then
                    cmbopt3.Items.Add("Projected Calendar Year")
                    cmbopt3.Items.Add("Projected Fiscal Year")
                End If
                cmbopt3.Text = "Current Calendar Year"
                GroupBox3.Visible = True

            Case "Budgeting"

                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                UsrPropSelect1.ComboBox1.SelectedIndex = 1

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True

                UsrAcct1.Top = cmbOpt4.Top
                UsrAcct2.Top = UsrAcct1.Top + 30
                ' cmbOpt5 is placed 10 below the second account picker and serves as an anchor for
                ' the dates and check box. For example, with cmbOpt4.Top 100 and a picker height
                ' of 25, UsrAcct2 sits at 130, cmbOpt5 and lblStart at 165, and CheckBox1 at 195.
                ' The closing block then puts dtStart at 165 and dtEnd at 187.
                cmbOpt5.Top = UsrAcct2.Top + UsrAcct2.Height + 10
                lblStart.Top = cmbOpt5.Top
                CheckBox1.Top = lblStart.Top + 30

                lblStart.Visible = True
                lblEnd.Visible = True
                UsrAcct1.Visible = True
                UsrAcct2.Visible = True
                UsrAcct1.Enabled = False
                UsrAcct2.Enabled = False

                UsrAcct1.Type = usrAcct.uType.AllButTotals
                UsrAcct2.Type = usrAcct.uType.AllButTotals

                ' The budget range defaults from the checkbook's Income_Low account to its
                ' Expense_High account, with totals accounts left out of both lists.
                UsrAcct1.Account = CStr(frmMain.CheckBookBindingSource.Current("Income_Low"))
                UsrAcct2.Account = CStr(frmMain.CheckBookBindingSource.Current("Expense_High"))

                CheckBox1.Text = "Use Annual Budget Totals"
                dtEnd.Visible = True
                dtStart.Visible = True
                ' As in the other financial statements, the fiscal start is shown fixed and only
                ' the end date is editable.
                dtStart.Enabled = False
                dtEnd.Enabled = True

                lblStart.Visible = True
                lblEnd.Visible = True

                dtEnd.Value = gPostingDate
                lblExtra.Top = UsrAcct2.Top
                lblExtra.Visible = True
                lblOpt4.Text = "To:"

                lblOpt2.Visible = True
                lblopt3.Visible = True
                lblOpt4.Visible = True
                lblEnd.Left = lblOpt4.Left
                lblExtra.Visible = True
                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate

                ckConsolidate.Visible = True
                ckConsolidate.Enabled = False

                lblOpt1.Text = "Scope:"



                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 1

                cmbOpt1.Items.Add("Comparative Operating Statement (Budget)")
                cmbOpt1.Items.Add("Comparative Operating Statement (Actuals)")
                cmbOpt1.Items.Add("Current and Year-to-Date")
                cmbOpt1.Items.Add("Custom Dates")
                cmbOpt1.Items.Add("Month-to-Date")
                cmbOpt1.Items.Add("Quarter-to-Date")
                cmbOpt1.Items.Add("Year-to-Date")
                cmbOpt1.Items.Add("Year Projection")
                cmbOpt1.Items.Add("Previous Year")
                cmbOpt1.Items.Add("Current and Projected")
                cmbOpt1.Text = "Year-to-Date"

                lblOpt2.Text = "Format:"
                cmbOpt2.Visible = True
                cmbOpt2.Items.Add("Without Account Numbers")
                cmbOpt2.Items.Add("With Account Numbers")
                cmbOpt2.Text = "With Account Numbers"

                cmbopt3.Visible = True
                lblopt3.Text = "Accounts:"
                cmbopt3.Items.Add("All Accounts")
                cmbopt3.Items.Add("Only Accounts with Activity")
                cmbopt3.Items.Add("Custom Accounts")
                cmbopt3.Text = "Only Accounts with Activity"

                ' The year-basis list is filled and selected but left disabled; this case does not
                ' make cmbOpt5 visible.
                cmbOpt5.Items.Add("Current Calendar Year")
                cmbOpt5.Items.Add("Current Fiscal Year")
                cmbOpt5.Items.Add("Previous Calendar Year")
                cmbOpt5.Items.Add("Previous Fiscal Year")
                cmbOpt5.Text = "Current Calendar Year"
                lblOpt5.Top = cmbOpt5.Top
                cmbOpt5.Enabled = False

                GroupBox3.Visible = True

            ' The balance sheet follows the same fixed fiscal start and editable end date, with
            ' scope, format and account-activity rows.
            Case "Balance Sheet"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True

                lblStart.Top = cmbOpt4.Top
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = False
                dtEnd.Enabled = True

                dtEnd.Value = gPostingDate


                lblOpt2.Visible = True
                lblopt3.Visible = True
                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate

                ckConsolidate.Visible = True
                ckConsolidate.Enabled = False

                lblOpt1.Text = "Scope:"
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 1


                cmbOpt1.Items.Add("Previous Year")
                cmbOpt1.Items.Add("Year-to-Date")
                cmbOpt1.Text = "Year-to-Date"

                lblOpt2.Text = "Format:"
                cmbOpt2.Visible = True
                cmbOpt2.Items.Add("Without Account Numbers")
                cmbOpt2.Items.Add("With Account Numbers")
                cmbOpt2.Text = "With Account Numbers"

                cmbopt3.Visible = True
                lblopt3.Text = "Accounts:"
                cmbopt3.Items.Add("All Accounts")
                cmbopt3.Items.Add("Only Accounts with Activity")
                cmbopt3.Text = "Only Accounts with Activity"


                GroupBox3.Visible = True

            Case "Bank Reconciliation Summary"

                SplitContainer4.Panel1Collapsed = True
                GroupBox3.Visible = True
                cmbOpt1.Items.Add("All Items")
                cmbOpt1.Items.Add("Reconciled Items")
                cmbOpt1.Items.Add("Unreconciled Items")
                ' Index 1 makes "Reconciled Items" the default filter.
                cmbOpt1.SelectedIndex = 1
                lblOpt1.Text = "Show:"


                UsrAcct1.Top = cmbOpt2.Top
                ' The cash account picker on row 2 lists default cash accounts, with PropertyID
                ' set to Guid.Empty.
                UsrAcct1.PropertyID = System.Guid.Empty
                UsrAcct1.Type = usrAcct.uType.DefaultCash
                UsrAcct1.Visible = True
                UsrAcct1.Enabled = True
                UsrAcct1.Enable = True

                ' When iOpt is 1, the reconciliation date is taken from frmReconciliation's second
                ' picker. Otherwise it is EndOfMonth of the posting date.
                If iOpt = 1 Then
                    dtEnd.Value = frmReconciliation.DateTimePicker2.Value
                Else
                    dtEnd.Value = EndOfMonth(gPostingDate)
                End If
                lblOpt2.Text = "Cash Account:"
                lblOpt2.Visible = True
                lblEnd.Text = "Rec. Date:"
                ' The closing block replaces this Top with lblStart.Top + 22. Since lblStart was
                ' set to row 2's Top, the "Rec. Date:" label and dtEnd end up 22 pixels below row
                ' 2.
                lblEnd.Top = lblOpt2.Top
                dtEnd.Enabled = True
                lblStart.Top = lblOpt2.Top
                dtEnd.Visible = True
                lblEnd.Visible = True


            ' The general ledger offers an account range on rows 2 and 3, a fixed fiscal start
            ' with an editable end, and a month, quarter or year-to-date scope.
            Case "General Ledger"


                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                UsrAcct1.Visible = True
                UsrAcct2.Visible = True
                UsrAcct1.Enable = True
                UsrAcct2.Enable = True
                lblStart.Top = cmbOpt4.Top
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = False
                dtEnd.Enabled = True
                dtEnd.Value = gPostingDate
                UsrAcct1.Top = cmbOpt2.Top
                UsrAcct2.Top = cmbopt3.Top
                lblOpt2.Visible = True
                lblopt3.Visible = True
                lblOpt2.Text = "From Account:"
                lblopt3.Text = "To Account:"

                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate
                ckConsolidate.Visible = True
                ckConsolidate.Enabled = False

                lblOpt1.Text = "Scope:"
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 1
                cmbOpt1.Items.Add("Month-to-Date")
                cmbOpt1.Items.Add("Quarter-to-Date")
                cmbOpt1.Items.Add("Year-to-Date")
                cmbOpt1.Text = "Month-to-Date"


                GroupBox3.Visible = True
                ' Both pickers use Guid.Empty and every account type. The range runs from the
                ' first entry to the last, so the whole list is covered by default.
                UsrAcct1.PropertyID = System.Guid.Empty
                UsrAcct1.Type = usrAcct.uType.All
                UsrAcct1.ComboBox1.SelectedIndex = 0
                UsrAcct2.PropertyID = System.Guid.Empty
                UsrAcct2.Type = usrAcct.uType.All
                UsrAcct2.ComboBox1.SelectedIndex = UsrAcct2.ComboBox1.Items.Count - 1

            Case "Vendor 1099", "Owner 1099", "Vendor 1099 Summary"

                cmbSortOrder.Enabled = False
                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True
                lblOpt1.Text = "Year to Report:"
                cmbOpt1.Visible = True
                ' The year choices are built from the clock, not the posting date. In year N they
                ' read "Current Calendar Year (N)" and "Previous Calendar Year (N-1)".
                cmbOpt1.Items.Add("Current Calendar Year (" & Year(Now).ToString & ")")
                cmbOpt1.Items.Add("Previous Calendar Year (" & Year(DateAdd(DateInterval.Year, -1, Now)).ToString & ")")
                cmbOpt1.SelectedIndex = 0
                UsrPropSelect1.ShowGlobal = True

                UsrPropSelect1.HideSelect = True

                ' Moves the property selection to index 2 only when an entry past index 0 is
                ' already selected.
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 2

                lblOpt1.Visible = True
                ' Owner 1099 adds nothing beyond the year. The vendor reports relabel the property
                ' selector "Available to:".
                If ReportName = "Owner 1099" Then

                Else
                    Label1.Text = "Available to:"
                    ' Vendor 1099 alone gets a two-line, fixed-size filter check box (checked) on
                    ' row 3, and a choice of which box to report in, defaulting to Box 5.
                    If Not ReportName.Contains("Summary") Then
                        CheckBox1.Visible = True
                        CheckBox1.Left = cmbOpt1.Left
                        CheckBox1.Checked = True
                        CheckBox1.AutoSize = False
                        CheckBox1.Height = 30
                        CheckBox1.Width = 225
                        CheckBox1.Top = lblopt3.Top
                        CheckBox1.Text = "Select Vendors $599.99+/Calendar Year and not Corporations"
                        cmbOpt2.Items.Add("Other Income (Box 3)")
                        cmbOpt2.Items.Add("Nonemployee compensation (Box 5)")
                        cmbOpt2.Text = "Nonemployee compensation (Box 5)"
                        lblOpt2.Text = "Report In:"
                        cmbOpt2.Visible = True
                        lblOpt2.Visible = True
                    End If

                End If

            Case "Work Order Form", "Work Order Summary", "Work Order Status"

                cmbSortOrder.Enabled = False
                UsrPropSelect1.ShowGlobal = True
                SplitContainer4.SplitterDistance = 51
                GroupBox3.Visible = True
                lblOpt1.Text = "Status:"
                cmbOpt1.Items.Add("All")
                cmbOpt1.Items.Add("Closed")
                cmbOpt1.Items.Add("Invoiced")
                cmbOpt1.Items.Add("Open")
                cmbOpt1.SelectedIndex = 0
                lblStart.Text = "From:"
                lblEnd.Text = "To:"
                NumericUpDown1.Enabled = True
                NumericUpDown2.Enabled = True
                lblStart.Enabled = True
                lblEnd.Enabled = True

                lblStart.Top = cmbOpt2.Top
                lblStart.Visible = True
                lblEnd.Visible = True

                ' The number range is bounded by the last issued work order. For example, a
                ' Next_WO_Nbr of 120 sets both maximums to 119 and the To box to 119. Maximum is
                ' set before Value because a Value above Maximum raises
                ' ArgumentOutOfRangeException.
                NumericUpDown2.Maximum = CDec(frmMain.CheckBookBindingSource.Current("Next_WO_Nbr") - 1)
                NumericUpDown1.Maximum = NumericUpDown2.Maximum
                NumericUpDown2.Value = NumericUpDown2.Maximum
                NumericUpDown1.Visible = True
                NumericUpDown2.Visible = True

            Case "Rent Roll", "Rent Recap", "Rent Increases", "Rent Summary", _
                "Security Deposits", "Lease Expiration", _
                "Occupant Status", "Assessment Roll", "Assessment Recap", _
                "Assessment Increases", "Assessment Summary"

                ' Every roll, recap, increase, summary, deposit, expiration and status report gets
                ' Name/Unit sorting first. The inner Select, which compares the untrimmed name,
                ' then adds per-report rows.
                btnSql.Enabled = False
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0

                Select Case ReportName
                    Case "Rent Increases", "Lease Expiration"
                        cmbSortField.Enabled = True
                        GroupBox3.Visible = True
                        lblOpt1.Visible = False
                        cmbOpt1.Visible = False

                        lblStart.Top = lblOpt1.Top
                        lblStart.Visible = True
                        dtStart.Visible = True
                        lblEnd.Visible = True
                        dtEnd.Visible = True
                        ' The window runs from now to one year from now, taken from the clock
                        ' rather than the posting date.
                        dtStart.Value = Now
                        dtEnd.Value = DateAdd(DateInterval.Year, 1, Now)

                    Case "Rent Detail", "Assessment Detail"
                        cmbOpt1.Enabled = True
                        lblOpt1.Text = "Month:"
                        ' The month choices are named from the clock's current and next month.
                        cmbOpt1.Items.Add("Current Month (" & GetMonthName(Now.Date) & ")")
                        cmbOpt1.Items.Add("Next Month (" & GetMonthName(DateAdd(DateInterval.Month, 1, Now).Date) & ")")
                        cmbOpt2.Items.Add("All Residents")
                        cmbOpt2.Items.Add("Only Residents with Amounts Owing")
                        lblOpt2.Visible = True
                        cmbOpt2.Visible = True
                        lblOpt2.Text = "Include:"
                        GroupBox3.Visible = True
                        cmbOpt1.SelectedIndex = 0
                        cmbOpt2.SelectedIndex = 0

                    Case "Rent Summary", "Assessment Summary"
                        cmbOpt1.Enabled = True
                        cmbSortField.Enabled = True
                        lblOpt1.Text = "Month:"
                        cmbOpt1.Items.Add("Current Month (" & GetMonthName(Now.Date) & ")")
                        cmbOpt1.Items.Add("Next Month (" & GetMonthName(DateAdd(DateInterval.Month, 1, Now).Date) & ")")
                        cmbOpt2.Items.Add("All Residents")
                        cmbOpt2.Items.Add("Only Residents with Amounts Owing")
                        lblOpt2.Visible = True
                        cmbOpt2.Visible = True
                        lblOpt2.Text = "Include:"
                        GroupBox3.Visible = True
                        cmbOpt1.SelectedIndex = 0
                        cmbOpt2.SelectedIndex = 0

                    Case "Rent Roll", "Assessment Roll"
                        cmbOpt1.Enabled = True
                        cmbOpt2.Visible = True
                        cmbOpt2.Enabled = True
                        lblOpt2.Visible = True
                        lblOpt1.Text = "Include:"
                        lblOpt2.Text = "Format:"
                        cmbOpt1.Items.Add("All Tenants")
                        cmbOpt1.Items.Add("Prepaid Tenants")
                        cmbOpt2.Items.Add("Standard")
                        cmbOpt2.Items.Add("Simplified")
                        cmbOpt2.Items.Add("Simplified With Alerts")
                        GroupBox3.Visible = True
                        cmbOpt1.SelectedIndex = 0
                        cmbOpt2.SelectedIndex = 0
                        ' Puts the consolidate box 25 below row 3. The closing block's move under
                        ' dtEnd skips Rent Roll, so this position holds.
                        ckConsolidate.Top = cmbopt3.Top + 25
                        ckConsolidate.Visible = True
                        ckConsolidate.Enabled = False

                    Case "Security Deposits"
                        GroupBox3.Visible = True
                        lblOpt1.Visible = False
                        cmbOpt1.Visible = False
                        ' ckConsolidate takes the hidden first row; Security Deposits is also
                        ' excluded from the closing block's move.
                        ckConsolidate.Top = cmbOpt1.Top
                        ckConsolidate.Visible = True
                        ckConsolidate.Enabled = False

                End Select

            Case "Ticklers"

                ' Ticklers collapse SplitContainer4's first panel and filter by status, assignee
                ' and date.
                SplitContainer4.Panel1Collapsed = True

                cmbOpt2.Visible = True
                lblOpt2.Visible = True
                lblOpt2.Text = "Assigned to:"
                cmbOpt1.Items.Add("All")
                cmbOpt1.Items.Add("Done")
                cmbOpt1.Items.Add("Pending")
                ' Index 2 makes "Pending" the default status.
                cmbOpt1.SelectedIndex = 2
                ' The assignee list copies every item of frmMain's tsddAssigned drop-down. The
                ' combo's text then matches that drop-down's current text, so the report starts
                ' with the same assignee the main form shows.
                For i = 0 To frmMain.tsddAssigned.Items.Count - 1
                    cmbOpt2.Items.Add(frmMain.tsddAssigned.Items.Item(i))
                Next
                cmbOpt2.Text = frmMain.tsddAssigned.Text
                lblOpt1.Text = "Status:"
                GroupBox3.Visible = True
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = True
                dtEnd.Enabled = True

                ' The window runs from the first of the current month (by the clock) to now.
                dtStart.Value = FirstOfMonth(Now)
                dtEnd.Value = Now
                lblStart.Top = cmbopt3.Top

            ' Receipt takes a date range from the first of the posting month to the posting date,
            ' with the date block on row 1 because cmbOpt1 is hidden.
            Case "Receipt"
                btnSql.Enabled = False
                cmbOpt1.Visible = False
                lblOpt1.Visible = False
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtEnd.Value = gPostingDate
                dtEnd.Visible = True
                dtStart.Visible = True
                dtEnd.Enabled = True
                dtStart.Enabled = True
                dtStart.Value = FirstOfMonth(gPostingDate)
                dtEnd.Value = gPostingDate
                lblStart.Top = cmbOpt1.Top
                GroupBox3.Visible = True

            Case "Receipts Breakdown"
                btnSql.Enabled = False
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                cmbSortField.Enabled = True
                cmbOpt1.Items.Add("Account Breakdown")
                cmbOpt1.Items.Add("Category Breakdown")
                cmbOpt1.SelectedIndex = 1
                lblOpt1.Text = "Format:"
                cmbOpt1.Visible = True
                lblOpt1.Visible = True
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtEnd.Value = gPostingDate
                dtEnd.Visible = True
                dtStart.Visible = True
                dtEnd.Enabled = True
                dtStart.Enabled = True
                ' The start is the posting date itself, so the default range covers one day.
                dtStart.Value = gPostingDate
                dtEnd.Value = gPostingDate
                lblStart.Top = cmbOpt2.Top
                GroupBox3.Visible = True

            ' The three receipt lists default to the Detail format and to a range from the first
            ' of the posting month to the posting date.
            Case "All Receipts", "Receipts to be Posted", "NSF/Reversed Receipts"
                btnSql.Enabled = False
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                cmbSortField.Enabled = True
                cmbOpt1.Items.Add("Summary")
                cmbOpt1.Items.Add("Detail")
                cmbOpt1.Items.Add("Summary by Date")
                cmbOpt1.SelectedIndex = 1
                lblOpt1.Text = "Format:"
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtEnd.Value = gPostingDate
                dtEnd.Visible = True
                dtStart.Visible = True
                dtEnd.Enabled = True
                dtStart.Enabled = True
                dtStart.Value = FirstOfMonth(gPostingDate)
                dtEnd.Value = gPostingDate
                lblStart.Top = cmbOpt2.Top
                GroupBox3.Visible = True


            ' The charge lists use the same month-to-posting-date range with no format row, so the
            ' date block moves up to row 1.
            Case "All Charges", "Charges to be Posted", "One Time Charges", "Charges by Account"
                btnSql.Enabled = False
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                lblOpt1.Visible = False
                cmbOpt1.Visible = False
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtEnd.Value = gPostingDate
                dtEnd.Visible = True
                dtStart.Visible = True
                dtEnd.Enabled = True
                dtStart.Enabled = True
                dtStart.Value = FirstOfMonth(gPostingDate)
                dtEnd.Value = gPostingDate
                lblStart.Top = cmbOpt1.Top
                GroupBox3.Visible = True

            Case "Deposit Slips"

                ' Deposit Slips collapse SplitContainer3's first panel, and the limit choice is
                ' disabled. The sort list is rebuilt with "Unit Number" selected.
                SplitContainer3.Panel1Collapsed = True
                cmbLimits.Enabled = False
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.Items.Clear()
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit Number")
                cmbSortField.SelectedIndex = 1
                cmbSortField.Enabled = True

                ' The next deposit number for the current group seeds both number boxes.
                Dim nNextNo As Long
                nNextNo = GetNextDepositNumber(guGroupID)

                ' Both boxes start at the next deposit number, and the To box may go one higher.
                ' For example, 57 gives From 57 (maximum 57) and To 57 (maximum 58). Each Maximum
                ' is set before its Value so that Value never exceeds it.
                NumericUpDown1.Maximum = nNextNo
                NumericUpDown2.Maximum = nNextNo + 1
                NumericUpDown1.Value = nNextNo
                NumericUpDown2.Value = nNextNo

                cmbOpt1.Items.Add("Standard")
                cmbOpt1.Items.Add("Standard, by Name")
                cmbOpt1.Items.Add("Nebs 61019 or Deluxe/HarlandClarke")
                cmbOpt1.SelectedIndex = 1
                cmbOpt1.Visible = True
                lblOpt1.Visible = True
                lblOpt1.Text = "Format:"

                lblOpt2.Text = "Select by:"
                cmbOpt2.Items.Add("Date Entered")
                cmbOpt2.Items.Add("Date Posted")
                cmbOpt2.Items.Add("Deposit Number")
                cmbOpt2.Items.Add("Undeposited")
                ' "Undeposited" is the default selection method. Both date pickers start disabled.
                cmbOpt2.Text = "Undeposited"
                cmbOpt2.Visible = True
                lblOpt2.Visible = True
                GroupBox3.Visible = True
                lblStart.Visible = True
                lblEnd.Visible = False
                dtStart.Enabled = False
                dtEnd.Enabled = False
                lblStart.Top = cmbopt3.Top

                CheckBox1.Top = cmbOpt4.Top
                ' A doubled ampersand displays as a single "&", because a lone "&" in a WinForms
                ' control's text marks a keyboard mnemonic.
                CheckBox1.Text = "Exclude CC, EFT/ACH && Other Payments"
                CheckBox1.Checked = False
                CheckBox1.Visible = True

            Case "Tracking History", "Tracking Details", "Tracking Summary"
                UsrPropSelect1.ShowGlobal = True
                cmbSortField.Enabled = True
                cmbSortField.Items.Clear()
                cmbSortField.Items.Add("Item Number")
                cmbSortField.Items.Add("Item Title")
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit Number")
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 1
                ' SetToFrom runs here, and the closing block then disables cmbFrom and cmbTo for
                ' this report as for every other.
                SetToFrom()
                GroupBox3.Visible = True
                lblOpt1.Text = "Status:"
                cmbOpt1.Items.Add("All")
                cmbOpt1.Items.Add("Closed")
                cmbOpt1.Items.Add("Invoiced")
                cmbOpt1.Items.Add("Open")
                cmbOpt1.SelectedIndex = 0

            Case "All Disbursements", "Disbursements to be Posted", _
                 "Check Templates (Permanent Checks)", _
                 "Checks to be Posted", "Checks by Number", "Unreconciled Checks", _
                 "Checks to be Printed", "Voided and Deleted Checks"
                ' The disbursement and check reports pick a cash account on row 2 in place of a
                ' property, so the property selector is disabled.
                UsrAcct2.Top = cmbOpt2.Top
                UsrAcct2.Enable = True
                UsrAcct2.Enabled = True
                UsrPropSelect1.Enabled = False
                cmbSortOrder.SelectedIndex = 1
                cmbLimits.Enabled = False
                cmbSortField.Items.Clear()
                cmbSortField.Items.Add("Vendor Name")
                cmbSortField.Items.Add("Due Date")
                cmbSortField.SelectedIndex = 1
                GroupBox3.Visible = True
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = False
                dtEnd.Enabled = False


                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate
                lblOpt1.Text = "Format:"
                lblOpt2.Text = "Cash Account:"
                lblOpt2.Visible = True
                cmbOpt1.Items.Add("Summary")
                cmbOpt1.Items.Add("Detail")
                cmbOpt1.SelectedIndex = 1
                ' The group and type are set before the first entry is selected, so the picker
                ' lists the group's default cash accounts when index 0 is chosen.
                UsrAcct2.GroupID = guGroupID
                UsrAcct2.Type = usrAcct.uType.DefaultCash
                If UsrAcct2.ComboBox1.Items.Count > 0 Then _
                    UsrAcct2.ComboBox1.SelectedIndex = 0
                UsrAcct2.Visible = True
                lblopt3.Visible = True
                cmbopt3.Visible = True
                lblopt3.Text = "Range:"
                cmbopt3.Items.Add("Date")
                cmbopt3.Items.Add("Check Number")
                cmbopt3.SelectedIndex = 1
                dtEnd.Visible = True
                dtStart.Visible = True
                dtEnd.Enabled = True
                dtStart.Enabled = True

                ' These assignments come after the fiscal-year ones above and decide the range:
                ' the first of the posting month to the posting date.
                dtStart.Value = FirstOfMonth(gPostingDate)
                dtEnd.Value = gPostingDate
                ' Read after the account is selected, so the next check number belongs to the
                ' first listed cash account.
                Dim nextCheckNo As Long = GetNextCheckNumber(guGroupID, UsrAcct2.Account)

                NumericUpDown1.Visible = False
                NumericUpDown2.Visible = False


                ' Treating Max as the larger value: a next check number of 5230 gives maximums of
                ' 1,000,000, a To value of 5230 and a From value of 5130. A next number of 40
                ' gives To 40 and From 1, because From is never allowed below 1.
                NumericUpDown1.Maximum = Max(nextCheckNo, 1000000)
                NumericUpDown2.Maximum = NumericUpDown1.Maximum
                NumericUpDown2.Value = Max(1, nextCheckNo)
                NumericUpDown1.Value = Max(1, NumericUpDown2.Value - 100)

                lblStart.Top = cmbOpt4.Top

            ' The cash flow statement puts the cash account picker on row 1 and the date range on
            ' row 2, from the first of the posting month to the posting date.
            Case "Cash Flow Statement"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True
                lblOpt1.Visible = False
                cmbOpt1.Visible = False
                UsrAcct1.Visible = True
                UsrAcct1.Type = usrAcct.uType.DefaultCash
                UsrAcct1.Enabled = True
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtEnd.Enabled = True
                dtStart.Enabled = True

                dtEnd.Value = gPostingDate
                dtStart.Value = FirstOfMonth(gPostingDate)
                lblStart.Top = cmbOpt2.Top
                UsrAcct1.Top = cmbOpt1.Top
                lblOpt1.Text = "Cash Account:"
                lblOpt1.Visible = True
                UsrAcct1.Enable = True
                UsrAcct1.Enabled = True

            Case "Trial Balance"
                cmbSortField.Enabled = False

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                ' Selects index 1 whenever the property list has any entries, without first
                ' checking the current selection.
                If UsrPropSelect1.ComboBox1.Items.Count > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 1
                GroupBox3.Visible = True
                cmbOpt1.Visible = True
                cmbOpt2.Visible = True
                lblOpt2.Visible = True
                cmbOpt1.Items.Add("Display on Report")
                cmbOpt1.Items.Add("Do Not Display on Report")
                cmbOpt1.Text = "Display on Report"
                lblOpt1.Text = "Accounts:"
                cmbOpt2.Items.Add("Only Accounts with Activity")
                cmbOpt2.Items.Add("All Accounts")
                cmbOpt2.Text = "Only Accounts with Activity"
                lblOpt2.Text = "Show:"
                ' The trial balance uses only dtStart, labelled as the ending date and set to the
                ' posting date. The closing block moves it to lblStart's Top, which is row 3's
                ' label row.
                lblStart.Text = "Ending Date:"
                lblStart.Top = lblopt3.Top

                dtStart.Top = cmbopt3.Top
                dtStart.Visible = True
                dtStart.Enabled = True
                lblStart.Visible = True
                dtStart.Value = gPostingDate
                ckConsolidate.Top = cmbOpt2.Top + 25
                ckConsolidate.Visible = True

            Case "Ledger History Figures"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                cmbOpt1.Visible = True
                cmbOpt1.Items.Add("Previous Calendar Year")
                cmbOpt1.Items.Add("Current Calendar Year")
                cmbOpt1.SelectedIndex = 1
                lblOpt1.Text = "Report Year:"
                GroupBox3.Visible = True

            ' The account picker sits on row 1, and dtEnd gets the posting date. With lblStart at
            ' row 1's Top + 5, the closing block puts dtEnd 27 below row 1.
            Case "Consolidated Account Balance"

                SplitContainer4.Panel1Collapsed = True
                GroupBox3.Visible = True
                UsrAcct1.Top = cmbOpt1.Top
                cmbOpt1.Visible = False
                UsrAcct1.PropertyID = System.Guid.Empty
                UsrAcct1.Type = usrAcct.uType.AllButTotals
                UsrAcct1.Visible = True
                UsrAcct1.Enable = True
                UsrAcct1.Enabled = True
                lblStart.Top = cmbOpt1.Top + 5
                dtEnd.Visible = True
                lblOpt2.Visible = True
                lblOpt2.Text = "End Date:"
                dtEnd.Value = gPostingDate
                lblOpt1.Text = "Account:"

            Case "Consolidated Account Journal", "Consolidated Cash Journal"

                SplitContainer4.Panel1Collapsed = True

                ' Account journals list every non-total account and start at the fiscal start.
                ' Cash journals list default cash accounts and start at StartOfMonth of the
                ' posting date.
                If ReportName.Contains("Account") Then
                    UsrAcct1.Type = usrAcct.uType.AllButTotals
                    If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                        dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                    Else
                        dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                    End If

                Else
                    UsrAcct1.Type = usrAcct.uType.DefaultCash
                    dtStart.Value = StartOfMonth(gPostingDate)
                End If
                GroupBox3.Visible = True
                UsrAcct1.Enable = True
                UsrAcct1.Enabled = True
                UsrAcct1.Top = cmbOpt1.Top
                cmbOpt1.Visible = False
                UsrAcct1.PropertyID = System.Guid.Empty
                UsrAcct1.Visible = True
                lblOpt1.Text = "Account:"
                SplitContainer3.Panel2Collapsed = True
                ' A fixed anchor: dtStart ends at 46, lblEnd and dtEnd at 68, and, since dtEnd is
                ' enabled, ckConsolidate at 94.
                lblStart.Top = 46
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = True
                dtEnd.Enabled = True
                dtEnd.Value = gPostingDate


            Case "List Journals"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                ' The journal listing takes an account range on rows 2 and 3 and a date range from
                ' the start of the posting month, plus a format row that defaults to "Daily
                ' Transactions".
                UsrAcct1.Top = cmbOpt2.Top
                UsrAcct2.Top = cmbopt3.Top
                lblopt3.Text = "To Account:"
                lblOpt2.Text = "From Account:"
                lblOpt2.Visible = True
                lblopt3.Visible = True
                UsrAcct1.Visible = True
                UsrAcct2.Visible = True
                UsrAcct1.Enabled = True
                UsrAcct2.Enabled = True
                lblStart.Top = cmbOpt4.Top
                GroupBox3.Visible = False
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = True
                dtEnd.Enabled = True
                dtStart.Value = StartOfMonth(gPostingDate)
                dtEnd.Value = gPostingDate
                lblOpt1.Text = "Format:"
                cmbOpt1.Items.Add("Daily Transactions")
                cmbOpt1.Items.Add("General Journal")
                cmbOpt1.Items.Add("General Journal - Recurring")
                cmbOpt1.Items.Add("General Journal - Unposted")
                cmbOpt1.Items.Add("Miscellaneous Receipts")
                cmbOpt1.Items.Add("Miscellaneous Disbursements")
                cmbOpt1.Items.Add("Daily Transactions - Diagnostic")
                cmbOpt1.Items.Add("Miscellaneous and Cash Receipts")
                cmbOpt1.Items.Add("Miscellaneous and Cash Disbursements")
                cmbOpt1.Text = "Daily Transactions"
                ckConsolidate.Visible = True
                GroupBox3.Visible = True

            Case "Chart of Accounts"

                SplitContainer4.Panel1Collapsed = True
                lblOpt1.Text = "Totals:"
                cmbOpt1.Items.Add("Display Starting, MTD and YTD Totals")
                cmbOpt1.Items.Add("Display Account Numbers Only")
                ' Index 1 makes "Display Account Numbers Only" the default.
                cmbOpt1.SelectedIndex = 1
                GroupBox3.Visible = True

            Case "Vendor Labels", "Owner Labels", "Tenant Labels", "Member Labels", "Board Labels"

                ' Label reports are the only ones that enable the SQL button.
                btnSql.Enabled = True
                UsrPropSelect1.Enabled = True


                ' Tenant and member labels can sort by name or units; the other label reports keep
                ' sort order enabled but not the field.
                Select Case ReportName
                    Case "Tenant Labels", "Member Labels"
                        cmbSortField.Enabled = True
                        cmbSortOrder.Enabled = True
                        cmbSortField.Items.Add("Name")
                        cmbSortField.Items.Add("Units")
                        cmbSortField.SelectedIndex = 0


                    Case Else
                        cmbSortField.Enabled = False
                        cmbSortOrder.Enabled = True

                End Select

                ' Sort order is selected only when its list has items, since an index of 0 on an
                ' empty list would throw.
                If cmbSortOrder.Items.Count > 0 Then cmbSortOrder.SelectedIndex = 0

                UsrPropSelect1.ShowGlobal = False
                cmbLimits.SelectedIndex = 0
                lblOpt1.Text = "Label Format:"
                cmbOpt1.Items.Add("Avery 5161")
                cmbOpt1.Items.Add("Avery 5163")
                cmbOpt1.Items.Add("Avery 5260")
                cmbOpt1.Items.Add("Avery 5261")
                cmbOpt1.Items.Add("Avery 5262")
                cmbOpt1.Enabled = True
                cmbOpt1.SelectedIndex = 0
                GroupBox3.Visible = True
                lblOpt2.Text = "First Label:"
                lblOpt2.Visible = True
                ' The row and column boxes start at the fixed Top of 66: the closing block puts
                ' NumericUpDown1 at 66 and NumericUpDown2 at 88, aligned under the date column.
                lblStart.Top = 66
                lblStart.Text = "Row:"
                lblEnd.Text = "Column:"
                lblStart.Visible = True
                lblEnd.Visible = True
                NumericUpDown1.Visible = True
                NumericUpDown2.Visible = True
                ' A sheet's row and column start at 1 (the boxes otherwise keep another report's
                ' number range, and the labels skipped before the first one come from them).
                NumericUpDown1.Minimum = 1 : NumericUpDown1.Maximum = 10 : NumericUpDown1.Value = 1
                NumericUpDown2.Minimum = 1 : NumericUpDown2.Maximum = 3 : NumericUpDown2.Value = 1


            Case "Vendor Ledger"

                btnSql.Enabled = False
                UsrPropSelect1.Enabled = True
                cmbSortField.Enabled = False
                cmbSortOrder.Enabled = False
                UsrPropSelect1.ShowGlobal = True
                GroupBox3.Visible = True

                ' Moves the property selection to index 3 only when an entry past index 0 is
                ' already selected.
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 3
                cmbOpt1.Visible = False
                lblStart.Top = lblOpt1.Top
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = True
                dtEnd.Enabled = True
                dtEnd.Value = gPostingDate
                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate

                ' The page break, which stays hidden from the baseline, gets vendor wording and is
                ' enabled for this report.
                ckPageBreak.Text = "New page after every vendor"
                ckPageBreak.Enabled = True
                cmbLimits.SelectedIndex = 0

            ' Vendor list and insurance keep only the property selector, with no sort controls and
            ' a smaller splitter.
            Case "Vendor List", "Vendor Insurance"
                UsrPropSelect1.Enabled = True
                UsrPropSelect1.ShowGlobal = True
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 3
                SplitContainer4.SplitterDistance = 51
                cmbSortField.Visible = False
                cmbSortOrder.Visible = False

            Case "Operating Statement"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = False
                lblStart.Visible = True
                lblEnd.Visible = True
                dtEnd.Visible = True
                dtStart.Visible = True
                dtStart.Enabled = True
                dtEnd.Enabled = True
                dtEnd.Value = gPostingDate
                If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                    dtStart.Value = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                Else
                    dtStart.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                End If
                dtEnd.Value = gPostingDate
                ckConsolidate.Visible = True
                ckConsolidate.Enabled = False
                CheckBox1.Left = ckConsolidate.Left
                ' CheckBox1 is placed from ckConsolidate's baseline Top of 178, before the closing
                ' block moves ckConsolidate under dtEnd. For example, a check box height of 17
                ' puts CheckBox1 at 200.
                CheckBox1.Top = ckConsolidate.Top + ckConsolidate.Height + 5
                CheckBox1.Text = "Display Cash Balance"
                CheckBox1.Visible = True

                lblOpt1.Text = "Format:"
                If UsrPropSelect1.ComboBox1.SelectedIndex > 0 Then _
                    UsrPropSelect1.ComboBox1.SelectedIndex = 1

                cmbOpt1.Items.Add("Account Numbers and Percentages")
                cmbOpt1.Items.Add("Account Numbers Only")
                cmbOpt1.Items.Add("Account Numbers and Per Sq Ft")
                cmbOpt1.Items.Add("Per Sq Ft/No Account Numbers")
                cmbOpt1.Items.Add("Percentages/No Account Numbers")
                cmbOpt1.Items.Add("No Percentages/No Account Numbers")
                cmbOpt1.Text = "Account Numbers and Percentages"

                lblOpt2.Text = "Accounts:"
                cmbOpt2.Items.Add("All Accounts")
                cmbOpt2.Items.Add("Only Accounts with Activity")
                cmbOpt2.Items.Add("Only Totals")
                cmbOpt2.Text = "Only Accounts with Activity"

                lblopt3.Text = "Owner:"
                cmbopt3.Items.Add("Without Owner Information")
                cmbopt3.Items.Add("With Owner Information (Mail Format)")
                cmbopt3.Text = "Without Owner Information"

                lblOpt4.Text = "Scope:"
                cmbOpt4.Items.Add("Month-to-Date & Year-to-Date")
                cmbOpt4.Items.Add("Month-to-Date & Quarter-to-Date")
                cmbOpt4.Items.Add("Quarter-to-Date & Year-to-Date")
                ' Only this scope list offers "Date Range". The date pickers are always editable
                ' for this report, whichever scope is chosen.
                cmbOpt4.Items.Add("Date Range")
                cmbOpt4.Items.Add("Previous Fiscal Year")
                cmbOpt4.Text = "Month-to-Date & Year-to-Date"

                cmbOpt2.Visible = True
                cmbopt3.Visible = True
                cmbOpt4.Visible = True
                lblOpt2.Visible = True
                lblopt3.Visible = True
                lblOpt4.Visible = True

                GroupBox3.Visible = True

            ' The directory offers Name/Unit sorting and the global property entry, with no option
            ' group.
            Case "Directory"

                btnSql.Enabled = False
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                UsrPropSelect1.ShowGlobal = True
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0

            Case "Tenant List", "Member List"
                btnSql.Enabled = False
                cmbSortField.Enabled = True
                cmbSortField.Items.Add("Name")
                cmbSortField.Items.Add("Unit")
                cmbOpt1.Enabled = True
                cmbSortOrder.SelectedIndex = 0
                cmbSortField.SelectedIndex = 0
                cmbLimits.SelectedIndex = 0
                GroupBox3.Visible = True

                ' Index 1 makes "Address and Alternate Address" the default format.
                cmbOpt1.Items.Add("Address Only")
                cmbOpt1.Items.Add("Address and Alternate Address")
                cmbOpt1.Items.Add("Address, Alternate, Phone and Email")
                cmbOpt1.Items.Add("Manager's List: Name, Unit, Rent and Size")
                cmbOpt1.SelectedIndex = 1
                lblOpt1.Text = "Format:"

            ' Property and owner lists hide and disable sorting and limits and shrink the splitter
            ' to 51, so only the property selector (with its global entry) remains.
            Case "Property List", "Community List"

                SplitContainer4.SplitterDistance = 51
                UsrPropSelect1.ShowGlobal = True
                cmbSortOrder.Visible = False
                cmbSortField.Visible = False
                cmbSortOrder.Enabled = False
                cmbSortField.Enabled = False
                lblOpt1.Text = "Format:"
                cmbLimits.Enabled = False
                cmbOpt1.Items.Add("Detail")
                cmbOpt1.Items.Add("Summary")
                cmbOpt1.SelectedIndex = 0
                GroupBox3.Visible = True

            Case "Owner List", "Owner Directory", "Board List", "Board Directory"

                SplitContainer4.SplitterDistance = 51
                UsrPropSelect1.ShowGlobal = True
                cmbSortOrder.Enabled = False
                cmbSortField.Enabled = False
                cmbLimits.Enabled = False
                cmbSortField.Visible = False
                cmbSortOrder.Visible = False

            Case "Owners Profit Report"
                UsrPropSelect1.ShowGlobal = True
                cmbSortOrder.Enabled = True
                cmbSortField.Enabled = True
                cmbLimits.Enabled = False
                cmbSortField.Visible = True
                cmbSortOrder.Visible = True
                cmbSortField.Items.Add("Owner")
                cmbSortField.Items.Add("Property")
                cmbSortField.Text = "Owner"
                ' Owners Profit sorts by owner or property, starting at Owner and Ascending by
                ' text rather than by index.
                cmbSortOrder.Text = "Ascending"

            ' Unit reports hide sorting and offer Summary or Detail, defaulting to Detail.
            Case "Unit List", "Unit Maintenance", "Income Per Unit"

                SplitContainer4.SplitterDistance = 51
                cmbSortOrder.Visible = False
                cmbSortField.Visible = False
                cmbSortOrder.Enabled = False
                cmbSortField.Enabled = False
                cmbLimits.Enabled = False
                GroupBox3.Visible = True
                lblOpt1.Text = "Format:"
                cmbOpt1.Items.Add("Summary")
                cmbOpt1.Items.Add("Detail")
                cmbOpt1.SelectedIndex = 1

            Case "Vacant Units"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True
                cmbSortOrder.Visible = False
                cmbSortField.Visible = False
                cmbSortOrder.Enabled = False
                cmbSortField.Enabled = False
                cmbLimits.Enabled = False
                lblOpt1.Text = "Format:"
                cmbOpt1.Items.Add("Vacancy Listing")
                cmbOpt1.Items.Add("Vacancy Recap")
                ' Index 0 makes "Vacancy Listing" the default format.
                cmbOpt1.SelectedIndex = 0

            Case "Future Vacancies", "Vacancy Loss"

                SplitContainer4.SplitterDistance = 51
                SplitContainer3.Panel2Collapsed = True
                GroupBox3.Visible = True
                cmbOpt1.Visible = False
                lblOpt1.Visible = False
                lblStart.Top = lblOpt1.Top
                lblStart.Visible = True
                lblEnd.Visible = True
                ' Both reports use a one-year window from the posting date. Only Future Vacancies
                ' lets the start date be edited.
                dtStart.Value = gPostingDate
                dtEnd.Value = DateAdd(DateInterval.Year, 1, gPostingDate)
                dtStart.Enabled = (ReportName = "Future Vacancies")
                dtStart.Visible = True
                dtEnd.Visible = True

            ' Insurance hides only the sort controls.
            Case "Insurance"

                SplitContainer4.SplitterDistance = 51
                cmbSortField.Visible = False
                cmbSortOrder.Visible = False

            ' Any other name keeps the baseline layout unchanged.
            Case Else

        End Select

        ' The from/to pickers are disabled for every report, including after SetToFrom in the
        ' tracking case.
        cmbTo.Enabled = False
        cmbFrom.Enabled = False
        ' Positions set for the date pickers inside the cases are replaced here. dtStart follows
        ' lblStart, and lblEnd and dtEnd sit 22 pixels lower in the same column. For example,
        ' lblStart at 128 puts dtStart at 128 and lblEnd and dtEnd at 150.
        dtStart.Top = lblStart.Top

        lblEnd.Top = lblStart.Top + 22
        dtEnd.Top = lblEnd.Top
        dtEnd.Left = dtStart.Left

        ' The number boxes take the date pickers' places for every report except the two
        ' delinquency reports, whose days box was put on row 2 by its case.
        If ReportName <> "Delinquent Tenants" And _
            ReportName <> "Delinquent Members" Then
            NumericUpDown1.Top = dtStart.Top
            NumericUpDown2.Top = dtEnd.Top
            NumericUpDown1.Left = dtStart.Left
            NumericUpDown2.Left = dtEnd.Left
        End If


        ' dtEnd.Enabled is not reset in the baseline, so this test sees what the chosen case or an
        ' earlier call left. When it is enabled, ckConsolidate goes 26 below dtEnd, for example
        ' 176 when dtEnd is at 150. Rent Roll and Security Deposits keep the position their cases
        ' set.
        If dtEnd.Enabled And ReportName <> "Rent Roll" And _
            ReportName <> "Security Deposits" Then ckConsolidate.Top = dtEnd.Top + 26

    End Sub


End Class
