Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' Moving tenants in, out and between units through BRIDEVIK's own forms, on a
''' database made from Model.sql with a checkbook whose chart comes from the default template and
''' whose default accounts are set, one property, units 101 and 102 and a tenant in 101. Needs a
''' display (xvfb-run), as the forms build their controls.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class MoveJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "mvtest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Unit As Guid = Guid.NewGuid()
    Private ReadOnly Unit2 As Guid = Guid.NewGuid()
    Private ReadOnly Tenant As Guid = Guid.NewGuid()
    Private ReadOnly Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim file = NewTestDatabase(Dir, #4/21/2026#)
        Db = New DAO.DBEngine().OpenDatabase(file)
        Group = NewDefaultCheckbook(Db)
        guPropertyID = Prop
        Db.Execute("UPDATE CheckBook SET Acct_Cash = '1010', Acct_Receivable = '1100', Acct_Rent_Income = '4100', Acct_Other_Fees = '4300', Acct_SalesTax = '2400', " &
                   "Acct_Security_Deposit = '2200', Acct_Pet_Cln_Deposit = '2210', Acct_Last_Mo_Deposit = '2220', Accounting_Method = 0")
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        ' The property's own copy of the chart, as a property added on its screen gets.
        Db.Execute("INSERT INTO GLAccts (Group_ID, Property_ID, ParentAccount, Account, Description, [Level], DefaultCash) SELECT Group_ID, '" & Prop.ToString & "', ParentAccount, Account, Description, [Level], DefaultCash FROM GLAccts")
        For Each u In {New With {.Id = Unit, .Nbr = "101"}, New With {.Id = Unit2, .Nbr = "102"}}
            Db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr, Potential_Rent, Status) VALUES ('" & u.Id.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & u.Nbr & "', 900, 3)")
        Next
        Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Surname, First_Name, Status, Rent_Charge, Security_Deposit, Cleaning_Fee, Last_Mo_Deposit) VALUES ('" &
                   Tenant.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '101', 'Lee, Ann', 'Lee', 'Ann', 0, 900, 500, 100, 0)")
        CloseAllForms()
        Main._2008dataDataSet.EnforceConstraints = False
        Main._2008dataDataSet.Clear()
        For Each ta In New Object() {Main.dbDefaultTableAdapter, Main.CheckBookTableAdapter, Main.PropertyTableAdapter, Main.UnitTableAdapter, Main.TenantTableAdapter}
            ta.Connection.ConnectionString = DataConnection
        Next
        Main.dbDefaultTableAdapter.Fill(Main._2008dataDataSet.dbDefault)
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Main.PropertyTableAdapter.Fill(Main._2008dataDataSet._Property)
        ' The main window makes the shared engine (guDBE) when it is activated.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
        Db.Close()
        Directory.Delete(Dir, True)
        Threading.Thread.CurrentThread.CurrentCulture = Culture
    End Sub

    ' Presses one of the wizard's own buttons (Next, Finish).
    Private Shared Sub Press(ByVal w As GNWizardFrameWork.WizardTemplate, ByVal name As String)
        CType(w.GetType.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(w), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ' Toolbar Move In: a tenant moved into 101 on the 21st of a 30-day month with rent 900,
    ' a 50 application fee and deposits of 900 (security) and 150 (cleaning); Receive and Finish
    ' write the prorated rent and the fee on the ledger, the deposits on the tenant (monthly), one
    ' posted receipt of 1,400 that pays both charges and carries the deposits, and unit 101 Occupied.
    <Fact>
    Public Sub MoveInWritesDepositsAndTheFirstReceipt()
        Dim mi = Shown(New frmMoveIn)
        mi.LastName.Text = "Cho"
        mi.FirstName.Text = "Kim"
        mi.ckPost.Checked = True
        Press(mi.WizardTemplate1, "btnNext")
        mi.Rent_ChargeTextBox.Text = "900"
        mi.MoveInDateTimePicker.Value = #4/21/2026#
        Press(mi.WizardTemplate1, "btnNext")
        Assert.Contains("300.00", mi.txtProratedRent.Text)
        mi.TextBox21.Text = "50"
        mi.TextBox20.Text = "900"
        mi.TextBox17.Text = "150"
        Assert.Contains("1,400.00", mi.TextBox22.Text)
        Press(mi.WizardTemplate1, "btnNext")
        Assert.Contains("1,400.00", mi.ttlrcvd.Text)
        mi.Check_NbrTextBox.Text = "2001"
        mi.btnReceive.PerformClick()
        Press(mi.WizardTemplate1, "btnFinish")
        Dim t = Rows("SELECT * FROM Tenant WHERE DisplayName LIKE 'Cho, Kim*'")
        Dim tid = t.Fields("ID").Value.ToString
        Assert.Equal(2, CInt(t.Fields("Payment_type").Value))
        Assert.Equal(1, CInt(Rows("SELECT Status FROM Unit WHERE Unit_Nbr = '101'").Fields(0).Value))
        Assert.Equal(900D, CDec(t.Fields("Security_Deposit").Value))
        Assert.Equal(150D, CDec(t.Fields("Cleaning_Fee").Value))
        Dim r = Rows("SELECT * FROM Receipts")
        Assert.Equal(1, r.RecordCount)
        Assert.Equal(1400D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(900D, CDec(r.Fields("Security_Deposit").Value))
        Assert.Equal(1, CInt(r.Fields("PostStatus").Value))
        Assert.Equal(2, Rows("SELECT * FROM ReceiptItems").RecordCount)
        Dim rent = Rows("SELECT * FROM TCharge WHERE Description = 'Prorated rent'")
        Assert.Equal(300D, CDec(rent.Fields("Charge").Value))
        Assert.Equal(300D, CDec(rent.Fields("AmtApplied").Value))
        Assert.Equal(900D, CDec(Rows("SELECT Charge FROM TCharge WHERE Type = 11").Fields(0).Value))
        ' Cash 1,400 in; deposits held 900 and 150; rent 300 and fee 50 earned.
        Dim gl = Rows("SELECT Account, SUM(Debit) AS D, SUM(Credit) AS C FROM Trans GROUP BY Account ORDER BY Account")
        Dim sums As New Dictionary(Of String, Decimal)
        While Not gl.EOF
            sums(gl.Fields("Account").Value.ToString) = CDec(If(IsDBNull(gl.Fields("D").Value), 0, gl.Fields("D").Value)) - CDec(If(IsDBNull(gl.Fields("C").Value), 0, gl.Fields("C").Value))
            gl.MoveNext()
        End While
        Assert.Equal(1400D, sums("1010"))
        Assert.Equal(-900D, sums("2200"))
        Assert.Equal(-150D, sums("2210"))
        Assert.Equal(-300D, sums("4100"))
        Assert.Equal(-50D, sums("4300"))
    End Sub

    ' Finish without Receive writes the tenant and the application fee still owed, and no
    ' receipt (none was taken; the receipt page's amounts are only filled in).
    <Fact>
    Public Sub MoveInFinishedWithoutReceiveLeavesTheFeeOwed()
        Dim mi = Shown(New frmMoveIn)
        mi.LastName.Text = "Cho"
        mi.ckPost.Checked = True
        Press(mi.WizardTemplate1, "btnNext")
        Press(mi.WizardTemplate1, "btnNext")
        mi.TextBox21.Text = "50"
        Press(mi.WizardTemplate1, "btnNext")
        Press(mi.WizardTemplate1, "btnFinish")
        Assert.Equal(0, Rows("SELECT * FROM Receipts").RecordCount)
        Dim fee = Rows("SELECT * FROM TCharge WHERE Description = 'Application fee'")
        Assert.Equal(50D, CDec(fee.Fields("Charge").Value))
        Assert.Equal(0D, CDec(fee.Fields("AmtApplied").Value))
    End Sub

    ' Tenants > Move... beside the unit: the button opens the tenant screen's Move panel,
    ' whose OK takes the tenant to unit 102. A second, inactive tenant in 102 is left out of the
    ' Active tree and makes the panel depend on the list being narrowed to the tenant shown (under
    ' Mono both filters were lost).
    <Fact>
    Public Sub MoveButtonOpensThePanelThatTransfersTheTenant()
        Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Status) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit2.ToString & "', '102', 'Day, Bob', 4)")
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Assert.Equal("Active", tf.cmbfrmStatus.Text)
        Assert.DoesNotContain(tf.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode), Function(n) n.Text.Contains("Day, Bob"))
        tf.UsrTenant11.TenantBindingSource.Position = tf.UsrTenant11.TenantBindingSource.Find("ID", Tenant)
        Assert.False(tf.pnlMove.Visible)
        tf.UsrTenant11.Button3.PerformClick()
        Assert.True(tf.pnlMove.Visible)
        tf.RadioButton1.Checked = True
        tf.srcUnitBindingSource.Position = tf.srcUnitBindingSource.Find("ID", Unit2)
        tf.btnMoveOK.PerformClick()
        Assert.Equal("102", Rows("SELECT Unit_Nbr FROM Tenant WHERE DisplayName = 'Lee, Ann'").Fields(0).Value)
    End Sub

    ' Toolbar Move Out, tenant owes: 800 owed less deposits of 500 and 100 leaves 200; the
    ' wizard passes over the refund check to the receipt, which is posted against the charge, and
    ' Finish stores the tenant as Inactive though posting rewrote its balance meanwhile, and the
    ' unit as Vacant.
    <Fact>
    Public Sub MoveOutReceivesWhatIsOwedAfterDeposits()
        Dim charge = Guid.NewGuid
        Db.Execute("INSERT INTO TCharge (ID, Group_ID, Property_ID, Unit_ID, Tenant_ID, Account, Type, CAMID, Description, Chg_Date, Post_Date, PostStatus, Charge, Payment, AmtApplied, Balance) VALUES ('" &
                   charge.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & Tenant.ToString & "', '4100', 9, 0, 'Rent', #4/1/2026#, #4/1/2026#, 1, 800, 0, 0, 800)")
        Db.Execute("UPDATE Tenant SET Current_Balance = 800")
        Db.Execute("UPDATE Unit SET Status = 1")
        Dim mo = Shown(New frmMoveOut)
        mo.TreeView1.SelectedNode = mo.TreeView1.Nodes.Find(Tenant.ToString, True)(0)
        ' The status box shows the tenant's status, though no receipt is on file yet.
        Assert.Equal(0, mo.cmbStatus.SelectedIndex)
        Press(mo.WizardTemplate1, "btnNext")
        Press(mo.WizardTemplate1, "btnNext")
        Assert.Same(mo.WizardPage5, mo.WizardTemplate1.CurrentPage)
        Assert.Contains("200.00", mo.txtTtlDue2.Text)
        mo.Check_NbrTextBox.Text = "3001"
        mo.Check_AmtTextBox.Text = "200"
        mo.UsrAcct5.GroupID = Group
        mo.UsrAcct5.PropertyID = Prop
        mo.UsrAcct5.Account = "1010"
        mo.ckPost2.Checked = True
        mo.btnReceive.PerformClick()
        Dim r = Rows("SELECT * FROM Receipts")
        Assert.Equal(200D, CDec(r.Fields("Check_Amt").Value))
        Assert.Equal(1, CInt(r.Fields("PostStatus").Value))
        Assert.Equal(charge.ToString.ToUpper, Rows("SELECT CAM_ID FROM ReceiptItems").Fields(0).Value.ToString.Substring(7, 36))
        ' Posting applies the receipt's line to the charge it pays.
        Assert.Equal(200D, CDec(Rows("SELECT AmtApplied FROM TCharge WHERE Description = 'Rent'").Fields(0).Value))
        Assert.Equal(200D, CDec(Rows("SELECT Debit FROM Trans WHERE Account = '1010'").Fields(0).Value))
        Press(mo.WizardTemplate1, "btnNext")
        Assert.Same(mo.WizardPage6, mo.WizardTemplate1.CurrentPage)
        Assert.True(mo.btnDeleteTenant.Enabled)
        mo.cmbStatus.SelectedIndex = 4
        Press(mo.WizardTemplate1, "btnFinish")
        Assert.Equal(4, CInt(Rows("SELECT Status FROM Tenant").Fields(0).Value))
        Assert.Equal(3, CInt(Rows("SELECT Status FROM Unit WHERE Unit_Nbr = '101'").Fields(0).Value))
    End Sub

    ' Toolbar Move Out, tenant owed: a credit of 200 and deposits of 500 and 100 are refunded on
    ' one check of three items, the credit charged back to rent. Payables > Post Checks writes its
    ' rent refund on the ledger as a credit that settles no charge (no CAMID), and the tenant's
    ' ledger is balanced again over it.
    <Fact>
    Public Sub MoveOutRefundsTheDepositsAndTheCredit()
        Db.Execute("INSERT INTO TCharge (ID, Group_ID, Property_ID, Unit_ID, Tenant_ID, Account, Type, CAMID, Description, Chg_Date, Post_Date, PostStatus, Charge, Payment, AmtApplied, Balance) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & Tenant.ToString & "', '4100', -1, -1, 'Prepaid', #4/1/2026#, #4/1/2026#, 1, 0, 200, -200, -200)")
        Db.Execute("UPDATE Tenant SET Current_Balance = -200")
        Dim mo = Shown(New frmMoveOut)
        mo.TreeView1.SelectedNode = mo.TreeView1.Nodes.Find(Tenant.ToString, True)(0)
        Press(mo.WizardTemplate1, "btnNext")
        Press(mo.WizardTemplate1, "btnNext")
        Assert.Contains("800.00", mo.txtTtlAmount.Text)
        mo.TextBox3.Text = "4001"
        mo.UsrAcct2.GroupID = Group
        mo.UsrAcct2.PropertyID = Prop
        mo.UsrAcct2.Account = "1010"
        mo.RadioButton2.Checked = True
        mo.ckPost.Checked = True
        mo.btnCreate.PerformClick()
        Assert.Equal(3, CInt(Rows("SELECT Item_Count FROM Checks").Fields(0).Value))
        Assert.Equal(CInt(ChargeType.Rent), CInt(Rows("SELECT Type FROM TCharge WHERE Description = 'Refund Rent Refund'").Fields(0).Value))
        Shown(New frmPost With {.SetType = "Disbursements"}).btnPost.PerformClick()
        UpdateTenantLedgerBalance(Tenant)
        Assert.False(IsDBNull(Rows("SELECT Balance FROM TCharge WHERE Type = 2").Fields(0).Value))
    End Sub

    ' Tenants > Tracking > Add new, title, status, fine and wording typed, then Save, twice:
    ' both violations are kept under the tenant shown (the second replaced the first while Mono kept
    ' the first current), the title and status are the violation's, not the tenant's, and so is
    ' the wording (its panel was hidden).
    ' Charge Fine then bills one: MasterDataJobsTests.
    <Fact>
    Public Sub ViolationIsKeptUnderTheTenant()
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Dim ut = tf.UsrTenant11
        ut.TabControl1.SelectedTab = ut.Tracking
        For Each fine In {"75", "80"}
            ut.BindingNavigatorAddNewItem1.PerformClick()
            ut.TITLETextBox.Focus() : ut.TITLETextBox.Text = "Noise " & fine
            ut.StatusTextBox.Focus() : ut.StatusTextBox.Text = "Open"
            ut.FineTextBox.Focus() : ut.FineTextBox.Text = fine
            ut.VERBIAGETextBox1.Focus() : ut.VERBIAGETextBox1.Text = "Quiet after 10 pm " & fine
            tf.btnSave.PerformClick()
        Next
        Dim v = Rows("SELECT * FROM VIOLATIONS ORDER BY Fine")
        Assert.Equal(2, v.RecordCount)
        Assert.Equal(Tenant.ToString.ToUpper, v.Fields("Tenant_ID").Value.ToString.Substring(7, 36))
        Assert.Equal(75D, CDec(v.Fields("Fine").Value))
        Assert.Equal("Noise 75", v.Fields("TITLE").Value)
        Assert.Equal("Open", v.Fields("Status").Value)
        Assert.Equal("Quiet after 10 pm 75", v.Fields("VERBIAGE").Value)
        Dim t = Rows("SELECT Title, Status FROM Tenant")
        Assert.True(IsDBNull(t.Fields("Title").Value))
        Assert.Equal(0, CInt(t.Fields("Status").Value))
    End Sub

    ' Tenants > Attachments > Add new, twice: a file picked and described each time is kept
    ' under the tenant (the second, never made current under Mono, was not stored).
    <Fact>
    Public Sub AttachmentsAreKeptUnderTheTenant()
        Dim ut = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop}).UsrTenant11
        AddAttachments(Dir, "Find Attachments", ut.BindingNavigatorAddNewItem4, "lease.txt", "inspection.txt")
        Assert.Equal(2, Rows("SELECT * FROM Attachments WHERE Tenant_ID = '" & Tenant.ToString & "'").RecordCount)
    End Sub

    ' Rounding takes the prorated rent to whole dollars (900 for the 17 days left of
    ' December is 493.55, rounded 494); the rent due day sets the next due date and the days to
    ' it; the tax rate is taken of the prorated rent; the total due adds rent, tax and deposits.
    <Fact>
    Public Sub MoveInAmountsFollowRoundingDueDayTaxAndDeposits()
        Dim mi = Shown(New frmMoveIn)
        mi.Rent_ChargeTextBox.Text = "900"
        mi.MoveInDateTimePicker.Value = #12/15/2026#
        Assert.Contains("493.55", mi.txtProratedRent.Text)
        mi.ckRounding.Checked = True
        Assert.Contains("494.00", mi.txtProratedRent.Text)
        mi.NumericUpDown2.Value = 1
        Assert.Equal(#1/1/2027#, mi.Date_Next_DueDateTimePicker1.Value.Date)
        Assert.Equal("17", mi.TxtDaystoDue.Text)
        mi.nudTaxes.Value = 10
        Assert.Contains("49.40", mi.TextBox42.Text)
        mi.TextBox20.Text = "300"
        Assert.Contains("843.40", mi.TextBox22.Text)
    End Sub
End Class
