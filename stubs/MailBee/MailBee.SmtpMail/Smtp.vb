' Stands in for MailBee.SmtpMail.Smtp (MailBee.NET): builds the message and hands it on to
' System.Net.Mail.SmtpClient through the first relay server in SmtpServers.
Namespace MailBee.SmtpMail
    ''' <summary>
    ''' Copies From, To, Cc, attachments, subject and the plain and HTML bodies onto a
    ''' System.Net.Mail message and sends it through SmtpClient, using only the first relay server
    ''' in SmtpServers and STARTTLS as SmtpServer.Secure decides. Failures come back as
    ''' MailBeeException or its SSL and connection subclasses, and a send that completes returns
    ''' True.
    ''' </summary>
    Public Class Smtp
        Private ReadOnly _attachments As New System.Collections.Generic.List(Of String)

        Public ReadOnly Property SmtpServers As New SmtpServerCollection
        Public ReadOnly Property DnsServers As New DnsServerCollection
        Public ReadOnly Property From As New MailBee.Mime.EmailAddress
        Public ReadOnly Property [To] As New MailBee.Mime.EmailAddressCollection
        Public ReadOnly Property Cc As New MailBee.Mime.EmailAddressCollection
        Public ReadOnly Property Message As New MailBee.Mime.MailMessage
        Public Property Subject As String = ""

        Public Sub AddAttachment(filename As String)
            _attachments.Add(filename)
        End Sub

        Public Function Send() As Boolean
            If SmtpServers.Count = 0 Then
                Throw New MailBee.MailBeeException("No SMTP relay server is set.")
            End If
            Dim server As SmtpServer = SmtpServers(0)
            ' Mono's MailMessage.Dispose leaves its attachments' files open: they are closed with the message.
            Using msg As New System.Net.Mail.MailMessage(), files As System.Net.Mail.AttachmentCollection = msg.Attachments
                Try
                    msg.From = From.ToMailAddress()
                    For Each a As MailBee.Mime.EmailAddress In [To]
                        msg.To.Add(a.ToMailAddress())
                    Next
                    For Each a As MailBee.Mime.EmailAddress In Cc
                        msg.CC.Add(a.ToMailAddress())
                    Next
                    For Each f As String In _attachments
                        msg.Attachments.Add(New System.Net.Mail.Attachment(f))
                    Next
                Catch ex As System.Exception
                    Throw New MailBee.MailBeeException(ex.Message, ex)
                End Try
                msg.Subject = Subject
                msg.Body = Message.BodyPlainText
                msg.IsBodyHtml = False
                If Message.BodyHtmlText <> "" Then
                    msg.AlternateViews.Add(System.Net.Mail.AlternateView.CreateAlternateViewFromString(Message.BodyHtmlText, Nothing, "text/html"))
                End If
                Using client As New System.Net.Mail.SmtpClient(server.Name, server.Port)
                    client.EnableSsl = server.Secure
                    client.UseDefaultCredentials = False
                    If server.AuthMethods <> MailBee.AuthenticationMethods.None AndAlso server.AccountName <> "" Then
                        client.Credentials = New System.Net.NetworkCredential(server.AccountName, server.Password)
                    End If
                    Try
                        client.Send(msg)
                    Catch ex As System.Net.Mail.SmtpException When TypeOf ex.InnerException Is System.Security.Authentication.AuthenticationException
                        Throw New MailBee.Security.MailBeeSslWin32Exception(ex.Message, ex)
                    Catch ex As System.Net.Mail.SmtpException When TypeOf ex.InnerException Is System.Net.Sockets.SocketException OrElse TypeOf ex.InnerException Is System.Net.WebException
                        Throw New MailBee.MailBeeConnectionException(ex.Message, ex)
                    Catch ex As System.Exception
                        Throw New MailBee.MailBeeException(ex.Message, ex)
                    End Try
                End Using
            End Using
            Return True
        End Function
    End Class
End Namespace
