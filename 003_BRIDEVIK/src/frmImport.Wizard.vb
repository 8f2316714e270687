' Runs an import wizard that branches on the chosen option: building a new database from a
' BRIDEVIK 2007/Classic file, loading lockbox/ACH/EFT receipts, loading charges, or applying
' remote-workstation export files. WizardTemplate1_OnMoveNext routes each Next click by the name
' of the page being entered and jumps with GotoPage, and WizardTemplate1_FinishClick runs the
' option's final action before closing. For the database option, NameChanged builds the output
' name, OnMoveNext calls Import2007 and stores its result in bImport and the target path in FN,
' and FinishClick reads both to offer the new file as the current database. Import2007 reports
' progress through UpdateOverall on ProgressBar2 and lblUpdate, while UpdateStep drives
' ProgressBar1.
Partial Public Class frmImport
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Converts an BRIDEVIK 2007/Classic database at Inputpath into a new database at outputpath. Returns
  ''' True once the step chain has run and both databases are closed; every early exit leaves the
  ''' default False.
  ''' </summary>
  Public Function Import2007(ByVal Inputpath As String, outputpath As String) As Boolean
    ' Blocks that run before the handlers below are set up report errors through the caller rather
    ' than through OldFormat or debugger.
    lblBridevikDatabase.Text = "Initializing..."
    Dim db As DAO.DBEngine
    Dim Val As Object
    Dim rs As DAO.Recordset
    Dim dbOld As DAO.Database
    Dim dbNew As DAO.Database

    Import2007 = False

    'Make sure we are dealing with a classic database;
    If Not Is2007(Inputpath) Then
      MsgBox("This database isn't in the BRIDEVIK 2007/Classic format." & vbCrLf & "Please select another and try again.", MsgBoxStyle.OkOnly, "BRIDEVIK 2007/Classic Import")
      WizardTemplate1.GotoPage(0)
      Exit Function
    End If

    'Make sure we can create the new file: 
    If Not CreateNewDatabase(Inputpath, outputpath, "") Then
      ' CreateNewDatabase failing sends the wizard to page 5 and ends the import with the default
      ' False.
      WizardTemplate1.GotoPage(5)
      Refresh()
      Exit Function
    End If

    My.Application.DoEvents()
    ProgressBar2.Value = 5

    lblBridevikDatabase.Text = "Importing data from " + GetName(txtSourceDatabase.Text)

    db = New DAO.DBEngine
    ' The workgroup file must be set before any OpenDatabase call on this engine. The relative
    ' name is resolved against the process's current directory.
    db.SystemDB = "system.mdw"
    ' Both databases share one engine, and every exit path below closes both.
    dbNew = db.OpenDatabase(outputpath)

    dbOld = db.OpenDatabase(Inputpath)

    ' The handler covers only this open. A source without a "Defaults" table jumps to OldFormat,
    ' where both databases are closed and the result stays False. The recordset is used only as
    ' this test and is closed at once.
    On Error GoTo OldFormat
    rs = dbOld.OpenRecordset("Defaults")
    On Error GoTo 0
    rs.Close()

    UpdateOverall(2, "Creating new database...")
    ' Resets the shared aryIDS array to one element before any Append step runs.
    ReDim aryIDS(0)
    rs = dbNew.OpenRecordset("dbDefault")

    Dim rs2 As DAO.Recordset
    rs2 = dbOld.OpenRecordset("System")
    ' Cleared first so a null Last_accessed leaves LastAccessed as Nothing instead of a value from
    ' an earlier import.
    LastAccessed = Nothing
    With rs
      .Edit()
      ' Builds "Major.Minor" and parses it as a number. Version 10.2 gives 10.2, but minor 10
      ' gives "10.10", which parses to 10.1.
      .Fields("Version").Value = Conversion.Val(My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString)
      If Not IsDBNull(rs2.Fields.Item("Prop_ID").Value) Then .Fields.Item("Last_Property").Value = rs2.Fields.Item("Prop_ID").Value
      If Not IsDBNull(rs2.Fields.Item("Grp_ID").Value) Then .Fields.Item("Last_CkBook").Value = rs2.Fields.Item("Grp_ID").Value
      ' One field feeds two targets: PostingDate in the new defaults row and the LastAccessed
      ' variable, set only when the old value is not null.
      If Not IsDBNull(rs2.Fields.Item("Last_accessed").Value) Then .Fields.Item("PostingDate").Value = rs2.Fields.Item("Last_accessed").Value : LastAccessed = CDate(rs2.Fields.Item("Last_accessed").Value)
      If Not IsDBNull(rs2.Fields.Item("Owner1099Form").Value) Then .Fields.Item("Owner1099Form").Value = rs2.Fields.Item("Owner1099Form").Value
      If Not IsDBNull(rs2.Fields.Item("Vendor1099Form").Value) Then .Fields.Item("Vendor1099Form").Value = rs2.Fields.Item("Vendor1099Form").Value
      If Not IsDBNull(rs2.Fields.Item("Check_PostDate").Value) Then .Fields.Item("Check_PostDate").Value = rs2.Fields.Item("Check_PostDate").Value
      .Fields.Item("PasswordsEnabled").Value = False
      .Fields.Item("Autopost").Value = False
      ' Passwords count as enabled only when the old Password is non-null and still non-blank
      ' after Trim. Otherwise the False written above stays.
      If Not IsDBNull(rs2.Fields.Item("Password").Value) Then If rs2.Fields.Item("Password").Value.ToString.Trim > "" Then .Fields.Item("PasswordsEnabled").Value = True
      .Fields.Item("Date_Update").Value = Now
      .Fields.Item("Updated_by").Value = gUser.Name
      .Update()
    End With
    rs.Close()
    rs2.Close()
    rs2 = Nothing
    rs = Nothing

    UpdateOverall(7, "Importing Checkbooks...")
    ' From here on, any runtime error jumps to debugger, which reports the step named in Val. Each
    ' assignment to Val must come before its step's call.
    On Error GoTo debugger
    Val = "Checkbooks"
    ' Each step runs only if the one before it returned True, so a step can rely on the earlier
    ' ones having been copied. A False skips every later step without raising an error, so
    ' debugger does not run and control falls through to the closing code below.
    If AppendCheckbook(dbOld, dbNew) Then


      UpdateOverall(12, "Importing MICR information...")
      Val = "Micr"
      If AppendMICR(dbOld, dbNew) Then


        UpdateOverall(14, "Importing Properties...")
        Val = "Properties"
        If AppendProperties(dbOld, dbNew) Then


          UpdateOverall(19, "Importing Owners...")
          Val = "owners"
          If AppendOwners(dbOld, dbNew) Then

            UpdateOverall(22, "Importing Units...")
            Val = "units"
            If AppendUnits(dbOld, dbNew) Then

              Val = "Vendors"
              UpdateOverall(27, "Importing Vendors...")
              If AppendVendors(dbOld, dbNew) Then


                Val = "GL"
                UpdateOverall(32, "Importing General Ledger...")
                If AppendGL(dbOld, dbNew, CheckBox2.Checked) Then

                  UpdateOverall(38, "Importing Tenants...")
                  Val = "Tenant"
                  If AppendTenants(dbOld, dbNew) Then


                    Val = "OTher"
                    UpdateOverall(42, "Importing Other Accounts...")
                    If AppendOtherAccts(dbOld, dbNew) Then

                      Val = "Workorders"
                      UpdateOverall(45, "Importing Workorders...")
                      If AppendWorkOrders(dbOld, dbNew) Then

                        Val = "User Fields"
                        UpdateOverall(49, "Importing User Fields...")
                        If AppendUserfields(dbOld, dbNew) Then

                          Val = "Violations"
                          UpdateOverall(54, "Importing Violations...")
                          If AppendViolations(dbOld, dbNew) Then


                            UpdateOverall(60, "Importing Checks...")
                            Val = "Checks"
                            If AppendChecks(dbOld, dbNew) Then

                              UpdateOverall(68, "Importing Receipts...")
                              Val = "Receipts"
                              If AppendReceipts(dbOld, dbNew) Then

                                UpdateOverall(72, "Importing Transactions...")
                                Val = "Transactions"
                                If AppendTransactions(dbOld, dbNew) Then

                                  UpdateOverall(76, "Importing Charges...")
                                  Val = "Charges"
                                  If AppendTCharge(dbOld, dbNew, CheckBox1.Checked) Then

                                    UpdateOverall(80, "Importing Users...")
                                    Val = "Users"
                                    If AppendUsers(dbOld, dbNew) Then


                                      Val = "Journals"
                                      UpdateOverall(85, "Importing Journals...")
                                      If AppendONJOURNAL(dbOld, dbNew) Then


                                        UpdateOverall(89, "Calculating Tenant Ledgers...")
                                        Val = "Calculating TLs"
                                        ' Ledgers are calculated only after every table has been
                                        ' copied. The final UpdateAllTenantLedgers pass runs only
                                        ' if that calculation succeeds.
                                        If CalculateTenantLedgers(dbNew) Then
                                          UpdateOverall(93, "Finalizing...")

                                          UpdateAllTenantLedgers(dbNew, True, outputpath)

                                        End If
                                      End If
                                      ' "Done!" is shown once the users step succeeds, even when
                                      ' the journals or ledger steps return False.
                                      UpdateOverall(99, "Done!")
                                    End If
                                  End If
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        End If
      End If
    End If

    dbNew.Close()
    dbOld.Close()
    dbNew = Nothing
    dbOld = Nothing

    db = Nothing

    ProgressBar1.Value = 100

    UpdateOverall(100, "Import completed.")

    ' On success, the last page offers only Finish, so the user cannot go back or cancel once the
    ' new database exists.
    WizardPage6.HasPreviousButton = False
    WizardPage6.HasCancelButton = False
    WizardPage6.HasFinishButton = True

    Import2007 = True
    Exit Function
OldFormat:
    MsgBox("This database does not seem to be in the BRIDEVIK 2007/Classic format." & vbCrLf & "Please reselect and try again.", MsgBoxStyle.OkOnly, "BRIDEVIK 2007/Classic Import")
    UpdateOverall(1, "Invalid Database Format.")
    dbNew.Close()
    dbOld.Close()
    dbNew = Nothing
    dbOld = Nothing
    db = Nothing

    Exit Function
debugger:
    UpdateOverall(1, "Error Importing file: error in " & Val)
    dbNew.Close()
    dbOld.Close()
    dbNew = Nothing
    dbOld = Nothing
    db = Nothing
  End Function

  ''' <summary>
  ''' Clamps the value to 0..100 before assigning it: 130 becomes 100 and -5 becomes 0.
  ''' UpdateOverall does not clamp, so its callers must pass values within the bar's range.
  ''' </summary>
  Public Sub UpdateStep(ByVal Val As Double)
    Val = Min(100, Max(0, Val))
    ProgressBar1.Value = Val
    ProgressBar1.Update()
  End Sub
  Public Sub UpdateOverall(ByVal Val As Double, ByVal Msg As String)
    ProgressBar2.Value = Val
    lblUpdate.Text = Msg
    ProgressBar2.Update()
    ' DoEvents lets the label and bar repaint while the long import keeps the UI thread busy.
    My.Application.DoEvents()
  End Sub
  ''' <summary>
  ''' Derives the output file name from the source: "C:\IPMWIN\bridevik.mdb" gives "Newipm.mdb", and
  ''' "data" gives "Newdata.mdb". The ".MDB" test is case-insensitive and matches anywhere in the
  ''' name.
  ''' </summary>
  Public Sub NameChanged()
    Dim txt As String = ""

    If txtSourceDatabase.Text <> "" Then
      txt = "New" & System.IO.Path.GetFileName(txtSourceDatabase.Text)
      If Not txt.ToUpper.Contains(".MDB") Then txt += ".mdb"
      ' Each non-empty change to the source resets the output folder to guDataPath, replacing any
      ' folder picked earlier with Button2.
      txtOutputfolder.Text = guDataPath

    End If
    ' An empty source clears the database name, which then disables Next on page 5 through the
    ' line below.
    txtDatabaseName.Text = txt
    WizardPage5.HasNextButton = txtSourceDatabase.Text.Length > 0 And txtOutputfolder.Text.Length > 0

  End Sub


  Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
  End Sub

  Private Sub WizardTemplate1_CancelClick() Handles WizardTemplate1.CancelClick
    Close()

  End Sub
  Private Sub WizardTemplate1_FinishClick() Handles WizardTemplate1.FinishClick
    ' For the database option, the import has already run in OnMoveNext. Here the form is hidden
    ' and, only when bImport is True and the file at FN exists, the user is offered the new file
    ' as the current database.
    If RadioButton5.Checked Then 'Create New database from 2007 version
      Hide()
      If bImport Then
        If System.IO.File.Exists(FN) Then
          If MsgBox("Do you want to make" & vbCrLf & "'" & FN & "'" & vbCrLf & "your current database?", MsgBoxStyle.YesNo, "Import BRIDEVIK 2007/Classic Database") = MsgBoxResult.Yes Then
            frmMain.ValidateDatabase(FN)
          End If
        End If
      End If

    ElseIf RadioButton1.Checked Then ' Create lockbox receipts
      ' Removes every navigation button from page 3 before the receipts are created.
      WizardPage3.HasFinishButton = False
      WizardPage3.HasNextButton = False
      WizardPage3.HasPreviousButton = False
      CreateLockboxReceipts()
    ElseIf RadioButton2.Checked Then 'create charges
      CreateCharges()
    ElseIf RadioButton4.Checked Then
      AppendRemoteUpdates()
    End If
    ' Every option ends by closing the wizard.
    Close()

  End Sub

  Private Sub WizardTemplate1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizardTemplate1.Load

  End Sub

  Private Sub WizardPage1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles WizardPage1.Paint

  End Sub
  Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

  End Sub

  Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
    EnableNext1()
  End Sub
  Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    EnableNext1()
  End Sub
  Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
    EnableNext1()
  End Sub
  Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
    EnableNext1()
  End Sub
  Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
    EnableNext1()
  End Sub
  Public Sub EnableNext1()
    ' Next on the first page is enabled only when one of options 1, 2, 4 or 5 is checked.
    ' RadioButton3 is not part of this test.
    If RadioButton1.Checked Or RadioButton2.Checked Or RadioButton5.Checked Or RadioButton4.Checked Then
      WizardPage0.HasNextButton = True
    Else
      WizardPage0.HasNextButton = False
    End If
  End Sub

  Private Sub frmImport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Whenever the wizard closes, by Cancel, Finish or otherwise, the main form's menus are
    ' re-enabled.
    frmMain.EnableMenus()
  End Sub


  Private Sub frmImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ImportPathBase = guBasePath

    ' Options 1, 2 and 4 work on the current database, so with none open only the 2007/Classic
    ' import stays available, and it is preselected.
    If gBRIDEVIKDatabase = "" Then
      RadioButton1.Enabled = False
      RadioButton2.Enabled = False
      RadioButton4.Enabled = False
      RadioButton5.Checked = True
    End If
    Panel1.Visible = False
    pnlErrors.Visible = False
    CenterPanel(Me, Panel1, 0.5)
    CenterPanel(Me, pnlErrors, 0.5)

    Label1.Text = "This function imports new and changed information from another BRIDEVIK Workstation using '" + GetName(gBRIDEVIKDatabase) + "'." + vbCrLf + "It will add new records and update records that have been changed."

    Label7.Text = "This file contains data exported from a remote BRIDEVIK workstation for the current database, '" + GetName(gBRIDEVIKDatabase) + "'"
    Label13.Text = "Databases for BRIDEVIK 10 include different tables, fields and organization than earlier versions."
    Label13.Text &= vbCrLf & vbCrLf & "Data from BRIDEVIK 2007 or BRIDEVIK Classic needs to be copied into a new database to be used in BRIDEVIK 10. Checkbooks, Properties, Units, Tenants, Vendors, Checks, Receipts, Work Orders, Transactions, etc. will all be copied into the new format database with a new name."

    Label17.Text = "BRIDEVIK will now copy the information from your BRIDEVIK 2007/Classic database into your new BRIDEVIK 10 database. "
    Label17.Text &= vbCrLf & vbCrLf & "Review checkbooks, properties, owners, vendors and tenants to utilize new features and fields."
    txtOutputfolder.Text = guDataPath
    EnableNext1()

  End Sub

  ''' <summary>
  ''' Navigation is decided by the name of the page about to be entered and the checked option, then
  ''' forced with GotoPage. The page indices used here must match the order of pages in
  ''' WizardTemplate1.
  ''' </summary>
  Public Sub WizardTemplate1_OnMoveNext(ByVal NextWizPanel As GNWizardFrameWork.WizardPage) Handles WizardTemplate1.OnMoveNext
    ComboBox3.Enabled = True
    If RadioButton1.Checked Then
      'lockboxes to processing
      If NextWizPanel.Name = "ReceiptTemplate" Then
        ComboBox3.Items.Clear()
        ComboBox3.Items.Add("ACH Transfer")
        ComboBox3.Items.Add("Electronic Funds Transfer")
        ComboBox3.Items.Add("Legacy Lockbox")
        ComboBox3.Items.Add("Lockbox")
        ComboBox3.SelectedIndex = 0
        ' The list is always filled, but the receipt-source choice stays editable only when
        ' gSerialrecord.lockbox is True.
        ComboBox3.Enabled = gSerialrecord.lockbox
        WizardTemplate1.GotoPage(1)
      ElseIf NextWizPanel.Name = "WizardPage1" Then
        ' Imports file
        ImportLockboxData()
        WizardTemplate1.GotoPage(3)
      ElseIf NextWizPanel.Name = "WizardPage3" Then
        ' save/finish
        CreateLegacyLockboxGrid()
      End If

    ElseIf RadioButton2.Checked Then
      ' utility bills to processing
      If NextWizPanel.Name = "ReceiptTemplate" Then
        ComboBox3.Items.Clear()
        ComboBox3.Items.Add("Utility Bill")
        ComboBox3.Items.Add("Other")
        ComboBox3.SelectedIndex = 0
        WizardTemplate1.GotoPage(1)
      ElseIf NextWizPanel.Name = "WizardPage1" Then
        ImportChargeData()
        WizardTemplate1.GotoPage(3)
      ElseIf NextWizPanel.Name = "WizardPage3" Then
        ' save/finish
        CreateChargeGrid()
      End If

    ElseIf RadioButton4.Checked Then
      If NextWizPanel.Name = "ReceiptTemplate" Then
        ' The remote-update option skips the template pages and goes to page 2 to select the
        ' export file. Leaving that page searches the file and then moves to page 5.
        WizardTemplate1.GotoPage(2)
      ElseIf NextWizPanel.Name = "WizardPage2" Then

        FindRemoteUpdates()
        WizardTemplate1.GotoPage(5)
      End If

    ElseIf RadioButton5.Checked Then
      'Import database:
      If NextWizPanel.Name = "ReceiptTemplate" Then
        WizardTemplate1.GotoPage(6)
        ' Page 6 also becomes the wizard's start index, which affects where the wizard treats the
        ' sequence as beginning.
        WizardTemplate1.StartItemIndex = (6)

      ElseIf NextWizPanel.Name = "WizardPage1" Then
        WizardTemplate1.GotoPage(3)
      ElseIf NextWizPanel.Name = "WizardPage6" Then
        'Check if the source database exists
        If Not System.IO.File.Exists(txtSourceDatabase.Text) Then
          MsgBox("The BRIDEVIK 2007/Classic database '" & txtSourceDatabase.Text & "' does not exist. Please select another database and try again.", MsgBoxStyle.OkOnly, "BRIDEVIK 2007/Classic Import")

          WizardTemplate1.GotoPage(0)
          Exit Sub
        End If
        Me.Refresh()
        ' FN is a form-level field. FinishClick reuses it to offer the new database.
        FN = System.IO.Path.Combine(txtOutputfolder.Text, txtDatabaseName.Text)
        If System.IO.File.Exists(StrNewFile) Then
          If MsgBox("The BRIDEVIK 10 database '" & txtDatabaseName.Text & "' already exists." & vbCrLf & "Do you want to replace it?", MsgBoxStyle.YesNo, "BRIDEVIK 2007/Classic Import") = MsgBoxResult.No Then
            WizardTemplate1.GotoPage(0)
            Exit Sub
          End If
        End If
        My.Application.DoEvents()
        ' The import runs synchronously inside the Next click. Its result is kept in bImport for
        ' FinishClick.
        bImport = Import2007(txtSourceDatabase.Text, FN)
        My.Application.DoEvents()


      End If
    End If

  End Sub

  Private Sub WizardPage0_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles WizardPage0.Paint

  End Sub

  Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' This local FN shadows the form-level FN, so this handler does not change the value
    ' FinishClick reads.
    Dim FN As String = System.IO.Path.Combine(txtOutputfolder.Text, txtDatabaseName.Text)
    If System.IO.File.Exists(StrNewFile) Then
      If MsgBox("The BRIDEVIK 10 database '" & txtDatabaseName.Text & "' already exists." & vbCrLf & "Do you want to replace it?", MsgBoxStyle.YesNo, "BRIDEVIK 2007/Classic Import") = MsgBoxResult.Yes Then
      Else
        WizardTemplate1.GotoPage(0)
      End If
    End If

    If Import2007(txtSourceDatabase.Text, FN) Then
      If System.IO.File.Exists(FN) Then
        If MsgBox("Do you want to make '" & FN & "' your current database?", MsgBoxStyle.YesNo, "Create New BRIDEVIK Database") = MsgBoxResult.Yes Then
          frmMain.ValidateDatabase(FN)
        End If
      End If
    End If
  End Sub

  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    With OpenFileDialog1
      ' Setting txtSourceDatabase below fires its TextChanged event, which calls NameChanged to
      ' fill the output name and folder.
      .InitialDirectory = "C:\IPMWIN"
      .CheckFileExists = True
      .SupportMultiDottedExtensions = False
      .Multiselect = False
      .Title = "Open BRIDEVIK 2007/Classic Database"
      .AddExtension = True
      .Filter = "BRIDEVIK 2007/Classic Databases (*.mdb)|*.mdb"
      .FileName = ""
    End With
    If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
      txtSourceDatabase.Text = OpenFileDialog1.FileName
    End If
    My.Application.DoEvents()
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    ' The folder picker opens only after a source database has been chosen. NameChanged would
    ' otherwise reset the folder when the source is set.
    If txtSourceDatabase.Text.Trim.Length > 0 Then
      FolderBrowserDialog1.SelectedPath = guDataPath
      If FolderBrowserDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
        txtOutputfolder.Text = FolderBrowserDialog1.SelectedPath
      End If
    End If
  End Sub
  Private Sub txtSourceDatabase_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSourceDatabase.TextChanged
    NameChanged()
  End Sub
  Private Sub txtOutputfolder_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOutputfolder.TextChanged
  End Sub

  Private Sub WizardPage5_PreviousButtonStateChange(ByVal sender As Object, ByVal bEnabled As Boolean) Handles WizardPage5.PreviousButtonStateChange

  End Sub


  Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

  End Sub


  Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindImportFile.Click
    Dim txt As String, caption As String
    If RadioButton1.Checked Then
      'Lockbox Import
      caption = "Import Lockbox Data"
      ' A configured extension replaces the default .lbx. With ImportEx = "csv", the filter
      ' becomes "Import Lockbox Data (*.csv)|*.csv".
      If ImportEx > "" Then
        txt = "Import Lockbox Data (*." & ImportEx & ")|*." & ImportEx
      Else
        txt = "Import Lockbox Data (*.lbx)|*.lbx"
      End If
    ElseIf RadioButton2.Checked Then
      'Utility Bill Receipt Import
      caption = "Import Charge Data"
      txt = "Import Charge Data (*.txt)|*.txt"
    End If
    With OpenFileDialog1
      .InitialDirectory = System.IO.Path.Combine(ImportPathBase, "Data")
      .CheckFileExists = True
      .SupportMultiDottedExtensions = False
      .Multiselect = False
      .Title = caption
      .AddExtension = True
      .Filter = txt
      .FileName = ""
    End With
    If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
      txtImportFile.Text = OpenFileDialog1.FileName
    End If


  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    With OpenFileDialog1
      .InitialDirectory = System.IO.Path.Combine(ImportPathBase, "Exports")
      .CheckFileExists = True
      .SupportMultiDottedExtensions = False
      .Multiselect = False
      ' The title names the current database without its folder or extension: "Rentals.mdb" shows
      ' as "Rentals".
      .Title = "Open BRIDEVIK Export File for " & System.IO.Path.GetFileNameWithoutExtension(gBRIDEVIKDatabase)
      .AddExtension = True
      .Filter = "BRIDEVIK Export File (*.exp)|*.exp"
      .FileName = ""
    End With
    If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
      txtBRIDEVIKImport.Text = OpenFileDialog1.FileName
    End If
  End Sub

  Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    Dim txt As String, caption As String
    If RadioButton2.Checked Then
      caption = "Open Charge Import Template"
      txt = "Charge Import Templates (*.cit)|*.cit"
    ElseIf RadioButton1.Checked Then
      ' "Lockbox" is tested first, so both "Legacy Lockbox" and "Lockbox" open .lit templates.
      ' "ACH Transfer" and "Electronic Funds Transfer" fall through to their own types.
      If ComboBox3.Text.Contains("Lockbox") Then
        caption = "Open Lockbox Import Template"
        txt = "Lockbox Import Templates (*.lit)|*.lit"
      ElseIf ComboBox3.Text.Contains("ACH") Then
        caption = "Open ACH Import Template"
        txt = "ACH Import Templates (*.ait)|*.ait"
      ElseIf ComboBox3.Text.Contains("Electronic") Then
        caption = "Open EFT Import Template"
        txt = "EFT Import Templates (*.eit)|*.eit"
      End If
    End If
    With OpenFileDialog1
      .InitialDirectory = System.IO.Path.Combine(ImportPathBase, "Templates\Import\")
      .CheckFileExists = True
      .SupportMultiDottedExtensions = False
      .Multiselect = False
      .Title = caption
      .AddExtension = True
      .Filter = txt
      .FileName = ""
    End With
    If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
      txtTemplate.Text = OpenFileDialog1.FileName
      ' The chosen template is parsed at once by ReadImportTemplate, before the user moves on to
      ' load the data file.
      ReadImportTemplate(txtTemplate.Text)

    End If
  End Sub

  Private Sub txtTemplate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemplate.TextChanged

  End Sub
End Class
