Imports MailBee
Imports MailBee.SmtpMail
Imports MailBee.Mime
Imports MailBee.Security

Module modMailBee

    ''' <summary>
    ''' Builds and sends one message through the MailBee Smtp component, using server, account and
    ''' port values read from sMail. It returns what Send returns, or False when the recipient list
    ''' or server name is blank, the port assignment throws FormatException, or MailBee throws.
    ''' Recipients, CC and attachment paths each arrive as one semicolon-separated string.
    ''' </summary>
    Function sendMailBee(strMailTo As String, strSubject As String, strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "", Optional ByVal strPlainBody As String = "") As Boolean
        Dim strTo As String
        Dim I2 As Short
        Dim strMessage As String
        Dim strTempFolderPath As String
        Dim strA As String
        ' The result starts at False, so every early Exit Function below reports failure.
        sendMailBee = False
        strMessage = sMail.MailAddress
        Dim sToMail, sAddress, CCAddress As String

        Dim server As String = sMail.SMTPServer
        Dim UserName As String = sMail.UserName
        Dim Pwd As String = sMail.SPAPassword
        Dim bSPA As Boolean = sMail.UseSPA
        Dim ServerPort As Integer = sMail.SMTPPort

        sToMail = strMailTo
        strTo = sToMail

        ' Only the raw strMailTo is checked here. A blank or all-space list stops before any
        ' MailBee object exists, shows a message box and returns False.
        If Trim(sToMail) = vbNullString Then
            MessageBox.Show("You mail settings are not setup correctly. Could not send!", "Send Requests", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        sendMailBee = False

        strTempFolderPath = ""

        strA = strTempFolderPath & "\temp.htm"

        Dim lic As String = "YOUR-MAILBEE-LICENSE-KEY"
        ' The license key is assigned before the Smtp object below is constructed.
        MailBee.Global.LicenseKey = lic

        Dim mailer As New Smtp
        ' Add an account (specify SMTP server address, login and password)
        Dim server1 As New SmtpServer(Trim(server), Trim(UserName), Trim(Pwd))

        ' Exit Function here leaves the result at False and nothing is sent.
        If server.Length() <> 0 Then
            server1.Name = Trim(server)
        Else
            MessageBox.Show("Server name is empty.", "Error")
            Exit Function
        End If

        I2 = 0

        Dim sTo As String
        sAddress = ""
        CCAddress = ""

        ' Each pass hands the list to ExtractPartOf with ";" and then carries on with whatever it
        ' returns in CCAddress. The loop ends only when that remainder is blank, and blank entries
        ' such as the gap in "a.pdf;;b.pdf" are skipped.
        Do While Trim(strAttachments) <> vbNullString
            ExtractPartOf(strAttachments, sAddress, CCAddress, ";")
            If Trim(sAddress) <> vbNullString Then
                Dim strFile As String = sAddress
                mailer.AddAttachment(strFile)
            End If
            strAttachments = CCAddress
        Loop

        server1.AuthOptions = AuthenticationOptions.AuthDefault
        ' The account name and password are set again, trimmed, on the same server object that
        ' received them in its constructor.
        server1.AccountName = Trim(UserName)
        server1.Password = Trim(Pwd)

        Try
            ' FormatException from the port setter is shown to the user and exits with False.
            server1.Port = ServerPort
        Catch ex As FormatException
            MessageBox.Show(ex.Message, "Error (SMTP Port)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        ' Use SSL over dedicated port (for more info: 
        ' http://www.afterlogic.com/mailbee.net/docs/POP3andSMTPoverSSL.aspx)
        If (ServerPort = 587) Then
            ' The port alone decides the encryption. 587 upgrades a plain connection with
            ' STARTTLS, 25 keeps the library default, and any other port, for example 465, starts
            ' SSL as soon as it connects.
            server1.SslMode = SslStartupMode.UseStartTls
        ElseIf ServerPort <> 25 Then
            server1.SslMode = SslStartupMode.OnConnect
        End If

        ' Add account to the collection
        With mailer
            ' The server entry is added only after its port and SSL mode are final. From is the
            ' bare sMail.MailAddress with no display name, unlike the other senders in this
            ' module.
            .SmtpServers.Add(server1)

            ' Set sender's address
            .From.AsString = strMessage
        End With
        sTo = ""
        CCAddress = ""
        ' The recipient loop works on strTo, a copy of strMailTo, using the same peel-first-entry
        ' pattern as the attachment loop.
        Do While Trim(strTo) <> vbNullString
            ExtractPartOf(strTo, sTo, CCAddress, ";")
            If Trim(sTo) <> vbNullString Then
                mailer.To.Add(sTo)
            End If
            strTo = CCAddress
        Loop
        sTo = ""
        CCAddress = ""
        ' sTo and CCAddress are reset just before this loop, so no leftover remainder from the
        ' recipient loop can feed the CC list.
        Do While Trim(strCC) <> vbNullString
            ExtractPartOf(strCC, sTo, CCAddress, ";")
            If Trim(sTo) <> vbNullString Then
                mailer.Cc.Add(sTo)
            End If
            strCC = CCAddress
        Loop
        mailer.Subject = strSubject

        If Trim(strPlainBody) = vbNullString Then
            ' When no plain-text part is supplied, a fixed notice becomes the plain alternative.
            ' The HTML part is always strBody.
            mailer.Message.BodyPlainText = "You need HTML-capable program to view this e-mail"
        Else
            mailer.Message.BodyPlainText = strPlainBody
        End If

        ' Use the following if you are sending a HTML body:
        mailer.Message.BodyHtmlText = strBody

        ' Send the e-mail and handle any exception

        Try
            ' The result is whatever Send returns. Only MailBeeException is caught: it shows a box
            ' and leaves the result False, while any other exception type reaches the caller.
            sendMailBee = mailer.Send()
        Catch ex As MailBeeException
            ' An SSL Win32 failure gets a hint about a port and SSL-mode mismatch instead of the
            ' raw exception text.
            If TypeOf ex Is Security.MailBeeSslWin32Exception Then
                ' Catch Win32 error
                MessageBox.Show("This error often means you're attempting to connect to a regular port as it was SSL port. To connect to regular port 25 in SSL mode, use TLS Over Regular Port option.", _
                    "Send Error")
            Else
                MessageBox.Show(ex.Message, "Send Error")
            End If
        Finally
            strA = vbNullString
        End Try

    End Function

    ''' <summary>
    ''' Sends through MailBee without the blank-server or blank-recipient checks of sendMailBee. The
    ''' result starts True, Send then overwrites it, and a MailBeeException sets it to False.
    ''' </summary>
    Public Function SendRelayMessage(strTo As String, strSubject As String, strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "", Optional ByVal MailUID As String = "-1", Optional ByVal strPlainBody As String = "", Optional ByVal IsTest As Boolean = False) As Boolean
        Dim strMessage As String
        SendRelayMessage = True
        MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

        Dim sToMail, MailFrom As String
        strMessage = sMail.MailAddress
        Dim sAddress, CCAddress As String
        Dim server1 As String = sMail.SMTPServer
        Dim UserName As String = sMail.UserName
        Dim Pwd As String = sMail.SPAPassword
        Dim bSPA As Boolean = sMail.UseSPA
        Dim ServerPort As Integer = sMail.SMTPPort

        sToMail = GetSetting("Maintenance Coordinator", "Remote Requests", "MailTo", "")

        Dim mailer As New Smtp

        ' Add an account (specify SMTP server address, login and password)
        Dim server3 As SmtpServer = mailer.SmtpServers.Add(Trim(sMail.SMTPServer), Trim(sMail.SPAUser), Trim(sMail.SPAPassword))
        server3.Port = sMail.SMTPPort
        ' The sender is the trimmed display name followed by the trimmed address in angle
        ' brackets.
        MailFrom = Trim(sMail.UserName) & "<" & Trim(sMail.MailAddress) & ">"
        mailer.From.AsString = MailFrom

        ' Any port other than 25, or any SSLType other than "None", first selects SSL on connect.
        ' The UseSPA block below can still replace this.
        If ServerPort <> 25 Or sMail.SSLType <> "None" Then server3.SslMode = SslStartupMode.OnConnect

        ' SSLType "TLS", "SSL" or "Auto" picks the protocol. Any other value leaves the library
        ' default.
        Select Case sMail.SSLType
            Case "TLS"
                server3.SslProtocol = SecurityProtocol.Tls1
            Case "SSL"

                server3.SslProtocol = SecurityProtocol.Ssl3
            Case "Auto"
                server3.SslProtocol = SecurityProtocol.Auto
        End Select

        mailer.DnsServers.Autodetect()
        server3.SmtpOptions = ExtendedSmtpOptions.AllowStartTls
        ' Trace: with UseSPA on, only the auth method changes and the mode from the earlier line
        ' stays. Without UseSPA, port 587 or "TLS" switches to STARTTLS. Port 465 or "SSL" keeps
        ' the earlier mode, and anything else re-applies the earlier rule. For example, port 587
        ' with SSLType "None" is first set to OnConnect (587 is not 25) and then switched here to
        ' STARTTLS.
        If sMail.UseSPA = True Then
            server3.AuthMethods = AuthenticationMethods.Auto
        Else
            If sMail.SMTPPort = 587 Or sMail.SSLType = "TLS" Then
                server3.SslMode = SslStartupMode.UseStartTls
            Else
                If sMail.SMTPPort = 465 Or sMail.SSLType = "SSL" Then
                ElseIf ServerPort <> 25 Or sMail.SSLType <> "None" Then
                    server3.SslMode = SslStartupMode.OnConnect
                End If
            End If
        End If
        sAddress = ""
        CCAddress = ""

        ' Attachments, To and CC below use the same split-and-continue loop on ";" as sendMailBee.
        Do While Trim(strAttachments) <> vbNullString
            ExtractPartOf(strAttachments, sAddress, CCAddress, ";")
            If Trim(sAddress) <> vbNullString Then
                mailer.AddAttachment(sAddress)
            End If
            strAttachments = CCAddress
        Loop


        Dim sTo As String
        sTo = ""
        CCAddress = ""
        Do While Trim(strTo) <> vbNullString
            ExtractPartOf(strTo, sTo, CCAddress, ";")
            If Trim(sTo) <> vbNullString Then
                mailer.To.Add(sTo)
            End If
            strTo = CCAddress
        Loop

        Dim sCC As String
        sCC = ""
        CCAddress = ""
        Do While Trim(strCC) <> vbNullString
            ExtractPartOf(strCC, sCC, CCAddress, ";")
            If Trim(sCC) <> vbNullString Then
                mailer.Cc.Add(sCC)
            End If
            strCC = CCAddress
        Loop

        mailer.Subject = strSubject

        If Trim(strPlainBody) = vbNullString Then
            mailer.Message.BodyPlainText = "You need HTML-capable program to view this e-mail"
        Else
            mailer.Message.BodyPlainText = strPlainBody
        End If

        ' Use the following if you are sending a HTML body:
        mailer.Message.BodyHtmlText = strBody

        ' Send the e-mail and handle any exception

        Try
            ' Send's return value becomes the result on success.
            SendRelayMessage = mailer.Send()
        Catch ex As MailBeeException
            SendRelayMessage = False
            If TypeOf ex Is Security.MailBeeSslWin32Exception Then
                ' Catch Win32 error
                MessageBox.Show("This error often means you're attempting to connect to a regular port as it was SSL port. To connect to regular port 25 in SSL mode, use TLS Over Regular Port option.", _
                    "Send Error")
            Else
                MessageBox.Show(ex.Message, "Send Error")
            End If
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Sends through MailBee with almost all of the work inside one outer Try. Any non-MailBee
    ''' exception, including one raised while reading sMail, is shown and leaves the result False.
    ''' The locals declared above are replaced by sMail values before any use.
    ''' </summary>
    Function MailBeeSend(strTo As String, strSubject As String, strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "", Optional ByVal MailUID As String = "-1", Optional ByVal strPlainBody As String = "") As Boolean
        Dim strAttachment As String
        Dim i As Integer
        MailBeeSend = False
        MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
        Dim SMTPSrv As String = "203.0.113.10"
        Dim UseSPA As Boolean = True
        Dim SMTPSPAUser As String = "user@mail.example"
        Dim SMTPSPAPwd As String = "<password>"
        i = 465
        Dim UseSSL As Boolean = False

        Try
            SMTPSrv = Trim(sMail.SMTPServer)
            UseSPA = sMail.UseSPA
            SMTPSPAUser = Trim(sMail.UserName)
            SMTPSPAPwd = Trim(sMail.SPAPassword)
            i = sMail.SMTPPort

            ' Create the mailers
            Dim mailer As New MailBee.SmtpMail.Smtp

            ' Add an account (specify SMTP server address, login and password)
            Dim server As New SmtpServer

            ' A blank server name stops here with the result still False.
            If Trim(SMTPSrv) <> vbNullString Then
                server.Name = SMTPSrv
            Else
                MessageBox.Show("Server name is empty.", "Error")
                Exit Function
            End If

            Dim CCAddress As String
            strAttachment = ""
            CCAddress = ""

            Do While Trim(strAttachments) <> vbNullString
                ExtractPartOf(strAttachments, strAttachment, CCAddress, ";")
                If Trim(strAttachment) <> vbNullString Then
                    Dim strFile As String = strAttachment
                    mailer.AddAttachment(strFile)
                End If
                strAttachments = CCAddress
            Loop

            ' With UseSPA on, the account is sMail.SPAUser with the trimmed password, and auth
            ' methods widen to All only when SSLType is not "None". With UseSPA off, no
            ' credentials are set at all.
            If UseSPA = True Then
                If Trim(sMail.SSLType) <> "None" Then
                    server.AuthMethods = AuthenticationMethods.All
                    server.AuthOptions = AuthenticationOptions.AuthDefault
                End If
                server.AccountName = sMail.SPAUser
                server.Password = SMTPSPAPwd
            Else
            End If
            ' Optional step: customize server port
            ' The default values are 25 for non-encrypted SMTP connections and
            ' 465 for connections using SSL over dedicated (special) port.
            Try
                ' i already holds an Integer. The FormatException handler exits with False.
                server.Port = i
            Catch ex As FormatException
                MessageBox.Show(ex.Message, "Error (SMTP Port)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End Try
            ' Use SSL over dedicated port (for more info: 
            ' http://www.afterlogic.com/mailbee.net/docs/POP3andSMTPoverSSL.aspx)
            If Trim(sMail.SSLType) <> "None" Then
                If (i = 587) Then
                    server.SslMode = SslStartupMode.UseStartTls
                Else
                    server.SslMode = SslStartupMode.OnConnect
                End If
            End If

            ' The server is added to the mailer only after its name, credentials, port and SSL
            ' mode are set.
            mailer.SmtpServers.Add(server)

            ' Set sender's address
            Dim strFrom As String = Trim(sMail.UserName) & "<" & Trim(sMail.MailAddress) & ">"

            mailer.From.AsString = strFrom
            Dim sTo As String
            sTo = ""
            CCAddress = ""
            Do While Trim(strTo) <> vbNullString
                ExtractPartOf(strTo, sTo, CCAddress, ";")
                If Trim(sTo) <> vbNullString Then
                    mailer.To.Add(sTo)
                End If
                strTo = CCAddress
            Loop
            sTo = ""
            CCAddress = ""
            Do While Trim(strCC) <> vbNullString
                ExtractPartOf(strCC, sTo, CCAddress, ";")
                If Trim(sTo) <> vbNullString Then
                    mailer.Cc.Add(sTo)
                End If
                strCC = CCAddress
            Loop


            mailer.Subject = strSubject

            If Trim(strPlainBody) = vbNullString Then
                mailer.Message.BodyPlainText = "You need HTML-capable program to view this e-mail"
            Else
                mailer.Message.BodyPlainText = strPlainBody
            End If

            ' Use the following if you are sending a HTML body:
            mailer.Message.BodyHtmlText = strBody

            ' Send the e-mail and handle any exception

            Try
                ' The result turns True only when Send returns True. A MailBeeException is handled
                ' by the inner Catch, and the outer Catch never sees it.
                If mailer.Send Then
                    MailBeeSend = True
                End If
            Catch ex As MailBeeException
                If TypeOf ex Is Security.MailBeeSslWin32Exception Then
                    ' Catch Win32 error
                    MessageBox.Show("This error often means you're attempting to connect to a regular port as it was SSL port. To connect to regular port 25 in SSL mode, use TLS Over Regular Port option.", _
                        "Send Error")
                Else
                    MessageBox.Show(ex.Message, "Send Error")
                End If
            Finally
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Send Error")
        End Try
    End Function

    ''' <summary>
    ''' Sends through MailBee and confirms success with a message box. The result turns True only
    ''' after Send returns without throwing; a blank server or a port FormatException returns False
    ''' early.
    ''' </summary>
    Function MailBeeSSL(strTo As String, strSubject As String, strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "", Optional ByVal MailUID As String = "-1", Optional ByVal strPlainBody As String = "") As Boolean
        Dim port As Integer
        MailBeeSSL = False
        MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
        Dim SMTPSrv As String = "203.0.113.10"
        Dim UseSPA As Boolean = True
        Dim SMTPSPAUser As String = "user@mail.example"
        Dim SMTPSPAPwd As String = "<password>"
        port = 465
        Dim UseSSL As Boolean = False
        SMTPSrv = Trim(sMail.SMTPServer)
        UseSPA = sMail.UseSPA
        SMTPSPAUser = Trim(sMail.UserName)
        SMTPSPAPwd = Trim(sMail.SPAPassword)
        port = sMail.SMTPPort
        Dim mailer As MailBee.SmtpMail.Smtp = Nothing
        Try
            ' Create the mailers
            mailer = New MailBee.SmtpMail.Smtp
            ' Add an account (specify SMTP server address, login and password)
            Dim server As New SmtpServer
            If Trim(SMTPSrv) <> vbNullString Then
                server.Name = SMTPSrv
            Else
                MessageBox.Show("Server name is empty.", "Error")
                Return False
            End If
            If UseSPA Then

                server.AuthMethods = AuthenticationMethods.All
                server.AuthOptions = AuthenticationOptions.AuthDefault
                server.AccountName = SMTPSPAUser
                server.Password = SMTPSPAPwd
            Else
            End If
            ' Optional step: customize server port
            ' The default values are 25 for non-encrypted SMTP connections and
            ' 465 for connections using SSL over dedicated (special) port.
            Try
                ' port is an Integer that is passed through Integer.Parse. A FormatException from
                ' it returns False.
                server.Port = Integer.Parse(port)
            Catch ex As FormatException
                MessageBox.Show(ex.Message, "Error")
                Return False
            End Try
            ' Use SSL over dedicated port (for more info: 
            ' http://www.afterlogic.com/mailbee.net/docs/POP3andSMTPoverSSL.aspx)
            If Trim(sMail.SSLType) <> "None" And (((port = 25) And (Trim(sMail.SSLType) <> "Auto")) Or (port = 587)) Then
                server.SslMode = SslStartupMode.UseStartTls
            Else
                If port <> 25 Then
                    server.SslMode = SslStartupMode.OnConnect
                End If
            End If

            ' Add account to the collection
            mailer.SmtpServers.Add(server)

            ' Set sender's address
            Dim strFrom As String = Trim(sMail.UserName) & "<" & Trim(sMail.MailAddress) & ">"
            ' The sender is formatted as the display name followed by the address in angle
            ' brackets.
            mailer.From.AsString = strFrom
            Dim addr As String

            Dim CCAddress As String
            addr = ""
            CCAddress = ""
            ' Add recepient
            Do While Trim(strTo) <> vbNullString
                ExtractPartOf(strTo, addr, CCAddress, ";")
                If Trim(addr) <> vbNullString Then
                    mailer.To.Add(addr)
                End If
                strTo = CCAddress
            Loop
            addr = ""
            ' Only addr is reset before the CC loop. CCAddress still holds the blank remainder the
            ' recipient loop ended on.
            Do While Trim(strCC) <> vbNullString
                ExtractPartOf(strCC, addr, CCAddress, ";")
                If Trim(addr) <> vbNullString Then
                    mailer.Cc.Add(addr)
                End If
                strCC = CCAddress
            Loop
            mailer.Subject = strSubject

            'Use the following if you are attaching a file to your email:

            Dim strAttachment As String
            strAttachment = ""
            CCAddress = ""
            ' Attachments are added here after the subject. The order has no effect on the built
            ' message.
            Do While Trim(strAttachments) <> vbNullString
                ExtractPartOf(strAttachments, strAttachment, CCAddress, ";")
                If Trim(strAttachment) <> vbNullString Then
                    mailer.AddAttachment(strAttachment)
                End If
                strAttachments = CCAddress
            Loop

            If Trim(strPlainBody) = vbNullString Then
                mailer.Message.BodyPlainText = "You need HTML-capable program to view this e-mail"
            Else
                mailer.Message.BodyPlainText = strPlainBody
            End If
            ' Use the following if you are sending a HTML body:
            mailer.Message.BodyHtmlText = strBody
            ' Send the e-mail and handle any exception
            mailer.Send()
            ' This box and the True result are reached only if Send did not throw.
            MessageBox.Show("The message was sent successfully.")
            MailBeeSSL = True
        Catch ex As MailBeeException
            ' The raw exception text is always shown first, and the SSL hint is added as a second
            ' box only for Win32 SSL failures.
            MessageBox.Show(ex.Message, "Error")
            If TypeOf ex Is Security.MailBeeSslWin32Exception Then
                ' Catch Win32 error
                MessageBox.Show("This error often means you're attempting to connect to a regular port as it was SSL port. To connect to regular port 25 in SSL mode, use TLS Over Regular Port option.")
            End If
        End Try
    End Function

    ''' <summary>
    ''' The signature matches MailBee's TlsStarted event, and the sender is cast back to the Smtp
    ''' that raised it.
    ''' </summary>
    Private Sub smtp_TlsStarted(sender As Object, e As TlsStartedEventArgs)
        Dim mailer As Smtp = CType(sender, Smtp)
    End Sub


    ''' <summary>
    ''' Sends through a configured relay or, when no server is set, after autodetecting DNS servers
    ''' on the mailer. The result is True only when Send returns True, and a MailBeeException is
    ''' shown and leaves it False.
    ''' </summary>
    Function MailBeeDNS(strTo As String, strSubject As String, strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "", Optional ByVal MailUID As String = "-1", Optional ByVal strPlainBody As String = "") As Boolean
        Dim port As Integer
        MailBeeDNS = False
        MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
        Dim SMTPSrv As String = "203.0.113.10"
        Dim UseSPA As Boolean = True
        Dim SMTPSPAUser As String = "user@mail.example"
        Dim SMTPSPAPwd As String = "<password>"
        port = 465
        Dim UseSSL As Boolean = False
        Dim FromName As String = "Maintenance?"
        Dim FromAddress As String = "support@mail.example"
        ' The login account comes from SPAUser, while UserName is used only as the display name in
        ' From.
        With sMail
            SMTPSrv = Trim(.SMTPServer)
            UseSPA = .UseSPA
            SMTPSPAUser = Trim(.SPAUser)
            SMTPSPAPwd = Trim(.SPAPassword)
            port = .SMTPPort
            FromName = Trim(.UserName)
            FromAddress = Trim(.MailAddress)
        End With
        Dim mailer As New Smtp
        Try
            ' Add an account (specify SMTP server address, login and password)
            If Trim(SMTPSrv) = vbNullString Then
                ' A blank server name does not stop the send here. The user is warned, DNS servers
                ' are autodetected, and no relay entry is added.
                MessageBox.Show("No SMTP relay server specified, will attempt to send via DNS MX lookup. If your host does not have all the DNS records set, anti-spam software on the receipient e-mail server may reject your e-mail.")
                mailer.DnsServers.Autodetect()
            Else
                If UseSPA Then
                    ' With UseSPA on, the relay is added with trimmed credentials and the
                    ' authentication methods are given as a numeric value cast to
                    ' AuthenticationMethods. With UseSPA off, it is added by host name only.
                    mailer.SmtpServers.Add(Trim(SMTPSrv), Trim(SMTPSPAUser), Trim(SMTPSPAPwd), CType(24, AuthenticationMethods))
                Else
                    mailer.SmtpServers.Add(Trim(SMTPSrv))
                End If
            End If

            ' Set sender's address
            Dim strFrom As String = Trim(FromName) & "<" & Trim(FromAddress) & ">"
            mailer.From.AsString = strFrom
            Dim sTo As String
            Dim Cc As String
            sTo = ""
            Cc = ""
            Do While Trim(strTo) <> vbNullString
                ' Cc holds the remainder for all three list loops. sTo is reset before the CC
                ' loop, and Cc is reset before the attachments.
                ExtractPartOf(strTo, sTo, Cc, ";")
                If Trim(sTo) <> vbNullString Then
                    mailer.To.Add(sTo)
                End If
                strTo = Cc
            Loop
            sTo = ""
            Do While Trim(strCC) <> vbNullString
                ExtractPartOf(strCC, sTo, Cc, ";")
                If Trim(sTo) <> vbNullString Then
                    mailer.Cc.Add(sTo)
                End If
                strCC = Cc
            Loop

            mailer.Subject = strSubject
            Dim sAttachment As String
            sAttachment = ""
            Cc = ""
            Do While Trim(strAttachments) <> vbNullString
                ExtractPartOf(strAttachments, sAttachment, Cc, ";")
                If Trim(sAttachment) <> vbNullString Then
                    mailer.AddAttachment(sAttachment)
                End If
                strAttachments = Cc
            Loop

            If Trim(strPlainBody) = vbNullString Then
                mailer.Message.BodyPlainText = "You need HTML-capable program to view this e-mail"
            Else
                mailer.Message.BodyPlainText = strPlainBody
            End If
            ' Use the following if you are sending a HTML body:
            mailer.Message.BodyHtmlText = strBody

            ' Send the e-mail and handle any exception
            If mailer.Send() Then
                MailBeeDNS = True
                MailBeeDNS = True
            End If
        Catch ex As MailBeeException
            MessageBox.Show(ex.Message, "Error")
            ' Connection failures get a second box pointing at blocked ports, after the raw
            ' exception text.
            If TypeOf ex Is MailBeeConnectionException Then
                ' Connection related error
                MessageBox.Show("Typical reason is blocked SMTP port. The port may be " & _
                                "blocked by firewall, antispam or antivirus software " & _
                                "installed on your system or your ISP's network.")
            End If
        End Try
    End Function

End Module
