''' <summary>
''' A drop shadow for a form: a dark, half-transparent window kept a few pixels below and to the
''' right of the form it is made for, shown and hidden with it. A form that sits inside the main
''' window (MDI child) gets no shadow.
''' </summary>
Public Class frmShadow
    Private WithEvents Target As Form
    Private Const Offset As Integer = 5

    Public Sub New(ByVal ShadowOf As Form)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Target = ShadowOf
    End Sub

    Private Sub Follow()
        If Target Is Nothing OrElse Target.IsDisposed Then Return
        Me.Bounds = New Rectangle(Target.Left + Offset, Target.Top + Offset, Target.Width, Target.Height)
    End Sub

    Private Sub Target_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Target.Move, Target.Resize
        Follow()
    End Sub

    Private Sub Target_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Target.VisibleChanged
        If Target.Visible And Not Target.IsMdiChild And Target.TopLevel Then
            Follow()
            Me.Show()
            Target.BringToFront()
        Else
            Me.Hide()
        End If
    End Sub

    Private Sub Target_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Target.FormClosed
        Me.Close()
    End Sub
End Class
