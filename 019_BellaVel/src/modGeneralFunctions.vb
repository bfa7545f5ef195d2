' Holds application-wide connection settings and general helpers for forms. GetMCSet fills the
' public connection strings, the demo flag and the user id from a selveZa.clsModules settings
' object. While connMain is non-empty, later calls reuse those values. The other routines stand
' alone: they fill time drop-downs, route clipboard and undo commands to WinForms or DevExpress
' text boxes, read and set flag characters in strings, resolve folders, launch programs, send SMTP
' mail after a simple address check, shorten reference codes and convert minute counts to text.
#Region "Imports"
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports System.Drawing.Printing
Imports C1.Win.C1Themes
Imports C1.C1Excel
Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.IO
Imports selveZa.clsModules
#End Region
Public Module modGeneralFunctions
    ''' <summary>
    ''' These connection strings stay empty until GetMCSet succeeds; DemoMode starts True and keeps
    ''' that value if no settings are loaded.
    ''' </summary>
    Public connMain As String = ""
    Public connWork As String = ""
    Public connBuy As String = ""
    Public connUser As String = ""
    Public connIssues As String = ""
    Public connSafety As String = ""
    Public DemoMode As Boolean = True

    Public UserUid As String = ""
    ''' <summary>
    ''' Settings load only while connMain is blank. If GetConnections returns anything other than 1,
    ''' every global keeps its default and the next call tries again.
    ''' </summary>
    Public Sub GetMCSet()

        If Trim(connMain) = "" Then
            Dim oSet As New selveZa.clsModules
            Dim ConFile As String = AppPath() & "\MCSet.set"

            If oSet.GetConnections("") = 1 Then
                connMain = Trim(oSet.getMaindb)
                connWork = Trim(oSet.getWOdb)
                connBuy = Trim(oSet.getPOdb)
                connUser = Trim(oSet.getUserdb)
                connIssues = Trim(oSet.getIssues)
                connSafety = Trim(oSet.getSafety)
                DemoMode = oSet.getDemoMode
                UserUid = oSet.getUserUID
            End If
            oSet = Nothing
        End If
    End Sub
    ''' <summary>
    ''' In every branch the item count times the interval is 1440 minutes, so the list covers
    ''' exactly one day starting at midnight; any interval other than 10, 15 or 60 falls back to 30.
    ''' </summary>
    Sub FillComboTimes(ByVal ctrl As System.Windows.Forms.Control, Optional Interval As Integer = 30)
        'This subroutine populates a combobox with a drop down of times

        Dim mStr As String
        Dim mTime As Date
        Dim mMaxT As Short
        Dim stTime As Date
        Dim x As Short
        Dim p As Short
        Dim mIncr As Short

        If Interval = 10 Then
            stTime = "11:50 PM"
            mMaxT = 144
            mIncr = 10
        ElseIf Interval = 15 Then
            stTime = "11:45 PM"
            mMaxT = 96
            mIncr = 15
        ElseIf Interval = 60 Then
            stTime = "11:00 PM"
            mMaxT = 24
            mIncr = 60
        Else
            stTime = "11:30 PM"
            mMaxT = 48
            mIncr = 30
        End If

        mTime = stTime
        For x = 1 To mMaxT
            ' The interval is added before formatting, so with 30 minutes the start of 11:30 PM
            ' becomes 12:00 AM on the first pass and the 48th item is 11:30 PM.
            stTime = DateAdd("n", mIncr, stTime)
            mStr = FormatDateTime(stTime, DateFormat.LongTime)
            'Remove the seconds from the format
            p = Len(mStr)
            While p >= 1
                If Mid(mStr, p, 1) = ":" Then
                    mStr = Mid(mStr, 1, p - 1) & Mid(mStr, p + 3, 3)
                    Exit While
                Else
                    p -= 1
                End If
            End While


            ' Items are appended, so calling twice on the same box duplicates the list; controls
            ' that are neither kind of combo box get nothing.
            If TypeOf ctrl Is System.Windows.Forms.ComboBox Then
                Dim oCb As System.Windows.Forms.ComboBox
                oCb = DirectCast(ctrl, System.Windows.Forms.ComboBox)
                oCb.Items.Add(mStr)
            ElseIf TypeOf ctrl Is DevExpress.XtraEditors.ComboBoxEdit Then
                Dim oCbe As DevExpress.XtraEditors.ComboBoxEdit
                oCbe = DirectCast(ctrl, DevExpress.XtraEditors.ComboBoxEdit)
                oCbe.Properties.Items.Add(mStr)
            End If

        Next

    End Sub
    ''' <summary>
    ''' TextEdit is tested first, so DevExpress editors go to ClipEditDevTextbox; any other control
    ''' type does nothing.
    ''' </summary>
    Public Sub ClipEdit(ctrl As System.Windows.Forms.Control, sAction As Short)

        If TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then
            ClipEditDevTextbox(ctrl, sAction)
        ElseIf TypeOf ctrl Is TextBox Then
            ClipEditTextBox(ctrl, sAction)
        End If

    End Sub
    ''' <summary>
    ''' Action codes outside 1 to 8 have no effect, and Cut, Copy and Delete act only when text is
    ''' selected.
    ''' </summary>
    Private Sub ClipEditTextBox(ctrl As System.Windows.Forms.Control, sAction As Short)
        Dim lab As System.Windows.Forms.TextBox
        lab = ctrl
        'Perform various edit actions on text control
        'None = 0
        'Cut = 1
        'Copy = 2
        'Paste = 3
        'Delete = 4
        'SelectAll = 5
        'Undo = 6
        'ClearUndo = 7
        Select Case sAction
            Case 1 'Cut
                If Not lab.SelectedText = "" Then
                    lab.Cut()
                End If
            Case 2 'Copy
                If lab.SelectionLength > 0 Then
                    lab.Copy()
                End If
            Case 3 'Paste
                lab.Paste()
            Case 4 'Delete
                If Not lab.SelectedText = "" Then
                    lab.SelectedText = ""
                End If
            Case 5 'SelectAll
                lab.SelectAll()
            Case 6 'Undo
                If lab.CanUndo = True Then
                    lab.Undo()
                End If
            Case 7 'Clear Undo
                lab.ClearUndo()
            ' Undo repeats while CanUndo holds, capped by the counter: p reaches 41 after the 41st
            ' Undo, so the loop makes at most 41 calls.
            Case 8 'Erase supports multiple undo's
                Dim p As Integer
                While True
                    If lab.CanUndo = True Then
                        lab.Undo()
                    Else
                        Exit While
                    End If
                    p += 1
                    If p > 40 Then Exit While
                End While
        End Select
    End Sub
    Private Sub ClipEditDevTextbox(ctrl As System.Windows.Forms.Control, sAction As Short)
        Dim lab As DevExpress.XtraEditors.TextEdit
        lab = ctrl
        'Perform various edit actions on text control
        'None = 0
        'Cut = 1
        'Copy = 2
        'Paste = 3
        'Delete = 4
        'SelectAll = 5
        'Undo = 6
        'ClearUndo = 7
        Select Case sAction
            Case 1 'Cut
                If Not lab.SelectedText = "" Then
                    lab.Cut()
                End If
            Case 2 'Copy
                If lab.SelectionLength > 0 Then
                    lab.Copy()
                End If
            Case 3 'Paste
                lab.Paste()
            Case 4 'Delete
                If Not lab.SelectedText = "" Then
                    lab.SelectedText = ""
                End If
            Case 5 'SelectAll
                lab.SelectAll()
            Case 6 'Undo
                If lab.CanUndo = True Then
                    lab.Undo()
                End If
            Case 7 'Clear Undo
            Case 8 'Erase supports multiple undo's
                Dim p As Integer
                While True
                    If lab.CanUndo = True Then
                        lab.Undo()
                    Else
                        Exit While
                    End If
                    p += 1
                    If p > 40 Then Exit While
                End While
        End Select
    End Sub
    Public Function AppPath() As String
        'thus function returns the application path
        ' The running assembly's folder without a trailing separator; callers join names to it
        ' with IO.Path.Combine.
        Return IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function
    ''' <summary>
    ''' The backward scan cuts at the last backslash, so a temp path such as "C:\Temp\" becomes
    ''' "C:\Temp"; a path with no backslash is returned unchanged.
    ''' </summary>
    Public Function TempPath() As String
        'thus function returns the temporary path
        Dim AppName As String
        Dim p As Integer

        AppName = System.IO.Path.GetTempPath()
        For p = Len(AppName) To 1 Step -1
            If Mid(AppName, p, 1) = "\" Then
                AppName = Mid(AppName, 1, p - 1)
                Exit For
            End If
        Next

        Return AppName
    End Function
    ''' <summary>
    ''' Any exception from Process.Start is shown in an error box together with the path and is not
    ''' rethrown.
    ''' </summary>
    Public Sub LaunchApp(ByVal App_Path As String)
        'this function hands a call to windows to launch an application based on the parameters
        Try
            System.Diagnostics.Process.Start(App_Path)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & App_Path, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Offsets are 1-based as with Mid; a blank string returns "", and an offset past the end also
    ''' yields "".
    ''' </summary>
    Public Function GetElement(ElementStr As String, ElemOffset As Integer, Optional ElemLength As Integer = 1) As String
        If Trim(ElementStr) = "" Then
            Return ""
        End If

        Return Mid(ElementStr, ElemOffset, ElemLength)
    End Function
    ''' <summary>
    ''' Only the character "1" counts as True, so GetElementValue("0101", 2) is True, while a blank
    ''' string or any other character gives False.
    ''' </summary>
    Public Function GetElementValue(ElementStr As String, ElemOffset As Integer) As Boolean
        If Trim(ElementStr) = "" Then
            Return False
        End If

        If Mid(ElementStr, ElemOffset, 1) = "1" Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Writes "1" or "0" over one character of a copy and keeps the length, so
    ''' SetElementValue("0101", 1, True) gives "1101".
    ''' </summary>
    Public Function SetElementValue(ElementStr As String, ElemOffset As Integer, NewValue As Boolean) As String
        Dim NewValueString As String
        Dim RetStr As String

        If NewValue = True Then
            NewValueString = "1"
        Else
            NewValueString = "0"
        End If

        RetStr = ElementStr
        Mid(RetStr, ElemOffset, 1) = NewValueString

        Return RetStr
    End Function
    Public Function IsRTF(TextToTest As String) As Boolean
        Dim RetBln As Boolean = False

        If InStr(TextToTest, "\rtf1\") <> 0 Then
            RetBln = True
        End If

        Return RetBln
    End Function
    ''' <summary>
    ''' Returns True only when Send completes without an exception; a bad address or a send error
    ''' shows a message box and returns False.
    ''' </summary>
    Public Function SendEmailMessage(ByVal strFrom As String, ByVal strTo As String, ByVal strSubject As String, _
                                     ByVal strMessage As String, Optional AttachFile As String = "") As Boolean
        Dim mBln As Boolean = False
        Dim Message As New MailMessage()
        Dim SmtpMail As SmtpClient

        'first test email address
        If Not ValidEmail(strFrom, False) Or Not ValidEmail(strTo, False) Then
            MessageBox.Show("Invalid email address found. Action aborted.", "Send Mail Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            'Setup the email message to send.
            Message.From = New MailAddress(strFrom)
            Message.To.Add(New MailAddress(strTo))
            Message.IsBodyHtml = True
            Message.Priority = MailPriority.Normal
            Message.Subject = strSubject
            Message.Body = strMessage
            ' This later assignment is the one in effect, so the body is sent as plain text.
            Message.IsBodyHtml = False

            'Setup and send the email.  Note that you will almost certainly need to modify the 
            'Host property below to your local SMTP server name.
            SmtpMail = New SmtpClient
            SmtpMail.Host = "mail.smtphost.example"
            SmtpMail.Port = 26

            ' to attach files to the message, create a new Attachment object and pass
            ' it a path to a file, then add the attachment object to the message object's
            ' attachments collection.
            If Not AttachFile = "" Then
                Dim attached As Net.Mail.Attachment
                attached = New Net.Mail.Attachment(AttachFile)
                Message.Attachments.Add(attached)
            End If

            Try
                SmtpMail.Send(Message)
                mBln = True
            Catch ex As Exception
                Beep()
                MessageBox.Show(ex.Message, "Send Mail Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        ' The message and its attachments are disposed on both paths before returning.
        Message.Attachments.Dispose()
        Message.Dispose()
        Return mBln
    End Function
    Public Function ValidEmail(strToCheck As String, Optional ShowErr As Boolean = True) As Boolean
        Dim mBln As Boolean = False
        Dim mStr As String = "The supplied email address does not look like a valid email address." & vbCrLf & vbCrLf & strToCheck

        If InStr(1, strToCheck, "@", CompareMethod.Binary) > 1 And InStr(1, strToCheck, ".", CompareMethod.Binary) > 1 Then
            mBln = True
        ElseIf Trim(strToCheck) = "" And ShowErr = True Then
            MessageBox.Show("No email address entered. Enter a valid email address and try again.", "Invalid Email Address", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf ShowErr = True Then
            MessageBox.Show(mStr, "Invalid Email Address", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Return mBln
    End Function
    ''' <summary>
    ''' The result is at most four characters, uppercased, after leading-digit handling and space
    ''' removal.
    ''' </summary>
    Public Function CleanReference(ByVal StrToClean As String) As String
        'this function removes any non-numbers before a value
        Dim tInt As Integer
        Dim tStr As String

        tStr = Trim(StrToClean)
        ' Len is read once, when the loop starts. While the character at tInt is a digit, the
        ' first character is dropped if it is below ASCII 65 and more than five characters remain.
        ' At the first non-digit the string is cut to start there. For "12AB 34", "1" is dropped
        ' leaving "2AB 34", then position 2 holds "A", so tStr becomes "AB 34".
        For tInt = 1 To Len(tStr)
            If Not IsNumeric(Mid(tStr, tInt, 1)) Then
                tStr = Mid(tStr, tInt, Len(tStr))
                Exit For
            Else
                tStr = Trim(tStr)
                If Asc(Mid(tStr, 1, 1)) < 65 And Len(tStr) > 5 Then
                    tStr = Mid(tStr, 2, Len(tStr))
                End If
            End If
        Next

        ' Spaces after the first position are removed one at a time until none is left or fewer
        ' than five characters remain, so "AB 34" becomes "AB34" and that is returned.
        Do
            tInt = InStr(1, tStr, Chr(32))
            If tInt > 1 Then
                tStr = Left(tStr, tInt - 1) & Mid(tStr, tInt + 1, Len(tStr))
                tStr = Trim(tStr)
            End If
        Loop While Not (tInt < 2 Or Len(tStr) < 5)

        Return UCase(Mid(tStr, 1, 4))
    End Function
    ''' <summary>
    ''' Counts below 1 return "". For example, 75 gives "1 hrs 15 mins", and 1500 splits into 1 day
    ''' with 60 minutes left, giving "1 days 1 hrs 0 mins".
    ''' </summary>
    Public Function TimeToString(intTime As Integer) As String
        Dim cDay As Integer
        Dim cHrs As Integer = 0
        Dim cMin As Integer = 0
        Dim zTime As Integer

        Dim mStr As String = ""

        If intTime < 1 Then Return ""

        cDay = 0   'Days
        cHrs = 0   'Hours
        cMin = 0   'Minutes
        zTime = intTime 'Save original time

        If intTime >= 60 * 24 Then
            cDay = Fix(intTime / (60 * 24))
            intTime = intTime - (cDay * 60 * 24)
        End If
        If intTime > 59 Then
            cHrs = Fix(intTime / 60)
            cMin = intTime Mod 60
        Else
            cMin = intTime
        End If

        ' Whether to show days is judged on the saved original in zTime, because intTime has
        ' already been reduced by whole days.
        If zTime < (60 * 24) Then
            mStr = Trim(Str(cHrs)) & " hrs " & Trim(Str(cMin)) & " mins"
        Else
            mStr = Trim(Str(cDay)) & " days " & Trim(Str(cHrs)) & " hrs " & Trim(Str(cMin)) & " mins"
        End If

        Return mStr
    End Function
    ''' <summary>
    ''' Hours of zero or less add nothing, while minutes are added unchecked: (2, 15) gives 135 and
    ''' (-1, 30) gives 30.
    ''' </summary>
    Public Function TimeToInteger(intHours As Integer, intMins As Integer) As Integer
        'This function returns the total time
        Dim ttime As Integer = 0
        If intHours > 0 Then
            ttime = intHours * 60
        End If

        ttime = ttime + intMins
        Return ttime
    End Function
    ''' <summary>
    ''' The comparison and division are late-bound on an Object: 135 gives 2, and any value up to 59
    ''' gives 0.
    ''' </summary>
    Public Function TimeToHours(intFullTime As Object) As Integer
        'this function returns the total hours
        If intFullTime > 59 Then
            Return Fix(intFullTime / 60)
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Gives the minutes left after whole hours: 135 gives 15, and zero or a negative value gives
    ''' 0.
    ''' </summary>
    Public Function TimeToMinutes(intFullTime As Object) As Integer
        'this function returns the total minutes
        If intFullTime > 0 Then
            Return intFullTime Mod 60
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Returns results through the ByRef arguments: 135 gives 2 and 15, and 59 or less, negatives
    ''' included, goes straight to intMins with intHours set to 0.
    ''' </summary>
    Public Sub TimeHrsMins(intFullTime As Integer, ByRef intHours As Integer, ByRef intMins As Integer)
        If intFullTime > 59 Then
            intHours = Fix(intFullTime / 60)
            intMins = intFullTime Mod 60
        Else
            intMins = intFullTime
            intHours = 0
        End If
    End Sub
End Module
