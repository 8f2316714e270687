Imports BRIDEVIK

''' <summary>
''' The report-data builders of frmReports: each family's figures, read back from the report
''' database that the builder wrote out of data the test entered. They set the program's globals,
''' so they run in the collection of the other tests that do.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class ReportsTests
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "rpttest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid = Guid.NewGuid()
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Db As DAO.Database
    Private ReadOnly Form As New frmReports

    Private Shared Function ModelSql(<Runtime.CompilerServices.CallerFilePath> Optional ByVal here As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(here), "..", "003_BRIDEVIK", "data", "System", "Model.sql")
    End Function

    Public Sub New()
        Directory.CreateDirectory(Dir)
        Dim file = Path.Combine(Dir, "data.mdb")
        Assert.Equal(0, MakeDb.Main({ModelSql(), file}))
        modGeneral.gBRIDEVIKDatabase = file
        modGeneral.guGroupID = Group
        modGeneral.guPropertyID = Prop
        modGeneral.gPostingDate = #3/31/2026#
        Db = New DAO.DBEngine().OpenDatabase(file)
        Db.Execute("INSERT INTO CheckBook (ID, Acct_Cash, Assets_Low, Assets_High, Liab_Low, Liab_High, Equity_Low, Equity_High, Income_Low, Income_High, " &
                   "Expense_Low, Expense_High, Fiscal_Begin, Next_Dep_Nbr) VALUES ('" & Group.ToString & "', '1000', '1000', '1999', '2000', '2999', " &
                   "'3000', '3999', '4000', '4999', '5000', '5999', #1/1/2026#, 7)")
        Db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        For Each acct In {"1000", "2000", "3000", "4000", "5000"}
            Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, [Level]) VALUES ('" & Group.ToString & "', '" & Prop.ToString & "', '" & acct & "', 'Account " & acct & "', 1)")
        Next
        ' The year opens with 5,000 of cash against equity; March brings 1,200 of rent and 300 of repairs; April lies after the reports' end.
        AddTrans("1000", "1/1/2026", 5000, 0, "BF")
        AddTrans("3000", "1/1/2026", 0, 5000, "BF")
        AddTrans("1000", "3/5/2026", 1200, 0)
        AddTrans("4000", "3/5/2026", 0, 1200)
        AddTrans("5000", "3/10/2026", 300, 0)
        AddTrans("1000", "3/10/2026", 0, 300)
        AddTrans("1000", "4/2/2026", 0, 999)
        AddTrans("2000", "4/2/2026", 999, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Close()
        Form.Dispose()
        BRIDEVIK.My.MyProject.Forms.frmReports = Nothing
        Directory.Delete(Dir, True)
    End Sub

    Private ReadOnly Property ReportBase As String
        Get
            Return Path.Combine(Dir, "Reports") & Path.DirectorySeparatorChar
        End Get
    End Property

    Private Sub AddTrans(ByVal account As String, ByVal day As String, ByVal debit As Decimal, ByVal credit As Decimal, Optional ByVal source As String = "CD")
        Db.Execute("INSERT INTO Trans (ID, Group_id, Property_Id, Account, Trans_Date, Source_Cd, Debit, Credit) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & account & "', #" & day & "#, '" & source & "', " & debit & ", " & credit & ")")
    End Sub

    ''' <summary>A control of the report window, by its name (the designer declares them Friend).</summary>
    Private Function Ctl(ByVal name As String) As Object
        Return Form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>The sum of a column over the rows of a report table that the condition keeps.</summary>
    Private Shared Function Total(ByVal file As String, ByVal table As String, ByVal column As String, Optional ByVal where As String = "") As Decimal
        Dim d = New DAO.DBEngine().OpenDatabase(file)
        Dim rs = d.OpenRecordset("Select * from " & table & If(where > "", " where " & where, ""))
        Do While Not rs.EOF
            If Not IsDBNull(rs.Fields(column).Value) Then Total += CDec(rs.Fields(column).Value)
            rs.MoveNext()
        Loop
        rs.Close()
        d.Close()
    End Function

    <Fact>
    Public Sub TrialBalanceBalancesOnTheEndingDate()
        Ctl("dtStart").Value = #3/31/2026#
        Dim file = Form.BuildTrial(ReportBase)
        Assert.Equal(6200D, Total(file, "GLAccts", "Debit"))
        Assert.Equal(6200D, Total(file, "GLAccts", "Credit"))
        Assert.Equal(5900D, Total(file, "GLAccts", "Debit", "Account = '1000'"))
        Assert.Equal(0D, Total(file, "GLAccts", "Debit", "Account = '2000'"))
    End Sub

    <Fact>
    Public Sub BalanceSheetTakesTheYearsEarningsIntoEquity()
        Ctl("dtEnd").Value = #3/31/2026#
        Dim file = Form.BuildBalance(ReportBase)
        Assert.Equal(5900D, Total(file, "Working", "Amount", "Description = 'Total Assets'"))
        Assert.Equal(900D, Total(file, "Working", "Amount", "Description = 'Current Earnings'"))
        Assert.Equal(5900D, Total(file, "Working", "Amount", "Description = 'Total Liabilities and Equity'"))
    End Sub

    ''' <summary>Income and expense totals with no subtotal before them and the net line, as in the default chart; a March budget of 250 on repairs.</summary>
    Private Sub AddTotalsAndBudget()
        For Each t In {"4999', 'Total 4999', 1, True, False", "5999', 'Total 5999', 1, True, False", "9999', 'Net 9999', 0, False, True"}
            Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, [Level], Total, Net) VALUES ('" & Group.ToString & "', '" & Prop.ToString & "', '" & t & ")")
        Next
        Db.Execute("UPDATE GLAccts SET Budg_Mar = 250 WHERE Account = '5000'")
        Ctl("UsrPropSelect1").Group = Group
    End Sub

    ' The operating statement's table: the property's income and expense accounts, each once (the
    ' checkbook's own chart beside them aside), a total as a total, a plain account as an account.
    <Fact>
    Public Sub OperatingTableHoldsThePropertysIncomeAndExpenseAccounts()
        AddTotalsAndBudget()
        Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, [Level]) VALUES ('" & Group.ToString & "', '" & Guid.Empty.ToString & "', '4000', 'Rent', 1)")
        Assert.Equal(4, modReporting.LoadOperatingTable(Group, Prop))
        Assert.Equal({"4000", "4999", "5000", "5999"}, modReporting.OperatingTable.Skip(1).Take(4).Select(Function(r) r.Acct))
        Assert.Equal("T", modReporting.OperatingTable(2).RecordType)
        Assert.Equal("A", modReporting.OperatingTable(3).RecordType)
    End Sub

    ' The operating statement modReporting writes: each total of the property's table a line of
    ' the Details table, the last property's written once its accounts run out.
    <Fact>
    Public Sub OperatingStatementWritesTheTotalLines()
        AddTotalsAndBudget()
        ' The report window set out for the Operating Statement, as picking it in the list does, the checkbook current in the main window.
        Db.Execute("UPDATE CheckBook SET Fiscal_End = #12/31/2026#")
        BRIDEVIK.My.MyProject.Forms.frmMain.CheckBookTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & modGeneral.gBRIDEVIKDatabase & "'"
        BRIDEVIK.My.MyProject.Forms.frmMain.CheckBookTableAdapter.Fill(BRIDEVIK.My.MyProject.Forms.frmMain._2008dataDataSet.CheckBook)
        Dim f = BRIDEVIK.My.MyProject.Forms.frmReports
        GetType(frmReports).GetField("ReportName", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, "Operating Statement")
        f.FormatInterface()
        f.UsrPropSelect1.Group = Group
        f.cmbOpt2.Text = "All Accounts"
        Directory.CreateDirectory(Path.Combine(ReportBase, "Temp"))
        modReporting.OperatingStatement(ReportBase, "", Group, Prop)
        Dim file = Path.Combine(ReportBase, "Temp", "Temp.mdb")
        Assert.Equal(1200D, Total(file, "Details", "Total_2", "Description = 'Total 4999'"))
        Assert.Equal(300D, Total(file, "Details", "Total_1", "Description = 'Total 5999'"))
        ' All accounts: the plain account's own line too.
        Assert.Equal(300D, Total(file, "Details", "Total_1", "Description = 'Account 5000'"))
        ' Repairs of 300 against rent of 1,200: a quarter of the income.
        Assert.Equal(300D, Total(file, "Details", "Total_1", "Description = 'Account 5000' and Percent_1 = '" & 0.25D.ToString("p") & "'"))
        ' February's rent of 800 falls in the year-to-date column only: there the repairs are 15 percent.
        AddTrans("4000", "2/5/2026", 0, 800)
        modReporting.OperatingStatement(ReportBase, "", Group, Prop)
        Assert.Equal(300D, Total(file, "Details", "Total_1", "Description = 'Account 5000' and Percent_1 = '" & 0.25D.ToString("p") & "' and Percent_2 = '" & 0.15D.ToString("p") & "'"))
        ' Consolidated, for the properties picked: each one's heading row, under its ID and with its square feet (none given for Elm Court).
        Dim oak = Guid.NewGuid
        Db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name, Bldg_Sq_Ft) VALUES ('" & oak.ToString & "', '" & Group.ToString & "', 'Oak Row', 100)")
        f.UsrPropSelect1.Props.Add(Prop.ToString)
        f.UsrPropSelect1.Props.Add(oak.ToString)
        f.ckConsolidate.Checked = True
        f.cmbOpt1.Text = "Per Sq Ft/No Account Numbers"
        modReporting.OperatingStatement(ReportBase, "", Group, Prop)
        Assert.Equal(100D, Total(file, "Property", "Bldg_Sq_Ft", "Property_Name = 'Oak Row' and ID = '" & oak.ToString & "'"))
        ' Amounts per square foot, and no account column.
        Assert.Equal(100D, Total(file, "Property", "Bldg_Sq_Ft", "Property_Name = 'Oak Row' and Pct1 = '$SF' and AcctHdg = ''"))
        Assert.Equal(300D, Total(file, "Details", "Total_1", "Description = 'Account 5000' and Percent_1 = '" & 3D.ToString("c2") & "'"))
        ' The previous fiscal year: the figures the accounts keep for it.
        Db.Execute("UPDATE GLAccts SET Prev_Hist_Mar = 700 WHERE Account = '5000'")
        f.cmbOpt4.Text = "Previous Fiscal Year"
        modReporting.OperatingStatement(ReportBase, "", Group, Prop)
        Assert.Equal(700D, Total(file, "Details", "Total_2", "Description = 'Total 5999'"))
    End Sub

    <Fact>
    Public Sub BudgetingTotalsIncomeAndExpensesAgainstTheirBudget()
        AddTotalsAndBudget()
        Ctl("dtStart").Value = #1/1/2026#
        Ctl("dtEnd").Value = #3/31/2026#
        Dim file = Form.BuildBudgeting(ReportBase)
        Assert.Equal(1200D, Total(file, "Working", "Total_2", "Description = 'Total 4999'"))
        Assert.Equal(300D, Total(file, "Working", "Total_2", "Description = 'Total 5999'"))
        Assert.Equal(250D, Total(file, "Working", "Budget_2", "Description = 'Total 5999'"))
        Assert.Equal(900D, Total(file, "Working", "Total_2", "RecordType = 'TN'"))
    End Sub

    <Fact>
    Public Sub TwelveMonthStatementsTotalIncomeExpensesAndNet()
        AddTotalsAndBudget()
        ' The statements run from the first income account on, as the report window sets them.
        Form.UsrAcct1.ComboBox1.Items.Add("4000 - Account 4000")
        Form.UsrAcct1.ComboBox1.SelectedIndex = 0
        Dim file = Form.Build12MonPandL(ReportBase)
        Assert.Equal(1200D, Total(file, "Working", "Month_3", "Description = 'Total 4999'"))
        Assert.Equal(300D, Total(file, "Working", "Month_3", "Description = 'Total 5999'"))
        Assert.Equal(900D, Total(file, "Working", "Total", "Description = 'Net 9999'"))
        file = Form.Build12MonBudgeting(ReportBase)
        Assert.Equal(-250D, Total(file, "Working", "Month_3", "Description = 'Net 9999'"))
        ' The previous year's scope reads the previous budget.
        Db.Execute("UPDATE GLAccts SET Prev_Budg_Mar = 200 WHERE Account = '5000'")
        Form.cmbopt3.Items.Add("Previous Calendar Year")
        Form.cmbopt3.SelectedIndex = 0
        Assert.Equal(-200D, Total(Form.Build12MonBudgeting(ReportBase), "Working", "Month_3", "Description = 'Net 9999'"))
    End Sub

    <Fact>
    Public Sub GeneralLedgerRunsFromTheOpeningBalance()
        Ctl("dtStart").Value = #3/1/2026#
        Ctl("dtEnd").Value = #3/31/2026#
        Dim file = Form.BuildGL(ReportBase)
        Assert.Equal(5000D, Total(file, "Working", "Balance", "Account = '1000' and RecordType = 'B'"))
        Assert.Equal(1200D, Total(file, "Working", "Debit", "Account = '1000' and RecordType = 'D'"))
        Assert.Equal(300D, Total(file, "Working", "Credit", "Account = '1000' and RecordType = 'D'"))
        Assert.Equal(5900D, Total(file, "Working", "Balance", "Account = '1000' and Credit = 300"))
        ' Starting on the fiscal year's first day, the balance forward is the opening balance, not a posting.
        Ctl("dtStart").Value = #1/1/2026#
        file = Form.BuildGL(ReportBase)
        Assert.Equal(5000D, Total(file, "Working", "Balance", "Account = '1000' and RecordType = 'B'"))
        Assert.Equal(1200D, Total(file, "Working", "Debit", "Account = '1000' and RecordType = 'D'"))
    End Sub

    <Fact>
    Public Sub AgedReceivablesPayTheOldestChargesFirst()
        Dim tenant = Guid.NewGuid
        Db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Nbr, DisplayName) VALUES ('" & tenant.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '1A', 'Smith, Ann')")
        For Each c In {"#1/1/2026#, 1000, 0", "#2/1/2026#, 1000, 0", "#2/15/2026#, 0, 1500", "#3/1/2026#, 1000, 0", "#4/1/2026#, 1000, 0"}
            Db.Execute("INSERT INTO TCharge (ID, Tenant_ID, Group_Id, Property_Id, Chg_Date, Charge, Payment) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                       tenant.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', " & c & ")")
        Next
        Ctl("cmbOpt1").Text = "All"
        Dim file = Form.BuildAged(ReportBase)
        ' January is paid, half of February (58 days old) is open, March is current; April is after the posting date.
        Assert.Equal(1000D, Total(file, "Aged", "Current"))
        Assert.Equal(500D, Total(file, "Aged", "Days31_60"))
        Assert.Equal(0D, Total(file, "Aged", "Over90"))
        Assert.Equal(1500D, Total(file, "Aged", "Balance"))
    End Sub

    <Fact>
    Public Sub DepositSlipNumbersTheUndepositedReceipts()
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Check_Amt) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 100)")
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Check_Amt, DepositNumber) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 50, 6)")
        Assert.Equal(7L, Form.GetNextDepositNumber(Group))
        Assert.Equal(1, Form.CountUpdepositedReceipts(Group))
        Assert.True(Form.SetNextDepositNumber(Group))
        Form.UpdateReceipts(Group, 7)
        Assert.Equal(8L, Form.GetNextDepositNumber(Group))
        Assert.Equal(0, Form.CountUpdepositedReceipts(Group))
    End Sub

    <Fact>
    Public Sub RentRollShowsEachUnitsTenantAndReceipts()
        Dim occupied = Guid.NewGuid, tenant = Guid.NewGuid
        Db.Execute("INSERT INTO Unit (ID, Group_Id, Property_Id, Unit_Nbr) VALUES ('" & occupied.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '1A')")
        Db.Execute("INSERT INTO Unit (ID, Group_Id, Property_Id, Unit_Nbr) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '1B')")
        Db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Id, Unit_Nbr, DisplayName, Rent_Charge) VALUES ('" & tenant.ToString & "', '" & Group.ToString & "', '" &
                   Prop.ToString & "', '" & occupied.ToString & "', '1A', 'Smith, Ann', 950)")
        For Each r In {"#2/3/2026#, 950", "#3/3/2026#, 900", "#4/3/2026#, 950"}
            Db.Execute("INSERT INTO Receipts (ID, Group_Id, Tenant_Id, PostDate, Check_Amt) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & tenant.ToString & "', " & r & ")")
        Next
        Form.UpdateMTDYTD()
        Dim file = Form.Buildroll(ReportBase)
        ' March's receipt is the month's; February's joins it in the year; April's lies after the posting date.
        Assert.Equal(900D, Total(file, "Tenant", "Received_MTD", "Unit_Nbr = '1A'"))
        Assert.Equal(1850D, Total(file, "Tenant", "YTD_Rent", "Unit_Nbr = '1A'"))
        Assert.Equal(950D, Total(file, "Tenant", "Rent_Charge", "Status = 'Occupied'"))
        Assert.Equal(0D, Total(file, "Tenant", "Rent_Charge", "Status = 'Vacant' and Unit_Nbr = '1B'"))
    End Sub

    <Fact>
    Public Sub VendorReportsTakeTheChecksOfTheirPeriod()
        Dim vendor = Guid.NewGuid, year = Now.Year
        Db.Execute("INSERT INTO Vendor (ID, Group_Id, Vendor_Name) VALUES ('" & vendor.ToString & "', '" & Group.ToString & "', 'Ace Plumbing')")
        ' Posted checks (status 1), and a voided one (status 2) that pays nothing.
        For Each c In {"#3/10/" & year & "#, 300, 1", "#3/20/" & year & "#, 200, 1", "#12/20/" & (year - 1) & "#, 700, 1", "#3/12/" & year & "#, 400, 2"}
            Db.Execute("INSERT INTO Checks (ID, Group_Id, Vendor_Id, Post_Date, Check_Amt, PostStatus, Type) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & vendor.ToString & "', " & c & ", 0)")
        Next
        Dim sTo = "", sFrom = ""
        Dim file = Form.UpdateVendorYTD(ReportBase, sTo, sFrom)
        Assert.Equal(500D, Total(file, "VendorYTD", "Calendar_YTD_Pmts"))
        Assert.Equal(New Date(year, 1, 1).ToShortDateString, sFrom)
        Ctl("dtStart").Value = New Date(year - 1, 12, 1)
        Ctl("dtEnd").Value = New Date(year, 3, 15)
        file = Form.VendorLedger(ReportBase, "", "")
        ' December's and the first March check; the ledger's running total ends on both.
        Assert.Equal(1000D, Total(file, "Vendor", "Check_Amt"))
        Assert.Equal(1000D, Total(file, "Vendor", "Balance", "Check_Amt = 300"))
    End Sub

    <Fact>
    Public Sub OwnersProfitSharesTheYearsIncome()
        Dim year = Now.Year
        Db.Execute("INSERT INTO Owner_Property (Group_ID, Property_ID, Owner_ID, Interest_in_Property) VALUES ('" & Group.ToString & "', '" & Prop.ToString & "', '" & Guid.NewGuid.ToString & "', 40)")
        Db.Execute("DELETE FROM Trans")
        AddTrans("4000", "2/1/" & year, 0, 2000)
        AddTrans("5000", "2/2/" & year, 500, 0)
        AddTrans("4000", "2/1/" & (year - 1), 0, 9999)
        Form.UpdatePropertyProfit()
        Dim file = modGeneral.gBRIDEVIKDatabase
        Assert.Equal(1500D, Total(file, "Property", "Total_Income"))
        Assert.Equal(800D, Total(file, "Owner_Property", "Total_Rent"))
    End Sub
End Class
