' At application startup, copies the argument that follows a leading /L switch into guCommandline.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My
    Partial Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            If e.CommandLine.Count > 0 Then
                ' The match ignores case and checks for a substring, so "/l" or "/LOAD" also
                ' qualify; without a second argument, guCommandline stays unchanged.
                If e.CommandLine(0).ToString.ToUpper.Contains("/L") AndAlso e.CommandLine.Count > 1 Then
                    guCommandline = e.CommandLine(1).ToString
                End If
            End If

        End Sub
    End Class
End Namespace
