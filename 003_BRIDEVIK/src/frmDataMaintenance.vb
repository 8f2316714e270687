' Maintenance form whose buttons run one-off repairs and migrations straight against the main DAO
' database named in modGeneral, logging progress to TextBox1. One pass walks the checks posted on
' or after the chosen date for the checkbook selected on frmMain, and checks each check item
' against its debit and cash-credit rows in Trans. Two other passes read a second .mdb picked
' through the file dialog into txtdb: one rolls GLAccts budget columns forward from it, the other
' copies Trans rows that are missing here. A last pass moves accounts in the 3000–3990 range into
' the 5000 range across several tables, and the expert tab is guarded by a password prompt.
Imports DAO

Public Class frmDataMaintenance

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disposing the form both closes it and frees its controls.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        validatecheckposting()
    End Sub



    ''' <summary>
    ''' For each check item this looks up the matching debit row and the matching cash-credit row in
    ''' Trans. It removes extra copies of either until one is left and inserts a missing debit row,
    ''' but it only reports a missing credit row.
    ''' </summary>
    Private Sub validatecheckposting()
        Dim db As Database
        Dim daoEngine As New DAO.DBEngine
        daoEngine.SystemDB = "System.mdw"
        Dim rstq As Recordset
        Dim rstq1 As Recordset
        Dim rstq2 As Recordset

        Dim sql As String
        Dim sql1 As String
        TextBox1.Text = ""
        ' The database is opened before the Try, so the Finally block can always close it. Any
        ' exception from the loop still propagates to the caller after cleanup.
        db = daoEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
        Try

        ' Jet date literals between # marks are read month-first, so the date is formatted with
        ' the invariant culture to avoid breaking on locales that put the day first. Rows come
        ' back oldest first, which sets the order of the log.
        rstq = db.OpenRecordset("select * from Checks where Post_date >= #" & Me.DateTimePicker1.Value.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and group_ID = '" & Replace(My.Forms.frmMain.CheckBookBindingSource.Current("ID").ToString, "'", "''") & "' order by Post_Date ASC")
        Do While Not rstq.EOF

            If rstq.Fields("Check_nbr").Value.ToString = "4722" Then
                Debug.Print("!")
            End If
            TextBox1.AppendText("Checking # " & rstq.Fields("Check_nbr").Value.ToString & vbCrLf)

            ' IDs are stored as "{guid {" + GUID + "}}" (see the ID written below), so
            ' Substring(7, 36) strips the 7-character prefix and keeps the bare 36-character GUID.
            ' A value shorter than 43 characters would throw here.
            sql = "Select * from Checkitems where Check_ID = '" & rstq.Fields("ID").Value.ToString.Substring(7, 36) & "' and Amt <>0"
            rstq1 = db.OpenRecordset(sql)
            Dim cnt1 As Integer = rstq1.RecordCount
            Do While Not rstq1.EOF
                ' A debit row counts as a match only when check number, account, amount, property
                ' and description all agree with the item. A changed description alone makes it
                ' look missing.
                sql = "Select * from Trans where Check_Nbr ='" & Replace(rstq1.Fields("Check_nbr").Value.ToString, "'", "''") & "' and Account = '" & Replace(rstq1.Fields("Account").Value.ToString, "'", "''") & "' and Debit = " & rstq1.Fields("Amt").Value.ToString & " and Property_ID = '" & rstq1.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' And Description = '" & Replace(rstq1.Fields("Description").Value.ToString, "'", "''") & "'"
                rstq2 = db.OpenRecordset(sql)
                Try
                    ' A DAO RecordCount counts only the rows visited so far, so MoveLast is needed
                    ' before it can be trusted. On an empty result MoveLast throws, which is
                    ' swallowed, and the count stays 0.
                    rstq2.MoveLast()
                    rstq2.MoveFirst()
                Catch ex As Exception
                    Dim tx As String = ex.Message
                End Try
                If rstq2.RecordCount > 1 Then
                    TextBox1.AppendText(Space(10) & "Duplicate entry found" & vbCrLf)
                    ' Each Delete removes the current row and MoveLast then lands on a surviving
                    ' row. For example, three matches lead to two deletes and leave one row.
                    Do While rstq2.RecordCount > 1 And Not rstq2.EOF
                        rstq2.Delete()
                        rstq2.MoveLast()
                    Loop
                ElseIf rstq2.RecordCount = 0 Then
                    TextBox1.AppendText(Space(10) & "No entry found" & vbCrLf)
                    rstq2.Close()
                    ' The filtered recordset is swapped for the whole table, so AddNew has a place
                    ' to add the row.
                    rstq2 = db.OpenRecordset("Trans")
                    With rstq2
                        .AddNew()
                        ' The new key uses the same "{guid {...}}" wrapping that the Substring(7,
                        ' 36) lookups depend on.
                        .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
                        .Fields("Group_ID").Value = rstq1.Fields("Group_ID").Value
                        .Fields("Property_ID").Value = rstq1.Fields("Property_ID").Value
                        .Fields("Check_Nbr").Value = rstq1.Fields("Check_Nbr").Value
                        .Fields("Account").Value = rstq1.Fields("Account").Value
                        ' The date, total, payee and audit fields come from the check header rstq,
                        ' and the account, amount and property come from the item rstq1.
                        .Fields("Trans_Date").Value = rstq.Fields("Post_date").Value
                        .Fields("Debit").Value = rstq1.Fields("Amt").Value
                        .Fields("Description").Value = rstq1.Fields("Description").Value
                        .Fields("Total_Amt").Value = rstq.Fields("Check_Amt").Value
                        .Fields("Source_CD").Value = "CD"
                        .Fields("From_To").Value = rstq.Fields("Vendor_Name").Value
                        .Fields("Date_Update").Value = rstq.Fields("Date_Update").Value
                        .Fields("UPdated_By").Value = rstq.Fields("UPdated_By").Value
                        ' Unit_ID is copied only when the item has one, so the new row keeps the
                        ' table's default otherwise.
                        If Not IsDBNull(rstq1.Fields("Unit_ID").Value) Then
                            .Fields("Unit_ID").Value = rstq1.Fields("Unit_ID").Value
                        End If

                        .Update()
                    End With
                End If
                ' The recordset was already closed on one branch and reopened on another, so the
                ' Close is wrapped to tolerate either state.
                Try
                    rstq2.Close()
                Catch ex As Exception

                End Try

                ' The credit side uses the check's cash account but the item's amount. A check
                ' with two items therefore needs two credit rows, not one for the check total.
                sql = "Select * from Trans where Check_Nbr ='" & Replace(rstq.Fields("Check_nbr").Value.ToString, "'", "''") & "' and Account = '" & Replace(rstq.Fields("Cash_Account").Value.ToString, "'", "''") & "' and Credit = " & rstq1.Fields("Amt").Value.ToString & " and Property_ID = '" & rstq1.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' And Description = '" & Replace(rstq1.Fields("Description").Value.ToString, "'", "''") & "'"
                rstq2 = db.OpenRecordset(sql)
                Try
                    rstq2.MoveLast()
                    rstq2.MoveFirst()
                Catch ex As Exception
                    Dim tx As String = ex.Message
                End Try
                If rstq2.RecordCount > 1 Then
                    TextBox1.AppendText(Space(10) & "Duplicate Cash entry found" & vbCrLf)
                    Do While rstq2.RecordCount > 1
                        rstq2.Delete()
                        rstq2.MoveLast()
                    Loop
                ElseIf rstq2.RecordCount = 0 Then
                    ' Unlike a missing debit, a missing cash credit is only logged and never
                    ' created.
                    TextBox1.AppendText(Space(10) & "No Cash entry found" & vbCrLf)

                End If


                rstq2.Close()


                ' Moving the caret to the end of the text keeps the newest log line in view.
                TextBox1.SelectionLength = 0
                TextBox1.SelectionStart = TextBox1.Text.Length


                rstq1.MoveNext()
            Loop

            rstq1.Close()


            rstq.MoveNext()


        Loop
        TextBox1.AppendText("Done")
        Finally
        ' rstq1 and rstq2 are usually closed already by this point, and closing them again raises
        ' an error, so each Close is isolated and its error ignored.
        Try
            rstq.Close()
        Catch ex As Exception

        End Try
        Try
            rstq1.Close()
        Catch ex As Exception

        End Try
        Try
            rstq2.Close()
        Catch ex As Exception

        End Try


        rstq2 = Nothing
        rstq = Nothing
        rstq1 = Nothing

        db.Close()
        db = Nothing
        End Try
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        With Me.OpenFileDialog1
            ' The picker starts in the shared data folder and allows only one existing .mdb file.
            ' The chosen path goes into txtdb, where Button3 and Button4 read it.
            .InitialDirectory = guDataPath
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Source Database"
            .AddExtension = True
            .Filter = "Database (*.mdb)|*.mdb"
            .FileName = ""
        End With
        If Me.OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Me.txtdb.Text = Me.OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Rolls budgets forward for every GLAccts row that is also found in the source database. The
    ''' row's current budget goes to the previous-year columns, the source's projected budget
    ''' becomes the current budget, and the projection is cleared.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim db As Database, db1 As Database
        Dim rstq As Recordset
        Dim rstq1 As Recordset
        Dim csql As String
        Dim csql1 As String
        Dim sb, sr, sp As String
        Dim daoEngine As New DAO.DBEngine

        daoEngine.SystemDB = "system.mdw"

        ' If the source path does not exist, the click does nothing and gives no message.
        If Not System.IO.File.Exists(Me.txtdb.Text) Then

        Else
            db = daoEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
            db1 = daoEngine.OpenDatabase(Me.txtdb.Text)
            rstq = db.OpenRecordset("Select * from GLAccts order by property_ID ASC")
            Me.TextBox1.Text = ""
            ' Any error ends the whole pass and is shown to the user. Rows already updated stay updated.
            Try


                Do While Not rstq.EOF
                    Me.TextBox1.AppendText(rstq.Fields("Property_ID").Value.ToString.Substring(7, 36) & ": " & rstq.Fields("Account").Value.ToString & vbCrLf)
                    If rstq.Fields("Property_ID").Value.ToString.Substring(7, 36) <> "00000000-0000-0000-0000-000000000000" Then

                        ' The source row is matched by property GUID and account, so an account
                        ' that is missing from the source leaves the local row untouched.
                        csql = "Select * from GLAccts where Property_ID ='" & rstq.Fields("Property_ID").Value.ToString.Substring(7, 36) & "' and Account = '" & Replace(rstq.Fields("Account").Value.ToString, "'", "''") & "'"
                        rstq1 = db1.OpenRecordset(csql)
                        For idex As Integer = 1 To 12
                            ' Column names are built from the first three characters of
                            ' GetMonth(idex). For each month this yields a Budg_, Prev_Budg_ and
                            ' Proj_Budg_ column that must all exist in both databases.
                            Dim sMonth As String = GetMonth(idex).Substring(0, 3)
                            sb = "Budg_" & sMonth
                            sr = "Prev_Budg_" & sMonth
                            sp = "Proj_Budg_" & sMonth
                            If rstq1.RecordCount > 0 Then
                                ' Prev_Budg takes the source's Budg, and Budg takes the source's
                                ' Proj_Budg, with null treated as 0. For example, a source
                                ' Budg_Jan of 100 and Proj_Budg_Jan of 120 give local Prev_Budg
                                ' 100, Budg 120 and Proj_Budg 0.
                                rstq.Edit()
                                If rstq1.Fields(sb).Value Is Nothing = False AndAlso Not IsDBNull(rstq1.Fields(sb).Value) Then
                                    rstq.Fields(sr).Value = rstq1.Fields(sb).Value
                                Else
                                    rstq.Fields(sr).Value = 0
                                End If

                                If rstq1.Fields(sp).Value Is Nothing = False AndAlso Not IsDBNull(rstq1.Fields(sp).Value) Then
                                    rstq.Fields(sb).Value = rstq1.Fields(sp).Value
                                Else
                                    rstq.Fields(sb).Value = 0
                                End If
                                rstq.Fields(sp).Value = 0
                                rstq.Update()
                            End If
                        Next

                        ' rstq1 is closed only on the non-skipped branch. The later Close in its
                        ' own Try covers the row that was open when an error stopped the loop.
                        rstq1.Close()
                    End If

                    rstq.MoveNext()
                Loop
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                rstq1.Close()
            Catch ex As Exception
                Dim tx As String = ex.Message
            End Try
            Try
                rstq.Close()
            Catch ex As Exception
                Dim tx As String = ex.Message
            End Try

            Try
                db.Close()
            Catch ex As Exception

            End Try

            Try
                db1.Close()
            Catch ex As Exception

            End Try
            rstq1 = Nothing
            rstq = Nothing
            db = Nothing
            db1 = Nothing
            daoEngine = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Copies into the local Trans table every source Trans row in a fixed date window for the
    ''' current checkbook whose ID is not yet present here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim db As Database, db1 As Database
        Dim rstq As Recordset
        Dim rstq1 As Recordset
        Dim rstq2 As Recordset
        Dim sql, sql1 As String
        Dim daoEngine As New DAO.DBEngine

        daoEngine.SystemDB = "system.mdw"

        If Not System.IO.File.Exists(Me.txtdb.Text) Then

        Else
            db = daoEngine.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
            db1 = daoEngine.OpenDatabase(Me.txtdb.Text)
            rstq = db.OpenRecordset("Trans")
            ' The checkbook filter comes from the row currently selected on frmMain, so that form
            ' must be open with a current row.
            rstq1 = db1.OpenRecordset("Select * from trans where trans_date > #12/31/2009# and trans_date < #1/1/2011# and Group_id = '" & Replace(My.Forms.frmMain.CheckBookBindingSource.Current("ID").ToString, "'", "''") & "'")
            Me.TextBox1.Text = ""
            Try
                Do While Not rstq1.EOF
                    ' Presence is tested by the bare GUID taken out of the wrapped ID. Running the
                    ' pass again therefore adds no duplicates.
                    sql = "Select * from trans where ID ='" & rstq1.Fields("ID").Value.ToString.Substring(7, 36) & "'"
                    rstq2 = db.OpenRecordset(sql)

                    If rstq2.RecordCount = 0 Then
                        Me.TextBox1.AppendText(rstq1.Fields("Account").Value.ToString & vbCrLf)
                        With rstq
                            .AddNew()
                            ' Fields are copied by position, not by name, so both Trans tables
                            ' must have the same columns in the same order.
                            For idex As Integer = 0 To rstq1.Fields.Count - 1
                                .Fields(idex).Value = rstq1.Fields(idex).Value
                            Next
                            .Update()
                        End With
                    End If

                    rstq2.Close()
                    rstq1.MoveNext()
                Loop
                Me.TextBox1.AppendText("Done" & vbCrLf)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                rstq.Close()
            Catch ex As Exception

            End Try
            Try
                rstq1.Close()
            Catch ex As Exception

            End Try
            Try
                rstq2.Close()
            Catch ex As Exception

            End Try
            Try
                db.Close()
            Catch ex As Exception

            End Try
            Try
                db1.Close()
            Catch ex As Exception

            End Try
            rstq = Nothing
            rstq1 = Nothing
            rstq2 = Nothing
            db = Nothing
            db1 = Nothing
            daoEngine = Nothing
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' The handler is wired to both index events. Resetting to tab 0 fires it again, but index 0
    ''' does not prompt, so it does not loop.
    ''' </summary>
    Private Sub TabControl1_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged, TabControl1.TabIndexChanged
        If TabControl1.SelectedIndex = 1 Then
            ' Cancelling the prompt returns an empty string, which is compared like any other
            ' entry.
            If InputBox("Enter Password:", "Expert Functions") <> My.Settings.ExpertPassword Then
                TabControl1.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This uses the shared guDBE engine rather than creating its own, and nothing here catches
        ' errors. A failure partway through leaves the earlier tables already renumbered.
        Dim db As Database = guDBE.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
        Dim sql As String
        Dim snewGL As String
        ' Account is compared as text, so the range takes any value between "3000" and "3990" in
        ' string order, not only four-digit numbers.
        sql = "select * from GLAccts where Account >='3000' and account <='3990'"
        Dim rs As Recordset = db.OpenRecordset(sql)
        Do While rs.EOF = False
            ' The leading character is replaced by "5" and the rest is kept, so "3150" becomes
            ' "5150".
            snewGL = "5" & rs.Fields("Account").Value.ToString.Substring(1)

            With rs
                .Edit()
                .Fields("Account").Value = snewGL
                ' Any renumbered account whose parent is not "0" is placed under "5000".
                If .Fields("ParentAccount").Value <> "0" Then
                    .Fields("ParentAccount").Value = "5000"
                End If
                .Update()
            End With

            rs.MoveNext()
        Loop
        rs.Close()

        sql = "select * from Trans where Account >='3000' and account <='3990'"
        rs = db.OpenRecordset(sql)
        Do While rs.EOF = False
            snewGL = "5" & rs.Fields("Account").Value.ToString.Substring(1)

            With rs
                .Edit()
                .Fields("Account").Value = snewGL
                .Update()
            End With

            rs.MoveNext()
        Loop
        rs.Close()

        sql = "select * from CheckItems where Account >='3000' and account <='3990'"
        rs = db.OpenRecordset(sql)
        Do While rs.EOF = False
            snewGL = "5" & rs.Fields("Account").Value.ToString.Substring(1)

            With rs
                .Edit()
                .Fields("Account").Value = snewGL
                .Update()
            End With

            rs.MoveNext()
        Loop
        rs.Close()

        ' Receipt items keep their account in Cam_Account, so this table is filtered and rewritten
        ' on that column.
        sql = "select * from Receiptitems where Cam_Account >='3000' and Cam_Account <='3990'"
        rs = db.OpenRecordset(sql)
        Do While rs.EOF = False
            snewGL = "5" & rs.Fields("Cam_Account").Value.ToString.Substring(1)

            With rs
                .Edit()
                .Fields("Cam_Account").Value = snewGL
                .Update()
            End With

            rs.MoveNext()
        Loop
        rs.Close()

        sql = "select * from tcharge where Account >='3000' and account <='3990'"
        rs = db.OpenRecordset(sql)
        Do While rs.EOF = False
            snewGL = "5" & rs.Fields("Account").Value.ToString.Substring(1)

            With rs
                .Edit()
                .Fields("Account").Value = snewGL
                .Update()
            End With

            rs.MoveNext()
        Loop
        rs.Close()


        ' VendorYTD names its account column glaccount, so the same renumbering is applied to that
        ' field.
        sql = "select * from VendorYTD where glaccount >='3000' and glaccount <='3990'"
        rs = db.OpenRecordset(sql)
        Do While rs.EOF = False
            snewGL = "5" & rs.Fields("glaccount").Value.ToString.Substring(1)

            With rs
                .Edit()
                .Fields("glaccount").Value = snewGL
                .Update()
            End With

            rs.MoveNext()
        Loop
        rs.Close()

        db.Close()



        db = Nothing
        rs = Nothing
    End Sub
End Class
