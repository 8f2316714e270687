' Backs a mail-merge wizard form. Choosing a record type runs SelectOption, which shows the
' matching selection grid and sets the title and document folder, and updatePage2 offers Next or
' Finish once a merge document path is entered. BuildDatabase then runs a DAO query on the source
' database. The query is limited either to the property current on the main form or by the clause
' BuildFilter makes from the grid. The rows are written into a new Access file whose single Merge
' table has one column per kept query field, named Table_Field. The copy loop splits those names
' again to find each source field, and state passes between methods through form-level members
' such as SQL, gSQL, bMerge, folderpath and title.
Imports Microsoft.Office.Interop
#Const DEBUG = 1
Partial Public Class frmMailMerge
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the Merge table in the new file at outpath ends up with at least one
    ''' row. Any exception shows a message naming the last source field touched and leaves the
    ''' result False. Both databases and both recordsets are closed at the end after success or a
    ''' caught error. The early return when outpath cannot be deleted closes only the source
    ''' database.
    ''' </summary>
    Public Function BuildDatabase(ByVal dbpath As String, ByVal outpath As String) As Boolean

        Dim dbengine As New DAO.DBEngine
        Dim db, db1 As DAO.Database
        Dim rs, rs1 As DAO.Recordset
        Dim tdfTable As DAO.TableDef
        Dim fldVar As DAO.Field
        Dim fldData As String, strTable As String, strTableKey As String

        Dim strUserTable As String, strSQL As String

        Dim strCommand As String, strField As String, strUser As String
        Dim iFieldCount As Integer, lIncrementCounter As Double, lProgress As Double

        Dim lStartPos As Integer
        ' This property ID is used only when bMerge is False, to limit the merge to the property
        ' currently selected on the main form; with no property yet it stays empty and matches none.
        Dim MergeID As Guid
        If BRIDEVIK.frmMain.PropertyBindingSource.Current IsNot Nothing Then MergeID = BRIDEVIK.frmMain.PropertyBindingSource.Current("ID")
        Dim StartPoint As Double


        ' lProgress starts from the bar's current value, and each status step adds 5, capped at
        ' 100 by Min; for example, 92 becomes 97 and then 100.
        lProgress = ProgressBar1.Value

        strTable = ""
        strField = ""
        strUserTable = ""
        fldData = ""
        strUser = ""
        BuildDatabase = False

        Try

            lProgress = Min(100, lProgress + 5)
            updateStatus("Building SQL Statement...", lProgress)
            Filter = ""

            ' Each branch sets the query, strTable for AddUserFields and AddUserData, and
            ' strTableKey, the column whose value keys the user data per record. With bMerge False
            ' the WHERE keeps the main form's current property; otherwise it uses the clause
            ' BuildFilter builds from that branch's grid.
            If btnTenant.Checked Then
                SQL = "SELECT Tenant.*, TenantAlternates.*, Property.* "
                ' Alternates are joined to their own tenant, so a tenant without one is merged too.
                SQL &= "FROM (Tenant INNER JOIN Property ON Tenant.property_ID = Property.ID) LEFT JOIN TenantAlternates ON Tenant.ID = TenantAlternates.Tenant_ID "
                If Not bMerge Then
                    SQL &= " WHERE Tenant.property_ID = '" & MergeID.ToString & "'"
                Else
                    SQL &= " WHERE " & BuildFilter(dgtenant)
                End If
                strCommand = "Tenant"
                strTable = "Tenant"
                ' The tenant's own ID: a tenant without alternates has no TenantAlternates.Tenant_ID.
                strTableKey = "Tenant.ID"

            ElseIf btnLease.Checked Then

                SQL = "SELECT Leases.*, Lease_Adjustments.*, Tenant.*, TenantAlternates.* FROM ((Leases LEFT JOIN Lease_Adjustments ON Leases.ID = Lease_Adjustments.Lease_ID) LEFT JOIN Tenant ON Leases.ID = Tenant.LEASE_ID) LEFT JOIN TenantAlternates ON TENANT.ID = TENANTALTERNATES.Tenant_ID"
                If Not bMerge Then
                    SQL &= " WHERE Leases.Property_ID = '" & MergeID.ToString & "'"
                Else
                    SQL &= " WHERE " & BuildFilter(dgLeases)
                End If
                ' strCommand is only ever compared with "Lease", to skip AddUserData for leases.
                strCommand = "Lease"
                strTable = "Lease"
                strTableKey = "Lease_ID"

            ElseIf btnOwner.Checked Then
                SQL = "SELECT Owner_Property.*, Property.*, Owner.*"
                SQL &= "FROM Property INNER JOIN "
                SQL &= "(Owner INNER JOIN Owner_Property ON Owner.Id = Owner_Property.Owner_ID) "
                SQL &= "ON Property.ID = Owner_Property.Property_ID"
                If Not bMerge Then
                    SQL &= " WHERE Owner_Property.Property_ID = '" & MergeID.ToString & "'"
                Else
                    SQL &= " WHERE " & BuildFilter(dgOwner)
                End If
                strCommand = "Owner"
                strTable = "Owner"
                strTableKey = "Owner_ID"

            ElseIf btnVendor.Checked Then
                SQL = "Select * from Vendor"
                Filter = ""
                ' With bMerge False no WHERE is added, so every vendor is merged.
                If Not bMerge Then
                Else
                    SQL &= " WHERE " & BuildFilter(dgvendor)
                End If
                strCommand = "Vendor"
                strTable = "Vendor"
                strTableKey = "ID"

            ElseIf btnProp.Checked Then
                SQL = "SELECT Property.*, Unit.* "
                SQL &= "FROM Unit INNER JOIN Property ON Property.ID = Unit.Property_ID "
                If Not bMerge Then
                    SQL &= " WHERE Property.ID = '" & MergeID.ToString & "'"
                Else
                    SQL &= " WHERE " & BuildFilter(dgProp)
                End If
                ' This branch leaves strCommand unset; Nothing compares unequal to "Lease", so
                ' property records still get AddUserData.
                strTable = "Property"
                strTableKey = "Property_ID"
            End If
            ' A non-blank gSQL replaces whatever statement the branches built. Load clears gSQL,
            ' so only a statement set after loading takes effect here.
            If gSQL.Trim.Length > 0 Then
                SQL = gSQL
                ' A query-builder statement reads one table, whose own key is ID.
                strTableKey = "ID"
            End If

            dbengine.SystemDB = "System.mdw"

            lProgress = Min(100, lProgress + 5)
            updateStatus("Creating Temporary database...", lProgress)

            db1 = dbengine.OpenDatabase(dbpath)

            ' The old file is removed first because DAO's CreateDatabase fails when the file
            ' already exists; if Kill fails, the method returns False.
            If System.IO.File.Exists(outpath) Then
                Try
                    Kill(outpath)
                Catch ex As Exception
                    MsgBox("Unable to delete temporary database.", , "BRIDEVIK Mail Merge")
                    db1.Close()
                    db1 = Nothing
                    Return False
                End Try
            End If
            db = dbengine.CreateDatabase(outpath, ";LANGID=0x0409;CP=1252;COUNTRY=0")
            ' The dynaset is opened on the source database; a statement DAO rejects throws here
            ' and lands in the outer Catch.
            rs1 = db1.CreateDynaset(SQL)

            tdfTable = New DAO.TableDef
            ' set output table name

            tdfTable = db.CreateTableDef("Merge")


            '   Add fields to Merge address table.

            Dim FieldCount As Integer = 0
            Dim StartField As Integer
            Dim EndField As Integer
            Dim FldName As String
            Dim strFromTable As String
            ' strFromTable starts as the word after FROM. InStr is one-based, so adding 5 skips
            ' FROM and one more character. For "Select * from Vendor", FROM is at 10, StartField
            ' is 15, no space follows, EndField becomes 21, and Substring(14, 6) gives Vendor. A
            ' trailing comma, as in "FROM A, B", is then dropped.
            StartField = InStr(SQL.ToUpper, "FROM") + 5
            EndField = InStr(StartField, SQL, " ")


            If EndField > 0 Then
            Else
                EndField = SQL.Length + 1
            End If
            strFromTable = SQL.Substring(StartField - 1, EndField - StartField)
            If strFromTable.Substring(strFromTable.Length - 1, 1) = "," Then
                strFromTable = strFromTable.Substring(0, strFromTable.Length - 1)
            End If
            If rs1.Fields.Count > 0 Then
                ' Each column's name without its table prefix is tested first: any name containing
                ' ID, CLOSE or UPDATE, in any letter case, is left out of the Merge table.
                For Each fldIn As DAO.Field In rs1.Fields

                    If fldIn.Name.Contains(".") Then
                        ' trim tablename.field.name to field.name
                        lStartPos = InStr(fldIn.Name, ".")
                        FldName = fldIn.Name.Substring(lStartPos)
                        ' strFromTable follows the prefix of the latest qualified column, so an
                        ' unqualified column takes the table of the qualified column before it, or
                        ' the word after FROM if none came first.
                        If fldIn.Name.Substring(0, lStartPos - 1) <> strFromTable Then
                            strFromTable = fldIn.Name.Substring(0, lStartPos - 1)
                        End If
                    Else
                        FldName = fldIn.Name
                    End If


                    If FldName.ToUpper.Contains("ID") = False And FldName.ToUpper.Contains("CLOSE") = False And FldName.ToUpper.Contains("UPDATE") = False Then
                        FieldCount += 1

                        FldName = ""
                        If FieldCount > 1 Then
                            strSQL &= ", "
                        End If

                        If fldIn.Name.Contains(".") Then
                            ' trim tablename.field.name to field.name
                            lStartPos = InStr(fldIn.Name, ".")
                            FldName = fldIn.Name.Substring(lStartPos)
                            If fldIn.Name.Substring(0, lStartPos - 1) <> strFromTable Then
                                strFromTable = fldIn.Name.Substring(0, lStartPos - 1)
                            End If
                        Else
                            FldName = fldIn.Name
                        End If
                        ' Merge columns are named Table_Field. For example, Tenant.Name becomes
                        ' Tenant_Name, and Phone under prefix Vendor becomes Vendor_Phone. The
                        ' copy loop below splits this name again after the table name.
                        FldName = strFromTable & "_" & FldName
                        strSQL &= FldName

                        ' A duplicate name only raises a message box; DAO then refuses the second
                        ' Append, the Catch prints the error, and the earlier column of that name
                        ' is kept.
                        For FieldIndex As Integer = 0 To tdfTable.Fields.Count - 1
                            If tdfTable.Fields(FieldIndex).Name = FldName Then
                                MsgBox("error:" & FldName)
                            End If
                        Next
                        Try
                            ' Each Merge column copies the source column's DAO type and size.
                            tdfTable.Fields.Append(tdfTable.CreateField(FldName, fldIn.Type, fldIn.Size))
                        Catch ex As Exception
                            Debug.Print(FldName & ": " & ex.Message)
                        End Try

                    End If

                Next fldIn

                ' AddUserFields gets the definition before it is appended, so any columns it adds
                ' are created along with the table.
                AddUserFields(tdfTable, db1, strTable)
                db.TableDefs.Append(tdfTable)
                tdfTable = Nothing
                ' open new table for output.
                rs = db.OpenRecordset("Merge")

                ' A DAO dynaset's RecordCount covers only rows visited so far; moving to the last
                ' record and back makes it the full count, which the progress step divides by.
                If rs1.RecordCount > 0 Then
                    rs1.MoveLast()
                    rs1.MoveFirst()

                End If

            End If
            ' Each copied record advances the status value by 50 / RecordCount, so the copy takes
            ' the bar 50 further whatever the count. For example, 200 records add 0.25 per record.
            lIncrementCounter = (50 / rs1.RecordCount)

            ' With no source rows the loop never runs, the Merge table stays empty and the result
            ' is False.
            StartPoint = ProgressBar1.Value
            ' copy data to output file

            Do While Not rs1.EOF
                StartPoint = StartPoint + lIncrementCounter
                updateStatus("Gathering data...", StartPoint)
                rs.AddNew()
                iFieldCount = 1
                strField = ""

                strUserTable = ""
                strUser = ""
                fldData = ""
                ' Each Merge column is filled from the source column it was built from. An error
                ' on one column, such as a name that does not split back to a source field, is
                ' swallowed, and that column stays empty for this record.
                For Each fldVar In rs.Fields
                    Try
                        ' Splits the merge column name after its table name. For example,
                        ' Tenant_First_Name gives table Tenant and field First_Name, and
                        ' Owner_Property_Title, whose table the query names, gives table
                        ' Owner_Property and field Title. strUser rebuilds the same column name.
                        lStartPos = InStr(fldVar.Name, "_")
                        If InStr(SQL, fldVar.Name.Substring(0, InStr(lStartPos + 1, fldVar.Name & "_", "_") - 1)) > 0 Then lStartPos = InStr(lStartPos + 1, fldVar.Name, "_")
                        ' lStartPos is the one-based position of the splitting underscore, so
                        ' Substring(0, lStartPos - 1) ends before it and Substring(lStartPos)
                        ' starts after it. For Owner_Property_Title, lStartPos becomes 15, giving
                        ' Owner_Property and Title.
                        strUserTable = fldVar.Name.Substring(0, lStartPos - 1)
                        strField = fldVar.Name.Substring(lStartPos)
                        strUser = strUserTable & "_" & strField
                        fldData = strField
                        ' The source is looked up by the qualified Table.Field form where the
                        ' query has it (a name that joined tables share), else by the bare name.
                        For Each fldIn As DAO.Field In rs1.Fields
                            If fldIn.Name = strUserTable & "." & strField Then fldData = fldIn.Name
                        Next
                        ' Null source values are skipped, leaving the new row's column at its
                        ' default.
                        If IsDBNull(rs1.Fields(fldData).Value) = False Then

                            Select Case rs.Fields(strUser).Type
                                ' Type 10 is DAO's text type. Text is written only when it
                                ' compares greater than an empty string, so empty strings are not
                                ' copied.
                                Case 10
                                    If rs1.Fields(fldData).Value > "" Then
                                        rs.Fields(strUser).Value = rs1.Fields(fldData).Value.ToString
                                    End If
                                Case Else
                                    rs.Fields(strUser).Value = rs1.Fields(fldData).Value
                            End Select
                        End If
                        Debug.Print(fldData)
                    Catch ex As Exception
                    End Try
                Next fldVar

                ' Leases get no user data. For the other types, a non-null key is cut to the 35
                ' characters from offset 8 of its text before AddUserData gets it. Key text
                ' shorter than 43 characters makes Substring throw, and the outer Catch ends the
                ' build.
                If Not strCommand = "Lease" Then
                    If IsDBNull(rs1.Fields(strTableKey).Value) = False Then
                        AddUserData(rs, db1, strTable, rs1.Fields(strTableKey).Value.ToString.Substring(8, 35))
                    End If
                End If


                ' AddUserData receives rs while the new row is still pending, and this Update
                ' saves that row before the source moves on.
                rs.Update(1, False)

                rs1.MoveNext()

            Loop

            ' Success is judged on output rows, so a query that returns nothing gives False even
            ' though the file was created.
            If rs.RecordCount = 0 Then
                BuildDatabase = False
            Else
                BuildDatabase = True
            End If

        Catch ex As Exception
            MsgBox(fldData & ": " & ex.Message)
        End Try

        ' Recordsets are closed before the databases they belong to.
        If rs Is Nothing = False Then rs.Close()
        If rs1 Is Nothing = False Then rs1.Close()
        If db Is Nothing = False Then db.Close()
        If db1 Is Nothing = False Then db1.Close()
        rs1 = Nothing
        rs = Nothing
        db1 = Nothing
        db = Nothing
    End Function
    ''' <summary>
    ''' Runs from the record-type buttons' CheckedChanged events. It reads only which button is
    ''' checked now, so a run for the button being cleared and one for the button being set end in
    ''' the same state. It hides every grid, shows the chosen type's grid, and picks the title,
    ''' using association wording when the checkbook's Business value is 1.
    ''' </summary>
    Public Sub SelectOption()
        Dim SQL, MergeArg As String
        RootPath = guBasePath

        dgvendor.Visible = False
        dgtenant.Visible = False
        dgProp.Visible = False
        dgOwner.Visible = False
        dgLeases.Visible = False
        If btnOwner.Checked Then
            SQL = "OwnerBoard"

            dgOwner.Visible = True
            If BRIDEVIK.frmMain.CheckBookBindingSource.Current("Business") = 1 Then
                title = "Board"
            Else
                title = "Owner"
            End If

        ElseIf btnLease.Checked Then
            SQL = "PropertyAssoc"
            dgLeases.Visible = True
            title = "Lease"
        ElseIf btnProp.Checked Then
            SQL = "PropertyAssoc"

            dgProp.Visible = True
            If BRIDEVIK.frmMain.CheckBookBindingSource.Current("Business") = 1 Then
                title = "Association"
            Else
                title = "Property"
            End If
        ElseIf btnTenant.Checked Then
            SQL = "TenantMember"

            dgtenant.Visible = True
            If BRIDEVIK.frmMain.CheckBookBindingSource.Current("Business") = 1 Then
                title = "Member"
            Else
                title = "Tenant"
            End If
        ElseIf btnVendor.Checked Then

            title = "Vendor"
            SQL = "Vendor"
            dgvendor.Visible = True
        ElseIf btnCustom.Checked Then
            SQL = "Custom"
            title = "Custom"
        End If

        ' Here SQL is only a folder name. Lease and Property share PropertyAssoc, and an owner
        ' merge gets RootPath combined with Documents\OwnerBoard.
        MergeArg = "Documents\" & SQL
        ' The status filter applies only to tenants and resets to Active each time the type
        ' changes.
        cmbStatus.Visible = btnTenant.Checked
        cmbStatus.Text = "Active"
        Label15.Visible = cmbStatus.Visible
        folderpath = IO.Path.Combine(RootPath, MergeArg)

        ' Clearing the document path raises TextChanged, which hides Next and Finish until a new
        ' document is chosen.
        TextBox1.Text = ""

    End Sub



    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        updatePage2()
    End Sub


    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        updatePage2()
    End Sub

    ''' <summary>
    ''' With RadioButton1 the document comes from btnFile, the box is read-only and the wizard goes
    ''' on with Next. With RadioButton2 the output folder controls show and the wizard ends with
    ''' Finish. Both need a non-blank document path, and each run hides the progress bar and status.
    ''' </summary>
    Public Sub updatePage2()

        Label6.Visible = RadioButton2.Checked
        TextBox2.Visible = RadioButton2.Checked
        btnPath.Visible = RadioButton2.Checked
        TextBox1.ReadOnly = RadioButton1.Checked
        btnFile.Visible = RadioButton1.Checked


        ' For example, with only spaces in TextBox1 and RadioButton2 checked, the trimmed length
        ' is 0, so Finish stays hidden.
        WizardPage5.HasFinishButton = TextBox1.Text.Trim.Length > 0 And RadioButton2.Checked
        WizardPage5.HasNextButton = TextBox1.Text.Trim.Length > 0 And RadioButton1.Checked
        ProgressBar1.Visible = False
        lblStatus.Visible = False

    End Sub


    ''' <summary>
    ''' Lets the user pick one existing .doc file. OK puts its path in TextBox1, whose TextChanged
    ''' refreshes the buttons, and Cancel leaves the path as it was. Both branches start the dialog
    ''' in temp.
    ''' </summary>
    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        With OpenFileDialog1
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Open Merge Document"
            .AddExtension = True
            .Filter = "Word Merge Documents (*.doc)|*.doc"
            .FileName = ""
            If IsDBNull(folderpath) = False Then
                .InitialDirectory = temp
            Else
                .InitialDirectory = temp
            End If

        End With
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName

        End If
    End Sub

    ''' <summary>
    ''' Opens the folder dialog at folderpath, the Documents subfolder SelectOption chose for the
    ''' current type, and writes the chosen folder into TextBox2 on OK.
    ''' </summary>
    Private Sub btnPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPath.Click
        If IsDBNull(folderpath) = False Then
            FolderBrowserDialog1.SelectedPath = folderpath
        Else
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        End If

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub

    Private Sub btnTenant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTenant.CheckedChanged
        SelectOption()
    End Sub

    Private Sub btnVendor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.CheckedChanged
        SelectOption()
    End Sub
    Private Sub btnCustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustom.CheckedChanged
        SelectOption()
    End Sub
    Private Sub btnOwner_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOwner.CheckedChanged
        SelectOption()
    End Sub


    ''' <summary>
    ''' Re-enables the main form's menus whenever this form closes.
    ''' </summary>
    Private Sub frmMailMerge_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        BRIDEVIK.frmMain.EnableMenus()
    End Sub

    Private Sub frmMailMerge_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
    End Sub

    Private Sub frmMailMerge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Constraints are off because each table is filled on its own, so rows may refer to tables
        ' filled later.
        Me._2008dataDataSet.EnforceConstraints = False


        ' Each adapter gets the shared connection string before its Fill uses it.
        TenantTableAdapter.Connection.ConnectionString = DataConnection
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        VendorTableAdapter.Connection.ConnectionString = DataConnection
        Owner_PropertyTableAdapter.Connection.ConnectionString = DataConnection

        LeasesTableAdapter.Connection.ConnectionString = DataConnection
        LeasesTableAdapter.Fill(Me._2008dataDataSet.Leases)
        TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)

        Owner_PropertyTableAdapter.Fill(Me._2008dataDataSet.Owner_Property)
        VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)
        ' All grids take dgOwner's place and size, so SelectOption's visibility switch swaps one
        ' grid for another in the same spot.
        dgvendor.Location = dgOwner.Location
        dgtenant.Location = dgOwner.Location
        dgProp.Location = dgOwner.Location
        dgLeases.Location = dgOwner.Location
        dgvendor.Size = dgOwner.Size
        dgProp.Size = dgOwner.Size
        dgtenant.Size = dgOwner.Size
        dgLeases.Size = dgOwner.Size
        gSQL = ""
        ' For a condo checkbook the buttons are renamed and stacked 48 pixels apart, Property is
        ' preselected and Leases are hidden.
        If BRIDEVIK.frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then
            btnProp.Text = "Association"
            btnProp.Top = 36
            btnOwner.Text = "Board"
            btnOwner.Top = 84
            btnTenant.Text = "Member"
            btnTenant.Top = 132
            Label1.Text = "Create covenants, letters and forms for your Associations"
            Label3.Text = "Create letters, forms and documents for your Board"
            Label2.Text = "Create notices, and letters, forms for your members"
            btnProp.Checked = True
            Label16.Visible = False
            btnLease.Visible = False
        Else
            Label16.Visible = True
            btnLease.Visible = True
        End If
        ' The selectors are tied to the current checkbook's ID only when a checkbook is current.
        If BRIDEVIK.frmMain.CheckBookBindingSource.Current Is Nothing = False Then
            Me.UsrCkSelect1.Checkbook = BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID")
            Me.UsrPropSelect1.Group = BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID")
        End If

        ' An unset check cell displays as ticked, so rows appear selected until the user clears
        ' them; CheckNullCells then runs on each grid.
        dgOwner.Columns("chkOwner").DefaultCellStyle.NullValue = True
        CheckNullCells(dgOwner)
        dgvendor.Columns("chkVendor").DefaultCellStyle.NullValue = True
        CheckNullCells(dgvendor)
        dgtenant.Columns("chkTenant").DefaultCellStyle.NullValue = True
        CheckNullCells(dgtenant)
        dgProp.Columns("chkProp").DefaultCellStyle.NullValue = True
        CheckNullCells(dgProp)
    End Sub



    ''' <summary>
    ''' Mirrors the document path into TextBox3 and refreshes the wizard buttons.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        updatePage2()
        TextBox3.Text = TextBox1.Text
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
    End Sub

    Private Sub dgOwner_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgOwner.CellFormatting
    End Sub

    Private Sub dgtenant_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgtenant.CellFormatting
        ' Column 1 shows the property name looked up from the row's Property_Id instead of the
        ' stored value. Mono formats a new row before its cells hold their values.
        If e.ColumnIndex = 1 AndAlso dgtenant.Rows(e.RowIndex).Cells("Property_Id").Value IsNot Nothing Then
            e.Value = FindPropertyname(PropertyBindingSource, dgtenant.Rows(e.RowIndex).Cells("Property_Id").Value.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Ticks column 0 in every row of the grid now shown. Grids are tried in the order Owner,
    ''' Vendor, Tenant, Property, Leases. With none shown, as for Custom, nothing happens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dg As DataGridView
        If dgOwner.Visible Then
            dg = dgOwner
        ElseIf dgvendor.Visible Then
            dg = dgvendor
        ElseIf dgtenant.Visible Then
            dg = dgtenant
        ElseIf dgProp.Visible Then
            dg = dgProp
        ElseIf dgLeases.Visible Then
            dg = dgLeases
        End If
        If dg Is Nothing Then Exit Sub
        For Each row As DataGridViewRow In dg.Rows
            row.Cells(0).Value = True
        Next

    End Sub

    ''' <summary>
    ''' Picks the grid the same way as Button1_Click but clears every row's check cell.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dg As DataGridView
        If dgOwner.Visible Then
            dg = dgOwner
        ElseIf dgvendor.Visible Then
            dg = dgvendor
        ElseIf dgtenant.Visible Then
            dg = dgtenant
        ElseIf dgProp.Visible Then
            dg = dgProp
        ElseIf dgLeases.Visible Then
            dg = dgLeases
        End If
        If dg Is Nothing Then Exit Sub
        For Each row As DataGridViewRow In dg.Rows
            row.Cells(0).Value = False
        Next
    End Sub

    Private Sub UsrPropSelect1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrPropSelect1.Load

    End Sub

    Private Sub UsrPropSelect1_PropertiesSelected(ByVal Selection As Integer) Handles UsrPropSelect1.PropertiesSelected
        SetFilter(Selection)
    End Sub
End Class
