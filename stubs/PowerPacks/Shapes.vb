' Stand-in for Microsoft.VisualBasic.PowerPacks' shapes (ShapeContainer, ShapeCollection, Shape, LineShape,
' RectangleShape, BackStyle, FillGradientStyle), which Mono lacks: small working controls on Windows Forms.
' A ShapeContainer draws its shapes on its parent's surface, behind the parent's controls, and passes clicks on
' its parent to the rectangles they fall in.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    Public Enum FillGradientStyle
        None
        Horizontal
        Vertical
        Central
        ForwardDiagonal
        BackwardDiagonal
    End Enum

    ' The host of the shapes. It stays hidden itself and paints its shapes on its parent, offset by its own location.
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly mShapes As ShapeCollection
        Private mHost As Control

        Public Sub New()
            mShapes = New ShapeCollection(Me)
            ' The container stays hidden and paints its shapes onto its parent during the parent's
            ' Paint event. The PowerPacks ShapeContainer differs: it is itself a visible control,
            ' and the shapes are drawn on it.
            MyBase.Visible = False
        End Sub

        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return mShapes
            End Get
        End Property

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If mHost IsNot Nothing Then RemoveHandler mHost.Paint, AddressOf PaintHost
            If mHost IsNot Nothing Then RemoveHandler mHost.MouseClick, AddressOf ClickHost
            mHost = Parent
            If mHost IsNot Nothing Then
                AddHandler mHost.Paint, AddressOf PaintHost
                AddHandler mHost.MouseClick, AddressOf ClickHost
                mHost.Invalidate()
            End If
        End Sub

        Friend Sub Redraw()
            If mHost IsNot Nothing Then mHost.Invalidate()
        End Sub

        Private Sub PaintHost(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim state = e.Graphics.Save()
            e.Graphics.TranslateTransform(Left, Top)
            For Each s As Shape In mShapes
                s.Draw(e.Graphics)
            Next
            e.Graphics.Restore(state)
        End Sub

        Private Sub ClickHost(ByVal sender As Object, ByVal e As MouseEventArgs)
            For Each s As Shape In mShapes
                ' In this stub only rectangles receive clicks. A click is offset by the
                ' container's location and tested against each rectangle's bounds. In PowerPacks,
                ' a LineShape raises Click as well.
                If TypeOf s Is RectangleShape Then CType(s, RectangleShape).ClickAt(New Point(e.X - Left, e.Y - Top))
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly mOwner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            mOwner = owner
        End Sub

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Container = mOwner
            mOwner.Redraw()
        End Sub
    End Class

    Public MustInherit Class Shape
        Friend Container As ShapeContainer
        Private mBorderColor As Color = SystemColors.WindowText

        Public Property Name() As String

        Public Property BorderColor() As Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As Color)
                mBorderColor = value
                Redraw()
            End Set
        End Property

        Protected Sub Redraw()
            If Container IsNot Nothing Then Container.Redraw()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Private mX1, mY1, mX2, mY2 As Integer

        Public Property X1() As Integer
            Get
                Return mX1
            End Get
            Set(ByVal value As Integer)
                mX1 = value
                Redraw()
            End Set
        End Property

        Public Property Y1() As Integer
            Get
                Return mY1
            End Get
            Set(ByVal value As Integer)
                mY1 = value
                Redraw()
            End Set
        End Property

        Public Property X2() As Integer
            Get
                Return mX2
            End Get
            Set(ByVal value As Integer)
                mX2 = value
                Redraw()
            End Set
        End Property

        Public Property Y2() As Integer
            Get
                Return mY2
            End Get
            Set(ByVal value As Integer)
                mY2 = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor)
                g.DrawLine(p, mX1, mY1, mX2, mY2)
            End Using
        End Sub
    End Class

    ' A rectangle's border in BorderColor; filled with BackColor when BackStyle is Opaque.
    Public Class RectangleShape
        Inherits Shape

        Private mBounds As New Rectangle(0, 0, 75, 23)
        Private mBackColor As Color = SystemColors.Control
        Private mBackStyle As BackStyle = BackStyle.Transparent

        ''' <summary>
        ''' FillColor, FillGradientColor and FillGradientStyle are only stored here. Draw never
        ''' reads them, and setting them triggers no repaint. The PowerPacks rectangle, by contrast,
        ''' paints a gradient fill whenever FillGradientStyle is not None.
        ''' </summary>
        Public Property FillColor() As Color
        Public Property FillGradientColor() As Color
        Public Property FillGradientStyle() As FillGradientStyle
        Public Property Tag() As Object
        Public Event Click As EventHandler

        Friend Sub ClickAt(ByVal p As Point)
            If mBounds.Contains(p) Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor() As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                Redraw()
            End Set
        End Property

        Public Property BackStyle() As BackStyle
            Get
                Return mBackStyle
            End Get
            Set(ByVal value As BackStyle)
                mBackStyle = value
                Redraw()
            End Set
        End Property

        Public Property Location() As Point
            Get
                Return mBounds.Location
            End Get
            Set(ByVal value As Point)
                mBounds.Location = value
                Redraw()
            End Set
        End Property

        Public Property Size() As Size
            Get
                Return mBounds.Size
            End Get
            Set(ByVal value As Size)
                mBounds.Size = value
                Redraw()
            End Set
        End Property

        Public Property Left() As Integer
            Get
                Return mBounds.X
            End Get
            Set(ByVal value As Integer)
                Location = New Point(value, mBounds.Y)
            End Set
        End Property

        Public Property Top() As Integer
            Get
                Return mBounds.Y
            End Get
            Set(ByVal value As Integer)
                Location = New Point(mBounds.X, value)
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return mBounds.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, mBounds.Height)
            End Set
        End Property

        Public Property Height() As Integer
            Get
                Return mBounds.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(mBounds.Width, value)
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            If mBackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(mBackColor)
                    g.FillRectangle(b, mBounds)
                End Using
            End If
            Using p As New Pen(BorderColor)
                g.DrawRectangle(p, mBounds)
            End Using
        End Sub
    End Class

End Namespace
