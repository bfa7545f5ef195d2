''' <summary>
''' Runs a tabbed wizard for recording one new incident row through the bsIncidents binding source,
''' filled by taIncidents into the dataset on load. Load fills the two safety combos and adds a
''' blank row; the lookup and editor buttons then write into the bound controls. Accept assigns a
''' reference from modSafety, saves through the adapter and hides the form with the new ID in Me.Tag
''' and the reference in btnAccept.Tag, for the caller to read. Previous and Next move through the
''' tab pages and keep both buttons enabled only where a move is possible.
''' </summary>
Public Class frmIncidentWiz
    Const Acc_Injuries As Short = 1502
    Const Acc_Root As Short = 1504
    Const Acc_Damages As Short = 1506
    Const Acc_Jobs As Short = 1508
    ''' <summary>
    ''' Holds the new incident's ID: -1 while the row is unsaved, then the value read back from the
    ''' saved row.
    ''' </summary>
    Dim IncGuid As Int32 = -1

    Private Sub btnPrevious_Click_1(sender As Object, e As EventArgs) Handles btnPrevious.Click
        ' With four pages, pressing on page 1 moves to 0, which disables Previous; Next is enabled
        ' because 0 is below 3.
        If TabControl.SelectedTabPageIndex > 0 Then TabControl.SelectedTabPageIndex -= 1
        If TabControl.SelectedTabPageIndex < 1 Then btnPrevious.Enabled = False
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then btnNext.Enabled = True
    End Sub

    Private Sub btnNext_Click_1(sender As Object, e As EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then TabControl.SelectedTabPageIndex += 1
        If TabControl.SelectedTabPageIndex > 0 Then btnPrevious.Enabled = True
        If TabControl.SelectedTabPageIndex >= TabControl.TabPages.Count - 1 Then btnNext.Enabled = False
    End Sub

    ''' <summary>
    ''' Recomputes both buttons from the page index, so tab-header clicks leave them in the same
    ''' state as the Previous and Next buttons do.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged1(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        If TabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        Else
            btnPrevious.Enabled = False
        End If
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub frmIncidentWiz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The table is filled before NewIncident adds a row, so the blank row joins the loaded
        ' records rather than an empty table.
        taIncidents.Fill(ObmeRelDataSet.Incidents)
        modSafety.FillSafeCombo(cboRootCause, Acc_Root, False, "")
        modSafety.FillSafeCombo(cboBodyParts, Acc_Injuries, False, "")
        NewIncident()
    End Sub

    Private Sub NewIncident()
        Try
            IncGuid = -1
            ' AddNew returns the new item, and IndexOf turns it into a position, so every bound
            ' control shows the blank row.
            bsIncidents.Position = bsIncidents.IndexOf(bsIncidents.AddNew())
            Dim rowView As DataRowView = CType(bsIncidents.Current(), DataRowView)
            ' -1 marks the row as not yet saved. btnAccept_Click reads the ID back from the row
            ' after Update rather than reusing this value.
            rowView.Item("IncidentID") = IncGuid
            rowView.Item("IncDate") = Now
            ' These numeric columns start at 0 in each new row, so they have a value even if the
            ' user never sets them.
            rowView.Item("IncType") = 0
            rowView.Item("TreatmentType") = 0
            rowView.Item("WorkStatus") = 0
            rowView.Item("JobProcedures") = 0
            rowView.Item("Serverity") = 0
            rowView.Item("Probability") = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' Runs outside the Try, so its errors skip the message box below. It also runs again on
        ' every Accept click, including a retry after a failed save.
        Dim IncName As String = modSafety.NewIncidentID(False, False)
        Try
            Dim rowView As DataRowView = CType(bsIncidents.Current(), DataRowView)
            rowView.Item("Reference") = IncName
            ' EndEdit commits pending control edits to the row before Update writes the table.
            bsIncidents.EndEdit()
            taIncidents.Update(ObmeRelDataSet.Incidents)
            IncGuid = CInt(rowView.Item("IncidentID"))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Leaves the form open with DialogResult unset, so the user can correct the row and
            ' press Accept again.
            Exit Sub
        End Try
        Me.Tag = IncGuid
        btnAccept.Tag = IncName
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Hides rather than closes, so the caller can still read Me.Tag and btnAccept.Tag after
        ' ShowDialog returns.
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub btnSelectEmployee_Click(sender As Object, e As EventArgs) Handles btnSelectEmployee.Click
        ' Lookups run only when a current row exists to receive the values. All four text boxes
        ' are set from the one chosen record.
        If bsIncidents.Count > 0 Then
            Dim mListforms As New zalsaRex.clsLookups
            If mListforms.ShowEmployees(SafeData.MainConnect(), True, False, "") = 1 Then
                txtEmployeeName.Text = mListforms.recName
                txtEmployeeReference.Text = mListforms.recRef
                txtShift.Text = mListforms.recCrew
                txtJobTitle.Text = mListforms.recTitle
            End If
            mListforms = Nothing
        End If
    End Sub

    Private Sub btnBodyParts_Click(sender As Object, e As EventArgs) Handles btnBodyParts.Click
        If bsIncidents.Count > 0 Then
            ' Uses the default form instance. Dispose afterwards means each press gets a fresh
            ' instance, loaded for the injuries list by LoadandConnect.
            frmIssueAssign.LoadandConnect(Acc_Injuries, False, "NONE")
            If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cboBodyParts.Text = CType(frmIssueAssign.Tag, String)
                ' Refills the combo after taking the chosen text from frmIssueAssign.Tag, so
                ' entries assigned in the dialog appear in the list.
                modSafety.FillSafeCombo(cboBodyParts, Acc_Injuries, False, "")
            End If
            frmIssueAssign.Dispose()
        End If
    End Sub

    Private Sub btnSelectAsset_Click(sender As Object, e As EventArgs) Handles btnSelectAsset.Click
        If bsIncidents.Count > 0 Then
            Dim mListforms As New zalsaRex.clsLookups
            If mListforms.ShowAssets(SafeData.MainConnect(), True, False, "") = 1 Then
                txtAsset.Tag = mListforms.recUID
                ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
                txtAsset.DataBindings("Tag").WriteValue()
                txtAsset.Text = mListforms.recDescription
            End If
            mListforms = Nothing
        End If
    End Sub

    Private Sub btnEditDescription_Click(sender As Object, e As EventArgs) Handles btnEditDescription.Click
        Dim mfrmDocs As New drabeRex.clsDocs
        ' The current text is passed in, so the editor starts from it; the box changes only when
        ' the editor returns 1.
        If mfrmDocs.ShowTextEditor(txtDescription.Text, "Describe clearly how the incident occurred that resulted in injury or property damage", "") = 1 Then
            txtDescription.Text = mfrmDocs.PlainText
        End If
        mfrmDocs = Nothing
    End Sub

    Private Sub btbEditTreatment_Click(sender As Object, e As EventArgs) Handles btbEditTreatment.Click
        Dim mfrmDocs As New drabeRex.clsDocs
        If mfrmDocs.ShowTextEditor(txtTreatment.Text, "Medical Treatment Provided", "") = 1 Then
            txtTreatment.Text = mfrmDocs.PlainText
        End If
        mfrmDocs = Nothing
    End Sub

    Private Sub txtSelectManager_Click(sender As Object, e As EventArgs) Handles txtSelectManager.Click
        If bsIncidents.Count > 0 Then
            Dim mListforms As New zalsaRex.clsLookups
            If mListforms.ShowEmployees(SafeData.MainConnect(), True, False, "") = 1 Then
                ' Only the name is copied here, unlike the employee button, which also fills
                ' reference, shift and job title.
                txtManager.Text = mListforms.recName
            End If
            mListforms = Nothing
        End If
    End Sub

    Private Sub btnEditImmediate_Click(sender As Object, e As EventArgs) Handles btnEditImmediate.Click
        Dim mfrmDocs As New drabeRex.clsDocs
        If mfrmDocs.ShowTextEditor(txtImmediateCause.Text, "What substandard acts or conditions caused the incident", "") = 1 Then
            txtImmediateCause.Text = mfrmDocs.PlainText
        End If
        mfrmDocs = Nothing
    End Sub

    Private Sub btnEditBasicCause_Click(sender As Object, e As EventArgs) Handles btnEditBasicCause.Click
        Dim mfrmDocs As New drabeRex.clsDocs
        If mfrmDocs.ShowTextEditor(txtBasicCause.Text, "What was the underlying cause? (Personal factors, job factors, etc.)", "") = 1 Then
            txtBasicCause.Text = mfrmDocs.PlainText
        End If
        mfrmDocs = Nothing
    End Sub

    Private Sub btnRootCause_Click(sender As Object, e As EventArgs) Handles btnRootCause.Click
        If bsIncidents.Count > 0 Then
            ' Same flow as the body-parts button, but with the root-cause list constant and
            ' cboRootCause.
            frmIssueAssign.LoadandConnect(Acc_Root, False, "NONE")
            If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cboRootCause.Text = CType(frmIssueAssign.Tag, String)
                modSafety.FillSafeCombo(cboRootCause, Acc_Root, False, "")
            End If
            frmIssueAssign.Dispose()
        End If
    End Sub

    Private Sub btnWitness_Click(sender As Object, e As EventArgs) Handles btnWitness.Click
        If bsIncidents.Count > 0 Then
            Dim mListforms As New zalsaRex.clsLookups
            If mListforms.ShowEmployees(SafeData.MainConnect(), True, False, "") = 1 Then
                ' Only the chosen employee's name is kept as the witness.
                txtWitness.Text = mListforms.recName
            End If
            mListforms = Nothing
        End If
    End Sub
End Class
