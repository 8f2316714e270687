' Merges rows from a second Access database file, named in txtBRIDEVIKImport, into the main
' database at gBRIDEVIKDatabase, and also previews that merge. FindRemoteUpdates and
' AppendRemoteUpdates walk the same remote tables and, for each remote row, build a select that
' looks for the matching local row, using a key that depends on the table. The preview only counts
' matches and non-matches per table, while the append edits matches field by field and copies
' non-matches across. QuoteName, SqlText and SqlNumber build every table name and key literal in
' those selects. Both methods refill lstChanges and lstNew, so the append's per-row lines replace
' the preview's summary.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Globalization

Partial Public Class frmImport
    Inherits System.Windows.Forms.Form

#Region "New Category Code"

    ''' <summary>The tables whose rows the import and its preview find by their numeric ID.</summary>
    Private Shared ReadOnly NumberKeyedTables() As String = {"ViolationRules", "GLAccts", "Owner_Property", "VendorYTD", "UserFields", "Lease_Adjustments", "Reports"}

    ''' <summary>
    ''' Wraps a table name in brackets for Jet SQL. A name containing "]" is rejected because that
    ''' character would end the bracketed name early and let the rest be read as SQL.
    ''' </summary>
    Private Shared Function QuoteName(ByVal name As String) As String
        If name Is Nothing OrElse name.IndexOf("]"c) >= 0 Then
            Throw New ArgumentException("Invalid table name.")
        End If
        Return "[" & name & "]"
    End Function

    ''' <summary>
    ''' Turns text into a quoted SQL literal by doubling each single quote, so it's becomes 'it''s'.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Turns a key value into a numeric SQL literal, or throws so the caller's Catch counts the
    ''' row. Formatting through Decimal with the invariant culture keeps a value such as 3.5 as
    ''' "3.5" even where the current culture writes "3,5".
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As Object) As String
        If IsDBNull(value) OrElse value Is Nothing OrElse Not IsNumeric(value) Then
            Throw New FormatException("Key value is not numeric.")
        End If
        Return CDec(value).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Declared as a Function with no type and no Return, so callers get Nothing; the work shows
    ''' only in the lists, the progress bar and the error box. It must run after the user has chosen
    ''' the file, because the path comes from the text box.
    ''' </summary>
    Public Function AppendRemoteUpdates()
        If File.Exists(txtBRIDEVIKImport.Text) = False Then
            MsgBox("File error! Check your export and try again", MsgBoxStyle.OkOnly, "Import Error")
        Else
            Dim bridevikRemote As DAO.Database
            Dim dbeRemote As DAO.DBEngine
            Dim ThousandthRecord As Integer
            Dim FailedRecords As Integer
            Dim bridevikLocal As DAO.Database
            Dim bridevikRs1 As DAO.Recordset
            Dim bridevikRstable As DAO.Recordset
            Dim strDeleteText As String
            Dim strInsertText As String
            Dim bridevikTable As DAO.TableDef

            ' Both files are opened through one engine that uses the same workgroup file, so the
            ' remote and local databases share its security settings.
            dbeRemote = New DAO.DBEngine()
            dbeRemote.SystemDB = "system.mdw"
            bridevikRemote = dbeRemote.OpenDatabase(txtBRIDEVIKImport.Text)
            bridevikLocal = dbeRemote.OpenDatabase(gBRIDEVIKDatabase)
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True
            WizardPage6.HasPreviousButton = False
            ' Integer division rounds the per-table step down, so all tables together never pass
            ' the bar's 100. With 40 tables the step is 2. With more than 100 tables the step is 0,
            ' and the bar only jumps to 100 at the end.
            ThousandthRecord = 100 \ Math.Max(1, bridevikRemote.TableDefs.Count)
            ' Clearing here drops any preview summary, so the lists hold only this run's per-row
            ' lines.
            lstChanges.Items.Clear()
            lstNew.Items.Clear()
            For Each bridevikTable In bridevikRemote.TableDefs
                ' Jet's own tables, dbDefault and names containing "System" are skipped. The
                ' "msys" test ignores case, while the "System" test keeps it.
                If Not bridevikTable.Name.ToString.ToLower.Contains("msys") And Not bridevikTable.Name = "dbDefault" And Not bridevikTable.Name.ToString.Contains("System") Then
                    bridevikRstable = bridevikRemote.OpenRecordset(bridevikTable.Name)
                    ' A table opened by name reports its real row count, so an empty table is
                    ' closed without entering the row loop.
                    If bridevikRstable.RecordCount > 0 Then
                        bridevikRstable.MoveFirst()
                        'check if Import Table contains data
                        Do Until bridevikRstable.EOF

                            ' Any failure for one row, including a bad key, is counted and the
                            ' remaining rows still run. MoveNext stays outside the Try so the loop
                            ' always advances.
                            Try
                                ' The key used to find the local row depends on the table: tables
                                ' in NumberKeyedTables and CheckITems use a numeric column, and
                                ' the others use text cut from the remote value. Each Substring(7,
                                ' 36) keeps the 36 characters that start at the eighth character
                                ' of the value's text. A shorter value throws, and the outer Catch
                                ' counts that row as failed.
                                If Array.IndexOf(NumberKeyedTables, bridevikTable.Name) >= 0 Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".ID =" & SqlNumber(bridevikRstable.Fields("ID").Value)
                                ElseIf bridevikTable.Name = "Closes" Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".Tenant_ID = " & SqlText(bridevikRstable.Fields("Tenant_ID").Value.ToString.Substring(7, 36))
                                ElseIf bridevikTable.Name = "MICR" Then
                                    ' MICR rows are matched on two columns, Group_ID and Account,
                                    ' so a local row must agree on both.
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".Group_ID =" & SqlText(bridevikRstable.Fields("Group_ID").Value.ToString.Substring(7, 36)) & " and " & QuoteName(bridevikTable.Name) & ".Account = " & SqlText(bridevikRstable.Fields("Account").Value.ToString)
                                ElseIf bridevikTable.Name = "ReceiptItems" Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".Receipt_ID =" & SqlText(bridevikRstable.Fields("Receipt_ID").Value.ToString.Substring(7, 36)) & " and " & QuoteName(bridevikTable.Name) & ".id = " & SqlNumber(bridevikRstable.Fields("ID").Value)
                                ElseIf bridevikTable.Name = "CheckITems" Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".Check_ID =" & SqlNumber(bridevikRstable.Fields("Check_ID").Value)
                                Else
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".ID = " & SqlText(bridevikRstable.Fields("ID").Value.ToString.Substring(7, 36))
                                End If

                                'Check if current records exist
                                bridevikRs1 = bridevikLocal.OpenRecordset(strDeleteText)

                                ' Any local match counts as an update, even when several local
                                ' rows match, but only the first one is edited.
                                If bridevikRs1.RecordCount > 0 Then
                                    'Records exist: Update records
                                    For Each myfield As DAO.Field In bridevikRs1.Fields
                                        ' A remote Null never overwrites a local value; a local
                                        ' Null takes the remote one. Each differing field gets its
                                        ' own Edit/Update on the first matching local row.
                                        If Not IsDBNull(bridevikRstable.Fields(myfield.Name).Value) Then
                                            ' Option Strict is off, so this compares the two
                                            ' values late-bound. If a local column is missing in
                                            ' the remote row, the lookup throws and the row is
                                            ' counted as failed.
                                            If IsDBNull(myfield.Value) OrElse myfield.Value <> bridevikRstable.Fields(myfield.Name).Value Then
                                                bridevikRs1.Edit()
                                                myfield.Value = bridevikRstable.Fields(myfield.Name).Value
                                                bridevikRs1.Update()
                                            End If

                                        End If
                                    Next
                                    ' This line is added for each matched row, even when no field
                                    ' differed and nothing was written.
                                    lstChanges.Items.Add("One record updated in '" & bridevikTable.Name & "'.")
                                Else
                                    'Records are new: Insert entire row
                                    Try
                                        ' Runs on the remote database, so the embedded select
                                        ' reads the remote row and the IN clause writes it into
                                        ' the local file. Both tables need matching columns. A
                                        ' failed insert is counted and adds no list line.
                                        strInsertText = "insert into " & QuoteName(bridevikTable.Name) & " in " & SqlText(gBRIDEVIKDatabase) & " " & strDeleteText
                                        ' Because the select in strDeleteText names a table
                                        ' without an IN clause, it is resolved in the remote file
                                        ' where Execute runs.
                                        bridevikRemote.Execute(strInsertText)
                                        lstNew.Items.Add("One record added in '" & bridevikTable.Name & "'.")
                                    Catch ex As System.Exception
                                        FailedRecords += 1
                                    End Try
                                End If

                                ' Closing the lookup recordset on each row stops one recordset
                                ' from staying open per remote row. When the code jumps to the
                                ' Catch, this line and the next are skipped.
                                bridevikRs1.Close()

                                bridevikRs1 = Nothing

                            Catch ex As System.Exception
                                ' This counts rows whose key could not be built, whose lookup
                                ' failed or whose field update failed. A failed insert is already
                                ' counted by the inner Catch, so each row adds at most one.
                                FailedRecords += 1
                            End Try

                            bridevikRstable.MoveNext()

                        Loop
                    End If
                    bridevikRstable.Close()

                End If
                ' This runs for every TableDef, skipped ones included, so after all tables the bar
                ' has advanced by the step times the table count.
                ProgressBar1.Value += ThousandthRecord
            Next

            lstChanges.Items.Add("Import completed.")
            lstNew.Items.Add("Import completed.")
            ' This fills the bar at the end, making up for the part that integer division lost.
            ProgressBar1.Value = 100
            bridevikRemote.Close()
            bridevikLocal.Close()
            bridevikRs1 = Nothing
            bridevikLocal = Nothing
            bridevikRstable = Nothing
            bridevikRemote = Nothing
            dbeRemote = Nothing
            ' The message is shown only when at least one row failed. Rows that did import stay
            ' imported.
            If FailedRecords > 0 Then MsgBox(FailedRecords & Pluralize(" record", FailedRecords) & " could not be imported.", MsgBoxStyle.OkOnly, "Import Error")

        End If
    End Function

    ''' <summary>
    ''' Counts, without writing anything, how many rows of each remote table already have a local
    ''' match and how many do not. It then lists one line per table. It finds the local row the same
    ''' way as AppendRemoteUpdates, except that Closes is matched on its numeric recID and
    ''' CheckITems falls through to the text-ID branch. Like the append, it returns Nothing.
    ''' </summary>
    Public Function FindRemoteUpdates()
        Dim bridevikRs1 As DAO.Recordset
        Dim strDeleteText As String
        If File.Exists(txtBRIDEVIKImport.Text) = False Then
            MsgBox("File error! Check your export and try again", MsgBoxStyle.OkOnly, "Import Error")
        Else
            Dim mysearch As Boolean
            Dim bridevikRemote As DAO.Database
            Dim dbeRemote As DAO.DBEngine
            Dim bridevikLocal As DAO.Database
            Dim bridevikRs As DAO.Recordset
            Dim bridevikTable As DAO.TableDef

            dbeRemote = New DAO.DBEngine()
            dbeRemote.SystemDB = "system.mdw"
            bridevikRemote = dbeRemote.OpenDatabase(txtBRIDEVIKImport.Text)
            bridevikLocal = dbeRemote.OpenDatabase(gBRIDEVIKDatabase)

            ' Each array has 21 columns, one per table in the order tables are first seen. Row 0
            ' holds the table name and row 1 holds its count as text.
            Dim changedContainer(2, 20) As String
            Dim newContainer(2, 20) As String

            For Each bridevikTable In bridevikRemote.TableDefs
                ' The "MSys" test here keeps its case.
                If Not bridevikTable.Name.ToString.Contains("MSys") And Not bridevikTable.Name = "dbDefault" And Not bridevikTable.Name.ToString.Contains("System") Then
                    bridevikRs = bridevikRemote.OpenRecordset(bridevikTable.Name)
                    If bridevikRs.RecordCount > 0 Then
                        bridevikRs.MoveFirst()

                        Do Until bridevikRs.EOF
                            Try
                                If Array.IndexOf(NumberKeyedTables, bridevikTable.Name) >= 0 Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".ID =" & SqlNumber(bridevikRs.Fields("ID").Value)
                                ElseIf bridevikTable.Name = "Closes" Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".recID =" & SqlNumber(bridevikRs.Fields("recID").Value)
                                ElseIf bridevikTable.Name = "MICR" Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".Group_ID =" & SqlText(bridevikRs.Fields("Group_ID").Value.ToString.Substring(7, 36)) & " and " & QuoteName(bridevikTable.Name) & ".Account = " & SqlText(bridevikRs.Fields("Account").Value.ToString)
                                ElseIf bridevikTable.Name = "ReceiptItems" Then
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".Receipt_ID =" & SqlText(bridevikRs.Fields("Receipt_ID").Value.ToString.Substring(7, 36)) & " and " & QuoteName(bridevikTable.Name) & ".id = " & SqlNumber(bridevikRs.Fields("ID").Value)
                                Else
                                    strDeleteText = "Select * from " & QuoteName(bridevikTable.Name) & " where " & QuoteName(bridevikTable.Name) _
                                    & ".ID = " & SqlText(bridevikRs.Fields("ID").Value.ToString.Substring(7, 36))
                                End If

                                bridevikRs1 = bridevikLocal.OpenRecordset(strDeleteText)

                                ' A match goes to the changed tally and a miss to the new tally.
                                ' Errors from key building or lookup are swallowed by the empty
                                ' Catch, so those rows are counted nowhere.
                                If bridevikRs1.RecordCount > 0 Then
                                    mysearch = False
                                    Dim y As Integer = 0
                                    ' The loop stops at the slot that already holds this table, or
                                    ' at the first empty slot, since a Nothing string compares
                                    ' equal there. If all 21 slots hold other tables, y reaches 21
                                    ' and the next line throws, so rows from a 22nd table go
                                    ' uncounted.
                                    Do Until y > 20
                                        If changedContainer(0, y) = bridevikTable.Name Then
                                            mysearch = False
                                            Exit Do
                                        ElseIf changedContainer(0, y) = Nothing Then
                                            Exit Do
                                        End If
                                        y += 1
                                    Loop
                                    ' mysearch is always False here, so the name is always
                                    ' written, either into the empty slot or over the same name.
                                    If mysearch = False Then
                                        changedContainer(0, y) = bridevikTable.Name
                                    End If
                                    ' The count text is read as a number, one is added, and the
                                    ' result is stored back as text. An empty slot reads as zero,
                                    ' so a table's first matched row stores "1" and its second
                                    ' stores "2".
                                    changedContainer(1, y) = Val(changedContainer(1, y) + 1)
                                Else
                                    mysearch = False
                                    Dim y As Integer = 0
                                    Do Until y > 20
                                        If newContainer(0, y) = bridevikTable.Name Then
                                            mysearch = False
                                            Exit Do
                                        ElseIf newContainer(0, y) = Nothing Then
                                            Exit Do
                                        End If
                                        y += 1
                                    Loop
                                    If mysearch = False Then
                                        newContainer(0, y) = bridevikTable.Name
                                    End If
                                    newContainer(1, y) = Val(newContainer(1, y) + 1)

                                End If

                            Catch ex As System.Exception
                            End Try

                            ' bridevikRs1 is reset to Nothing after each row, so if OpenRecordset
                            ' fails on a later row this check skips the recordset that was already
                            ' closed.
                            If Not bridevikRs1 Is Nothing Then bridevikRs1.Close()

                            bridevikRs1 = Nothing
                            bridevikRs.MoveNext()
                        Loop
                    End If
                    bridevikRs.Close()

                End If
            Next
            bridevikRemote.Close()
            bridevikLocal.Close()
            bridevikRs1 = Nothing
            bridevikLocal = Nothing
            bridevikRs = Nothing
            bridevikRemote = Nothing
            dbeRemote = Nothing
            lstChanges.Items.Clear()
            lstNew.Items.Clear()
            ' Only filled slots produce a line. The table lines come in first-seen order, with
            ' changed counts going to lstChanges and new counts to lstNew.
            For i As Integer = 0 To 20
                If Not changedContainer(0, i) Is Nothing Then
                    lstChanges.Items.Add("Table '" & changedContainer(0, i) & "' has " & changedContainer(1, i) & " changed" & Pluralize(" record", changedContainer(1, i)))
                End If
                If Not newContainer(0, i) Is Nothing Then
                    lstNew.Items.Add("Table '" & newContainer(0, i) & "' has " & newContainer(1, i) & " new" & Pluralize(" record", newContainer(1, i)))
                End If
            Next
            ' A placeholder line stops an empty list from looking like a preview that never ran.
            ' Refresh repaints the form right away.
            If lstChanges.Items.Count = 0 Then
                lstChanges.Items.Add("No Changed Items to import.")
                Me.Refresh()
            End If
            If lstNew.Items.Count = 0 Then
                lstNew.Items.Add("No New Items to import.")
                Me.Refresh()
            End If
        End If
    End Function

#End Region '"New Category Code"
End Class
