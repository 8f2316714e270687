' Stand-in for the maker's helper classes GNWizard.clsGNValues and GNWizard.clsGNDates: the code only imports them
' (modReporting, frmReports.3) and uses none of their members.
Namespace Global.GNWizard
    Public Class clsGNValues
    End Class

    Public Class clsGNDates
    End Class
End Namespace
