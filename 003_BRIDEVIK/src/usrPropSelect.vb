' A user control that lets the user pick which properties of a group an operation applies to,
' through a combo box whose entries init rebuilds when Group, ShowGlobal or HideSelect changes.
' Picking index 2 opens a properties-list dialog seeded with the stored collection. Index changes
' are reported through SelectionChanged, and the dialog's PropsSelected event is passed on as
' PropertiesSelected. The bInterface flag lets code move the index without opening the dialog.
Imports System.Data.SqlClient
Imports BRIDEVIK.modDatabaseValidation

Public Class usrPropSelect

#Region "-- Variables --"

    ''' <summary>
    ''' Holds the collection passed to the dialog and exposed by Props; SetProperties replaces it as
    ''' a whole instead of copying into it.
    ''' </summary>
    Private colProps As New Collection
    Public Event SelectionChanged(ByVal Selection As Integer)
    Public Event PropertiesSelected(ByVal Selection As Integer)
    Private WithEvents SelProps As New frmListProperties
    Private gGroup As New Guid
    ''' <summary>
    ''' True means index changes are treated as user actions; only SetProperties clears it, and only
    ''' for one event.
    ''' </summary>
    Private bInterface As Boolean = True
    Private bShowGlobal As Boolean

#End Region

#Region "-- Properties --"

    Public WriteOnly Property SetProperties() As Collection
        Set(ByVal Value As Collection)
            colProps = Value
            ' Clearing this flag makes the SelectedIndexChanged raised by the index change below skip the
            ' dialog and SelectionChanged, so a list set in code is not picked again.
            If ComboBox1.SelectedIndex <> 2 AndAlso ComboBox1.Items.Count > 2 Then
                bInterface = False
                ComboBox1.SelectedIndex = 2
            End If
        End Set
    End Property

    Public Property ShowGlobal() As Boolean
        Get
            Return bShowGlobal
        End Get
        Set(ByVal value As Boolean)
            ' The list is rebuilt only on a real change, because init also resets the selected
            ' index.
            If bShowGlobal <> value Then
                bShowGlobal = value
                init()
            End If
        End Set
    End Property

    Private bHideSelect As Boolean
    Public Property HideSelect() As Boolean
        Get
            Return bHideSelect
        End Get
        Set(ByVal value As Boolean)
            If bHideSelect <> value Then
                bHideSelect = value
                init()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Entries are added in this order: "All Properties", a "Current Property" entry when a current
    ''' row exists and HideSelect is off, "Selected Properties" unless HideSelect is on, then Global
    ''' if ShowGlobal is on. If GetFirstProperty returns nothing greater than "", the list stays
    ''' empty and the box is disabled. Errors are swallowed.
    ''' </summary>
    Public Sub init()
        Try
            Dim idx As Integer = 0
            With ComboBox1.Items
                .Clear()
                If modDatabaseValidation.GetFirstProperty(gGroup) > "" Then
                    ComboBox1.Enabled = True

                    .Add("All Properties")
                    If frmMain.PropertyBindingSource.Current IsNot Nothing AndAlso Not IsDBNull(frmMain.PropertyBindingSource.Current) Then
                        If Not bHideSelect Then
                            If gGroup = CType(frmMain.PropertyBindingSource.Current("Group_iD"), Guid) Then
                                .Add("Current Property - " & frmMain.PropertyBindingSource.Current("Property_Name"))
                                idx = 1
                            Else
                                ' When the current row belongs to another group, this entry shows
                                ' that group's first property, but idx stays 0 so "All Properties"
                                ' is preselected.
                                .Add("Current Property -" & modDatabaseValidation.GetFirstProperty(gGroup))
                                idx = 0
                            End If
                        End If
                    End If
                    If Not bHideSelect Then
                        .Add("Selected Properties")
                    End If
                    If bShowGlobal Then
                        .Add("Global (All in database)")
                    End If
                Else
                    ComboBox1.Enabled = False
                End If
                ' For a disabled, empty list with idx 0, the count is 0, which is less than 1, so
                ' no index is set.
                If ComboBox1.Items.Count >= idx + 1 Then
                    ComboBox1.SelectedIndex = idx
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Property Group() As Guid
        Get
            Return gGroup
        End Get
        Set(ByVal Value As Guid)
            ' Unlike the Boolean setters, this setter rebuilds the list even when the same Guid is
            ' assigned.
            gGroup = Value
            init()
        End Set
    End Property

    Public ReadOnly Property Props() As Collection
        Get
            Return colProps
        End Get
    End Property

#End Region

#Region "-- Event Handeling --"

    Private Sub usrPropSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' This writes the backing field directly instead of using the ShowGlobal setter, so
            ' init runs only once here.
            bShowGlobal = False
            init()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub usrPropSelect_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the control one pixel taller than its combo box whatever size the designer gives
        ' it.
        Me.Height = ComboBox1.Height + 1
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If bInterface Then
                ' The dialog is triggered by position, not by the entry's text. ShowDialog blocks,
                ' so SelectionChanged is raised only after the dialog closes.
                If ComboBox1.SelectedIndex = 2 Then
                    With SelProps
                        .Owner = Me.ParentForm
                        .Group = gGroup
                        .Props(colProps)
                        .ShowDialog()
                        ' Mono leaves the main window and the dialog's owner disabled when a dialog hides itself.
                        frmMain.Enabled = True
                        .Owner.Enabled = True
                    End With
                End If
                RaiseEvent SelectionChanged(ComboBox1.SelectedIndex)
            Else
                ' Restores the flag so the next index change is handled as a user choice again.
                bInterface = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Passes on the dialog's selection and reports the combo index that was active when it
    ''' happened.
    ''' </summary>
    Private Sub SelProps_PropsSelected() Handles SelProps.PropsSelected
        RaiseEvent PropertiesSelected(ComboBox1.SelectedIndex)
    End Sub

#End Region

End Class
