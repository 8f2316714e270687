''' <summary>
''' The separate report preview: PreviewReport puts the report into CrystalReportViewer1 and shows
''' the form, modal or beside the other screens.
''' </summary>
Public Class frmReportView

    Private Sub frmReportView_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CrystalReportViewer1.ReportSource = Nothing
    End Sub
End Class
