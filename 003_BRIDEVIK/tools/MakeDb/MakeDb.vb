Imports System.Data.OleDb

''' <summary>
''' Makes a database file from a script of Jet SQL statements (the build's tool for BRIDEVIK's
''' System\Model.mdb and system\ticklers.mdb). Each statement runs through the OLE DB face of the
''' Jet stand-in, the same way the program's own SQL does. Usage: MakeDb script.sql file.mdb
''' </summary>
Module MakeDb
    Function Main(ByVal args() As String) As Integer
        If args.Length <> 2 Then
            Console.Error.WriteLine("Usage: MakeDb script.sql file.mdb")
            Return 2
        End If
        Dim target As String = IO.Path.GetFullPath(args(1))
        Dim temp As String = target & ".new"
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
        If IO.File.Exists(temp) Then IO.File.Delete(temp)
        JetStandIn.JetSql.CreateFile(temp)
        Using conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & temp & "'")
            conn.Open()
            For Each statement As String In Statements(IO.File.ReadAllText(args(0)))
                Try
                    Using cmd As New OleDbCommand(statement, conn)
                        cmd.ExecuteNonQuery()
                    End Using
                Catch ex As Exception
                    Console.Error.WriteLine(args(0) & ": " & ex.Message & vbLf & statement)
                    conn.Close()
                    IO.File.Delete(temp)
                    Return 1
                End Try
            Next
        End Using
        ' The new file replaces the old one only when the whole script ran.
        If IO.File.Exists(target) Then IO.File.Delete(target)
        IO.File.Move(temp, target)
        Return 0
    End Function

    ''' <summary>
    ''' The statements of a script. Lines starting with "--" are comments; a statement ends with
    ''' the line that ends in ";" (the ";" is left out).
    ''' </summary>
    Function Statements(ByVal script As String) As List(Of String)
        Dim result As New List(Of String)
        Dim current As New Text.StringBuilder
        For Each line As String In script.Replace(vbCr, "").Split(CChar(vbLf))
            If line.TrimStart.StartsWith("--") Then Continue For
            Dim text As String = line.TrimEnd
            If text.EndsWith(";") Then
                current.AppendLine(text.Substring(0, text.Length - 1))
                result.Add(current.ToString.Trim)
                current.Clear()
            ElseIf text <> "" Then
                current.AppendLine(text)
            End If
        Next
        If current.ToString.Trim <> "" Then result.Add(current.ToString.Trim)
        Return result
    End Function
End Module
