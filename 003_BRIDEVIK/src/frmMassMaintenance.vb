''' <summary>
''' Tools > Mass Maintenance: sets one field to one value on many records at once (the current
''' checkbook's tenants, units, properties or vendors, for all properties or one, optionally only
''' where the field holds a given value), through the tables' TableAdapters.
''' </summary>
Public Class frmMassMaintenance
    ''' <summary>
    ''' Runs in step with cmbProperty's items. Index 0 is Guid.Empty for "(All properties)", then
    ''' each property in frmMain's PropertyBindingSource order, so MatchingRows can turn the chosen
    ''' index straight into an ID.
    ''' </summary>
    Private PropertyIDs As New List(Of Guid)
    ''' <summary>
    ''' The table LoadTable last filled, which MatchingRows and ApplyChange work on. It stays
    ''' Nothing until a Fill succeeds.
    ''' </summary>
    Private Table As DataTable
    Private bLoading As Boolean = False

    Private Sub frmMassMaintenance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Cursor.Current = Cursors.Default
        ' While bLoading is set, ShowCount does nothing, so events raised by filling the combo
        ' boxes don't count rows in a table that isn't read yet.
        bLoading = True
        ' Only one table is read, so the DataSet's relations are not checked.
        _2008dataDataSet.EnforceConstraints = False
        cmbTable.Items.AddRange(New String() {"Tenants", "Units", "Properties", "Vendors"})
        cmbProperty.Items.Add("(All properties)")
        PropertyIDs.Add(Guid.Empty)
        For Each r As DataRowView In frmMain.PropertyBindingSource
            cmbProperty.Items.Add(r("Property_Name").ToString)
            PropertyIDs.Add(r("ID"))
        Next
        cmbProperty.SelectedIndex = 0
        bLoading = False
        ' bLoading is cleared first so that this change raises SelectedIndexChanged, which reads
        ' the tenant table and shows its first count.
        cmbTable.SelectedIndex = 0
    End Sub

    ' Reads the chosen table and lists the fields that can be set.
    Private Sub LoadTable()
        Try
            Select Case cmbTable.SelectedIndex
                Case 0
                    Dim ta As New _2008dataDataSetTableAdapters.TenantTableAdapter
                    ' The adapter's connection must point at DataConnection before Fill reads
                    ' anything.
                    ta.Connection.ConnectionString = DataConnection
                    ta.Fill(_2008dataDataSet.Tenant)
                    Table = _2008dataDataSet.Tenant
                Case 1
                    Dim ta As New _2008dataDataSetTableAdapters.UnitTableAdapter
                    ta.Connection.ConnectionString = DataConnection
                    ta.Fill(_2008dataDataSet.Unit)
                    Table = _2008dataDataSet.Unit
                Case 2
                    Dim ta As New _2008dataDataSetTableAdapters.PropertyTableAdapter
                    ta.Connection.ConnectionString = DataConnection
                    ta.Fill(_2008dataDataSet._Property)
                    Table = _2008dataDataSet._Property
                Case 3
                    Dim ta As New _2008dataDataSetTableAdapters.VendorTableAdapter
                    ta.Connection.ConnectionString = DataConnection
                    ta.Fill(_2008dataDataSet.Vendor)
                    Table = _2008dataDataSet.Vendor
            End Select
        Catch ex As Exception
            HandleError(ex)
            ' After a failed read, Table and cmbField keep whatever the previous table left in
            ' them.
            Return
        End Try
        cmbField.Items.Clear()
        For Each col As DataColumn In Table.Columns
            Select Case col.ColumnName.ToUpper
                ' Keys and audit columns can't be chosen. ApplyChange sets Date_Update and
                ' Updated_by itself, and Byte() columns are also left out.
                Case "ID", "GROUP_ID", "PROPERTY_ID", "UNIT_ID", "DATE_UPDATE", "UPDATED_BY"
                Case Else
                    If col.DataType IsNot GetType(Byte()) Then cmbField.Items.Add(col.ColumnName)
            End Select
        Next
        ' Choosing the first field raises cmbField's SelectedIndexChanged, so the count follows
        ' the new table.
        If cmbField.Items.Count > 0 Then cmbField.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The rows the change applies to: the current checkbook's (and the vendors available globally,
    ''' Status -1, as the Vendors screen lists them), of the chosen property, and, with
    ''' "Only where", those whose field reads as the text given (an empty field as "").
    ''' </summary>
    Public Function MatchingRows() As List(Of DataRow)
        Dim rows As New List(Of DataRow)
        If Table Is Nothing Or cmbField.SelectedIndex < 0 Then Return rows
        ' A SelectedIndex of -1 is raised to 0, so nothing selected means all properties.
        Dim PropertyID As Guid = PropertyIDs(Math.Max(cmbProperty.SelectedIndex, 0))
        ' Property rows are matched on their own ID, and every other table on its Property_Id
        ' column.
        Dim PropertyColumn As String = IIf(Table Is _2008dataDataSet._Property, "ID", "Property_Id")
        For Each r As DataRow In Table.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            If (IsDBNull(r("Group_Id")) OrElse Not r("Group_Id").Equals(guGroupID)) AndAlso Not (Table Is _2008dataDataSet.Vendor AndAlso r("Status").Equals(-1)) Then Continue For
            If PropertyID <> Guid.Empty AndAlso (IsDBNull(r(PropertyColumn)) OrElse Not r(PropertyColumn).Equals(PropertyID)) Then Continue For
            ' Both sides are trimmed and compared without case, so " smith " matches "Smith".
            ' DBNull.ToString gives "", so an empty field matches a blank box.
            If ckOnly.Checked AndAlso String.Compare(r(cmbField.Text).ToString.Trim, txtOldValue.Text.Trim, True) <> 0 Then Continue For
            rows.Add(r)
        Next
        Return rows
    End Function

    Private Sub ShowCount()
        If bLoading Then Return
        lblCount.Text = MatchingRows.Count.ToString & " record(s) will change."
    End Sub

    ''' <summary>
    ''' Sets the field on every matching row and saves the table. Returns the rows changed, or -1
    ''' when the new value does not suit the field.
    ''' </summary>
    Public Function ApplyChange() As Integer
        ' Fails with an exception when no field is chosen or no table was ever read. It runs only
        ' after btnApply_Click has found at least one matching row, which needs both a table and a
        ' field.
        Dim col As DataColumn = Table.Columns(cmbField.Text)
        Dim value As Object
        Try
            ' A blank entry clears a non-text column to DBNull. A text column gets "" from
            ' ChangeType instead.
            If txtNewValue.Text.Trim = "" And col.DataType IsNot GetType(String) Then
                value = DBNull.Value
            ElseIf col.DataType Is GetType(Boolean) Then
                ' CBool takes "True"/"False" in any case and numeric text, so "0" gives False and
                ' "5" gives True.
                value = CBool(txtNewValue.Text)
            Else
                ' Text that won't convert, such as "abc" for a number column, lands in the Catch.
                ' Nothing has changed at that point, so -1 means no row was touched.
                value = Convert.ChangeType(txtNewValue.Text, col.DataType)
            End If
        Catch ex As Exception
            MsgBox("'" & txtNewValue.Text & "' is not a valid value for " & col.ColumnName & ".")
            Return -1
        End Try
        ' The rows are matched again here from the current box values, not reused from the count
        ' shown.
        Dim rows As List(Of DataRow) = MatchingRows()
        For Each r As DataRow In rows
            r(col) = value
            If Table.Columns.Contains("Date_Update") Then r("Date_Update") = Now
            If Table.Columns.Contains("Updated_by") Then r("Updated_by") = gUser.Name
        Next
        ' The adapter is chosen by the same index LoadTable used, so the table filled is the one
        ' written back, with every pending change in it.
        Select Case cmbTable.SelectedIndex
            Case 0
                Dim ta As New _2008dataDataSetTableAdapters.TenantTableAdapter
                ta.Connection.ConnectionString = DataConnection
                ta.Update(_2008dataDataSet.Tenant)
            Case 1
                Dim ta As New _2008dataDataSetTableAdapters.UnitTableAdapter
                ta.Connection.ConnectionString = DataConnection
                ta.Update(_2008dataDataSet.Unit)
            Case 2
                Dim ta As New _2008dataDataSetTableAdapters.PropertyTableAdapter
                ta.Connection.ConnectionString = DataConnection
                ta.Update(_2008dataDataSet._Property)
            Case 3
                Dim ta As New _2008dataDataSetTableAdapters.VendorTableAdapter
                ta.Connection.ConnectionString = DataConnection
                ta.Update(_2008dataDataSet.Vendor)
        End Select
        Return rows.Count
    End Function

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' With nothing to change, the click does nothing and shows no message.
        Dim n As Integer = MatchingRows.Count
        If n = 0 Then Return
        If MsgBox("Set " & cmbField.Text & " to '" & txtNewValue.Text & "' on " & n.ToString & " record(s)?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return
        Try
            n = ApplyChange()
            If n >= 0 Then MsgBox(n.ToString & " record(s) changed.")
        Catch ex As Exception
            HandleError(ex)
        End Try
        ' The count is recomputed after the save. With "Only where" and a new value that differs
        ' from the old one, the changed rows no longer match, so it drops to 0.
        ShowCount()
    End Sub

    Private Sub cmbTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTable.SelectedIndexChanged
        LoadTable()
        ShowCount()
    End Sub

    ''' <summary>
    ''' These are the inputs MatchingRows reads. txtNewValue isn't one of them because it doesn't
    ''' change which rows match.
    ''' </summary>
    Private Sub Selection_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProperty.SelectedIndexChanged, cmbField.SelectedIndexChanged, ckOnly.CheckedChanged, txtOldValue.TextChanged
        ShowCount()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
