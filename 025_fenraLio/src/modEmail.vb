Imports System.Data.OleDb

''' <summary>
''' The mail account the library sends with (sMail), kept in the MailAccts table of the main
''' database whose connection string clsMail puts in the registry value MC\Temp\Connect for the
''' length of each call.
''' </summary>
Module modEmail

    Public Structure MailAcctFile
        Public MailAddress As String
        Public SMTPServer As String
        Public SMTPPort As Integer
        Public SPAUser As String
        Public SPAPassword As String
        Public UserName As String
        Public UseOutlook As Boolean
        Public UseSPA As Boolean
        Public SSLType As String
    End Structure

    Public sMail As MailAcctFile

    ''' <summary>Connection string of the main database, read by GetMCSet.</summary>
    Public connMain As String = ""

    ''' <summary>
    ''' Reads the connection the caller handed to clsMail and loads the mail account with it, so
    ''' that sendMail, which opens no account itself, sends with the stored one.
    ''' </summary>
    Public Sub GetMCSet()
        connMain = GetSetting("MC", "Temp", "Connect", "")
        Call OpenMailAcctFile("Open")
    End Sub

    ''' <summary>
    ''' "Open" loads sMail from the first MailAccts row (True when there is one); "Save" writes
    ''' sMail to it, adding the row when the table is empty. UseOutlook is the MainSettings column.
    ''' </summary>
    Public Function OpenMailAcctFile(ByVal Action As String) As Boolean
        OpenMailAcctFile = False
        Try
            Using cn As New OleDbConnection(connMain)
                cn.Open()
                Dim found As Boolean
                Using cmd As New OleDbCommand("SELECT * FROM MailAccts", cn)
                    Using rdr As OleDbDataReader = cmd.ExecuteReader()
                        found = rdr.Read()
                        If found And Action = "Open" Then
                            With sMail
                                .UserName = "" & rdr.Item("UserName")
                                .MailAddress = "" & rdr.Item("UserEmail")
                                .SMTPServer = "" & rdr.Item("SmtpServer")
                                .SMTPPort = Val("" & rdr.Item("SmtpPort"))
                                .UseSPA = Not IsDBNull(rdr.Item("SmtpUseSPA")) AndAlso CBool(rdr.Item("SmtpUseSPA"))
                                .SSLType = "" & rdr.Item("SSLType")
                                .SPAUser = "" & rdr.Item("SPAUser")
                                .SPAPassword = "" & rdr.Item("SPAPass")
                            End With
                        End If
                    End Using
                End Using

                Select Case Action
                    Case "Open"
                        Using cmd As New OleDbCommand("SELECT UseOutlook FROM MainSettings", cn)
                            Dim v As Object = cmd.ExecuteScalar()
                            sMail.UseOutlook = v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso CBool(v)
                        End Using
                        OpenMailAcctFile = found
                    Case "Save"
                        Dim SQL As String
                        If found Then
                            SQL = "UPDATE MailAccts SET UserName = ?, UserEmail = ?, SmtpServer = ?, SmtpPort = ?, SmtpUseSPA = ?, SSLType = ?, SPAUser = ?, SPAPass = ?"
                        Else
                            SQL = "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType, SPAUser, SPAPass) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
                        End If
                        Using cmd As New OleDbCommand(SQL, cn)
                            With sMail
                                cmd.Parameters.AddWithValue("@UserName", "" & .UserName)
                                cmd.Parameters.AddWithValue("@UserEmail", "" & .MailAddress)
                                cmd.Parameters.AddWithValue("@SmtpServer", "" & .SMTPServer)
                                cmd.Parameters.AddWithValue("@SmtpPort", .SMTPPort)
                                cmd.Parameters.AddWithValue("@SmtpUseSPA", .UseSPA)
                                cmd.Parameters.AddWithValue("@SSLType", "" & .SSLType)
                                cmd.Parameters.AddWithValue("@SPAUser", "" & .SPAUser)
                                cmd.Parameters.AddWithValue("@SPAPass", "" & .SPAPassword)
                            End With
                            cmd.ExecuteNonQuery()
                        End Using
                        Using cmd As New OleDbCommand("UPDATE MainSettings SET UseOutlook = ?", cn)
                            cmd.Parameters.AddWithValue("@UseOutlook", sMail.UseOutlook)
                            cmd.ExecuteNonQuery()
                        End Using
                        OpenMailAcctFile = True
                End Select
            End Using
        Catch ex As Exception
            ' An account that can't be read leaves sMail as it was; a failed save is reported.
            If Action = "Save" Then MessageBox.Show(ex.Message, "Mail Account", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Hands the message to Outlook (UseOutlook). Returns False when Outlook can't be started or
    ''' refuses the message.
    ''' </summary>
    Public Function outEmailSend(ByVal strTo As String, ByVal strSubject As String, ByVal strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "") As Boolean
        outEmailSend = False
        Try
            Dim olApp As Object = CreateObject("Outlook.Application")
            Dim olMail As Object = olApp.CreateItem(0)
            olMail.To = strTo
            olMail.CC = strCC
            olMail.Subject = strSubject
            olMail.HTMLBody = strBody
            Dim sFile As String = ""
            Dim sRest As String = ""
            Do While Trim(strAttachments) <> vbNullString
                ExtractPartOf(strAttachments, sFile, sRest, ";")
                If Trim(sFile) <> vbNullString Then olMail.Attachments.Add(Trim(sFile))
                strAttachments = sRest
            Loop
            olMail.Send()
            outEmailSend = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Outlook", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Splits strOriginal at the first separator: "a; b; c" gives "a" and "b; c". Without a
    ''' separator the whole string is returned and the remainder is "".
    ''' </summary>
    Public Sub ExtractPartOf(ByVal strOriginal As String, ByRef strReturn As String, ByRef strRemainder As String, ByVal strSperator As String)
        Dim iPosition As Integer = InStr(strOriginal, strSperator)
        If iPosition = 0 Then
            strReturn = strOriginal
            strRemainder = ""
        Else
            strReturn = Mid(strOriginal, 1, iPosition - 1)
            strRemainder = Mid(strOriginal, iPosition + 1, Len(strOriginal))
        End If
        strRemainder = Trim(strRemainder)
        If strRemainder = strSperator Then strRemainder = ""
    End Sub

    ''' <summary>
    ''' The spell-check dictionaries folder chosen in the main program's settings, ending in a
    ''' separator.
    ''' </summary>
    Public ReadOnly Property DicPath As String
        Get
            Return GetSetting("Maintenance Coordinator", "Dictionaries", "Folder", "C:\Maintenance Coordinator ACC\Dictionaries") & "\"
        End Get
    End Property

End Module
