' Stands in for MailBee.Mime.MailMessage (MailBee.NET): the plain-text and HTML bodies of the message being sent.
Namespace MailBee.Mime
    Public Class MailMessage
        Public Property BodyPlainText As String = ""
        Public Property BodyHtmlText As String = ""
    End Class
End Namespace
