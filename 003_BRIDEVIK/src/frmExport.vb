' Builds two kinds of export from the main database at gBRIDEVIKDatabase, chosen by RadioButton1
' (a dated export to another workstation) or RadioButton3 (a vendor export); Button2 runs the
' checked one. The dated export copies System\Model.mdb to a chosen file, then appends to it the
' rows of each non-system table updated after the picked date. The vendor export appends the main
' database's Vendor rows to a picked .mdb and calls modGeneral.AddVendorYTD for each vendor
' against each checkbook in that file. formatinterface switches labels and visible controls
' between the modes, and txtFilePath holds a folder in the first mode but a full database path in
' the second. Both exports open DAO databases through a DBEngine using System.mdw and report
' through lblStatus and ProgressBar1.
Imports DAO
Public Class frmExport

    Public Sub CreateExport()
        'Create an Export Database
        '  Create a copy of the blank Model database
        Dim exportDatabase As String
        Dim ExportFile As String
        Dim tableErrors As Boolean
        Dim thisTable As TableDef
        Dim errors As String
        Dim incProgressStep As Double
        Dim progress As Double

        ' The export file is the folder in txtFilePath joined with the name in txtExportFile;
        ' FileCopy below overwrites an existing file once the user answers Yes.
        ExportFile = System.IO.Path.Combine(txtFilePath.Text, txtExportFile.Text)
        If System.IO.File.Exists(ExportFile) = True Then
            If MsgBox("The export file '" & ExportFile & " already exists. Do you want to replace it?", MsgBoxStyle.YesNo, "Replace Export File") = MsgBoxResult.No Then Exit Sub
        End If
        lblStatus.Visible = True
        ProgressBar1.Visible = True
        lblStatus.Text = "Creating Export file..."
        ' The blank template sits in the System folder under the parent of the application's
        ' directory, and the export file starts as a copy of it so the INSERT ... IN statements
        ' have target tables.
        exportDatabase = System.IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "System\Model.mdb")
        FileCopy(exportDatabase, ExportFile)
        errors = ""
        Dim engine As New DBEngine
        Dim xdb As Database

        tableErrors = False
        engine.SystemDB = "System.mdw"
        xdb = engine.OpenDatabase(gBRIDEVIKDatabase)
        ' The step is spread over every table, skipped ones included. For example, 40 tables gives
        ' 2.5 per table. The running total is kept unrounded and rounded to an integer only
        ' when shown, capped at Maximum.
        incProgressStep = 100 / xdb.TableDefs.Count
        ProgressBar1.Value = 0
        For Each thisTable In xdb.TableDefs
            Try
                ' Tables whose names contain msys in any case are skipped, but they still advance
                ' the progress bar.
                If thisTable.Name.ToLower.Contains("msys") = False Then
                    ' Each table is copied into the export file with an IN clause, with single
                    ' quotes in the path doubled so the quoted literal stays valid. Only rows with
                    ' Date_Update strictly after the picked date are copied, and the date goes in
                    ' as a #...# literal in month/day/year form.
                    Dim sSQL As String = "insert into " & thisTable.Name & " in '" & ExportFile.Replace("'", "''") & "' select * from " & thisTable.Name & " where Date_Update > #" & DateTimePicker1.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                    xdb.Execute(sSQL)
                End If
            Catch ex As System.Exception
                tableErrors = True
                If errors.Trim.Length > 0 Then
                    errors = errors & ", "
                End If
                errors = errors & thisTable.Name
            End Try
            progress = progress + incProgressStep
            ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, CInt(progress))
        Next thisTable

        xdb.Close()
        xdb = Nothing
        engine = Nothing
        ' Button2 stays disabled, so the export cannot be run again from this form instance.
        Button2.Enabled = False
        ' The form closes by itself only when every table copied; otherwise it stays open so the
        ' list of failed tables can be read.
        If tableErrors = True Then
            lblStatus.Text = "Export function completed, but failed on " & errors
        Else
            lblStatus.Text = "Export function complete."
            Dim i As Integer
            For i = 0 To 50000
            Next
            Me.Close()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If RadioButton1.Checked = True Then
            CreateExport()
        ElseIf RadioButton3.Checked = True Then
            ExportVendors()
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Defaults: the Exports folder beside the application folder, a file name of today's yyMMdd
    ''' followed by the main database's name and " Export.exp" (Books.mdb gives a name ending "Books
    ''' Export.exp"), and a cut-off date seven days before gPostingDate.
    ''' </summary>
    Private Sub frmExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtFilePath.Text = System.IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "Exports")
        txtExportFile.Text = Format(Now, "yyMMdd") & System.IO.Path.GetFileNameWithoutExtension(gBRIDEVIKDatabase) & " Export.exp"
        DateTimePicker1.Value = DateAdd(DateInterval.Day, -7, gPostingDate)
    End Sub

    Private Sub btnFindImportFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindImportFile.Click
        Dim path As String
        Dim fdr As FolderBrowserDialog
        Dim ofd As OpenFileDialog


        ' In the first mode a folder is picked, starting from the current txtFilePath.
        If RadioButton1.Checked = True Then ' export to another BRIDEVIK workstation
            path = GetParentPath(My.Application.Info.DirectoryPath)

            With FolderBrowserDialog1
                .SelectedPath = txtFilePath.Text
            End With

            fdr = FolderBrowserDialog1
            fdr = Nothing
            If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
                txtFilePath.Text = FolderBrowserDialog1.SelectedPath
            End If
        ElseIf RadioButton3.Checked = True Then 'vendor export
            ' The start folder is guDataPath unless My.Settings.DataPath holds a non-empty value.
            path = guDataPath
            If My.Settings.DataPath Is Nothing = False Then
                If Not (IsDBNull(My.Settings.DataPath)) Then
                    If My.Settings.DataPath > "" Then path = My.Settings.DataPath
                End If
            End If
            ofd = OpenFileDialog1
            ofd.CheckFileExists = True
            ofd.SupportMultiDottedExtensions = False
            ofd.Multiselect = False
            ofd.Title = "Find Database"
            ofd.AddExtension = True
            ofd.InitialDirectory = path
            ofd.Filter = "BRIDEVIK Databases (*.mdb)|*.mdb"
            ' FileName is reset so that a cancelled dialog leaves it empty and txtFilePath keeps
            ' its current value.
            ofd.FileName = ""
            ofd.ShowDialog()
            If ofd.FileName <> "" Then txtFilePath.Text = ofd.FileName

            ofd = Nothing
        End If
    End Sub

    Private Sub txtFilePath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilePath.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        formatinterface()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        formatinterface()
    End Sub

    ''' <summary>
    ''' Called when either radio button changes; the date picker and file-name box are shown only
    ''' for the dated export.
    ''' </summary>
    Public Sub formatinterface()
        Label2.Visible = RadioButton1.Checked
        DateTimePicker1.Visible = RadioButton1.Checked
        Label21.Visible = RadioButton1.Checked
        txtExportFile.Visible = RadioButton1.Checked

        If RadioButton1.Checked = True Then ' export to another BRIDEVIK workstation
            Label7.Text = "Export Location:"
            ' Returning to the dated export restores the folder last chosen in the folder dialog;
            ' the vendor export clears the path so a database must be picked.
            txtFilePath.Text = FolderBrowserDialog1.SelectedPath

        ElseIf RadioButton3.Checked = True Then 'vendor export
            Label7.Text = "Export to:"
            txtFilePath.Text = ""
        End If
    End Sub

    Public Sub ExportVendors()
        Dim engine As New DBEngine
        engine.SystemDB = "System.mdw"

        lblStatus.Text = "Copying Vendors..."
        ProgressBar1.Visible = True
        lblStatus.Visible = True
        lblStatus.Refresh()
        Button1.Enabled = False
        ' Both buttons are disabled during the copy; only Button1 is re-enabled afterwards.
        Button2.Enabled = False

        'Open import database
        Dim idb As Database
        Dim dsck As Recordset
        Dim newcheckbook As System.Guid
        'Open your database
        Dim db As Database
        Dim ds As Recordset
        Dim rsPayee As Recordset


        Dim i As Integer = 0
        Try
            ' The picked file is the target here: its Vendor table receives rows and its Checkbook
            ' table drives the year-to-date calls, while the main database is the source.
            idb = engine.OpenDatabase(txtFilePath.Text)
            rsPayee = idb.OpenRecordset("Vendor")
            dsck = idb.OpenRecordset("Checkbook")
            db = engine.OpenDatabase(gBRIDEVIKDatabase)
            ds = db.OpenRecordset("Vendor")

            ' The bar counts vendors, and Min below keeps the value at or under Maximum.
            ProgressBar1.Maximum = ds.RecordCount

            Do While Not ds.EOF
                Dim newID As System.Guid

                i = i + 1
                With rsPayee
                    ' The 36 characters starting at index 7 of the ID's text are parsed as a Guid;
                    ' text that is too short or not a valid Guid throws to the outer Catch and
                    ' ends the whole copy with "Copy failed."
                    newID = New System.Guid(ds.Fields!ID.Value.ToString.Substring(7, 36))
                    Try
                        .AddNew()
                        ' Fields are matched by position, not name, so both Vendor tables must
                        ' have the same field order; any field whose name contains _ID is left
                        ' unset.
                        For fld As Integer = 0 To ds.Fields.Count - 1
                            If ds.Fields(fld).Name.Contains("_ID") = False Then
                                .Fields(fld).Value = ds.Fields(fld).Value
                            End If
                        Next
                        .Update(UpdateTypeEnum.dbUpdateRegular, False)
                    Catch
                    End Try
                End With
                ' The checkbook recordset is rewound for each vendor so every vendor is paired
                ' with every checkbook in the target file.
                dsck.MoveFirst()
                Do While Not dsck.EOF
                    newcheckbook = New System.Guid(dsck.Fields!ID.Value.ToString.Substring(7, 36))
                    Try
                        modGeneral.AddVendorYTD(newcheckbook, newID, txtFilePath.Text)
                    Catch
                        ' An error from AddVendorYTD is rethrown and stops the copy at the outer
                        ' Catch.
                        Throw
                    End Try
                    dsck.MoveNext()
                Loop
                ProgressBar1.Value = modGeneral.Min(i, ProgressBar1.Maximum)
                ProgressBar1.Refresh()
                ds.MoveNext()
            Loop
            lblStatus.Text = "Done!"
        Catch
            lblStatus.Text = "Copy failed."
        End Try
        lblStatus.Refresh()
        Button1.Enabled = True

        ' Each close is wrapped separately so an object that was never opened, or one that fails
        ' to close, does not prevent the others from closing.
        Try
            dsck.Close()
        Catch : End Try
        Try
            rsPayee.Close()
        Catch : End Try
        Try
            idb.Close()
        Catch : End Try
        Try
            ds.Close()
        Catch : End Try
        Try
            db.Close()
        Catch : End Try
        dsck = Nothing
        idb = Nothing
        rsPayee = Nothing
        ds = Nothing
        db = Nothing
        engine = Nothing
    End Sub

End Class
