''' <summary>
''' Lets the user pick a tenant from the checkbook group currently selected on frmMain and hands
''' that tenant's id back to frmMain. On load the tenant table is filled and filtered to that
''' group's ID, keeping only rows with a non-blank display name. The search button replaces that
''' filter with one built either from the checked name fields or, when CheckBox5 is checked, from
''' every string column. OK passes the selected row's id to frmMain.DisplayTenant and disposes the
''' form, and Cancel only disposes it.
''' </summary>
Public Class frmNameLookup

    Private Sub frmNameLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before Fill so the adapter reads from DataConnection.
        TenantTableAdapter.Connection.ConnectionString = DataConnection

        TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        ' For a current checkbook ID of 7 this gives "Group_ID = '7' and displayname >''", which
        ' hides tenants whose display name is empty.
        TenantBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and displayname >''"

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged

        ' When CheckBox5 is checked, BtnSearch ignores the per-field boxes, so they are disabled
        ' to match.
        CheckBox4.Enabled = Not CheckBox5.Checked
        CheckBox3.Enabled = CheckBox4.Enabled
        CheckBox2.Enabled = CheckBox4.Enabled
        CheckBox1.Enabled = CheckBox4.Enabled

    End Sub
    
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        OK.Enabled = True

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        Me.Dispose()

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim tenantid As String
        ' SelectedRows(0) needs at least one selected row in the grid.
        tenantid = TenantDataGridView.SelectedRows(0).Cells("id").Value.ToString

        frmMain.DisplayTenant(tenantid)
        Me.Dispose()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' This is a string comparison, so it is true for any text that is not blank after
        ' trimming.
        BtnSearch.Enabled = (Trim(TextBox1.Text) > "")
    End Sub

    Private Sub TenantDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TenantDataGridView.CellFormatting

        ' Column 4 shows the property name returned by FindPropertyname for the row's Property_ID
        ' instead of the stored value.
        If e.ColumnIndex = 4 Then

            e.Value = FindPropertyname(TenantDataGridView.Rows(e.RowIndex).Cells("Property_ID").Value.ToString)

        End If

    End Sub

    Private Sub TenantDataGridView_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TenantDataGridView.RowHeaderMouseClick

    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click

        Dim strFilter As String = ""
        ' Doubling single quotes keeps the text inside the filter's quoted literal. The text goes
        ' into LIKE unchanged, so it only matches exactly unless the user types wildcards.
        Dim searchText As String = Replace(TextBox1.Text, "'", "''")
        If Me.CheckBox5.Checked Then
            For Each col As DataColumn In Me._2008dataDataSet.Tenant.Columns
                If col.DataType Is System.Type.GetType("System.String") Then
                    If strFilter > "" Then strFilter &= " or "
                    strFilter &= col.ColumnName & "  like  '" & searchText & "'"
                End If
            Next
        Else
            If CheckBox1.Checked Then
                strFilter &= " First_Name like  '" & searchText & "' or First_Name2 like '" & searchText & "'"
            End If
            If CheckBox2.Checked Then
                If strFilter > "" Then strFilter &= " or "
                strFilter &= " MI like  '" & searchText & "' or MI2 like '" & searchText & "'"
            End If
            If CheckBox3.Checked Then
                If strFilter > "" Then strFilter &= " or "
                strFilter &= " Surname like  '" & searchText & "' or Surname2 like '" & searchText & "'"
            End If
        End If
        ' If no field was chosen, the current filter is left as it is.
        If strFilter = "" Then Exit Sub

        ' The parentheses make the group test apply to the whole OR list. For example, searching
        ' Surname for O'Neil in group 7 gives "Group_ID = '7' and ( Surname like 'O''Neil' or
        ' Surname2 like 'O''Neil')".
        strFilter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString() & "' and (" & strFilter & ")"
        TenantBindingSource.Filter = strFilter

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub TenantDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGridView.CellContentClick

        ' OK becomes usable once the user clicks a cell's content in the grid.
        OK.Enabled = True

    End Sub
End Class
