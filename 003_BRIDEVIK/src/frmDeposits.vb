''' <summary>
''' Lets the user browse a checkbook group's receipts in three views chosen in ToolStripComboBox1:
''' All, Deposited and Undeposited. The Deposited view calls listDeposits. It queries the Access
''' database through DAO once per deposit number in the range picked in ToolStripComboBox2 and fills
''' dgDeposits with each deposit's item count and total. Clicking a deposit then filters the
''' receipts grid to it. Edits made in the All or Undeposited views are written back through the
''' table adapter on Save, after which the current view is reapplied. The bLoading flag stops
''' listDeposits while the form sets its own combo boxes, and a number given through Deposit before
''' showing limits the list to that deposit.
''' </summary>
Public Class frmDeposits

    ''' <summary>
    ''' True while code itself changes the combo boxes, so that listDeposits, which their change
    ''' handlers reach, returns at once.
    ''' </summary>
    Private bLoading As Boolean = False

    ''' <summary>
    ''' Deposit number to show alone; -1 means none, so the range from ToolStripComboBox2 applies.
    ''' Nothing here resets it, so once it is set every listDeposits call lists only that deposit.
    ''' </summary>
    Private gDepNum As Integer = -1

    ''' <summary>
    ''' Set by the caller before the form is shown; frmDeposits_Shown and listDeposits read it
    ''' through gDepNum.
    ''' </summary>
    Public Property Deposit() As Integer
        Get
            Return gDepNum
        End Get
        Set(ByVal Value As Integer)
            gDepNum = Value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds dgDeposits for deposit numbers from StartDepNum down to EndDepNum. It sums
    ''' Check_amt for each number with its own parameterized query, then filters the receipts grid
    ''' to the first, highest deposit found.
    ''' </summary>
    Private Sub listDeposits()
        If bLoading Then Exit Sub
        Dim nDepNum As Integer
        Dim db As DAO.Database
        Dim rs As DAO.Recordset
        Dim qd As DAO.QueryDef
        Dim ws As DAO.DBEngine
        Dim StartDepNum As Integer
        Dim EndDepNum As Integer
        Dim Colon As Integer
        Dim depNum As String
        Dim sRowsChecked As String

        ws = New DAO.DBEngine
        ws.SystemDB = "System.mdw"
        ' 'All #' runs from the checkbook's Next_Dep_Nbr down to 1.
        If ToolStripComboBox2.Text = "All #" Then
            EndDepNum = 1
            StartDepNum = frmMain.CheckBookBindingSource.Current("Next_Dep_Nbr")
        Else
            ' Items read 'start - end'. For '50 - 25', InStr gives the dash's 1-based position 4,
            ' so Substring(5) yields '25' and Substring(0, 3) yields '50 ', which converts to 50.
            Colon = InStr(ToolStripComboBox2.Text, "-")
            EndDepNum = ToolStripComboBox2.Text.Substring(Colon + 1)
            StartDepNum = ToolStripComboBox2.Text.Substring(0, Colon - 1)
            depNum = ""
        End If
        Label1.Visible = True
        ReceiptsDataGridView.Columns(1).Visible = True
        ReceiptsDataGridView.Columns(0).Visible = False
        ReceiptsDataGridView.Columns("Description").Visible = False
        ReceiptsBindingSource.Sort = "DepositNumber DESC, Entry_Date Desc"
        dgDeposits.Rows.Clear()
        Dim nCount As Integer = 0
        Dim ttlAmount As Decimal = 0
        ' A preset deposit replaces the range with that one number and switches both combos to
        ' match. Because bLoading is set, any listDeposits call from their change handlers returns
        ' at once.
        If gDepNum > -1 Then
            StartDepNum = gDepNum
            EndDepNum = gDepNum
            bLoading = True
            ToolStripComboBox1.Text = "Deposited"
            ToolStripComboBox2.Text = "All #"
            bLoading = False
        End If
        db = ws.OpenDatabase(gBRIDEVIKDatabase)
        ' Step -1 walks from the higher number down, so the grid lists newest deposits first; if
        ' StartDepNum is below EndDepNum the loop does not run.
        For nDepNum = StartDepNum To EndDepNum Step -1
            nCount = 0
            ttlAmount = 0.0
            ' Queries run only while the receipts list shows rows; otherwise no recordset is
            ' opened.
            If ReceiptsBindingSource.Count > 0 Then
                sRowsChecked = "Select * from Receipts where Group_Id= [pGroupId] and DepositNumber = [pDepNum]"
                qd = db.CreateQueryDef("", sRowsChecked)
                ' Group_Id is compared as text, matching the quoted ID used in the binding source
                ' filters.
                qd.Parameters("pGroupId").Value = frmMain.CheckBookBindingSource.Current("ID").ToString
                qd.Parameters("pDepNum").Value = nDepNum
                rs = qd.OpenRecordset()
                ' A deposit number with no matching receipts adds no row.
                If rs.RecordCount > 0 Then
                    While Not rs.EOF
                        ttlAmount += CDec(rs.Fields("Check_amt").Value)
                        nCount += 1
                        rs.MoveNext()
                    End While
                    dgDeposits.Rows.Add()
                    Dim dr As Windows.Forms.DataGridViewRow = dgDeposits.Rows(dgDeposits.Rows.Count() - 1)
                    dr.Cells("DepNum").Value = nDepNum.ToString
                    dr.Cells("NumItems").Value = nCount.ToString
                    dr.Cells("TtlAmount").Value = ttlAmount.ToString("c2")
                    dr = Nothing
                End If
                rs.Close()
            End If

        Next
        If dgDeposits.Rows.Count > 0 Then
            ' Row 0 holds the highest deposit number, and its first cell is that number, so the
            ' receipts grid opens on that deposit.
            nDepNum = dgDeposits.Rows(0).Cells(0).Value
            ReceiptsBindingSource.Filter = "Group_Id = '" & _
                frmMain.CheckBookBindingSource.Current("ID").ToString & _
                "'  and  DepositNumber = " & nDepNum.ToString

            Label1.Text = "Receipts included in Deposit #" & nDepNum.ToString
        End If
        ' rs is normally already closed inside the loop, or was never opened; the exception from
        ' closing it here is swallowed.
        Try
            rs.Close()
        Catch ex As System.Exception
        End Try
        Try
            db.Close()
        Catch ex As System.Exception
        End Try

        rs = Nothing
        db = Nothing
        ws = Nothing
        ' ToolStripComboBox1_SelectedIndexChanged hides Save while this box is visible.
        ToolStripComboBox2.Visible = True

    End Sub

    Private Sub ReceiptsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsBindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits a pending cell edit, which Mono's Validate leaves in the cell
        ' (Fill would drop it and leave the list's position at -1), and EndEdit pushes it into the
        ' DataTable before Update writes it. Fill then reloads, and ClearBeforeFill drops the old rows.
        ValidateActive(Me)
        ReceiptsDataGridView.EndEdit()
        Me.ReceiptsBindingSource.EndEdit()
        Me.ReceiptsTableAdapter.Update(Me._2008dataDataSet.Receipts)
        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        ' Reapplies the current view's filter and sort. For Undeposited this rebuilds the ID list,
        ' so receipts just given a deposit number drop out.
        ToolStripComboBox1_SelectedIndexChanged(sender, e)

    End Sub

    Private Sub frmDeposits_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Static, so it keeps its value across activations. It starts False, so button styles
        ' change only when the menu setting differs from the last one applied.
        Static lastLabelsFlag As Boolean
        If lastLabelsFlag <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            lastLabelsFlag = frmMain.ShowLabelsToolStripMenuItem.Checked
            Dim o As Object
            Dim labels As Boolean
            For Each o In ReceiptsBindingNavigator.Items
                ' Only items whose runtime type is exactly ToolStripButton change; combo boxes and
                ' other items keep their style.
                If o.GetType.Name = "ToolStripButton" Then
                    labels = lastLabelsFlag
                    If labels Then
                        o.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Else
                        o.DisplayStyle = ToolStripItemDisplayStyle.Image
                    End If

                End If
            Next
            ' The form is 25 pixels taller when labels are shown.
            If lastLabelsFlag Then
                Me.Height = 525
            Else
                Me.Height = 500

            End If

        End If

    End Sub

    Private Sub frmDeposits_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hands the main menus back to frmMain when this form closes.
        frmMain.EnableMenus()
    End Sub

    Private Sub Deposits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.Default
        ' bLoading stays True while the range items are built, so listDeposits does nothing until
        ' the initial 'All #' selection below.
        bLoading = True
        SplitContainer1.Panel1Collapsed = True
        dgDeposits.Visible = False
        ' Constraints are off so that filling Receipts does not fail on rows breaking the
        ' dataset's constraints.
        Me._2008dataDataSet.EnforceConstraints = False
        ReceiptsBindingSource.Sort = "PostDate DESC"
        ' The adapter's connection must point at DataConnection before Fill reads the receipts.
        Me.ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        ' A null Include value displays as checked.
        ReceiptsDataGridView.Columns("Include").DefaultCellStyle.NullValue = True

        Dim nDep, nStart As Integer
        ' Ranges start one below Next_dep_nbr and step by 25, and adjacent items share their
        ' boundary. For Next_dep_nbr 76 the items are '75 - 50', '50 - 25' and '25 - 1', the last
        ' clamped at 1 by Max.
        nStart = frmMain.CheckBookBindingSource.Current("Next_dep_nbr") - 1
        With ToolStripComboBox2.Items
            .Clear()
            .Add("All #")
            For nDep = nStart To 1 Step -25
                Dim nEnd As Integer = Max(nDep - 25, 1)
                .Add(nDep.ToString & " - " & nEnd.ToString)
            Next
        End With
        bLoading = False
        ToolStripComboBox2.Text = "All #"

    End Sub

    Private Sub ReceiptsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmMain.DisplayReports("Receivables", "DepositSlips", "", False, -1, -1, -1, False)

    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Changes raised before the form is visible, such as during Deposits_Load, are ignored.
        If Not Me.Visible Then Exit Sub
        ' The deposits list and its label appear only in the Deposited view, and Columns(0) shows
        ' in every other view.
        dgDeposits.Visible = ToolStripComboBox1.Text = "Deposited"
        SplitContainer1.Panel1Collapsed = ToolStripComboBox1.Text <> "Deposited"
        Label1.Visible = dgDeposits.Visible
        ReceiptsDataGridView.Columns(0).Visible = ToolStripComboBox1.Text <> "Deposited"
        Select Case ToolStripComboBox1.Text
            Case "All"
                ReceiptsBindingSource.Filter = "Group_Id = '" & _
                    frmMain.CheckBookBindingSource.Current("ID").ToString & _
                                            "'"
                ReceiptsDataGridView.Columns(1).Visible = True
                ReceiptsDataGridView.Columns("Description").Visible = True
                ' Listed by date, as Undeposited: a renumbered receipt keeps its place while edited.
                ReceiptsBindingSource.Sort = "PostDate Desc"
                ToolStripComboBox2.Visible = False
                ReceiptsDataGridView.ReadOnly = False
                ReceiptsDataGridView.Columns(1).ReadOnly = False
                ReceiptsDataGridView.Columns("Description").ReadOnly = False
            Case "Deposited"
                ' Deposited receipts are read-only; listDeposits then narrows this filter to a
                ' single deposit.
                ReceiptsDataGridView.ReadOnly = True
                ReceiptsBindingSource.Filter = "Group_Id = '" & _
                        frmMain.CheckBookBindingSource.Current("ID").ToString & _
                                                "' and NOT DepositNumber is null"

                listDeposits()
            Case "Undeposited"
                ' The receipts are fixed by ID and listed by date when the view is chosen: a receipt given
                ' a number stays in place until Save (Mono's grid threw when the edited row moved or left).
                Dim ids As String = String.Join("','", (From r In _2008dataDataSet.Receipts.Select("DepositNumber is null") Select id = r("ID").ToString).ToArray)
                ReceiptsBindingSource.Filter = "Group_Id = '" & _
                        frmMain.CheckBookBindingSource.Current("ID").ToString & _
                                                "' and Convert(ID, 'System.String') in ('" & ids & "')"
                ReceiptsDataGridView.ReadOnly = False
                ReceiptsDataGridView.Columns(1).ReadOnly = False
                ReceiptsDataGridView.Columns("Description").Visible = True
                ReceiptsDataGridView.Columns("Description").ReadOnly = False
                ReceiptsBindingSource.Sort = "PostDate Desc"
                ToolStripComboBox2.Visible = False
        End Select
        ' Save is hidden whenever the range box is visible, as it is after listDeposits runs in
        ' the Deposited view.
        ReceiptsBindingNavigatorSaveItem.Visible = Not ToolStripComboBox2.Visible
        Me.Refresh()
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click
    End Sub

    Private Sub dgDeposits_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDeposits.CellClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex > -1 Then
            ' Cell 0 holds the deposit number, as listDeposits also assumes.
            Dim nDepNum As Integer = dgDeposits.Rows(e.RowIndex).Cells(0).Value
            ReceiptsBindingSource.Filter = "Group_Id = '" & _
                frmMain.CheckBookBindingSource.Current("ID").ToString & _
                "'  and  DepositNumber = " & nDepNum.ToString

            Label1.Text = "Receipts included in Deposit #" & nDepNum.ToString
        End If
    End Sub

    Private Sub dgDeposits_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDeposits.CellContentClick

    End Sub

    Private Sub dgDeposits_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDeposits.CellContentDoubleClick
    End Sub

    Private Sub btnDrill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrill.Click
        ' Nothing is opened when the receipts list has no current row.
        If ReceiptsBindingSource.Current Is Nothing Then Exit Sub
        frmMain.DisplayReceipt("Tenant", False, ReceiptsBindingSource.Current("ID"))
    End Sub

    Private Sub ReceiptsDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView.CellContentDoubleClick
        ' Opens the current row's receipt the same way btnDrill does.
        frmMain.DisplayReceipt("Tenant", False, ReceiptsBindingSource.Current("ID"))
    End Sub

    Private Sub frmDeposits_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Every showing starts in the Undeposited view. With a preset deposit, listDeposits then
        ' switches to the Deposited view for that number.
        ToolStripComboBox1.Text = "Undeposited"
        If gDepNum > -1 Then listDeposits()
    End Sub

    Private Sub frmDeposits_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged

    End Sub

    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        ' Choosing a range rebuilds the deposits list unless bLoading is set.
        listDeposits()
    End Sub

    Private Sub ReceiptsBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsBindingNavigator.RefreshItems

    End Sub
End Class
