''' <summary>
''' An ad hoc report layout as modAdHoc.ReadAdhoc reads it from its file (guAryReport).
''' </summary>
Public Class clsAdHocReport
    Public Structure AdHocField
        Public Name As String
        Public Header As String
        Public width As Integer
    End Structure

    Public SingleTable As String = ""
    Public Tables As String = ""
    Public SQL As String = ""
    Public Header As String = ""
    Public Footer As String = ""
    Public Landscape As Boolean
    Public ColumnHeader As String = ""
    Public aryFields() As AdHocField
End Class
