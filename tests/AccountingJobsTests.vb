Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The Accounting jobs through BRIDEVIK's own forms and routines, on a database
''' made from Model.sql with a checkbook whose chart of accounts comes from the default template
''' and one property. Needs a display (xvfb-run), as the forms build their controls.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class AccountingJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "acctest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The screens show and read amounts in the currency of a US machine ("$0.00").
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim file = NewTestDatabase(Dir, #3/15/2026#)
        gUser.Edit_Accounting = True
        Db = New DAO.DBEngine().OpenDatabase(file)
        Group = NewDefaultCheckbook(Db)
        Db.Execute("UPDATE CheckBook SET Acct_Cash = '1010', Acct_Rent_Income = '4100', Acct_Retained = '3900', Acct_Curr_Earnings = '3950', " &
                   "Fiscal_Year = 2026, Fiscal_Begin = #1/1/2026#, Fiscal_End = #12/31/2026#, PostAfterDate = #12/31/2025#")
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        Using p As New frmProperties
            p.CopyGLaccounts(Group, Prop, Nothing)
        End Using
        CloseAllForms()
        ReloadMain()
    End Sub

    ' The main window's checkbook and properties, read again as it does when a database opens.
    Private Shared Sub ReloadMain()
        Main._2008dataDataSet.EnforceConstraints = False
        Main._2008dataDataSet.Clear()
        Main.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Main.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Main.PropertyTableAdapter.Fill(Main._2008dataDataSet._Property)
        ' Choosing the checkbook limits the property list to its group.
        Main.PropertyBindingSource.Filter = "Group_ID ='" & guGroupID.ToString & "'"
        Main.dbDefaultTableAdapter.Connection.ConnectionString = DataConnection
        Main.dbDefaultTableAdapter.Fill(Main._2008dataDataSet.dbDefault)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
        Db.Close()
        Directory.Delete(Dir, True)
        Threading.Thread.CurrentThread.CurrentCulture = Culture
    End Sub

    Private Sub AddTrans(ByVal account As String, ByVal day As Date, ByVal debit As Decimal, ByVal credit As Decimal, Optional ByVal source As String = "JE")
        Db.Execute("INSERT INTO Trans (ID, Group_id, Property_Id, Account, Trans_Date, Source_Cd, Debit, Credit) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & account & "', #" & day.ToString("M/d/yyyy") & "#, '" & source & "', " & debit & ", " & credit & ")")
    End Sub

    ' Answers the next message box with the button of that caption (Mono's message box is a form
    ' that the timer finds while the box waits).
    Private Shared Sub Answer(ByVal button As String)
        ModalAnswer.Answer(Function(f) f.GetType.Name = "MessageBoxForm",
                           Sub(f)
                               For Each c As Control In f.Controls
                                   If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = button Then CType(c, Button).PerformClick()
                               Next
                           End Sub)
    End Sub

    ' The chart of accounts opened on the property, on account Account.
    Private Function ChartOn(ByVal account As String) As frmGL
        Dim f As New frmGL
        f.PropertyID = Prop
        Shown(f)
        f.cmbProperty.Text = "Elm Court"
        f.TreeView1.SelectedNode = f.TreeView1.Nodes.Find(account, True)(0)
        Application.DoEvents()
        Return f
    End Function

    ' Accounting > Chart of Accounts: the tree lists the checkbook's accounts; a new category
    ' chosen on the Add panel goes to the checkbook and to every property, and Delete takes it from all of them.
    <Fact>
    Public Sub ChartOfAccountsAddsAnAccountToEveryProperty()
        Dim f As New frmGL
        f.PropertyID = Prop
        Shown(f)
        Assert.True(f.TreeView1.GetNodeCount(True) > 10)
        f.BindingNavigatorAddNewItem.PerformClick()
        f.pnlNewAccount.Controls.OfType(Of RadioButton).Single(Function(r) r.Text = "A new category").Checked = True
        f.AccountTextBox.Text = "1015"
        f.DescriptionTextBox1.Text = "Petty Cash"
        f.ValidateChildren()
        Assert.True(f.btnAdd.Enabled)
        f.btnAdd.PerformClick()
        Assert.Equal(2, Rows("SELECT * FROM GLAccts WHERE Account = '1015' AND Description = 'Petty Cash'").RecordCount)
        f.TreeView1.SelectedNode = f.TreeView1.Nodes.Find("1015", True)(0)
        Answer("Yes")
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM GLAccts WHERE Account = '1015'").RecordCount)
        ' An account with accounts under it is not deleted.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes.Find("1000", True)(0)
        ModalAnswer.Answer(Function(d) IsMessage(d, "Delete Account"), Sub(d) d.Controls.OfType(Of Button).First(Function(b) "OKYes".Contains(b.Text.Replace("&", ""))).PerformClick())
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(2, Rows("SELECT * FROM GLAccts WHERE Account = '1000'").RecordCount)
    End Sub

    ' The account's transactions: the grid lists the fiscal year's journal rows of the account,
    ' and the previous fiscal year's when that period is picked in the Transactions tab's list.
    <Fact>
    Public Sub ChartOfAccountsListsTheAccountsTransactions()
        AddTrans("1010", #2/3/2026#, 500, 0)
        AddTrans("1010", #3/4/2026#, 0, 120)
        AddTrans("1010", #3/4/2025#, 0, 99)
        AddTrans("4100", #3/4/2026#, 0, 500)
        Dim f = ChartOn("1010")
        Assert.Equal(2, f.TransBindingSource.Count)
        Assert.Equal("1010", f.GLAcctsBindingSource.Current("Account").ToString.Trim)
        f.ToolStripComboBox2.SelectedItem = "Previous Fiscal Year"
        Assert.Equal(99D, CDec(f.TransBindingSource(0)("Credit")))
        Assert.Equal(1, f.TransBindingSource.Count)
    End Sub

    ' Budgets: the annual budget spread over 12 months, the projected budget raised by a
    ' percentage, and Recalc filling the months' actuals from the ledger.
    <Fact>
    Public Sub BudgetsSpreadProjectAndRecalculate()
        AddTrans("5300", #3/10/2026#, 80, 0)
        Dim f = ChartOn("5300")
        f.TabControl1.SelectedTab = f.Budget
        f.txtAnnual.Text = "1200"
        Answer("Yes")
        f.Button2.PerformClick()
        Assert.Equal(100D, CDec(f.Budg_JanTextBox.Text))
        f.TabControl1.SelectedTab = f.Projected
        f.NumericUpDown1.Value = 5
        Answer("Yes")
        f.Button6.PerformClick()
        Assert.Equal(105D, CDec(f.Proj_Budg_JanTextBox.Text))
        f.btnRecalc.PerformClick()
        Assert.Equal(80D, CDec(f.GLAcctsBindingSource.Current("Hist_Mar")))
        f.GLAcctsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(100D, Sum("SELECT Budg_Dec FROM GLAccts WHERE Account = '5300' AND Property_ID = '" & Prop.ToString & "'"))
        Assert.Equal(105D, Sum("SELECT Proj_Budg_Dec FROM GLAccts WHERE Account = '5300' AND Property_ID = '" & Prop.ToString & "'"))
    End Sub

    ' Set starting balance: the amount becomes the account's balance-forward entry at the
    ' fiscal year's start, on its natural side, and its Fiscal_Start_Balance.
    <Fact>
    Public Sub StartingBalanceIsPostedAtTheFiscalStart()
        Dim f = ChartOn("2500")
        f.btnSet.PerformClick()
        f.txtAmount.Text = "25000"
        f.btnExecChange.PerformClick()
        Dim bf = Rows("SELECT * FROM Trans WHERE Account = '2500' AND Source_Cd = 'BF'")
        Assert.Equal(1, bf.RecordCount)
        Assert.Equal(25000D, CDec(bf.Fields("Credit").Value))
        Assert.Equal(#1/1/2026#, CDate(bf.Fields("Trans_Date").Value))
        Assert.Equal(25000D, Sum("SELECT Fiscal_Start_Balance FROM GLAccts WHERE Account = '2500' AND Property_ID = '" & Prop.ToString & "'"))
        ' Moving on saves the account again; the amount stored by the entry is no conflict.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes.Find("1010", True)(0)
        f.GLAcctsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(25000D, Sum("SELECT Fiscal_Start_Balance FROM GLAccts WHERE Account = '2500' AND Property_ID = '" & Prop.ToString & "'"))
    End Sub

    ' Validate Properties: a property that lost an account gets it back.
    <Fact>
    Public Sub ValidatePropertiesRestoresMissingAccounts()
        Db.Execute("DELETE FROM GLAccts WHERE Account = '5400' AND Property_ID = '" & Prop.ToString & "'")
        Dim f = ChartOn("1010")
        f.BindingNavigatorAddNewItem.PerformClick()
        Answer("OK")
        f.Button1.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM GLAccts WHERE Account = '5400' AND Property_ID = '" & Prop.ToString & "'").RecordCount)
    End Sub

    ' The 2025 books: cash 10,000 from an owner's 1,000, a 4,000 loan and 6,000 rent, less 1,000 repairs.
    Private Sub Books2025()
        Db.Execute("UPDATE CheckBook SET Fiscal_Year = 2025, Fiscal_Begin = #1/1/2025#, Fiscal_End = #12/31/2025#, PostAfterDate = #12/31/2024#")
        ReloadMain()
        AddTrans("1010", #2/1/2025#, 11000, 0)
        AddTrans("1010", #6/1/2025#, 0, 1000)
        AddTrans("3100", #2/1/2025#, 0, 1000)
        AddTrans("2500", #2/1/2025#, 0, 4000)
        AddTrans("4100", #2/1/2025#, 0, 6000)
        AddTrans("5300", #6/1/2025#, 1000, 0)
    End Sub

    ' Close Previous Fiscal Year: balance-sheet accounts open 2026 at their balances, income
    ' and expenses at zero, the year's profit goes to retained earnings, and the dates roll on.
    <Fact>
    Public Sub ClosingTheYearOpensTheNextOne()
        Books2025()
        Dim f = Shown(New frmAnnualClose)
        f.ckBackup.Checked = False
        f.btnClose.PerformClick()
        Dim bf = Function(a As String) Sum("SELECT SUM(Debit) - SUM(Credit) FROM Trans WHERE Source_Cd = 'BF' AND Trans_Date = #1/1/2026# AND Account = '" & a & "'")
        Assert.Equal(10000D, bf("1010"))
        Assert.Equal(-4000D, bf("2500"))
        Assert.Equal(-1000D, bf("3100"))
        Assert.Equal(-5000D, bf("3900"))
        Assert.Equal(0D, bf("4100"))
        Dim ck = Rows("SELECT * FROM CheckBook")
        Assert.Equal(2026, CInt(ck.Fields("Fiscal_Year").Value))
        Assert.Equal(#12/31/2025#, CDate(ck.Fields("PostAfterDate").Value))
        Assert.Contains("Happy Fiscal New Year", f.TextBox1.Text)
    End Sub

    ' Re-Open: the fiscal dates go back one year.
    <Fact>
    Public Sub ReopeningThePreviousYearMovesTheDatesBack()
        Dim f = Shown(New frmAnnualClose)
        f.BtnOpen.PerformClick()
        Dim ck = Rows("SELECT * FROM CheckBook")
        Assert.Equal(2025, CInt(ck.Fields("Fiscal_Year").Value))
        Assert.Equal(#1/1/2025#, CDate(ck.Fields("Fiscal_Begin").Value))
        Assert.Equal(#12/31/2024#, CDate(ck.Fields("PostAfterDate").Value))
        Assert.Equal(#1/1/2025#, CDate(f.txtFiscalBegin.Text))
    End Sub
    Private Sub AddCheck(ByVal nbr As String, ByVal amt As Decimal, ByVal day As Date, Optional ByVal type As Integer = 0, Optional ByVal reconciled As Boolean = False)
        Dim id = Guid.NewGuid
        Db.Execute("INSERT INTO Checks (ID, Group_Id, PostStatus, Post_date, Check_Nbr, Check_Amt, Cash_Account, Reconciled, Type, Vendor_Name) VALUES ('" & id.ToString & "', '" &
                   Group.ToString & "', 1, #" & day.ToString("M/d/yyyy") & "#, '" & nbr & "', " & amt & ", '1010', " & reconciled & ", " & type & ", 'Acme')")
        Db.Execute("INSERT INTO CheckItems (ID, Check_ID, Account, Amt) VALUES ('" & Guid.NewGuid.ToString & "', '" & id.ToString & "', '5300', " & amt & ")")
    End Sub

    Private Sub AddReceipt(ByVal amt As Decimal, ByVal day As Date, ByVal deposit As Object)
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Property_Id, PostStatus, PostDate, Entry_Date, Check_Amt, Cash_Account, DepositNumber, Tenant_Name) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', 1, #" & day.ToString("M/d/yyyy") & "#, #" & day.ToString("M/d/yyyy") & "#, " &
                   amt & ", '1010', " & If(deposit Is Nothing, "Null", deposit.ToString) & ", 'Ann Lee')")
    End Sub

    ' Bank Reconciliation: February's statement. The deposit and one check cleared and are
    ' saved as reconciled; the other check is outstanding; interest and bank charges become
    ' journal entries when the reconciliation is finished.
    <Fact>
    Public Sub BankReconciliationClearsItemsAndPostsInterestAndCharges()
        AddTrans("1010", #1/1/2026#, 5000, 0, "BF")
        AddTrans("1010", #2/5/2026#, 1000, 0, "CR")
        AddTrans("1010", #2/10/2026#, 0, 500, "CD")
        AddReceipt(1000, #2/5/2026#, 7)
        AddCheck("101", 300, #2/10/2026#)
        AddCheck("102", 200, #2/10/2026#)
        Dim f = Shown(New frmReconciliation)
        Assert.Equal(#2/28/2026#, f.DateTimePicker2.Value.Date)
        Assert.Equal(5500D, CDec(f.StartingCash.Text))
        Assert.Equal(1, f.dgdeposits.Rows.Count)
        Assert.Equal(2, f.dgChecks.Rows.Count)
        ' The ticks are left unsaved: finishing the reconciliation writes them.
        f.btnSelectDep.PerformClick()
        For Each r As DataGridViewRow In f.dgChecks.Rows
            r.Cells(0).Value = CType(r.DataBoundItem, DataRowView)("Check_Nbr").ToString = "101"
        Next
        f.CalculateTotals()
        f.Interest.Text = "5"
        f.BankChgs.Text = "10"
        f.BANK.Text = "5695"
        Assert.Equal(0D, CDec(f.DIFF.Text))
        f.btnOK.PerformClick()
        Assert.True(f.pnlJE.Visible)
        f.interest1.Text = "5"
        f.bkchg2.Text = "10"
        f.UsrAcct3.Account = "4900"
        f.UsrAcct2.Account = "5400"
        f.btnCreate.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Receipts WHERE Reconciled = True").RecordCount)
        Assert.Equal("101", Rows("SELECT * FROM Checks WHERE Reconciled = True").Fields("Check_Nbr").Value)
        Assert.Equal(5495D, Sum("SELECT SUM(Debit) - SUM(Credit) FROM Trans WHERE Account = '1010'"))
        Assert.Equal(5D, Sum("SELECT SUM(Credit) FROM Trans WHERE Account = '4900' AND Source_Cd = 'JE'"))
        Assert.Equal(10D, Sum("SELECT SUM(Debit) FROM Trans WHERE Account = '5400' AND Source_Cd = 'JE'"))
    End Sub

    ' Check Journal Maintenance: erasing the reconciled checks of the cash account takes
    ' their items with them and leaves the others.
    <Fact>
    Public Sub CheckMaintenanceErasesReconciledChecks()
        gUser.Level = gLevel.Administrator
        AddCheck("101", 300, #2/10/2026#, reconciled:=True)
        AddCheck("102", 200, #2/10/2026#)
        Dim f = Shown(New frmCheckMaintenance)
        f.UsrAcct1.Account = "1010"
        f.ComboBox1.SelectedIndex = 0
        Answer("Yes")
        f.btnRepair.PerformClick()
        Assert.Equal("102", Rows("SELECT * FROM Checks").Fields("Check_Nbr").Value)
        Assert.Equal(1, Rows("SELECT * FROM CheckItems").RecordCount)
    End Sub

    ' Deposits: two undeposited receipts given deposit number 12 in the grid, the last one
    ' still in its cell when Save is clicked; the Deposited view then lists deposit 12 with both,
    ' picking deposit 7 shows its receipt and Show opens it with its deposit and check numbers, and
    ' the All view lists all three.
    <Fact>
    Public Sub DepositsAssignANumberToReceipts()
        Db.Execute("UPDATE CheckBook SET Next_Dep_Nbr = 13")
        ReloadMain()
        AddReceipt(1000, #2/5/2026#, 7)
        AddReceipt(400, #3/2/2026#, Nothing)
        AddReceipt(350, #3/3/2026#, Nothing)
        Db.Execute("UPDATE Receipts SET Check_Nbr = '1003', Type = 2, PmtType = 1 WHERE DepositNumber = 7")
        Dim f = Shown(New frmDeposits)
        Assert.Equal(2, f.ReceiptsBindingSource.Count)
        For Each r As DataGridViewRow In f.ReceiptsDataGridView.Rows
            f.ReceiptsDataGridView.CurrentCell = r.Cells("DepositNumber")
            f.ReceiptsDataGridView.BeginEdit(True)
            f.ReceiptsDataGridView.EditingControl.Text = "12"
        Next
        ' Numbered receipts stay listed until Save, then leave the Undeposited view.
        Assert.Equal(2, f.ReceiptsBindingSource.Count)
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(0, f.ReceiptsBindingSource.Count)
        Assert.Equal(2, Rows("SELECT * FROM Receipts WHERE DepositNumber = 12").RecordCount)
        f.ToolStripComboBox1.Text = "Deposited"
        Assert.Equal("12", f.dgDeposits.Rows(0).Cells("DepNum").Value)
        Assert.Equal(750D, CDec(f.dgDeposits.Rows(0).Cells("TtlAmount").Value))
        Assert.Equal(2, f.ReceiptsDataGridView.Rows.Count)
        GetType(frmDeposits).GetMethod("dgDeposits_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.dgDeposits, New DataGridViewCellEventArgs(0, 1)})
        Assert.Equal(1000D, CDec(f.ReceiptsDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn8").Value))
        f.btnDrill.PerformClick()
        Dim id = BRIDEVIK.My.MyProject.Forms.frmReceipts.TargetReceipt
        Assert.Equal(Rows("SELECT ID FROM Receipts WHERE DepositNumber = 7").Fields("ID").Value.ToString.Substring(7, 36), id.ToString.ToUpper)
        ' The receipt window as Show sets it up (DisplayReceipt), without the main window around it,
        ' shows the deposit number, and the check number with nothing over it.
        Dim receipt As New frmReceipts
        receipt.Group = Group
        receipt.SetType = "Tenant"
        receipt.TargetReceipt = id
        Shown(receipt)
        Assert.Equal("7", receipt.txtDepNum.Text)
        Assert.Equal("1003", receipt.Check_NbrTextBox.Text)
        Assert.Same(receipt.Check_NbrTextBox, receipt.Check_NbrTextBox.Parent.GetChildAtPoint(receipt.Check_NbrTextBox.Location + New Drawing.Size(4, 4), GetChildAtPointSkip.Invisible))
        BRIDEVIK.My.MyProject.Forms.frmReceipts = Nothing
        f.ToolStripComboBox1.Text = "All"
        Assert.Equal(3, f.ReceiptsDataGridView.Rows.Count)
        Assert.True(f.ReceiptsDataGridView.Columns("Include").Visible)
        ' Opened on one deposit (Deposit, as DisplayDeposits sets it), that deposit is listed once.
        Dim one As New frmDeposits
        one.Deposit = 12
        Shown(one)
        Assert.Equal(1, one.dgDeposits.Rows.Count)
        Assert.False(one.ReceiptsDataGridView.Columns("Include").Visible)
    End Sub

    Private Function Journal(ByVal bNew As Boolean, Optional ByVal recurring As Boolean = False) As frmJournal
        Main.PropertyBindingSource.Position = 0
        Dim f As New frmJournal
        f.SetNew = bNew
        f.Recurring = recurring
        Return Shown(f)
    End Function

    ' A debit typed into the entry window: account, amount and description, each box left.
    Private Shared Sub DebitEntry(ByVal f As frmJournal, ByVal account As String, ByVal amount As String, ByVal description As String)
        f.UsrAcct1.Account = account
        f.ComboBox1.Text = "Debit"
        f.CreditTextBox.Text = amount
        f.DescriptionTextBox.Text = description
        f.ValidateChildren()
    End Sub

    ' New Journal Entries: a debit with its offsetting credit saved as two unposted entries
    ' numbered from the checkbook's next journal number, at the posting date shown (not today's);
    ' the toolbar keeps showing the checkbook.
    <Fact>
    Public Sub NewJournalEntryWithOffset()
        Db.Execute("UPDATE CheckBook SET Next_Journal_Nbr = 1000")
        ReloadMain()
        Main.ddCheckbooks.ComboBox.BindingContext = Main.BindingContext
        Dim f = Journal(True)
        DebitEntry(f, "5300", "75", "Paint")
        f.btnOffset.PerformClick()
        f.UsrAcct2.Account = "1010"
        f.TextBox4.Text = "Paint"
        ' Leaving the formatted amount again keeps it.
        f.ValidateChildren()
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        ' Closed, the window is gone for good: the menu opens a fresh one next time.
        f.Close()
        Assert.True(f.IsDisposed)
        Dim je = Rows("SELECT * FROM ONjournal ORDER BY Entry_Nbr")
        Assert.Equal(2, je.RecordCount)
        Assert.Equal("5300", je.Fields("Account").Value)
        Assert.Equal(75D, CDec(je.Fields("Debit").Value))
        Assert.Equal(1000, CInt(je.Fields("Entry_Nbr").Value))
        Assert.Equal(#3/15/2026#, CDate(je.Fields("OJ_Date").Value))
        je.MoveNext()
        Assert.Equal("1010", je.Fields("Account").Value)
        Assert.Equal(75D, CDec(je.Fields("Credit").Value))
        Assert.Equal(#3/15/2026#, CDate(je.Fields("OJ_Date").Value))
        Assert.Equal(1002, CInt(Rows("SELECT Next_Journal_Nbr FROM CheckBook").Fields(0).Value))
        Assert.Equal(Group, Main.ddCheckbooks.ComboBox.SelectedItem("ID"))
        ' The next entry, posted as it is saved (Automatically Post), takes 1002 and moves the number on.
        f = Journal(True)
        f.ckPost.Checked = True
        DebitEntry(f, "5300", "20", "Brushes")
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Trans WHERE Check_nbr = '1002'").RecordCount)
        Assert.Equal(1003, CInt(Rows("SELECT Next_Journal_Nbr FROM CheckBook").Fields(0).Value))
    End Sub

    Private Sub AddJournal(ByVal nbr As Integer, ByVal account As String, ByVal debit As Decimal, ByVal credit As Decimal, Optional ByVal recur As Boolean = False)
        Db.Execute("INSERT INTO ONjournal (ID, Group_Id, Property_Id, Entry_Nbr, Account, Debit, Credit, Type, Description, OJ_Date, Recur) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', " & nbr & ", '" & account & "', " & debit & ", " & credit & ", " &
                   If(credit <> 0, 1, 0) & ", 'Accrual', #3/1/2026#, " & recur & ")")
    End Sub

    ' Edit Journal Entries: the entry's amount changed and saved, then that of an entry with no
    ' number (one imported so) saved with no error message.
    <Fact>
    Public Sub EditJournalEntryChangesItsAmount()
        AddJournal(1000, "5300", 75, 0)
        AddJournal(0, "5200", 20, 0) : Db.Execute("UPDATE ONjournal SET Entry_Nbr = NULL WHERE Account = '5200'")
        Dim f = Journal(False)
        Assert.Equal(2, f.ONjournalBindingSource.Count)
        f.DebitTextBox.Text = "80"
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(100D, Sum("SELECT SUM(Debit) FROM ONjournal"))
        Dim said = ModalAnswer.Answer(Function(m) IsMessage(m, "Save Journal Entry"), Sub(m) m.Close())
        f.ONjournalBindingSource.Position = 1
        f.DebitTextBox.Text = "25"
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        Assert.True(said.Enabled)
        StopAnswers()
        Assert.Equal(105D, Sum("SELECT SUM(Debit) FROM ONjournal"))
    End Sub

    ' Edit Journal Entries: a save that fails (the amount left empty) and a close whose save fails
    ' (another user changed the entry meanwhile) each say so instead of dropping the change unseen;
    ' so does a new entry's save with no property to take.
    <Fact>
    Public Sub FailedJournalSaveIsReported()
        AddJournal(1000, "5300", 75, 0)
        Dim f = Journal(False)
        Dim said = ModalAnswer.Answer(Function(m) IsMessage(m, "Save Journal Entry"), Sub(m) m.Close())
        f.DebitTextBox.Text = ""
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        Assert.False(said.Enabled)
        said = ModalAnswer.Answer(Function(m) IsMessage(m, "Save Journal Entry"), Sub(m) m.Close())
        f.DescriptionTextBox1.Select()
        f.DescriptionTextBox1.Text = "Paint"
        Db.Execute("UPDATE ONjournal SET Description = 'Repairs'")
        f.Close()
        Assert.False(said.Enabled)
        ' New Journal Entries on a checkbook with no property yet opens, and its save says why.
        Db.Execute("DELETE FROM Property")
        ReloadMain()
        f = Journal(True)
        said = ModalAnswer.Answer(Function(m) IsMessage(m, "Save Journal Entry"), Sub(m) m.Close())
        f.CreditTextBox.Text = "75"
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        Assert.False(said.Enabled)
    End Sub

    ' New Recurring Journal Entry: saved with Recur set and no entry number; Automatically Post is
    ' not offered, nor on a new entry to a user without the posting right.
    <Fact>
    Public Sub RecurringJournalEntryIsSavedAsRecurring()
        Dim f = Journal(True, True)
        Assert.Equal("Create New Recurring Journal Entry", f.Text)
        Assert.False(f.ckPost.Visible)
        DebitEntry(f, "5200", "150", "Management fee")
        f.ONjournalBindingNavigatorSaveItem.PerformClick()
        Dim je = Rows("SELECT * FROM ONjournal")
        Assert.Equal(1, je.RecordCount)
        Assert.True(CBool(je.Fields("Recur").Value))
        Assert.Equal(150D, CDec(je.Fields("Debit").Value))
        gUser.Edit_Posting = False
        Assert.False(Journal(True).ckPost.Visible)
    End Sub

    ' Batch Journal Entries: two balanced lines saved together, the journal number moved on;
    ' once the window closes, Post Journal Entries is offered.
    <Fact>
    Public Sub BatchJournalEntriesAreSavedTogether()
        Db.Execute("UPDATE CheckBook SET Next_Journal_Nbr = 2000")
        ReloadMain()
        Main.PropertyBindingSource.Position = 0
        gUser.Access_Posting = True
        WithMainShown(AddressOf Main.EnableMenus)
        Dim f As New frmBatchJE
        f.SetNew = True
        Shown(f)
        Dim line1 = CType(f.ONjournalBindingSource.Current, DataRowView)
        ' The account is picked in the list, which hands back the text it shows.
        f.ONjournalDataGridView.Rows(0).Cells(f.colAccount.Index).Value = "5400 - Utilities"
        line1("Debit") = 60D
        f.AddLine()
        Dim line2 = CType(f.ONjournalBindingSource.Current, DataRowView)
        line2("Account") = "1010"
        line2("Credit") = 60D
        Assert.True(f.SaveBatch())
        Assert.Equal(2, Rows("SELECT * FROM ONjournal").RecordCount)
        Assert.Equal(60D, Sum("SELECT Credit FROM ONjournal WHERE Entry_Nbr = 2001 AND Type = 1"))
        Assert.Equal(60D, Sum("SELECT Debit FROM ONjournal WHERE Entry_Nbr = 2000 AND Account = '5400'"))
        Assert.Equal(2002, CInt(Rows("SELECT Next_Journal_Nbr FROM CheckBook").Fields(0).Value))
        WithMainShown(Sub()
                          f.btnClose.PerformClick()
                          Assert.True(Main.PostJournalEntriesToolStripMenuItem.Enabled)
                      End Sub)
    End Sub

    Private Function Post(ByVal type As String, Optional ByVal current As Integer = 0) As frmPost
        Dim f As New frmPost
        f.SetType = type
        Shown(f)
        f.ONjournalBindingSource.Position = current
        f.RadioButton2.Checked = True
        f.DateTimePicker1.Value = #3/20/2026#
        f.btnPost.PerformClick()
        Return f
    End Function

    ' Post Journal Entries: each entry becomes a Trans row at the posting date and leaves the list,
    ' with the second entry current.
    <Fact>
    Public Sub PostingJournalEntriesWritesTheLedger()
        AddJournal(1000, "5300", 75, 0)
        AddJournal(1001, "1010", 0, 75)
        Post("Journals", 1)
        Assert.Equal(0, Rows("SELECT * FROM ONjournal").RecordCount)
        Assert.Equal(75D, Sum("SELECT Debit FROM Trans WHERE Account = '5300' AND Source_Cd = 'JE' AND Trans_Date = #3/20/2026#"))
        Assert.Equal(-75D, GetBalance(#3/1/2026#, #3/31/2026#, False, "1010", Group, Prop, False))

        ' Delete takes every ticked entry, with the second one current.
        AddJournal(1002, "5300", 5, 0) : AddJournal(1003, "1010", 0, 5)
        Dim f = Shown(New frmPost With {.SetType = "Journals"})
        f.ONjournalBindingSource.Position = 1
        Answer("Yes")
        f.btnDelete.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM ONjournal").RecordCount)

        ' A user without the posting right gets no Post, whichever entry is current.
        gUser.Edit_Posting = False
        AddJournal(1002, "5300", 5, 0) : AddJournal(1003, "1010", 0, 5)
        f = Shown(New frmPost With {.SetType = "Journals"})
        f.ONjournalBindingSource.Position = 1
        Assert.False(f.btnPost.Enabled)
    End Sub

    ' Post Recurring Journal Entries: posted and kept for the next period.
    <Fact>
    Public Sub PostingRecurringEntriesKeepsThem()
        AddJournal(0, "5200", 150, 0, True)
        Post("RecurJournal")
        Assert.Equal(1, Rows("SELECT * FROM ONjournal").RecordCount)
        Assert.Equal(150D, Sum("SELECT Debit FROM Trans WHERE Account = '5200' AND Trans_Date = #3/20/2026#"))
    End Sub

    ' C/A Balances: the property's accounts with their year-to-date and current balances.
    <Fact>
    Public Sub AccountBalancesListThePropertysAccounts()
        ' The totals an account's first visit in the chart of accounts writes (Access gives these
        ' currency columns 0).
        Db.Execute("UPDATE GLAccts SET MTD_Total = 0, YTD_Total = 0, Fiscal_Start_Balance = 0")
        Db.Execute("UPDATE GLAccts SET YTD_Total = 250, Fiscal_Start_Balance = 1000 WHERE Account = '1010' AND Property_ID = '" & Prop.ToString & "'")
        ' An account with no totals yet, listed right after 1010, shows blanks.
        Db.Execute("UPDATE GLAccts SET MTD_Total = NULL, YTD_Total = NULL WHERE Account = '1020'")
        Main.PropertyBindingSource.Position = 0
        Dim f = Shown(New frmListAccounts)
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString.Contains("1010 Cash"))
        Assert.Equal("Elm Court", row.Cells(0).Value)
        Assert.Equal(1250D, CDec(row.Cells(3).Value))
        row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString.Contains("1020 Cash"))
        Assert.Equal("", row.Cells(2).Value)
        Assert.Equal("", row.Cells(3).Value)
        Assert.True(f.DataGridView1.Rows.Count > 40)
    End Sub

    ' Cash Account view: only the default cash accounts.
    <Fact>
    Public Sub CashAccountViewListsTheCashAccounts()
        Db.Execute("UPDATE GLAccts SET MTD_Total = 0, YTD_Total = 0, Fiscal_Start_Balance = 0")
        Main.PropertyBindingSource.Position = 0
        Dim f As New frmListAccounts
        f.Showcash = True
        Shown(f)
        Assert.Equal(1, f.DataGridView1.Rows.Count)
        Assert.Contains("1010", f.DataGridView1.Rows(0).Cells(1).Value.ToString)
    End Sub
    ' Balances over periods: each account in its natural sign (debits less credits for assets,
    ' liabilities and expenses; credits less debits for equity and income), the period's ends
    ' included, the balance forward only when asked for, one property or all.
    <Fact>
    Public Sub BalancesOverPeriodsByAccountKind()
        Dim other = Guid.NewGuid
        AddTrans("1010", #1/1/2026#, 5000, 0, "BF")
        AddTrans("1010", #1/31/2026#, 0, 300)
        AddTrans("1010", #2/1/2026#, 700, 0)
        AddTrans("2500", #1/15/2026#, 0, 4000)
        AddTrans("3100", #1/15/2026#, 0, 1000)
        AddTrans("4100", #1/20/2026#, 0, 1200)
        AddTrans("4100", #1/25/2026#, 50, 0)
        AddTrans("5300", #1/21/2026#, 80, 0)
        Db.Execute("INSERT INTO Trans (ID, Group_id, Property_Id, Account, Trans_Date, Source_Cd, Debit, Credit) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & other.ToString & "', '1010', #1/10/2026#, 'JE', 100, 0)")
        Assert.Equal(4700D, GetBalance(#1/1/2026#, #1/31/2026#, True, "1010", Group, Prop, False))
        Assert.Equal(-300D, GetBalance(#1/1/2026#, #1/31/2026#, False, "1010", Group, Prop, False))
        Assert.Equal(4800D, GetBalance(#1/1/2026#, #1/31/2026#, True, "1010", Group, Guid.Empty, False))
        Assert.Equal(400D, GetBalance(#1/31/2026#, #2/1/2026#, False, "1010", Group, Prop, False))
        Assert.Equal(-4000D, GetBalance(#1/1/2026#, #1/31/2026#, True, "2500", Group, Prop, False))
        Assert.Equal(1000D, GetBalance(#1/1/2026#, #1/31/2026#, True, "3100", Group, Prop, False))
        Assert.Equal(1150D, GetBalance(#1/1/2026#, #1/31/2026#, True, "4100", Group, Prop, False))
        Assert.Equal(80D, GetBalance(#1/1/2026#, #1/31/2026#, True, "5300", Group, Prop, False))
        ' The operating statement sets each income account beside the income total: 100%, not -100%.
        Assert.Equal(GetIncomeTotal(#1/1/2026#, #1/31/2026#, Group, Prop), GetBalance(#1/1/2026#, #1/31/2026#, True, "4100", Group, Prop, False))
    End Sub

    ' Year-end closing to retained earnings: a year that lost money opens the next with a debit
    ' to retained earnings; an account listed in OtherAccts opens at zero.
    <Fact>
    Public Sub ClosingALossAndAnOtherAccount()
        Db.Execute("UPDATE CheckBook SET Fiscal_Year = 2025, Fiscal_Begin = #1/1/2025#, Fiscal_End = #12/31/2025#, PostAfterDate = #12/31/2024#")
        ReloadMain()
        AddTrans("1010", #1/1/2025#, 3000, 0, "BF")
        AddTrans("3900", #1/1/2025#, 0, 3000, "BF")
        AddTrans("4100", #3/1/2025#, 0, 500)
        AddTrans("5300", #3/1/2025#, 900, 0)
        AddTrans("1010", #3/1/2025#, 0, 400)
        AddTrans("1020", #3/1/2025#, 250, 0)
        AddTrans("2200", #3/1/2025#, 0, 250)
        Db.Execute("INSERT INTO OtherAccts (ID, Group_Id, Account, Balance) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '1020', True)")
        Dim f = Shown(New frmAnnualClose)
        f.ckBackup.Checked = False
        f.btnClose.PerformClick()
        Dim bf = Function(a As String) Sum("SELECT SUM(Debit) - SUM(Credit) FROM Trans WHERE Source_Cd = 'BF' AND Trans_Date = #1/1/2026# AND Account = '" & a & "'")
        Assert.Equal(2600D, bf("1010"))
        Assert.Equal(0D, bf("1020"))
        Assert.Equal(-250D, bf("2200"))
        Assert.Equal(-2350D, bf("3900"))
        Assert.Equal(0D, bf("5300"))
    End Sub

    ' Reconciliation differences: the computed bank balance is the book balance less deposits in
    ' transit, plus outstanding checks and interest, less bank charges; a difference divisible
    ' by 9 hints at a transposition.
    <Fact>
    Public Sub ReconciliationDifferences()
        AddTrans("1010", #1/1/2026#, 2000, 0, "BF")
        AddReceipt(500, #2/5/2026#, 3)
        AddCheck("101", 143.23D, #2/10/2026#)
        Dim f = Shown(New frmReconciliation)
        Assert.Equal(2000D, CDec(f.StartingCash.Text))
        f.Interest.Text = "1.50"
        f.BankChgs.Text = "4"
        f.BANK.Text = "1640.73"
        Assert.Equal(1640.73D, CDec(f.EndingCash.Text))
        Assert.Equal("Congratulations! You're reconciled.", f.lblTip.Text)
        f.BANK.Text = "1649.73"
        Assert.Equal(-9D, CDec(f.DIFF.Text))
        Assert.Contains("divisible by 9", f.lblTip.Text)
        f.BANK.Text = "1600"
        Assert.StartsWith("Tip: Verify", f.lblTip.Text)
    End Sub

    ' Journal entries must balance: a one-sided entry shows the out-of-balance note until its
    ' offset is entered; a batch out of balance is saved only when the user agrees.
    <Fact>
    Public Sub JournalEntriesMustBalance()
        Dim f = Journal(True)
        DebitEntry(f, "5300", "40", "Paint")
        Assert.True(f.lblInfo.Visible)
        Assert.Equal(40D, CDec(f.txtBalance.Text))
        f.btnOffset.PerformClick()
        Assert.False(f.lblInfo.Visible)
        Assert.Equal(0D, CDec(f.txtBalance.Text))

        Main.PropertyBindingSource.Position = 0
        Dim b As New frmBatchJE
        Shown(b)
        b.ONjournalDataGridView.Rows(0).Cells(b.colAccount.Index).Value = "5400"
        b.ONjournalDataGridView.Rows(0).Cells(b.colDebit.Index).Value = 60D
        Assert.Equal(60D, CDec(b.txtBalance.Text))
        Answer("No")
        Assert.False(b.SaveBatch())
        Assert.Equal(0, Rows("SELECT * FROM ONjournal").RecordCount)
        Answer("Yes")
        Assert.True(b.SaveBatch())
        Assert.Equal(1, Rows("SELECT * FROM ONjournal").RecordCount)
    End Sub

    ' Error paths: a batch line without an account is refused; check journal maintenance is refused
    ' to a user who is not an administrator; a posting date inside the closed year is refused
    ' unless the year is re-opened, and goes back to the fiscal year's start.
    <Fact>
    Public Sub EmptyAccountAndClosedPeriodAreRefused()
        Main.PropertyBindingSource.Position = 0
        Dim b As New frmBatchJE
        Shown(b)
        CType(b.ONjournalBindingSource.Current, DataRowView)("Debit") = 10D
        Answer("OK")
        Assert.False(b.SaveBatch())
        Assert.Equal(0, Rows("SELECT * FROM ONjournal").RecordCount)

        gUser.Level = gLevel.Custom
        Dim m = Shown(New frmCheckMaintenance)
        Assert.False(m.btnRepair.Enabled)
        Assert.Contains("Administrator", m.Label3.Text)
        gUser.Level = gLevel.Administrator

        Answer("No")
        Main.ChangePostingDate(#6/1/2025#)
        Assert.Equal(#1/1/2026#, gPostingDate)
        Assert.Equal(2026, CInt(Rows("SELECT Fiscal_Year FROM CheckBook").Fields(0).Value))
    End Sub
End Class
