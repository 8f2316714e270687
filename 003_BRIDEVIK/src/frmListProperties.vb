' Shows the property rows of one group in a grid with a checkbox column, and hands the names of
' the checked rows back to the caller. Before showing the form, the caller sets Group and passes
' its own Collection through Props. On load the grid is sorted by name and filtered to the group,
' then filled. OK rewrites that shared Collection, hides the form and raises PropsSelected so the
' caller can read the selection.
Imports System.Runtime.InteropServices.Marshal
Partial Public Class frmListProperties
    Private colProps As New Collection
    Public WriteOnly Property Group() As Guid
        Set(ByVal gGrpID As Guid)
            gGroup = gGrpID
        End Set
    End Property
    Public Sub Props(ByRef cProps As Collection)
        ' Only the reference is stored, so the Clear and Add calls in btnOk_Click change the
        ' caller's own Collection.
        colProps = cProps
    End Sub

    Public Event PropsSelected()
    Dim gGroup As Guid = System.Guid.Empty

    Private Sub PropertyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.PropertyBindingSource.EndEdit()
        Me.PropertyTableAdapter.Update(Me._2008dataDataSet._Property)

    End Sub

    Private Sub SetFilter()
        'set the filter to the selected checkbook
        If gGroup = Guid.Empty Then

            ' Reached only when Group was never set; the current checkbook's ID is then kept for
            ' later calls.
            gGroup = frmMain.CheckBookBindingSource.Current("ID")
        End If
        PropertyBindingSource.Filter = "Group_ID ='" & gGroup.ToString & "'"
    End Sub

    Private Sub frmListProperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me._2008dataDataSet.EnforceConstraints = False
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        ' A null checkbox cell is displayed as ticked, which matches btnOk_Click also counting
        ' Nothing as selected.
        PropertyDataGridView.Columns(0).DefaultCellStyle.NullValue = True
        CheckNullCells(PropertyDataGridView)
        PropertyBindingSource.Sort = "Property_Name ASC"
        SetFilter()
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)

    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each row As DataGridViewRow In PropertyDataGridView.Rows
            row.Cells(0).Value = True
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each row As DataGridViewRow In PropertyDataGridView.Rows
            row.Cells(0).Value = False
        Next
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Dim index As Integer = 0

        colProps.Clear()
        For Each row As DataGridViewRow In PropertyDataGridView.Rows
            ' Cells that were never toggled hold Nothing and are selected too, so every row counts
            ' unless it has been explicitly unchecked.
            If row.Cells(0).Value = True Or row.Cells(0).Value Is Nothing Then
                colProps.Add(row.Cells(2).Value.ToString)

            End If
        Next
        Me.Hide()
        RaiseEvent PropsSelected()

    End Sub

    Private Sub frmListProperties_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub
End Class
