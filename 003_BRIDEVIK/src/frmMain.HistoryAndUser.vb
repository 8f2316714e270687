Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' The written form of 1 to 99 (InitVariables), for amounts in words.
    Public WrittenNumber(99) As String

    ' True while the posting date picker has the focus; the posting date last set.
    Public gDateChanging As Boolean
    Public LastPostingDate As Date

    ' The databases opened last, most recent first (UpdateHistory, SetHistoryMenu, File menu):
    ' NumHistory (10) of them. UpdateHistory's shift moves entries up to index UBound - 1.
    Public History(10) As HistoryEntry

    ''' <summary>
    ''' Reads the history list kept in the user's program settings; a missing entry is blank.
    ''' </summary>
    Sub ReadHistory()
        For i As Integer = 0 To UBound(History)
            History(i).FullPath = GetSetting("BRIDEVIK", "History", "Path" & i, "")
            Dim sDate As String = GetSetting("BRIDEVIK", "History", "Date" & i, "")
            If IsDate(sDate) Then History(i).LastAccessed = CDate(sDate)
        Next
    End Sub

    Sub WriteHistory()
        For i As Integer = 0 To UBound(History)
            SaveSetting("BRIDEVIK", "History", "Path" & i, IIf(History(i).FullPath Is Nothing, "", History(i).FullPath))
            SaveSetting("BRIDEVIK", "History", "Date" & i, History(i).LastAccessed.ToString)
        Next
    End Sub

    ''' <summary>
    ''' Takes a database out of the history list; the entries after it move up one place.
    ''' </summary>
    Sub RemoveHistoryEntry(ByVal FullPath As String)
        For i As Integer = 0 To UBound(History)
            If String.Compare(History(i).FullPath, FullPath, True) = 0 Then
                For ii As Integer = i To UBound(History) - 1
                    History(ii) = History(ii + 1)
                Next
                History(UBound(History)).FullPath = ""
                History(UBound(History)).LastAccessed = Nothing
                Exit For
            End If
        Next
        SetHistoryMenu()
        WriteHistory()
    End Sub

    ''' <summary>
    ''' The file named by a connection string's Data Source, without quotes.
    ''' </summary>
    Function ExtractDataPath(ByVal Connection As String) As String
        Dim cb As New System.Data.Common.DbConnectionStringBuilder
        cb.ConnectionString = Connection
        If cb.ContainsKey("Data Source") Then Return cb("Data Source").ToString.Trim("'"c)
        Return ""
    End Function

    ''' <summary>
    ''' Closes the screens open in the main window, before another database is opened. The
    ''' welcome screen stays: frmMain_Shown enables its links once the database is open.
    ''' </summary>
    Sub CloseScreens(ByVal frm As Form)
        For Each child As Form In frm.MdiChildren
            If Not TypeOf child Is frmWelcome Then child.Close()
        Next
    End Sub

    ''' <summary>
    ''' Makes the Users row the logged-in user (gUser), with its level and rights.
    ''' </summary>
    Public Sub SetGUser(ByVal row As DataRowView)
        gUser = New clsUser
        If row Is Nothing Then Exit Sub
        With gUser
            .Name = row("UserName").ToString
            .Level = IIf(IsDBNull(row("Level")), gLevel.Administrator, row("Level"))
            .Access_Accounting = Flag(row, "Access_Accounting")
            .Access_Checkbook = Flag(row, "Access_Checkbook")
            .Access_Import = Flag(row, "Access_Import")
            .Access_Payables = Flag(row, "Access_Payables")
            .Access_Posting = Flag(row, "Access_Posting")
            .Access_Property = Flag(row, "Access_Property")
            .Access_Receivable = Flag(row, "Access_Receivables")
            .Access_Reports = Flag(row, "Access_Reports")
            .Access_Tenant = Flag(row, "Access_Tenant")
            .Access_Ticklers = Flag(row, "Access_Ticklers")
            .Access_Tools = Flag(row, "Access_Tools")
            .Access_Unit = Flag(row, "Access_Unit")
            .Access_Vendor = Flag(row, "Access_Vendor")
            .Access_WorkOrders = Flag(row, "Access_WorkOrders")
            .Edit_Accounting = Flag(row, "Edit_Accounting")
            .Edit_Owner = Flag(row, "Edit_Owner")
            .Edit_Payables = Flag(row, "Edit_Payables")
            .Edit_Posting = Flag(row, "Edit_Posting")
            .Edit_Property = Flag(row, "Edit_Property")
            .Edit_Receivables = Flag(row, "Edit_Receivables")
            .Edit_Tenant = Flag(row, "Edit_Tenant")
            .Edit_Tools = Flag(row, "Edit_Tools")
            .Edit_Vendor = Flag(row, "Edit_Vendor")
        End With
    End Sub

    Private Function Flag(ByVal row As DataRowView, ByVal Column As String) As Boolean
        Return Not IsDBNull(row(Column)) AndAlso CBool(row(Column))
    End Function

    ''' <summary>
    ''' The logged-in user's level as text, for the status bar.
    ''' </summary>
    Public Function GetLevel() As String
        Return CType(gUser.Level, gLevel).ToString
    End Function
End Class
