Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The updater's start: asks the web service its settings name for the current update
        ''' version, shows the answer, and ends without a main form.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim ws As New FHWebservice.WebService
            Try
                MsgBox("The current version of BRIDEVIK is " & ws.GetUpdateVersion() & ".", MsgBoxStyle.Information, "Check for Updates")
            Catch ex As Exception
                MsgBox("The update service at " & ws.Url & " could not be reached." & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Check for Updates")
            End Try
            e.Cancel = True
        End Sub

    End Class

End Namespace
