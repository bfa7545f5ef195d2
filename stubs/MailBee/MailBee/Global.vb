' Stands in for MailBee.Global (MailBee.NET): holds the licence key the callers set; the stand-in keeps it and checks nothing.
Namespace MailBee
    Public Class [Global]
        Public Shared Property LicenseKey As String = ""
    End Class
End Namespace
