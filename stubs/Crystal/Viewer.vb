' Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms.CrystalReportViewer: a control that shows the plain
' listing its ReportDocument renders (see ReportDocument.vb); Crystal's own viewer is not rebuilt.
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly mText As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .BackColor = Color.White,
            .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private mReportSource As Object

        Public Sub New()
            Controls.Add(mText)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property ShowParameterPanelButton() As Boolean = True
        Public Property ShowRefreshButton() As Boolean = True
        Public Property ShowTextSearchButton() As Boolean = True
        Public Property ShowLogo() As Boolean = True
        Public Property ToolPanelView() As ToolPanelViewType

        ' A ReportDocument shows its listing; Nothing clears the view.
        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                mText.Text = If(report Is Nothing, "", String.Join(vbCrLf, report.Render()))
            End Set
        End Property

        ' Zooms the listing's text; 100 is its normal size.
        Public Sub Zoom(ByVal zoomLevel As Integer)
            mText.Font = New Font(mText.Font.FontFamily, Math.Max(6.0F, 9.0F * zoomLevel / 100))
            ' Mono gives the text box its one-line height again on a new font; the layout fills the control anew.
            PerformLayout()
        End Sub
    End Class

End Namespace
