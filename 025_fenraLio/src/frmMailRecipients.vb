''' <summary>
''' A dialog for building To and CC address lists by picking people from an employee grid or a
''' vendor grid. Load fills the shared data set's Contacts and Employees tables and hides inactive
''' employees. Each add button appends the current row's address from the visible tab to its own
''' text box. Accept and Cancel set the dialog result and only hide the form, so txtMailTo and txtCC
''' keep their text after the dialog closes.
''' </summary>
Public Class frmMailRecipients
    Private Sub frmMailRecipients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If a Fill fails the user is told and may retry; on cancel the form still opens.
        Dim bRetry As Boolean
        Do
            bRetry = False
            Try
                Me.taContacts.Fill(Me.MCMainDataSet.Contacts)
                Me.taEmployees.Fill(Me.MCMainDataSet.Employees)
            Catch ex As Exception
                bRetry = (System.Windows.Forms.MessageBox.Show("The recipient lists could not be loaded:" & vbCrLf & ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Retry)
            End Try
        Loop While bRetry

        ' At load only employees are filtered; the vendor list shows every row until ckVendors is
        ' toggled.
        Me.bsEmployees.Filter = "Inactive <> True"

    End Sub

    Private Sub AddAddress(ByVal Cntl As DevExpress.XtraEditors.TextEdit)
        Dim sEmail As String = ""

        ' The tab index picks the source: tab 0 reads Email from the current employee and tab 1
        ' reads ContactEmail from the current vendor. Any other tab leaves sEmail empty, so
        ' nothing is added.
        Select Case Me.TabControl1.SelectedTabPageIndex
            Case 0  'Employees
                ' The Count check guards Current, which has no row when the list is empty or
                ' filtered to nothing. A DBNull address is skipped as well.
                If Me.bsEmployees.Count > 0 Then
                    Dim drv As DataRowView = Me.bsEmployees.Current
                    If Not IsDBNull(drv.Item("Email")) Then
                        sEmail = drv.Item("Email")
                    End If
                End If
            Case 1  'Vendors
                If Me.bsVendors.Count > 0 Then
                    Dim drv As DataRowView = Me.bsVendors.Current
                    If Not IsDBNull(drv.Item("ContactEmail")) Then
                        sEmail = drv.Item("ContactEmail")
                    End If
                End If
        End Select

        If Trim(sEmail) <> "" Then
            If Trim(Cntl.Text) = "" Then
                Cntl.Text = sEmail
            Else
                Cntl.Text = Cntl.Text & ";" & sEmail
            End If
        End If

    End Sub

    Private Sub btnMailTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMailTo.Click
        AddAddress((Me.txtMailTo))
    End Sub

    Private Sub btnCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCC.Click
        AddAddress((Me.txtCC))
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub ckEmployees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckEmployees.CheckedChanged
        ' When checked, inactive rows are hidden; when unchecked, the filter is removed and every
        ' row shows.
        If Me.ckEmployees.Checked Then
            Me.bsEmployees.Filter = "Inactive <> True"
        Else
            Me.bsEmployees.RemoveFilter()
        End If
    End Sub

    Private Sub ckVendors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckVendors.CheckedChanged
        If Me.ckVendors.Checked Then
            Me.bsVendors.Filter = "Inactive <> 'True'"
        Else
            Me.bsVendors.RemoveFilter()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRowEmployees.CheckedChanged
        ' This shows or hides the employee grid's built-in auto-filter row, separately from the
        ' Inactive filter.
        Me.GridView1.OptionsView.ShowAutoFilterRow = Me.ckFilterRowEmployees.Checked
    End Sub

    Private Sub ckFilterRowVendors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRowVendors.CheckedChanged
        Me.GridView2.OptionsView.ShowAutoFilterRow = Me.ckFilterRowVendors.Checked
    End Sub

End Class
