' Stands in for the MailBee.NET enums AuthenticationMethods and AuthenticationOptions: with no method chosen (None) the stand-in logs in to no server.
Namespace MailBee
    <System.Flags()> Public Enum AuthenticationMethods
        None = 0
        Auto = 1
        All = &HFF
    End Enum

    Public Enum AuthenticationOptions
        AuthDefault = 0
    End Enum
End Namespace
