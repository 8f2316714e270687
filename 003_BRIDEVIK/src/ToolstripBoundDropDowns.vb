''' <summary>
''' Wraps a ComboBox and a DateTimePicker as ToolStrip items so they can sit on a tool strip. Each
''' class creates its inner control in the constructor and exposes it through a typed property. Each
''' hooks the control's change event when the base class subscribes control events, and unhooks it
''' on unsubscribe. Each re-raises that change as its own ValueChanged event with the host item as
''' sender. The date host also filters some changes and blocks nested notifications.
''' </summary>
Public Class ToolStripBoundDropdown
    Inherits ToolStripControlHost


    Public Sub New()
        MyBase.New(New ComboBox())
    End Sub
    Public ReadOnly Property ComboBox() As ComboBox
        Get
            Return DirectCast(Me.Control, ComboBox)
        End Get
    End Property
    Public Property SelectedItem() As String
        Get
            ' Returns Nothing when no item is selected instead of calling ToString on a null item.
            If Me.ComboBox.SelectedItem Is Nothing Then Return Nothing
            Return Me.ComboBox.SelectedItem.ToString
        End Get
        Set(ByVal value As String)
            Me.ComboBox.SelectedItem = value
        End Set
    End Property

    ''' <summary>
    ''' The base class calls this when the hosted control is attached. It pairs with
    ''' OnUnsubscribeControlEvents, which must remove the same handler so the ComboBox stops raising
    ''' ValueChanged through this item.
    ''' </summary>
    Protected Overrides Sub OnSubscribeControlEvents(ByVal c As System.Windows.Forms.Control)
        MyBase.OnSubscribeControlEvents(c)
        ' Cast the control to a ComboBox control.
        Dim toolBar As ComboBox = _
                        DirectCast(c, ComboBox)

        ' Add the event.
        AddHandler toolBar.SelectedValueChanged, AddressOf HandleValueChanged
    End Sub

    Protected Overrides Sub OnUnsubscribeControlEvents(ByVal c As System.Windows.Forms.Control)
        MyBase.OnUnsubscribeControlEvents(c)

        Dim toolbar As ComboBox = _
                          DirectCast(c, ComboBox)

        ' Remove the event.
        RemoveHandler toolbar.SelectedValueChanged, _
                      AddressOf HandleValueChanged
    End Sub

    Public Event ValueChanged As EventHandler
    Private Sub HandleValueChanged( _
            ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent ValueChanged(Me, e)
    End Sub
End Class

Public Class ToolStripMonthCalendar
    Inherits ToolStripControlHost

    Public Sub New()
        MyBase.New(New DateTimePicker)
    End Sub

    Public ReadOnly Property DateTimePicker() As DateTimePicker
        Get
            Return DirectCast(Me.Control, DateTimePicker)
        End Get
    End Property

    Public Property newdate() As Date
        Get
            Return Me.DateTimePicker.Value
        End Get
        Set(ByVal value As Date)
            ' Dates outside MinDate..MaxDate are silently ignored, because assigning them to
            ' DateTimePicker.Value would throw. For example, a date earlier than MinDate leaves
            ' the current value unchanged.
            If value >= Me.DateTimePicker.MinDate AndAlso value <= Me.DateTimePicker.MaxDate Then
                Me.DateTimePicker.Value = value
            End If
        End Set
    End Property

    Protected Overrides Sub OnSubscribeControlEvents(ByVal c As System.Windows.Forms.Control)
        MyBase.OnSubscribeControlEvents(c)

        ' Cast the control to a DateTimePicker control.
        Dim toolBar As DateTimePicker = _
                        DirectCast(c, DateTimePicker)

        ' Add the event.
        AddHandler toolBar.ValueChanged, AddressOf HandleValueChanged
    End Sub

    Protected Overrides Sub OnUnsubscribeControlEvents(ByVal c As System.Windows.Forms.Control)
        MyBase.OnUnsubscribeControlEvents(c)

        Dim toolbar As DateTimePicker = _
                          DirectCast(c, DateTimePicker)

        ' Remove the event.
        RemoveHandler toolbar.ValueChanged, _
                      AddressOf HandleValueChanged
    End Sub

    Public Event ValueChanged As EventHandler

    Private Sub HandleValueChanged(ByVal sender As Object, _
      ByVal e As EventArgs)
        ' No event is raised while the picker's DisplayRectangle is taller than the control
        ' itself.
        Dim rec As Rectangle = Me.DateTimePicker.DisplayRectangle
        If rec.Height > Me.DateTimePicker.Height Then
        Else

            ' If a ValueChanged subscriber changes the date, the picker fires again synchronously.
            ' The guard drops that nested call so the event does not recurse.
            If Me.ReentryGuard Then Return

            Me.ReentryGuard = True
            RaiseEvent ValueChanged(Me, e)
            Me.ReentryGuard = False
        End If

    End Sub
    Private ReentryGuard As Boolean

End Class
