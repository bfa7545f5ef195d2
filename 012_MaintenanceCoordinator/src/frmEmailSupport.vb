''' <summary>
''' Collects a support request from the user and mails it, with an optional attached file. On load,
''' the form fills txtUserInfo with the product name, the version and a licence line chosen by
''' DemoMode and ActFile.SingleUser. Browse only puts a picked path into txtAttachment, which Send
''' reads later. Send joins the info text and the contact fields into one body and hands it to
''' fenraLio.clsMail. Send and Cancel both set DialogResult before hiding, so a caller showing the
''' form modally gets OK or Cancel back.
''' </summary>
Public Class frmEmailSupport
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub frmEmailSupport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Msg As String
        Dim Msg2 As String
        Dim Title As String

        ' An empty assembly title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            Title = My.Application.Info.Title
        Else
            Title = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' This caption is replaced at the end of the handler, so the form shows "Email Support
        ' Request".
        Me.Text = String.Format("About {0}", Title)
        Msg2 = My.Application.Info.ProductName & " - "
        Msg2 = Msg2 & String.Format("Version {0}", My.Application.Info.Version.ToString)
        Msg2 = Msg2 & vbCrLf

        Msg = "You are running a demostration version of Maintenance Coordinator CMMS." & vbCrLf & vbCrLf
        Msg = Msg & "To purchase Maintenance Coordinator, please contact Northwind Systems Inc at:" & vbCrLf & vbCrLf
        Msg = Msg & "E-Mail: sales@cytebex.com" & vbCrLf
        Msg = Msg & "Or Visit our website: www.cytebex.com"

        ' Outside demo mode, the demo text is replaced outright by a licence line. For example,
        ' Lic1 "A", Lic2 "" and Lic3 "C" give "A, C", because the empty Lic2 is skipped.
        If DemoMode = False Then
            If ActFile.SingleUser = True Then
                Msg = "You are running a 'single user', non-network version of Maintenance Coordinator (accessible from one computer only): " & vbCrLf
            Else
                Msg = "You are running a 'site license', network version of Maintenance Coordinator: " & vbCrLf
            End If
            Msg = Msg & Trim(Lic1) & ", "
            If Trim(Lic2) <> "" Then Msg = Msg & Trim(Lic2) & ", "
            If Trim(Lic3) <> "" Then Msg = Msg & Trim(Lic3)
        End If
        txtUserInfo.Text = Msg2 & Msg

        Me.Text = "Email Support Request"
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        With OpenDialog
            ' Any file type may be chosen, but the path must exist when it is picked.
            .CheckFileExists = True
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "All Files|*.*"
            .FilterIndex = 1
        End With
        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtAttachment.Text = OpenDialog.FileName
        End If
    End Sub

    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        ' The details are checked before the email, so if both are blank only the details error
        ' shows. Contact name and phone may be left empty.
        If Trim(txtProblem.Text) = "" Then
            MessageBox.Show("There were no details about the request provided. Action aborted", "Send", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Trim(txtEmail.Text) = "" Then
            MessageBox.Show("An email address must be provided. Action aborted", "Send", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim Msg As String
        ' Fields are separated with <BR>, while the vbCrLf breaks already inside txtUserInfo are
        ' passed through unchanged.
        Msg = "SOFTWARE PACKAGE:<BR>" & txtUserInfo.Text & "<BR><BR>"
        Msg = Msg & "Email Address: " & Trim(txtEmail.Text) & "<BR>"
        Msg = Msg & "Contact Name: " & Trim(txtContact.Text) & "<BR>"
        Msg = Msg & "Telephone No: " & Trim(txtPhone.Text) & "<BR><BR>"
        Msg = Msg & "REPORTED ISSUE: <BR><BR>" & Trim(txtProblem.Text)

        Me.Cursor = Cursors.WaitCursor

        Dim Mail As New fenraLio.clsMail

        ' Only a return value of exactly 1 counts as sent. With no file picked, the attachment
        ' argument is an empty string.
        If Mail.sendMail(MainConnect(), "support@cytebex.com", "Free Email Support", Msg, Trim(txtAttachment.Text), "") = 1 Then
            MessageBox.Show("Support request was sent to: support@cytebex.com", "Message Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The dialog ends with a result, so its owner takes input again (a plain Hide leaves it disabled under Mono).
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        Else
            ' On failure the form stays open with its inputs kept, so the user can fix the
            ' settings and press Send again.
            MessageBox.Show("Message was not sent. Check your email settings.", "Free Email Support", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Mail = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' Cancel sends nothing.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
