''' <summary>
''' Logs an exception only when the main form's current default-binding row has LogError True;
''' without a current row nothing is written.
''' </summary>
Module modErrorHandling
    Public Sub HandleError(ByRef ex As Exception)
        If frmMain.dbDefaultBindingSource.Current Is Nothing Then
            Exit Sub
        End If


        If frmMain.dbDefaultBindingSource.Current("LogError") = True Then
            writeErrorfile(ex)
        End If

    End Sub

    Public Sub writeErrorfile(ByRef ex As Exception)
        ' Any failure while logging is swallowed.
        Try
            Dim filepath As String = IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "system\errors.log")

            ' CreateText overwrites the file, so errors.log keeps only the latest message.
            Dim file As IO.StreamWriter = IO.File.CreateText(filepath)
            file.WriteLine(CStr(Now) & ": " & ex.Message)
            file.Close()
        Catch ex2 As Exception
        End Try
    End Sub

End Module
