' Stands in for the DNS server list of MailBee.SmtpMail.Smtp (MailBee.NET). Sending by MX lookup is not
' handed on: the stand-in sends only through the relay servers in SmtpServers.
Namespace MailBee.SmtpMail
    Public Class DnsServerCollection
        Public Sub Autodetect()
        End Sub
    End Class
End Namespace
