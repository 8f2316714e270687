' A user control that shows the CheckBook table in a combo box, sorted by name. Setting Checkbook
' selects the row with that ID and shows its name. Choosing a name finds its row, stores its ID
' and raises SelectionChanged with that ID.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class usrCkSelect
    Public Event SelectionChanged(ByVal Group As Guid)
    Dim Group_Id As Guid
    Property Checkbook() As Guid
        Get
            Return Group_Id
        End Get
        Set(ByVal Value As Guid)
            Dim Index As Integer
            ' Find returns -1 when no row has this ID, so an unknown value leaves the shown name
            ' and Group_Id unchanged.
            Index = CheckBookBindingSource.Find("ID", Value)
            If Index > -1 Then
                CheckBookBindingSource.Position = Index 'move the list to the load selected value
                ComboBox1.Text = CheckBookBindingSource.Current("Checkbook_name")
                Group_Id = Value
            End If
        End Set
    End Property
    Private Sub usrCkSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me._2008dataDataSet.EnforceConstraints = False
            ' The connection string must be set before Fill runs.
            Me.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
            CheckBookBindingSource.Sort = "CheckBook_Name ASC"
            Me.CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)
            ' The starting text is the main form's current checkbook, not Group_Id.
            ComboBox1.Text = frmMain.CheckBookBindingSource.Current("Checkbook_name")
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Private Sub usrCkSelect_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the control one pixel taller than the combo box.
        Me.Height = ComboBox1.Height + 1
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim Index As Integer
        ' Empty text is skipped, so clearing the box raises no event.
        If sender.text > "" Then
            Index = CheckBookBindingSource.Find("Checkbook_name", sender.text)
            If Index > -1 Then
                CheckBookBindingSource.Position = Index
                Group_Id = CheckBookBindingSource.Current("ID")
                RaiseEvent SelectionChanged(CheckBookBindingSource.Current("ID"))
            End If
        End If
    End Sub
End Class
