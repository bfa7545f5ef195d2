' A mail composer form that gathers To and CC addresses, attachment paths, a subject and a
' rich-text body, and sends them through SendRelayMessage. Recipients are edited in a separate
' dialog and copied back only when that dialog returns OK. Attachment paths are kept as items of
' cboAttachments and joined into one semicolon-separated string at send time. The form hides
' itself with an OK or Cancel DialogResult rather than closing. Spell-check dictionaries are
' attached on Load, so checking the body works only after the form has loaded.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpellChecker

Public Class frmMailWriter

    ''' <summary>
    ''' Copies the current To and CC text into the recipients dialog and writes both back only when
    ''' it returns OK, so Cancel leaves them unchanged. With On Error Resume Next, a failing step is
    ''' skipped and Dispose still runs.
    ''' </summary>
    Private Sub AddRecipients()

        On Error Resume Next

        Dim frm As New frmMailRecipients
        frm.txtMailTo.Text = txtMailTo.Text
        frm.txtCC.Text = txtCC.Text
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtMailTo.Text = frm.txtMailTo.Text
            txtCC.Text = frm.txtCC.Text
        End If
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Adds one file per pick; the list does not check for duplicates, so the same path can appear
    ''' twice.
    ''' </summary>
    Private Sub AddAttachment()

        With OpenDialog
            .CheckFileExists = True
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "All Files|*.*"
            .FilterIndex = 1
        End With

        If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cboAttachments.Properties.Items.Add(OpenDialog.FileName)
            ' Selects the new entry so that ViewAttachment acts on the file just added.
            cboAttachments.SelectedIndex = cboAttachments.Properties.Items.Count - 1
        End If

    End Sub

    ''' <summary>
    ''' Starts the selected attachment path as a process. With an empty list nothing happens, and a
    ''' failure to start is reported in a message box instead of being raised.
    ''' </summary>
    Private Sub ViewAttachment()

        If cboAttachments.Properties.Items.Count > 0 Then
            Dim strFilePath As String
            Dim process As System.Diagnostics.Process

            strFilePath = cboAttachments.SelectedItem

            Try
                process = New System.Diagnostics.Process
                process.StartInfo.FileName = strFilePath
                process.Start()
            Catch ex As System.Exception
                MessageBox.Show(ex.Message, "Export File", _
                   MessageBoxButtons.OK, _
                   MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Joins every attachment path with ";", e.g. items "a.txt" and "b.pdf" give "a.txt;b.pdf", and
    ''' an empty list gives "".
    ''' </summary>
    Private Function strAttachments() As String

        Dim strResult As String = ""
        Dim strTemp As String = ""
        Dim i As Int16

        i = cboAttachments.Properties.Items.Count
        If i > 0 Then
            For x = 0 To i - 1
                ' Each item is read by selecting it in turn, so the last attachment is left
                ' selected afterward.
                cboAttachments.SelectedIndex = x
                ' While the joined string is still blank, the item starts it; later items are
                ' appended after a separator.
                If Trim(strTemp) = "" Then
                    strTemp = cboAttachments.SelectedItem
                Else
                    strTemp = strTemp + (";" + cboAttachments.SelectedItem)
                End If
            Next
        End If

        strResult = Trim(strTemp)

        Return strResult

    End Function

    Private Sub rbAttachments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAttachments.ItemClick
        Call AddAttachment()
    End Sub

    Private Sub btnAttachment_Click(sender As Object, e As EventArgs) Handles btnAttachment.Click
        Call AddAttachment()
    End Sub

    Private Sub btnClearAttachment_Click(sender As Object, e As EventArgs) Handles btnClearAttachment.Click
        ' The text is cleared too, since it can still show the last selected path after the items
        ' are gone.
        cboAttachments.Properties.Items.Clear()
        cboAttachments.Text = ""
    End Sub

    Private Sub btnSubject_Click(sender As Object, e As EventArgs) Handles btnSubject.Click
        txtSubject.Focus()
    End Sub

    ''' <summary>
    ''' The To and CC buttons open the same dialog, which edits both lists together.
    ''' </summary>
    Private Sub btnMailTo_Click(sender As Object, e As EventArgs) Handles btnMailTo.Click
        Call AddRecipients()
    End Sub

    Private Sub btnCC_Click(sender As Object, e As EventArgs) Handles btnCC.Click
        Call AddRecipients()
    End Sub

    Private Sub rbMailTo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMailTo.ItemClick
        Call AddRecipients()
    End Sub

    Private Sub rbViewAttachment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbViewAttachment.ItemClick
        Call ViewAttachment()
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        Me.Cursor = Cursors.WaitCursor
        btnSend.Enabled = False
        ' The account file is opened on every click, before SendRelayMessage runs. Send stays disabled
        ' until the result box is dismissed, so a second click can't start another send.
        OpenMailAcctFile("Open")

        ' The body is sent as HTML taken from the rich editor. The CC text is trimmed, but the To
        ' text is passed as typed.
        If SendRelayMessage(txtMailTo.Text, txtSubject.Text, rtfBody.HtmlText, strAttachments(), Trim(txtCC.Text)) = True Then
            MessageBox.Show("Your message was sent successfully.", "Send Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The composer closes once its message is sent, and ShowComposer returns 1.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        Else
            MessageBox.Show("There was an problem sending the message.", "Send Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        btnSend.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Cancel is the counterpart to the OK result set after a successful send; the form is
        ' hidden rather than closed.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub rbEmailSettings_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEmailSettings.ItemClick
        Dim StartingForm As New frmMailAccount
        StartingForm.ShowDialog()
        StartingForm.Dispose()
    End Sub

    ''' <summary>
    ''' DicPath is joined to file names with no separator, so it must end in one, e.g. "C:\Dic\"
    ''' gives "C:\Dic\american.xlg".
    ''' </summary>
    Private Sub frmMailWriter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DictionaryPath As String = DicPath
        Dim UserDic As New SpellCheckerCustomDictionary()
        UserDic.Culture = New System.Globalization.CultureInfo("en-US")
        UserDic.AlphabetPath = DictionaryPath & "EnglishAlphabet.txt"
        UserDic.DictionaryPath = DictionaryPath & "CustomEnglish.dic"
        Me.SpellChecker1.Dictionaries.Add(UserDic)

        ' The second dictionary is an ISpell word list paired with the affix file given as
        ' GrammarPath. It shares the alphabet file and en-US culture with the custom one.
        Dim agDic As SpellCheckerISpellDictionary = New SpellCheckerISpellDictionary()
        agDic.AlphabetPath = DictionaryPath & "EnglishAlphabet.txt"
        agDic.Culture = New System.Globalization.CultureInfo("en-US")
        agDic.DictionaryPath = DictionaryPath & "american.xlg"
        agDic.GrammarPath = DictionaryPath & "english.aff"
        Me.SpellChecker1.Dictionaries.Add(agDic)

        Me.Focus()
    End Sub

    Private Sub rbSpellCheck_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpellCheck.ItemClick
        ' Only the message body is checked; the subject and address fields are not.
        SpellChecker1.Check(rtfBody)
    End Sub

    Private Sub ShowAbout()

        Dim VersionNumber As String = "fenraLio.dll Version 2.0"
        Dim BuildDate As DateTime
        ' AppPath returns the folder without a trailing backslash, so one is added before the file
        ' name.
        Dim AppPath As String = Me.AppPath & "\fenraLio.dll"

        ' The build date shown is the file's last write time on disk.
        BuildDate = System.IO.File.GetLastWriteTime(AppPath)
        Dim strMsg As String = "About Maintenance Coordinator Mail Support Library " + vbCrLf + vbCrLf + "Current Module: " + VersionNumber + vbCrLf + vbCrLf
        strMsg = strMsg + "Executable path: " + AppPath + vbCrLf + vbCrLf
        strMsg = strMsg + "Last Build: " + FormatDateTime(BuildDate, DateFormat.GeneralDate)
        MessageBox.Show(strMsg, VersionNumber, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Function AppPath() As String

        Dim intPos As Integer
        Dim strPath As String

        strPath = System.Reflection.Assembly.GetExecutingAssembly().Location

        ' The path is scanned backward to the last backslash. "C:\App\fenraLio.dll" gives "C:\App",
        ' with no trailing separator. A path without a backslash is returned unchanged.
        intPos = Len(strPath)
        Do While intPos >= 1
            If (Mid(strPath, intPos, 1) = "\") Then
                strPath = Mid(strPath, 1, intPos - 1)
                Exit Do
            End If
            intPos = intPos - 1
        Loop

        Return strPath

    End Function

    Private Sub rbMailAbout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMailAbout.ItemClick
        ShowAbout()
    End Sub

End Class
