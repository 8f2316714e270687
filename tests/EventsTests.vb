Imports System.Linq
Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' Handlers that a job rests on: Tools > Preferences adds an event's
''' step from the step panel and sets a custom user's rights, saved when the window closes. On a
''' database made from Model.sql and opened as File > Open does. Needs a display.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class EventsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "eventstest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly DbFile As String
    Private Const Group As String = "11111111-1111-1111-1111-111111111111"
    Private Const Clerk As String = "66666666-6666-6666-6666-666666666666"
    Private Const Prop As String = "22222222-2222-2222-2222-222222222222"

    Private Shared ReadOnly Seed() As String = {
        "INSERT INTO CheckBook (ID, CheckBook_Name, Business, Accounting_Method, Fiscal_Yr_Start_Mo, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, Date_Update, Income_Low, Income_High) " &
            "VALUES ('" & Group & "', 'Oak Street', 0, 0, 1, 2026, #1/1/2026#, #12/31/2026#, #12/31/2025#, #1/2/2026#, '4000', '4999')",
        "INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Prop & "', '" & Group & "', 'Elm Court')",
        "INSERT INTO GLAccts (Group_ID, Property_ID, Account, Description, Level) VALUES ('" & Group & "', '" & Prop & "', '4100', 'Rent Income', 1)",
        "INSERT INTO ViolationRules (RuleName, Days, Fine, Account) VALUES ('Late Notice', 5, 20, '4100')",
        "INSERT INTO ViolationMaster (ID, TITLE) VALUES ('77777777-7777-7777-7777-777777777777', 'Delinquency')",
        "INSERT INTO Users (ID, UserName, Level, Active, Access_Payables, Edit_Payables) VALUES ('" & Clerk & "', 'Clerk', 3, True, False, False)",
        "UPDATE dbDefault SET Last_CkBook = 'Oak Street', PostingDate = #12/15/2026#"}

    Public Sub New()
        DbFile = NewProgramDatabase(Dir, Seed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
        gBRIDEVIKDatabase = ""
        Directory.Delete(Dir, True)
    End Sub

    ' Add Step takes the event's first free step; OK fills it from the panel and the rule's
    ' account. An access box and the change right beside it go to the user's row. Closing saves.
    <Fact>
    Public Sub PreferencesSavesAnEventStepAndAUsersRights()
        Dim f As New frmOptions
        f.Show()
        Application.DoEvents()
        f.Tabcontrol1.SelectTab("pnlEvents")
        f.btnEventAddStep.PerformClick()
        Assert.True(f.pnlEvent.Visible)
        Assert.Equal("Step 1:", f.lblEvent.Text)
        f.cmbStep.Text = "Late Notice"
        f.NUDDays.Value = 10
        f.txtFine.Text = "25"
        f.btnEventOK.PerformClick()
        Assert.False(f.pnlEvent.Visible)
        Assert.Equal(1, f.dgSteps.Rows.Count)

        f.Tabcontrol1.SelectTab("pnlSecurity")
        Application.DoEvents()
        f.UserBindingSource.Position = f.UserBindingSource.Find("UserName", "Clerk")
        f.Access_PayablesCheckBox.Checked = True
        Assert.True(f.cmbPayable.Enabled)
        f.cmbPayable.SelectedIndex = 1
        f.Close()

        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        Dim rs = db.OpenRecordset("SELECT * FROM ViolationMaster WHERE TITLE = 'Delinquency'")
        Assert.Equal("Late Notice", rs.Fields("STEP0").Value)
        Assert.Equal(10, CInt(rs.Fields("Days0").Value))
        Assert.Equal(25D, CDec(rs.Fields("FINE0").Value))
        Assert.Equal("4100", rs.Fields("Account0").Value)
        rs.Close()
        rs = db.OpenRecordset("SELECT * FROM Users WHERE UserName = 'Clerk'")
        Assert.True(CBool(rs.Fields("Access_Payables").Value))
        Assert.True(CBool(rs.Fields("Edit_Payables").Value))
        rs.Close()
        db.Close()
    End Sub

    ' Preferences, Steps: Add new beside the step there is, its days typed and then set right
    ' with one key, its Fine box left empty, Save: the step is kept as the screen shows it (those
    ' days, no fine, the account its box shows), the window closes, and Tools > Change Selections
    ' then opens a new one on the General panel.
    <Fact>
    Public Sub StepWithNoFineIsSavedAndTheWindowCloses()
        Dim f = Shown(BRIDEVIK.My.MyProject.Forms.frmOptions)
        f.Tabcontrol1.SelectTab("pnlSteps")
        f.BindingNavigatorAddNewItem1.PerformClick()
        f.ActiveControl = f.RuleNameTextBox : f.RuleNameTextBox.Text = "Final Notice"
        f.ActiveControl = f.NumericUpDown2 : f.NumericUpDown2.Text = "10"
        f.ActiveControl = f.FineTextBox
        f.ActiveControl = f.NumericUpDown2 : f.NumericUpDown2.Text = "7"
        f.ActiveControl = f.FineTextBox
        Assert.Equal("4100 - Rent Income", f.UsrAcct3.ComboBox1.Text)
        f.BindingNavigatorSaveItem.PerformClick()
        Dim db = New DAO.DBEngine().OpenDatabase(DbFile)
        Assert.Equal(1, db.OpenRecordset("SELECT * FROM ViolationRules WHERE RuleName = 'Final Notice' AND Days = 7 AND Fine IS NULL AND Account = '4100'").RecordCount)
        f.Close()
        Assert.True(f.IsDisposed)
        WithMainShown(Sub() Main.ChangeSelectionsToolStripMenuItem.PerformClick())
        Dim g = BRIDEVIK.My.MyProject.Forms.frmOptions
        Assert.Same(g.pnlGeneral, g.Tabcontrol1.SelectedTab)
        Assert.Equal(1, db.OpenRecordset("SELECT * FROM ViolationRules WHERE RuleName = 'Late Notice' AND Fine = 20").RecordCount)
        db.Close()
    End Sub

    ' A user added in Preferences without the checkbook right logs in (Log In) and loses the
    ' Checkbooks menu the administrator had.
    <Fact>
    Public Sub UserWithoutARightDoesNotGetItsMenu()
        WithMainShown(
            Sub()
                Main.EnableMenus()
                Assert.True(Main.CheckbooksToolStripMenuItem.Enabled)
                Dim f As New frmOptions
                f.Show()
                Application.DoEvents()
                f.Tabcontrol1.SelectTab("pnlSecurity")
                f.BindingNavigatorAddNewItem.PerformClick()
                f.UserNameTextBox.Text = "Cashier"
                f.Close()
                Using login As New frmLogin
                    login.Show()
                    login.cmbUser.Text = "Cashier"
                    login.btnOK.PerformClick()
                End Using
                Assert.Equal("Logged in: Cashier, Custom", Main.lblLogin.Text)
                Main.EnableMenus()
                Assert.False(Main.CheckbooksToolStripMenuItem.Enabled)
            End Sub)
    End Sub
End Class
