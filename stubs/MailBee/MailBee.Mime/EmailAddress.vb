' Stands in for MailBee.Mime.EmailAddress (MailBee.NET): one address, set as text such as "Name<user@host>".
Namespace MailBee.Mime
    Public Class EmailAddress
        Public Property AsString As String = ""

        ' The address as System.Net.Mail takes it; a display name before "<" is kept.
        Friend Function ToMailAddress() As System.Net.Mail.MailAddress
            Dim s As String = Trim(AsString)
            Dim i As Integer = s.IndexOf("<"c)
            If i > 0 Then
                Return New System.Net.Mail.MailAddress(s.Substring(i + 1).TrimEnd(">"c).Trim(), s.Substring(0, i).Trim())
            End If
            Return New System.Net.Mail.MailAddress(s.Trim("<"c, ">"c))
        End Function
    End Class
End Namespace
