Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The Payables jobs through BRIDEVIK's own forms and posting routines, on a database
''' made from Model.sql with a checkbook whose chart of accounts comes from the default template,
''' one property and one vendor. Needs a display (xvfb-run), as the forms build their controls.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class PayablesJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "paytest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Vendor As Guid = Guid.NewGuid()

    Public Sub New()
        Dim file = NewTestDatabase(Dir, #3/15/2026#)
        gUser.Edit_Payables = True
        gUser.Edit_Accounting = True
        ' File > New checkbook, "Default chart of accounts"; then the default accounts the user sets.
        Db = New DAO.DBEngine().OpenDatabase(file)
        Group = NewDefaultCheckbook(Db)
        Db.Execute("UPDATE CheckBook SET Acct_Payable = '2100', Acct_Mgmt_Fee = '5200', Acct_Owner_Withdraw = '3200', Acct_Security_Deposit = '2200', Acct_Receivable = '1100', Acct_Rent_Income = '4100'")
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        Db.Execute("INSERT INTO Vendor (ID, Group_ID, Vendor_Name, Address, City, State, Zip_Code, Status) VALUES ('" & Vendor.ToString & "', '" & Group.ToString & "', 'Acme Plumbing', '1 Main St', 'Dayton', 'OH', '45402', 0)")
        Using p As New frmProperties
            p.CopyGLaccounts(Group, Prop, Nothing)
        End Using
        AddVendorYTD(Group, Vendor, "")
        Db.Execute("UPDATE VendorYTD SET GLAccount = '5300', Description = 'Repairs', Terms = 5")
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

    ' Payables > New Invoices (DisplayInvoices(True)): the vendor picked fills the invoice, its
    ' terms the due date, its account the first line; Save writes the invoice and its items.
    Private Function NewInvoice(ByVal number As String, ByVal ParamArray amounts() As String) As frmInvoices
        Dim f As New frmInvoices
        f.StartNewInvoice()
        Shown(f)
        f.VendorBindingSource.Position = If(number.StartsWith("C"), 1, 0)
        f.PopulateInvoice()
        f.Invoice_NbrTextBox.Text = number
        For i = 0 To amounts.Length - 1
            If i > 0 Then f.Additem()
            f.UsrCheckItems1.Item(i + 1).txtAmount.Text = amounts(i)
        Next
        f.btnSave.PerformClick()
        Return f
    End Function

    ' A new vendor invoice.
    <Fact>
    Public Sub NewInvoiceIsSavedWithItsItems()
        Dim f = NewInvoice("A-17", "120.00", "30.50")
        Assert.Equal("New Invoices", f.Text)
        Assert.Equal("Acme Plumbing", f.Vendor_NameTextBox.Text)
        Dim inv = Rows("SELECT * FROM Invoices")
        Assert.Equal(1, inv.RecordCount)
        Assert.Equal("A-17", inv.Fields("Invoice_Nbr").Value)
        Assert.Equal(5, CInt(inv.Fields("Terms").Value))
        Assert.Equal(0, CInt(inv.Fields("Status").Value))
        ' Net 30 from the posting date.
        Assert.Equal(#4/14/2026#, CDate(inv.Fields("Due_Date").Value).Date)
        Assert.Equal(150.5D, Sum("SELECT SUM(Amt) FROM InvoiceItems WHERE Account = '5300' AND Property_Name = 'Elm Court' AND Property_ID = '" & Prop.ToString & "'"))
        Assert.Equal(150.5D, CDec(inv.Fields("Ttl_Amt").Value))
        Assert.True(f.UsrCheckItems1.Item(2).txtAmount.Enabled)
    End Sub

    ' Payables > Edit or Delete Invoices on two vendors' invoices, each window closed after
    ' use: the saved invoice's lines are shown, an edited line replaces the old ones on Save and
    ' the invoice keeps its vendor; Delete removes the invoice with its lines.
    <Fact>
    Public Sub InvoiceIsEditedAndDeleted()
        Dim water = Guid.NewGuid
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & water.ToString & "', 'City Water Co.', -1)")
        AddVendorYTD(Group, water, "")
        NewInvoice("A-18", "120.00", "30.50").Close()
        Dim n = NewInvoice("C-7", "40.00")
        n.Close()
        Assert.True(n.IsDisposed)
        Dim f As New frmInvoices
        Shown(f)
        Assert.Equal("Edit or Delete Invoices", f.Text)
        Assert.True(f.BtnDelete.Enabled)
        f.InvoicesBindingSource.Position = f.InvoicesBindingSource.Find("Invoice_Nbr", "C-7")
        Assert.Equal(1, f.UsrCheckItems1.RowCount)
        f.UsrCheckItems1.Item(1).txtAmount.Text = "45.00"
        f.btnSave.PerformClick()
        Dim inv = Rows("SELECT * FROM Invoices WHERE Invoice_Nbr = 'C-7'")
        Assert.Equal(water, ToGuid(inv.Fields("Vendor_ID").Value))
        Assert.Equal(45D, CDec(inv.Fields("Ttl_Amt").Value))
        Assert.Equal(195.5D, Sum("SELECT SUM(Amt) FROM InvoiceItems"))
        Assert.Equal(3, Rows("SELECT * FROM InvoiceItems").RecordCount)
        f.InvoicesBindingSource.Position = f.InvoicesBindingSource.Find("Invoice_Nbr", "A-18")
        ' A line's amount emptied and Save clicked (the toolbar takes no focus): the line is 0.00.
        f.UsrCheckItems1.Item(2).txtAmount.Text = ""
        f.btnSave.PerformClick()
        Assert.Equal(120D, Sum("SELECT SUM(Amt) FROM InvoiceItems WHERE Invoice_ID IN (SELECT ID FROM Invoices WHERE Invoice_Nbr = 'A-18')"))
        Assert.Equal(3, Rows("SELECT * FROM InvoiceItems").RecordCount)
        f.BtnDelete.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Invoices").RecordCount)
        Assert.Equal(1, Rows("SELECT * FROM InvoiceItems").RecordCount)
    End Sub

    ' New in Edit or Delete Invoices after a saved invoice was shown: a line deleted from the new
    ' invoice leaves the shown invoice's lines in the database. Add Item on the emptied grid takes
    ' the vendor's account, its description none when the vendor has none.
    <Fact>
    Public Sub NewInvoiceLineDeletedKeepsTheShownInvoice()
        Db.Execute("UPDATE VendorYTD SET Description = NULL")
        NewInvoice("A-18", "120.00", "30.50").Close()
        Dim f As New frmInvoices
        Shown(f)
        f.BtnNew.PerformClick()
        f.PopulateInvoice()
        f.Invoice_NbrTextBox.Text = "A-19"
        f.Additem()
        f.UsrCheckItems1.Item(1).txtAmount.Text = "10.00"
        f.btnDeleteItem.PerformClick()
        f.btnDeleteItem.PerformClick()
        f.btnAddItem.PerformClick()
        Assert.Equal("5300", f.UsrCheckItems1.Item(1).UsrAcct1.Account)
        f.UsrCheckItems1.Item(1).txtAmount.Text = "10.00"
        f.btnSave.PerformClick()
        Assert.Equal(150.5D, Sum("SELECT SUM(Amt) FROM InvoiceItems WHERE Invoice_ID IN (SELECT ID FROM Invoices WHERE Invoice_Nbr = 'A-18')"))
        Assert.Equal(1, Rows("SELECT * FROM InvoiceItems WHERE Invoice_ID IN (SELECT ID FROM Invoices WHERE Invoice_Nbr = 'A-19')").RecordCount)
        ' A checkbook with no chart of accounts yet gives a blank first line; Add Item adds one more.
        Db.Execute("DELETE FROM GLAccts")
        f = Shown(New frmInvoices)
        f.BtnNew.PerformClick()
        f.PopulateInvoice()
        f.btnAddItem.PerformClick()
        Assert.Equal(2, f.UsrCheckItems1.RowCount)
    End Sub

    ' New Invoices, Clear pressed on a half-typed invoice: only the invoice then saved is written.
    <Fact>
    Public Sub ClearedNewInvoiceIsNotSaved()
        Dim f As New frmInvoices
        f.StartNewInvoice()
        Shown(f)
        f.PopulateInvoice()
        f.Invoice_NbrTextBox.Text = "A-20"
        f.btnClear.PerformClick()
        f.PopulateInvoice()
        f.Invoice_NbrTextBox.Text = "A-21"
        f.btnSave.PerformClick()
        Dim inv = Rows("SELECT * FROM Invoices")
        Assert.Equal(1, inv.RecordCount)
        Assert.Equal("A-21", inv.Fields("Invoice_Nbr").Value)
    End Sub

    ' Edit or Delete Invoices, Paid picked in the toolbar: the paid invoices are listed.
    <Fact>
    Public Sub PaidInvoicesAreListed()
        NewInvoice("A-18", "120.00").Close()
        NewInvoice("A-19", "30.00").Close()
        Db.Execute("UPDATE Invoices SET Status = 1 WHERE Invoice_Nbr = 'A-19'")
        Dim f = Shown(New frmInvoices)
        f.ToolStripDropDownButton1.SelectedIndex = f.ToolStripDropDownButton1.Items.IndexOf("Paid")
        Assert.Equal(1, f.InvoicesBindingSource.Count)
        Assert.Equal("A-19", f.InvoicesBindingSource.Current("Invoice_Nbr"))
    End Sub

    ' A check as Payables > New Checks saves it: the check row and its item rows (account, amount).
    Private Function AddCheck(ByVal nbr As String, ByVal status As Integer, ByVal ParamArray items() As Object) As Guid
        Dim id = Guid.NewGuid
        Dim total As Decimal = 0
        For i = 0 To items.Length - 1 Step 2
            total += CDec(items(i + 1))
            Db.Execute("INSERT INTO CheckItems (ID, Group_ID, Check_ID, Item_Number, Account, Amt, Description, Cash_Account, Property_Name, Property_ID, Check_Nbr) VALUES ('" &
                       Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & id.ToString & "', " & (i \ 2 + 1) & ", '" & items(i) & "', " & items(i + 1) & ", 'Repairs', '1010', 'Elm Court', '" & Prop.ToString & "', '" & nbr & "')")
        Next
        Db.Execute("INSERT INTO Checks (ID, Group_Id, PostStatus, Vendor_Id, Vendor_Name, Check_Nbr, Check_Amt, Item_count, Cash_Account, Type, Entry_Date, Due_Date, SystemPrint, Print) VALUES ('" &
                   id.ToString & "', '" & Group.ToString & "', " & status & ", '" & Vendor.ToString & "', 'Acme Plumbing', '" & nbr & "', " & total & ", " & items.Length \ 2 & ", '1010', 4, #3/10/2026#, #3/10/2026#, False, False)")
        Return id
    End Function

    ' The Post... menus: DisplayPost sets the kind; the form lists the items, all ticked, and Post
    ' posts them.
    Private Function Post(ByVal kind As String) As frmPost
        Dim f As New frmPost
        f.SetType = kind
        Shown(f)
        f.btnPost.PerformClick()
        Return f
    End Function

    ' Debits less credits of one account in the ledger.
    Private Function Balance(ByVal account As String) As Decimal
        Return Sum("SELECT SUM(Debit) - SUM(Credit) FROM Trans WHERE Account = '" & account & "'")
    End Function

    ' Payables > Post Checks: each unposted check of the checkbook credits cash and debits each
    ' item's account; the check becomes posted; another checkbook's check is not listed.
    <Fact>
    Public Sub PostChecksWritesBalancedLedgerEntries()
        Dim other = AddCheck("2000", 0, "5300", 75D)
        Db.Execute("UPDATE Checks SET Group_Id = '" & Guid.NewGuid.ToString & "'")
        Dim id = AddCheck("1000", 0, "5300", 250D, "5400", 40D)
        Dim f = Post("Disbursements")
        Assert.Equal("Post Checks", f.Text)
        Assert.Equal(-290D, Balance("1010"))
        Assert.Equal(250D, Balance("5300"))
        Assert.Equal(40D, Balance("5400"))
        Assert.Equal(Sum("SELECT SUM(Debit) FROM Trans"), Sum("SELECT SUM(Credit) FROM Trans"))
        Assert.Equal(4, Rows("SELECT * FROM Trans WHERE Check_Nbr = '1000' AND Property_Id = '" & Prop.ToString & "'").RecordCount)
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Checks WHERE ID = '" & id.ToString & "'").Fields(0).Value))
        Assert.Equal(0, CInt(Rows("SELECT PostStatus FROM Checks WHERE ID = '" & other.ToString & "'").Fields(0).Value))

        ' A user without the posting right gets no Post, whichever check is current.
        gUser.Edit_Posting = False
        AddCheck("1001", 0, "5300", 10D) : AddCheck("1002", 0, "5300", 20D)
        f = Shown(New frmPost With {.SetType = "Disbursements"})
        f.ChecksBindingSource.Position = 1
        Assert.False(f.btnPost.Enabled)
    End Sub

    ' Payables > Post Voided Checks: a posted check that was voided (status 4) is reversed,
    ' so its accounts come back to what they were; a Semi-Annually template (its period 4 kept in
    ' PostStatus) is no voided check.
    <Fact>
    Public Sub PostVoidedChecksReversesTheEntries()
        AddCheck("1000", 0, "5300", 250D)
        Post("Disbursements")
        Assert.Equal(-250D, Balance("1010"))
        Db.Execute("UPDATE Checks SET PostStatus = 4")
        NewTemplate("Semi-Annually", "60.00")
        Dim f = Post("VoidChecks")
        Assert.Equal("Post Void Checks", f.Text)
        Assert.Equal(0D, Balance("1010"))
        Assert.Equal(0D, Balance("5300"))
        Assert.Equal(2, Rows("SELECT * FROM Trans WHERE Check_Nbr LIKE '%REV%'").RecordCount)
        Assert.Equal(2, CInt(Rows("SELECT PostStatus FROM Checks WHERE Check_Nbr = '1000'").Fields(0).Value))
        Assert.Equal(4, CInt(Rows("SELECT PostStatus FROM Checks WHERE Type = 3").Fields(0).Value))
    End Sub

    ' Payables > Post Accounts Payable on a cash-method checkbook: the payable (status 3)
    ' credits the checkbook's payable account, not cash, and debits the expense; a Quarterly
    ' template (its period 3 kept in PostStatus) is no payable.
    <Fact>
    Public Sub PostAccountsPayableCreditsThePayableAccount()
        Db.Execute("UPDATE CheckBook SET Accounting_Method = 1")
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        NewTemplate("Quarterly", "210.00")
        AddCheck("1000", 3, "5300", 120D)
        Dim f = Post("Payables")
        Assert.Equal("Post Accounts Payable", f.Text)
        Assert.Equal(-120D, Balance("2100"))
        Assert.Equal(120D, Balance("5300"))
        Assert.Equal(0D, Balance("1010"))
        ' Status 0: the check is now listed for Post Checks, which pays the payable from cash.
        Assert.Equal(0, CInt(Rows("SELECT PostStatus FROM Checks WHERE Check_Nbr = '1000'").Fields(0).Value))
        Assert.Equal(3, CInt(Rows("SELECT PostStatus FROM Checks WHERE Type = 3").Fields(0).Value))
    End Sub

    ' Payables > Post Miscellaneous Disbursements: the disbursement debits its account and
    ' credits its cash account.
    <Fact>
    Public Sub PostMiscellaneousDisbursementsDebitsTheAccount()
        Db.Execute("INSERT INTO ONjournal (ID, Group_Id, Property_Id, Property_Name, Account, Cash_Account, Debit, Credit, Description, JE_Type, OJ_Date, Recur) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', 'Elm Court', '5400', '1010', 75, 0, 'Water bill', 'MD', #3/12/2026#, False)")
        Dim f = Post("MiscD")
        Assert.Equal("Post Miscellaneous Disbursements", f.Text)
        Assert.Equal(75D, Balance("5400"))
        Assert.Equal(-75D, Balance("1010"))
        Assert.Equal(2, Rows("SELECT * FROM Trans WHERE Source_Cd = 'MD' AND Check_Nbr = 'MISC DISB'").RecordCount)
        Assert.Equal(0, Rows("SELECT * FROM ONjournal").RecordCount)
    End Sub

    ' Calls a handler of a form's control the way the control's event does.
    Private Shared Sub Raise(ByVal f As Form, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        f.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, e})
    End Sub

    ' Payables > New Checks (DisplayCheck): the vendor picked in the grid gives the first line its
    ' account; the lines get their amounts.
    Private Function NewCheck(ByVal type As String, ByVal ParamArray amounts() As String) As frmCheck
        Dim f = OpenCheck(type)
        f.VendorBindingSource.Position = 0
        Raise(f, "VendorDataGridView_CellClick")
        For i = 0 To amounts.Length - 1
            If i > 0 Then f.UsrCheckItems2.Add("5400", "Water", 0, "Elm Court", "")
            f.UsrCheckItems2.Item(i + 1).txtAmount.Text = amounts(i)
        Next
        Return f
    End Function

    ' Payables > New Checks (DisplayCheck) with the check type picked.
    Private Function OpenCheck(ByVal type As String) As frmCheck
        Dim f As New frmCheck
        f.SetType = "Check"
        f.SetNew = True
        Shown(f)
        If type <> "Regular" Then f.ComboBox1.Text = type
        Return f
    End Function

    ' A regular check: Save writes the check with the next number and its lines, and
    ' advances the numbering.
    <Fact>
    Public Sub NewCheckIsSavedWithTheNextNumber()
        Assert.Equal(1000L, GetNextCheckNumber(Group, "1010"))
        Dim f = NewCheck("Regular", "250.00", "40.00")
        Assert.Equal("1000", f.Check_NbrTextBox.Text)
        f.ckPost.Checked = False
        Dim id As Guid = f.ChecksBindingSource.Current("ID")
        f.btnSave.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal(1, Rows("SELECT * FROM Checks").RecordCount)
        Dim ck = Rows("SELECT * FROM Checks WHERE ID = '" & id.ToString & "'")
        Assert.Equal("1000", ck.Fields("Check_Nbr").Value)
        Assert.Equal("Acme Plumbing", ck.Fields("Vendor_Name").Value)
        Assert.Equal("Dayton, OH", ck.Fields("Vendor_CityState").Value)
        Assert.Equal(#3/15/2026#, CDate(ck.Fields("Due_Date").Value))
        Assert.Equal("1010", ck.Fields("Cash_Account").Value)
        Assert.Equal(4, CInt(ck.Fields("Type").Value))
        Assert.Equal(290D, CDec(ck.Fields("Check_Amt").Value))
        Assert.Equal(0, CInt(ck.Fields("PostStatus").Value))
        Assert.Equal(250D, Sum("SELECT SUM(Amt) FROM CheckItems WHERE Account = '5300' AND Cash_Account = '1010' AND Check_Nbr = '1000'"))
        Assert.Equal(40D, Sum("SELECT SUM(Amt) FROM CheckItems WHERE Account = '5400' AND Property_ID = '" & Prop.ToString & "'"))
        Assert.Equal(1001L, GetNextCheckNumber(Group, "1010"))
        Assert.Equal(0, Rows("SELECT * FROM Trans").RecordCount)
    End Sub

    ' A new check with Post ticked: the check is posted as it is saved (accrual checkbook: status 1).
    <Fact>
    Public Sub NewCheckWithPostTickedIsPostedAtOnce()
        Dim f = NewCheck("Regular", "80.00")
        Assert.True(f.ckPost.Visible)
        f.ckPost.Checked = True
        f.btnSave.PerformClick()
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Checks").Fields(0).Value))
        Assert.Equal(-80D, Balance("1010"))
        Assert.Equal(80D, Balance("5300"))
    End Sub

    ' A new check with Post ticked on a cash-method checkbook with another check on file: only the new
    ' check is posted, to the payable and then to cash, and it ends posted.
    <Fact>
    Public Sub PostTickedOnACashCheckbookPostsOnlyTheNewCheck()
        AddCheck("0990", 1, "5300", 100D)
        Db.Execute("UPDATE CheckBook SET Accounting_Method = 1")
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Dim f = NewCheck("Regular", "80.00")
        f.ckPost.Checked = True
        f.btnSave.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM Trans WHERE Check_Nbr = '0990'").RecordCount)
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Checks WHERE Check_Nbr <> '0990'").Fields(0).Value))
        Assert.Equal(-80D, Balance("1010"))
        Assert.Equal(80D, Balance("5300"))
        Assert.Equal(0D, Balance("2100"))
    End Sub

    ' A template check: its period is picked instead of a number.
    Private Sub NewTemplate(ByVal period As String, ByVal amount As String)
        Dim f = NewCheck("Permanent (Template)", amount)
        Assert.True(f.cmbPeriod.Visible)
        f.cmbPeriod.Text = period
        f.btnSave.PerformClick()
    End Sub

    ' A template check, then Payables > Set Up Template (Permanent) Checks > Create: the
    ' template (type 3, a period instead of a number) gives a regular check with the next number.
    <Fact>
    Public Sub ChecksAreCreatedFromTemplates()
        NewTemplate("Monthly", "500.00")
        Dim tpl = Rows("SELECT * FROM Checks")
        Assert.Equal(1, tpl.RecordCount)
        Assert.Equal(3, CInt(tpl.Fields("Type").Value))
        Assert.Equal(2, CInt(tpl.Fields("PostStatus").Value))
        Assert.Equal("", tpl.Fields("Check_Nbr").Value)
        Assert.Equal(1000L, GetNextCheckNumber(Group, "1010"))

        Dim t As New frmCheckTemplates
        Shown(t)
        Assert.Equal(1, t.ChecksDataGridView.RowCount)
        t.Button2.PerformClick()
        t.btnCreate.PerformClick()
        Assert.Equal("Done.", t.lblinfo.Text)
        Dim ck = Rows("SELECT * FROM Checks WHERE Type = 4")
        Assert.Equal(1, ck.RecordCount)
        Assert.Equal("1000", ck.Fields("Check_Nbr").Value)
        Assert.Equal(500D, CDec(ck.Fields("Check_Amt").Value))
        Assert.Equal(0, CInt(ck.Fields("PostStatus").Value))
        Assert.Equal(500D, Sum("SELECT SUM(Amt) FROM CheckItems WHERE Check_Nbr = '1000' AND Account = '5300'"))
        Assert.Equal(1001L, GetNextCheckNumber(Group, "1010"))
        Assert.Equal(gPostingDate, CDate(Rows("SELECT Due_Date FROM Checks WHERE Type = 3").Fields(0).Value))
        ' A template with Post set gives a check that is posted at once.
        Db.Execute("UPDATE Checks SET Post = True WHERE Type = 3")
        t.Button2.PerformClick()
        t.btnCreate.PerformClick()
        Assert.Equal("Done.", t.lblinfo.Text)
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Checks WHERE Check_Nbr = '1001'").Fields(0).Value))
    End Sub

    ' Payables > Miscellaneous Disbursements: a new disbursement is saved as an 'MD' journal
    ' line with its account, cash account and property; it can be edited and deleted.
    <Fact>
    Public Sub MiscellaneousDisbursementIsSavedEditedAndDeleted()
        Dim f As New frmMiscDisbursement
        f.SetNew = True
        Shown(f)
        f.ckpost.Checked = False
        f.ComboBox2.Text = "Elm Court"
        f.UsrAcct1.Account = "5400"
        f.UsrAcct2.Account = "1010"
        f.DescriptionTextBox.Text = "Water bill"
        f.DebitTextBox.Text = "75.00"
        Assert.True(f.btnSave.Enabled)
        f.btnSave.PerformClick()
        Dim md = Rows("SELECT * FROM ONjournal")
        Assert.Equal(1, md.RecordCount)
        Assert.Equal("MD", md.Fields("JE_Type").Value)
        Assert.Equal("5400", md.Fields("Account").Value)
        Assert.Equal("1010", md.Fields("Cash_Account").Value)
        Assert.Equal(75D, CDec(md.Fields("Debit").Value))
        Assert.Equal(Prop, New Guid(md.Fields("Property_Id").Value.ToString.Substring(7, 36)))
        Assert.Equal(0, Rows("SELECT * FROM Trans").RecordCount)

        ' The menu always opens a new entry; Undo drops it and leaves the saved one to edit.
        f = New frmMiscDisbursement
        f.SetNew = True
        Shown(f)
        f.btnUndo.PerformClick()
        Assert.Equal(1, f.ONjournalBindingSource.Count)
        Assert.Equal("Water bill", f.DescriptionTextBox.Text)
        f.DebitTextBox.Text = "80.00"
        f.btnSave.PerformClick()
        Assert.Equal(80D, Sum("SELECT Debit FROM ONjournal"))
        f = New frmMiscDisbursement
        f.SetNew = True
        Shown(f)
        f.btnUndo.PerformClick()
        Assert.True(f.btnDelete.Enabled)
        f.btnDelete.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM ONjournal").RecordCount)
    End Sub

    ' Reviewing before posting: Clear unticks every item, and only the items ticked again are
    ' posted; Select All ticks them all.
    <Fact>
    Public Sub OnlyTheTickedItemsArePosted()
        AddCheck("1000", 0, "5300", 100D)
        AddCheck("1001", 0, "5400", 60D)
        Dim f As New frmPost
        f.SetType = "Disbursements"
        Shown(f)
        Assert.Equal(2, f.ChecksDataGridView.Rows.Count)
        Assert.True(f.ChecksDataGridView.Rows.Cast(Of DataGridViewRow).All(Function(r) r.Cells("Post2").Value = True))
        f.Button3.PerformClick()
        Assert.True(f.ChecksDataGridView.Rows.Cast(Of DataGridViewRow).All(Function(r) r.Cells("Post2").Value <> True))
        Dim row = f.ChecksDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("PostID").Value.ToString.Length > 0 AndAlso Rows("SELECT Check_Nbr FROM Checks WHERE ID = '" & r.Cells("PostID").Value.ToString & "'").Fields(0).Value = "1001")
        row.Cells("Post2").Value = True
        f.btnPost.PerformClick()
        Assert.Equal(-60D, Balance("1010"))
        Assert.Equal(0D, Balance("5300"))
        Assert.Equal(0, CInt(Rows("SELECT PostStatus FROM Checks WHERE Check_Nbr = '1000'").Fields(0).Value))
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Checks WHERE Check_Nbr = '1001'").Fields(0).Value))
        f.Button2.PerformClick()
        Assert.True(f.ChecksDataGridView.Rows.Cast(Of DataGridViewRow).All(Function(r) r.Cells("Post2").Value = True))
    End Sub

    ' Payables > Edit, Delete or Void Checks: the check picked shows its lines; an edited line
    ' is saved with the check's new amount; a system-printed check is marked for reprint.
    <Fact>
    Public Sub CheckIsEditedAndMarkedForReprint()
        AddCheck("1000", 0, "5300", 100D, "5400", 60D)
        Db.Execute("UPDATE Checks SET SystemPrint = True")
        Dim f As New frmCheck
        f.SetType = "Check"
        f.SetNew = False
        Shown(f)
        Assert.Equal(1, f.ChecksBindingSource.Count)
        Assert.Equal(2, f.UsrCheckItems2.RowCount)
        Assert.Equal("Regular", f.txtType.Text)
        Assert.True(f.btnSave.Visible)
        f.UsrCheckItems2.Item(2).txtAmount.Text = "75.00"
        f.btnReprint.PerformClick()
        f.btnSave.PerformClick()
        Assert.False(f.IsDisposed)
        Dim ck = Rows("SELECT * FROM Checks")
        Assert.Equal(175D, CDec(ck.Fields("Check_Amt").Value))
        Assert.True(CBool(ck.Fields("Queued").Value))
        Assert.Equal("1000", ck.Fields("Check_Nbr").Value)
        Assert.Equal(2, Rows("SELECT * FROM CheckItems").RecordCount)
        Assert.Equal(75D, Sum("SELECT Amt FROM CheckItems WHERE Account = '5400'"))
        ' The first line's amount emptied and Save clicked (the toolbar takes no focus): 0.00.
        f.UsrCheckItems2.Item(1).txtAmount.Text = ""
        f.btnSave.PerformClick()
        Assert.Equal(75D, Sum("SELECT Check_Amt FROM Checks"))
        Assert.Equal(2, Rows("SELECT * FROM CheckItems").RecordCount)
    End Sub

    ' A line naming a property not on file: Save says so and keeps nothing of the save. Edit
    ' Checks then shows the next check picked and saves it with the first check's lines as they
    ' were; after Save & New on a new check, the next check saved brings none of its lines.
    <Fact>
    Public Sub CheckLineWithAnUnknownPropertyKeepsNothing()
        AddCheck("1000", 0, "5300", 100D, "5400", 60D)
        AddCheck("1001", 0, "5300", 40D)
        Dim f As New frmCheck
        f.SetType = "Check"
        f.SetNew = False
        Shown(f)
        f.ChecksBindingSource.Position = f.ChecksBindingSource.Find("Check_Nbr", "1000")
        f.UsrCheckItems2.Item(2).cmbProperty.Text = "Elm Ct"
        Dim told = ModalAnswer.Answer(Function(m) m.GetType.Name = "MessageBoxForm", Sub(m) m.Close())
        f.btnSave.PerformClick()
        Assert.False(told.Enabled)
        f.ChecksBindingSource.Position = f.ChecksBindingSource.Find("Check_Nbr", "1001")
        Assert.Equal(1, f.UsrCheckItems2.RowCount)
        f.btnSave.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM CheckItems WHERE Property_Name <> 'Elm Court'").RecordCount)
        Assert.Equal(160D, Sum("SELECT SUM(Amt) FROM CheckItems WHERE Check_Nbr = '1000'"))
        Dim n = NewCheck("Regular", "250.00", "40.00")
        n.ckPost.Checked = False
        Dim id As Guid = n.ChecksBindingSource.Current("ID")
        n.UsrCheckItems2.Item(2).cmbProperty.Text = "Elm Ct"
        told = ModalAnswer.Answer(Function(m) m.GetType.Name = "MessageBoxForm", Sub(m) m.Close())
        n.btnSaveAndNew.PerformClick()
        Assert.False(told.Enabled)
        n.VendorBindingSource.Position = 0
        Raise(n, "VendorDataGridView_CellClick")
        n.UsrCheckItems2.Item(1).txtAmount.Text = "80.00"
        n.ckPost.Checked = False
        n.btnSave.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM CheckItems WHERE Amt = 80").RecordCount)
        Assert.Equal(0, Rows("SELECT * FROM CheckItems WHERE Check_ID = '" & id.ToString & "'").RecordCount)
    End Sub

    ' A manual check edited and saved stays manual; a printed check may be voided or marked
    ' for reprint; a Show choice that lists nothing leaves nothing to void or save; a Monthly
    ' template (its period 2 kept in PostStatus) is no voided check.
    <Fact>
    Public Sub EditedCheckKeepsItsPrintChoiceAndAnEmptyListOffersNoVoid()
        NewTemplate("Monthly", "75.00")
        AddCheck("1000", 0, "5300", 100D)
        Dim f As New frmCheck
        f.SetType = "Check"
        f.SetNew = False
        Shown(f)
        Assert.True(f.RadioButton2.Checked)
        f.btnSave.PerformClick()
        Assert.False(CBool(Rows("SELECT SystemPrint FROM Checks WHERE Type = 4").Fields(0).Value))
        Db.Execute("UPDATE Checks SET PostStatus = 1, Print = True, SystemPrint = True WHERE Type = 4")
        f.ChecksTableAdapter.Fill(f._2008dataDataSet.Checks)
        f.ToolStripDropDownButton1.Text = "Posted Items"
        Assert.True(f.btnVoid.Enabled)
        Assert.True(f.btnReprint.Available)
        f.ToolStripDropDownButton1.Text = "Unprinted Items"
        Assert.Equal(0, f.ChecksBindingSource.Count)
        Assert.False(f.btnVoid.Enabled)
        Assert.False(f.btnSave.Enabled)
        f.ToolStripDropDownButton1.Text = "Voided Items"
        Assert.Equal(0, f.ChecksBindingSource.Count)
    End Sub

    ' Payables > Edit or Delete Vendors: the vendor's checks posted this calendar and fiscal year
    ' are its year-to-date payments, a voided one counts in neither, an unposted one is pending.
    ' The account typed on the tab of each of two vendors, the other picked in the list between:
    ' Save keeps each vendor's row with its own totals and account.
    <Fact>
    Public Sub VendorYearToDateCountsThePostedChecks()
        Dim y = Now.Year
        Db.Execute("UPDATE CheckBook SET Fiscal_Begin = #1/1/" & y & "#, Fiscal_End = #12/31/" & y & "#")
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        AddCheck("1000", 1, "5300", 290D)
        AddCheck("1001", 2, "5300", 120D)
        AddCheck("1002", 0, "5300", 200D)
        Dim water = Guid.NewGuid
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & water.ToString & "', 'City Water Co.', -1)")
        AddVendorYTD(Group, water, "")
        Db.Execute("UPDATE Checks SET Vendor_Id = '" & water.ToString & "' WHERE ID = '" & AddCheck("1003", 1, "5300", 35D).ToString & "'")
        Db.Execute("UPDATE Checks SET Post_date = #6/1/" & y & "# WHERE PostStatus > 0")
        Dim f = Shown(New frmVendor)
        Assert.Equal(290D, CDec(f.VendorYTDBindingSource.Current("Calendar_YTD_Pmts")))
        Assert.Equal(290D, CDec(f.VendorYTDBindingSource.Current("Fiscal_YTD_Pmts")))
        Assert.Equal(200D.ToString("c2"), f.txtPending.Text)
        f.Vendor_AccountTextBox.BindingContext = New BindingContext
        f.Vendor_AccountTextBox.Select()
        f.Vendor_AccountTextBox.Text = "AC-100"
        f.DataGridView2.Select()
        f.DataGridView2.CurrentCell = f.DataGridView2.Rows(1).Cells(0)
        f.Vendor_AccountTextBox.Select()
        f.Vendor_AccountTextBox.Text = "CW-9"
        f.VendorBindingNavigatorSaveItem.PerformClick()
        Dim r = Rows("SELECT Vendor_Name, VendorYTD.Calendar_YTD_Pmts, VendorYTD.Fiscal_YTD_Pmts, VendorYTD.Vendor_Account FROM VendorYTD INNER JOIN Vendor ON Vendor.ID = VendorYTD.Vendor_ID ORDER BY Vendor_Name")
        Dim seen = ""
        Do While Not r.EOF
            seen &= r.Fields(0).Value & " " & CDec(r.Fields(1).Value) & " " & CDec(r.Fields(2).Value) & " " & r.Fields(3).Value.ToString & "|"
            r.MoveNext()
        Loop
        Assert.Equal("Acme Plumbing 290 290 AC-100|City Water Co. 35 35 CW-9|", seen)
    End Sub

    ' A check paying an invoice: the invoice picked gives the vendor and one line for each of
    ' its items; the check keeps the invoice's number and ID, which the invoice's payment history
    ' reads once the check is posted. Posting marks the invoice paid and its items' paid
    ' amounts; a later check for the invoice carries only what is still unpaid, and its payment adds
    ' to the first, so a third check carries nothing.
    <Fact>
    Public Sub InvoicePaymentCheckTakesTheInvoiceLines()
        NewInvoice("A-19", "120.00", "30.00").Dispose()
        Dim invoice = New Guid(Rows("SELECT ID FROM Invoices").Fields(0).Value.ToString.Substring(7, 36))
        Dim f = InvoiceCheck()
        Assert.Equal(2, f.UsrCheckItems2.RowCount)
        Assert.Equal("Acme Plumbing", f.Vendor_NameTextBox1.Text)
        f.UsrCheckItems2.Item(2).txtAmount.Text = "10.00"
        f.ckPost.Checked = False
        f.btnSave.PerformClick()
        Post("Disbursements")
        Dim ck = Rows("SELECT * FROM Checks")
        Assert.Equal(130D, CDec(ck.Fields("Check_Amt").Value))
        Assert.Equal(0, CInt(ck.Fields("Type").Value))
        Assert.Equal("A-19", ck.Fields("Invoice_Number").Value)
        Assert.Equal(invoice, New Guid(ck.Fields("Invoice_ID").Value.ToString.Substring(7, 36)))
        Assert.Equal(1, CInt(ck.Fields("PostStatus").Value))
        Dim paid = Rows("SELECT * FROM Invoices")
        Assert.Equal(CInt(InvoiceStatus.Paid), CInt(paid.Fields("Status").Value))
        Assert.Equal("1000", paid.Fields("Check_Nbr").Value)
        Assert.Equal(130D, Sum("SELECT SUM(Amount_Paid) FROM InvoiceItems"))
        Dim inv As New frmInvoices
        Shown(inv)
        Assert.Equal(130D.ToString("c2"), inv.Check_AmtTextBox.Text)
        Assert.Equal("1000", inv.Check_NbrTextBox.Text)
        Dim later = InvoiceCheck()
        Assert.Equal(0D, later.UsrCheckItems2.Item(1).Amount)
        Assert.Equal(20D, later.UsrCheckItems2.Item(2).Amount)
        later.ckPost.Checked = False
        later.btnSave.PerformClick()
        Post("Disbursements")
        Assert.Equal(120D, Sum("SELECT Amount_Paid FROM InvoiceItems WHERE Item_Number = 1"))
        Assert.Equal(30D, Sum("SELECT Amount_Paid FROM InvoiceItems WHERE Item_Number = 2"))
        Dim third = InvoiceCheck()
        Assert.Equal(0D, third.UsrCheckItems2.Item(1).Amount + third.UsrCheckItems2.Item(2).Amount)
    End Sub

    ' An invoice with no items picked first, then another: the check takes the other one's lines.
    <Fact>
    Public Sub InvoiceCheckAfterAnEmptyInvoiceTakesTheNextInvoiceLines()
        NewInvoice("A-19", "120.00", "30.00").Dispose()
        NewInvoice("A-20", "50.00").Dispose()
        Db.Execute("DELETE FROM InvoiceItems WHERE Amt = 50")
        Dim f = OpenCheck("Invoice")
        f.InvoicesBindingSource.Position = f.InvoicesBindingSource.Find("Invoice_Nbr", "A-20")
        Raise(f, "InvoicesDataGridView_CellClick")
        f.InvoicesBindingSource.Position = f.InvoicesBindingSource.Find("Invoice_Nbr", "A-19")
        Raise(f, "InvoicesDataGridView_CellClick")
        Assert.Equal(2, f.UsrCheckItems2.RowCount)
        Assert.Equal(150D, f.UsrCheckItems2.Item(1).Amount + f.UsrCheckItems2.Item(2).Amount)
    End Sub

    ' Payables > New Checks of type Invoice, the first invoice picked in the grid.
    Private Function InvoiceCheck() As frmCheck
        Dim f = OpenCheck("Invoice")
        Assert.True(f.InvoicesDataGridView.Visible)
        f.InvoicesBindingSource.Position = 0
        Raise(f, "InvoicesDataGridView_CellClick")
        Return f
    End Function

    ' Error paths: a check with no payee is not posted and stays listed, and the posting form says
    ' it failed; a miscellaneous disbursement can't be saved without an amount and a description.
    <Fact>
    Public Sub ItemsThatCannotBePostedOrSavedAreRefused()
        AddCheck("1000", 0, "5300", 100D)
        Db.Execute("UPDATE Checks SET Vendor_Name = ''")
        Dim f = Post("Disbursements")
        Assert.Contains("1 Item failed to post", f.ToolStripStatusLabel1.Text)
        Assert.Equal(0, Rows("SELECT * FROM Trans").RecordCount)
        Assert.Equal(0, CInt(Rows("SELECT PostStatus FROM Checks").Fields(0).Value))

        Dim md As New frmMiscDisbursement
        md.SetNew = True
        Shown(md)
        md.DescriptionTextBox.Text = "Water bill"
        md.DebitTextBox.Text = "0"
        Assert.False(md.btnSave.Enabled)
        md.DebitTextBox.Text = "75"
        md.DescriptionTextBox.Text = " "
        Assert.False(md.btnSave.Enabled)
        md.DescriptionTextBox.Text = "Water bill"
        Assert.True(md.btnSave.Enabled)
    End Sub

    ' A management fee check: picking the type shows the properties with their fee terms; OK
    ' adds one line a property with a fee, the fee (10% of this month's income) to the checkbook's
    ' management fee account. Saved while the list is on the other property, which has no fee.
    <Fact>
    Public Sub ManagementFeeIsComputedFromTheMonthsIncome()
        Db.Execute("UPDATE Property SET mgmt_Format = 4, Mgmt_Percent = 10, Mgmt_Fixed = 0")
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Pine Court')")
        Db.Execute("INSERT INTO Trans (ID, Group_id, Property_Id, Account, Trans_Date, Source_Cd, Debit, Credit) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '4100', #3/5/2026#, 'CR', 0, 1250)")
        Dim f As New frmCheck
        f.SetType = "Check"
        f.SetNew = True
        Shown(f)
        f.ComboBox1.Text = "Management"
        Assert.True(f.pnlManagement.Visible)
        Assert.Equal(2, f.dgvManagement.Rows.Count)
        f.dgvManagement.CurrentCell = f.dgvManagement.Rows(1).Cells(1)
        f.btnMgtOK.PerformClick()
        Assert.Equal(1, f.UsrCheckItems2.RowCount)
        Assert.Equal("5200", f.UsrCheckItems2.Item(1).UsrAcct1.Account)
        Assert.Equal(125D, f.UsrCheckItems2.Item(1).Amount)
        Assert.Equal("Elm Court", f.UsrCheckItems2.Item(1).cmbProperty.Text)
        ' The payee typed after the calculation lets the check be saved.
        Assert.False(f.btnSave.Enabled)
        f.Vendor_NameTextBox1.Text = "Oak Realty"
        Assert.True(f.btnSave.Enabled)
        f.ckPost.Checked = False
        f.btnSave.PerformClick()
        Assert.Equal(125D, CDec(Rows("SELECT Check_Amt FROM Checks WHERE Vendor_Name = 'Oak Realty'").Fields(0).Value))
    End Sub

    ' An owner-draw check: the owner picked shows the owner's properties, all ticked; a click
    ' unticks Elm Court, and OK adds one line, to the owner withdrawal account, for Pine Court only:
    ' its income since the fiscal year began times the owner's 60% interest, as typed for that property
    ' on the Properties screen.
    <Fact>
    Public Sub OwnerDrawTakesOnlyTheTickedProperties()
        Dim pine = Guid.NewGuid, owner = Guid.NewGuid
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & pine.ToString & "', '" & Group.ToString & "', 'Pine Court')")
        Using p As New frmProperties
            p.CopyGLaccounts(Group, pine, Nothing)
        End Using
        Db.Execute("INSERT INTO Owner (ID, Group_Id, Name) VALUES ('" & owner.ToString & "', '" & Group.ToString & "', 'Pat Owner')")
        For Each p In {Prop, pine}
            Db.Execute("INSERT INTO Owner_Property (Group_ID, Property_ID, Owner_ID, Property_Name) VALUES ('" & Group.ToString & "', '" & p.ToString & "', '" & owner.ToString & "', '" & If(p = Prop, "Elm Court", "Pine Court") & "')")
            Db.Execute("INSERT INTO Trans (ID, Group_id, Property_Id, Account, Trans_Date, Source_Cd, Debit, Credit) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                       Group.ToString & "', '" & p.ToString & "', '4100', #3/5/2026#, 'CR', 0, " & If(p = Prop, 1250, 800) & ")")
        Next
        Dim pf = ShownProperties(Group)
        pf.TabControl1.SelectedTab = pf.Owner
        For Each share In {("Elm Court", 40), ("Pine Court", 60)}
            pf.PropertyBindingSource.Position = pf.PropertyBindingSource.Find("Property_Name", share.Item1)
            pf.NumericUpDown1.Value = share.Item2
            pf.btnSave.PerformClick()
        Next
        pf.Close()
        Dim f = OpenCheck("Owner")
        BoundAgainInMain(f.Owner_PropertyDataGridView)
        f.OwnerBindingSource.Position = 0
        Raise(f, "OwnerDataGridView_CellClick", New DataGridViewCellEventArgs(0, 0))
        Dim props = f.Owner_PropertyDataGridView.Rows.Cast(Of DataGridViewRow).ToList
        Assert.Equal(2, props.Count)
        Assert.True(props.All(Function(r) r.Cells("sel1").FormattedValue = True))
        ClickCell(RowOf(f.Owner_PropertyDataGridView, "Property_Name", "Elm Court").Cells("sel1"))
        f.Button1.PerformClick()
        Assert.Equal(1, f.UsrCheckItems2.RowCount)
        Assert.Equal("3200", f.UsrCheckItems2.Item(1).UsrAcct1.Account)
        Assert.Equal(480D, f.UsrCheckItems2.Item(1).Amount)
        Assert.Equal("Pine Court", f.UsrCheckItems2.Item(1).cmbProperty.Text)
    End Sub

    ' New check, Cancel: the check not saved is dropped and its window goes for good, so the menu's
    ' next New Checks starts a new check instead of bringing back this one over a check on file,
    ' here another checkbook's.
    <Fact>
    Public Sub CancelledCheckLeavesItsWindowAndTheChecksOnFile()
        Dim other = AddCheck("1000", 3, "5300", 100D)
        Db.Execute("UPDATE Checks SET Group_Id = '" & Guid.NewGuid.ToString & "'")
        Dim f = NewCheck("Regular", "75.00")
        f.btnClear.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal(1, Rows("SELECT * FROM Checks").RecordCount)
        Assert.Equal(100D, CDec(Rows("SELECT Check_Amt FROM Checks WHERE ID = '" & other.ToString & "'").Fields(0).Value))
    End Sub

    ' Posting and voiding a check with the blank line that tabbing out of the last amount adds: the line posts
    ' nothing, the others post, debits equal credits, and the void reverses exactly them.
    <Fact>
    Public Sub BlankCheckLinePostsNothing()
        Dim id = AddCheck("1000", 0, "5300", 120D, "5400", 0D)
        Post("Disbursements")
        Assert.Equal(1, CInt(Rows("SELECT PostStatus FROM Checks").Fields(0).Value))
        Assert.Equal(2, Rows("SELECT * FROM Trans").RecordCount)
        Assert.Equal(0D, Sum("SELECT SUM(Debit) - SUM(Credit) FROM Trans"))
        Assert.Equal(-120D, Balance("1010"))
        Db.Execute("UPDATE Checks SET PostStatus = 4")
        Post("VoidChecks")
        Assert.Equal(4, Rows("SELECT * FROM Trans").RecordCount)
        Assert.Equal(0D, Balance("1010"))
        Assert.Equal(0D, Balance("5300"))
    End Sub

    ' The 0.00 line that tabbing out of the last amount adds (Additem) is not saved.
    <Fact>
    Public Sub LineAddedByTheTabKeyIsNotSaved()
        Dim f = NewCheck("Regular", "120.00")
        f.Additem()
        f.ckPost.Checked = False
        f.btnSave.PerformClick()
        Assert.Equal(1, CInt(Rows("SELECT Item_Count FROM Checks").Fields(0).Value))
        Assert.Equal(1, Rows("SELECT * FROM CheckItems").RecordCount)
    End Sub

    ' A work-order check, then posting it: the completed work order picked gives the line (its
    ' account and cost) and the check its number; posting marks the work order paid.
    <Fact>
    Public Sub WorkOrderCheckPaysTheWorkOrder()
        Db.Execute("INSERT INTO WorkOrder (ID, Group_Id, Property_ID, Vendor_ID, WO_NBR, Act_Cost, Title, GL_Account, Status) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Vendor.ToString & "', 7, 75, 'Leaky faucet', '5300', 2)")
        Dim f As New frmCheck
        f.SetType = "Check"
        f.SetNew = True
        Shown(f)
        f.ComboBox1.Text = "Work Order"
        f.WorkOrderBindingSource.Position = 0
        Raise(f, "WorkOrderDataGridView_CellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal("Acme Plumbing", f.Vendor_NameTextBox1.Text)
        f.ckPost.Checked = False
        f.btnSave.PerformClick()
        Assert.Equal(7, CInt(Rows("SELECT WO_Number FROM CheckItems WHERE Account = '5300'").Fields(0).Value))
        Post("Disbursements")
        Dim wo = Rows("SELECT * FROM WorkOrder")
        Assert.Equal(0, CInt(wo.Fields("Status").Value))
        Assert.Equal("1000", wo.Fields("Check_Nbr").Value)
    End Sub

    ' The Post... menus are enabled from what waits in the database: unposted checks, payables of
    ' a cash-method checkbook, voided checks and miscellaneous disbursements; templates are none.
    <Fact>
    Public Sub PostMenusCountWhatWaits()
        Dim ds = Main._2008dataDataSet
        AddCheck("1000", 0, "5300", 100D)
        AddCheck("1001", 3, "5300", 40D)
        AddCheck("1002", 4, "5300", 25D)
        NewTemplate("Quarterly", "40.00")
        NewTemplate("Semi-Annually", "25.00")
        Dim total As Decimal
        Assert.Equal(1, CountPostableDisbursements(Group, ds, total, 0, 0))
        Assert.Equal(100D, total)
        Assert.Equal(1, CountPostableAccountsPayables(Group, ds, total, 0, 0))
        Assert.Equal(1, CountPostableChangevoid(Group, ds, total, 0, 0))
        Assert.Equal(0, CountPostableDisbursements(Guid.NewGuid, ds, total, 0, 0))
        Assert.Equal(0, CountPostableMD(Group, ds))
        Db.Execute("INSERT INTO ONjournal (ID, Group_Id, Account, Cash_Account, Debit, JE_Type, Recur) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '5400', '1010', 75, 'MD', False)")
        Assert.Equal(1, CountPostableMD(Group, ds))
    End Sub
End Class
