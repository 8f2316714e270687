''' <summary>One entry of the main window's list of recently opened databases (frmMain.History).</summary>
Public Structure HistoryEntry
    Public FullPath As String
    Public LastAccessed As Date
End Structure
