' Stands in for the MailBee.NET enum ExtendedSmtpOptions.
Namespace MailBee.SmtpMail
    <System.Flags()> Public Enum ExtendedSmtpOptions
        None = 0
        AllowStartTls = 1
    End Enum
End Namespace
