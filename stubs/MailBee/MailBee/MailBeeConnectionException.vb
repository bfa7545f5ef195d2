' Stands in for MailBee.MailBeeConnectionException (MailBee.NET): Send could not reach the SMTP server.
Namespace MailBee
    Public Class MailBeeConnectionException
        Inherits MailBeeException
        Public Sub New(message As String, Optional inner As System.Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace
