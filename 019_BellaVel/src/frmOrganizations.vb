''' <summary>
''' Edits organization records of a single type in a bound list with a detail panel, and can also
''' act as a picker dialog. A caller runs LoadandConnect first, which fills the table, filters the
''' binding source to the requested type and relabels the form. The navigator's buttons then route
''' to AddRecord, DeleteRecord and SaveChanges, each of which pushes changes through the table
''' adapter. Keystrokes in the detail boxes raise HasChanges, which Cancel and OK check so they can
''' offer a save before giving a dialog result.
''' </summary>
Public Class frmOrganizations
    ''' <summary>
    ''' Set by LoadandConnect. 0 selects the insurance carrier layout and any other value the
    ''' physician layout. AddRecord stamps it on every new row.
    ''' </summary>
    Private OType As Int16 = 0
    ''' <summary>
    ''' Set by keystrokes in the detail boxes. A successful save or CancelEdit clears it. AddRecord
    ''' and DeleteRecord leave it unchanged.
    ''' </summary>
    Private HasChanges As Boolean = False
    Private Sub frmOrganizations_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Public Sub LoadandConnect(OrganizationType As Int16, Optional ByVal HideSelect As Boolean = False)
        OType = OrganizationType
        ' Fill loads rows of every type. The filter on the next line narrows the view, for example
        ' OType 1 gives "OrganizationType = '1'".
        taOrganizations.Fill(ObmeRelDataSet.Organizations)
        bsOrganizations.Filter = "OrganizationType = '" + OType.ToString + "'"
        ' Only the non-zero branch hides the policy number controls, and the zero branch never
        ' shows them again.
        If OType = 0 Then
            Me.Text = "Insurance Carriers"
            lblAgentDoctor.Text = "Agent's Name"
            colAgentDoctor.Caption = "Agents"
            lblOrganization.Text = "Company Name"
            colOrganization.Caption = "Company Name"
        Else
            Me.Text = "Physicians"
            lblAgentDoctor.Text = "Physician Name"
            colAgentDoctor.Caption = "Physician Name"
            lblOrganization.Text = "Office Name"
            colOrganization.Caption = "Office Name"
            lblPolicyNo.Visible = False
            txtPolicyNo.Visible = False
        End If
        ' With HideSelect True the form can only edit records, since nothing else raises
        ' btnOK_Click.
        btnOK.Visible = Not HideSelect
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If HasChanges Then
            If MessageBox.Show("Do you want to save your recent changes?", "Accept", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                SaveChanges()
            End If
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    Private Sub dataOrganizations_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataOrganizations.ButtonClick
        ' Remove and Append set Handled so the navigator's own delete and append don't also run.
        ' EndEdit leaves Handled unset, so the default end-edit runs as well.
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteRecord()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            e.Handled = True
            AddRecord()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveChanges()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            HasChanges = False
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub
    Private Sub SaveChanges()
        Try
            ' EndEdit commits the current row's pending edits into the DataTable before Update
            ' sends the added, changed and deleted rows. On failure HasChanges stays True, so a
            ' later close prompts again.
            bsOrganizations.EndEdit()
            taOrganizations.Update(ObmeRelDataSet.Organizations)
            HasChanges = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    Private Sub AddRecord()
        ' Setting Position to the index of the new row makes it Current, which the next line
        ' relies on.
        bsOrganizations.Position = bsOrganizations.IndexOf(bsOrganizations.AddNew())
        Dim cView As DataRowView = bsOrganizations.Current
        cView("UniqueID") = -1
        ' The new row must carry OType, or the type filter would hide it from the list.
        cView("OrganizationType") = OType
        cView("Organization") = "New"
        txtOrganization.Text = "New"
    End Sub
    Private Sub DeleteRecord()
        ' The guard keeps Current from being read on an empty list.
        If bsOrganizations.Count > 0 Then
            Dim bView As DataRowView = bsOrganizations.Current
            Dim sMessage As String = "Are you sure you want to delete the selected record?" + vbCrLf + vbCrLf + bView("Organization")
            ' Only Yes deletes. No and Cancel both leave the record in place.
            If MessageBox.Show(sMessage, "Delete Inspection Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                bsOrganizations.RemoveCurrent()
                bsOrganizations.EndEdit()
                Try
                    taOrganizations.Update(ObmeRelDataSet.Organizations)
                Catch ex As Exception
                    ' A delete the database refuses puts the row back in the list.
                    If bView.Row.RowState = DataRowState.Deleted Then bView.Row.RejectChanges()
                    MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' On an empty list the result is Cancel without Hide. For a form shown modally, setting
        ' DialogResult alone ends the dialog.
        If bsOrganizations.Count > 0 Then
            If HasChanges Then
                If MessageBox.Show("Do you want to save your recent changes?", "Accept", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                    SaveChanges()
                End If
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Hide()
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub txtPolicyNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPolicyNo.KeyPress
        ' KeyPress only fires for character keys, so edits made with Delete or by a mouse paste
        ' don't set the flag.
        HasChanges = True
    End Sub

    Private Sub txtNotes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNotes.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtAddress_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAddress.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtAgentDoctor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAgentDoctor.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtEmail_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtEmail.ButtonClick
        ' A blank or whitespace-only address does nothing.
        If Trim(txtEmail.Text) = "" Then
            Exit Sub
        End If
        Dim URL As String = "MailTo:" & Trim(txtEmail.Text)
        Dim sMailer As New Process()
        sMailer.StartInfo.FileName = URL
        ' With shell execute, a "MailTo:" target such as "MailTo:a@b" opens the default mail
        ' handler. Disposing the Process object afterward leaves the launched program running.
        sMailer.StartInfo.UseShellExecute = True
        sMailer.StartInfo.RedirectStandardOutput = False
        sMailer.Start()
        sMailer.Dispose()
    End Sub

    Private Sub txtEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmail.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtOrganization_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtOrganization.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtPhoneNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        HasChanges = True
    End Sub
End Class
