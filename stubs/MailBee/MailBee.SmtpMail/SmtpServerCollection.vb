' Stands in for MailBee.SmtpMail.SmtpServerCollection (MailBee.NET): the relay servers of an Smtp object.
Namespace MailBee.SmtpMail
    ''' <summary>
    ''' Each Add overload builds an SmtpServer, appends it to the list and returns it.
    ''' </summary>
    Public Class SmtpServerCollection
        Inherits System.Collections.ObjectModel.Collection(Of SmtpServer)

        Public Overloads Function Add(name As String) As SmtpServer
            Dim server As New SmtpServer With {.Name = name}
            MyBase.Add(server)
            Return server
        End Function

        Public Overloads Function Add(name As String, accountName As String, password As String) As SmtpServer
            Dim server As New SmtpServer(name, accountName, password)
            MyBase.Add(server)
            Return server
        End Function

        Public Overloads Function Add(name As String, accountName As String, password As String, methods As MailBee.AuthenticationMethods) As SmtpServer
            Dim server As SmtpServer = Add(name, accountName, password)
            server.AuthMethods = methods
            Return server
        End Function
    End Class
End Namespace
