' Stands in for the MailBee.NET enums SslStartupMode and SecurityProtocol.
Namespace MailBee.Security
    Public Enum SslStartupMode
        Manual = 0
        OnConnect = 1
        UseStartTls = 2
    End Enum

    Public Enum SecurityProtocol
        Auto = 0
        Ssl3 = 1
        Tls1 = 2
    End Enum
End Namespace
