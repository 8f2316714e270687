' Shows a welcome window that either displays a release-history document or leaves a set of help
' links in view. Load decides this once: the readme box appears only when the serial record is not
' a demo and ShowWelcome was not set True. ShowWelcome must therefore be assigned before the form
' loads. Each link label hands a PDF path or web address to RunExecute and marks itself visited.
Imports System.IO
Public Class frmWelcome
    ''' <summary>
    ''' Defaults to False, so the readme view is chosen unless a caller opts in through ShowWelcome.
    ''' </summary>
    Dim ShowLinks As Boolean = False

    Public WriteOnly Property ShowWelcome() As Boolean
        Set(ByVal value As Boolean)
            ShowLinks = value
        End Set
    End Property

    Private Sub frmWelcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hidden if either flag is set, so it is visible only in the case the Else branch fills.
        Me.RichTextBox1.Visible = Not gSerialrecord.Demo And Not ShowLinks

        If gSerialrecord.Demo Or ShowLinks Then
            'nothing
        Else
            ' Only the caption changes; the click handler still opens the fixed web address.
            Me.LinkLabel6.Text = "Update History for release Version " & GetVersionString()
            Me.RichTextBox1.Left = 14
            Me.RichTextBox1.Top = 60

            Dim sReadMePath As String = Path.Combine(My.Application.Info.DirectoryPath, "Readme.rtf")
            ' A failed RTF load is swallowed, leaving the box without the file's contents and with
            ' no message.
            Try
                If File.Exists(sReadMePath) Then
                    Me.RichTextBox1.LoadFile(sReadMePath, RichTextBoxStreamType.RichText)
                Else
                    Me.RichTextBox1.Text = "No history file found."
                End If
            Catch ex As Exception
            End Try

        End If

        Me.BackgroundImageLayout = ImageLayout.Stretch
        ' Places the button 2.5 button-heights above the form's bottom edge, e.g. height 400 and
        ' button 30 give 400 - 75 = 325.
        Me.Button1.Top = CInt(Me.Height - Me.Button1.Height * 2.5)
        Me.CheckBox1.Top = Button1.Top
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disposing releases the form, so the same instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        RunExecute(System.IO.Path.Combine(guDocumentationPath, "MakingtheTransition.pdf"), "")
        LinkLabel2.LinkVisited = True
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        RunExecute(System.IO.Path.Combine(guDocumentationPath, "TrialGuide.pdf"), "")
        LinkLabel4.LinkVisited = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        RunExecute(System.IO.Path.Combine(guDocumentationPath, "GettingStarted.pdf"), "")
        LinkLabel1.LinkVisited = True
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        RunExecute("www.vendor.example/tutorials.aspx", "")
        LinkLabel3.LinkVisited = True

    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        RunExecute("http://www.vendor.example/phpnuke/modules.php?name=Forums", "")
        LinkLabel5.LinkVisited = True

    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        RunExecute("http://www.vendor.example", "")
        LinkLabel6.LinkVisited = True
    End Sub

    Private Sub frmWelcome_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires after Load, once the controls are visible, so focus can be set here.
        Me.Button1.Focus()
    End Sub

End Class
