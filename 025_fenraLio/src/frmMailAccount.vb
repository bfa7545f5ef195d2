''' <summary>
''' Lets the user view and edit one mail account record held in sMail. On load, ShowMailAccount
''' fills the controls only when OpenMailAcctFile("Open") returns True. Set_sMail copies the
''' controls back into sMail, and SaveSettings stores it with OpenMailAcctFile("Save"), recording
''' the outcome in mbSaved. Accept saves and hides the form with DialogResult OK, or warns and stays
''' open. The two test buttons differ only in subject: each saves, then sends a test message to the
''' entered address through SendRelayMessage.
''' </summary>
Public Class frmMailAccount

    ''' <summary>
    ''' True only after the latest SaveSettings call got True back from the save; btnAccept_Click
    ''' reads it.
    ''' </summary>
    Private mbSaved As Boolean

    Private Sub ckUseOutlook_CheckedChanged(sender As Object, e As EventArgs) Handles ckUseOutlook.CheckedChanged
        ' Outlook mode disables every tab of account fields and shows the Outlook test button.
        tabControl.Enabled = Not ckUseOutlook.Checked
        btnTestMessage2.Visible = ckUseOutlook.Checked
    End Sub

    Private Sub ShowMailAccount()
        If OpenMailAcctFile("Open") = True Then
            With sMail
                txtEmailAddress.Text = Trim$(.MailAddress)
                txtOutgoingServer.Text = Trim$(.SMTPServer)
                txtPassword.Text = Trim$(.SPAPassword)
                txtSMTPPort.Text = Trim$(.SMTPPort)
                txtUserName.Text = Trim$(.SPAUser)
                txtYourName.Text = Trim$(.UserName)
                ckUseOutlook.Checked = .UseOutlook
                Me.ckUseSPA.Checked = .UseSPA
                Me.cboEncryption.Text = Trim$(.SSLType)

            End With
        End If
    End Sub

    Private Sub Set_sMail()
        With sMail
            .MailAddress = Trim$(Me.txtEmailAddress.Text)
            .SMTPServer = Trim$(Me.txtOutgoingServer.Text)
            .SPAPassword = Trim$(Me.txtPassword.Text)
            ' Val reads the leading number, so "587 " gives 587, and blank or non-numeric text
            ' gives 0.
            .SMTPPort = Val(Me.txtSMTPPort.Text)
            .SPAUser = Trim$(Me.txtUserName.Text)
            .UserName = Trim$(Me.txtYourName.Text)
            .UseOutlook = Me.ckUseOutlook.Checked
            .UseSPA = Me.ckUseSPA.Checked
            .SSLType = Trim$(Me.cboEncryption.Text)
        End With
    End Sub
    Private Sub SaveSettings()
        Set_sMail()
        ' Cleared first so that a failed save is never masked by an earlier success.
        mbSaved = False
        If OpenMailAcctFile("Save") = True Then
            mbSaved = True
        End If
    End Sub

    Private Sub frmMailAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ShowMailAccount()
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Me.Cursor = Cursors.WaitCursor
        Call SaveSettings()
        If Not mbSaved Then
            Me.Cursor = Cursors.Default
            MessageBox.Show("The mail account settings could not be saved.", "Mail account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SendTest(Optional eSubject = "Test Email")
        Me.Cursor = Cursors.WaitCursor
        Call SaveSettings()
        ' The test send does not check mbSaved, so it uses the current control values even if
        ' saving failed.
        Call Set_sMail()

        Dim bOk As Boolean

        bOk = SendRelayMessage(Trim$(Me.txtEmailAddress.Text), eSubject, "Maintenance Coordinator test email message v2.", "", "")

        If bOk = True Then
            MessageBox.Show("Test message sent successfully", "Test message", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Test message sent failed!", "Test message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnTestMessage2_Click(sender As Object, e As EventArgs) Handles btnTestMessage2.Click
        Call SaveSettings()
        Call SendTest("Test Email (Outlook)")
    End Sub

    Private Sub btnTestMessage_Click(sender As Object, e As EventArgs) Handles btnTestMessage.Click
        Call SaveSettings()
        Call SendTest("Test Email (SMTP)")
    End Sub
End Class
