' Stands in for MailBee.Mime.EmailAddressCollection (MailBee.NET): the To or Cc addresses of a message.
Namespace MailBee.Mime
    Public Class EmailAddressCollection
        Inherits System.Collections.ObjectModel.Collection(Of EmailAddress)

        Public Overloads Sub Add(address As String)
            MyBase.Add(New EmailAddress With {.AsString = address})
        End Sub
    End Class
End Namespace
