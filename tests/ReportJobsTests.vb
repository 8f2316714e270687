Imports System.Windows.Forms
Imports BRIDEVIK
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report jobs beside the builders' figures (ReportsTests): check printing, the tenant
''' receipt, journal, tenant, ad hoc, custom and favorite reports, through BRIDEVIK's own forms
''' on a database made from Model.sql with the default chart of accounts, one property, one
''' tenant's receipt and two checks. The layouts are the placeholders of data/Reports, beside the
''' program's folder as the build lays them out. Needs a display (xvfb-run).
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class ReportJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "rptjobs-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Receipt As Guid = Guid.NewGuid()

    Public Sub New()
        Dim dbFile = NewTestDatabase(Dir, #12/15/2026#)
        gSQL = ""
        Db = New DAO.DBEngine().OpenDatabase(dbFile)
        Group = NewDefaultCheckbook(Db)
        guPropertyID = Prop
        ' No date format, as a checkbook imported from BRIDEVIK 2007 has.
        Db.Execute("UPDATE CheckBook SET Fiscal_End = #12/31/2026#, Acct_Cash = '1010', DateFormat = Null")
        Db.Execute("DELETE FROM MICR")
        Db.Execute("INSERT INTO MICR (Group_ID, Account, Acct_Name, Bank_Name, Check_Style, NextCheckNbr) VALUES ('" & Group.ToString & "', '1010', 'Elm Court LLC', 'First Bank', 12, 1003)")
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Property_Id, Property_Name, Tenant_Name, Check_Nbr, PostStatus, PostDate, Check_Amt, Unit_Nbr) VALUES ('" &
                   Receipt.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', 'Elm Court', 'Jane Doe', '1234', 1, #12/5/2026#, 600, '101')")
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Property_Id, Property_Name, Tenant_Name, Check_Nbr, PostStatus, PostDate, Check_Amt, Unit_Nbr) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', 'Elm Court', 'John Roe', '77', 1, #12/6/2026#, 450, '102')")
        ' Check 1002 waits to be printed; 1001 was printed already.
        AddCheck("1002", 75)
        AddCheck("1001", 40)
        Db.Execute("UPDATE Checks SET Print = True, Print_Date = #12/1/2026# WHERE Check_Nbr = '1001'")
        CloseAllForms()
        ' As ValidateDatabase opens the database in the main window.
        Main._2008dataDataSet.EnforceConstraints = False
        Main._2008dataDataSet.Clear()
        Main.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Main.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Main.PropertyTableAdapter.Fill(Main._2008dataDataSet._Property)
        Main.dbDefaultTableAdapter.Connection.ConnectionString = DataConnection
        Main.dbDefaultTableAdapter.Fill(Main._2008dataDataSet.dbDefault)
        ' The layouts where the program looks for them, beside its own folder.
        InitPaths()
        For Each rpt In Directory.GetFiles(DataFile("Reports"), "*.rpt", SearchOption.AllDirectories)
            Dim target = Path.Combine(guReportsPath, rpt.Substring(DataFile("Reports").Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            If Not File.Exists(target) Then File.Copy(rpt, target)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
        BRIDEVIK.My.MyProject.Forms.frmReports = Nothing
        gSQL = ""
        Db.Close()
        Directory.Delete(Dir, True)
    End Sub

    Private Sub AddCheck(ByVal number As String, ByVal amount As Decimal)
        Db.Execute("INSERT INTO Checks (ID, Group_Id, PostStatus, Print, SystemPrint, Queued, Check_Nbr, Check_Amt, Vendor_Name, Due_Date, Cash_Account, Type) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', 0, False, True, False, '" & number & "', " & amount & ", 'Acme Plumbing', #12/20/2026#, '1010', 0)")
    End Sub

    ''' <summary>What a viewer shows: the listing of its report.</summary>
    Private Shared Overloads Function Shown(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) As String
        Return viewer.Controls(0).Text
    End Function

    ' Payables > Print Checks: the unprinted check, and not the printed one, is queued, and
    ' Preview shows it on the layout of the account's check style, with its print date saved. The
    ' checkbook's missing date format is saved, and the toolbar keeps showing the checkbook.
    <Fact>
    Public Sub PrintChecksPreviewsTheUnprintedChecksOnTheirLayout()
        Main.ddCheckbooks.ComboBox.BindingContext = Main.BindingContext
        ' As Payables > Print Checks (DisplayCheckPrinting) shows it, without the main window around it.
        Dim f = BRIDEVIK.My.MyProject.Forms.frmPrintChecks
        f.Show()
        Application.DoEvents()
        Assert.Equal(1, f.ChecksBindingSource.Count)
        Assert.Equal("1002", f.ChecksBindingSource.Current("Check_Nbr"))
        f.btnPreview.PerformClick()

        Dim view = BRIDEVIK.My.MyProject.Forms.frmReportView
        Assert.EndsWith("Check12.rpt", CType(view.CrystalReportViewer1.ReportSource, ReportDocument).FileName.Replace("\", "/"))
        Dim listing = Shown(view.CrystalReportViewer1)
        Assert.Contains("Checks: 1 rows", listing)
        Assert.Contains("Elm Court LLC", listing)
        Assert.Contains("75", listing)
        Assert.Equal(Today, CDate(Db.OpenRecordset("SELECT Print_Date FROM Checks WHERE Check_Nbr = '1002'").Fields(0).Value))
        Assert.Equal("MM/DD/YYYY", Rows("SELECT DateFormat FROM CheckBook").Fields(0).Value)
        Assert.Equal(Group, Main.ddCheckbooks.ComboBox.SelectedItem("ID"))
    End Sub

    ' FrmReceipts > Print Receipts: the one receipt goes to the printer on the tenant receipt
    ' layout. Tests run without a printer: the job runs to the PrintDocument, which says so.
    <Fact>
    Public Sub PrintTenantReceiptPrintsTheOneReceipt()
        Try
            BRIDEVIK.My.MyProject.Forms.frmReports.PrintTenantReceipt(Receipt)
        Catch ex As Drawing.Printing.InvalidPrinterException
        End Try
        Dim rpt = BRIDEVIK.My.MyProject.Forms.frmReports.reportDocument1
        Assert.EndsWith("Receivables/TenantReceipt.rpt", rpt.FileName.Replace("\", "/"))
        Dim listing = String.Join(vbLf, rpt.Render())
        Assert.Contains("Receipts: 1 rows", listing)
        Assert.Contains("Jane Doe", listing)
        Assert.DoesNotContain("John Roe", listing)
        Assert.Equal("", gSQL)
    End Sub

    ' Reports > Work Orders > Work Order Status: the current property's work orders in the
    ' number range, from the WorkOrder table its layout names, though the formula names none alone.
    <Fact>
    Public Sub WorkOrderStatusListsThePropertysWorkOrders()
        Db.Execute("INSERT INTO WorkOrder (ID, Group_Id, Property_ID, WO_NBR, Title, Status, Est_Cost) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', 5, 'Leaking tap', 2, 120)")
        Db.Execute("INSERT INTO WorkOrder (ID, Group_Id, Property_ID, WO_NBR, Title, Status, Est_Cost) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & Guid.NewGuid.ToString & "', 6, 'Broken gate', 2, 80)")
        ' As the work order screen leaves the checkbook: the next number after the last one given.
        Main.CheckBookBindingSource.Current("Next_WO_Nbr") = 7
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Work Order Status")
        f.Button2.PerformClick()

        Dim listing = Shown(f.CrystalReportViewer1)
        Assert.Contains("WorkOrder: 1 rows", listing)
        Assert.Contains("Leaking tap", listing)
        Assert.DoesNotContain("Broken gate", listing)
        Assert.DoesNotContain("Checks:", listing)
    End Sub

    ' Reports > Vendors > Vendor List: its selection names no table, so it lists the table
    ' its layout names, the vendors, and none of the database's other tables.
    <Fact>
    Public Sub VendorListListsTheVendorsAlone()
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, City) VALUES ('" & Guid.NewGuid.ToString & "', 'Acme Plumbing', 'Salem')")
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Vendor List")
        f.Button2.PerformClick()

        Dim listing = Shown(f.CrystalReportViewer1)
        Assert.DoesNotContain("Selection:", listing)
        Assert.Contains("Vendor: 1 rows", listing)
        Assert.Contains("Acme Plumbing", listing)
        Assert.DoesNotContain("Checks:", listing)
    End Sub

    ' Reports > Ad Hoc: the definition file picked gives the report database its rows, cut
    ' to the fields' widths, and the landscape template.
    <Fact>
    Public Sub AdHocReportWritesTheRowsOfItsQuery()
        Dim def = Path.Combine(Dir, "receipts.adh")
        File.WriteAllLines(def, {"AdHoc", "True", "Receipts", "SELECT Tenant_Name, Check_Amt FROM Receipts ORDER BY Tenant_Name", "Receipts list", "End", "True",
                                 "Tenant_Name;Tenant;6", "Check_Amt;Amount;8"})
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Ad Hoc")
        ' What "Open..." puts on the screen once the file is picked in its dialog.
        f.TextBox3.Text = def
        f.TextBox4.Text = def
        f.Button2.Enabled = True
        f.Button2.PerformClick()

        Assert.EndsWith("User/LandscapeTemplate.rpt", f.reportDocument1.FileName.Replace("\", "/"))
        Dim listing = Shown(f.CrystalReportViewer1)
        Assert.Contains("Parameter 0: Receipts list", listing)
        Assert.Contains("Parameter 1: End", listing)
        Assert.Contains("Parameter 3: TenantAmount", listing)
        Dim lines = New DAO.DBEngine().OpenDatabase(Path.Combine(guReportsPath, "Temp", "Temp.mdb")).OpenRecordset("SELECT Line FROM Report")
        Assert.Equal("Jane D600     ", lines.Fields(0).Value)
        lines.MoveNext()
        Assert.Equal("John R450     ", lines.Fields(0).Value)
    End Sub

    ' Reports > Tenants after a work order report: Delinquent Tenants starts at 5 days late
    ' (fewer work orders had lowered the box's maximum) and previews as of the posting date, and
    ' Lease Expiration lists the leases that end within the coming year.
    <Fact>
    Public Sub TenantReportsAfterAWorkOrderReport()
        Main.CheckBookBindingSource.Current("Next_WO_Nbr") = 3
        For Each lease In {"'Elm lease', #" & Today.AddDays(60).ToString("M/d/yyyy") & "#", "'Old lease', #" & Today.AddDays(-30).ToString("M/d/yyyy") & "#"}
            Db.Execute("INSERT INTO Leases (ID, Group_ID, Property_ID, Lease_Name, Lease_Expir_Date) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', " & lease & ")")
        Next
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Work Order Status")
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Delinquent Tenants")
        Assert.Equal(5D, f.NumericUpDown1.Value)
        ' Its preview is as of the posting date.
        f.Button2.PerformClick()
        Assert.Contains("Parameter 0: " & #12/15/2026#.ToShortDateString, Shown(f.CrystalReportViewer1))
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Lease Expiration")
        f.Button2.PerformClick()

        Dim listing = Shown(f.CrystalReportViewer1)
        Assert.Contains("Leases: 1 rows", listing)
        Assert.Contains("Elm lease", listing)
    End Sub

    ' Reports > Properties > Vacancy Loss is previewed through its ending date, and Reports >
    ' Tenants > Billing Register for the one property keeps its page-break choice.
    <Fact>
    Public Sub VacancyLossAndBillingRegisterKeepTheirParameters()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Vacancy Loss")
        f.Button2.PerformClick()
        Assert.Contains("Parameter 0: " & #12/15/2027#.ToShortDateString, Shown(f.CrystalReportViewer1))
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Billing Register")
        f.Button2.PerformClick()
        Assert.Contains("Parameter 0: True", Shown(f.CrystalReportViewer1))
    End Sub

    ' Reports > Members > Assessment Roll on a condo checkbook: the simplified roll is previewed.
    <Fact>
    Public Sub AssessmentRollPreviewsOnACondoCheckbook()
        Main.CheckBookBindingSource.Current("business") = uBusType.Condo
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Assessment Roll")
        f.cmbOpt2.Text = "Simplified"
        f.Button2.PerformClick()

        Assert.EndsWith("Tenants/RentRoll.rpt", f.reportDocument1.FileName.Replace("\", "/"))
        Assert.Contains("Parameter 0: Assessment Roll", Shown(f.CrystalReportViewer1))
    End Sub

    ' Accounting > Journal Reports, and the Deposits window's report button: the report each
    ' names is a node of the tree (List Journals, Deposit Slips), which the window opens on with its options.
    <Fact>
    Public Sub JournalReportsOpenOnListJournals()
        Main.JournalReportsToolStripMenuItem.PerformClick()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        Assert.Equal("List Journals", f.TreeView1.Nodes(f.SetType).Nodes(f.SetSubType).Text)
        Using d = Shown(New frmDeposits)
            d.ToolStripButton3.PerformClick()
        End Using
        Assert.Equal("Deposit Slips", f.TreeView1.Nodes(f.SetType).Nodes(f.SetSubType).Text)
    End Sub

    ' A tenant's ledger printed before the tenant is deleted (a modal request) while the reports
    ' window opened from the menu is still in the main window: the report window opens.
    <Fact>
    Public Sub ModalReportAfterTheMenusReportWindow()
        Main.DisplayReports("Tenants", "", "", False, -1, -1, -1, False)
        Answer(Function(x) TypeOf x Is frmReports AndAlso x.Modal, Sub(x) x.Close())
        Main.DisplayReports("Tenants", "TenantDetails", "", True, -1, -1, -1, False)
        Assert.False(BRIDEVIK.My.MyProject.Forms.frmReports.IsMdiChild)
    End Sub

    ' A tenant's Print Ledger, previewed from March 1, then again from January 1: the second
    ' preview takes January's charge too (the first start date stayed in the selection).
    <Fact>
    Public Sub TenantLedgerTakesEachPreviewsStartDate()
        Dim tenant = Guid.NewGuid
        For Each c In {"#1/5/2026#, 'January rent'", "#3/5/2026#, 'March rent'"}
            Db.Execute("INSERT INTO TCharge (ID, Tenant_ID, Group_Id, Property_Id, Chg_Date, Description, Charge) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                       tenant.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', " & c & ", 500)")
        Next
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        WithMainShown(Sub()
                          Main.DisplayReports("Tenants", "Tenant Ledger", "cstr({tcharge.tenant_ID}) = '{guid {" & tenant.ToString & "}}'", False, -1, -1, -1, False)
                          f.dtStart.Value = #3/1/2026#
                          f.Button2.PerformClick()
                          Assert.DoesNotContain("January rent", String.Join(vbLf, f.reportDocument1.Render()))
                          f.dtStart.Value = #1/1/2026#
                          f.Button2.PerformClick()
                          Assert.Contains("January rent", String.Join(vbLf, f.reportDocument1.Render()))
                      End Sub)
    End Sub

    ' Reports > Accounting on a checkbook with no property yet: the window opens, its property
    ' list empty.
    <Fact>
    Public Sub ReportsOpenOnACheckbookWithoutProperties()
        Db.Execute("DELETE FROM Property")
        WithMainShown(Sub() Main.AccountingToolStripMenuItem1.PerformClick())
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        Assert.Equal("Accounting", f.TreeView1.SelectedNode.Text)
        Assert.Equal(0, f.UsrPropSelect1.ComboBox1.Items.Count)
    End Sub

    ' Reports > Custom Reports, in reach on the trial: Preview with no definition picked gives
    ' Preview back; the ad hoc file picked before is not read as one; the definition picked (the
    ' current, selected and all-properties fields, then its layout beside it) previews the layout on
    ' the current property's rows.
    <Fact>
    Public Sub CustomReportPreviewsItsDefinitionsLayout()
        modActivation.Readlicense()
        Dim def = Path.Combine(Dir, "Rent.def")
        File.WriteAllLines(def, {"{Tenant.Property_Id}", "{Tenant.Property_Id}", "{Tenant.Group_Id}", "\Rent.rpt"})
        File.WriteAllText(Path.Combine(Dir, "Rent.rpt"), "Tables: Tenant")
        For Each tenant In {"'" & Prop.ToString & "', 'Jane Doe'", "'" & Guid.NewGuid.ToString & "', 'Sam Elsewhere'"}
            Db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, DisplayName) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', " & tenant & ")")
        Next
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Custom Reports")
        f.Button2.PerformClick()
        Assert.True(f.Button2.Enabled)
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Ad Hoc")
        ' What "Open..." (and "..." for a custom report) puts on the screen once a file is picked in its dialog.
        f.TextBox3.Text = "receipts.adh" : f.TextBox4.Text = "receipts.adh"
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Custom Reports")
        Assert.Equal("", f.TextBox4.Text)
        f.TextBox3.Text = def : f.TextBox4.Text = def
        f.Button2.PerformClick()

        Assert.EndsWith("Rent.rpt", f.reportDocument1.FileName)
        Dim listing = Shown(f.CrystalReportViewer1)
        Assert.Contains("Tenant: 1 rows", listing)
        Assert.Contains("Jane Doe", listing)
    End Sub

    ' Favorites: a report added to a group keeps its options, the group's reports move up
    ' and down, and printing the group to PDF writes each report's PDF in the reports folder ("/"
    ' in a report's name made no file).
    <Fact>
    Public Sub FavoriteGroupPrintsItsReportsToPdf()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        For Each name In {"Chart of Accounts", "Trial Balance", "NSF/Reversed Receipts"}
            f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, name)
            f.btnAdd.PerformClick()
            f.txtGroup2.Text = "Month end"
            f.btnAddToGroup2.PerformClick()
        Next
        Assert.Equal(3, f.ReportsBindingSource.Count)
        Assert.Equal("Trial Balance", f.ReportsBindingSource(1)("ReportName"))
        f.ReportsBindingSource.Position = 1
        f.btnUp1.PerformClick()
        Assert.Equal("Trial Balance", f.ReportsBindingSource(0)("ReportName"))
        Assert.Equal(1, Db.OpenRecordset("SELECT [Order] FROM Reports WHERE ReportName = 'Trial Balance'").Fields(0).Value)

        For Each pdf In {"Chart of Accounts", "Trial Balance"}
            File.Delete(Path.Combine(guReportsPath, pdf & ".pdf"))
        Next
        f.ComboBox1.Text = "PDF"
        f.Button5.PerformClick()
        Assert.True(File.Exists(Path.Combine(guReportsPath, "Chart of Accounts.pdf")))
        Assert.True(File.Exists(Path.Combine(guReportsPath, "NSF-Reversed Receipts.pdf")))
        Assert.Contains("GLAccts", File.ReadAllText(Path.Combine(guReportsPath, "Trial Balance.pdf")))
    End Sub

    ' Reports > Payables > All Disbursements: the cash account's checks entered in the
    ' period, whatever their status, and no check template; Send to PDF writes that listing.
    <Fact>
    Public Sub AllDisbursementsListsThePeriodsChecks()
        Db.Execute("UPDATE Checks SET Entry_Date = #12/10/2026# WHERE Check_Nbr = '1002'")
        Db.Execute("UPDATE Checks SET Entry_Date = #11/2/2026# WHERE Check_Nbr = '1001'")
        AddCheck("", 55)
        Db.Execute("UPDATE Checks SET Type = 3, Entry_Date = #12/10/2026# WHERE Check_Amt = 55")
        ' The cash account is picked from the checkbook's own chart: the test's property has none.
        guPropertyID = Guid.Empty
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "All Disbursements")
        f.Button2.PerformClick()

        Dim listing = Shown(f.CrystalReportViewer1)
        Assert.Contains("Checks: 1 rows", listing)
        Assert.Contains("1002", listing)
        Assert.DoesNotContain("1001", listing)
        f.PreviewReport("PDF")
        Assert.Contains("1002", File.ReadAllText(Directory.GetFiles(guReportsPath, "All Disbursements*.pdf").Single))
    End Sub

    ' Reports > Vendors > Vendor Labels after a check report: the first label is row 1,
    ' column 1 again (the boxes held check numbers), so the sheet holds the vendors and no blanks.
    ' Before any vendor is entered there are no labels to print, and Preview is given back.
    <Fact>
    Public Sub VendorLabelsStartOnTheSheetsFirstLabel()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Checks by Number")
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Vendor Labels")
        Assert.Equal(1D, f.NumericUpDown1.Value)
        Assert.Equal(1D, f.NumericUpDown2.Value)
        ModalAnswer.Answer(Function(d) IsMessage(d, "Vendor Labels"), Sub(d) d.Close())
        f.Button2.PerformClick()
        Assert.True(f.Button2.Enabled)
        Assert.False(f.ProgressBar1.Visible)
        Db.Execute("INSERT INTO Vendor (ID, Group_Id, Vendor_Name, City) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Acme Plumbing', 'Salem')")
        f.Button2.PerformClick()

        Dim labels = New DAO.DBEngine().OpenDatabase(Path.Combine(guReportsPath, "Temp", "Temp.mdb")).OpenRecordset("SELECT Name FROM Vendor")
        Assert.Equal("Acme Plumbing", labels.Fields(0).Value)
        labels.MoveNext()
        Assert.True(labels.EOF)
    End Sub

    ' Reports > Accounting > Consolidated Cash Journal after Future Vacancies (which ends a year
    ' on): the journal runs from the first of the posting month to the posting date.
    <Fact>
    Public Sub ConsolidatedCashJournalRunsThroughThePostingMonth()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Future Vacancies")
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Consolidated Cash Journal")
        Assert.Equal(#12/1/2026#, f.dtStart.Value.Date)
        Assert.Equal(#12/15/2026#, f.dtEnd.Value.Date)
    End Sub

    ' Reports > Deposit Slips selected by Deposit Number before the data file's first deposit:
    ' the range starts at number 1.
    <Fact>
    Public Sub DepositSlipsByNumberBeforeTheFirstDeposit()
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        f.Show()
        f.TreeView1.SelectedNode = f.FindReportNode(f.TreeView1.Nodes, "Deposit Slips")
        f.cmbOpt2.Text = "Deposit Number"
        Assert.Equal(1D, f.NumericUpDown1.Value)
        Assert.Equal(1D, f.NumericUpDown2.Value)
    End Sub
End Class
