Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ' New/Edit beside the ad hoc reports opens the query builder, as the "..." button does.
    Private Sub btnAdHoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdHoc.Click
        frmQueryBuilder.ShowDialog(Me)
    End Sub

    ' Cancel on the favorites panel closes it over the report options.
    Private Sub btnCancelFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelFavorites.Click, Button7.Click
        pnlFavorites.Visible = False
    End Sub

#Region " Favorite reports "
    ' The option controls whose values a favorite keeps, each in the Reports column of its name;
    ' the sort field comes before the limits, as choosing it resets them.
    Private Function FavoriteCombos() As ComboBox()
        Return New ComboBox() {cmbSortField, cmbLimits, cmbFrom, cmbTo, cmbOpt1, cmbOpt2, cmbopt3, cmbOpt4, cmbOpt5}
    End Function

    ' Add to Favorites: the favorites panel opens with the chosen report, to be added to a group.
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim sName As String = ReportName
        selectFavorites()
        txtReportName2.Text = sName
        txtDescription2.Text = ""
        GroupBox2.Visible = True
    End Sub

    ' Add to Group: the report and its options as they are on the screen become the group's last favorite.
    Private Sub btnAddToGroup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToGroup2.Click
        If txtReportName2.Text.Trim = "" Or txtGroup2.Text.Trim = "" Then
            MsgBox("Choose a report, then enter the name of its group.", Title:="Favorite Reports")
            Exit Sub
        End If
        Dim r As DataRow = _2008dataDataSet.Reports.NewRow
        r("Group_ID") = guGroupID
        r("GroupName") = txtGroup2.Text.Trim
        r("ReportName") = txtReportName2.Text.Trim
        r("Description") = txtDescription2.Text.Trim
        r("Order") = _2008dataDataSet.Reports.Select(GroupFilter(txtGroup2.Text.Trim)).Length + 1
        r("UsrPropSelect1") = UsrPropSelect1.ComboBox1.Text
        Dim sProps As String = ""
        For Each p As Object In UsrPropSelect1.Props
            sProps &= IIf(sProps = "", "", ";") & p.ToString
        Next
        r("Properties") = sProps
        For Each c As ComboBox In FavoriteCombos()
            r(c.Name) = Strings.Left(c.Text, 90)
        Next
        r("TextBox1") = Strings.Left(TextBox1.Text, 90)
        r("TextBox2") = Strings.Left(TextBox2.Text, 90)
        r("dtStart") = dtStart.Value
        r("dtEnd") = dtEnd.Value
        r("UsrAcct1") = UsrAcct1.Account
        r("UsrAcct2") = UsrAcct2.Account
        r("CheckBox1") = CheckBox1.Checked
        r("NumericUpDown1") = NumericUpDown1.Value
        r("NumericUpDown2") = NumericUpDown2.Value
        r("ckPageBreak") = ckPageBreak.Checked
        r("rbLastname") = rbLastname.Checked
        _2008dataDataSet.Reports.Rows.Add(r)
        SaveFavorites()
        LoadFavoriteReports(txtGroup2.Text.Trim)
    End Sub

    Private Function GroupFilter(ByVal GroupName As String) As String
        Return "Group_ID = '" & guGroupID.ToString & "' and GroupName = '" & GroupName.Replace("'", "''") & "'"
    End Function

    Private Sub SaveFavorites()
        ReportsBindingSource.EndEdit()
        ReportsTableAdapter.Update(_2008dataDataSet.Reports)
        ReportsTableAdapter.Fill(_2008dataDataSet.Reports)
    End Sub

    ' A group chosen in the list shows its reports, in their order, and how to print them.
    Private Sub ReportsDataGridView2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportsDataGridView2.SelectionChanged
        ' While LoadFavoriteReports adds a group, its row is current before its name is in it.
        If ReportsDataGridView2.CurrentRow Is Nothing OrElse IsNothing(ReportsDataGridView2.CurrentRow.Cells(0).Value) Then Exit Sub
        Dim sGroup As String = ReportsDataGridView2.CurrentRow.Cells(0).Value
        ReportsBindingSource.Filter = GroupFilter(sGroup)
        txtGroup2.Text = sGroup
        GroupBox1.Visible = ReportsBindingSource.Count > 0
        If ComboBox1.SelectedIndex < 0 Then ComboBox1.Text = "Preview"
    End Sub

    ' Up and Down swap the favorite with the one before or after it in its group.
    Private Sub MoveFavorite(ByVal iStep As Integer)
        Dim i As Integer = ReportsBindingSource.Position
        If i < 0 Or i + iStep < 0 Or i + iStep >= ReportsBindingSource.Count Then Exit Sub
        Dim r1 As DataRow = CType(ReportsBindingSource(i), DataRowView).Row
        Dim r2 As DataRow = CType(ReportsBindingSource(i + iStep), DataRowView).Row
        Dim iOrder As Integer = r1("Order")
        r1("Order") = r2("Order")
        r2("Order") = iOrder
        Dim id As Object = r1("ID")
        SaveFavorites()
        ReportsBindingSource.Position = ReportsBindingSource.Find("ID", id)
    End Sub

    Private Sub btnUp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp1.Click
        MoveFavorite(-1)
    End Sub

    Private Sub btnDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown1.Click
        MoveFavorite(1)
    End Sub

    Private Sub btnDeleteReport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteReport2.Click
        If ReportsBindingSource.Position < 0 Then Exit Sub
        ReportsBindingSource.RemoveCurrent()
        SaveFavorites()
        LoadFavoriteReports(txtGroup2.Text.Trim)
    End Sub

    Private Sub btnDeleteGroup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteGroup2.Click
        If ReportsDataGridView2.CurrentRow Is Nothing Then Exit Sub
        For Each r As DataRow In _2008dataDataSet.Reports.Select(GroupFilter(ReportsDataGridView2.CurrentRow.Cells(0).Value))
            r.Delete()
        Next
        SaveFavorites()
        LoadFavoriteReports()
    End Sub

    ' Print: each favorite of the group, in its order, with the options it was saved with, to the
    ' PDF folder, the preview or the printer chosen in "Send to".
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sTarget As String = IIf(ComboBox1.Text = "Preview", "", ComboBox1.Text)
        Dim rows As New List(Of DataRow)
        For Each drv As DataRowView In ReportsBindingSource
            rows.Add(drv.Row)
        Next
        For Each r As DataRow In rows
            RunFavorite(r, sTarget)
        Next
    End Sub

    Friend Function FindReportNode(ByVal Nodes As TreeNodeCollection, ByVal Name As String) As TreeNode
        For Each n As TreeNode In Nodes
            If n.Text.Trim = Name.Trim Then Return n
            Dim found As TreeNode = FindReportNode(n.Nodes, Name)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Chooses a favorite's report as a click in the list does, puts back its options and runs it to Target.</summary>
    Public Sub RunFavorite(ByVal r As DataRow, ByVal Target As String)
        Dim node As TreeNode = FindReportNode(TreeView1.Nodes, r("ReportName").ToString)
        If node Is Nothing Then Exit Sub
        TreeView1.SelectedNode = node
        If r("Properties").ToString > "" Then
            Dim col As New Collection
            For Each s As String In r("Properties").ToString.Split(";"c)
                col.Add(s)
            Next
            UsrPropSelect1.SetProperties = col
        Else
            UsrPropSelect1.ComboBox1.Text = r("UsrPropSelect1").ToString
        End If
        For Each c As ComboBox In FavoriteCombos()
            If r(c.Name).ToString > "" Then c.Text = r(c.Name).ToString
        Next
        TextBox1.Text = r("TextBox1").ToString
        TextBox2.Text = r("TextBox2").ToString
        If Not IsDBNull(r("dtStart")) Then dtStart.Value = r("dtStart")
        If Not IsDBNull(r("dtEnd")) Then dtEnd.Value = r("dtEnd")
        If r("UsrAcct1").ToString > "" Then UsrAcct1.Account = r("UsrAcct1")
        If r("UsrAcct2").ToString > "" Then UsrAcct2.Account = r("UsrAcct2")
        CheckBox1.Checked = Not IsDBNull(r("CheckBox1")) AndAlso r("CheckBox1")
        If Not IsDBNull(r("NumericUpDown1")) Then NumericUpDown1.Value = Max(NumericUpDown1.Minimum, Min(NumericUpDown1.Maximum, CDec(r("NumericUpDown1"))))
        If Not IsDBNull(r("NumericUpDown2")) Then NumericUpDown2.Value = Max(NumericUpDown2.Minimum, Min(NumericUpDown2.Maximum, CDec(r("NumericUpDown2"))))
        ckPageBreak.Checked = Not IsDBNull(r("ckPageBreak")) AndAlso r("ckPageBreak")
        If Not IsDBNull(r("rbLastname")) AndAlso r("rbLastname") Then rbLastname.Checked = True Else rbFirstName.Checked = True
        PreviewReport(Target)
    End Sub
#End Region
End Class
