Imports System.Net.Mail
Module modEmail
    Private server As String = "mail.example"

    Public Function sendemail(ByVal strTo As String, ByVal strSubject As String, ByVal strContent As String, ByVal bUrgent As Boolean, Optional ByVal Attachments As Collection = Nothing, Optional ByVal strCC As String = "", Optional ByVal strBCC As String = "") As Boolean
        ' PURPOSE:  Send an email
        ' PARAMETERS: strTo - Email address to send to (several are separated by ";")
        '             strSubject - email subject
        '             strContent - Body of the email
        '             strCC, strBCC - Addresses to copy and to blind-copy
        Dim bSent As Boolean = False
        ' Blank or whitespace-only recipient, subject or body returns False without sending
        ' anything or showing a message.
        If strTo.Trim.Length < 1 OrElse strSubject.Trim.Length < 1 OrElse strContent.Trim.Length < 1 Then
            'incorrect info to send an email
            bSent = False
        Else
            If My.Settings.UseOutlook Then
                Dim objApp As Outlook.Application
                Dim objMsg As Outlook.MailItem

                Dim sAttachment As String

                'Start Outlook
                objApp = CreateObject("Outlook.Application")
                'Create new Mail Item.
                objMsg = objApp.CreateItem(Outlook.OlItemType.olMailItem)

                'Send the message.
                With objMsg
                    .To = strTo
                    .CC = strCC
                    .BCC = strBCC
                    .Subject = strSubject
                    .Body = strContent

                    'Attach the files
                    If Attachments IsNot Nothing Then
                        For Each sAttachment In Attachments
                            .Attachments.Add(sAttachment, ,
                            , )
                        Next
                    End If

                    .Display()
                    .Send()

                End With

                objMsg = Nothing
                objApp = Nothing
            Else
                ' MailMessage separates addresses by commas.
                Dim email As MailMessage = New MailMessage(My.Settings.EmailAccount, strTo.Replace(";", ","))
                With email
                    If strCC.Trim.Length > 0 Then .CC.Add(strCC.Replace(";", ","))
                    If strBCC.Trim.Length > 0 Then .Bcc.Add(strBCC.Replace(";", ","))
                    ' The sending account is also blind-copied, so it keeps a copy of each
                    ' message.
                    .Bcc.Add(My.Settings.EmailAccount)
                    .Subject = strSubject
                    .Body = strContent
                    If Attachments IsNot Nothing Then
                        For Each sFile As String In Attachments
                            .Attachments.Add(New Attachment(sFile))
                        Next
                    End If
                    ' The urgent flag is applied only on the SMTP branch.
                    If bUrgent Then
                        .Priority = MailPriority.High
                    End If
                End With
                Dim mailClient As SmtpClient = New SmtpClient(My.Settings.EmailServer, 25)
                Try
                    mailClient.Send(email)
                Catch ex As Exception
                    MessageBox.Show("The following error occured while sending email:" & vbNewLine & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    bSent = False
                    ' Exit Function skips Return bSent, so the caller gets the function's default
                    ' value, False.
                    Exit Function
                Finally
                    email.Dispose()
                    mailClient.Dispose()
                End Try
            End If
            ' Reached after either branch. Outlook failures are not caught here, so they reach the
            ' caller instead of returning False.
            bSent = True
        End If
        Return bSent
    End Function

End Module
