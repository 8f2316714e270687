' Stand-in for Microsoft Word's COM automation (Word.Application), which frmMailMerge drives late-bound for its mail
' merge: CreateObject("Word.Application") creates the class below, which carries that ProgId. Word is not rebuilt: a
' document is a text file whose merge fields are written «Field» or { MERGEFIELD Field }. The merge fills them from
' each row of the data source (a table or query of an .mdb, read through the Jet stand-in's DAO) and writes the
' merged document beside its main document as "<name>-Merged<ext>", one row per page.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.Microsoft.Office.Interop.Word

    <ComVisible(True), ProgId("Word.Application")>
    Public Class Application
        Private ReadOnly mDocuments As New Documents

        Public Property Visible() As Boolean

        Public ReadOnly Property Documents() As Documents
            Get
                Return mDocuments
            End Get
        End Property
    End Class

    ' The open documents, reached by index (from 1), name or full path.
    Public Class Documents
        Friend ReadOnly List As New List(Of Document)
        Private mAdded As Integer

        Public Function Open(ByVal FileName As Object) As Document
            Dim doc As New Document(Me, File.ReadAllText(CStr(FileName)))
            doc.FullName = Path.GetFullPath(CStr(FileName))
            List.Add(doc)
            Return doc
        End Function

        Public Function Add() As Document
            mAdded += 1
            Return AddText("Document" & mAdded, "")
        End Function

        Friend Function AddText(ByVal name As String, ByVal text As String) As Document
            Dim doc As New Document(Me, text)
            doc.FullName = name
            List.Add(doc)
            Return doc
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Object) As Document
            Get
                If IsNumeric(Index) Then Return List(CInt(Index) - 1)
                For Each d As Document In List
                    If String.Equals(d.FullName, CStr(Index), StringComparison.OrdinalIgnoreCase) OrElse
                       String.Equals(d.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) OrElse
                       String.Equals(d.FullName, Path.GetFullPath(CStr(Index)), StringComparison.OrdinalIgnoreCase) Then Return d
                Next
                Throw New COMException("The requested member of the collection does not exist.", &H800A1745)
            End Get
        End Property
    End Class

    Public Class Document
        Private ReadOnly mOwner As Documents
        Private ReadOnly mMailMerge As MailMerge
        Friend Text As String

        Friend Sub New(ByVal owner As Documents, ByVal text As String)
            mOwner = owner
            Me.Text = text
            mMailMerge = New MailMerge(Me)
        End Sub

        Public Property FullName() As String

        Public ReadOnly Property Name() As String
            Get
                Return Path.GetFileName(FullName)
            End Get
        End Property

        Friend ReadOnly Property Owner() As Documents
            Get
                Return mOwner
            End Get
        End Property

        Public ReadOnly Property MailMerge() As MailMerge
            Get
                Return mMailMerge
            End Get
        End Property

        Public Sub SaveAs(ByVal FileName As Object)
            File.WriteAllText(CStr(FileName), Text, Encoding.UTF8)
            FullName = Path.GetFullPath(CStr(FileName))
        End Sub

        ' There is no window to bring forward.
        Public Sub Activate()
        End Sub

        Public Sub Close()
            mOwner.List.Remove(Me)
        End Sub
    End Class

    Public Class MailMerge
        Private ReadOnly mDocument As Document
        Private mSource As String
        Private mQuery As String

        Friend Sub New(ByVal document As Document)
            mDocument = document
        End Sub

        ' Connection "TABLE name" names the table; SQLStatement, when given, is the query that supplies the rows.
        Public Sub OpenDataSource(ByVal Name As String, Optional ByVal LinkToSource As Object = Nothing, Optional ByVal Connection As Object = Nothing, Optional ByVal SQLStatement As Object = Nothing)
            If Not File.Exists(Name) Then Throw New COMException("Word could not find the data source " & Name, &H800A1066)
            mSource = Name
            If SQLStatement IsNot Nothing AndAlso CStr(SQLStatement).Trim <> "" Then
                mQuery = CStr(SQLStatement)
            ElseIf Connection IsNot Nothing AndAlso CStr(Connection).StartsWith("TABLE ", StringComparison.OrdinalIgnoreCase) Then
                mQuery = "SELECT * FROM [" & CStr(Connection).Substring(6).Trim & "]"
            Else
                Throw New COMException("No table or query names the mail merge data.", &H800A1066)
            End If
        End Sub

        ' Merges every row into a new document, which is written to a file and left open.
        Public Sub Execute()
            Const FieldPattern As String = "«\s*([^»]+?)\s*»|\{\s*MERGEFIELD\s+""?([^""}\s]+)""?[^}]*\}"
            If mSource Is Nothing Then Throw New COMException("This document is not a mail merge main document.", &H800A1200)
            If Not Regex.IsMatch(mDocument.Text, FieldPattern, RegexOptions.IgnoreCase) Then
                Throw New COMException("This main document has no merge fields.", &H800A11FD)
            End If
            Dim pages As New List(Of String)
            Dim db As Global.DAO.Database = New Global.DAO.DBEngine().OpenDatabase(mSource)
            Try
                Dim rs As Global.DAO.Recordset = db.OpenRecordset(mQuery)
                Do While Not rs.EOF
                    Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    For i As Integer = 0 To rs.Fields.Count - 1
                        Dim v As Object = rs.Fields(i).Value
                        values(rs.Fields(i).Name) = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString)
                    Next
                    pages.Add(Regex.Replace(mDocument.Text, FieldPattern,
                        Function(m As Match)
                            Dim field As String = If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value)
                            Return If(values.ContainsKey(field), values(field), "")
                        End Function, RegexOptions.IgnoreCase))
                    rs.MoveNext()
                Loop
                rs.Close()
            Finally
                db.Close()
            End Try
            Dim merged As Document = mDocument.Owner.AddText("Form Letters1", String.Join(vbFormFeed, pages))
            Dim main As String = mDocument.FullName
            merged.SaveAs(Path.Combine(Path.GetDirectoryName(Path.GetFullPath(main)), Path.GetFileNameWithoutExtension(main) & "-Merged" & Path.GetExtension(main)))
        End Sub
    End Class

End Namespace
