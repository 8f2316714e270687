Imports System.Windows.Forms
Imports BRIDEVIK

''' <summary>
''' The checkbook, property, unit, tenant, vendor and work-order jobs through
''' BRIDEVIK's own forms and routines, on a database made from Model.sql with a checkbook whose
''' chart of accounts comes from the default template, one property, one unit and one tenant.
''' Needs a display (xvfb-run), as the forms build their controls.
''' </summary>
<Collection("BRIDEVIK globals")>
Public Class MasterDataJobsTests
    Inherits TestData
    Implements IDisposable

    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "mdtest-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Group As Guid
    Private ReadOnly Prop As Guid = Guid.NewGuid()
    Private ReadOnly Unit As Guid = Guid.NewGuid()
    Private ReadOnly Tenant As Guid = Guid.NewGuid()
    Private ReadOnly Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The money boxes show and read dollars, as under LANG=en_US.UTF-8.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim file = NewTestDatabase(Dir, #3/15/2026#)
        Db = New DAO.DBEngine().OpenDatabase(file)
        Group = NewDefaultCheckbook(Db)
        guPropertyID = Prop
        Db.Execute("UPDATE CheckBook SET Acct_Receivable = '1100', Acct_Rent_Income = '4100', Acct_Security_Deposit = '2200'")
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Prop.ToString & "', '" & Group.ToString & "', 'Elm Court')")
        Db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr, Potential_Rent, Status) VALUES ('" & Unit.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '101', 900, 1)")
        Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Surname, First_Name, Status, Rent_Charge) VALUES ('" & Tenant.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '101', 'Ann Lee', 'Lee', 'Ann', 0, 900)")
        CloseAllForms()
        Main._2008dataDataSet.EnforceConstraints = False
        Main._2008dataDataSet.Clear()
        Main.dbDefaultTableAdapter.Connection.ConnectionString = DataConnection
        Main.dbDefaultTableAdapter.Fill(Main._2008dataDataSet.dbDefault)
        Main.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Main.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Main.PropertyTableAdapter.Fill(Main._2008dataDataSet._Property)
        Main.UnitTableAdapter.Connection.ConnectionString = DataConnection
        ' The main window makes the shared engine (guDBE) when it is activated.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, {EventArgs.Empty})
        Main.TenantTableAdapter.Connection.ConnectionString = DataConnection
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
        Db.Close()
        Directory.Delete(Dir, True)
        Threading.Thread.CurrentThread.CurrentCulture = Culture
    End Sub

    ' Raises a control's event (OnClick, OnValidated, ...) as the user's action does.
    Private Shared Sub Raise(ByVal c As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Toolbar Checkbooks: the checkbook's settings, and a receipt on the Register, are edited on
    ' the form and Save writes them.
    <Fact>
    Public Sub CheckbookSettingsAreSaved()
        Db.Execute("INSERT INTO Receipts (ID, Group_Id, Check_Nbr, PostStatus) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '101', 1)")
        Dim ck = Shown(New frmCheckbook)
        ck.CheckBookBindingSource.Current("Description") = "Main account"
        ck.FKCheckBookReceiptsBindingSource.Current("Check_Nbr") = "102"
        ck.btnSave.PerformClick()
        Assert.Equal("Main account", Rows("SELECT Description FROM CheckBook").Fields(0).Value)
        Assert.Equal("102", Rows("SELECT Check_Nbr FROM Receipts").Fields(0).Value)
        ' The receipts drilled into are those of the period picked.
        ck.ToolStripComboBox1.SelectedIndex = 1
        ck.ToolStripComboBox1.SelectedIndex = 0
        Assert.Contains("PostDate >= #01/01/2026#", ck.ReceiptsBindingSource.Filter)
    End Sub

    ' Add new > Default chart of accounts > Create, then renamed and saved: the template gives
    ' the new checkbook its chart of accounts and default accounts, and Save keeps them.
    <Fact>
    Public Sub NewCheckbookGetsTheDefaultChart()
        ' The program's folder, where the Templates folder is.
        guBasePath = DataFile("")
        Dim ck = Shown(New frmCheckbook)
        ck.BindingNavigatorAddNewItem.PerformClick()
        ck.rbCA1.Checked = True
        ck.btnNewCheckbook.PerformClick()
        Dim id = Rows("SELECT ID FROM CheckBook WHERE ID <> '" & Group.ToString & "'").Fields(0).Value.ToString.Substring(7, 36)
        Assert.True(Rows("SELECT * FROM GLAccts WHERE Group_ID = '" & id & "'").RecordCount > 20)
        ck.CheckBook_NameTextBox.Select()
        ck.CheckBook_NameTextBox.Text = "Lake Book"
        ck.btnSave.PerformClick()
        Dim r = Rows("SELECT * FROM CheckBook WHERE ID = '" & id & "'")
        Assert.Equal("Lake Book|1010|4100|1100|2300|2200|4200", r.Fields("CheckBook_Name").Value & "|" & r.Fields("Acct_Cash").Value & "|" & r.Fields("Acct_Rent_Income").Value & "|" &
                     r.Fields("Acct_Receivable").Value & "|" & r.Fields("Acct_Prepaid").Value & "|" & r.Fields("Acct_Security_Deposit").Value & "|" & r.Fields("Acct_Late_Fees").Value)
        ' Add new > Copy from another checkbook: the chart of the checkbook picked is copied.
        ck.BindingNavigatorAddNewItem.PerformClick()
        Assert.True(ck.rbca2.Enabled)
        ck.rbca2.Checked = True
        ck.cmbDefCK.SelectedIndex = 0
        ck.btnNewCheckbook.PerformClick()
        Assert.Equal(3, Rows("SELECT * FROM CheckBook").RecordCount)
        Assert.Equal(3 * Rows("SELECT * FROM GLAccts WHERE Group_ID = '" & Group.ToString & "'").RecordCount, Rows("SELECT * FROM GLAccts").RecordCount)
        ' The window stands on the checkbook made: the name typed is its own, the others keep theirs.
        ck.CheckBook_NameTextBox.Select()
        ck.CheckBook_NameTextBox.Text = "Second Bank"
        ck.btnSave.PerformClick()
        Assert.Equal("New Checkbook", Rows("SELECT CheckBook_Name FROM CheckBook WHERE ID = '" & Group.ToString & "'").Fields(0).Value)
        Assert.Equal("Lake Book", Rows("SELECT CheckBook_Name FROM CheckBook WHERE ID = '" & id & "'").Fields(0).Value)
        Assert.Equal(1, Rows("SELECT * FROM CheckBook WHERE CheckBook_Name = 'Second Bank'").RecordCount)
    End Sub

    ' Toolbar Properties > Add new: a new property with the checkbook's accounts copied, saved
    ' under the name typed, which moves it in the name-ordered list; the window stays on it, so the
    ' address and ZIP typed next are its own and the others keep their names. The management ZIP
    ' of the property shown first is shown when its tab is (Mono's mask blanked it).
    <Fact>
    Public Sub PropertyIsAddedWithItsAccounts()
        gUser.Edit_Property = True
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Oak Row')")
        Db.Execute("UPDATE Property SET Mgmt_Zip = '85004-'")
        Dim pf = ShownProperties(Group)
        pf.TabControl1.SelectedTab = pf.Management
        Assert.Equal("85004-", pf.UsrZip2.Zip)
        pf.TabControl1.SelectedTab = pf.Building
        pf.BindingNavigatorAddNewItem.PerformClick()
        pf.Property_NameTextBox.Select()
        pf.Property_NameTextBox.Text = "Ash Lane"
        pf.Address_1TextBox.Select()
        pf.btnSave.PerformClick()
        pf.Address_1TextBox.Text = "1 Ash Lane"
        pf.UsrZip1.Select() : pf.UsrZip1.Zip = "80202"
        pf.Address_1TextBox.Select()
        pf.btnSave.PerformClick()
        Assert.Equal("Elm Court", Rows("SELECT Property_Name FROM Property WHERE ID = '" & Prop.ToString & "'").Fields(0).Value)
        Dim rs = Rows("SELECT ID, Address_1, Zip_Code FROM Property WHERE Property_Name = 'Ash Lane'")
        Assert.Equal(1, rs.RecordCount)
        Assert.Equal("1 Ash Lane|80202-", rs.Fields(1).Value & "|" & rs.Fields(2).Value)
        Dim id = rs.Fields(0).Value.ToString.Substring(7, 36)
        Assert.True(Rows("SELECT * FROM GLAccts WHERE Property_ID = '" & id & "'").RecordCount > 20)
        ' Management > Copy: the management settings of the property picked are copied.
        Db.Execute("UPDATE Property SET Mgmt_Name = 'Elm Management' WHERE Property_Name = 'Elm Court'")
        pf.PropertyTableAdapter.Fill(pf._2008dataDataSet._Property)
        pf.PropertyBindingSource.Position = pf.PropertyBindingSource.Find("ID", New Guid(id))
        pf.TabControl1.SelectedTab = pf.Management
        pf.btnCopy.PerformClick()
        Assert.True(pf.pnlCopy.Visible)
        pf.lstProps.SelectedIndex = 0
        ' The fee format, fixed amount and percent typed on the tab are saved with it, and Add new's
        ' default grace days.
        pf.cmbFormat.SelectedIndex = 1
        pf.Mgmt_FeesTextBox.Select()
        pf.Mgmt_FeesTextBox.Text = "150"
        pf.NumericUpDown2.Select()
        pf.NumericUpDown2.Value = 5
        pf.btnSave.PerformClick()
        Dim r = Rows("SELECT * FROM Property WHERE ID = '" & id & "'")
        Assert.Equal("Elm Management|1|150|5|3", r.Fields("Mgmt_Name").Value & "|" & r.Fields("mgmt_Format").Value & "|" & r.Fields("Mgmt_Fixed").Value & "|" & r.Fields("Mgmt_Percent").Value & "|" & r.Fields("DefaultGraceDays").Value)
    End Sub

    ' Properties > Building > Find Image: the picture found is saved with the property, also
    ' when the navigator goes to the next property (whose bar is empty) and back before Save, and
    ' so is one copied and pasted into another bar (Paste gives it no file), also when the keys
    ' Down and Up in the list go there and back before Save, and one found before the toolbar's
    ' Add new, whose property starts with empty bars; empty bars stay empty
    ' and offer only Find Image. The bar's Print puts its picture on the page.
    <Fact>
    Public Sub PropertyPictureIsSaved()
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Birch Row')")
        gUser.Edit_Property = True
        Dim pf = New frmProperties
        pf.GroupID = Group
        Shown(pf)
        Dim id = pf.PropertyBindingSource.Current("ID")
        Dim file = Path.Combine(Dir, "front.bmp")
        Dim pic = New Drawing.Bitmap(4, 4)
        Drawing.Graphics.FromImage(pic).Clear(Drawing.Color.Red)
        pic.Save(file, Drawing.Imaging.ImageFormat.Bmp)
        PickFile("Find Picture Files", file)
        pf.UsrPicBar1.PictureBox1.WaitOnLoad = True ' as the user waits for it to show
        pf.UsrPicBar1.btnOpen.PerformClick()
        pf.BindingNavigatorMoveNextItem4.PerformClick()
        Assert.Null(pf.UsrPicBar1.PictureBox1.Image)
        pf.BindingNavigatorMovePreviousItem4.PerformClick()
        pf.UsrPicBar1.CopyToolStripMenuItem.PerformClick()
        Raise(pf.UsrPicBar2.PictureBox1, "OnClick")
        pf.UsrPicBar2.PasteToolStripMenuItem.PerformClick()
        For Each k In {Keys.Down, Keys.Up} ' in the list, as Mono hands a key to it
            Dim m = Message.Create(pf.PropertyDataGridView.Handle, &H100, New IntPtr(k), IntPtr.Zero)
            pf.PropertyDataGridView.PreProcessControlMessage(m)
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pf.PropertyDataGridView, {m})
        Next
        PickFile("Find Picture Files", file)
        pf.UsrPicBar4.PictureBox1.WaitOnLoad = True
        pf.UsrPicBar4.btnOpen.PerformClick()
        pf.BindingNavigatorAddNewItem.PerformClick()
        Assert.Null(pf.UsrPicBar4.PictureBox1.Image)
        pf.Property_NameTextBox.Select()
        pf.Property_NameTextBox.Text = "Dogwood Lane"
        pf.btnSave.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Property WHERE Property_Name = 'Dogwood Lane' AND Picture1 IS NULL AND Picture2 IS NULL AND Picture4 IS NULL").RecordCount)
        pf.PropertyBindingSource.Position = pf.PropertyBindingSource.Find("ID", id)
        Assert.NotNull(pf.UsrPicBar4.PictureBox1.Image)
        Dim r = Rows("SELECT * FROM Property WHERE ID = '" & id.ToString & "'")
        Assert.False(IsDBNull(r.Fields("Picture1").Value))
        Assert.False(IsDBNull(r.Fields("Picture2").Value))
        Assert.False(IsDBNull(r.Fields("Picture4").Value))
        Assert.True(IsDBNull(r.Fields("Picture3").Value))
        Assert.False(pf.UsrPicBar3.btnPrint.Enabled Or pf.UsrPicBar3.btnEnlarge.Enabled Or pf.UsrPicBar3.btnRun.Enabled Or pf.UsrPicBar3.btnDelete.Enabled)
        Dim doc = CType(GetType(usrPicBar).GetProperty("docToPrint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pf.UsrPicBar1), Drawing.Printing.PrintDocument)
        ' The page is a bitmap, raised through the document's PrintPage: Print needs a printer installed.
        Dim page = New Drawing.Bitmap(850, 1100)
        GetType(Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(doc, {New Drawing.Printing.PrintPageEventArgs(Drawing.Graphics.FromImage(page), New Drawing.Rectangle(100, 100, 650, 900), New Drawing.Rectangle(0, 0, 850, 1100), doc.DefaultPageSettings)})
        Assert.Equal(Drawing.Color.Red.ToArgb, page.GetPixel(page.Width \ 2, page.Height \ 2).ToArgb)
    End Sub

    ' Properties > Building > Find Image (a GIF), Save Image to a .jpg file: a JPEG (it was the
    ' GIF). Another picture found, Save Image cancelled: the file keeps the first picture. Delete,
    ' Find Image cancelled: the bar stays empty. (Each dialog kept its last name, which the cancel took.)
    <Fact>
    Public Sub CancelledPictureDialogsChangeNothing()
        Dim bar = ShownProperties(Group).UsrPicBar1
        bar.PictureBox1.WaitOnLoad = True
        ' Kept in the temporary folder itself: the dialogs start where the last one ended, and
        ' Mono's, started in a folder since deleted, fails (when there is no Desktop folder).
        Dim files = {"red.gif", "blue.bmp", "saved.jpg"}.Select(Function(f) Path.Combine(Path.GetTempPath(), Path.GetFileName(Dir) & f)).ToArray, saved = files(2)
        For i = 0 To 1
            Dim pic = New Drawing.Bitmap(4, 4)
            Drawing.Graphics.FromImage(pic).Clear(If(i = 0, Drawing.Color.Red, Drawing.Color.Blue))
            pic.Save(files(i), If(i = 0, Drawing.Imaging.ImageFormat.Gif, Drawing.Imaging.ImageFormat.Bmp))
        Next
        PickFile("Find Picture Files", files(0))
        bar.btnOpen.PerformClick()
        PickFile("Save Image", saved, "Save")
        bar.SaveImageToolStripMenuItem.PerformClick()
        Dim first = IO.File.ReadAllBytes(saved)
        Assert.Equal(Drawing.Imaging.ImageFormat.Jpeg, Drawing.Image.FromStream(New MemoryStream(first)).RawFormat)
        PickFile("Find Picture Files", files(1))
        bar.btnOpen.PerformClick()
        PickFile("Save Image", "", "Cancel")
        bar.SaveImageToolStripMenuItem.PerformClick()
        Assert.Equal(first, IO.File.ReadAllBytes(saved))
        bar.btnDelete.PerformClick()
        PickFile("Find Picture Files", "", "Cancel")
        bar.btnOpen.PerformClick()
        Assert.Null(bar.PictureBox1.Image)
        Array.ForEach(files, AddressOf IO.File.Delete)
    End Sub

    ' Properties > Attachments > Add new, twice: a file picked and described each time is
    ' kept under the property (the second, never made current under Mono, was not stored).
    <Fact>
    Public Sub PropertyAttachmentsAreKept()
        Dim pf = New frmProperties
        pf.GroupID = Group
        Shown(pf)
        pf.TabControl1.SelectedTab = pf.Attachments
        AddAttachments(Dir, "Find Attachements", pf.ToolStripButton15, "deed.txt", "survey.txt")
        pf.btnSave.PerformClick()
        Assert.Equal(2, Rows("SELECT * FROM Attachments WHERE Property_ID = '" & Prop.ToString & "'").RecordCount)
    End Sub

    ' Toolbar Units: a unit added to the toolbar's property, after Birch Row in name order,
    ' and saved (the fills' first property took its place); the box shows the toolbar's property,
    ' also when it is the first (under Mono it was left blank); the new unit is Vacant.
    <Fact>
    Public Sub UnitIsAdded()
        Dim birch = Guid.NewGuid
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & birch.ToString & "', '" & Group.ToString & "', 'Birch Row')")
        Assert.Equal("Birch Row", Shown(New frmUnits With {.DefaultProperty = birch}).cmbProperty.Text)
        Dim uf = Shown(New frmUnits With {.DefaultProperty = Prop})
        Assert.Equal("Elm Court", uf.cmbProperty.Text)
        uf.btnAdd.PerformClick()
        uf.UnitBindingSource.Current("Unit_Nbr") = "102"
        uf.btnSave.PerformClick()
        Assert.Equal(Prop.ToString.ToUpper, Rows("SELECT Property_ID FROM Unit WHERE Unit_Nbr = '102'").Fields(0).Value.ToString.Substring(7, 36))
        Assert.Equal(3, Rows("SELECT Status FROM Unit WHERE Unit_Nbr = '102'").Fields(0).Value)
    End Sub

    ' Toolbar Tenants > New: a tenant named in the boxes and saved in unit 102
    ' takes his property's address, city, state, grace days and late fee, the posting date as move-in and
    ' the first of next month as next due (Mono's EndEdit left them in the boxes) and then his own
    ' state, ZIP, employer's state, SSN, late fee and grace days and his policy's state (boxes that were not bound),
    ' beside Ann Lee of unit 101 and each unit's lease, with his alternate contact and employment
    ' as two rows, takes his unit's lease (Lease tab > Lease > OK) and shows in the tree; after a
    ' Move... cancelled Ann picked there is shown, and he, picked again, goes to unit 101 through
    ' Move... (his screen's unit and its lease list stayed on 101, so he took 101's lease and his
    ' closes row went to 101; the list kept the new row's position past the saved one; the table view kept the cancelled move's one row;
    ' the row, stale once his ledger was recalculated, failed the move).
    <Fact>
    Public Sub TenantIsAddedToAUnit()
        Dim other = Guid.NewGuid
        Dim lease = Guid.NewGuid
        Db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr, Status) VALUES ('" & other.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '102', 0)")
        Db.Execute("INSERT INTO Leases (ID, Group_ID, Unit_ID, Property_ID, Lease_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Unit.ToString & "', '" & Prop.ToString & "', '101')")
        Db.Execute("INSERT INTO Leases (ID, Group_ID, Unit_ID, Property_ID, Lease_Name) VALUES ('" & lease.ToString & "', '" & Group.ToString & "', '" & other.ToString & "', '" & Prop.ToString & "', '102')")
        Db.Execute("UPDATE Property SET Address_1 = '12 Elm Lane', City = 'Elmton', State = 'OR', DefaultGraceDays = 3, DefaultLateFee = 25")
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Dim ut = tf.UsrTenant11
        tf.BindingNavigatorAddNewItem.PerformClick()
        tf.cmNewTenUnit.Text = "102"
        tf.btnNewTen.PerformClick()
        ut.FirstName.Focus() : ut.FirstName.Text = "Bo"
        ut.LastName.Focus() : ut.LastName.Text = "Park"
        ut.Title.Focus()
        tf.btnSave.PerformClick()
        Assert.Equal(other.ToString.ToUpper, Rows("SELECT Unit_ID FROM Tenant WHERE Surname = 'Park'").Fields(0).Value.ToString.Substring(7, 36))
        Assert.Equal(other.ToString.ToUpper, Rows("SELECT Unit_ID FROM Closes").Fields(0).Value.ToString.Substring(7, 36))
        Assert.Equal(2, Rows("SELECT * FROM TenantAlternates WHERE Alternate <> Employment").RecordCount)
        Dim park = Rows("SELECT Address, City, State, GraceDays, Late_Fee_Charge, MoveInDate, Date_Next_Due FROM Tenant WHERE Surname = 'Park'")
        Assert.Equal({"12 Elm Lane", "Elmton", "OR", "3", "25", "3/15/2026 12:00:00 AM", "4/1/2026 12:00:00 AM"}, (From f As DAO.Field In park.Fields Select v = f.Value.ToString).ToArray)
        ' His own SSN, state, ZIP, employer's state, late fee and grace days, each box left for the next, are saved.
        ut.UsrState1.Focus() : ut.UsrState1.State = "FL"
        ut.UsrZip2.Focus() : ut.UsrZip2.Zip = "32801"
        ut.UsrState3.Focus() : ut.UsrState3.State = "TX"
        ut.MskSSN.Focus() : ut.MskSSN.Text = "123456789"
        ut.TabControl1.SelectedTab = ut.TabControl1.TabPages("Financial")
        ut.Late_FeeTextBox.Focus() : ut.Late_FeeTextBox.Text = "30"
        ut.TabControl1.SelectedTab = ut.TabControl1.TabPages("Lease")
        ut.NumericUpDown3.Focus() : ut.NumericUpDown3.Value = 7
        ut.cmbRentType.Focus()
        tf.btnSave.PerformClick()
        park = Rows("SELECT GraceDays, Late_Fee_Charge, Soc_Sec_Nbr, State, Zip_Code FROM Tenant WHERE Surname = 'Park'")
        Assert.Equal({"7", "30", "123-45-6789", "FL", "32801-"}, (From f As DAO.Field In park.Fields Select v = f.Value.ToString).ToArray)
        Assert.Equal("TX", Rows("SELECT State FROM TenantAlternates WHERE Employment").Fields(0).Value)
        ' His renter's policy's state.
        ut.TabControl1.SelectedTab = ut.TabControl1.TabPages("Insurance")
        ut.btnInsAdd.PerformClick()
        ut.UsrState6.Focus() : ut.UsrState6.State = "NV"
        ut.Insurance_CoTextBox.Focus()
        ut.btnInsSave.PerformClick()
        Assert.Equal("NV", Rows("SELECT State FROM Insurance").Fields(0).Value)
        ut.TabControl1.SelectedTab = ut.TabControl1.TabPages("Lease")
        ut.ComboBox1.SelectedIndex = 1
        ut.btnLeaseOK.PerformClick()
        Assert.Equal(lease.ToString.ToUpper, Rows("SELECT Lease_ID FROM Tenant WHERE Surname = 'Park'").Fields(0).Value.ToString.Substring(7, 36))
        Dim unit101 = tf.TreeView1.Nodes(0).Nodes(0)
        Dim unit102 = tf.TreeView1.Nodes(0).Nodes(1)
        Assert.Equal("102 - Park, Bo", unit102.Text)
        ut.Button3.PerformClick()
        tf.btnMoveCancel.PerformClick()
        tf.TreeView1.SelectedNode = unit101
        Assert.Equal("Ann Lee", ut.displayname.Text)
        tf.TreeView1.SelectedNode = unit102
        ModalAnswer.Answer(Function(f) f.GetType.Name = "MessageBoxForm", Sub(f) f.Close())
        ut.Button3.PerformClick()
        tf.RadioButton1.Checked = True
        tf.srcUnitBindingSource.Position = tf.srcUnitBindingSource.Find("ID", Unit)
        tf.btnMoveOK.PerformClick()
        StopAnswers()
        Assert.Equal("101", Rows("SELECT Unit_Nbr FROM Tenant WHERE Surname = 'Park'").Fields(0).Value)
    End Sub

    ' Deleting a tenant removes it and its ledger.
    <Fact>
    Public Sub TenantDeleteRemovesItsLedger()
        Db.Execute("INSERT INTO TCharge (ID, Group_ID, Property_ID, Unit_ID, Tenant_ID, Charge, Chg_Date) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & Tenant.ToString & "', 900, #3/1/2026#)")
        Assert.True(DeleteTenant(Tenant))
        Assert.Equal(0, Rows("SELECT * FROM Tenant").RecordCount)
        Assert.Equal(0, Rows("SELECT * FROM TCharge").RecordCount)
    End Sub

    ' Deleting a unit's tenants and attachments from a database that can't be opened (moved away)
    ' fails to the caller instead of passing for done.
    <Fact>
    Public Sub UnitDataDeleteThatFailsReachesTheCaller()
        gBRIDEVIKDatabase = Path.Combine(Dir, "Moved.mdb")
        Assert.ThrowsAny(Of Exception)(Sub() DeleteUnitStuff(Unit))
    End Sub

    ' Tools > View Screens > Name Lookup: a search by surname finds the tenant.
    <Fact>
    Public Sub NameLookupFindsTheTenant()
        Dim nl = Shown(New frmNameLookup)
        nl.TextBox1.Text = "Lee"
        nl.CheckBox3.Checked = True
        nl.BtnSearch.PerformClick()
        Assert.Equal(1, nl.TenantBindingSource.Count)
        Assert.Equal("Ann Lee", nl.TenantBindingSource.Current("DisplayName"))
    End Sub

    ' Toolbar Vendors > Add new with a second checkbook the current one: a vendor saved with a
    ' year-to-date row for each checkbook; the account number typed then goes into the current one's.
    <Fact>
    Public Sub VendorIsAdded()
        gUser.Edit_Vendor = True
        Dim second = Guid.NewGuid
        Db.Execute("INSERT INTO CheckBook (ID, Checkbook_Name, Fiscal_Begin, Fiscal_End) SELECT '" & second.ToString & "', 'Second', Fiscal_Begin, Fiscal_End FROM CheckBook")
        Main.CheckBookTableAdapter.Fill(Main._2008dataDataSet.CheckBook)
        Main.CheckBookBindingSource.Position = Main.CheckBookBindingSource.Find("ID", second)
        Dim vf = Shown(New frmVendor)
        vf.BindingNavigatorAddNewItem.PerformClick()
        vf.VendorBindingSource.Current("Vendor_Name") = "Acme Plumbing"
        vf.VendorBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Vendor WHERE Vendor_Name = 'Acme Plumbing'").RecordCount)
        Assert.Equal(1, Rows("SELECT * FROM VendorYTD WHERE Group_ID = '" & Group.ToString & "'").RecordCount)
        Assert.NotEqual("System.Data.DataRowView", vf.Vendor_AccountTextBox.Text)
        ' The row behind the Vendor Account box: the form's bindings don't engage in the test host.
        vf.VendorYTDBindingSource.Current("Vendor_Account") = "A-100"
        vf.VendorBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("A-100", Rows("SELECT Vendor_Account FROM VendorYTD WHERE Group_ID = '" & second.ToString & "'").Fields(0).Value.ToString)
        ' Delete: a second vendor deleted leaves the first showing its row; the last one deleted leaves none.
        vf.BindingNavigatorAddNewItem.PerformClick()
        vf.VendorBindingSource.Current("Vendor_Name") = "Zed Supply"
        vf.VendorBindingNavigatorSaveItem.PerformClick()
        ' Renamed Able Supply, it moves first in the name-ordered list once its box is left; the
        ' window stays on it, so the address typed next is its own. The two boxes are bound as
        ' when the main window takes the form in, which a form shown on its own is not.
        For Each box In {vf.Vendor_NameTextBox, vf.AddressTextBox}
            box.BindingContext = New BindingContext
        Next
        vf.Vendor_NameTextBox.Select()
        vf.Vendor_NameTextBox.Text = "Able Supply"
        vf.AddressTextBox.Select()
        vf.AddressTextBox.Text = "1 Able Road"
        vf.VendorBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("1 Able Road", Rows("SELECT Address FROM Vendor WHERE Vendor_Name = 'Able Supply'").Fields(0).Value)
        vf.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("A-100", vf.VendorYTDBindingSource.Current("Vendor_Account"))
        vf.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(0, Rows("SELECT * FROM Vendor").RecordCount + Rows("SELECT * FROM VendorYTD").RecordCount)
    End Sub

    ' Vendors closed on an edit that can't be saved, the vendor changed elsewhere since it was
    ' shown: closing says so (the failure was dropped and the edit lost unseen).
    <Fact>
    Public Sub VendorSaveFailingOnCloseIsShown()
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & Guid.NewGuid.ToString & "', 'Acme', -1)")
        Dim vf = Shown(New frmVendor)
        Db.Execute("UPDATE Vendor SET City = 'Dayton'")
        vf.VendorBindingSource.Current("Address") = "1 Main St"
        Dim told = ModalAnswer.Answer(Function(f) IsMessage(f, "Save Vendor"), Sub(f) f.Close())
        vf.Close()
        Assert.False(told.Enabled)
    End Sub

    ' Vendors > Insurance > New, twice: two policies saved under the vendor; the property's
    ' policy stays out of the vendor's list. The policy picked again is deleted alone, and the
    ' vendor's Save keeps the other.
    <Fact>
    Public Sub VendorInsurancePolicyIsSaved()
        Db.Execute("INSERT INTO Insurance (ID, Group_ID, Property_ID, Company) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', 'Elm Mutual')")
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & Guid.NewGuid.ToString & "', 'Temp Supply', -1)")
        Dim vf = Shown(New frmVendor)
        vf.BindingNavigatorAddNewItem.PerformClick()
        vf.VendorBindingSource.Current("Vendor_Name") = "Acme Plumbing"
        vf.SaveVendor()
        Assert.Equal(0, vf.InsuranceBindingSource.Count)
        For Each company In {"Acme Assurance", "Beta Mutual"}
            vf.btnInsAdd.PerformClick()
            vf.InsuranceBindingSource.Current("Company") = company
            vf.btnInsSave.PerformClick()
        Next
        Dim r = Rows("SELECT * FROM Insurance WHERE Company = 'Acme Assurance'")
        Assert.Equal(vf.VendorBindingSource.Current("ID"), ToGuid(r.Fields("Vendor_ID").Value))
        ' The policy picked in the grid is the one its boxes show.
        vf.InsuranceDataGridView.CurrentCell = vf.InsuranceDataGridView.Rows(0).Cells("Company")
        Assert.Equal("Acme Assurance", vf.Insurance_CoTextBox.Text)
        ' The other vendor and back, as the list is clicked: the policy shown can be deleted.
        Dim acme = vf.VendorBindingSource.Position
        vf.VendorBindingSource.Position = 1 - acme
        vf.VendorBindingSource.Position = acme
        vf.btnInsDel.PerformClick()
        Assert.Equal(1, vf.InsuranceBindingSource.Count)
        vf.VendorBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Insurance WHERE Vendor_ID IS NOT NULL").RecordCount)
    End Sub

    ' Vendors on an empty vendor list: two vendors added and saved show no policy in the Insurance
    ' boxes, not the tenant's (the policies of no vendor).
    <Fact>
    Public Sub NewVendorsShowNoTenantPolicy()
        Db.Execute("INSERT INTO Insurance (ID, Group_ID, Tenant_ID, Company, Policy_Number, [Annual Cost]) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Tenant.ToString & "', 'Renters Mutual', 'P-77', 240)")
        Dim vf = Shown(New frmVendor)
        For Each name In {"Acme Plumbing", "Beta Supply"}
            vf.BindingNavigatorAddNewItem.PerformClick()
            vf.VendorBindingSource.Current("Vendor_Name") = name
            vf.VendorBindingNavigatorSaveItem.PerformClick()
            Assert.Equal(0, vf.InsuranceBindingSource.Count)
            Assert.Equal("", vf.Insurance_CoTextBox.Text)
        Next
    End Sub

    ' Vendors > Insurance, from a vendor with a policy to one with none: its boxes are
    ' emptied and locked and New is offered; back on the first vendor its policy shows again.
    <Fact>
    Public Sub VendorWithoutPolicyOffersNew()
        gUser.Edit_Vendor = True
        Dim acme = Guid.NewGuid
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & acme.ToString & "', 'Acme', -1)")
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & Guid.NewGuid.ToString & "', 'Best Roofing', -1)")
        Db.Execute("INSERT INTO Insurance (ID, Group_ID, Vendor_ID, Company, Policy_Number) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & acme.ToString & "', 'Acme Assurance', 'V-1')")
        Dim vf = Shown(New frmVendor)
        Assert.Equal("Acme Assurance", vf.Insurance_CoTextBox.Text)
        vf.VendorBindingSource.Position = 1
        Assert.Equal("", vf.Insurance_CoTextBox.Text)
        Assert.False(vf.Insurance_CoTextBox.Enabled)
        Assert.True(vf.btnInsAdd.Enabled)
        vf.VendorBindingSource.Position = 0
        Assert.Equal("Acme Assurance", vf.Insurance_CoTextBox.Text)
        Assert.True(vf.Insurance_CoTextBox.Enabled)
    End Sub

    ' Vendors on a vendor with no year-to-date row in this checkbook (made before the checkbook
    ' was): the attachments shown are its own, not every vendor's.
    <Fact>
    Public Sub VendorWithoutYearToDateRowShowsItsOwnAttachments()
        Dim best = Guid.NewGuid
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & Guid.NewGuid.ToString & "', 'Acme', -1)")
        Db.Execute("INSERT INTO Vendor (ID, Vendor_Name, Status) VALUES ('" & best.ToString & "', 'Best Roofing', -1)")
        Db.Execute("INSERT INTO Attachments (ID, Vendor_ID, Description, File) VALUES ('" & Guid.NewGuid.ToString & "', '" & best.ToString & "', 'W-9', 'w9.pdf')")
        AddVendorYTD(Group, best, "")
        Dim vf = Shown(New frmVendor)
        Assert.Equal(0, vf.AttachmentsBindingSource.Count)
        vf.VendorBindingSource.Position = 1
        Assert.Equal(1, vf.AttachmentsBindingSource.Count)
        vf.VendorBindingSource.Position = 0
        Assert.Equal(0, vf.AttachmentsBindingSource.Count)
    End Sub

    ' Tools > Work Orders > New beside an order made before: a new work order for a unit picked
    ' in the tree, numbered from the checkbook, its cost saved; Bill is then offered for the unit's
    ' tenant.
    <Fact>
    Public Sub WorkOrderIsCreated()
        Db.Execute("INSERT INTO WorkOrder (ID, Group_Id, Property_ID, Unit_id, WO_NBR, Title, Status) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', 7, 'Broken window', 2)")
        Main.PropertyBindingSource.Position = 0
        Dim wf = Shown(New frmWorkOrders)
        wf.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal("1", wf.WO_NbrTextBox.Text)
        wf.TreeView1.SelectedNode = wf.TreeView1.Nodes(0).Nodes(0)
        wf.TitleTextBox.Text = "Leaking tap"
        wf.ValidateChildren()
        wf.TabControl1.SelectedTab = wf.TabPage2
        Application.DoEvents()
        wf.Act_CostTextBox.Select()
        wf.Act_CostTextBox.Text = "75"
        wf.WorkOrderBindingNavigatorSaveItem.PerformClick()
        Dim r = Rows("SELECT * FROM WorkOrder WHERE Title = 'Leaking tap' AND WO_Nbr = 1")
        Assert.Equal(1, r.RecordCount)
        Assert.Equal(75D, CDec(r.Fields("Act_Cost").Value))
        Assert.Equal(Unit, ToGuid(r.Fields("Unit_ID").Value))
        Assert.Equal(2, CInt(Rows("SELECT Next_WO_Nbr FROM CheckBook").Fields(0).Value))
        Assert.True(wf.btnBill.Enabled)
    End Sub

    ' Tools > Mass Maintenance: one field set on every tenant of the checkbook, then on the
    ' vendors the Vendors screen lists: this checkbook's and those available globally.
    <Fact>
    Public Sub MassMaintenanceSetsAField()
        Db.Execute("INSERT INTO Vendor (ID, Group_ID, Vendor_Name, Status) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Acme Plumbing', 0)")
        Db.Execute("INSERT INTO Vendor (ID, Group_ID, Vendor_Name, Status) VALUES ('" & Guid.NewGuid.ToString & "', '" & Guid.Empty.ToString & "', 'City Water Co.', -1)")
        Dim mm = Shown(New frmMassMaintenance)
        mm.cmbField.Text = "City"
        mm.txtNewValue.Text = "Dayton"
        Assert.Equal(1, mm.ApplyChange())
        Assert.Equal("Dayton", Rows("SELECT City FROM Tenant").Fields(0).Value)
        mm.cmbTable.Text = "Vendors"
        mm.cmbField.Text = "City"
        Assert.Equal(2, mm.ApplyChange())
        Assert.Equal(2, Rows("SELECT * FROM Vendor WHERE City = 'Dayton'").RecordCount)
    End Sub

    ' Toolbar Move In: the wizard starts a tenant in the first unit; Finish saves it, with
    ' the state, ZIP and SSN typed.
    <Fact>
    Public Sub MoveInSavesTheTenant()
        Dim mi = Shown(New frmMoveIn)
        mi.TenantBindingSource.Current("Surname") = "Cho"
        mi.LastName.Text = "Cho"
        mi.FirstName.Text = "Kim"
        Assert.Equal("Cho, Kim", mi.displayname.Text.Trim)
        mi.UsrState1.Focus() : mi.UsrState1.State = "CO"
        mi.UsrZip1.Focus() : mi.UsrZip1.Zip = "80203"
        mi.MskSSN.Focus() : mi.MskSSN.Text = "123456789"
        mi.CityTextBox.Focus()
        mi.WizardTemplate1.GotoPage(mi.WizardTemplate1.Pages.Count - 1)
        CType(mi.WizardTemplate1.GetType.GetField("btnFinish", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(mi.WizardTemplate1), Button).PerformClick()
        Dim t = Rows("SELECT * FROM Tenant WHERE Surname = 'Cho'")
        Assert.Equal(Unit.ToString.ToUpper, t.Fields("Unit_ID").Value.ToString.Substring(7, 36))
        Assert.Equal("Cho, Kim", t.Fields("DisplayName").Value.ToString.Trim)
        Assert.Equal(#3/15/2026#, CDate(t.Fields("MoveInDate").Value))
        Assert.Equal(mi.cmbStatus.SelectedIndex, CInt(t.Fields("Status").Value))
        Assert.Equal("CO|80203-|123456789", t.Fields("State").Value & "|" & t.Fields("Zip_Code").Value & "|" & t.Fields("Soc_Sec_Nbr").Value)
    End Sub
    ' Tenants > Move: the tenant and its ledger go to another unit.
    <Fact>
    Public Sub TenantIsTransferredToAnotherUnit()
        Dim other = Guid.NewGuid
        Db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr, Status) VALUES ('" & other.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '102', 0)")
        AddCharge(ChargeType.Base, "3/1/2026", 900, 0)
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        tf.UsrTenant11.TenantBindingSource.Position = tf.UsrTenant11.TenantBindingSource.Find("ID", Tenant)
        ' The move panel, as the tenant control's MoveTenant event opens it.
        tf.pnlMove.Visible = True
        tf.RadioButton1.Checked = True
        tf.srcUnitBindingSource.Position = tf.srcUnitBindingSource.Find("ID", other)
        tf.btnMoveOK.PerformClick()
        Assert.Equal(other.ToString.ToUpper, Rows("SELECT Unit_ID FROM Tenant").Fields(0).Value.ToString.Substring(7, 36))
        Assert.Equal("102", Rows("SELECT Unit_Nbr FROM TCharge").Fields(0).Value)
    End Sub

    ' Work Orders > Create Charge: the cost is billed to the tenant of the order's unit.
    <Fact>
    Public Sub WorkOrderCostIsBilledToTheUnitsTenant()
        Db.Execute("INSERT INTO WorkOrder (ID, Group_Id, Property_ID, Unit_id, WO_NBR, Title, Status, Act_Cost) VALUES ('" & Guid.NewGuid.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', 7, 'Broken window', 2, 75)")
        Dim wf = Shown(New frmWorkOrders)
        Assert.Equal("Ann Lee", wf.Business_NameTextBox.Text)
        wf.Act_CostTextBox.Text = "75"
        Raise(wf.Act_CostTextBox, "OnValidated")
        ' The button sits on a tab page not shown, so its Click is raised as a click does.
        Raise(wf.btnBill, "OnClick")
        Dim charge = GetType(frmCharges).GetField("tCharge", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(BRIDEVIK.My.MyProject.Forms.frmCharges)
        Assert.Equal(Tenant.ToString, charge.TenantID.ToString)
        Assert.Equal(75D, charge.Amount)
        Assert.Equal("WO:7-Broken window", charge.Description)
    End Sub

    ' Tenant violations > Create Charge: the fine is billed to the tenant shown.
    <Fact>
    Public Sub ViolationFineIsChargedToTheTenant()
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Dim ut = tf.UsrTenant11
        ut.TenantBindingSource.Position = ut.TenantBindingSource.Find("ID", Tenant)
        ut.FineTextBox.Text = "25"
        ut.StepTextBox.Text = "Noise, first notice"
        ut.ToolStripButton23.PerformClick()
        Dim charge = GetType(frmCharges).GetField("tCharge", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(BRIDEVIK.My.MyProject.Forms.frmCharges)
        Assert.Equal(Tenant.ToString, charge.TenantID.ToString)
        Assert.Equal(25D, charge.Amount)
        Assert.Equal("Noise, first notice", charge.Description)
    End Sub

    ' Properties of a condo checkbook: the owner panel offers a new or an existing board member
    ' (the new-member choice read "Existing Board Member:" and the other "Existing owner").
    <Fact>
    Public Sub CondoPropertiesOfferBoardMembers()
        Db.Execute("UPDATE CheckBook SET Business = 1")
        Dim pf = ShownProperties(Group)
        Assert.Equal("New Board Member:|Existing Board Member:", pf.RadioButton1.Text & "|" & pf.RadioButton2.Text)
    End Sub

    ' Properties > Insurance: a policy added and saved under the property.
    <Fact>
    Public Sub PropertyInsurancePolicyIsSaved()
        Dim pf = ShownProperties(Group)
        pf.btnInsAdd.PerformClick()
        pf.InsuranceBindingSource.Current("Company") = "Elm Mutual"
        pf.btnInsSave.PerformClick()
        Assert.Equal(Prop.ToString.ToUpper, Rows("SELECT Property_ID FROM Insurance WHERE Company = 'Elm Mutual'").Fields(0).Value.ToString.Substring(7, 36))
    End Sub

    ' Tenants > Insurance > Add, company and policy number typed, Save, twice: both policies
    ' are kept under the tenant, each with its own (the boxes were bound to nothing, and the second
    ' Add moved the lists past their rows); Delete removes the one shown. The insured value left as
    ' it shows, "$0.00", and the annual cost typed as currency let the focus go on (Mono's bindings
    ' read neither back, and the focus stayed in the box).
    <Fact>
    Public Sub TenantInsurancePoliciesAreSavedAndDeleted()
        Db.Execute("UPDATE Tenant SET OccType = 0, Payment_Type = 2")
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Dim ut = tf.UsrTenant11
        ut.TabControl1.SelectedTab = ut.Insurance
        For Each co In {"Acme Mutual", "Bay Assurance"}
            ut.btnInsAdd.PerformClick()
            ut.Insurance_CoTextBox.Focus() : ut.Insurance_CoTextBox.Text = co
            ut.Policy_NbrTextBox.Focus() : ut.Policy_NbrTextBox.Text = "P-" & co.Length
            ut.Insured_ValueTextBox.Focus()
            ut.Annual_CostTextBox1.Focus() : ut.Annual_CostTextBox1.Text = "$240.00"
            ut.AgentTextBox.Focus()
            Assert.True(ut.AgentTextBox.Focused)
            ut.btnInsSave.PerformClick()
        Next
        Dim r = Rows("SELECT Company, Policy_Number, [Value], [Annual Cost] FROM Insurance WHERE Tenant_ID = '" & Tenant.ToString & "' ORDER BY Company")
        Assert.Equal(2, r.RecordCount)
        Assert.Equal("Acme Mutual", r.Fields("Company").Value)
        Assert.Equal("P-11", r.Fields("Policy_Number").Value)
        Assert.True(IsDBNull(r.Fields("Value").Value))
        Assert.Equal(240D, CDec(r.Fields("Annual Cost").Value))
        Dim shownCo = ut.Insurance_CoTextBox.Text
        ut.btnInsDel.PerformClick()
        r = Rows("SELECT Company FROM Insurance")
        Assert.Equal(1, r.RecordCount)
        Assert.NotEqual(shownCo, r.Fields(0).Value)
    End Sub

    ' Checkbooks > User Fields: a tenant user field defined for the checkbook is given to
    ' every tenant of it; so is a C.A.M. field added after a management account.
    <Fact>
    Public Sub TenantUserFieldAndCamFieldReachEveryTenant()
        Dim ck = Shown(New frmCheckbook)
        ck.ToolStripComboBox3.SelectedIndex = 0
        ck.BindingNavigatorAddNewItem1.PerformClick()
        Assert.Equal("Tenant User Field 1", ck.UserFieldsBindingSource.Current("User_Title"))
        Raise(ck.Button17, "OnClick")
        Dim rs = Rows("SELECT * FROM UserFields WHERE Tenant AND Tenant_ID = '" & Tenant.ToString & "'")
        Assert.Equal(1, rs.RecordCount)
        Assert.Equal("Tenant User Field 1", rs.Fields("User_Title").Value)
        ck.TabControl1.SelectedTab = ck.OtherAccounts
        ck.ComboBox3.Text = "Management Accounts"
        ck.ToolStripButton7.PerformClick()
        ck.UsrAcct1.Account = "4300"
        ck.btnOkOther.PerformClick()
        ck.TabControl1.SelectedTab = ck.CAM
        ck.BindingNavigatorAddNewItem2.PerformClick()
        ck.TextBox8.Text = "CAM Fee"
        ck.TextBox9.Text = "Common area"
        ck.UsrAcct2.Account = "4400"
        ck.ValidateChildren()
        ck.Button21.PerformClick()
        rs = Rows("SELECT * FROM OtherAccts WHERE CAM AND Tenant_ID = '" & Tenant.ToString & "'")
        Assert.Equal("CAM Fee 4400 1", rs.Fields("CAM_TITLE").Value & " " & rs.Fields("Account").Value & " " & rs.Fields("MasterID").Value)
    End Sub

    ' Checkbooks > Cash accounts: an account added becomes a default cash account; the
    ' checkbook keeps its one row of check settings (MICR).
    <Fact>
    Public Sub CashAccountIsAdded()
        Dim ck = Shown(New frmCheckbook)
        ck.btnAddCash.PerformClick()
        ck.UACash.Account = "1020"
        ck.btnSaveCash.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM MICR").RecordCount)
        ' Accounting > Account and Printing > Check: the account holder and the next check number
        ' typed are saved with the check settings.
        ck.Acct_NameTextBox.Text = "Oak Books LLC"
        ck.Acct_Addr1TextBox.Text = "1 Elm St"
        ck.ValidateChildren()
        ck.TabControl1.SelectedTab = ck.Printing
        Application.DoEvents()
        ck.NumericUpDown3.Value = 1001
        ck.ValidateChildren()
        ck.btnSave.PerformClick()
        Dim m = Rows("SELECT * FROM MICR")
        Assert.Equal("Oak Books LLC|1 Elm St|1001", m.Fields("Acct_Name").Value & "|" & m.Fields("Acct_Addr1").Value & "|" & m.Fields("NextCheckNbr").Value)
        Assert.True(CBool(Rows("SELECT DefaultCash FROM GLAccts WHERE Account = '1020' AND Property_ID = '" & Guid.Empty.ToString & "'").Fields(0).Value))
        ' The check stock listed first is the layout style 0 prints.
        ck.cmbCheckStyle.SelectedIndex = 0
        Assert.Equal(0, ck.GetCheckIndex())
        Assert.Equal(ck.cmbCheckStyle.Text, GetCheckStyle(0))
    End Sub

    ' Properties > Owner: a new owner linked to the property and saved with it; the owner's
    ' tabs (Name, Address...) open on that owner, not on another in the database; the ZIP typed there is saved.
    ' The owner is then linked to a second property as an existing owner, picked by a click on the name; the % typed
    ' for each link is saved in that link.
    <Fact>
    Public Sub NewOwnerIsLinkedToTheProperty()
        gUser.Edit_Property = True
        gUser.Edit_Owner = True
        Db.Execute("INSERT INTO Owner (ID, Group_ID, Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Other Owner')")
        Dim pf = ShownProperties(Group)
        pf.BindingNavigatorAddNewItem3.PerformClick()
        Assert.False(pf.btnNewOwnerOK.Enabled)
        pf.RadioButton1.Checked = True
        pf.txtNewOwner.Text = "Pat Owner"
        Raise(pf.btnNewOwnerOK, "OnClick")
        Assert.True(pf.TabControl2.Enabled)
        Assert.Equal("Pat Owner", pf.OwnerBindingSource.Current("Name"))
        pf.TabControl1.SelectedTab = pf.Owner
        pf.TabControl2.SelectedTab = pf.TabPage6
        pf.UsrZip3.Select() : pf.UsrZip3.Zip = "89501-1234"
        pf.CityTextBox1.Select()
        pf.btnSave.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM Owner WHERE Name = 'Pat Owner'").RecordCount)
        Assert.Equal("89501-1234", Rows("SELECT Zip_Code FROM Owner WHERE Name = 'Pat Owner'").Fields(0).Value)
        Assert.Equal(Prop.ToString.ToUpper, Rows("SELECT Property_ID FROM Owner_Property WHERE Owner_Name = 'Pat Owner'").Fields(0).Value.ToString.Substring(7, 36))
        pf.NumericUpDown1.Value = 60
        pf.btnSave.PerformClick()
        pf.Close()
        ' Opened again, in name order as the main window opens it, on a property with no owner yet.
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 'Ash Court')")
        pf = ShownProperties(Group)
        pf.TabControl1.SelectedTab = pf.Owner
        pf.BindingNavigatorAddNewItem3.PerformClick()
        pf.RadioButton2.Checked = True
        ClickCell(RowOf(pf.OwnerDataGridView, "Name", "Pat Owner").Cells(0))
        Assert.True(pf.btnNewOwnerOK.Enabled)
        Raise(pf.btnNewOwnerOK, "OnClick")
        Assert.Equal("Pat Owner", pf.OwnerBindingSource.Current("Name"))
        pf.NumericUpDown1.Value = 40
        pf.btnSave.PerformClick()
        Dim links = Rows("SELECT Property_Name, Interest_in_Property FROM Owner_Property ORDER BY Property_Name")
        Assert.Equal("Ash Court 40", links.Fields(0).Value & " " & links.Fields(1).Value)
        links.MoveNext()
        Assert.Equal("Elm Court 60", links.Fields(0).Value & " " & links.Fields(1).Value)
        Assert.Equal(2, links.RecordCount)
        ' With the second of Ash Court's two owners picked, Elm Court then shows its own owner and %.
        pf.BindingNavigatorAddNewItem3.PerformClick()
        ClickCell(RowOf(pf.OwnerDataGridView, "Name", "Other Owner").Cells(0))
        Raise(pf.btnNewOwnerOK, "OnClick")
        pf.btnSave.PerformClick()
        pf.Owner_PropertyBindingSource.Position = pf.Owner_PropertyBindingSource.Find("Owner_Name", "Pat Owner")
        pf.PropertyBindingSource.Position = pf.PropertyBindingSource.Find("Property_Name", "Elm Court")
        Assert.Equal(1, pf.Owner_PropertyBindingSource.Count)
        Assert.Equal(60D, pf.NumericUpDown1.Value)
    End Sub

    Private Sub AddCharge(ByVal type As ChargeType, ByVal day As String, ByVal charge As Decimal, ByVal payment As Decimal, Optional ByVal tenantId As Guid = Nothing)
        Db.Execute("INSERT INTO TCharge (ID, Group_ID, Property_ID, Unit_ID, Tenant_ID, Account, Type, CAMID, Description, Chg_Date, Post_Date, PostStatus, Charge, Payment, AmtApplied, Balance) VALUES ('" &
                   Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '" & If(tenantId = Guid.Empty, Tenant, tenantId).ToString & "', '4100', " &
                   CInt(type) & ", 0, 'Item', #" & day & "#, #" & day & "#, 1, " & charge & ", " & payment & ", 0, 0)")
    End Sub

    ' Tenants > Recalc All: each tenant's balance is rebuilt from its posted items,
    ' charges less payments, whatever the stored balance said.
    <Fact>
    Public Sub RecalculatedLedgerIsChargesLessPayments()
        AddCharge(ChargeType.Base, "3/1/2026", 900, 0)
        AddCharge(ChargeType.Late, "3/6/2026", 50, 0)
        AddCharge(ChargeType.Payment, "3/5/2026", 0, 600)
        Db.Execute("UPDATE Tenant SET Current_Balance = 12345")
        UpdateAllTenantLedgers(Group)
        Assert.Equal(350D, CDec(Rows("SELECT Current_Balance FROM Tenant").Fields(0).Value))
    End Sub

    ' A tenant whose stored balance is empty (as imported) is skipped; the tenants after it are
    ' still recalculated.
    <Fact>
    Public Sub RecalculationGoesOnPastATenantWithNoBalance()
        Dim other = Guid.NewGuid
        Db.Execute("UPDATE Tenant SET Current_Balance = NULL")
        Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Status, Rent_Charge, Current_Balance) VALUES ('" & other.ToString & "', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '102', 'Ben Ortiz', 0, 700, 12345)")
        AddCharge(ChargeType.Base, "3/1/2026", 700, 0, other)
        UpdateAllTenantLedgers(Group)
        Assert.Equal(700D, Sum("SELECT Current_Balance FROM Tenant WHERE ID = '" & other.ToString & "'"))
    End Sub

    ' An item posted after the last recalculation is counted, though the first item's stored
    ' running balance still equals the tenant's balance.
    <Fact>
    Public Sub RecalculationCountsNewItems()
        AddCharge(ChargeType.Base, "3/1/2026", 900, 0)
        Db.Execute("UPDATE TCharge SET Balance = 900")
        Db.Execute("UPDATE Tenant SET Current_Balance = 900")
        AddCharge(ChargeType.Late, "3/6/2026", 50, 0)
        UpdateAllTenantLedgers(Group)
        Assert.Equal(950D, CDec(Rows("SELECT Current_Balance FROM Tenant").Fields(0).Value))
    End Sub

    ' The first month's rent is prorated from the move-in day (900 from the 21st of a
    ' 30-day month is 300), and the amounts received add up to the total received.
    <Fact>
    Public Sub MoveInProratesRentAndTotalsDeposits()
        Dim mi = Shown(New frmMoveIn)
        mi.Rent_ChargeTextBox.Text = "900"
        mi.MoveInDateTimePicker.Value = #4/21/2026#
        mi.Unit_NbrTextBox.Text = "101 "
        Assert.Contains("300.00", mi.txtProratedRent.Text)
        mi.rentrcvd.Text = "300"
        mi.secRcvd.Text = "900"
        mi.cleaningrcvd.Text = "150"
        Assert.Contains("1,350.00", mi.ttlrcvd.Text)
    End Sub

    ' At move-out the security deposit first pays what is still owed (a retained
    ' deposit charge), and the rest is refunded on a new check with a refund item; a check
    ' already on file stays as it was.
    <Fact>
    Public Sub MoveOutAppliesDepositThenRefundsTheRest()
        Db.Execute("UPDATE Tenant SET Security_Deposit = 500, Cleaning_Fee = 0, Last_Mo_Deposit = 0")
        AddCharge(ChargeType.Base, "3/1/2026", 200, 0)
        Db.Execute("INSERT INTO Checks (ID, Group_Id, PostStatus, Check_Nbr, Check_Amt, Vendor_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', 0, '900', 75, 'Paint shop')")
        Dim mo = Shown(New frmMoveOut)
        mo.TreeView1.SelectedNode = mo.TreeView1.Nodes.Find(Tenant.ToString, True)(0)
        mo.TextBox3.Text = "1001"
        mo.UsrAcct2.Account = "1010"
        mo.txtTtlAmount.Text = "300"
        mo.CreateCheck()
        Assert.Equal(-200D, CDec(Rows("SELECT Charge FROM TCharge WHERE Description = 'Retained Security Deposit'").Fields(0).Value))
        Assert.Equal(300D, CDec(Rows("SELECT Check_Amt FROM Checks WHERE Check_Nbr = '1001'").Fields(0).Value))
        Assert.Equal(75D, CDec(Rows("SELECT Check_Amt FROM Checks WHERE Vendor_Name = 'Paint shop'").Fields(0).Value))
        Dim item = Rows("SELECT * FROM CheckItems")
        Assert.Equal(1, item.RecordCount)
        Assert.Equal("Security Deposit refund", item.Fields("Description").Value)
        Assert.Equal(300D, CDec(item.Fields("Amt").Value))
    End Sub

    ' Deleting a checkbook removes everything filed under it; deleting a
    ' property removes only what is filed under that property.
    <Fact>
    Public Sub DeletesCascadeToWhatTheyHold()
        Dim other = Guid.NewGuid
        Db.Execute("INSERT INTO Property (ID, Group_ID, Property_Name) VALUES ('" & other.ToString & "', '" & Group.ToString & "', 'Oak Row')")
        Db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & other.ToString & "', '1')")
        AddCharge(ChargeType.Base, "3/1/2026", 900, 0)

        Assert.True(DeleteEverything(Guid.Empty, Prop, Guid.Empty, Guid.Empty, "Property"))
        Assert.Equal(0, Rows("SELECT * FROM Property WHERE Property_Name = 'Elm Court'").RecordCount)
        Assert.Equal(0, Rows("SELECT * FROM Tenant").RecordCount)
        Assert.Equal(0, Rows("SELECT * FROM TCharge").RecordCount)
        Assert.Equal(1, Rows("SELECT * FROM Unit").RecordCount)
        Assert.True(Rows("SELECT * FROM GLAccts WHERE Property_ID = '" & Guid.Empty.ToString & "'").RecordCount > 20)

        Assert.True(DeleteEverything(Group, Guid.Empty, Guid.Empty, Guid.Empty, "Checkbook"))
        For Each t In {"CheckBook", "Property", "Unit", "GLAccts", "MICR"}
            Assert.Equal(0, Rows("SELECT * FROM " & t).RecordCount)
        Next
    End Sub

    ' Tenants > Lease: choosing Lease lists the unit's leases (it listed the tenant's own,
    ' none) and OK makes the one picked the tenant's; a pending adjustment of it changes the rent
    ' charged once it falls due, and the new rent stays the tenant's rent; it is then marked done.
    <Fact>
    Public Sub LeaseAdjustmentRaisesTheRent()
        Dim lease = Guid.NewGuid
        Db.Execute("INSERT INTO Leases (ID, Group_ID, Unit_ID, Property_ID, Lease_Name) VALUES ('" & lease.ToString & "', '" & Group.ToString & "', '" & Unit.ToString & "', '" & Prop.ToString & "', 'L')")
        Db.Execute("UPDATE Tenant SET Payment_Type = 1")
        Dim ut = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop}).UsrTenant11
        ut.TabControl1.SelectedTab = ut.TabControl1.TabPages("Lease")
        ut.ComboBox1.SelectedIndex = 1
        ut.btnLeaseOK.PerformClick()
        Assert.Equal(lease.ToString.ToUpper, Rows("SELECT Lease_ID FROM Tenant").Fields(0).Value.ToString.Substring(7, 36))
        Db.Execute("INSERT INTO Lease_Adjustments (Lease_ID, Lease_Adj_Date, Adj_Type, adj_val, adj_Completed) VALUES ('" & lease.ToString & "', #3/1/2026#, 1, 50, False)")
        CreateRecurringCharges(Tenant, #4/1/2026#, False)
        Assert.Equal(950D, CDec(Rows("SELECT Charge FROM TCharge WHERE Type = 9").Fields(0).Value))
        Assert.Equal(950D, CDec(Rows("SELECT Rent_Charge FROM Tenant").Fields(0).Value))
        Assert.True(CBool(Rows("SELECT adj_Completed FROM Lease_Adjustments").Fields(0).Value))
    End Sub

    ' Ann Lee and Bo Park of unit 101 each take its lease (Lease tab > Lease > OK > Save);
    ' a Tenants screen opened afterwards shows each of them as they are picked in the tree (the
    ' row read again on each pick broke the table's indexes when the second key sorted first).
    <Fact>
    Public Sub TenantsOnOneLeaseArePickedInTheTree()
        Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Surname, First_Name, Status, Rent_Charge) VALUES ('00000000-0000-0000-0000-0000000000b0', '" &
                   Group.ToString & "', '" & Prop.ToString & "', '" & Unit.ToString & "', '101', 'Bo Park', 'Park', 'Bo', 0, 800)")
        Db.Execute("INSERT INTO Leases (ID, Group_ID, Unit_ID, Property_ID, Lease_Name) VALUES ('" & Guid.NewGuid.ToString & "', '" & Group.ToString & "', '" & Unit.ToString & "', '" & Prop.ToString & "', 'L')")
        Db.Execute("UPDATE Tenant SET OccType = 0, Payment_Type = 2")
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        Dim unit101 = tf.TreeView1.Nodes(0).Nodes(0)
        For Each node In {unit101, unit101.Nodes(0)}
            tf.TreeView1.SelectedNode = node
            tf.UsrTenant11.TabControl1.SelectedTab = tf.UsrTenant11.TabControl1.TabPages("Lease")
            tf.UsrTenant11.ComboBox1.SelectedIndex = 1
            tf.UsrTenant11.btnLeaseOK.PerformClick()
            tf.btnSave.PerformClick()
        Next
        Assert.Equal(2, Rows("SELECT * FROM Tenant WHERE Lease_ID IN (SELECT ID FROM Leases)").RecordCount)
        tf.Dispose()
        tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        unit101 = tf.TreeView1.Nodes(0).Nodes(0)
        For Each node In {unit101.Nodes(0), unit101, unit101.Nodes(0)}
            tf.TreeView1.SelectedNode = node
            Assert.EndsWith(tf.UsrTenant11.displayname.Text, node.Text)
        Next
    End Sub

    ' The second tenant picked in the tree, a name typed and the window closed with the focus
    ' still in its box: the name is saved (the row re-read on each pick and rewritten unchanged left
    ' the table's indexes broken, and the save at closing failed).
    <Fact>
    Public Sub TenantPickedInTheTreeIsSavedOnClosing()
        Db.Execute("INSERT INTO Unit (ID, Group_ID, Property_ID, Unit_Nbr, Status) SELECT '00000000-0000-0000-0000-0000000000c1', Group_ID, Property_ID, '102', 0 FROM Unit")
        Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Surname, First_Name, Status, Rent_Charge) SELECT '00000000-0000-0000-0000-0000000000c2', Group_ID, Property_ID, ID, '102', 'Park, Bo', 'Park', 'Bo', 0, 800 FROM Unit WHERE Unit_Nbr = '102'")
        ' As the Tenants window's New leaves them: no lease, monthly rent, a due date.
        Db.Execute("UPDATE Tenant SET Lease_ID = '00000000-0000-0000-0000-000000000000', Payment_type = 2, Date_Next_Due = #4/1/2026#, GraceDays = 5")
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        tf.TreeView1.SelectedNode = tf.TreeView1.Nodes(0).Nodes(1)
        Application.DoEvents()
        Assert.Equal("Park, Bo", tf.UsrTenant11.displayname.Text)
        tf.UsrTenant11.FirstName.Focus() : tf.UsrTenant11.FirstName.Text = "Bob"
        tf.Close()
        Assert.Equal("Bob", Rows("SELECT First_Name FROM Tenant WHERE Surname = 'Park'").Fields(0).Value)
    End Sub

    ' Tenants > Custom, a value typed into the tenant's user field, Save: the value is saved (its
    ' update was never run). A save that fails, the unit or then the tenant changed elsewhere since
    ' it was shown, says so and keeps the rent or name typed (the failure was dropped and the row
    ' read again over it).
    <Fact>
    Public Sub TenantUserFieldIsSaved()
        Db.Execute("INSERT INTO UserFields (Group_ID, Tenant_ID, Property_ID, User_Title, [Value], Tenant) VALUES ('" & Group.ToString & "', '" & Tenant.ToString & "', '" & Prop.ToString & "', 'Pets', '', True)")
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        tf.UsrTenant11.UserFieldsBindingSource.Current("Value") = "One cat"
        tf.btnSave.PerformClick()
        Assert.Equal("One cat", Rows("SELECT [Value] FROM UserFields").Fields(0).Value)
        Db.Execute("UPDATE Unit SET Rent_Nov = 900")
        tf.UsrTenant11.UnitBindingSource.Current("Rent_Oct") = 950
        Dim told = ModalAnswer.Answer(Function(f) IsMessage(f, "Save Tenant"), Sub(f) f.Close())
        tf.btnSave.PerformClick()
        Assert.False(told.Enabled)
        Assert.Equal(950D, CDec(tf.UsrTenant11.UnitBindingSource.Current("Rent_Oct")))
        Db.Execute("UPDATE Tenant SET Cell_Nbr = '555-0100'")
        tf.UsrTenant11.FirstName.Focus() : tf.UsrTenant11.FirstName.Text = "Anna"
        tf.UsrTenant11.LastName.Focus()
        told = ModalAnswer.Answer(Function(f) IsMessage(f, "Save Tenant"), Sub(f) f.Close())
        tf.btnSave.PerformClick()
        Assert.False(told.Enabled)
        StopAnswers()
        Assert.Equal("Anna", tf.UsrTenant11.FirstName.Text)
    End Sub

    ' Tenants, from a tenant paying monthly to one with no rent type (an upgraded database), then to
    ' one paying Other: each shows its own ledger (the screen's refresh stopped at the rent type and
    ' left the ledger of the tenant before).
    <Fact>
    Public Sub TenantWithNoOrOtherRentTypeShowsItsLedger()
        Dim bo = Guid.NewGuid, cy = Guid.NewGuid
        For Each t In {bo, cy}
            Db.Execute("INSERT INTO Tenant (ID, Group_ID, Property_ID, Unit_ID, Unit_Nbr, DisplayName, Surname, Status) SELECT '" & t.ToString & "', Group_ID, Property_ID, Unit_ID, Unit_Nbr, 'X', 'X', 0 FROM Tenant WHERE ID = '" & Tenant.ToString & "'")
        Next
        Db.Execute("UPDATE Tenant SET OccType = 0")
        Db.Execute("UPDATE Tenant SET Payment_type = 2 WHERE ID = '" & Tenant.ToString & "'")
        Db.Execute("UPDATE Tenant SET Payment_type = 9 WHERE ID = '" & cy.ToString & "'")
        AddCharge(ChargeType.Base, "3/1/2026", 900, 0)
        AddCharge(ChargeType.Base, "3/1/2026", 700, 0, cy)
        Dim tf = Shown(New frmTenant With {.Group = Group, .DefaultProperty = Prop})
        For Each t In {Tenant, bo, cy}
            tf.TenantBindingSource.Position = tf.TenantBindingSource.Find("ID", t)
            Assert.Equal(If(t = bo, 0, 1), tf.UsrTenant11.TChargeBindingSource.Count)
        Next
        Assert.Equal("Other", tf.UsrTenant11.cmbRentType.Text)
    End Sub

    ' Error paths the routines check: a charge of nothing or to no account is not written, a delete
    ' with nothing named deletes nothing, and a work order can't be billed without a tenant.
    <Fact>
    Public Sub EmptyInputsAreRefused()
        Dim t = Main._2008dataDataSet.Tenant
        Dim ta As New _2008dataDataSetTableAdapters.TenantTableAdapter
        ta.Connection.ConnectionString = DataConnection
        ta.Fill(t)
        Dim drv = t.DefaultView(0)
        CreateCharge(drv, "4100", 0, "Nothing", ChargeType.OneTime, #3/1/2026#, False)
        CreateCharge(drv, " ", 25, "No account", ChargeType.OneTime, #3/1/2026#, False)
        Assert.Equal(0, Rows("SELECT * FROM TCharge").RecordCount)
        Assert.False(DeleteEverything(Guid.Empty, Guid.Empty, Guid.Empty, Guid.Empty, "Property"))
        Assert.Equal(1, Rows("SELECT * FROM Property").RecordCount)

        Dim wf = Shown(New frmWorkOrders)
        wf.Act_CostTextBox.Text = "75"
        wf.Business_NameTextBox.Text = ""
        ' The text box's Validated event, as leaving it raises it.
        Raise(wf.Act_CostTextBox, "OnValidated")
        Assert.False(wf.btnBill.Enabled)
    End Sub
End Class
