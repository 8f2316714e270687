''' <summary>
''' Copies selected tenant or transaction records from an archive Access database into the main
''' database named by gBRIDEVIKDatabase, and can also delete them from the archive. Load points the
''' table adapters at the archive files, fills the two grids and checks every row. The combo box
''' chooses which grid is shown. The date pickers limit transactions to a window for the current
''' checkbook. The checkbox handlers keep the Select All, Clear and OK buttons matched to the
''' selection, and OK runs RetreiveRecords through DAO.
''' </summary>
Public Class frmRetrieve
    ''' <summary>
    ''' Read once when the form is constructed, so it holds the ID of the checkbook that was current
    ''' in frmMain at that moment; SetFilter matches transactions' Group_ID against it.
    ''' </summary>
    Dim strGUID As String = frmMain.CheckBookBindingSource.Current("ID").ToString
    Sub RetreiveRecords()
        Dim changes As Boolean = False
        Dim wrkDefault As DAO.DBEngine = New DAO.DBEngineClass
        Dim strWhat, strSQL, strDatabase, selectName, strArchive, strSQLp As String
        Dim db As DAO.Database
        Dim bErrorOcurred As Boolean
        Dim r, rr As DataGridViewRow


        lblStatus.Visible = True
        ProgressBar1.Visible = True
       ' Uses the same workgroup file that the OLE DB connection strings name in Load.
       wrkDefault.SystemDB = "System.mdw"

        ' OK stays disabled after a failed run until Select All or a checkbox click enables it
        ' again.
        btnOk.Enabled = False
        bErrorOcurred = False
      ' Archives live in an Archives folder under the parent of the application's folder, the same
      ' location Load reads from.
      strArchive = GetParentPath(My.Application.Info.DirectoryPath)
        If ComboBox1.Text.Contains("Tenant") = True Then
          strWhat = "Tenant Archive.arc"
        Else
          strWhat = "Transaction Archive.arc"
        End If
      ' The archive is the database DAO opens, so bare table names below refer to archive tables,
      ' and each IN clause names the main database as the target.
      db = wrkDefault.OpenDatabase(IO.Path.Combine(strArchive, "Archives\" & strWhat))
      ' Replaced by each checked row's ID before it is used in any statement.
      selectName = frmMain.CheckBookBindingSource.Current("ID").ToString


      ProgressBar1.Value = 25

      Try

         If ComboBox1.Text.Contains ("Tenant") = True Then
            For Each r In DataGridView1.Rows
                If Not CBool(r.Cells("colSelected1").Value) Then Continue For
                selectName = r.Cells("ID2").Value.ToString
            ' "insert into X in 'path' select * from X" copies whole rows into the same-named
            ' table in the main database, so both tables need matching columns; the ID is wrapped
            ' in braces as a GUID literal.
            strSQL = "insert into Tenant in '" & gBRIDEVIKDatabase & "' select * from Tenant where ID = {" & selectName & "}"
               db.Execute(strSQL)

            strSQL = "insert into Tcharge in '" & gBRIDEVIKDatabase & "' select * from Tcharge where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)

            strSQL = "insert into TenantAlternates in '" & gBRIDEVIKDatabase & "' select * from TenantAlternates where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)

            strSQL = "insert into UserFields in '" & gBRIDEVIKDatabase & "' select * from UserFields where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)

            strSQL = "insert into Attachments in '" & gBRIDEVIKDatabase & "' select * from Attachments where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)

            ' Archive rows for a tenant are deleted only after all five of its copies have run; no
            ' transaction wraps the statements, so tenants processed before an exception stay
            ' copied (and deleted).
            If CheckBox1.Checked = True Then
               strSQL = "delete from Tenant where ID = {" & selectName & "}"
               db.Execute(strSQL)
               strSQL = "delete from Tcharge where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)
               strSQL = "delete from Attachments  where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)
               strSQL = "delete from UserFields  where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)
               strSQL = "delete from TenantAlternates where Tenant_ID = {" & selectName & "}"
               db.Execute(strSQL)

            End If

            Next

                ProgressBar1.Value = Max(80, ProgressBar1.Value + 10)

         Else
            For Each rr In TransDataGridView.Rows
                ' Only rows the grid holds can be retrieved, so transactions hidden by SetFilter
                ' are skipped even if they were checked earlier.
                If Not CBool(rr.Cells("colSel2").Value) Then Continue For
                selectName = rr.Cells("ID1").Value.ToString
                strSQL = "insert into Trans in '" & gBRIDEVIKDatabase & "' select * from Trans where ID = {" & selectName & "}"
                db.Execute(strSQL)

                If CheckBox1.Checked = True Then
                    strSQL = "delete from Trans where ID = {" & selectName & "}"
                    db.Execute(strSQL)
                End If

                ' Progress rises by 10 per retrieved transaction but stops at 80, leaving the jump
                ' to 100 for after the loop; starting from 25, the sixth row reaches 80 and later
                ' rows keep it there.
                ProgressBar1.Value = Min(80, ProgressBar1.Value + 10)

            Next
         End If

        Catch ex As Exception
            ' Any failing statement ends the loop at that row; the exception text is discarded and
            ' only the status label reports the failure.
            bErrorOcurred = True
        End Try

        ProgressBar1.Value = 100
        ' Reached on both outcomes, because the Try catches every exception from the copy and
        ' delete statements.
        db.Close()
        db = Nothing
      wrkDefault = Nothing

        ' On failure the form stays open to show the status. On success it is closed.
        If bErrorOcurred = True Then
            lblStatus.Text = "Retrieval function failed."
        Else
            lblStatus.Text = "Retrieval function complete."
            ' Refresh paints the status text before Sleep blocks the UI thread for a second, so
            ' the message is visible before the form closes.
            Me.Refresh()
            System.Threading.Thread.Sleep(1000)
            Me.Close()
        End If

    End Sub

    Private Sub frmRetrieve_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      ' Runs however the form closes (Cancel, a successful retrieval or the window's close box),
      ' so the main menus are restored in each case.
      frmMain.EnableMenus()
    End Sub

   Private Sub frmRetrieve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim sPath, TenantArchive, TransactionArchive As String

      Me.Text = "Retrieve Records for Checkbook '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name") & "'"
      sPath = GetParentPath(My.Application.Info.DirectoryPath)
      TenantArchive = System.IO.Path.Combine(sPath, "Archives\Tenant Archive.arc")
        TransactionArchive = System.IO.Path.Combine(sPath, "Archives\Transaction Archive.arc")

        ' A missing archive file leaves that table unfilled, so its grid shows no rows.
        If System.IO.File.Exists(TenantArchive) = True Then

            TenantTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & TenantArchive & "'" & _
            ";Jet OLEDB:System Database=system.mdw"
            TenantTableAdapter.Fill(_2008dataDataSet.Tenant)

        End If

        If System.IO.File.Exists(TransactionArchive) = True Then
            TransTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
           "Data Source='" & TransactionArchive & "'" & _
           ";Jet OLEDB:System Database=system.mdw"

            TransTableAdapter.Fill(_2008dataDataSet.Trans)

        End If

        ' Both grids share one position and size; ComboBox1_SelectedIndexChanged keeps just one of
        ' them visible.
        TransDataGridView.Location = DataGridView1.Location
        TransDataGridView.Size = DataGridView1.Size


      DateTimePicker1.Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        ' The default window runs from one year before the fiscal start up to the fiscal start.
        DateTimePicker2.Value = DateAdd(DateInterval.Year, -1, DateTimePicker1.Value)

        ' Setting index 0 raises SelectedIndexChanged, which chooses the visible grid and the date
        ' controls.
        If ComboBox1.SelectedIndex = -1 Then
            ComboBox1.SelectedIndex = 0
        End If

        ' Every row starts checked, so OK can retrieve everything without any clicks.
        For Each r As DataGridViewRow In DataGridView1.Rows
            r.Cells("colSelected1").Value = True
        Next

        For Each rr As DataGridViewRow In TransDataGridView.Rows
            rr.Cells("colSel2").Value = True
        Next

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim bTrans As Boolean
        ' Any item whose text contains "Transactions" shows the transaction grid and date
        ' controls; every other item shows the tenant grid.
        bTrans = ComboBox1.Text.Contains("Transactions")

        DateTimePicker1.Visible = bTrans
        DateTimePicker2.Visible = bTrans
        Label2.Visible = bTrans
        Label3.Visible = bTrans
        TransDataGridView.Visible = bTrans
        DataGridView1.Visible = Not bTrans

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Changing the end date pulls the start date to one year earlier, and that assignment can
        ' raise DateTimePicker2's handler, which calls SetFilter as well.
        DateTimePicker2.Value = DateAdd(DateInterval.Year, -1, DateTimePicker1.Value)
        Call SetFilter()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
      SetFilter()
    End Sub

    Public Sub SetFilter()
      ' Both bounds are exclusive, so transactions dated exactly on either picker's date are left
      ' out; the invariant MM/dd/yyyy format inside # marks keeps the filter expression
      ' independent of the user's culture.
      TransBindingSource.Filter = "Trans_Date < #" & DateTimePicker1.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Trans_Date >#" & DateTimePicker2.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Group_ID = '" & strGUID & "'"
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Call RetreiveRecords()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text.Contains("Tenants") Then
            For Each r As DataGridViewRow In DataGridView1.Rows
                r.Cells("colSelected1").Value = True
            Next
        Else
            For Each rr As DataGridViewRow In TransDataGridView.Rows
                rr.Cells("colSel2").Value = True
            Next
        End If
        Button3.Enabled = True
        ' With every row checked, both Clear and OK become usable.
        btnOk.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComboBox1.Text.Contains("Tenants") Then
            For Each r As DataGridViewRow In DataGridView1.Rows
                r.Cells("colSelected1").Value = False
            Next
        Else
            For Each rr As DataGridViewRow In TransDataGridView.Rows
                rr.Cells("colSel2").Value = False
            Next
        End If
        Button2.Enabled = True
        ' Nothing is selected after clearing, so OK is disabled until a row is checked again.
        btnOk.Enabled = False
    End Sub

    Private Sub TransDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransDataGridView.CellContentClick
        Dim bChecked As Boolean

        ' Column 0 is the checkbox column and is toggled here from its current value; clicks on
        ' the header row (index -1) are ignored.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

            TransDataGridView.Rows(e.RowIndex).Cells(0).Value = Not CBool(TransDataGridView.Rows(e.RowIndex).Cells(0).Value)
        End If

        bChecked = False
        Dim count As Integer
        count = 0
        For Each r As DataGridViewRow In TransDataGridView.Rows
            ' The count runs after the toggle: with 3 rows and 2 checked, count is 2, so Select
            ' All stays enabled and Clear and OK are enabled; with none checked, Clear and OK are
            ' disabled.
            If r.Cells(0).Value = True Then
                bChecked = True
                count = count + 1
            End If
        Next
        Button2.Enabled = Not (count = TransDataGridView.Rows.Count)
        Button3.Enabled = bChecked
        btnOk.Enabled = bChecked
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim bChecked As Boolean
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' Same toggle as in the transaction grid, so a click on the checkbox flips the stored
            ' value at once.
            DataGridView1.Rows(e.RowIndex).Cells(0).Value = Not CBool(DataGridView1.Rows(e.RowIndex).Cells(0).Value)
        End If

        bChecked = False
        Dim count As Integer
        count = 0
        For Each r As DataGridViewRow In DataGridView1.Rows
            If r.Cells(0).Value = True Then
                bChecked = True
                count = count + 1
            End If
        Next
        ' Select All is disabled only when every tenant row is checked.
        Button2.Enabled = Not (count = DataGridView1.Rows.Count)
        Button3.Enabled = bChecked
        btnOk.Enabled = bChecked
    End Sub

End Class
