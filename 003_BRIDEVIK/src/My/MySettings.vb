Option Strict Off
Option Explicit On

Namespace My
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Page settings can be written only where the runtime can serialize them (on a machine
        ''' with no printer, and under Mono, it can't). Then the two page settings are left out of
        ''' the save and kept in memory; the main window creates them again at the next start.
        ''' </summary>
        Public Overrides Sub Save()
            Try
                MyBase.Save()
                Exit Sub
            Catch ex As InvalidOperationException
            End Try
            Dim check As System.Drawing.Printing.PageSettings = CheckPageSettings
            Dim report As System.Drawing.Printing.PageSettings = ReportPageSettings
            CheckPageSettings = Nothing
            ReportPageSettings = Nothing
            Try
                MyBase.Save()
            Finally
                CheckPageSettings = check
                ReportPageSettings = report
            End Try
        End Sub
    End Class
End Namespace
