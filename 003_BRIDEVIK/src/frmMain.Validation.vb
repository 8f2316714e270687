' Opens a database file as the form's current data source and opens the child windows that work on
' it. ValidateDatabase saves pending dbDefault edits, then checks the file, other sessions (for
' STANDARD and EXPRESS editions), the older import format, the file format and the edition limits.
' It then points the table adapters at the file, fills the dataset, runs the login and restores
' the last checkbook and property. On success it sets the posting date and records the path in
' gBRIDEVIKDatabase; otherwise it disposes the adapters and binding sources. The Display routines
' show MDI children, and those that read CheckBookBindingSource or PropertyBindingSource need a
' loaded database with a current row. MdiChildActivate rebinds each new child's controls once.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public Function ValidateDatabase(Optional ByVal NewDB As String = "") As Boolean
        ' Holds the login result from ShowLogin, which is the only place it can become True; it
        ' picks between the success block and the reset block near the end.
        Dim bRet As Boolean = False

        ' Stays set through the checks and fills. It is cleared just before the login and again
        ' after the checks, but the early Exit Function paths leave without reaching either line.
        bDatabaseLoading = True
            Cursor = Cursors.WaitCursor
            FileToolStripMenuItem.HideDropDown()
            My.Application.DoEvents()
        Try


            ' Before a different file is opened, pending edits to the current dbDefault row are
            ' saved and reloaded. Any error is swallowed so that a failed save doesn't stop the
            ' open.
            If dbDefaultBindingSource IsNot Nothing Then
                Try
                    ValidateActive(Me)
                    dbDefaultBindingSource.EndEdit()
                    dbDefaultTableAdapter.Update(_2008dataDataSet.dbDefault)
                    dbDefaultTableAdapter.Fill(Me._2008dataDataSet.dbDefault)
                Catch ex As Exception
                End Try
            End If
            ' gBRIDEVIKDatabase is cleared here and set again only on success, so a failed open leaves
            ' no current database.
            gBRIDEVIKDatabase = ""


            ValidateDatabase = False
            progressbar.Visible = True
            lblstatus.Visible = True

            UpdateProgressbar(0, "Opening database...")
            DatabasToolStripMenuItem.Text = "Database: None"
            CloseScreens(Me)
            My.Application.DoEvents()
            ' An empty argument falls back to the first history entry, so a call with no argument
            ' reopens the most recent database.
            If NewDB = "" Then
                'Use the MRU
                NewDB = History(0).FullPath
            End If

            If NewDB > "" Then

                'Validate the Database existence 
                If Not File.Exists(NewDB) Then
                    DisposeAll()
                    MsgBox("The database '" & NewDB & "' was not found. Please select another.", , Nothing)
                Else
                ' The session check runs only for these two editions; other editions go straight
                ' to the format checks.
                If gSerialrecord.Edition = Edition.STANDARD Or gSerialrecord.Edition = Edition.EXPRESS Then
                    'Check for multi users
                    DataConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & NewDB & "';Jet OLEDB:System Database=system.mdw"

                    ' The Finally below closes this connection on every path out of the check,
                    ' including the Exit Function when other sessions are found.
                    Dim DBConnection As New OleDb.OleDbConnection(DataConnection)
                    DBConnection.Open()
                    Try
                    'GetOleDbSchemaTables in OLE DB uses two parameters:
                    Dim schemaGuid As New Guid("947bb102-5d43-11d1-bdbf-00c04fb92675")
                    Dim sLocalName As String = My.Computer.Name
                    Dim iCount As Integer = 0
                    Dim schemaTable As DataTable = DBConnection.GetOleDbSchemaTable(schemaGuid, Nothing)
                    ' Counts schema rows whose first column doesn't contain this computer's name.
                    ' For example, two rows from this machine and one from another give iCount =
                    ' 1, which shows frmUsers and returns False.
                    For n As Long = 0 To schemaTable.Rows.Count - 1
                        If Not schemaTable.Rows(n)(0).ToString.Contains(sLocalName) Then
                            iCount = iCount + 1
                        End If
                    Next
                    If iCount > 0 Then
                        frmUsers.lblWarning.Visible = True
                        frmUsers.Label1.Text = "Users logged in to '" & GetName(NewDB).Trim & "'"
                        frmUsers.Label1.Refresh()

                        frmUsers.ShowDialog()
                        EnableInterface()
                        lblstatus.Text = "Open Database Failed"
                        ' Returns False (set above) without reaching the common reset block at the
                        ' end of the Try.
                        Exit Function
                    End If
                    Finally
                        DBConnection.Close()
                    End Try
                End If
                'Check if it is the wrong data
                If Is2007(NewDB) Then
                    ' Whether or not the import is accepted, the function then returns False, so
                    ' the old-format file is never opened as the current database.
                    If MsgBox("This database appears to be in the BRIDEVIK 2007/Classic format. Do you want to import it now?", MsgBoxStyle.YesNo, "Import BRIDEVIK 2007 Database") = MsgBoxResult.Yes Then
                        Cursor.Current = Cursors.WaitCursor
                        Dim Wiz As frmImport
                        ' Uses the default instance of frmImport, hidden while it is set up:
                        ' option 5 is checked, the wizard is moved to page 5 and the source path
                        ' is filled in before it is shown modally.
                        Wiz = frmImport
                        Wiz.StartPosition = FormStartPosition.CenterScreen
                        Wiz.Hide()
                        Wiz.RadioButton5.Checked = True
                        Wiz.WizardTemplate1_OnMoveNext(frmImport.WizardPage5)
                        Wiz.txtSourceDatabase.Text = NewDB
                        Wiz.ShowDialog()
                        Enabled = True
                        Wiz = Nothing
                    End If
                    EnableInterface()
                    Cursor = Cursors.Default
                    Exit Function

                End If
                'Validate the version
                If VerifyFormat(NewDB, "") Then

                    DataConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & NewDB & "';Jet OLEDB:System Database=system.mdw"

                    ' The dataset, six binding sources and six adapters are built only when
                    ' CheckBookBindingSource has no DataMember. Otherwise the existing objects are
                    ' reused, and only their connection strings change below.
                    If CheckBookBindingSource.DataMember Is Nothing Then
                        _2008dataDataSet = New _2008dataDataSet
                        PropertyBindingSource = New BindingSource(components)
                        CheckBookBindingSource = New BindingSource(components)
                        dbDefaultBindingSource = New BindingSource(components)
                        UnitBindingSource = New BindingSource(components)
                        TenantBindingSource = New BindingSource(components)
                        UsersBindingSource = New BindingSource(components)
                        'Properties
                        UnitTableAdapter = New _2008dataDataSetTableAdapters.UnitTableAdapter
                        TenantTableAdapter = New _2008dataDataSetTableAdapters.TenantTableAdapter
                        PropertyTableAdapter = New _2008dataDataSetTableAdapters.PropertyTableAdapter
                        CheckBookTableAdapter = New _2008dataDataSetTableAdapters.CheckBookTableAdapter
                        dbDefaultTableAdapter = New _2008dataDataSetTableAdapters.dbDefaultTableAdapter
                        UsersTableAdapter = New _2008dataDataSetTableAdapters.UsersTableAdapter
                        ' BeginInit and EndInit bracket the setup so that the binding sources
                        ' resolve their DataMember against the dataset only after DataSource is
                        ' assigned.
                        CType(_2008dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
                        CType(PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
                        CType(UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
                        CType(TenantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
                        CType(UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()

                        '
                        'PropertyBindingSource
                        '
                        Me.PropertyBindingSource.DataMember = "Property"
                        Me.CheckBookBindingSource.DataMember = "CheckBook"
                        Me.dbDefaultBindingSource.DataMember = "dbDefault"
                        Me.UnitBindingSource.DataMember = "Unit"
                        Me.TenantBindingSource.DataMember = "Tenant"
                        Me.UsersBindingSource.DataMember = "Users"

                        Me.CheckBookBindingSource.DataSource = Me._2008dataDataSet
                        Me.dbDefaultBindingSource.DataSource = Me._2008dataDataSet
                        Me.PropertyBindingSource.DataSource = Me._2008dataDataSet
                        Me.UnitBindingSource.DataSource = Me._2008dataDataSet
                        Me.TenantBindingSource.DataSource = Me._2008dataDataSet
                        Me.UsersBindingSource.DataSource = Me._2008dataDataSet
                        '
                        '_2008dataDataSet
                        '
                        Me._2008dataDataSet.DataSetName = "_2008dataDataSet"
                        Me._2008dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

                        CType(Me._2008dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
                        CType(CheckBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
                        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
                        CType(Me.TenantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
                        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
                        CType(Me.dbDefaultBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
                        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
                    End If
                    'Change the connection string to the new one
                    PropertyTableAdapter.Connection.ConnectionString = DataConnection
                    CheckBookTableAdapter.Connection.ConnectionString = DataConnection
                    UnitTableAdapter.Connection.ConnectionString = DataConnection
                    TenantTableAdapter.Connection.ConnectionString = DataConnection
                    dbDefaultTableAdapter.Connection.ConnectionString = DataConnection
                    UsersTableAdapter.Connection.ConnectionString = DataConnection

                    ' With constraints off, the tables can be filled one by one in this order
                    ' without relations or keys rejecting rows whose related rows aren't loaded
                    ' yet.
                    _2008dataDataSet.EnforceConstraints = False
                    ' ClearBeforeFill makes each fill replace the rows from a previously opened
                    ' database instead of merging them in.
                    PropertyTableAdapter.ClearBeforeFill = True
                    CheckBookTableAdapter.ClearBeforeFill = True
                    dbDefaultTableAdapter.ClearBeforeFill = True
                    UnitTableAdapter.ClearBeforeFill = True
                    TenantTableAdapter.ClearBeforeFill = True
                    UsersTableAdapter.ClearBeforeFill = True

                    'Load the dbDefault
                    dbDefaultTableAdapter.Fill(Me._2008dataDataSet.dbDefault)

                    ' Each sort is set before its fill, so the binding source's view is ordered by
                    ' name as soon as the rows arrive.
                    CheckBookBindingSource.Sort = "CheckBook_Name ASC"
                    CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)

                    PropertyBindingSource.Sort = "Property_Name ASC"
                    PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)

                    UnitTableAdapter.Fill(_2008dataDataSet.Unit)
                    TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
                    UsersTableAdapter.Fill(_2008dataDataSet.Users)

                    'Get the checkbook and property ID from History
                    Dim sChkbook As String = ""
                    Dim sProperty As String = ""


                    ' When the edition limit is exceeded, the user is told, NewDB becomes "None"
                    ' for the title text below and bRet stays False, so the reset block disposes
                    ' the adapters.
                    If Not CheckVersionLimit(NewDB) Then
                        Dim sTemp As String = "The database '" & GetName(NewDB) & "' exceeds the limits" & vbCrLf & "of the " & StrVersion(gSerialrecord.Edition) & " Edition of BRIDEVIK."
                        sTemp = sTemp & vbCrLf & vbCrLf & "Contact LorlaRex Software to upgrade your edition."
                        MsgBox(sTemp, MsgBoxStyle.Exclamation, "BRIDEVIK Edition")
                        NewDB = "None"
                        bRet = False


                    Else
                        'Set the Database 
                        bDatabaseLoading = False

                        ' DBNull values leave the names empty, which sends control to the else
                        ' branch below that selects the first rows.
                        If Not IsDBNull(dbDefaultBindingSource.Current("Last_CkBook")) Then sChkbook = dbDefaultBindingSource.Current("Last_CkBook")
                        If Not IsDBNull(dbDefaultBindingSource.Current("Last_Property")) Then sProperty = dbDefaultBindingSource.Current("Last_Property")
                        bRet = ShowLogin(sChkbook, sProperty)

                        ' Reloaded after the login and moved to its first row, so the posting-date
                        ' logic below reads the first dbDefault row as stored at that point.
                        dbDefaultTableAdapter.Fill(Me._2008dataDataSet.dbDefault)
                        dbDefaultBindingSource.MoveFirst()

                        UpdateHistory(NewDB)
                        UpdateProgressbar(60, "")

                        ' Binding the toolbar combos to the binding sources makes a selection in a
                        ' combo move that source's position, and the other way round.
                        ddProperties.ComboBox.DataSource = PropertyBindingSource
                        ddProperties.ComboBox.DisplayMember = "Property_Name"
                        ddCheckbooks.ComboBox.DataSource = CheckBookBindingSource
                        ddCheckbooks.ComboBox.DisplayMember = "Checkbook_Name"

                        ' Find returns -1 when no row matches. For example, if saved checkbook
                        ' "Main" is found at index 2, the position becomes 2; a checkbook that
                        ' isn't found falls back to the first row, while a property that isn't
                        ' found keeps the position the fill left.
                        If sChkbook > "" Or sProperty > "" Then
                            ''find the optimal one from history
                            Dim iRowPos As Integer = CheckBookBindingSource.Find("Checkbook_name", sChkbook)
                            If iRowPos > -1 Then
                                CheckBookBindingSource.Position = iRowPos
                            Else
                                CheckBookBindingSource.MoveFirst()
                            End If
                            'Property
                            iRowPos = PropertyBindingSource.Find("Property_Name", sProperty)
                            If iRowPos > -1 Then
                                PropertyBindingSource.Position = iRowPos
                            End If
                        Else
                            CheckBookBindingSource.MoveFirst()
                            PropertyBindingSource.MoveFirst()
                            ' Setting SelectedIndex to 0 on a non-empty combo also moves
                            ' CheckBookBindingSource to its first row through the binding.
                            If ddCheckbooks.ComboBox.Items.Count > 0 Then
                                ddCheckbooks.ComboBox.SelectedIndex = 0
                            End If
                        End If

                    End If
                    ValidateDatabase = bRet
                    ' Title text: with small fonts, a 40-character path shows as "Database: " plus
                    ' the full path; a 95-character path shows as "Database: ..." plus only the
                    ' file name. Without small fonts only the file name is shown, so the "None"
                    ' set after a limit failure shows as "None".
                    Dim iLength As Integer = NewDB.Length
                    If gSize.FontSmall And iLength < 90 Then
                        DatabasToolStripMenuItem.Text = "Database: " & NewDB
                    ElseIf gSize.FontSmall Then
                        DatabasToolStripMenuItem.Text = "Database: ..." & Path.GetFileName(NewDB)
                    Else

                        DatabasToolStripMenuItem.Text = Path.GetFileName(NewDB)
                    End If
                    UpdateProgressbar(0, "")
                End If
                End If
            End If
            bDatabaseLoading = False
            ' Reached on every path that doesn't exit early, so bRet alone decides between the
            ' reset and the success setup.
            If bRet = False Then
                'This database failed to load, reset some variables
                gBRIDEVIKDatabase = Nothing 'This will force reload when select BRIDEVIK.
                NewDB = "None"
                PropertyTableAdapter.Dispose()
                dbDefaultTableAdapter.Dispose()
                CheckBookTableAdapter.Dispose()
                TenantTableAdapter.Dispose()
                UnitTableAdapter.Dispose()
                dbDefaultBindingSource.Dispose()
                CheckBookBindingSource.Dispose()
                PropertyBindingSource.Dispose()
                UnitBindingSource.Dispose()
                TenantBindingSource.Dispose()
            Else
                'Do we need to update the posting date?
                Dim dtPost As Date
                ' With UseCurrentDate set, today's date is written into the in-memory dbDefault
                ' row. Otherwise the stored PostingDate is used, or today's date if it is null.
                If dbDefaultBindingSource.Current("UseCurrentDate") Then
                    dtPost = Now
                    dbDefaultBindingSource.Current("PostingDate") = dtPost
                Else
                    If Not IsDBNull(dbDefaultBindingSource.Current("PostingDate")) Then
                        dtPost = dbDefaultBindingSource.Current("PostingDate")
                    Else
                        dtPost = Now
                    End If
                End If
                'small safety check
                If dtPost < CDate("#12/31/1950#") Then
                    dtPost = Now
                End If
                ChangePostingDate(dtPost)
                ' The path is recorded only here, after the login succeeded and the posting date
                ' was set.
                gBRIDEVIKDatabase = NewDB
                UpdateProgressbar(100, "")
            End If
            ' Both CurrentChanged handlers are run directly, with no sender or event args,
            ' whichever way the load ended.
            CheckBookBindingSource_CurrentChanged(Nothing, Nothing)
            PropertyBindingSource_CurrentChanged(Nothing, Nothing)
            EnableMenus()
            My.Application.DoEvents()
            ResumeLayout()
            progressbar.Visible = False
            lblstatus.Visible = False
            Me.Cursor = Cursors.Default

        Catch ex As System.Exception
            ' Initing is cleared on any exception. Err.Number 5 takes the DisposeAll path; any
            ' other error shows its message with the exception's Source as the caption.
            HandleError(ex)
            Initing = False
            If Err.Number = 5 Then
                'Bad database format
                DisposeAll()
                MsgBox(ex.Message)
            Else
                MsgBox(ex.Message, , ex.Source.ToString)
            End If
            EnableInterface()
            Cursor = Cursors.Default
        End Try
    End Function

    Public Sub DisplayVendor()
        ' A new instance is made on each call, so several vendor windows can be open at once.
        Dim tmp As New frmVendor

        Cursor.Current = Cursors.WaitCursor
        With tmp
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub
    Private Sub DisplayInvoices(ByVal bNew As Boolean)
        ' Uses the shared default instance of frmInvoices, so repeated calls reuse one window;
        ' StartNewInvoice runs before Show only when bNew is True.
        frmInvoices.MdiParent = Me
        Cursor.Current = Cursors.WaitCursor
        If bNew Then frmInvoices.StartNewInvoice()
        frmInvoices.StartPosition = FormStartPosition.CenterScreen
        frmInvoices.Show()
    End Sub
    Private Sub DisplayOptions(Optional ByVal Panel As String = "")
        Cursor.Current = Cursors.WaitCursor
        With frmOptions
            .StartPosition = FormStartPosition.CenterScreen
            .MdiParent = Me
            ' ShowPanel is set only for a non-empty name, so a call with no argument leaves the
            ' default instance's earlier panel choice in place.
            If Panel > "" Then .ShowPanel = Panel
            .Show()
        End With
    End Sub

    Public Sub DisplayMiscDisb(ByVal bNew As Boolean)
        Cursor.Current = Cursors.WaitCursor
        With frmMiscDisbursement
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            .SetNew = bNew
            .Show()
        End With
    End Sub

    Public Sub DisplayCheck(ByVal Type As String, ByVal NewCheck As Boolean, ByVal CheckID As Guid)
        Cursor.Current = Cursors.WaitCursor
        frmCheck.MdiParent = Me
        frmCheck.SetType = Type
        ' Guid.Empty means no target, and TargetCheck on the shared frmCheck instance is then left
        ' as it was.
        If CheckID <> Guid.Empty Then
            frmCheck.TargetCheck = CheckID
        End If
        frmCheck.StartPosition = FormStartPosition.CenterScreen
        frmCheck.SetNew = NewCheck
        frmCheck.Show()
    End Sub
    Private Sub DisplayBankReconciliation()
        Cursor.Current = Cursors.WaitCursor
        frmReconciliation.MdiParent = Me
        frmReconciliation.StartPosition = FormStartPosition.CenterScreen
        frmReconciliation.Show()
    End Sub

    Public Sub DisplayReceipt(ByVal Format As String, ByVal NewReceipt As Boolean, ByVal ReceiptsID As Guid)
        Cursor.Current = Cursors.WaitCursor
        frmReceipts.MdiParent = Me
        ' Needs a current checkbook row; with no current row, reading "ID" throws.
        frmReceipts.Group = CType(CheckBookBindingSource.Current("ID"), System.Guid)
        frmReceipts.SetType = Format
        If ReceiptsID <> Guid.Empty Then
            frmReceipts.TargetReceipt = ReceiptsID
        End If
        frmReceipts.SetNew = NewReceipt
        frmReceipts.StartPosition = FormStartPosition.CenterScreen
        frmReceipts.Show()

    End Sub

    Private Sub DisplayCheckbook()
        Cursor.Current = Cursors.WaitCursor
        With frmCheckbook
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            ' The checkbook window starts on the same row that is selected in the main form's
            ' checkbook source.
            .Position = CheckBookBindingSource.Position
            .Show()
        End With
    End Sub

    Private Sub DisplayGL()

        Dim tmp As New frmGL
        Cursor.Current = Cursors.WaitCursor
        With tmp
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            ' PropertyID is set only when a property row is current, so the ledger can open on a
            ' database with no properties.
            If PropertyBindingSource.Current IsNot Nothing Then
                .PropertyID = PropertyBindingSource.Current("ID")
            End If
            .Show()
        End With
        ' ResetBindings(False) makes bound controls re-read the current values without re-reading
        ' the schema.
        PropertyBindingSource.ResetBindings(False)

    End Sub

    Public Sub DisplayTenant(Optional ByVal TenantID As String = "")
        Dim tmp As frmTenant = New frmTenant
        Cursor.Current = Cursors.WaitCursor
        With tmp
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            ' Both the current checkbook and the current property must exist, since their IDs are
            ' cast to Guid without a check.
            .Group = CType(CheckBookBindingSource.Current("ID"), System.Guid)
            .DefaultProperty = CType(PropertyBindingSource.Current("id"), System.Guid)
            If TenantID > "" Then
                .SetTenant = TenantID
            End If
            .Show()
        End With
    End Sub
    Private Sub DisplayProperty()
        Try
            Dim ckBookID As Guid

            Dim tmp As frmProperties
            tmp = New frmProperties

            ' The ID is converted through its string form into a Guid. A missing current row
            ' throws here and is passed to HandleError below.
            ckBookID = New Guid(CheckBookBindingSource.Current("ID").ToString)

            Cursor.Current = Cursors.WaitCursor
            With tmp
                .MdiParent = Me
                .GroupID = ckBookID
                ' The child's property list is limited to the current checkbook, e.g. Group_ID
                ' ='<checkbook guid>', and takes the main form's sort and row position.
                .PropertyBindingSource.Filter = "Group_ID ='" & ckBookID.ToString & "'"
                .PropertyBindingSource.Sort = PropertyBindingSource.Sort
                .Position = PropertyBindingSource.Position
                .StartPosition = FormStartPosition.CenterScreen
                .Show()
            End With

        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub DisplayUnits()
        Dim tmp As New frmUnits
        Cursor.Current = Cursors.WaitCursor
        With tmp
            .MdiParent = Me
            ' Requires a current property row; its ID becomes the default property for new units.
            .DefaultProperty = PropertyBindingSource.Current("ID")
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
        PropertyBindingSource.ResetBindings(False)
        ' Mono's toolbar list shows no property after the reset (and closing then saves none).
        RebindProperties()
        ResumeLayout()
    End Sub

    ' Mono leaves controls inside a child's SplitContainers and tab pages without its BindingContext
    ' (bindings get no manager) and doesn't redraw grids for the fills in Load, so on a child's first
    ' activation, after Load, each control is bound again to the form's context.
    Private BoundForms As New List(Of Form)
    Private Sub frmMain_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        Dim f As Form = ActiveMdiChild
        ' Each child is rebound only on its first activation; closing it removes it from the list,
        ' so the handler keeps no reference to a closed form.
        If f Is Nothing OrElse BoundForms.Contains(f) Then Return
        BoundForms.Add(f)
        AddHandler f.FormClosed, Sub() BoundForms.Remove(f)
        ' Hands the child's own BindingContext to every control inside it, nested controls
        ' included.
        ShareBindingContext(f, f.BindingContext)
    End Sub
    Private Sub ShareBindingContext(ByVal parent As Control, ByVal context As BindingContext)
        For Each c As Control In parent.Controls
            Try
                ' Clearing the context first means the next assignment always counts as a change,
                ' even when the control already holds the same context object, so its bindings are
                ' set up again.
                c.BindingContext = Nothing
                c.BindingContext = context
            Catch ex As ArgumentException
                ' A value the control can't show (a DateTimePicker's empty date) is left unshown, as .NET does.
            End Try
            ' The recursion runs even when the assignment above threw, so controls nested under
            ' that control are still rebound.
            ShareBindingContext(c, context)
        Next
    End Sub

    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The DAO engine is created once, on the first activation, and kept afterwards with
        ' System.mdw as its system database.
        If guDBE Is Nothing Then
            guDBE = New DAO.DBEngineClass
            guDBE.SystemDB = "System.mdw"
        End If


        ' The two toolbars are redrawn only when the show-labels menu's check state differs from
        ' the value stored on the last change.
        If t <> ShowLabelsToolStripMenuItem.Checked Then
            t = ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(ToolStrip3, t)
            UpdateToolbar(BindingNavigator1, t)
        End If
    End Sub


    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub


End Class
