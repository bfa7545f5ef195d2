' Stands in for MailBee.Security.TlsStartedEventArgs (MailBee.NET): arguments of the TLS-started event.
Namespace MailBee.Security
    Public Class TlsStartedEventArgs
        Inherits System.EventArgs
    End Class
End Namespace
