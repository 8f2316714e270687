Option Strict Off
Option Explicit On

Namespace My
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Page settings can be written only while a printer is installed. Without one (a machine
        ''' with no printer), the two page settings are left out of the save and kept in memory;
        ''' the main window creates them again at the next start.
        ''' </summary>
        Public Overrides Sub Save()
            If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
                MyBase.Save()
                Exit Sub
            End If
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
