' Stand-in for Microsoft Outlook's COM automation (Microsoft.Office.Interop.Outlook: Application, MailItem, OlItemType),
' which modEmail uses to send mail: CreateObject("Outlook.Application") creates the class below, which carries that
' ProgId. Outlook is not rebuilt: Send writes each message, with its attachments, as an .eml file into an outbox
' folder, named by the environment variable OUTBOX (by default the folder Outbox in the temporary folder).
Imports System.IO
Imports System.Net.Mail
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    <ComVisible(True), ProgId("Outlook.Application")>
    Public Class Application
        Public Function CreateItem(ByVal ItemType As OlItemType) As Object
            Return New MailItem
        End Function
    End Class

    Public Class MailItem
        Private ReadOnly mAttachments As New Attachments

        Public Property [To]() As String = ""
        Public Property CC() As String = ""
        Public Property BCC() As String = ""
        Public Property Subject() As String = ""
        Public Property Body() As String = ""

        Public ReadOnly Property Attachments() As Attachments
            Get
                Return mAttachments
            End Get
        End Property

        ' There is no mail window to show.
        Public Sub Display()
        End Sub

        Public Sub Send()
            Dim outbox As String = Environment.GetEnvironmentVariable("OUTBOX")
            If String.IsNullOrEmpty(outbox) Then outbox = Path.Combine(Path.GetTempPath(), "Outbox")
            Directory.CreateDirectory(outbox)
            Using message As New MailMessage()
                message.From = New MailAddress(Environment.UserName & "@" & Environment.MachineName)
                message.To.Add([To].Replace(";"c, ","c))
                If CC <> "" Then message.CC.Add(CC.Replace(";"c, ","c))
                If BCC <> "" Then message.Bcc.Add(BCC.Replace(";"c, ","c))
                message.Subject = Subject
                message.Body = Body
                For Each file As String In mAttachments.Files
                    message.Attachments.Add(New Attachment(file))
                Next
                Using client As New SmtpClient()
                    client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                    client.PickupDirectoryLocation = outbox
                    client.Send(message)
                End Using
            End Using
        End Sub
    End Class

    Public Class Attachments
        Friend ReadOnly Files As New List(Of String)

        Public Sub Add(ByVal Source As Object, Optional ByVal Type As Object = Nothing, Optional ByVal Position As Object = Nothing, Optional ByVal DisplayName As Object = Nothing)
            If Not File.Exists(CStr(Source)) Then Throw New COMException("Cannot find this file: " & CStr(Source), &H80070002)
            Files.Add(CStr(Source))
        End Sub
    End Class

End Namespace
