' Backs up one database file as a single-entry zip archive, builds dated backup names of the form
' "yyMMdd-<name>.BKU", and restores a backup by extracting it. BackupFile writes the archive under
' the name the two naming functions produce, and RestoreBackup reads the first non-directory entry
' back out. Backup and restore can each report progress through an optional ToolStripProgressBar
' set to fixed percentages.
Option Strict Off
Option Explicit On
Imports ICSharpCode.SharpZipLib.Zip
Imports System.IO
Module modBackup
	
	''' <summary>
	''' Returns the name of the first non-directory entry, or "Invalid Backup!" when the archive
	''' holds only directories or nothing. Any exception is swallowed, so the result is then left as
	''' Nothing.
	''' </summary>
	Public Function GetFileNamefromZip(ByVal strFileName As String) As String
		Dim zipStream As ICSharpCode.SharpZipLib.Zip.ZipInputStream
		Dim objEntry As ZipEntry
		Try
			zipStream = New ICSharpCode.SharpZipLib.Zip.ZipInputStream(File.OpenRead(strFileName))
			objEntry = zipStream.GetNextEntry
			Do While objEntry IsNot Nothing AndAlso objEntry.IsDirectory
				objEntry = zipStream.GetNextEntry
			Loop
			If Not objEntry Is Nothing Then
				GetFileNamefromZip = objEntry.Name
			Else
				GetFileNamefromZip = "Invalid Backup!"
			End If
			objEntry = Nothing
		Catch ex As System.Exception
		End Try
		If Not zipStream Is Nothing Then zipStream.Close()
		
	End Function
	
	''' <summary>
	''' The whole source file is read into memory and written as one entry at maximum compression.
	''' The result is True only when every step completes; any error is shown in a message box and
	''' gives False.
	''' </summary>
	Public Function BackupFile(ByVal Sourcefile As String, ByVal Targetpath As String, ByVal TargetName As String, Optional ByRef pb As System.Windows.Forms.ToolStripProgressBar = Nothing, Optional ByVal Emergency As Boolean = False) As Boolean
		Dim objStream As FileStream
		Dim objOutSteam As ZipOutputStream
		Dim buffer() As Byte
		Dim zipEntry As ZipEntry
        
		BackupFile = False 'Default return value for this function
        Try
            Targetpath = Targetpath.Trim()
            If Emergency Then
                ' The replacement is case-sensitive, e.g. "120203-BRIDEVIK.BKU" becomes
                ' "120203-BRIDEVIK.EBKU", while a name ending in ".bku" keeps its name.
                TargetName = TargetName.Replace(".BKU", ".EBKU")
            End If
            TargetName = TargetName.Trim()
            objStream = New FileStream(Sourcefile, FileMode.Open)
            If Not pb Is Nothing Then
                pb.ProgressBar.Value = 10
                pb.ProgressBar.Refresh()
            End If

            objOutSteam = New ZipOutputStream(File.Create(Path.Combine(Targetpath, TargetName)))
            objOutSteam.SetLevel(9)

            If Not pb Is Nothing Then
                pb.ProgressBar.Value = 20
                pb.ProgressBar.Refresh()
            End If

            ' The buffer is sized to the file length, so a single Read call is relied on to fill
            ' it.
            ReDim buffer(objStream.Length - 1)
            objStream.Read(buffer, 0, buffer.Length)

            ' The entry is named with the full source path as given, and GetFileNamefromZip later
            ' returns that stored name.
            zipEntry = New ZipEntry(Sourcefile)
            zipEntry.DateTime = System.DateTime.Now
            ' The size is taken from the source stream before it is closed on the next line.
            zipEntry.Size = objStream.Length
            objStream.Close()

            If Not pb Is Nothing Then
                pb.ProgressBar.Value = 30
                pb.ProgressBar.Refresh()
            End If

            objOutSteam.PutNextEntry(zipEntry)
            objOutSteam.Write(buffer, 0, buffer.Length)
            objOutSteam.Finish()
            objOutSteam.Close()

            If Not pb Is Nothing Then
                pb.ProgressBar.Value = 90
                pb.ProgressBar.Refresh()
            End If

            BackupFile = True '------- Backup Local database ------'


        Catch ex As Exception
            MsgBox("Backup Error while creating '" & TargetName.ToString & "'." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Backup Error")
            BackupFile = False

            If Not objStream Is Nothing Then objStream.Close()
            If Not objOutSteam Is Nothing Then objOutSteam.Close()
        End Try
		
	End Function
	
	''' <summary>
	''' Only the file name without its extension is kept from the path. When the path has no dot, a
	''' warning is shown and the result is Nothing.
	''' </summary>
	Public Function GetBackupName(ByVal InName As String) As String
		
		Dim fileName As String
		Dim Maxloc, DotLoc As Integer
        Const Slash = "\"
		
		' Paths from Mono's file dialogs use "/".
		InName = InName.Replace("/", Slash)
		DotLoc = InStrRev(InName, ".")
		
		If DotLoc = 0 Then
            MsgBox("Warning: database name is not valid." & vbCrLf & "Please enter a backup name and path.")
		Else
			
			Maxloc = 0
			' Each pass finds the next slash after the current one, so the loop ends with Maxloc
			' at the last slash, or 0 if there is none.
			Do While Not (InStr(Maxloc + 1, InName, Slash) = 0)
				Maxloc = InStr(Maxloc + 1, InName, Slash)
			Loop 
			
			' Uses the last dot and the last backslash, e.g. "C:\Data\BRIDEVIK.mdb" gives dot 12,
			' slash 8, length 3, so "BRIDEVIK".
			fileName = Mid(InName, Maxloc + 1, Max(0, DotLoc - Maxloc - 1))
			
			GetBackupName = Format(Now.Date, "yyMMdd") & "-" & fileName & ".BKU" 'file name here should be "120203-BRIDEVIK.BKU"
			
		End If
		
	End Function
	
	''' <summary>
	''' This uses the same naming as GetBackupName, but joins the result onto inpath. When the
	''' database path has no dot, tmpFile stays empty and only the folder with a trailing backslash
	''' is returned.
	''' </summary>
	Public Function GetBackupFileName(ByVal inpath As String, ByVal Databasepath As String) As String
		
		Dim fileName As String
		Dim Maxloc, DotLoc As Integer
		Dim tmpFile As String
		Const Slash = "\"
		
		tmpFile = ""
		Databasepath = Databasepath.Replace("/", Slash)
		DotLoc = InStrRev(Databasepath, ".")
		Maxloc = 0
		
		'Find last \ character
		Do While Not (InStr(Maxloc + 1, Databasepath, Slash) = 0)
			Maxloc = InStr(Maxloc + 1, Databasepath, Slash)
		Loop 
		
		If DotLoc = 0 Then
            MsgBox("Warning: database name/path is not valid." & vbCrLf & "Please enter a backup name and path.")
		Else
			
			' Without a backslash, the whole name before the dot is used.
			If Maxloc > 0 Then
				'come inside if db file has at least one subfolder... BRIDEVIKBackup\BRIDEVIK.mdb
				
				'only Filename portion without extension BRIDEVIK.mdb
				fileName = Mid(Databasepath, Maxloc + 1, Max(0, DotLoc - Maxloc - 1))
			Else
				fileName = Mid(Databasepath, 1, Max(0, DotLoc - 1))
			End If
			
			tmpFile = Format(Now.Date, "yyMMdd") & "-" & fileName & ".BKU"
			
		End If
		
		' A backslash is appended unless inpath already ends with one, e.g. "D:\Bak" gives
		' "D:\Bak\120203-BRIDEVIK.BKU".
		If Mid(inpath, Len(inpath), 1) <> "\" Then
			GetBackupFileName = inpath & "\" & tmpFile
		Else
			GetBackupFileName = inpath & tmpFile
		End If
	End Function
	
	''' <summary>
	''' The first file entry is extracted to a temporary file, which is then copied over the
	''' destination. The existing database is therefore only replaced after the whole entry has been
	''' read.
	''' </summary>
	Public Function RestoreBackup(ByVal sourcefile As String, ByVal szDestPath As String, ByVal FileName As String, Optional ByRef pb As System.Windows.Forms.ToolStripProgressBar = Nothing) As Boolean
		
        'sourcePath = path of backup file to restore with a file name like BRIDEVIK_20030901.Bku
        'FileName= name of backup file like 120203-BRIDEVIK.BKU
        Dim objStream As FileStream
		Dim objInStream As ZipInputStream
		Dim KL As Integer
        Dim buffer() As Byte
		Dim Dest_Clk As String
        Dim Done As Boolean = False
        Dim objOutStream As FileStream
        Dim TempFile As String = ""
        Dest_Clk = Path.Combine(szDestPath, FileName)
        If File.Exists(Dest_Clk) Then
            If MsgBox("The database '" & Dest_Clk & "' already exists." & vbCrLf & "Restoring to this location will overwrite all the data in that database." & vbCrLf & vbCrLf & "Do you want to replace this file?", MsgBoxStyle.YesNo, "Restore BRIDEVIK Backup") = MsgBoxResult.No Then
                ' Declining the overwrite leaves the function without a set return value, so the
                ' Boolean default False is returned.
                Exit Function
            End If
        End If

        ' The copy loop reads buffer.Length bytes per pass, which here is one byte.
        ReDim buffer(0)

        Try
            objStream = New FileStream(sourcefile, FileMode.Open, FileAccess.Read)
            objInStream = New ZipInputStream(objStream)
            Dim objEntry As ZipEntry = objInStream.GetNextEntry
            Do While objEntry.IsDirectory
                objEntry = objInStream.GetNextEntry
            Loop
            TempFile = Path.GetTempFileName()
            objOutStream = New FileStream(TempFile, FileMode.Create, FileAccess.Write)
            If Not pb Is Nothing Then
                pb.ProgressBar.Value = 10
                pb.ProgressBar.Refresh()
            End If
            ' Read returns 0 at the end of the entry. The last pass then writes zero bytes and the
            ' loop stops.
            Do
                KL = objInStream.Read(buffer, 0, buffer.Length)
                objOutStream.Write(buffer, 0, KL)
            Loop While (KL > 0)
            If Not pb Is Nothing Then
                pb.ProgressBar.Value = 80
                pb.ProgressBar.Refresh()
            End If
            ' All streams are closed before File.Copy so the temporary file is complete and no
            ' longer held open.
            objInStream.Close()
            objOutStream.Close()
            objStream.Close()
            File.Copy(TempFile, Dest_Clk, True)
            File.Delete(TempFile)

            Done = True
        Catch ex As Exception
            If Not objInStream Is Nothing Then objInStream.Close()
            If Not objStream Is Nothing Then objStream.Close()
            If Not objOutStream Is Nothing Then objOutStream.Close()
            ' On failure the temporary file is removed. The destination is only changed if the
            ' failure happened during or after the copy.
            If TempFile <> "" Then File.Delete(TempFile)
        End Try

        Return Done

    End Function
	
End Module
