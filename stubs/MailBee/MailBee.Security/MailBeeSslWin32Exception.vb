' Stands in for MailBee.Security.MailBeeSslWin32Exception (MailBee.NET): the secure connection to the server failed.
Namespace MailBee.Security
    Public Class MailBeeSslWin32Exception
        Inherits MailBee.MailBeeException
        Public Sub New(message As String, Optional inner As System.Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace
