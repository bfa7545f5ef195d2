' Stands in for MailBee.MailBeeException (MailBee.NET): the error Send throws when the message can't be sent.
Namespace MailBee
    Public Class MailBeeException
        Inherits System.Exception
        Public Sub New(message As String, Optional inner As System.Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace
