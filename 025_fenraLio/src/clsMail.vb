''' <summary>
''' Gives callers mail actions: a message composer, an account settings dialog, a direct send, and a
''' recipient picker. Each public method first saves the given connection string as a temporary
''' "MC/Temp/Connect" setting, then calls GetMCSet, does its work, and deletes the setting. Results
''' are returned as Short codes: 1 for success or OK, 2 for a cancelled dialog, and 7 when sendMail
''' fails. ShowRecipients also leaves the chosen addresses in MailTo and MailCC for the caller to
''' read afterwards.
''' </summary>
Public Class clsMail
    ''' <summary>
    ''' MailTo and MailCC change only when the ShowRecipients dialog returns OK; otherwise they keep
    ''' their earlier values.
    ''' </summary>
    Public MailTo As String = ""
    Public MailCC As String = ""
	Public Function ShowComposer(ByVal strConnect As String, Optional ByVal strTo As String = "", Optional ByVal strSubject As String = "", Optional ByVal strBody As String = "", Optional ByVal strAttach As String = "") As Short
		Dim frmReturn As Short = 2
		
		' The connection string is not passed to the form; it travels through this setting, which
		' exists only while the dialog is open.
		SaveSetting("MC", "Temp", "Connect", strConnect)
		
		Call GetMCSet()
		Call OpenMailAcctFile("Open")
		
		Dim frmEmail As New frmMailWriter
		With frmEmail
			.txtMailTo.Text = strTo
			.txtSubject.Text = strSubject
			.rtfBody.HtmlText = strBody
			' A non-blank attachment path becomes the only list item and is preselected.
			If Trim(strAttach) <> "" Then
                .cboAttachments.Properties.Items.Add(strAttach)
				.cboAttachments.SelectedIndex = 0
			End If
		End With
		' Any result other than OK leaves the return code at 2.
		If frmEmail.ShowDialog() = Windows.Forms.DialogResult.OK Then frmReturn = 1
		frmEmail.Dispose()
		
		DeleteSetting("MC", "Temp", "Connect")
		
		ShowComposer = frmReturn
	End Function
	
	Public Function ShowMailSettings(ByVal strConnect As String, Optional ByVal RecUid As String = "") As Short
        Dim frmReturn As Short = 2
		
		SaveSetting("MC", "Temp", "Connect", strConnect)
		
		Call GetMCSet()
		
		Dim frmSend As New frmMailAccount
		If frmSend.ShowDialog() = Windows.Forms.DialogResult.OK Then frmReturn = 1
		frmSend.Dispose()
		
		DeleteSetting("MC", "Temp", "Connect")
		
		ShowMailSettings = frmReturn
	End Function
	
	Public Function sendMail(ByVal strConnect As String, ByVal strTo As String, ByVal strSubject As String, ByVal strBody As String, Optional ByVal strAttachments As String = "", Optional ByVal strCC As String = "") As Short
		sendMail = 2
		
		SaveSetting("MC", "Temp", "Connect", strConnect)
		
		Call GetMCSet()
		
		Dim isValid As Boolean
		' When UseOutlook is False the relay path sends the mail, otherwise outEmailSend does; a
		' False result from either gives 7.
		If sMail.UseOutlook = False Then
			isValid = SendRelayMessage(strTo, strSubject, strBody, strAttachments, strCC)
			If isValid = True Then
				sendMail = 1
			Else
                sendMail = 7
			End If
		Else
			isValid = outEmailSend(strTo, strSubject, strBody, strAttachments, strCC)
			If isValid = True Then
				sendMail = 1
			Else
                sendMail = 7
			End If
		End If
		
		DeleteSetting("MC", "Temp", "Connect")
	End Function
	
	Public Function ShowRecipients(ByVal strConnect As String, Optional ByVal strMailTo As String = "", Optional ByVal strMailCC As String = "", Optional ByVal HideCC As Boolean = False) As Short
		Dim frmReturn As Short = 2
		
		SaveSetting("MC", "Temp", "Connect", strConnect)
		
		Call GetMCSet()
		
		Dim frmRec As New frmMailRecipients
        frmRec.txtMailTo.Text = strMailTo
        frmRec.txtCC.Text = strMailCC
		' When CC is hidden, the To box is set to height 40 and gets a vertical scroll bar.
		If HideCC = True Then
			frmRec.btnCC.Visible = False
			frmRec.txtCC.Visible = False
			frmRec.txtMailTo.Height = 40
			frmRec.txtMailTo.Properties.ScrollBars = ScrollBars.Vertical
		End If
		If frmRec.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The addresses are trimmed before they are stored.
            MailTo = Trim(frmRec.txtMailTo.Text)
            MailCC = Trim(frmRec.txtCC.Text)
            frmReturn = 1
        End If
		frmRec.Dispose()

		DeleteSetting("MC", "Temp", "Connect")
		
		ShowRecipients = frmReturn
	End Function
End Class
