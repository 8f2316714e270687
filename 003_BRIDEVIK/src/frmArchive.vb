' Moves records out of the current checkbook's database into a separate archive file, then deletes
' them from the source. The combo box picks tenants or transactions; that choice sets the
' explanation text, the default archive path and whether the cutoff date is shown, and OK runs
' CreateArchive. CreateArchive starts a new archive from model.mdb when the target file is
' missing, opens the main database through DAO, and copies rows with INSERT INTO ... IN before
' deleting them. Most statements are limited to the Group_ID of the checkbook selected on frmMain.
' On success the form closes after a short pause; on failure it stays open with a failure message,
' and closing it re-enables the main form's menus.
Imports DAO

Public Class frmArchive

    Sub CreateArchive()
        ' Either Catch block sets this flag, and it decides between reporting failure and closing
        ' the form.
        Dim bError As Boolean = False
        Dim DBEngine As New DAO.DBEngine
        Dim myDatabase As DAO.Database
        Dim strGroupID As String

        ' Declare our working recordset
        Dim rs As Recordset
        Dim sSQL As String
        Dim dStep As Double
        Dim lRecordCount As Integer
        Dim sParentID As String

        Dim sArchiveLocation As String
        sArchiveLocation = txtArchiveLocation.Text
        ' Single quotes are doubled so the path can sit inside the quoted IN '...' clause; for
        ' example, O'Brien.arc becomes O''Brien.arc.
        Dim sArchiveSQL As String = sArchiveLocation.Replace("'", "''")
        lblStatus.Visible = True
        ProgressBar1.Visible = True
        btnOk.Enabled = False

        ' A new archive starts as a copy of model.mdb, so the tables that INSERT INTO ... IN expects
        ' already exist there. An archive file already there is added to.
        If Not System.IO.File.Exists(sArchiveLocation) Then FileCopy(System.IO.Path.Combine(guSystemPath, "model.mdb"), sArchiveLocation)

        ' The workgroup file has to be set on the engine before OpenDatabase is called.
        DBEngine.SystemDB = "System.mdw"
        myDatabase = DBEngine.OpenDatabase(gBRIDEVIKDatabase)

        ' The checkbook ID is wrapped in braces in every Group_ID filter below, which Jet reads as
        ' a GUID literal.
        strGroupID = frmMain.CheckBookBindingSource.Current("ID").ToString

        If ComboBox1.Text.Contains("Tenant") Then
            Try
                rs = myDatabase.OpenRecordset("Select * from Tenant where Status = 3 and Group_ID = {" & strGroupID & "}")
                ' MoveLast makes RecordCount cover every row, not only the rows visited so far.
                ' dStep then splits 100 across the tenants; for example, 8 tenants give 12.5 per
                ' tenant.
                rs.MoveLast()
                lRecordCount = rs.RecordCount
                dStep = 100 / lRecordCount
                ProgressBar1.Value = 0
                ' Copy Tenant Records first
                Dim sLocation As String
                ' All matching tenant rows are copied in one statement before the loop, and the
                ' loop then handles each tenant's child tables.
                sLocation = "insert into Tenant in '" & sArchiveSQL & "' select * from Tenant where Status = 3 and Group_ID = {" & strGroupID & "}"
                myDatabase.Execute(sLocation)

                rs.MoveFirst()
                Do Until rs.EOF
                    ' ProgressBar.Value is an Integer, so each rounded sum is capped at 100. With
                    ' 3 tenants the values are 33, 66 and 99.
                    ProgressBar1.Value = Min(100, ProgressBar1.Value + dStep)
                    lblStatus.Text = "Archiving " & rs.Fields("Displayname").Value
                    ' Takes the 38 characters that start at index 6 of the ID's string form and
                    ' puts them into the SQL without quotes, so that text must already be a
                    ' literal Jet accepts.
                    sParentID = rs.Fields("ID").Value.ToString.Substring(6, 38)
                    ' Every child table is copied before any delete for this tenant runs.
                    ' Attachments is matched on Tenant_ID alone, with no Group_ID filter.
                    sLocation = "insert into Tcharge in '" & sArchiveSQL & "' select * from Tcharge where Tenant_ID = " & sParentID & " and Group_ID = {" & strGroupID & "}"
                    myDatabase.Execute(sLocation)
                    sLocation = "insert into UserFields in '" & sArchiveSQL & "' select * from UserFields where Tenant_ID = " & sParentID & " and Group_ID = {" & strGroupID & "}"
                    myDatabase.Execute(sLocation)
                    sLocation = "insert into Attachments in '" & sArchiveSQL & "' select * from Attachments where Tenant_ID = " & sParentID
                    myDatabase.Execute(sLocation)
                    sLocation = "insert into TenantAlternates in '" & sArchiveSQL & "' select * from TenantAlternates where Tenant_ID = " & sParentID & " and Group_ID = {" & strGroupID & "}"
                    myDatabase.Execute(sLocation)
                    ' Now remove them from original Database
                    sSQL = "delete from Tcharge where Tenant_ID = " & sParentID & " and Group_ID = {" & strGroupID & "}"
                    myDatabase.Execute(sSQL)
                    sSQL = "delete from Attachments  where Tenant_ID = " & sParentID
                    myDatabase.Execute(sSQL)
                    sSQL = "delete from UserFields  where Tenant_ID =" & sParentID & " and Group_ID = {" & strGroupID & "}"
                    myDatabase.Execute(sSQL)
                    sSQL = "delete from TenantAlternates where Tenant_ID = " & sParentID & " and Group_ID = {" & strGroupID & "}"
                    myDatabase.Execute(sSQL)
                    ' Deleting through the recordset removes the live Tenant row. MoveNext then
                    ' lands on the next tenant, and the loop ends at EOF after the last one.
                    rs.Delete()
                    rs.MoveNext()

                Loop
            Catch e As Exception
                ' Any exception ends the loop. Tenants already handled stay archived and deleted,
                ' and the remaining tenants are left in place.
                bError = True
            End Try
            rs.Close()
        Else
            ' Archiving Transactions
            Try
                ProgressBar1.Value = 10
                lblStatus.Text = "Archiving Transactions"
                Dim sLocation As String
                ' Jet reads #...# date literals in month/day order, so the date is formatted with
                ' the invariant culture. The < comparison keeps transactions dated on the cutoff
                ' day itself.
                sLocation = "insert into Trans in '" & sArchiveSQL & "' select * from Trans where Trans_Date < #" & DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and Group_ID = {" & strGroupID & "}"
                myDatabase.Execute(sLocation)

                ' The delete uses the same cutoff and group as the insert, so it removes exactly
                ' the rows that were just copied.
                sSQL = "delete from Trans where Trans_Date < #" & DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and Group_ID = {" & strGroupID & "}"
                myDatabase.Execute(sSQL)

                ProgressBar1.Value = 100
            Catch ex As Exception
                bError = True
            End Try

        End If

        myDatabase.Close()
        rs = Nothing
        myDatabase = Nothing
        DBEngine = Nothing

        If bError = True Then
            lblStatus.Text = "Archiving function failed."
        Else
            lblStatus.Text = "Archive function complete."
            ' Refresh paints the completion message before Sleep blocks the UI thread for one
            ' second, and then the form closes.
            Me.Refresh()
            System.Threading.Thread.Sleep(1000)
            Me.Close()
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The cutoff date is shown only for the transactions choice, since only that branch of
        ' CreateArchive reads it.
        Label2.Visible = ComboBox1.Text.Contains("Transactions")
        DateTimePicker1.Visible = Label2.Visible

        Dim sPath As String = guArchivesPath
        Dim sFileName As String

        If ComboBox1.Text.Contains("Tenant") Then
            Label3.Text = "This will remove all Tenants with an 'Inactive' Status, and store them in an Archive file. These tenants can be retrieved at a later date, if you choose."
            sFileName = "Tenant Archive.arc"
        Else
            Label3.Text = "This will remove all transactions before the first of this fiscal year, and store them in an Archive file. These transactions can be retrieved at a later date, if you choose."
            sFileName = "Transaction Archive.arc"
        End If

        ' The default path is rebuilt on every selection change, so it replaces any path picked
        ' earlier with the browse dialog.
        txtArchiveLocation.Text = guArchivesPath + "\" + sFileName

    End Sub

    ''' <summary>
    ''' Runs on every close, including after a successful archive and after Cancel.
    ''' </summary>
    Private Sub frmArchive_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' make sure that the main form goes back to normal
        frmMain.EnableMenus()
    End Sub

    Private Sub frmArchive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Archive from Checkbook '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name") & "'"
        ' Defaults the cutoff to the checkbook's fiscal year start, which matches the transactions
        ' explanation text.
        DateTimePicker1.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        ' make sure that choices are enabled
        If ComboBox1.SelectedIndex = -1 Then ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
        Exit Sub

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The archive runs synchronously on the UI thread, so the form does not respond to input
        ' until CreateArchive returns.
        CreateArchive()

    End Sub

    Private Sub btnFindImportFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindImportFile.Click
        Dim sFilter As String
        Dim sTitle As String
        Dim sFilename As String
        If ComboBox1.Text.Contains("Tenant") Then
            sTitle = "Create Tenant Archive"
            sFilter = "Save Tenant Archive (*.arc) | *.arc"
            sFilename = "Tenant Archive.arc"
        Else
            sTitle = "Create Transaction Archive"
            sFilter = "Save Transaction Archive (*.arc) | *.arc"
            sFilename = "Transaction Archive.arc"
        End If

        With SaveFileDialog1
            .InitialDirectory = guArchivesPath
            ' Lets the user type a new file name. If an existing file is chosen, CreateArchive
            ' adds to it instead of replacing it.
            .CheckFileExists = False
            .Title = sTitle
            .AddExtension = True
            .Filter = sFilter
            .FileName = sFilename
        End With

        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            txtArchiveLocation.Text = SaveFileDialog1.FileName
        End If

    End Sub

    Private Sub txtArchiveLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArchiveLocation.TextChanged
        ' OK is enabled only while the path box holds some non-whitespace text.
        btnOk.Enabled = txtArchiveLocation.Text.Trim > ""
    End Sub
End Class
