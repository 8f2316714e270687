''' <summary>
''' A form that splits one Access database into one copy per checkbook, using DAO. The user picks a
''' source .mdb and a target folder, and each change to either path calls enablebutton to reset the
''' controls. btnProcess_Click reads the Checkbook table. For each row it copies the whole source
''' file, deletes every row that belongs to other checkbooks, then compacts the copy through
''' Temp.mdb. InFileName and TargetPath are set during that run. The Min overloads keep progress bar
''' values in range.
''' </summary>
Public Class frmMain
    Private InFilePath As String
    Private InFileName As String
    Private TargetPath As String

    Public Sub enablebutton()
        txtDatabase.Enabled = True
        txtTarget.Enabled = True
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        Button1.Enabled = True
        Button2.Enabled = True
        ' The process button is enabled only when both the source path and the target folder are
        ' non-empty.
        btnProcess.Enabled = txtDatabase.Text.Length > 0 And txtTarget.Text.Length > 0
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "BRIDEVIK 2007 and BRIDEVIK 10 both work best with fewer checkbooks per database. Databases with one checkbook each minimize concurreny errors, reduce latency,and  are easier to manage, backup and restore."
        Label1.Text &= ControlChars.NewLine
        Label1.Text &= ControlChars.NewLine
        Label1.Text &= "This utility takes an BRIDEVIK 2007 database with several checkbooks, and splits it into multiple databases with one checkbook each."
        Label1.Text &= ControlChars.NewLine
        Label1.Text &= ControlChars.NewLine
        Label1.Text &= "New databases will be named with the name of your current database and the checkbook ID.  For example, 'MyData09.mdb' will generate 'MyData09-A.mdb'. The process takes longer for more checkbooks, so you may want to run it overnight for over 75 checkbooks or 500 tenants, or on older/slower PCs."
        ' The title shows the assembly version as Major.Minor.Build.
        Me.Text = "BRIDEVIK Database Splitter Utility " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDatabase.TextChanged
        enablebutton()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            .InitialDirectory = "C:\IPMwin"
            .FileName = ""
            .Filter = "BRIDEVIK 2007 Database (*.mdb) | *.mdb"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtDatabase.Text = .FileName
                ' The target folder defaults to the source file's folder, so the split files land
                ' next to the source.
                txtTarget.Text = System.IO.Path.GetDirectoryName(.FileName)
            End If
        End With
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        With FolderBrowserDialog1
            .SelectedPath = "C:\IPMwin"
            .RootFolder = Environment.SpecialFolder.MyComputer
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtTarget.Text = .SelectedPath
            End If
        End With
    End Sub

    Private Sub txtTarget_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTarget.TextChanged
        enablebutton()
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        txtDatabase.Enabled = False
        txtTarget.Enabled = False
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label6.Text = ""
        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
        ProgressBar1.Visible = True
        ProgressBar2.Visible = True
        btnProcess.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False

        Dim CheckbookID As String

        Dim Chkdb As DAO.Database
        Dim Chkrs As DAO.Recordset
        Dim Targetdb As DAO.Database
        Dim Targetrs As DAO.Recordset

        Dim NumCheckBooks As Integer = 0
        Dim daoEngine As New DAO.DBEngine
        ' This path is relative, so DAO resolves the workgroup file against the current working
        ' directory.
        daoEngine.SystemDB = "System.mdb"

        ' The source name without its extension becomes the prefix of every output file.
        InFileName = System.IO.Path.GetFileNameWithoutExtension(txtDatabase.Text)
        ' Refresh and DoEvents let the disabled controls repaint before long blocking work starts
        ' on the UI thread.
        Me.Refresh()
        My.Application.DoEvents()

        ' start by ensuring we ave an BRIDEVIK database, checkbook values and number of tables:
        Try
            ' Opening the Defaults table is a probe: if either the open or the table lookup fails,
            ' the run stops with a message.
            Chkdb = daoEngine.OpenDatabase(txtDatabase.Text)

            Chkrs = Chkdb.OpenRecordset("Defaults")
        Catch ex As Exception
            Label6.Text = "This does not appear to be an BRIDEVIK 2007 database."
            GoTo lbl_CloseAndExit
        End Try

        Chkrs = Chkdb.OpenRecordset("Checkbook")
        If Chkrs.RecordCount() > 0 Then

            ' With one checkbook there is nothing to split, so the run jumps to cleanup and keeps
            ' this message instead of the success text.
            If Chkrs.RecordCount = 1 Then
                Label6.Text = "Only one Checkbook found."
                GoTo lbl_CloseAndExit
            End If
            ' MoveLast makes DAO count every row, so RecordCount is the true total; MoveFirst
            ' returns to the start for the loop.
            Chkrs.MoveLast()
            Chkrs.MoveFirst()
            NumCheckBooks = Chkrs.RecordCount
            Label6.Text = NumCheckBooks.ToString & " checkbooks found. Preparing to split"
            Me.Refresh()
            My.Application.DoEvents()

            Dim tablecount As Integer
            Dim PB1step As Double
            Dim PB2step As Double
            Dim sql2 As String
            Dim tablename As String
            Dim TempFileName As String

            ' Compacted output is written here first, in the application folder, then copied over
            ' the target file.
            TempFileName = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Temp.mdb")

            ' Worked example: 4 checkbooks give 25 per finished file.
            PB2step = 100 / NumCheckBooks

            ' loop for each checkbook id:
            Try
            While Not Chkrs.EOF

                CheckbookID = Chkrs.Fields("Check_Book_Id").Value
                Dim NewFileName As String
                ' Trim drops padding from the ID, so MyData09 and "A " give MyData09-A.mdb.
                NewFileName = InFileName & "-" & CheckbookID.ToString.Trim & ".mdb"
                Label6.Text = "Creating '" & NewFileName & "'"
                Me.Refresh()
                My.Application.DoEvents()

                TargetPath = System.IO.Path.Combine(Me.txtTarget.Text, NewFileName)
                ' Overwrite is on, so output left by an earlier run is replaced.
                System.IO.File.Copy(txtDatabase.Text, TargetPath, True)
                Targetdb = daoEngine.OpenDatabase(TargetPath)

                tablecount = Targetdb.TableDefs.Count
                ' The step counts every table, system tables included, because the bar advances
                ' for each index; 20 tables give 5 per table.
                PB1step = 100 / tablecount
                ProgressBar1.Value = 0
                ProgressBar1.Refresh()

                For J As Integer = 0 To tablecount - 1

                    ' A table is skipped when its name contains "msys" anywhere, in any case.
                    If Targetdb.TableDefs(J).Name.ToLower.Contains("msys") = False Then

                        ' this is the table/query name:
                        tablename = Targetdb.TableDefs(J).Name

                        ' this builds the WHERE clause for the sql statement:
                        Select Case tablename.ToLower
                            ' These tables have no WHERE clause, so every copy keeps them whole.
                            Case "vendor", "letter", "parms", "tickler", "user", "vchecks", "violationmaster", "system", "defaults"
                                sql2 = ""
                            Case "unitstuff"
                                ' Each filter selects the rows that do NOT belong to the current
                                ' checkbook, and those rows are deleted below. Single quotes are
                                ' doubled so an apostrophe in the ID stays inside the literal.
                                sql2 = " where " & tablename & ".ChkBk_Id <> '" & CheckbookID.Replace("'", "''") & "'"
                            Case "checkbook"
                                sql2 = " where " & tablename & ".Check_Book_Id <>  '" & CheckbookID.Replace("'", "''") & "'"
                            Case "micr"
                                ' Only the first two characters of Group_Cash are compared, so ID
                                ' "AB" keeps rows whose Group_Cash starts with "AB".
                                sql2 = " where left(" & tablename & ".Group_Cash, 2) <>  '" & CheckbookID.Replace("'", "''") & "'"
                            Case Else
                                ' Any table not listed is filtered on Grp_ID; if it has no such
                                ' column, the open fails and the catch below reports it.
                                sql2 = " where " & tablename & ".Grp_ID <>  '" & CheckbookID.Replace("'", "''") & "'"
                        End Select

                        ' if the there IS a WHERE clause, delete those rows: 
                        If sql2 > "" Then
                            Try
                                Targetrs = Targetdb.OpenRecordset("select * from " & tablename & sql2)
                                Do While Targetrs.EOF = False
                                    Targetrs.Delete()
                                    My.Application.DoEvents()
                                    ' Delete leaves no current record, so the cursor moves on to
                                    ' the next row still matching the filter.
                                    Targetrs.MoveNext()
                                Loop
                                Targetrs.Close()
                                Targetrs = Nothing
                            Catch ex As Exception
                                ' The error is shown, this table keeps its rows, and the loop goes
                                ' on to the next table.
                                MsgBox(ex.Message)
                            End Try

                            Targetrs = Nothing
                        End If

                    End If

                    ' Min keeps the value at or below 100, since the summed steps can round past
                    ' it.
                    ProgressBar1.Value = Min(100, ProgressBar1.Value + PB1step)
                    ProgressBar1.Refresh()

                Next

                ' The copy is closed first so CompactDatabase can open the file on its own.
                Targetdb.Close()
                Targetdb = Nothing

                ' Compacting writes a new file without the space freed by the deletions.
                daoEngine.CompactDatabase(TargetPath, TempFileName)

                Try
                    ' The three steps swap the compacted file in: delete the copy, copy Temp.mdb
                    ' to its name, then remove Temp.mdb. Each error is swallowed.
                    System.IO.File.Delete(TargetPath)
                Catch ex As Exception

                End Try

                Try
                    System.IO.File.Copy(TempFileName, TargetPath)
                Catch ex As Exception

                End Try

                Try
                    ' Removing Temp.mdb lets the next checkbook's compaction create it again.
                    System.IO.File.Delete(TempFileName)
                Catch ex As Exception

                End Try

                ProgressBar2.Value = Min(100, ProgressBar2.Value + PB2step)
                ProgressBar2.Refresh()

                ' Moves to the next checkbook; the loop ends at EOF.
                Chkrs.MoveNext()
            End While
            Catch ex As Exception
                ' Any failure in the loop ends the whole run and shows the exception text.
                Label6.Text = ex.Message
                GoTo lbl_CloseAndExit
            End Try

        End If

        ' This is also reached when the Checkbook table is empty, because then the If block is
        ' skipped.
        Label6.Text = "The database as been split."

' Every exit path joins here. The process button is not re-enabled here; only enablebutton
' re-enables it, when a path text changes.
lbl_CloseAndExit:
        txtDatabase.Enabled = True
        txtTarget.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True

        ' Each Close has its own Try, so an object that was never opened or is already closed does
        ' not stop the others from closing.
        Try
            Targetrs.Close()
        Catch ex As Exception

        End Try
        Try
            Targetdb.Close()
        Catch ex As Exception

        End Try
        Try
            Chkrs.Close()
        Catch ex As Exception

        End Try
        Try
            Chkdb.Close()
        Catch ex As Exception

        End Try

        Targetdb = Nothing
        Targetrs = Nothing
        Chkrs = Nothing
        Chkdb = Nothing
        daoEngine = Nothing

    End Sub


    ''' <summary>
    ''' Max and Min have Integer, Long and Double overloads, chosen by argument type. On a tie, b is
    ''' returned.
    ''' </summary>
    Public Function Max(ByVal a As Integer, ByVal b As Integer) As Integer
        If a > b Then
            Return a
        Else
            Return b
        End If
    End Function

    Public Function Min(ByVal a As Integer, ByVal b As Integer) As Integer
        If a < b Then
            Return a
        Else
            Return b
        End If
    End Function
    Public Function Max(ByVal a As Long, ByVal b As Long) As Long
        If a > b Then
            Return a
        Else
            Return b
        End If
    End Function

    Public Function Min(ByVal a As Long, ByVal b As Long) As Long
        If a < b Then
            Return a
        Else
            Return b
        End If
    End Function
    Public Function Max(ByVal a As Double, ByVal b As Double) As Double
        If a > b Then
            Return a
        Else
            Return b
        End If
    End Function

    ''' <summary>
    ''' This is the overload the progress bar updates use, because adding a Double step to Value
    ''' gives a Double.
    ''' </summary>
    Public Function Min(ByVal a As Double, ByVal b As Double) As Double
        If a < b Then
            Return a
        Else
            Return b
        End If
    End Function


End Class
