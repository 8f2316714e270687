Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The Receivables jobs through BRIDEVIK's own menus, forms and posting routines, on a
''' database made from Model.sql with an accrual checkbook, its chart of accounts, one property,
''' one unit and a tenant on a lease paying 800 a month. Needs a display (xvfb-run).
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class ReceivablesJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "rcvtest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid = Guid.NewGuid()
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Unit As Guid = Guid.NewGuid()
    Private ReadOnly Tenant As Guid = Guid.NewGuid()

    Public Sub New()
        ' The forms write and read amounts as US currency text ("$0.00").
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim file = NewTestDatabase(Dir, #3/15/2026#)
        gUser.Edit_Receivables = True
        guGroupID = Group
        guPropertyID = Prop
        ' The DAO engine of the program, as frmMain's activation makes it (closing frmMain drops it).
        guDBE = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("DAO.DBEngineClass"))
        Db = New DAO.DBEngine().OpenDatabase(file)
        Db.Execute("INSERT INTO CheckBook (ID, CheckBook_Name, Accounting_Method, Business, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, " &
                   "Assets_Low, Assets_High, Liab_Low, Liab_High, Equity_Low, Equity_High, Income_Low, Income_High, Expense_Low, Expense_High, " &
                   "Acct_Cash, Acct_Rent_Income, Acct_Other_Fees, Acct_Prepaid, Acct_Late_Fees, Acct_Last_Mo_Deposit, Acct_Pet_Cln_Deposit, " &
                   "Acct_Security_Deposit, Acct_Curr_Earnings, Acct_Payable, Acct_Receivable, Acct_Retained, Acct_Retained_Deposits, Next_Dep_Nbr) VALUES ('" &
                   Group.ToString & "', 'Oakbook', 1, 0, 2026, #1/1/2026#, #12/31/2026#, #12/31/2025#, '1000', '1999', '2000', '2999', '3000', '3999', " &
                   "'4000', '4999', '5000', '5999', '1010', '4100', '4200', '2400', '4300', '2200', '2300', '2100', '3900', '2000', '1200', '3800', '4900', 1)")
        For Each a In {"1010", "1200", "2000", "2100", "2200", "2300", "2400", "3800", "3900", "4100", "4200", "4300", "4900", "5100"}
            For Each p In {Guid.Empty, Prop}
                Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, [Level]) VALUES ('" & Group.ToString & "', '" & p.ToString & "', '" & a & "', 'Account " & a & "', 1)")
            Next
        Next
        Db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name, DefaultGraceDays, DefaultLateFee) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Oak Court', 5, 25)")
        Db.Execute("INSERT INTO Unit (ID, Group_Id, Property_Id, Unit_Nbr, Status) VALUES ('" & Unit.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '101', 1)")
        Db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Id, Unit_Nbr, DisplayName, Status, Rent_Charge, Late_Fee_Charge, GraceDays, " &
                   "Current_Balance, Lease, Payment_type, Date_Next_Due, DD_Enabled, DD_Amount, Taxable, taxrate, NoLateFee) VALUES ('" & Tenant.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '101', 'Ann Lee', 0, 800, 25, 5, 0, False, 2, #3/1/2026#, False, 0, False, 0, False)")
        CloseAllForms()
        Main._2008dataDataSet.EnforceConstraints = False
        Main._2008dataDataSet.Clear()
        Main.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Main.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Main.PropertyTableAdapter.Fill(Main._2008dataDataSet._Property)
        Main.dbDefaultTableAdapter.Connection.ConnectionString = DataConnection
        Main.dbDefaultTableAdapter.Fill(Main._2008dataDataSet.dbDefault)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
        Db.Close()
        Directory.Delete(Dir, True)
    End Sub

    ' Debits less credits on an account of the ledger.
    Private Function Ledger(ByVal account As String) As Decimal
        Return Sum("SELECT SUM(Debit) - SUM(Credit) FROM Trans WHERE Account = '" & account & "'")
    End Function

    ' A second tenant, Ben Ortiz, on the property given (else the tenant's), owing 700 since 3/1, next billed 3/1.
    Private Sub AddSecondTenant(Optional ByVal onProp As Guid = Nothing)
        Db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Id, Unit_Nbr, DisplayName, Status, Rent_Charge, Late_Fee_Charge, GraceDays, Current_Balance, Lease, " &
                   "Payment_type, Date_Next_Due, Late_Date, DD_Enabled, DD_Amount, Taxable, taxrate, NoLateFee) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" &
                   If(onProp = Guid.Empty, Prop, onProp).ToString & "', '" & Unit.ToString & "', '102', 'Ben Ortiz', 0, 700, 25, 5, 700, False, 2, #3/1/2026#, #3/1/2026#, False, 0, False, 0, False)")
    End Sub

    Private Function Balance() As Decimal
        Return Sum("SELECT Current_Balance FROM Tenant WHERE ID = '" & Tenant.ToString & "'")
    End Function

    ' A one-time charge entered as Receivables > New One-Time Charge or Credits does, pre-filled as
    ' DisplayCharges hands it on, saved with Post ticked (or not).
    Private Function NewCharge(ByVal amount As Decimal, ByVal account As String, Optional ByVal post As Boolean = True) As frmCharges
        Dim f As New frmCharges
        f.SetNew = True
        f.CreateCharge = New frmCharges.newCharge With {.TenantID = Tenant.ToString, .Amount = amount, .Description = "Key replacement"}
        Shown(f)
        f.UsrAcct1.Account = account
        f.TChargeBindingSource.Current("Charge") = amount
        f.ckPost.Checked = post
        f.BindingNavigatorSaveItem.PerformClick()
        Return f
    End Function

    ' Receivables > Manage Recurring (Rent) Charges: the month's rent is charged, posted to
    ' A/R against rent income, and the tenant's next bill moves a month on.
    <Fact>
    Public Sub RecurringRentIsChargedAndPosted()
        AddSecondTenant()
        Dim f = Shown(New frmRecurringCharges)
        BoundAgainInMain(f.TenantDataGridView)
        ' Every tenant listed is drawn checked; Ben Ortiz's box clicked off, he is not charged.
        Assert.All(f.TenantDataGridView.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.True(r.Cells(0).FormattedValue))
        ClickCell(RowOf(f.TenantDataGridView, "DisplayName", "Ben Ortiz").Cells(0))
        f.ckPost.Checked = True
        f.btnProcess.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM TCharge WHERE Tenant_ID <> '" & Tenant.ToString & "'").RecordCount)
        Dim c = Rows("SELECT * FROM TCharge WHERE Tenant_ID = '" & Tenant.ToString & "'")
        Assert.Equal(1, c.RecordCount)
        Assert.Equal("Rent for March 2026", c.Fields("Description").Value)
        Assert.Equal(800D, CDec(c.Fields("Charge").Value))
        Assert.Equal(#3/1/2026#, CDate(c.Fields("Chg_Date").Value))
        Assert.Equal(1, CInt(c.Fields("PostStatus").Value))
        Assert.Equal(800D, Ledger("1200"))
        Assert.Equal(-800D, Ledger("4100"))
        Assert.Equal(800D, Balance())
        Assert.Equal(#4/1/2026#, CDate(Rows("SELECT Date_Next_Due FROM Tenant").Fields(0).Value))
    End Sub

    ' A C.A.M. whose group-level amount is missing is charged nothing, and adds nothing to the
    ' total, though a fixed C.A.M. was charged before it.
    <Fact>
    Public Sub CamWithoutGroupAmountIsNotCharged()
        For Each c In {"1, 'Fixed', 100", "2, 'Percentage', 25"}
            Db.Execute("INSERT INTO OtherAccts (ID, Group_Id, Property_Id, Unit_ID, Tenant_ID, MasterID, CAM_FORMAT, CAM_Charge, Account, Description, CAM) VALUES ('" &
                       Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & Tenant.ToString & "', " & c & ", '4200', 'Common area', True)")
        Next
        Assert.Equal(900D, CreateRecurringCharges(Tenant, #3/1/2026#, False))
        Assert.Equal(100D, Sum("SELECT SUM(Charge) FROM TCharge WHERE Type = " & CInt(ChargeType.CAM)))
    End Sub

    ' Receivables > New One-Time Charge or Credits: the charge is saved for the tenant and,
    ' on an accrual checkbook, posted from the saved row (A/R debit, the charge's account credit).
    <Fact>
    Public Sub OneTimeChargeIsSavedAndPosted()
        NewCharge(75D, "4200")
        Dim c = Rows("SELECT * FROM TCharge WHERE Tenant_ID = '" & Tenant.ToString & "'")
        Assert.Equal(1, c.RecordCount)
        Assert.Equal(75D, CDec(c.Fields("Charge").Value))
        Assert.Equal(3, CInt(c.Fields("Type").Value))
        Assert.Equal("4200", c.Fields("Account").Value)
        Assert.Equal(1, CInt(c.Fields("PostStatus").Value))
        Assert.Equal(75D, Ledger("1200"))
        Assert.Equal(-75D, Ledger("4200"))
    End Sub

    ' A charge handed on for the unit's second tenant (Tenants > Tracking > Charge Fine, a work
    ' order's Bill) opens on that tenant, ready to be entered; a business with no display name is
    ' named by its business name.
    <Fact>
    Public Sub HandedOnChargeOpensOnItsTenant()
        AddSecondTenant()
        Db.Execute("UPDATE Tenant SET DisplayName = NULL, Business_Name = 'Ortiz Bakery' WHERE Unit_Nbr = '102'")
        Dim f As New frmCharges With {.SetNew = True}
        f.CreateCharge = New frmCharges.newCharge With {.TenantID = ToGuid(Rows("SELECT ID FROM Tenant WHERE Unit_Nbr = '102'").Fields(0).Value).ToString, .Amount = 30D, .Description = "Noise"}
        Shown(f)
        Assert.Equal("Ortiz Bakery", f.Tenant_NameTextBox.Text)
        Assert.True(f.UsrAcct1.Enabled)
    End Sub

    ' Receivables > New One-Time Charge or Credits > Credit: the tenant clicked in the tree, the
    ' open charge picked in the list and 35 typed against its 20 is held to the charge; posted, the
    ' credit takes A/R off the account to charge and settles the charge.
    <Fact>
    Public Sub CreditIsHeldToItsChargeAndPostedBothSides()
        NewCharge(20D, "4200").Dispose()
        Dim f = NewCredit()
        f.DescriptionTextBox.Text = "Waive the fee"
        f.txtboxCredit.Text = "35"
        GetType(frmCharges).GetMethod("txtboxCredit_Validating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.txtboxCredit, New System.ComponentModel.CancelEventArgs})
        Assert.Equal("$20.00", f.txtboxCredit.Text)
        f.txtboxCredit.DataBindings("Text").WriteValue()
        f.UsrAcct2.Account = "4200"
        f.ckPost.Checked = True
        f.BindingNavigatorSaveItem.PerformClick()
        Dim c = Rows("SELECT * FROM TCharge WHERE Type = 2")
        Assert.Equal(20D, CDec(c.Fields("Payment").Value))
        Assert.Equal("4200", c.Fields("Account").Value)
        Assert.Equal(20D, Sum("SELECT AmtApplied FROM TCharge WHERE Type = 3"))
        Assert.Equal(Sum("SELECT SUM(Debit) FROM Trans"), Sum("SELECT SUM(Credit) FROM Trans"))
        Assert.Equal(0D, Ledger("1200"))
        Assert.Equal(0D, Balance())
        ' A prepaid rent credit posted against a sub-account leaves the tenant in credit; a receipt
        ' posted then applies the open credits and is posted itself.
        Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, [Level]) VALUES ('" & Group.ToString & "', '" & Prop.ToString & "', '4100G', 'Rent, garages', 2)")
        SavePrepaidCredit("4100G", True)
        AddReceipt(10D, Rows("SELECT ID FROM TCharge WHERE Type = 3").Fields(0).Value)
        Shown(New frmPost With {.SetType = "Receivables"}).btnPost.PerformClick()
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Receipts").Fields(0).Value))
    End Sub

    ' Receivables > New One-Time Charge or Credits > Credit, the tenant clicked in the tree.
    Private Function NewCredit() As frmCharges
        Dim f = Shown(New frmCharges With {.SetNew = True})
        GetType(frmCharges).GetMethod("TreeView1_NodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f,
            {f.TreeView1, New TreeNodeMouseClickEventArgs(f.TreeView1.Nodes(0).Nodes(0), MouseButtons.Left, 1, 0, 0)})
        f.cmbCharge.Text = "Credit"
        Return f
    End Function

    ' A prepaid rent credit of 50 to the given account, saved posted or not.
    Private Sub SavePrepaidCredit(ByVal account As String, ByVal post As Boolean)
        Dim f = NewCredit()
        f.cmbType.Text = "Prepaid Rent"
        f.txtboxCredit.Text = "50"
        f.txtboxCredit.DataBindings("Text").WriteValue()
        f.UsrAcct2.Account = account
        f.ckPost.Checked = post
        f.BindingNavigatorSaveItem.PerformClick()
    End Sub

    ' A prepaid rent credit, saved unposted, opens again in Edit or Reverse Charges or Credits
    ' showing what it was entered as (it settles no charge), and the screen goes on to the next row.
    <Fact>
    Public Sub PrepaidCreditOpensAgain()
        NewCharge(75D, "4200").Dispose()
        SavePrepaidCredit("4100", False)
        Assert.Equal(-1, CInt(Rows("SELECT CAMID FROM TCharge WHERE Type = 2").Fields(0).Value))
        Dim f = Shown(New frmCharges)
        f.ToolStripComboBox1.Text = "All"
        f.TChargeBindingSource.Position = f.TChargeBindingSource.Find("Payment", 50D)
        Assert.Equal("Prepaid Rent", f.cmbType.Text)
        Assert.StartsWith("Transaction is not Posted.", f.LblStatus.Text)
        ' The screen still follows the list after it.
        f.TChargeBindingSource.Position = f.TChargeBindingSource.Find("Charge", 75D)
        Assert.StartsWith("Transaction is Posted.", f.LblStatus.Text)
    End Sub

    ' Receivables > Edit or Reverse Charges or Credits: reversing a posted charge adds the
    ' opposite charge, posted, and the tenant owes nothing again.
    <Fact>
    Public Sub ReversingAChargeCancelsIt()
        NewCharge(75D, "4200").Dispose()
        Dim f = Shown(New frmCharges)
        f.ToolStripComboBox1.Text = "All"
        f.TChargeBindingSource.Position = f.TChargeBindingSource.Find("Charge", 75D)
        ' The list opened on no unposted row; the posted one is shown for reversal all the same.
        Assert.StartsWith("Transaction is Posted.", f.LblStatus.Text)
        f.ckPost.Checked = True
        f.btnVoid.PerformClick()
        Assert.Equal(-75D, Sum("SELECT Charge FROM TCharge WHERE Charge < 0"))
        Assert.Equal(Sum("SELECT SUM(Debit) FROM Trans"), Sum("SELECT SUM(Credit) FROM Trans"))
        Assert.Equal(0D, Ledger("1200"))
        Assert.Equal(0D, Ledger("4200"))
        Assert.Equal(0D, Balance())
        ' A receipt's spread no longer offers the reversed charge.
        Assert.Equal("Prepaid Rent", NewReceipt("75").TChargeDataGridView.Rows(0).Cells("Title").Value)
        ' Nor one reversed with Automatically Post off (a posted row's box holds the database's default).
        NewCharge(40D, "4300").Dispose()
        f = Shown(New frmCharges)
        f.ToolStripComboBox1.Text = "All"
        f.TChargeBindingSource.Position = f.TChargeBindingSource.Find("Charge", 40D)
        f.ckPost.Checked = False
        f.btnVoid.PerformClick()
        Assert.Equal("Prepaid Rent", NewReceipt("40").TChargeDataGridView.Rows(0).Cells("Title").Value)
        ' On a checkbook of method 0 the charge is deleted; a delete that fails (another user
        ' changed the charge meanwhile) says so, and the charge stays listed.
        Db.Execute("UPDATE CheckBook SET Accounting_Method = 0")
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        f = Shown(New frmCharges)
        f.ToolStripComboBox1.Text = "All"
        f.TChargeBindingSource.Position = f.TChargeBindingSource.Find("Charge", 40D)
        Db.Execute("UPDATE TCharge SET Description = 'Keys' WHERE Charge = 40")
        Dim said = ModalAnswer.Answer(Function(m) IsMessage(m, "Reverse"), Sub(m) m.Close())
        f.btnVoid.PerformClick()
        Assert.False(said.Enabled)
        Assert.Equal(1, Rows("SELECT * FROM TCharge WHERE Charge = 40").RecordCount)
        Assert.NotEqual(-1, f.TChargeBindingSource.Find("Charge", 40D))
    End Sub

    ' Receivables > Edit or Reverse Charges or Credits > Delete: an unposted charge is
    ' removed and the tenant owes nothing.
    <Fact>
    Public Sub DeletingAnUnpostedChargeRemovesIt()
        NewCharge(40D, "4300", False).Dispose()
        Dim f = Shown(New frmCharges)
        f.ToolStripComboBox1.Text = "Unposted"
        f.TChargeBindingSource.Position = f.TChargeBindingSource.Find("Charge", 40D)
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM TCharge").RecordCount)
        Assert.Equal(0D, Balance())
        ' Delete on the now empty list does nothing.
        f.BindingNavigatorDeleteItem.PerformClick()
        ' A checkbook with no property yet opens on its unposted charges all the same.
        Main._2008dataDataSet._Property.Clear()
        Assert.Contains("PostStatus=0", Shown(New frmCharges).TChargeBindingSource.Filter)
    End Sub

    ' Receivables > Create Late Charges: the tenant's late fee is charged and posted to the
    ' late-fee account.
    <Fact>
    Public Sub LateChargeIsCreated()
        Dim elm = Guid.NewGuid
        Db.Execute("INSERT INTO Property (ID, Group_Id, Property_Name) VALUES ('" & elm.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        AddSecondTenant(elm)
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Dim f = Shown(New frmLateCharges)
        BoundAgainInMain(f.TenantDataGridView)
        ' Selected Properties with Elm Court's box clicked off lists Oak Court's tenant only.
        ModalAnswer.Answer(Function(d) TypeOf d Is frmListProperties,
                           Sub(d)
                               ClickCell(RowOf(CType(d, frmListProperties).PropertyDataGridView, "Property_Name", "Elm Court").Cells(0))
                               CType(d, frmListProperties).btnOk.PerformClick()
                           End Sub)
        f.UsrPropSelect1.ComboBox1.SelectedIndex = 2
        Assert.Equal("Ann Lee", f.TenantDataGridView.Rows.Cast(Of DataGridViewRow).Single.DataBoundItem("DisplayName"))
        ' With every box clicked off no tenant is listed, and there is nothing to process.
        f.UsrPropSelect1.ComboBox1.SelectedIndex = 0
        ModalAnswer.Answer(Function(d) TypeOf d Is frmListProperties,
                           Sub(d)
                               For Each r In CType(d, frmListProperties).PropertyDataGridView.Rows.Cast(Of DataGridViewRow).Where(Function(x) CBool(x.Cells(0).FormattedValue)).ToList
                                   ClickCell(r.Cells(0))
                               Next
                               CType(d, frmListProperties).btnOk.PerformClick()
                           End Sub)
        f.UsrPropSelect1.ComboBox1.SelectedIndex = 2
        Assert.Equal(0, f.TenantDataGridView.Rows.Count)
        Assert.False(f.btnProcess.Enabled)
        ' The whole checkbook lists both, drawn checked; Ben Ortiz's box clicked off, he is not charged.
        f.UsrPropSelect1.ComboBox1.SelectedIndex = 0
        Assert.All(f.TenantDataGridView.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.True(r.Cells(0).FormattedValue))
        ClickCell(RowOf(f.TenantDataGridView, "DisplayName", "Ben Ortiz").Cells(0))
        f.RadioButton1.Checked = True
        f.txtFlat.Text = "30"
        f.ckPost.Checked = True
        f.btnProcess.PerformClick()
        Dim c = Rows("SELECT * FROM TCharge WHERE Tenant_ID = '" & Tenant.ToString & "'")
        Assert.Equal(2, c.RecordCount)
        c.MoveLast()
        Assert.Equal("Late Fee Charge", c.Fields("Description").Value)
        Assert.Equal(30D, CDec(c.Fields("Charge").Value))
        Assert.Equal(-30D, Ledger("4300"))
        Assert.Equal(830D, Ledger("1200"))
        Assert.Equal(0, Rows("SELECT * FROM TCharge WHERE Tenant_ID <> '" & Tenant.ToString & "'").RecordCount)
    End Sub

    ' Receivables > Post Charges and Credits: a mass charge saved unposted is listed
    ' on the post screen and posted from there; the row is marked posted.
    <Fact>
    Public Sub PostChargesWritesTheLedger()
        Dim m As New frmMassCharges
        m.SetNew = True
        Shown(m)
        m.cmbCharge.Text = "Charge"
        m.DescriptionTextBox.Text = "Pool key"
        m.txtboxCredit.Text = "40"
        m.UsrAcct1.Account = "4200"
        m.BindingNavigatorSaveItem.PerformClick()
        Dim f As New frmPost
        f.SetType = "Charges and Credits"
        Shown(f)
        f.btnPost.PerformClick()
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM TCharge").Fields(0).Value))
        Assert.Equal(40D, Ledger("1200"))
        Assert.Equal(-40D, Ledger("4200"))
        Assert.Equal(40D, Balance())
        ' A retained deposit left unposted at move-out (a type the A/R posting takes no amount of)
        ' is posted without a blank ledger row.
        Db.Execute("INSERT INTO TCharge (ID, Group_ID, Property_ID, Unit_ID, Tenant_ID, Tenant_Name, Account, Type, CAMID, Description, Chg_Date, PostStatus, Charge, Payment, AmtApplied) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & Tenant.ToString & "', 'Ann Lee', '2100', 11, 0, 'Retained Security Deposit', #3/20/2026#, 0, -100, 0, 0)")
        f = Shown(New frmPost With {.SetType = "Charges and Credits"})
        f.btnPost.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM TCharge WHERE PostStatus = 0").RecordCount)
        Assert.Equal(2, Rows("SELECT * FROM Trans").RecordCount)
    End Sub

    ' Receivables > Post Direct Deposits: each direct-deposit tenant gets a receipt of the
    ' deposit amount, spread over the open rent, the rest kept as prepaid rent, and posted (cash
    ' debit, A/R credit); the rent is paid. The deposit and the lockbox ID are typed on the
    ' tenant's Lockbox / DD tab and saved (its boxes were bound to nothing).
    <Fact>
    Public Sub DirectDepositBecomesAPostedReceipt()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Dim ut = tf.UsrTenant11
        ut.TabControl1.SelectedTab = ut.LockBoxDD
        ut.CheckBox4.Focus() : ut.CheckBox4.Checked = True
        ut.TextBox7.Focus() : ut.TextBox7.Text = "850"
        ut.TextBox33.Focus() : ut.TextBox33.Text = "T-101"
        ut.IDTextBox.Focus()
        tf.btnSave.PerformClick()
        Assert.Equal("T-101", Rows("SELECT LegacyID FROM Tenant").Fields(0).Value)
        Dim f As New frmPost
        f.SetType = "DirectDeposits"
        Shown(f)
        f.btnPost.PerformClick()
        Dim r = Rows("SELECT * FROM Receipts")
        Assert.Equal(1, r.RecordCount)
        Assert.Equal(850D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(1, CInt(r.Fields("PostStatus").Value))
        Assert.Equal(800D, Sum("SELECT SUM(CAM_Amount) FROM ReceiptItems WHERE CAM_Description = 'Rent for March 2026'"))
        Assert.Equal(800D, Sum("SELECT AmtApplied FROM TCharge WHERE Description = 'Rent for March 2026'"))
        Assert.Equal(-50D, Sum("SELECT AmtApplied FROM TCharge WHERE Type = -1"))
        Assert.Equal(850D, Ledger("1010"))
        Assert.Equal(-50D, Ledger("1200"))
        Assert.Equal(-50D, Balance())
        Assert.Equal(f.DateTimePicker1.Value.Date, CDate(Rows("SELECT DD_DateProcessed FROM Tenant WHERE ID = '" & Tenant.ToString & "'").Fields(0).Value).Date)
        ' Aged Receivables shows the tenant's balance, the prepaid counted once.
        Using reports As New frmReports
            reports.cmbOpt1.Text = "All"
            Dim aged = New DAO.DBEngine().OpenDatabase(reports.BuildAged(Path.Combine(Dir, "Reports") & Path.DirectorySeparatorChar)).OpenRecordset("Aged")
            Assert.Equal(-50D, CDec(aged.Fields("Prepaid").Value))
            Assert.Equal(-50D, CDec(aged.Fields("Balance").Value))
        End Using
    End Sub

    ' A deposit used up on the first open charge: the receipt counts only the one item it holds.
    <Fact>
    Public Sub DirectDepositCountsOnlyTheItemsWritten()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        NewCharge(40, "4200")
        Db.Execute("UPDATE Tenant SET DD_Enabled = True, DD_Amount = 30")
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Dim f As New frmPost
        f.SetType = "DirectDeposits"
        Shown(f)
        f.btnPost.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM ReceiptItems").RecordCount)
        Assert.Equal(1, CInt(Rows("SELECT CAM_Items FROM Receipts").Fields(0).Value))
    End Sub

    ' Receivables > Mass One-Time Charge or Credit: one charge for every active tenant of the
    ' checkbook, each posted once, and open for a receipt.
    <Fact>
    Public Sub MassChargeReachesEveryTenant()
        Dim f As New frmMassCharges
        f.SetNew = True
        Shown(f)
        f.cmbCharge.Text = "Charge"
        f.DescriptionTextBox.Text = "Pool fee"
        f.txtboxCredit.Text = "20"
        f.UsrAcct1.Account = "4200"
        f.ckPost.Checked = True
        f.BindingNavigatorSaveItem.PerformClick()
        Dim c = Rows("SELECT * FROM TCharge WHERE Tenant_ID = '" & Tenant.ToString & "'")
        Assert.Equal(1, c.RecordCount)
        Assert.Equal("Pool fee", c.Fields("Description").Value)
        Assert.Equal(20D, CDec(c.Fields("Charge").Value))
        Assert.Equal(1, CInt(c.Fields("PostStatus").Value))
        Assert.Equal(20D, Ledger("1200"))
        Assert.Equal(-20D, Ledger("4200"))
        Assert.Equal(20D, Balance())
        ' New Tenant Receipts offers the charge (AmtApplied 0, below Charge) and spreads 20 onto it.
        Dim r = NewReceipt("20")
        Assert.StartsWith("Pool fee", r.TChargeDataGridView.Rows(0).Cells("Title").Value)
        Assert.Equal("$20.00", r.TChargeDataGridView.Rows(0).Cells("Received").Value)
    End Sub

    ' A saved, unposted tenant receipt of 800 paying the March rent, as frmReceipts writes it.
    Private Function AddReceipt(ByVal amount As Decimal, ByVal chargeID As Object) As Guid
        Dim id = Guid.NewGuid
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Property_Id, Tenant_Id, Unit_ID, Tenant_Name, Description, Check_Nbr, PostStatus, Type, PmtType, Entry_Date, Check_Amt, Cash_Account, CAM_Items) VALUES ('" &
                   id.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Tenant.ToString & "', '" & Unit.ToString & "', 'Ann Lee', 'March rent', '1001', 0, 2, 0, #3/5/2026#, " & amount & ", '1010', 1)")
        Db.Execute("INSERT INTO ReceiptItems (Receipt_ID, CAM_ID, CAM_Account, CAM_Description, CAM_Amount, Check_Nbr, Rent) VALUES ('" & id.ToString & "', '" &
                   chargeID.ToString.Substring(7, 36) & "', '4100', 'Rent for March 2026', " & amount & ", '1001', True)")
        Return id
    End Function

    ' Receivables > Post Receipts: the receipt is posted (cash debit, A/R credit on an
    ' accrual checkbook), marked posted, and the tenant's balance falls by it.
    <Fact>
    Public Sub PostReceiptsWritesTheLedger()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        AddReceipt(800D, Rows("SELECT ID FROM TCharge").Fields(0).Value)
        Dim f As New frmPost
        f.SetType = "Receivables"
        Shown(f)
        f.btnPost.PerformClick()
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Receipts").Fields(0).Value))
        Assert.Equal(800D, Ledger("1010"))
        Assert.Equal(0D, Ledger("1200"))
        Assert.Equal(0D, Balance())
        Assert.False(f.btnPost.Enabled)

        ' Delete takes a ticked receipt's items with it; each receipt posted on its own date takes
        ' its own entry date, whichever row is current.
        Dim charge = Rows("SELECT ID FROM TCharge").Fields(0).Value
        Dim gone = AddReceipt(30D, charge), early = AddReceipt(10D, charge), late = AddReceipt(20D, charge)
        Db.Execute("UPDATE Receipts SET Entry_Date = #3/9/2026# WHERE ID = '" & late.ToString & "'")
        f = New frmPost
        f.SetType = "Receivables"
        Shown(f)
        For Each r As DataGridViewRow In f.ReceiptsDataGridView.Rows
            r.Cells("post1").Value = r.Cells("IDDataGridViewTextBoxColumn").Value.ToString = gone.ToString
        Next
        Answer(Function(m) IsMessage(m, "Delete Receivables"), Sub(m) m.DialogResult = DialogResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM ReceiptItems WHERE Receipt_ID = '" & gone.ToString & "'").RecordCount)
        Assert.Equal(2, Rows("SELECT * FROM Receipts WHERE PostStatus = 0").RecordCount)
        For Each r As DataGridViewRow In f.ReceiptsDataGridView.Rows
            r.Cells("post1").Value = True
            If r.Cells("IDDataGridViewTextBoxColumn").Value.ToString = late.ToString Then f.ReceiptsBindingSource.Position = r.Index
        Next
        f.RadioButton1.Checked = True
        f.btnPost.PerformClick()
        Assert.Equal(#3/5/2026#, CDate(Rows("SELECT Postdate FROM Receipts WHERE ID = '" & early.ToString & "'").Fields(0).Value))
        Assert.Equal(#3/9/2026#, CDate(Rows("SELECT Postdate FROM Receipts WHERE ID = '" & late.ToString & "'").Fields(0).Value))

        ' A user without the posting right gets no Post, whichever receipt is current.
        gUser.Edit_Posting = False
        AddReceipt(30D, charge) : AddReceipt(10D, charge)
        f = Shown(New frmPost With {.SetType = "Receivables"})
        f.ReceiptsBindingSource.Position = 1
        Assert.False(f.btnPost.Enabled)
    End Sub

    ' Receivables > New Tenant Receipts (DisplayReceipt): the tenant picked in the tree, the amount
    ' typed and spread over the open charges, then Save.
    Private Function NewReceipt(ByVal amount As String) As frmReceipts
        Dim f = TenantPicked()
        f.Check_NbrTextBox.Text = "1001"
        f.Check_AmtTextBox.Text = amount
        ' Leaving the amount box writes it to the receipt and (Validated) spreads it; a form not
        ' shown to a user gets no focus change, so both are done here.
        f.Check_NbrTextBox.DataBindings("Text").WriteValue()
        f.Check_AmtTextBox.DataBindings("Text").WriteValue()
        GetType(frmReceipts).GetMethod("Check_AmtTextBox_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Check_AmtTextBox, EventArgs.Empty})
        Application.DoEvents()
        Return f
    End Function

    ' Receivables > New Tenant Receipts: 800 received against the March rent is spread onto
    ' it and saved unposted with one item paying that charge.
    <Fact>
    Public Sub TenantReceiptIsSpreadAndSaved()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Dim f = NewReceipt("800")
        ' The label naming the check number says so and stands on its box's row, just before it.
        Assert.Equal("Check Nbr:", f.lblPmtType.Text)
        Assert.True(f.lblPmtType.Top = f.Check_NbrTextBox.Top AndAlso f.lblPmtType.Right <= f.Check_NbrTextBox.Left, f.lblPmtType.Bounds.ToString)
        Assert.True(f.ReceiptsBindingNavigatorSaveItem.Enabled)
        ' The open rent is listed with its date, and the whole amount is spread onto it.
        Assert.Equal("Rent for March 2026 3/1/2026", f.TChargeDataGridView.Rows(0).Cells("Title").Value)
        Assert.Equal("$800.00", f.TChargeDataGridView.Rows(0).Cells("Received").Value)
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Dim r = Rows("SELECT * FROM Receipts")
        Assert.Equal(1, r.RecordCount)
        Assert.Equal(800D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(0, CInt(r.Fields("PostStatus").Value))
        Assert.Equal(800D, Sum("SELECT SUM(CAM_Amount) FROM ReceiptItems WHERE CAM_ID = '" & Rows("SELECT ID FROM TCharge").Fields(0).Value.ToString.Substring(7, 36) & "'"))
    End Sub

    ' While a receipt is still unposted, the amount offered is the balance less that receipt.
    <Fact>
    Public Sub UnpostedReceiptsLowerTheAmountOffered()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        AddReceipt(300D, Rows("SELECT ID FROM TCharge").Fields(0).Value)
        Dim f = TenantPicked()
        Assert.Equal("$500.00", f.Check_AmtTextBox.Text)
    End Sub

    ' An amount below zero is refused and its box set back to "$0.00"; the box, left as it
    ' shows, lets the focus go on to the check number (Mono's binding couldn't read "$0.00" back, so
    ' the focus stayed in the amount box and the number typed was lost), and the receipt keeps it.
    <Fact>
    Public Sub NegativeAmountIsRefusedAndTheCheckNumberKept()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Dim f = TenantPicked()
        f.Check_AmtTextBox.Focus() : f.Check_AmtTextBox.Text = "-5"
        Answer(Function(m) IsMessage(m, "New Receipt"), Sub(m) m.Close())
        f.Check_NbrTextBox.Focus()
        Assert.Equal("$0.00", f.Check_AmtTextBox.Text)
        f.Check_NbrTextBox.Focus()
        Assert.True(f.Check_NbrTextBox.Focused)
        f.Check_NbrTextBox.Text = "1001"
        f.Check_AmtTextBox.Focus() : f.Check_AmtTextBox.Text = "800"
        f.Check_NbrTextBox.Focus()
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("1001", Rows("SELECT Check_Nbr FROM Receipts").Fields(0).Value)
    End Sub

    ' New Tenant Receipts with the first tenant picked in the tree.
    Private Function TenantPicked() As frmReceipts
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = "Tenant Receipt"
        f.SetNew = True
        Shown(f)
        Dim node = f.TreeView1.Nodes(0).Nodes(0)
        f.TreeView1.SelectedNode = node
        f.SelectTenant(node)
        Return f
    End Function

    ' A posted receipt paying the March rent in full, as a new receipt and its posting leave it.
    Private Function PostedReceipt() As Guid
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        Dim id = AddReceipt(800D, Rows("SELECT ID FROM TCharge").Fields(0).Value)
        Dim f As New frmPost
        f.SetType = "Receivables"
        Shown(f)
        f.btnPost.PerformClick()
        f.Dispose()
        Return id
    End Function

    ' Receivables > Edit, NSF or Reverse Receipts: a bounced check is marked NSF; an opposite
    ' receipt is posted, the tenant owes the rent again and the NSF fee is charged.
    <Fact>
    Public Sub NsfReceiptIsReversedWithAFee()
        ' Another tenant listed before Ann (unit 100) leaves the tenant list's position off hers.
        Db.Execute("INSERT INTO Tenant (ID, Group_Id, Property_Id, Unit_Nbr, DisplayName, Status, Current_Balance) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '100', 'Bob Day', 0, 0)")
        Dim id = PostedReceipt()
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = "Tenant Receipt"
        f.TargetReceipt = id
        f.SetNew = False
        Shown(f)
        f.btnNSF.PerformClick()
        f.NSF_ChargeTextBox.Text = "25"
        f.UsrAcct4.Account = "4200"
        f.ckPosting2.Checked = True
        f.btnOk.PerformClick()
        Assert.Equal(4, CInt(Rows("SELECT PostStatus FROM Receipts WHERE Check_Nbr = '1001'").Fields(0).Value))
        Dim nsf = Rows("SELECT * FROM Receipts WHERE Check_Nbr = '1001-NSF'")
        Assert.Equal(-800D, CDec(nsf.Fields("Check_Amt").Value))
        Assert.Equal(1, CInt(nsf.Fields("PostStatus").Value))
        Assert.Equal(-800D, Sum("SELECT SUM(CAM_Amount) FROM ReceiptItems WHERE Check_Nbr = '1001-NSF'"))
        Assert.Equal(25D, Sum("SELECT Charge FROM TCharge WHERE Description = 'NSF Charge: Check #1001'"))
        Assert.Equal(Sum("SELECT SUM(Debit) FROM Trans"), Sum("SELECT SUM(Credit) FROM Trans"))
        Assert.Equal(0D, Ledger("1010"))
        Assert.Equal(825D, Ledger("1200"))
        Assert.Equal(825D, Balance())
    End Sub

    ' Receivables > Edit, NSF or Reverse Receipts: the check number of an unposted receipt
    ' is retyped so that it moves in the list, and saved; Ann's posted move-out receipt (PmtType 2),
    ' listed first, Bo's Cash receipt, looked at on the way, and Cy's other receipt are left as they were.
    <Fact>
    Public Sub EditedReceiptLeavesTheOthers()
        Dim id = PostedReceipt()
        Db.Execute("UPDATE Receipts SET PmtType = 2, PostDate = #3/10/2026#")
        For Each r In {"'4001', 0, 2, 1, #3/12/2026#, 650", "'4004', 0, 2, 2, #3/12/2026#, 100"}
            Db.Execute("INSERT INTO Receipts (ID, Group_Id, Tenant_Id, Tenant_Name, Check_Nbr, PostStatus, Type, PmtType, Entry_Date, Check_Amt) VALUES ('" &
                       Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Guid.NewGuid.ToString & "', 'Cy Moore', " & r & ")")
        Next
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Tenant_Name, Check_Nbr, PostStatus, Type, PmtType, Entry_Date, Check_Amt) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Bo Cash', 'Cash', 1, 2, 0, #3/11/2026#, 50)")
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = "Tenant Receipt"
        f.SetNew = False
        Shown(f)
        ' Bo's receipt clicked, then 4001 (listed after 4004); 4013 typed, Tab, Save.
        f.ReceiptsDataGridView.CurrentCell = f.ReceiptsDataGridView.Rows(1).Cells(0)
        f.ReceiptsDataGridView.CurrentCell = f.ReceiptsDataGridView.Rows(3).Cells(0)
        f.Check_NbrTextBox.Focus() : f.Check_NbrTextBox.Text = "4013"
        f.Check_AmtTextBox.Focus()
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(2, CInt(Rows("SELECT PmtType FROM Receipts WHERE ID = '" & id.ToString & "'").Fields(0).Value))
        Assert.Equal(0, CInt(Rows("SELECT PmtType FROM Receipts WHERE Check_Nbr = 'Cash'").Fields(0).Value))
        Assert.Equal(1, CInt(Rows("SELECT PmtType FROM Receipts WHERE Check_Nbr = '4013'").Fields(0).Value))
        Assert.Equal(650D, Sum("SELECT Check_Amt FROM Receipts WHERE Check_Nbr = '4013'"))
        Assert.Equal(100D, Sum("SELECT Check_Amt FROM Receipts WHERE Check_Nbr = '4004'"))
    End Sub

    ' The spread of a receipt over the open charges: an exact payment is spread at once; a short
    ' or a larger one waits for the Spread button, then pays the oldest charge first and puts
    ' what is left on the prepaid row.
    <Fact>
    Public Sub ReceiptSpreadOverOpenCharges()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Dim f = NewReceipt("500")
        Assert.True(f.pnlSpread.Visible)
        Assert.Equal("Underpayment", f.Label21.Text)
        Assert.Equal("$0.00", f.TChargeDataGridView.Rows(0).Cells("Received").Value)
        f.btnSpread.PerformClick()
        Assert.Equal("$500.00", f.TChargeDataGridView.Rows(0).Cells("Received").Value)
        f.Dispose()
        f = NewReceipt("900")
        Assert.Equal("Overpayment", f.Label21.Text)
        f.btnSpread.PerformClick()
        Assert.Equal("$800.00", f.TChargeDataGridView.Rows(0).Cells("Received").Value)
        Assert.Equal("Prepaid Rent", f.TChargeDataGridView.Rows(1).Cells("Title").Value)
        Assert.Equal("$100.00", f.TChargeDataGridView.Rows(1).Cells("Received").Value)
    End Sub

    ' The tenant's balance after each step: the rent is owed, a part payment lowers it, and a new
    ' posted charge adds to it as to the ledger.
    <Fact>
    Public Sub TenantBalanceAfterEachStep()
        gPostingDate = #3/31/2026#
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        UpdateTenantLedgerBalance(Tenant, True, "", False)
        Assert.Equal(800D, Balance())
        AddReceipt(500D, Rows("SELECT ID FROM TCharge").Fields(0).Value)
        Dim f As New frmPost
        f.SetType = "Receivables"
        Shown(f)
        f.btnPost.PerformClick()
        Assert.Equal(300D, Balance())
        Assert.Equal(300D, Ledger("1200"))
        NewCharge(75D, "4200")
        Assert.Equal(375D, Balance())
        Assert.Equal(375D, Ledger("1200"))
    End Sub

    ' Balancing the ledger to 800 rent and 50 one-time charges posts the missing 50 as a charge
    ' on a cash checkbook: the tenant owes 850.
    <Fact>
    Public Sub BalancingTheLedgerPostsWhatIsMissing()
        Db.Execute("UPDATE CheckBook SET Accounting_Method = 0")
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        BalanceTenantLedger(Tenant, New _2008dataDataSet, 800D, 0D, 0D, 50D, 0D, 0D)
        Assert.Equal(50D, Sum("SELECT Charge FROM TCharge WHERE Type = 3"))
        Assert.Equal(850D, Balance())
    End Sub

    ' Late-charge amounts and dates: a flat fee of 0 takes the tenant's own late fee; a daily fee
    ' counts the days since the late date plus the grace days (9 + 5 days at 2); the next late date
    ' is the next bill date, or the next day when multiple late fees are allowed; adding to this
    ' month's fee grows that charge (0 + 5 days at 2) instead of writing another, also when that
    ' charge is dated the 1st.
    <Fact>
    Public Sub LateChargeAmountsAndDates()
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        Assert.Equal(#3/6/2026#, CDate(Rows("SELECT Late_Date FROM Tenant").Fields(0).Value))
        Assert.True(CreateLateCharges(Tenant, #3/15/2026#, 0D, 1, True, 0D, False))
        Assert.Equal(25D, Sum("SELECT Charge FROM TCharge WHERE Type = 10"))
        Assert.Equal(#4/1/2026#, CDate(Rows("SELECT Late_Date FROM Tenant").Fields(0).Value))
        Db.Execute("DELETE FROM TCharge WHERE Type = 10")
        Db.Execute("UPDATE Tenant SET Late_Date = #3/6/2026#")
        Assert.True(CreateLateCharges(Tenant, #3/15/2026#, 2D, 2, False, 0D, True))
        Assert.Equal(28D, Sum("SELECT Charge FROM TCharge WHERE Type = 10"))
        Assert.Equal(0, CInt(Rows("SELECT PostStatus FROM TCharge WHERE Type = 10").Fields(0).Value))
        Assert.Equal(#3/16/2026#, CDate(Rows("SELECT Late_Date FROM Tenant").Fields(0).Value))
        Assert.True(CreateLateCharges(Tenant, #3/16/2026#, 2D, 2, False, 0D, True, True))
        Assert.Equal(1, Rows("SELECT * FROM TCharge WHERE Type = 10").RecordCount)
        Assert.Equal(38D, Sum("SELECT Charge FROM TCharge WHERE Type = 10"))
        Db.Execute("UPDATE TCharge SET Chg_Date = #3/1/2026# WHERE Type = 10")
        Assert.True(CreateLateCharges(Tenant, #3/17/2026#, 2D, 2, False, 0D, True, True))
        Assert.Equal(1, Rows("SELECT * FROM TCharge WHERE Type = 10").RecordCount)
        Assert.Equal(48D, Sum("SELECT Charge FROM TCharge WHERE Type = 10"))
    End Sub

    ' Two prepayments of 500 meet the posted rent of 800: only 800 of them is used, and 200 stays
    ' as the tenant's credit.
    <Fact>
    Public Sub PrepaidCreditsPayNoMoreThanTheRent()
        For i = 1 To 2
            Db.Execute("INSERT INTO TCharge (ID, Group_Id, Property_Id, Unit_ID, Tenant_ID, Type, CAMID, Chg_Date, Post_Date, Charge, Payment, AmtApplied, PostStatus) VALUES ('" &
                       Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & Tenant.ToString & "', -1, -1, #2/20/2026#, #2/20/2026#, 0, 500, -500, 1)")
        Next
        CreateRecurringCharges(Tenant, #3/1/2026#, True)
        Assert.Equal(-200D, Sum("SELECT SUM(AmtApplied) FROM TCharge WHERE Type = -1"))
    End Sub

    ' Recurring-charge amounts and dates: a weekly tenant is next billed a week on and late five
    ' grace days after the bill; charges made unposted write no ledger entries and leave the
    ' balance alone.
    <Fact>
    Public Sub RecurringChargeAmountsAndDates()
        Db.Execute("UPDATE Tenant SET Payment_type = 0")
        CreateRecurringCharges(Tenant, #3/1/2026#, False)
        Assert.Equal(800D, Sum("SELECT Charge FROM TCharge"))
        Assert.Equal(0, CInt(Rows("SELECT PostStatus FROM TCharge").Fields(0).Value))
        Assert.Equal(0, Rows("SELECT * FROM Trans").RecordCount)
        Assert.Equal(#3/8/2026#, CDate(Rows("SELECT Date_Next_Due FROM Tenant").Fields(0).Value))
        Assert.Equal(#3/6/2026#, CDate(Rows("SELECT Late_Date FROM Tenant").Fields(0).Value))
        Assert.Equal(0D, Balance())
        CreateRecurringCharges(Tenant, #3/8/2026#, False)
        Assert.Equal("Rent for March 2026", Rows("SELECT Description FROM TCharge WHERE Chg_Date = #3/8/2026#").Fields(0).Value)
        Assert.Equal(1600D, Sum("SELECT SUM(Charge) FROM TCharge"))
    End Sub

    ' The error paths the charge and posting routines check: no charge for an unknown tenant or a
    ' zero amount, and no ledger entry without an account or an amount.
    <Fact>
    Public Sub ChargesAndPostingsRefuseEmptyInput()
        Assert.False(CreateLateCharges(Guid.NewGuid, #3/15/2026#, 30D, 1, True, 0D, False))
        Db.Execute("UPDATE Tenant SET Late_Fee_Charge = 0")
        Assert.True(CreateLateCharges(Tenant, #3/15/2026#, 0D, 1, True, 0D, False))
        Assert.Equal(0, Rows("SELECT * FROM TCharge").RecordCount)
        Db.Execute("INSERT INTO TCharge (ID, Group_Id, Property_Id, Tenant_ID, Tenant_Name, Account, Type, Chg_Date, Charge, Payment, PostStatus) " &
                   "VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Tenant.ToString & "', 'Ann Lee', '', 3, #3/10/2026#, 40, 0, 0)")
        Dim f As New frmPost
        f.SetType = "Charges and Credits"
        Shown(f)
        f.btnPost.PerformClick()
        Assert.Equal(40D, Ledger("1200"))
        Assert.Equal(1, Rows("SELECT * FROM Trans").RecordCount)
    End Sub

    ' Receivables > New Miscellaneous Receipts: a receipt from someone who is not a tenant,
    ' saved for posting.
    <Fact>
    Public Sub MiscellaneousReceiptIsSaved()
        AddReceipt(50D, "{guid {" & Guid.NewGuid.ToString & "}}")
        Db.Execute("UPDATE Receipts SET PostStatus = 1")
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = "Miscellaneous Receipt"
        f.SetNew = True
        Shown(f)
        f.Tenant_NameTextBox.Text = "Laundry machines"
        f.Check_NbrTextBox.Text = "77"
        f.Check_AmtTextBox.Text = "120"
        f.cmbOther.Account = "4200"
        f.Tenant_NameTextBox.DataBindings("Text").WriteValue()
        f.Check_NbrTextBox.DataBindings("Text").WriteValue()
        f.Check_AmtTextBox.DataBindings("Text").WriteValue()
        GetType(frmReceipts).GetMethod("Check_AmtTextBox_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Check_AmtTextBox, EventArgs.Empty})
        Assert.True(f.ReceiptsBindingNavigatorSaveItem.Enabled)
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Dim r = Rows("SELECT * FROM Receipts WHERE Type = 0")
        Assert.Equal(1, r.RecordCount)
        Assert.Equal(120D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(120D, CDec(r.Fields("Other_Amt").Value))
        Assert.Equal("Laundry machines", r.Fields("Tenant_Name").Value)
        Assert.Equal("4200", r.Fields("Other_Account").Value)
        Assert.Equal(0, CInt(r.Fields("PostStatus").Value))
    End Sub

    ' The receipt window closes although its empty amount boxes show "$0.00" (Mono's bindings
    ' fail to read that back, and their validation cancelled the close).
    <Fact>
    Public Sub ReceiptWindowCloses()
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = "Miscellaneous Receipt"
        f.SetNew = True
        Shown(f)
        f.Close()
        Assert.True(f.IsDisposed)
    End Sub

    ' A new tenant receipt as the window is bound: the tenant's name reaches its box (and EnableRecieving runs)
    ' while the amount due is still empty; the receipt then takes its amount.
    <Fact>
    Public Sub TenantNameBeforeTheAmountDueIsTaken()
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = "Tenant Receipt"
        f.SetNew = True
        Shown(f)
        f.ttlDuetxt.DataBindings.Clear()
        f.ttlDuetxt.Text = ""
        f.Tenant_NameTextBox.Text = "Ann Lee"
        f.Check_AmtTextBox.Text = "800"
        f.ttlDuetxt.Text = "$800.00"
        GetType(frmReceipts).GetMethod("Check_AmtTextBox_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Check_AmtTextBox, EventArgs.Empty})
        Assert.False(f.pnlSpread.Visible)
    End Sub

    ' Receivables > New Short-Term Receipts / New Vendor Refund or Credit: the receipt screen set up
    ' for the type, the payer's name, number and amount typed in.
    Private Function OtherReceipt(ByVal type As String, ByVal payer As String, ByVal amount As String) As frmReceipts
        Dim f As New frmReceipts
        f.Group = Group
        f.SetType = type
        f.SetNew = True
        Shown(f)
        f.Tenant_NameTextBox.Text = payer
        f.Check_NbrTextBox.Text = "55"
        f.Check_AmtTextBox.Text = amount
        f.Tenant_NameTextBox.DataBindings("Text").WriteValue()
        f.Check_NbrTextBox.DataBindings("Text").WriteValue()
        f.Check_AmtTextBox.DataBindings("Text").WriteValue()
        Return f
    End Function

    ' Receivables > New Short-Term Receipts: the guest is added as a tenant of the unit
    ' picked and the receipt is saved under that tenant.
    <Fact>
    Public Sub ShortTermReceiptAddsTheGuest()
        Dim f = OtherReceipt("Short Term Tenant Receipt", "Bob Day", "300")
        f.cmbUnit.Text = "101"
        GetType(frmReceipts).GetMethod("Check_AmtTextBox_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Check_AmtTextBox, EventArgs.Empty})
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Dim guest = Rows("SELECT * FROM Tenant WHERE DisplayName = 'Bob Day'")
        Assert.Equal(1, guest.RecordCount)
        Assert.Equal("101", guest.Fields("Unit_Nbr").Value)
        Dim r = Rows("SELECT * FROM Receipts")
        Assert.Equal(300D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(guest.Fields("ID").Value.ToString, r.Fields("Tenant_ID").Value.ToString)
    End Sub

    ' Receivables > New Vendor Refund or Credit: the vendor picked from the list is the payer.
    <Fact>
    Public Sub VendorRefundIsSaved()
        Dim vendor = Guid.NewGuid
        Db.Execute("INSERT INTO Vendor (ID, Group_ID, Vendor_Name) VALUES ('" & vendor.ToString & "', '" & Group.ToString & "', 'Ace Plumbing')")
        Dim f = OtherReceipt("Vendor Credit/Refund", "", "45")
        f.VendorBindingSource.Position = f.VendorBindingSource.Find("Vendor_Name", "Ace Plumbing")
        GetType(frmReceipts).GetMethod("VendorDataGridView_CellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f,
            {f.VendorDataGridView, New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
        GetType(frmReceipts).GetMethod("Check_AmtTextBox_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Check_AmtTextBox, EventArgs.Empty})
        f.ReceiptsBindingNavigatorSaveItem.PerformClick()
        Dim r = Rows("SELECT * FROM Receipts")
        Assert.Equal(1, r.RecordCount)
        Assert.Equal("Ace Plumbing", r.Fields("Tenant_Name").Value)
        Assert.Equal(45D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(3, CInt(r.Fields("Type").Value))
    End Sub
End Class
