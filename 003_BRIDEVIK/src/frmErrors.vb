' Shows the application's error log in a dialog and lets the user delete the log or e-mail it. On
' load, ReadErrorFile fills the list box from the log, and the buttons are then enabled from the
' number of list items and from the settings. Reading, deleting and e-mailing all use the same log
' path, built with GetParentPath from the application folder. The truncate panel asks for an entry
' number and then for a Yes/No confirmation.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Public Class frmErrors

    Public Sub ReadErrorFile()
        ' Any exception outside the per-line catch is swallowed, so the list keeps whatever lines
        ' were added before the failure.
        Try
            ListBox1.Items.Clear()
            ' The file writeErrorfile writes (system\errors.log under the parent of the application
            ' folder; the name's case counts outside Windows), as btnDelete_Click deletes it.
            Dim strFile As String = IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "system\errors.log")
            If System.IO.File.Exists(strFile) Then
                Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(strFile)
                    Dim allFields As String()  'Array
                    parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.FixedWidth
                    ' One field, the whole line.
                    parser.SetFieldWidths(-1)
                    Dim go As Boolean = True
                    Dim i As Integer = 0
                    Dim j As Integer = 0
                    ' The loop reads one line per pass until the parser reports the end of the
                    ' data.
                    While (Not parser.EndOfData And j < 10)
                        Try
                            allFields = parser.ReadFields()
                            ListBox1.Items.Add(allFields(0))
                        Catch eMLE As Microsoft.VisualBasic.FileIO.MalformedLineException
                            'Do Nothing
                        End Try
                    End While
                    parser.Dispose()
                End Using
            Else
                ' A missing file still puts this one placeholder line in the list, so the list is
                ' not empty.
                ListBox1.Items.Add("No error items recorded.")
            End If
        Catch exp As Exception

        End Try

    End Sub

    Private Sub ErrorsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub frmErrors_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Cursor = Cursors.Default

        ' The log is read first, so the buttons follow the entries it holds.
        Call ReadErrorFile()
        ' The e-mail button also needs the EmailEnabled setting, and `And` evaluates both sides.
        btnEmail.Enabled = My.Settings.EmailEnabled And ListBox1.Items.Count > 0
        btnDelete.Enabled = ListBox1.Items.Count > 0
        btnOK.Enabled = True
        Dim temp As String = "disabled."
        If My.Settings.LogErrors Then temp = "enabled."
        Me.ToolStripLabel1.Text = "Error logging is " & temp
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Dispose closes the form and releases its resources.
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        'Cancel button for Trucate
        pnlTrucate.Visible = False

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        'OK button for Trucate
        Dim msg As String = "This function will permanently delete all error log entries with a Entry Number less than " & _
            Me.NumericUpDown1.Value.ToString & "." & ControlChars.NewLine & "Do you want to delete these entries?"
        Dim result As Microsoft.VisualBasic.MsgBoxResult
        ' The panel is hidden below whatever the answer is.
        result = MsgBox(msg, MsgBoxStyle.YesNo, "Truncate Error Log")
        If result = MsgBoxResult.Yes Then
        End If
        pnlTrucate.Visible = False
    End Sub

    Private Sub btnTrucate_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' With one item or none, the panel is not shown.
        If ListBox1.Items.Count > 1 Then
            Me.NumericUpDown1.Maximum = ListBox1.Items.Count
            ' The division is floating point: with 5 entries, Maximum becomes 5 and Value becomes
            ' 2.5.
            Me.NumericUpDown1.Value = ListBox1.Items.Count / 2
            Me.pnlTrucate.Visible = True
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Dim msg As String = "This function will permanently delete all error log entries." & ControlChars.NewLine & _
            "Do you want to delete all entries?"
        Dim result As Microsoft.VisualBasic.MsgBoxResult

        Dim strFile As String = IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "system\errors.log")
        ' The user is asked to confirm only when the log file exists, and nothing happens
        ' otherwise.
        If File.Exists(strFile) Then
            result = MsgBox(msg, MsgBoxStyle.YesNo, "Delete Error Log")
            If result = MsgBoxResult.Yes Then
                ' Kill removes the file permanently, so the next ReadErrorFile finds no file and
                ' shows the placeholder line.
                Kill(strFile)
            End If
        End If

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEmail.Click
        'Email
        Dim frmEmail As New frmEmail
        ' When e-mail is disabled in the settings, the click does nothing, and the new frmEmail
        ' instance is never shown.
        If My.Settings.EmailEnabled Then
            With frmEmail
                ' The e-mail form opens as a child window of frmMain.
                .MdiParent = frmMain
                .txtTo.Text = "technical.support@softwarevendor.example"
                .txtSubject.Text = "Error Log Enclosed"
                ' The message body holds the current user's name, the serial number and the
                ' edition, taken from the gUser and gSerialrecord globals, followed by a blank
                ' line.
                Dim text As String = "User: " & gUser.Name & ControlChars.NewLine & _
                                        "S/N:" & gSerialrecord.SN.ToString & ControlChars.NewLine & _
                                         gSerialrecord.Edition.ToString & ControlChars.NewLine & ControlChars.NewLine
                .txtContent.Text = text
                .Show()
                ' The log file itself is the enclosure: the e-mail form's list holds the files
                ' it attaches (added once the form is shown: Mono's list drops earlier items).
                .ListView1.Items.Add(IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "system\errors.log"))
            End With
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' OK closes the dialog by disposing it, the same way btnCancel_Click does.
        Me.Dispose()
    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

End Class
