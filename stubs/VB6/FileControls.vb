' Stand-in for Microsoft.VisualBasic.Compatibility.VB6's DriveListBox, DirListBox and FileListBox (frmRestore), whose
' library Mono lacks at run time: small working controls on Windows Forms and the file system.
Imports System.IO

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ' The file system's roots (drive letters on Windows, "/" elsewhere); Drive selects the root of a path.
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each d As String In Directory.GetLogicalDrives()
                If String.Equals(Path.GetPathRoot(d), d, StringComparison.OrdinalIgnoreCase) Then Items.Add(d)
            Next
        End Sub

        Public Property Drive() As String
            Get
                Return CStr(SelectedItem)
            End Get
            Set(ByVal value As String)
                Dim root As String = Path.GetPathRoot(Path.GetFullPath(value))
                For i As Integer = 0 To Items.Count - 1
                    If String.Equals(CStr(Items(i)), root, StringComparison.OrdinalIgnoreCase) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                Throw New IOException("Device unavailable: " & value)
            End Set
        End Property
    End Class

    ' A folder's ancestors, the folder itself and its subfolders; a double click opens the entry. Change follows Path.
    Public Class DirListBox
        Inherits ListBox

        Public Event Change As EventHandler

        Private ReadOnly mPaths As New List(Of String)
        Private mPath As String = ""

        Public Property Path() As String
            Get
                Return mPath
            End Get
            Set(ByVal value As String)
                Dim full As String = IO.Path.GetFullPath(value)
                If Not Directory.Exists(full) Then Throw New DirectoryNotFoundException("Path not found: " & value)
                mPath = full
                Items.Clear()
                mPaths.Clear()
                Dim chain As New List(Of String)
                Dim d As DirectoryInfo = New DirectoryInfo(full)
                Do While d IsNot Nothing
                    chain.Insert(0, d.FullName)
                    d = d.Parent
                Loop
                For i As Integer = 0 To chain.Count - 1
                    Dim name As String = IO.Path.GetFileName(chain(i).TrimEnd(IO.Path.DirectorySeparatorChar))
                    If name = "" Then name = chain(i)
                    Add(New String(" "c, 2 * i) & name, chain(i))
                Next
                Dim subs() As String = Directory.GetDirectories(full)
                Array.Sort(subs, StringComparer.OrdinalIgnoreCase)
                For Each s As String In subs
                    Add(New String(" "c, 2 * chain.Count) & IO.Path.GetFileName(s), s)
                Next
                RaiseEvent Change(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Add(ByVal text As String, ByVal fullPath As String)
            Items.Add(text)
            mPaths.Add(fullPath)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            If SelectedIndex >= 0 Then Path = mPaths(SelectedIndex)
        End Sub
    End Class

    ' The files of Path that match Pattern (patterns separated by ";"); FileName is the selected file's bare name.
    Public Class FileListBox
        Inherits ListBox

        Private mPath As String = ""
        Private mPattern As String = "*.*"

        Public Property Path() As String
            Get
                Return mPath
            End Get
            Set(ByVal value As String)
                ' This stub accepts a path that does not exist and just leaves the list empty. The
                ' VB6 FileListBox instead raises a path-not-found error.
                mPath = IO.Path.GetFullPath(value)
                Refill()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return mPattern
            End Get
            Set(ByVal value As String)
                mPattern = value
                If mPath <> "" Then Refill()
            End Set
        End Property

        Public Property FileName() As String
            Get
                If SelectedIndex < 0 Then Return ""
                Return CStr(SelectedItem)
            End Get
            Set(ByVal value As String)
                SelectedIndex = Items.IndexOf(value)
            End Set
        End Property

        Private Sub Refill()
            Items.Clear()
            If Not Directory.Exists(mPath) Then Return
            Dim names As New SortedSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each p As String In mPattern.Split(";"c)
                If p.Trim = "" Then Continue For
                ' Hidden and system files are listed too. The VB6 FileListBox leaves them out
                ' unless its Hidden or System property is set.
                For Each f As String In Directory.GetFiles(mPath, p.Trim)
                    names.Add(IO.Path.GetFileName(f))
                Next
            Next
            For Each n As String In names
                Items.Add(n)
            Next
        End Sub
    End Class

End Namespace
