''' <summary>
''' The units of the current checkbook's properties, one property at a time: add, change, delete
''' and save. DisplayUnits sets DefaultProperty, the property shown first.
''' </summary>
Public Class frmUnits
    Private PropertyID As Guid = Guid.Empty

    Public Property DefaultProperty() As Guid
        Get
            Return PropertyID
        End Get
        Set(ByVal value As Guid)
            PropertyID = value
        End Set
    End Property

    Private Sub frmUnits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The fills below make a property current, and ShowUnits takes its ID.
        Dim defaultID As Guid = PropertyID
        Try
            ' Only some tables are read, so the DataSet's relations are not checked.
            _2008dataDataSet.EnforceConstraints = False
            PropertyTableAdapter.Connection.ConnectionString = DataConnection
            UnitTableAdapter.Connection.ConnectionString = DataConnection
            PropertyTableAdapter.Fill(_2008dataDataSet._Property)
            UnitTableAdapter.Fill(_2008dataDataSet.Unit)
            ' The units are loaded in number order rather than kept sorted: a renumbered unit keeps
            ' its place until the form is reopened (Mono's grid threw when the edited row moved).
            Dim byNumber = _2008dataDataSet.Unit.Select("", "Unit_Nbr ASC").Select(Function(r) r.ItemArray).ToList
            _2008dataDataSet.Unit.Clear()
            byNumber.ForEach(Sub(a) _2008dataDataSet.Unit.LoadDataRow(a, True))
            PropertyBindingSource.Filter = "Group_ID = '" & guGroupID.ToString & "'"
            PropertyBindingSource.Sort = "Property_Name ASC"
            Dim pos As Integer = PropertyBindingSource.Find("ID", defaultID)
            If pos > -1 Then PropertyBindingSource.Position = pos
            ' Mono's box, refilled after the fills made the first property current, shows none until
            ' the position moves.
            cmbProperty.SelectedIndex = PropertyBindingSource.Position
            ShowUnits()
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    ' Lists the units of the property chosen in cmbProperty.
    Private Sub ShowUnits()
        If PropertyBindingSource.Current Is Nothing Then
            PropertyID = Guid.Empty
        Else
            PropertyID = PropertyBindingSource.Current("ID")
        End If
        UnitBindingSource.Filter = "Property_ID = '" & PropertyID.ToString & "'"
        btnAdd.Enabled = PropertyBindingSource.Current IsNot Nothing
        btnDelete.Enabled = UnitBindingSource.Count > 0
    End Sub

    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged
        UnitBindingSource.EndEdit()
        ShowUnits()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        UnitBindingSource.EndEdit()
        Dim r As DataRow = _2008dataDataSet.Unit.NewRow
        ' Yes/No fields hold False, never Null.
        For Each col As DataColumn In _2008dataDataSet.Unit.Columns
            If col.DataType Is GetType(Boolean) Then r(col) = False
        Next
        r("ID") = Guid.NewGuid
        r("Group_Id") = PropertyBindingSource.Current("Group_Id")
        r("Property_Id") = PropertyID
        r("Status") = 3 ' Vacant
        _2008dataDataSet.Unit.Rows.Add(r)
        UnitBindingSource.Position = UnitBindingSource.Find("ID", r("ID"))
        btnDelete.Enabled = True
        UnitDataGridView.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If UnitBindingSource.Current Is Nothing Then Return
        If MsgBox("Delete unit '" & UnitBindingSource.Current("Unit_Nbr").ToString & "'?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            UnitBindingSource.RemoveCurrent()
            btnDelete.Enabled = UnitBindingSource.Count > 0
        End If
    End Sub

    Public Function SaveUnits() As Boolean
        Try
            ValidateActive(Me)
            UnitBindingSource.EndEdit()
            For Each r As DataRow In _2008dataDataSet.Unit.Rows
                If r.RowState = DataRowState.Added Or r.RowState = DataRowState.Modified Then
                    r("Date_Update") = Now
                    r("Updated_by") = gUser.Name
                End If
            Next
            UnitTableAdapter.Update(_2008dataDataSet.Unit)
            ' The main window's units decide which tenant menus are offered.
            frmMain.UnitTableAdapter.Fill(frmMain._2008dataDataSet.Unit)
            frmMain.EnableMenus()
            Return True
        Catch ex As Exception
            HandleError(ex)
            Return False
        End Try
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveUnits()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmUnits_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ValidateActive(Me)
        UnitBindingSource.EndEdit()
        If _2008dataDataSet.Unit.GetChanges Is Nothing Then Return
        Select Case MsgBox("Save the changes to the units?", MsgBoxStyle.YesNoCancel)
            Case MsgBoxResult.Yes
                e.Cancel = Not SaveUnits()
            Case MsgBoxResult.Cancel
                e.Cancel = True
        End Select
    End Sub
End Class
