Imports System.Net.Mail
Imports System.Net
Module modSytemMail
    ''' <summary>
    ''' Sends the same kind of message through System.Net.Mail instead of MailBee. It returns 0 when
    ''' Send completes and -1 when any exception is raised inside the send Try, and shows a box in
    ''' both cases.
    ''' </summary>
    Public Function MailNETSend(strTo As String, strSubject As String, strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "", Optional ByVal MailUID As String = "-1", Optional ByVal strPlainBody As String = "", Optional ByVal IsTest As Boolean = False) As Integer
        MailNETSend = 0
        Dim MailMsg As New System.Net.Mail.MailMessage
        ' The sender takes the address and the display name from modEmail.sMail.
        MailMsg.From = New MailAddress(modEmail.sMail.MailAddress, modEmail.sMail.UserName) 'Sender's address
        Dim strTo1 As String
        Dim cc As String
        strTo1 = ""
        cc = ""
        Do While Trim(strTo) <> vbNullString
            ExtractPartOf(strTo, strTo1, cc, ";")
            If Trim(strTo1) <> vbNullString Then
                MailMsg.To.Add(strTo1) 'Receiver's address
            End If
            strTo = cc
        Loop
        ' The CC loop reuses strTo1 and cc. cc is already blank because the recipient loop ended
        ' on a blank remainder.
        Do While Trim(strCC) <> vbNullString
            ExtractPartOf(strCC, strTo1, cc, ";")
            If Trim(strTo1) <> vbNullString Then
                MailMsg.CC.Add(strTo1) 'CC address
            End If
            strCC = cc
        Loop
        Do While Trim(strAttachments) <> vbNullString
            ExtractPartOf(strAttachments, strTo1, cc, ";")
            If Trim(strTo1) <> vbNullString Then
                ' Paths are trimmed before the file is opened. A missing or unreadable file throws
                ' here, outside the send Try, so the exception goes to the caller and the function
                ' returns nothing.
                MailMsg.Attachments.Add(New Attachment(Trim(strTo1))) 'Attachment path
            End If
            strAttachments = cc
        Loop
        MailMsg.Subject = strSubject
        MailMsg.Body = strBody
        MailMsg.IsBodyHtml = True

        Dim MailClient As New SmtpClient
        MailClient.Host = modEmail.sMail.SMTPServer 'Your host name
        MailClient.Port = sMail.SMTPPort  'Ex:587
        ' EnableSsl is always on, so SmtpClient negotiates STARTTLS on whatever port is
        ' configured.
        MailClient.EnableSsl = True
        ' Explicit credentials are attached only when UseSPA is set. Both branches turn off
        ' default credentials.
        If sMail.UseSPA Then
            MailClient.UseDefaultCredentials = False

            MailClient.Credentials = New Net.NetworkCredential(Trim(modEmail.sMail.SPAUser), Trim(modEmail.sMail.SPAPassword))
        Else
            MailClient.UseDefaultCredentials = False
        End If
        MailClient.DeliveryMethod = SmtpDeliveryMethod.Network
        Try
            MailClient.Send(MailMsg)

            MsgBox("sent")


        Catch ex As Exception
            MailNETSend = -1
            MsgBox(ex.Message)
        Finally
            ' Attachments, message and client are disposed after both success and failure.
            MailMsg.Attachments.Dispose()
            MailMsg.Dispose()
            MailClient.Dispose()
        End Try
        Return MailNETSend
    End Function

End Module
