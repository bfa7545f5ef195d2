' Stands in for MailBee.SmtpMail.SmtpServer (MailBee.NET): the relay server a message is sent through.
Namespace MailBee.SmtpMail
    Public Class SmtpServer
        Private _sslProtocol As MailBee.Security.SecurityProtocol
        Private _sslProtocolChosen As Boolean

        Public Property Name As String = ""
        Public Property AccountName As String = ""
        Public Property Password As String = ""
        Public Property Port As Integer = 25
        Public Property AuthMethods As MailBee.AuthenticationMethods = MailBee.AuthenticationMethods.None
        Public Property AuthOptions As MailBee.AuthenticationOptions = MailBee.AuthenticationOptions.AuthDefault
        Public Property SslMode As MailBee.Security.SslStartupMode = MailBee.Security.SslStartupMode.Manual
        Public Property SmtpOptions As ExtendedSmtpOptions = ExtendedSmtpOptions.None

        Public Property SslProtocol As MailBee.Security.SecurityProtocol
            Get
                Return _sslProtocol
            End Get
            Set(value As MailBee.Security.SecurityProtocol)
                _sslProtocol = value
                _sslProtocolChosen = True
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(name As String, accountName As String, password As String)
            Me.Name = name
            Me.AccountName = accountName
            Me.Password = password
        End Sub

        ' System.Net.Mail offers only TLS started on the open connection (STARTTLS); it is used when
        ' the caller asks for it, or for SSL on connect with a protocol chosen. Without either the
        ' connection stays plain.
        Friend ReadOnly Property Secure As Boolean
            Get
                Return SslMode = MailBee.Security.SslStartupMode.UseStartTls OrElse
                    (SslMode = MailBee.Security.SslStartupMode.OnConnect AndAlso _sslProtocolChosen)
            End Get
        End Property
    End Class
End Namespace
