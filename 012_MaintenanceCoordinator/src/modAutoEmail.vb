' Sends automatic notification e-mails for scheduled work orders, new work requests, new purchase
' requisitions, new issues and completed work orders, and flags each record so later runs skip it.
' DoAutoEmail is the entry point: it pauses the menu timer, loads the MainSettings row into the
' module fields, then runs the five Check routines in a fixed order. Each Check routine reads its
' table through an OleDb reader and builds an HTML body for the current row with a body helper. It
' hands that body to fenraLio.clsMail.sendMail, and when the result is 1 it sets the row's sent
' column to True. Recipient lists travel as semicolon-separated strings; AddtoList builds them,
' and sendMailBee splits them again with ExtractPartOf before sending through MailBee with the
' SMTP fields GetMailSettings loads.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.ComponentModel
Imports MailBee
Imports MailBee.SmtpMail
Module modAutoEmail
    ''' <summary>
    ''' Recipient lists for the three notice kinds, filled from MainSettings. When one stays blank,
    ''' GetMainSettings turns off the matching Auto flag.
    ''' </summary>
    Private NewIssueTo As String
    Private NewWOTo As String = ""
    Private NewPOTo As String = ""
    ''' <summary>
    ''' Codes for AutoSaveType. 0 and 3 attach a PDF, 1 and 4 attach an RTF, and 2 attaches nothing.
    ''' 2, 3 and 4 also print the work order after any e-mail step.
    ''' </summary>
    Private xPDF As Short = 0
    Private xRTF As Short = 1
    Private xPrint As Short = 2
    Private xPDFPrint As Short = 3
    Private xRTFPrint As Short = 4
    ''' <summary>
    ''' Number of days ahead of today that CheckAutoWorkOrders looks for scheduled start dates;
    ''' MainSettings can override the default of 5.
    ''' </summary>
    Private AutoDaysAdvance As Short = 5
    ''' <summary>
    ''' Feature switches loaded by GetMainSettings. CheckAutoWorkOrders replaces AutoWOs with the
    ''' registry "Allow" setting before using it.
    ''' </summary>
    Private AutoWOs As Boolean = False
    Private AutoPOs As Boolean = False
    Private AutoIssues As Boolean = False
    Private AutoNewWO As Boolean = False
    Private AutoSaveType As Short = 0
    ''' <summary>
    ''' 0 limits scheduled mail to WOType below 6, 1 limits it to WOType above 5, and any other
    ''' value applies no WOType filter.
    ''' </summary>
    Private AutoWOTypes As Short = 0
    Private AppDataPath = "C:\Maintenance Coordinator ACC"
    ''' <summary>
    ''' SMTP and sender defaults used by sendMailBee. GetMailSettings overwrites them from the first
    ''' MailAccts row.
    ''' </summary>
    Private mailUserName As String = "Unknown"
    Private mailUserEmail As String = "unknown@company.example"
    Private strSMTPServer As String = "mail.company.example"
    Private UseSmtpAuth As Boolean = True
    Private strSMTPAcctName As String = "user@company.example"
    Private strSMTPPassword As String = "YOUR_SMTP_PASSWORD"
    Private intSMTPPort As Integer = 587
    ''' <summary>
    ''' Not read by sendMailBee; the SSL mode there is chosen from the port number alone.
    ''' </summary>
    Private xTLSOverSmtp As Boolean = False

    ''' <summary>
    ''' Runs the whole auto-mail pass. Settings must be loaded first, because every Check routine
    ''' exits early on the flags and recipient fields that GetMainSettings sets.
    ''' </summary>
    Public Sub DoAutoEmail()
        ' Any runtime error inside this routine moves on to the next statement, so one failing
        ' check does not stop the ones after it.
        On Error Resume Next

        ' Keeps the menu timer from starting another pass while this one is still running.
        frmTileMenu1.Timer1.Enabled = False
        GetMainSettings()

        CheckAutoWorkOrders()
        ' With the DevTest command line, answering No returns here, which skips the remaining
        ' checks and the timer re-enable at the end.
        If Command() = "DevTest" Then
            Dim xChoice As DialogResult = MessageBox.Show("Do you want to continue with other auto emails?", "Development", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If xChoice = Windows.Forms.DialogResult.No Then Exit Sub

        End If
        CheckNewWorkOrders()
        CheckNewReqs()
        CheckNewIssues()
        CheckDoneWorkOrders()

        frmTileMenu1.Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Copies the first MainSettings row into the module fields. A null column leaves that field at
    ''' its current value, and if the table has no rows, every field keeps its default.
    ''' </summary>
    Private Sub GetMainSettings()
        Dim SQL As String = "SELECT * FROM MainSettings"
        Dim MSCnxStr As String = modGenModules.connMain
        Dim MSCnx As New OleDbConnection(MSCnxStr)
        Try
            MSCnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Open Main Data Reader", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' If the connection fails, the routine leaves before the blank-recipient checks below,
            ' so the flags keep whatever values they already had.
            Exit Sub
        End Try
        Dim MSCmd As New OleDbCommand(SQL, MSCnx)
        Dim rdrMS As OleDbDataReader
        rdrMS = MSCmd.ExecuteReader()
        If rdrMS.HasRows = True Then
            rdrMS.Read()
            If IsDBNull(rdrMS.Item("AutoDaysAdvance")) = False Then
                AutoDaysAdvance = CShort(rdrMS.Item("AutoDaysAdvance"))
            End If
            If IsDBNull(rdrMS.Item("UseAutoEmail")) = False Then
                AutoWOs = CBool(rdrMS.Item("UseAutoEmail"))
            End If
            If IsDBNull(rdrMS.Item("AutoIncludePOs")) = False Then
                AutoPOs = CBool(rdrMS.Item("AutoIncludePOs"))
            End If
            If IsDBNull(rdrMS.Item("AutoIncludeIssues")) = False Then
                AutoIssues = CBool(rdrMS.Item("AutoIncludeIssues"))
            End If
            If IsDBNull(rdrMS.Item("AutoIncludeNewWO")) = False Then
                AutoNewWO = CBool(rdrMS.Item("AutoIncludeNewWo"))
            End If
            If IsDBNull(rdrMS.Item("NewWOTo")) = False Then
                NewWOTo = CStr(rdrMS.Item("NewWOTo"))
            End If
            If IsDBNull(rdrMS.Item("NewBuyTo")) = False Then
                NewPOTo = CStr(rdrMS.Item("NewBuyTo"))
            End If
            If IsDBNull(rdrMS.Item("NewIssueTo")) = False Then
                NewIssueTo = CStr(rdrMS.Item("NewIssueTo"))
            End If
            If IsDBNull(rdrMS.Item("AutoExportType")) = False Then
                AutoSaveType = CShort(rdrMS.Item("AutoExportType"))
            End If
            If IsDBNull(rdrMS.Item("AutoWOTypes")) = False Then
                AutoWOTypes = CShort(rdrMS.Item("AutoWOTypes"))
            End If

        End If
        rdrMS.Close()
        MSCnx.Close()

        ' A notice kind with no recipient is switched off here, so the Check routines never try to
        ' send to an empty list. For example, if NewBuyTo is null or spaces, AutoPOs becomes False
        ' and CheckNewReqs exits at once.
        If Trim(NewWOTo) = "" Then AutoNewWO = False
        If Trim(NewPOTo) = "" Then AutoPOs = False
        If Trim(NewIssueTo) = "" Then AutoIssues = False
    End Sub
    ''' <summary>
    ''' Loads the SMTP settings from the first MailAccts row and returns True only when a row was
    ''' read. A missing row returns False and leaves the defaults in place.
    ''' </summary>
    Private Function GetMailSettings() As Boolean
        On Error GoTo L0
        GetMailSettings = False
        ' --- Get the mailSettings ---
        Dim SQL As String = "SELECT * FROM MailAccts"
        Dim MSCnxStr As String = modGenModules.connMain
        Dim MSCnx As New OleDbConnection(MSCnxStr)
        MSCnx.Open()
        Dim MSCmd As New OleDbCommand(SQL, MSCnx)
        Dim rdrMS As OleDbDataReader
        rdrMS = MSCmd.ExecuteReader()
        If rdrMS.HasRows = True Then
            rdrMS.Read()
            strSMTPServer = rdrMS.Item("SmtpServer")
            UseSmtpAuth = rdrMS.Item("SmtpUseSPA")
            strSMTPAcctName = rdrMS.Item("SmtpUserName")
            strSMTPPassword = rdrMS.Item("SmtpPassword")
            intSMTPPort = rdrMS.Item("SmtpPort")
            mailUserEmail = rdrMS.Item("UserEmail")
            mailUserName = rdrMS.Item("UserName")
            GetMailSettings = True
        Else
            GetMailSettings = False
        End If
        rdrMS.Close()
        MSCnx.Close()
        Exit Function
' Any error, such as a null column or a failed open, lands here. Answering Yes writes "0" to the
' registry "Allow" value, which makes CheckAutoWorkOrders skip scheduled mail on later runs.
L0:
        MSCnx.Close()
        Dim xMsg As String = Err.Description & vbCrLf & vbCrLf
        xMsg &= "It is recommended that you turn off the 'Auto Email' feature until "
        xMsg &= "you have a chance to setup the email settings." & vbCrLf & vbCrLf
        xMsg &= "Do you want to turn this feature off now?"
        GetMailSettings = False
        If MessageBox.Show(xMsg, "Get Mail Settings", _
                           MessageBoxButtons.YesNoCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
            SaveSetting("Maintenance Coordinator", "Auto Email", "Allow", "0")
        End If
    End Function

    ''' <summary>
    ''' Builds the HTML body for one Issues row. HtmlText encodes each text column, and a null
    ''' column comes out as an empty string.
    ''' </summary>
    Private Function IssueBody(ByVal rdr As OleDbDataReader) As String
        On Error Resume Next
        Dim rtf As String
        Dim xBody As String = "<html><body>"
        xBody &= "NEW ISSUE REPORTED  <BR><BR>"
        xBody += "Reference ID: " + HtmlText(rdr.Item("Reference")) + "<BR>"
        ' IssueType 0 is labelled Maintenance Reporting; every other value is labelled General
        ' Issues.
        If rdr.Item("IssueType") = 0 Then
            xBody &= "Issue Type: <B>Maintenance Reporting</B><BR><BR>"
        Else
            xBody &= "Issue Type: <B>General Issues</B><BR><BR>"
        End If
        xBody &= "Date Reported: " & FormatDateTime(rdr.Item("Date"), vbLongDate) & "<BR>"
        xBody += "Reported By:" + HtmlText(rdr.Item("ReportedBy")) + "<BR><BR>"
        xBody += "Status: <B>" + HtmlText(rdr.Item("Status")) + "</B><BR><BR>"
        xBody &= "S U M M A R Y <BR>"
        xBody += "Line/Location: " + HtmlText(rdr.Item("Line")) + "<BR>"
        xBody += "Asset: " + HtmlText(rdr.Item("AssetName")) + "<BR>"
        xBody += "Problem: " + HtmlText(rdr.Item("Issue")) + "<BR>"
        ' The details are encoded before the CRLF pairs are replaced. Doing it the other way round
        ' would let the encoder turn the inserted <BR> tags into visible text.
        rtf = HtmlText(rdr.Item("IssueDetails"))

        rtf = Replace(rtf, vbCrLf, "<BR>")
        xBody &= "<BR>Issue Details<BR>" & rtf
        xBody &= "</body></html>"
        Return xBody

    End Function
    ''' <summary>
    ''' Builds the HTML body for a new work request. The priority line is added only when Priority
    ''' is not null.
    ''' </summary>
    Private Function NewWOBody(ByVal rdr As OleDbDataReader) As String
        On Error Resume Next
        Dim xBody As String = "<html><body>"
        xBody &= "<B>NEW WORK REQUEST CREATED</B><BR><BR>"
        xBody += "Task ID: " + HtmlText(rdr.Item("TaskID")) + "<BR>"
        xBody &= "Date Created: " & FormatDateTime(rdr.Item("DateCreated"), vbLongDate) & "<BR>"
        xBody += "Requested By:" + HtmlText(rdr.Item("Requester")) + "<BR><BR>"
        xBody += "Subject: " + HtmlText(rdr.Item("Subject")) + "<BR><BR>"
        If IsDBNull(rdr.Item("Priority")) = False Then
            xBody &= TaskPriority(CInt(rdr.Item("Priority")))
        End If
        xBody &= "</body></html>"
        Return xBody
    End Function
    ''' <summary>
    ''' Builds the completion notice body. The completion date line is included only when
    ''' CompletionDate is not null.
    ''' </summary>
    Private Function DoneWOBody(ByVal rdr As OleDbDataReader) As String
        On Error Resume Next
        Dim xBody As String = "<html><body>"
        xBody &= "<B>WORK ORDER COMPLETION NOTICE</B><BR><BR>"
        xBody += "Task ID: " + HtmlText(rdr.Item("TaskID")) + "<BR>"
        xBody &= "Date Created: " & FormatDateTime(rdr.Item("DateCreated"), vbLongDate) & "<BR>"
        If IsDBNull(rdr.Item("CompletionDate")) = False Then
            xBody &= "Date Completed: " & FormatDateTime(rdr.Item("CompletionDate"), vbLongDate) & "<BR>"
        End If
        xBody += "Requested By:" + HtmlText(rdr.Item("Requester")) + "<BR><BR>"
        xBody += "Subject: " + HtmlText(rdr.Item("Subject")) + "<BR><BR>"
        xBody &= "</body></html>"
        Return xBody
    End Function
    ''' <summary>
    ''' Returns a bare HTML fragment with no html or body wrapper for a scheduled work order;
    ''' CheckAutoWorkOrders sends it as the message body.
    ''' </summary>
    Private Function NewWODue(ByVal rdr As OleDbDataReader) As String
        On Error Resume Next
        Dim xBody As String = ""
        xBody = "<B>NEW WORK ORDER SCHEDULED</B><BR><BR>"
        xBody += "Task ID: <B>" + HtmlText(rdr.Item("TaskID")) + "</B><BR>"
        xBody &= "Scheduled Start Date: " & FormatDateTime(rdr.Item("StartDate"), vbLongDate) & "<BR>"
        xBody += "Subject: " + HtmlText(rdr.Item("Subject")) + "<BR><BR>"
        Return xBody

    End Function
    ''' <summary>
    ''' Builds the requisition body. The requester's ID is resolved to a name through
    ''' GetEmployeeName, and null requester, supplier or priority values leave their labels followed
    ''' by nothing.
    ''' </summary>
    Private Function NewPOBody(ByVal rdr As OleDbDataReader) As String
        On Error Resume Next
        Dim xBody As String = "<html><body>"
        xBody &= "<B>NEW PURCHASE REQUISTION CREATED</B><BR><BR>"
        xBody += "Reference " + HtmlText(rdr.Item("PONum")) + "<BR>"
        xBody &= "Date Created: " & FormatDateTime(rdr.Item("Date"), vbLongDate) & "<BR>"


        xBody &= "Requested By: "
        If IsDBNull(rdr.Item("RequesterID")) = False Then
            xBody += HtmlText(GetEmployeeName(rdr.Item("RequesterID").ToString))
        End If
        xBody &= "<BR><BR>"
        xBody &= "Supplier: "
        If IsDBNull(rdr.Item("VendorReference")) = False Then
            xBody += HtmlText(rdr.Item("VendorReference"))
        End If
        xBody &= "<BR><BR>"
        xBody &= "Priority: "
        If IsDBNull(rdr.Item("Priority")) = False Then
            xBody &= TaskPriority(CInt(rdr.Item("Priority")))
        End If


        xBody &= "</body></html>"
        Return xBody
    End Function
    ''' <summary>
    ''' Sets the named Boolean column to True on the WorkOrders row with this UniqueID. It returns
    ''' True once the UPDATE has run, whether or not a row matched. The column name is placed
    ''' directly into the SQL, so callers pass only fixed column names such as NewNoticeSent or
    ''' DoneSent.
    ''' </summary>
    Private Function UpdateWorkOrder(ByVal TaskGuid As Integer, ByVal EMailField As String) As Boolean
        On Error GoTo L0
        UpdateWorkOrder = False
        Dim SQL As String = "SELECT UniqueID, RequesterSentEmail, AutoEmailAllowed, AutoEmailSent, EMailManager, VendorAutoMail, NewNoticeSent, DoneSent"
        SQL &= " FROM WorkOrders WHERE UniqueID = '" & TaskGuid.ToString & "'"
        Dim WOAdapter As New OleDb.OleDbDataAdapter(SQL, modGenModules.connWork)
        Dim BAConnect As New OleDbConnection(modGenModules.connWork)
        Dim SQL1 As String = "UPDATE WorkOrders SET " & EMailField & " = True WHERE UniqueID = " & TaskGuid.ToString

        Using UpdConnect = New OleDbConnection(modGenModules.connWork)
            Dim cmd As OleDbCommand = New OleDbCommand(SQL1, UpdConnect)
            UpdConnect.Open()
            Dim RowsAffected As Integer = cmd.ExecuteNonQuery()
            If Command() = "DevTest" Then MsgBox("RowsAffected: " & RowsAffected.ToString())
        End Using

        UpdateWorkOrder = True
        BAConnect.Close()
        Exit Function

' Outside DevTest, an error falls through to the end and the function returns False. In DevTest,
' Ignore resumes after the failing statement, Abort returns False, and Retry runs the failing
' statement again.
L0:
        If Command() = "DevTest" Then
            Dim xTitle As String = "Update Mail Sent"
            Dim xMsg As String = xTitle & vbCrLf & vbCrLf
            xMsg &= Err.Description
            Dim xChoice As Short = MessageBox.Show(xMsg, "Work Order Mail Sent", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If xChoice = Windows.Forms.DialogResult.Ignore Then Resume Next
            If xChoice = Windows.Forms.DialogResult.Abort Then Exit Function
            Resume
        End If
    End Function
    ''' <summary>
    ''' Looks up one employee's Email by EmployID through a positional parameter. It returns an
    ''' empty string when the connection fails, no row matches, or the Email column is null.
    ''' </summary>
    Private Function GetEmployeeEmail(ByVal strUID As String)
        GetEmployeeEmail = ""
        Dim sql As String = "SELECT EmployID, Email, Name FROM Employees"
        sql &= " WHERE EmployID = ?"
        sql &= " ORDER BY Name"
        Dim strTable As String = "Employees"
        Dim cnxStr As String = modGenModules.connMain
        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Open Main Data Reader", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo L0
        End Try
        Dim mainCmd As New OleDbCommand(sql, cnx)
        mainCmd.Parameters.AddWithValue("@EmployID", strUID)
        Dim mainReader As OleDbDataReader
        mainReader = mainCmd.ExecuteReader()
        If mainReader.HasRows = True Then
            mainReader.Read()
            If IsDBNull(mainReader.Item("Email")) = False Then
                GetEmployeeEmail = mainReader.Item("Email")
            End If
        End If
        mainReader.Close()
        cnx.Close()
L0:
    End Function
    ''' <summary>
    ''' Same lookup as GetEmployeeEmail, but returns the Name column, with an empty string for no
    ''' match, a null name, or a failed open.
    ''' </summary>
    Private Function GetEmployeeName(ByVal strUID As String)
        GetEmployeeName = ""
        Dim sql As String = "SELECT EmployID, Email, Name FROM Employees"
        sql &= " WHERE EmployID = ?"
        sql &= " ORDER BY Name"
        Dim strTable As String = "Employees"
        Dim cnxStr As String = modGenModules.connMain
        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Open Main Data Reader", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo L0
        End Try
        Dim mainCmd As New OleDbCommand(sql, cnx)
        mainCmd.Parameters.AddWithValue("@EmployID", strUID)
        Dim mainReader As OleDbDataReader
        mainReader = mainCmd.ExecuteReader()
        If mainReader.HasRows = True Then
            mainReader.Read()
            If IsDBNull(mainReader.Item("Name")) = False Then
                GetEmployeeName = mainReader.Item("Name")
            End If
        End If
        mainReader.Close()
        cnx.Close()
L0:
    End Function
    ''' <summary>
    ''' Looks up a contact's ContactEmail by ContactID in the Contacts table. It returns an empty
    ''' string on a failed open, no match, or a null e-mail.
    ''' </summary>
    Private Function GetContactEmail(ByVal strUID As String)
        GetContactEmail = ""
        Dim sql As String = "SELECT ContactID, ContactEmail, ContactName FROM Contacts"
        sql &= " WHERE ContactID = ?"
        sql &= " ORDER BY ContactName"
        Dim cnxStr As String = modGenModules.connMain
        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Open Main Data Reader", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo L0
        End Try
        Dim mainCmd As New OleDbCommand(sql, cnx)
        mainCmd.Parameters.AddWithValue("@ContactID", strUID)
        Dim mainReader As OleDbDataReader
        mainReader = mainCmd.ExecuteReader()
        If mainReader.HasRows = True Then
            mainReader.Read()
            If IsDBNull(mainReader.Item("ContactEmail")) = False Then
                GetContactEmail = mainReader.Item("ContactEmail")
            End If
        End If
        mainReader.Close()
        cnx.Close()
L0:
    End Function


    ''' <summary>
    ''' Sends one notice per work order created in the last 11 days that has Status below 1 and
    ''' NewNoticeSent not True. A row is flagged only after sendMail returns 1, so a failed send is
    ''' tried again on each run while the row is still inside the 11-day window.
    ''' </summary>
    Private Sub CheckNewWorkOrders()
        If AutoNewWO = False Then Exit Sub
        ' The date is formatted month-first with the invariant culture because the Access #
        ' literal below is read as month/day/year, whatever the machine's regional settings.
        Dim HoldDate As String = DateAdd(DateInterval.Day, -11, Now).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim SQL As String = "SELECT * FROM WorkOrders WHERE DateCreated > #" & HoldDate & "# AND Status < 1 AND NewNoticeSent <> True"

        Dim cnxStr As String = modGenModules.connWork
        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Check New Work Orders", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim cmd As New OleDbCommand(SQL, cnx)
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        If rdr.HasRows = True Then
            Do While rdr.Read()

                Dim xBody As String = NewWOBody(rdr)
                If Trim(NewWOTo) <> "" Then
                    Dim mail As New fenraLio.clsMail

                    If mail.sendMail(modGenModules.connMain, NewWOTo, "New Work Request Created", xBody, "", "") = 1 Then
                        UpdateWorkOrder(rdr.Item("UniqueID"), "NewNoticeSent")
                    End If
                    mail = Nothing
                End If
            Loop
        End If
        rdr.Close()
        cnx.Close()
    End Sub
    ''' <summary>
    ''' Mails the requester once for each work order completed in the last 30 days that has Status
    ''' 9, RequesterSendMail True and DoneSent not True. This routine runs only when AutoNewWO is
    ''' on.
    ''' </summary>
    Private Sub CheckDoneWorkOrders()
        If AutoNewWO = False Then Exit Sub
        Dim HoldDate As String = DateAdd(DateInterval.Day, -30, Now).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim SQL As String = "SELECT * FROM WorkOrders WHERE CompletionDate > #" & HoldDate & "# AND [DoneSent] <> True"
        SQL &= " AND Status = 9 AND RequesterSendMail = True ORDER BY CompletionDate"
        Dim cnxStr As String = modGenModules.connWork
        Dim cnx As New OleDbConnection(cnxStr)
        Dim mail As New fenraLio.clsMail
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Check New Work Orders", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim cmd As New OleDbCommand(SQL, cnx)
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        If rdr.HasRows = True Then
            Do While rdr.Read()
                ' A null RequesterEmail cannot be mailed, so that row is flagged DoneSent without
                ' sending and will not be selected again. An address that is only blanks sends
                ' nothing and leaves the row unflagged.
                If IsDBNull(rdr.Item("RequesterEmail")) = False Then
                    Dim xBody As String = DoneWOBody(rdr)
                    If Trim(CStr(rdr.Item("RequesterEmail"))) <> "" Then
                        Dim xChoice As Integer = mail.sendMail( _
                                                 modGenModules.connMain, _
                                                 CStr(rdr.Item("RequesterEmail")), _
                                                 "Work Order Completion Notice", _
                                                 xBody, "", "")
                        If xChoice = 1 Then UpdateWorkOrder(rdr.Item("UniqueID"), "DoneSent")
                    End If
                Else
                    UpdateWorkOrder(rdr.Item("UniqueID"), "DoneSent")
                End If
            Loop
        End If

        mail = Nothing
        rdr.Close()
        cnx.Close()
    End Sub
    ''' <summary>
    ''' Sends each scheduled work order, with its printout attached, to its assignees and other
    ''' recipients. The registry value "Allow" must be "1" for this to run, regardless of what
    ''' MainSettings held for UseAutoEmail.
    ''' </summary>
    Private Sub CheckAutoWorkOrders()
        AutoWOs = False
        If GetSetting("Maintenance Coordinator", "Auto Email", "Allow", "0") = "1" Then
            AutoWOs = True
        End If
        If AutoWOs = False Then Exit Sub
        ' The cut-off is today plus AutoDaysAdvance. For example, with 5, any Status 7 order
        ' starting before five days from now qualifies, including orders whose start date has
        ' already passed but were never sent.
        Dim HoldDate As String = DateAdd(DateInterval.Day, AutoDaysAdvance, Now).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim SQL As String = "SELECT * FROM WorkOrders WHERE StartDate < #" & HoldDate & "# AND AutoEmailAllow = True AND AutoEmailSent <> True"
        SQL &= " AND Status = 7 ORDER BY StartDate"
        Dim cnxStr As String = modGenModules.connWork
        ' This replaces the query built above with a WOType filter: 0 keeps WOType 0 to 5, and 1
        ' keeps 6 and above. Any other value leaves the unfiltered query.
        If AutoWOTypes = 0 Then
            SQL = "SELECT * FROM WorkOrders WHERE StartDate < #" & HoldDate & "# AND AutoEmailAllow = True AND AutoEmailSent <> True"
            SQL &= " AND WOType < 6 AND Status = 7 ORDER BY StartDate"

        ElseIf AutoWOTypes = 1 Then
            SQL = "SELECT * FROM WorkOrders WHERE StartDate < #" & HoldDate & "# AND AutoEmailAllow = True AND AutoEmailSent <> True"
            SQL &= " AND WOType > 5 AND Status = 7 ORDER BY StartDate"
        End If

        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Check Auto Work Orders", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim cmd As New OleDbCommand(SQL, cnx)
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        If rdr.HasRows = True Then
            Do While rdr.Read()
                Dim xSubject As String = "New Work Order Scheduled"
                Dim xBody As String = NewWODue(rdr)
                ' Every row reuses the same file name in the user's documents folder. The file is
                ' deleted after each send attempt below so the next row writes a fresh copy.
                Dim AttachPDF As String = IO.Path.Combine(MyDocsPath(), "WorkOrder.pdf")

                ' If Subject is null, the default subject "New Work Order Scheduled" stays in
                ' place.
                If IsDBNull(rdr.Item("Subject")) = False Then xSubject = "W.O. Scheduled: " + rdr.Item("Subject")
                If AutoSaveType = xRTF Or AutoSaveType = xRTFPrint Then AttachPDF = IO.Path.Combine(MyDocsPath(), "WorkOrder.rtf")

                Dim OneWO As New renteZo.printWO
                ' For every save type except print-only, the work order is first saved to
                ' AttachPDF with pSaveTo, then mailed as an attachment.
                If AutoSaveType <> xPrint Then
                    OneWO.PrintWorkOrder(MainConnect, _
                                         modGenModules.connWork, _
                                         rdr.Item("UniqueID"), _
                                         renteZo.printWO.pntAction.pSaveTo, _
                                         AttachPDF, _
                                         False)
                    Dim strTo As String = GetWORecipients(rdr)

                    ' The DevTest prompt lets a tester approve the real list (Yes), redirect the
                    ' mail to one fixed address (No), or stop the whole routine (Cancel). Cancel
                    ' closes the reader and connection itself, because it skips the cleanup at the
                    ' end.
                    If Command() = "DevTest" Then
                        Dim strBody As String = "YES = Allow Email" & vbCrLf & vbCrLf
                        strBody &= "NO = Send to info@company.example" & vbCrLf & vbCrLf
                        strBody &= "Cancel = Do Not send mail" & vbCrLf & vbCrLf
                        strBody &= "Recipient: " & strTo
                        Dim Choice As Short = MessageBox.Show(strBody, "Auto Email (Development)", _
                                              MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                        If Choice = vbNo Then
                            strTo = "info@company.example"
                        ElseIf Choice = Windows.Forms.DialogResult.Cancel Then
                            rdr.Close()
                            cnx.Close()
                            Exit Sub

                        End If
                    End If
                    Dim mail As New fenraLio.clsMail
                    If Trim(strTo) <> "" Then
                        ' This send goes through MainConnect, not modGenModules.connMain as the
                        ' other Check routines do. The row is flagged AutoEmailSent only when the
                        ' result is 1.
                        If mail.sendMail(MainConnect, strTo, xSubject, xBody, AttachPDF, "") = 1 Then
                            Dim work As New zalnoVio.clsWorkOrders
                            work.UpdateSentWO(rdr.Item("UniqueID"), "AutoEmailSent", modGenModules.connWork)
                            work = Nothing
                        End If
                    End If
                    mail = Nothing
                    ' The saved file is deleted whether the mail was sent, failed, or skipped
                    ' because the recipient list was empty.
                    Kill(AttachPDF)
                End If

                ' Save types 2, 3 and 4 also print the work order without a dialog, after any
                ' e-mail step above.
                If AutoSaveType = xPrint Or AutoSaveType = xRTFPrint Or AutoSaveType = xPDFPrint Then
                    OneWO.PrintWorkOrder(MainConnect, _
                                         modGenModules.connWork, _
                                         rdr.Item("UniqueID"), _
                                         renteZo.printWO.pntAction.pNoDialog, _
                                         "", _
                                         False)
                End If

                OneWO = Nothing
            Loop
        End If
        rdr.Close()
        cnx.Close()
    End Sub


    ''' <summary>
    ''' Returns the Link of each attachment row for the given ParentID whose file exists on disk.
    ''' Each link is prefixed with "; ", so the result starts with a separator. When ExtractPartOf
    ''' splits the string, that leading separator gives an empty first piece, which sendMailBee
    ''' skips.
    ''' </summary>
    Private Function AddWOAttachments(ByVal WOGuid As String) As String
        AddWOAttachments = ""
        Dim strSQL As String = "SELECT * FROM Attachments WHERE ParentID = ? ORDER BY Description"
        Dim cnxStr As String = modGenModules.connWork
        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Add WO Attachments", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo L2
        End Try
        Dim cmd As New OleDbCommand(strSQL, cnx)
        cmd.Parameters.AddWithValue("@ParentID", WOGuid)
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        If rdr.HasRows = True Then
            Do While rdr.Read()
                If My.Computer.FileSystem.FileExists(rdr.Item("Link")) = True Then
                    AddWOAttachments &= "; " & Trim(rdr.Item("Link"))
                End If
            Loop
        End If
        rdr.Close()
        cnx.Close()
L2:
    End Function
    ''' <summary>
    ''' Sends one notice per purchase requisition dated in the last 11 days with SentEmail not True
    ''' and Status below 1. UpdateRequisition flags the row only after a send that returns 1.
    ''' </summary>
    Private Sub CheckNewReqs()
        If AutoPOs = False Then Exit Sub
        Dim HoldDate As String = DateAdd(DateInterval.Day, -11, Now).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim SQL As String = "SELECT * FROM Purchase WHERE Date > #" & HoldDate & "# AND [SentEmail] <> True AND Status < 1 ORDER BY Date"
        Dim cnxStr As String = modGenModules.connBuy
        Dim cnx As New OleDbConnection(cnxStr)
        Dim xMsg As String
        Try
            cnx.Open()
        Catch excp As Exception
            ' The query text is added to the error message so the failing statement can be seen
            ' along with the connection error.
            xMsg = excp.Message & vbCrLf & vbCrLf
            xMsg &= SQL
            MessageBox.Show(xMsg, "Check New Requisitions", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim cmd As New OleDbCommand(SQL, cnx)
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        If rdr.HasRows = True Then
            Do While rdr.Read()
                Dim xBody As String = NewPOBody(rdr)
                If Trim(NewPOTo) <> "" Then
                    Dim mail As New fenraLio.clsMail

                    If mail.sendMail(modGenModules.connMain, NewPOTo, "New Purchase Requisition Created", xBody, "", "") = 1 Then
                        UpdateRequisition(rdr.Item("UniqueID"))
                    End If
                    mail = Nothing
                End If
            Loop
        End If
        rdr.Close()
        cnx.Close()

    End Sub
    ''' <summary>
    ''' Mails NewIssueTo for issues dated in the last 5 days that are not yet Emailed and whose
    ''' Status is one of the two listed strings. Any other status is never mailed by this routine.
    ''' </summary>
    Private Sub CheckNewIssues()
        If AutoIssues = False Then Exit Sub
        Dim HoldDate As String = DateAdd(DateInterval.Day, -5, Now).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim SQL As String = "SELECT * FROM Issues WHERE Date > #" & HoldDate & "# AND [Emailed] <> True AND "
        SQL &= "(Status = 'Needs Attention' OR Status = '>>URGENT ISSUE<<') "
        SQL &= "ORDER BY Date"
        Dim cnxStr As String = modGenModules.connIssues
        Dim cnx As New OleDbConnection(cnxStr)
        Try
            cnx.Open()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Check New Issues", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim cmd As New OleDbCommand(SQL, cnx)
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        If rdr.HasRows = True Then
            Do While rdr.Read()
                Dim xBody As String = IssueBody(rdr)
                If Trim(NewIssueTo) <> "" Then
                    Dim mail As New fenraLio.clsMail

                    If mail.sendMail(modGenModules.connMain, NewIssueTo, "New Issue Reported", xBody, "", "") = 1 Then
                        UpdateIssue(rdr.Item("IssueID"))
                    End If
                    mail = Nothing
                End If
            Loop
        End If
        rdr.Close()
        cnx.Close()

    End Sub
    ''' <summary>
    ''' Builds the recipient string for one scheduled work order. It combines the e-mails of up to
    ''' three assignees, the free-text EMailList as stored, the manager when EMailManager is True,
    ''' and the vendor contact when VendorAutoMail is True. AddtoList drops empty lookups, so a
    ''' missing employee adds nothing.
    ''' </summary>
    Private Function GetWORecipients(ByVal rdr As OleDbDataReader) As String
        On Error GoTo L0
        GetWORecipients = ""
        Dim xList As String = ""
        If IsDBNull(rdr.Item("Assign1")) = False Then
            xList = AddtoList(xList, CStr(GetEmployeeEmail(rdr.Item("Assign1").ToString)))
        End If
        If IsDBNull(rdr.Item("Assign2")) = False Then
            xList = AddtoList(xList, CStr(GetEmployeeEmail(rdr.Item("Assign2").ToString)))
        End If
        If IsDBNull(rdr.Item("Assign3")) = False Then
            xList = AddtoList(xList, CStr(GetEmployeeEmail(rdr.Item("Assign3").ToString)))
        End If
        If IsDBNull(rdr.Item("EMailList")) = False Then
            If Trim(rdr.Item("EMailList")) <> "" Then
                xList = AddtoList(xList, CStr(rdr.Item("EmailList")))
            End If
        End If
        If IsDBNull(rdr.Item("EMailManager")) = False Then
            If rdr.Item("EMailManager") = True Then
                If IsDBNull(rdr.Item("ManagerID")) = False Then
                    xList = AddtoList(xList, CStr(GetEmployeeEmail(rdr.Item("ManagerID").ToString)))
                End If
            End If
        End If
        If IsDBNull(rdr.Item("VendorAutoMail")) = False Then
            If rdr.Item("VendorAutoMail") = True Then
                If IsDBNull(rdr.Item("VendorUID")) = False Then
                    xList = AddtoList(xList, CStr(GetContactEmail(rdr.Item("VendorUID").ToString)))
                End If
            End If
        End If
        GetWORecipients = xList
        Exit Function
' An error shows a message and then resumes at the next statement, so one bad column only drops
' its own recipient and the rest of the list is still built.
L0:
        MessageBox.Show(Err.Description, "Get WO Recipients Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Resume Next
    End Function
    ''' <summary>
    ''' Appends NewItem with a "; " separator and skips blank items. For example, "" plus "a@x"
    ''' gives "a@x", and then "a@x" plus " b@y " gives "a@x; b@y".
    ''' </summary>
    Private Function AddtoList(ByVal xList As String, ByVal NewItem As String) As String
        AddtoList = Trim(xList)
        If Trim(NewItem) <> "" Then
            If Trim(xList) = "" Then
                AddtoList = NewItem
            Else
                AddtoList &= "; " & Trim(NewItem)
            End If
        End If
    End Function
    ''' <summary>
    ''' Sends one HTML message through MailBee and returns 1 on success. It returns 2 on an empty
    ''' server name, a bad port, or a MailBee send error. strTo and strAttachments are
    ''' semicolon-separated lists, and setGuid and strCC are not read here.
    ''' </summary>
    Public Function sendMailBee(ByVal strTo As String, _
                          ByVal strSubject As String, _
                          ByVal strBody As String, _
                          Optional ByVal strAttachments As String = "", _
                          Optional ByVal strCC As String = "", _
                          Optional ByVal setGuid As String = "2AAAAAAA-BBBB-CCCC-DDDD-1EEEEEEEEEEE", _
                          Optional ByVal strPlainBody As String = "") As Short

        Dim HoldOne As String = strTo
        sendMailBee = 2
        Dim anotherAttachment As String

        Dim TempFile As String = MyDocsPath() & "\" & "temp.htm"
        ' --- Set up MailBee component ---
        MailBee.[Global].LicenseKey = "YOUR_MAILBEE_LICENSE_KEY"

        ' Only the server fields are set here; the recipients, attachments and message body are
        ' added to mailMessage further down.
        Dim mailMessage As Smtp = New Smtp()
        Dim mailServer As SmtpServer = New SmtpServer
        If strSMTPServer.Length = 0 Then
            MessageBox.Show("Server name is empty.", "Error")
            Exit Function
        Else
            mailServer.Name = strSMTPServer
        End If

        Dim anotherRecipient As String
        Dim aLen As Short = 0
        Dim newList As String
        Dim newAttachments As String = ""
        anotherAttachment = ""

        ' --- Go through Attachments ---
        ' --- Loops until done ---
        While Trim(strAttachments) <> ""
            ExtractPartOf(strAttachments, anotherAttachment, newAttachments, ";")
            If Trim(anotherAttachment) <> "" Then
                mailMessage.AddAttachment(anotherAttachment)
            End If
            strAttachments = newAttachments
        End While

        ' --- Handle authentication if required ---
        If UseSmtpAuth = True Then
            ' Authentication settings are applied only when UseSmtpAuth is True. Otherwise a
            ' warning is shown and the message is still sent without credentials.
            mailServer.AuthMethods = CType(8, AuthenticationMethods)
            mailServer.AuthOptions = CType(4, AuthenticationOptions)
            mailServer.AccountName = strSMTPAcctName
            mailServer.Password = strSMTPPassword
        Else
            MessageBox.Show("SMTP authentication is not used. " + _
                                 "In Me mode, most mail servers " + _
                                 "will allow sending to local recipients only.")
        End If

        ' --- Setting the TCP port ---
        Try
            mailServer.Port = intSMTPPort
        Catch excp As FormatException
            MessageBox.Show(excp.Message, "Error (SMTP Port)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        ' --- Set up SSL option ---
        If intSMTPPort = 587 Then
            mailServer.SslMode = MailBee.Security.SslStartupMode.UseStartTls
        Else
            mailServer.SslMode = MailBee.Security.SslStartupMode.OnConnect
        End If

        ' --- Add server to list of servers ---
        mailMessage.SmtpServers.Add(mailServer)


        ' The sender is the configured user e-mail only; mailUserName is not used in the From
        ' line.
        mailMessage.From.AsString = mailUserEmail
        anotherRecipient = ""
        newList = ""

        ' --- Add recipient to list ---
        ' --- Loop until done ---
        While Trim(strTo) <> ""
            ExtractPartOf(strTo, anotherRecipient, newList, ";")
            If Trim(anotherRecipient) <> "" Then
                mailMessage.To.Add(anotherRecipient)
            End If
            strTo = newList
        End While

        ' --- Set Message ---
        mailMessage.Subject = strSubject
        ' Recipients whose mail program shows only plain text get strPlainBody, or a fixed notice
        ' when no plain body was supplied.
        If Trim(strPlainBody) = "" Then
            mailMessage.Message.BodyPlainText = "You need HTML-capable program to view this e-mail"
        Else
            mailMessage.Message.BodyPlainText = strPlainBody
        End If
        mailMessage.Message.BodyHtmlText = strBody

        ' --- Send message ---
        Try
            mailMessage.Send()
            sendMailBee = 1
            Dim xSubject As String
            ' The alert shows the subject and the first 30 characters of the original recipient
            ' string. The alert is shown only after Send returns without an exception.
            xSubject = strSubject & vbCrLf & Mid(Trim(HoldOne), 1, 30) & "..."
            Dim info As DevExpress.XtraBars.Alerter.AlertInfo = New DevExpress.XtraBars.Alerter.AlertInfo("Email Message Sent", xSubject)
            ' Show the window.
            frmTileMenu1.Alert1.Show(frmTileMenu1, info)
        Catch exception As MailBeeException
            If TypeOf exception Is MailBee.Security.MailBeeSslWin32Exception Then
                MessageBox.Show("This error often means you're attempting to connect to a regular port as it was SSL port. " + _
                    "To connect to regular port 25 in SSL mode, use TLS Over Regular Port option.", "Send Error")
            Else
                MessageBox.Show(exception.Message, "Send Error")
            End If
        Finally
            TempFile = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Splits strOriginal at the first separator. The text before it goes to strReturn, and the
    ''' trimmed text after it goes to strRemainder. With no separator, the whole string is returned
    ''' and the remainder is empty. For example, "a; b" gives "a" and "b".
    ''' </summary>
    Private Sub ExtractPartOf(ByVal strOriginal As String, ByRef strReturn As String, ByRef strRemainder As String, ByVal strSperator As String)
        Dim iPosition As Short = InStr(strOriginal, strSperator)
        If iPosition = 0 Then
            strReturn = strOriginal
            strRemainder = ""
        Else
            strReturn = Mid(strOriginal, 1, iPosition - 1)
            strRemainder = Mid(strOriginal, iPosition + 1, Len(strOriginal))
        End If
        strRemainder = Trim(strRemainder)
        ' A remainder that is only the separator, as in "a;;", is cleared so the caller's loop can
        ' end.
        If strRemainder = strSperator Then strRemainder = ""

    End Sub
    ''' <summary>
    ''' Turns a reader value into HTML-safe text. Nothing or DBNull becomes an empty string, and any
    ''' other value is converted to a string and HTML-encoded.
    ''' </summary>
    Private Function HtmlText(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return System.Net.WebUtility.HtmlEncode(CStr(value))
    End Function
    Private Function TaskPriority(ByVal Index As Integer) As String
        ' Choose is 1-based, so Index 0 gives the bold URGENT, 1 gives HIGH, 2 gives Normal and 3
        ' gives Low. Any other index makes Choose return Nothing, so nothing is appended to the
        ' body.
        TaskPriority = Choose(Index + 1, "<B>URGENT</B>", "HIGH", "Normal", "Low")
    End Function
    ''' <summary>
    ''' 0 returns False without touching the database.
    ''' </summary>
    Private Function UpdateRequisition(ByVal UID As Integer) As Boolean
        On Error GoTo L0
        UpdateRequisition = False
        If UID = 0 Then Exit Function

        Dim SQL As String = "SELECT UniqueID, SentEmail, UseEmail"
        SQL &= " FROM Purchase WHERE UniqueID = '" & UID.ToString & "'"
        Dim WOAdapter As New OleDb.OleDbDataAdapter(SQL, modGenModules.connBuy)
        Dim BAConnect As New OleDbConnection(modGenModules.connWork)
        ' OleDb binds parameters by position, not by name, so the two Add calls below must stay in
        ' the same order as the placeholders in this statement.
        Dim SQL1 As String = "UPDATE Purchase SET SentEmail = @NewValue WHERE UniqueID = @ID;"

        Using UpdConnect = New OleDbConnection(modGenModules.connBuy)
            Dim cmd As OleDbCommand = New OleDbCommand(SQL1, UpdConnect)
            cmd.Parameters.Add("@NewValue", OleDbType.Boolean).Value = True
            cmd.Parameters.AddWithValue("@ID", UID)
            UpdConnect.Open()
            Dim RowsAffected As Integer = cmd.ExecuteNonQuery()
        End Using

        UpdateRequisition = True
        Exit Function

L0:
        If Command() = "DevTest" Then
            Dim xTitle As String = "Update Mail Sent"
            Dim xMsg As String = xTitle & vbCrLf & vbCrLf
            xMsg &= Err.Description
            Dim xChoice As Short = MessageBox.Show(xMsg, "Requisition Mail Sent", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If xChoice = Windows.Forms.DialogResult.Ignore Then Resume Next
            If xChoice = Windows.Forms.DialogResult.Abort Then Exit Function
            Resume
        End If

    End Function
    ''' <summary>
    ''' Sets Emailed to True on the Issues row with this IssueID. Unlike UpdateRequisition, there is
    ''' no guard for an ID of 0. The DevTest error handling matches UpdateWorkOrder.
    ''' </summary>
    Private Function UpdateIssue(ByVal UID As Integer) As Boolean
        On Error GoTo L0
        UpdateIssue = False

        Dim SQL As String = "SELECT IssueID, Emailed"
        SQL &= " FROM Issues WHERE IssueID = " & UID.ToString
        Dim WOAdapter As New OleDb.OleDbDataAdapter(SQL, modGenModules.connIssues)
        Dim BAConnect As New OleDbConnection(modGenModules.connIssues)
        Dim SQL1 As String = "UPDATE Issues SET Emailed = @NewValue WHERE IssueID = @ID;"

        Using UpdConnect = New OleDbConnection(modGenModules.connIssues)
            Dim cmd As OleDbCommand = New OleDbCommand(SQL1, UpdConnect)
            ' As in UpdateRequisition, the value parameter has to be added before the ID parameter
            ' to match the placeholder order.
            cmd.Parameters.Add("@NewValue", OleDbType.Boolean).Value = True
            cmd.Parameters.AddWithValue("@ID", UID)
            UpdConnect.Open()
            Dim RowsAffected As Integer = cmd.ExecuteNonQuery()
        End Using

        UpdateIssue = True
        Exit Function

L0:
        If Command() = "DevTest" Then
            Dim xTitle As String = "Update Mail Sent"
            Dim xMsg As String = xTitle & vbCrLf & vbCrLf
            xMsg &= Err.Description
            Dim xChoice As Short = MessageBox.Show(xMsg, "Issue Mail Sent", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If xChoice = Windows.Forms.DialogResult.Ignore Then Resume Next
            If xChoice = Windows.Forms.DialogResult.Abort Then Exit Function
            Resume
        End If

    End Function


End Module
