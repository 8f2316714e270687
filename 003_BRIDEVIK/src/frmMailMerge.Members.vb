''' <summary>The mail merge's file names.</summary>
Partial Public Class frmMailMerge

    ''' <summary>The file name with the extension added unless it already ends with it, e.g. ("Letter", ".Doc") gives "Letter.Doc".</summary>
    Private Function CompleteName(ByVal Name As String, ByVal Extension As String) As String
        Name = Name.Trim
        If Name.EndsWith(Extension, StringComparison.OrdinalIgnoreCase) Then Return Name
        Return Name & Extension
    End Function

End Class
