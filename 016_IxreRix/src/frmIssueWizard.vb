' A multi-page wizard for entering one new issue into the bound Issues table. On load it fills the
' table and the crew combo, then adds a row with default values and saves it straight away. It
' then finds that row again by its Reference number and keeps its IssueID in IssueUid. The
' Previous and Next buttons and the page-changed handler keep each button enabled only where a
' move in its direction is possible. Lookup buttons open frmIssueAssign or clsLookups pickers and
' copy the chosen values into the form's boxes. Accept saves the edits and returns the IssueID in
' Tag with OK, while Cancel deletes the current row and returns Cancel.
Imports System.Data.SqlClient
Imports zalsaRex.modGeneralFunctions
Public Class frmIssueWizard
    ''' <summary>
    ''' Category codes passed to frmIssueAssign.LoadandConnect and FillIssuesCombo to choose which
    ''' list they show; each picker uses its own code.
    ''' </summary>
    Private Const Issue_Crew As Short = 1402
    Private Const Issue_Line As Short = 1404
    Private Const Issue_Class As Short = 1406
    Private Const Issue_Problem As Short = 1408
    ''' <summary>
    ''' Set to -1 once AddNew succeeds and replaced by the saved row's IssueID at the end of
    ''' AddNewRecord; if the add fails partway it keeps -1 (or 0 if AddNew itself failed), and
    ''' Accept returns whatever it holds.
    ''' </summary>
    Private IssueUid As Integer
    ''' <summary>
    ''' Set True by the AddingNew handler while AddNewRecord runs; AddNewRecord clears it on every
    ''' path, including the error path.
    ''' </summary>
    Dim AddingRecord As Boolean = False

    ''' <summary>
    ''' Example: with 4 pages at index 1, the page goes to 0, so Previous is disabled and Next is
    ''' enabled because 0 &lt; 3.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If tabControl.SelectedTabPageIndex > 0 Then
            tabControl.SelectedTabPageIndex -= 1
        End If
        ' execute next and previous code
        If tabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        End If
        If tabControl.SelectedTabPageIndex < tabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Example: with 4 pages at index 2, the page goes to 3, which is &gt;= 3, so Next is disabled
    ''' and Previous stays enabled.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If tabControl.SelectedTabPageIndex < tabControl.TabPages.Count - 1 Then
            tabControl.SelectedTabPageIndex += 1
        End If
        ' Check pages.

        If tabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        End If

        If tabControl.SelectedTabPageIndex >= tabControl.TabPages.Count - 1 Then
            btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on every page change, including clicks on the tabs themselves, so the buttons follow
    ''' the page however it was reached.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabControl.SelectedPageChanged
        If tabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        Else
            btnPrevious.Enabled = False
        End If
        If tabControl.SelectedTabPageIndex < tabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: the table must be filled and the time list built before AddNewRecord
    ''' adds to bsIssues and reads timeIssue.Text.
    ''' </summary>
    Private Sub frmIssueWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IssuesData.AutoNoReset(connIssues, "Issues", "IssueID")
        taIssues.Fill(Me.ObmeRelDataSet.Issues)

        FillIssuesCombo(cboCrew, Issue_Crew, False, "")
        BellaVel.modGeneralFunctions.FillComboTimes(timeIssue, 15)
        AddNewRecord()
    End Sub
    ''' <summary>
    ''' Inserts and saves a new issue at once, so it has an IssueID before the user fills the pages.
    ''' Refilling the table resets the list position, so the new row is found again by its Reference
    ''' (sNewNumber). Any failure shows a message and leaves IssueUid as it stood.
    ''' </summary>
    Private Sub AddNewRecord()
        IssuesData.AutoNoReset(connIssues, "Issues", "IssueID")
        Dim sNewNumber As String = NewIssueID(False)
        Dim iPos As Integer

        Try
            ' Mono does not move the position to the row AddNew makes.
            bsIssues.Position = bsIssues.IndexOf(bsIssues.AddNew())
            ' Marks that no saved ID is known yet.
            IssueUid = -1

            Dim I As Integer = IssueUid
            Dim rs As DataRowView = CType(bsIssues.Current, DataRowView)
            rs("IssueType") = IssuesType
            rs("Reference") = sNewNumber
            ' IssueDate receives Now as a long-time string, while the dateIssue box below shows
            ' the short date.
            rs("IssueDate") = FormatDateTime(Now, DateFormat.LongTime)
            ' A blank time box falls back to the current time via timeFormat.
            If Trim(timeIssue.Text) = "" Then
                rs("TxTime") = timeFormat(Now)
            Else
                rs("TxTime") = timeIssue.Text
            End If

            rs("Status") = "Needs Attention"
            rs("IsCompleted") = False
            rs("EMailed") = False
            rs("HasWO") = False
            rs("SavedHistory") = False
            rs("DownTime") = 0

            dateIssue.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
            timeIssue.EditValue = FormatDateTime(Now, DateFormat.ShortTime)

            iPos = bsIssues.Position

            ' EndEdit commits the pending AddNew row into the table; without it, Update would have
            ' no new row to insert.
            bsIssues.EndEdit()
            taIssues.Update(ObmeRelDataSet.Issues)

            ' After the refill, Current may be any row, so its Reference is checked against the
            ' number this call generated.
            taIssues.Fill(ObmeRelDataSet.Issues)
            rs = CType(bsIssues.Current, DataRowView)

            If Not IsDBNull(rs("Reference")) Then
                ' Example: if position 0 now holds an older issue whose Reference differs from
                ' sNewNumber, Find moves the position to the new row.
                If rs("Reference") <> sNewNumber Then bsIssues.Position = bsIssues.Find("Reference", sNewNumber)
            Else
                bsIssues.Position = bsIssues.Find("Reference", sNewNumber)
            End If
            ' A null or missing IssueID makes CInt throw, which lands in the error handler.
            IssueUid = CInt(CType(bsIssues.Current, DataRowView)("IssueID"))
            AddingRecord = False
        Catch ex As Exception
            AddingRecord = False
            Dim sMsg As String                          ' Holds the error message.
            sMsg = "Add New Record Error" & vbCrLf & vbCrLf & ex.Message
            sMsg = "Adding New Item Error:" & vbCrLf
            sMsg = sMsg & ex.Message & vbCrLf & vbCrLf
            sMsg = sMsg & "frmIssueWizard: AddNewRecord" & vbCrLf
            sMsg = sMsg & "Routine: AddNewRecord"
            MessageBox.Show(sMsg, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Runs whether or not the add succeeded.
        Cursor = Cursors.Default
        AddingRecord = False
    End Sub
    ''' <summary>
    ''' Raised by the bsIssues.AddNew call in AddNewRecord.
    ''' </summary>
    Private Sub bsIssues_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsIssues.AddingNew
        AddingRecord = True
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This is the counterpart of the NewIssueID(False) call in AddNewRecord, made with True
        ' when the wizard is abandoned; the issue row written when the wizard opened goes too.
        bsIssues.RemoveCurrent()
        taIssues.Update(ObmeRelDataSet.Issues)
        NewIssueID(True)
        ' Hide rather than Close keeps the instance alive, so the caller can read DialogResult.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Try

            ' Commits edits from the bound controls before saving; if the save throws, the message
            ' is shown and the wizard stays open for another try or Cancel.
            bsIssues.EndEdit()
            taIssues.Update(ObmeRelDataSet.Issues)

            ' The caller reads the new issue's ID from Tag after OK.
            Me.Tag = CInt(IssueUid)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "New Issue", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub spinHours_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spinHours.EditValueChanged
        ' Hours and minutes are combined by TimeToInteger into one value held in the Tag, which is
        ' bound to the row.
        spinMinutes.Tag = BellaVel.modGeneralFunctions.TimeToInteger(CInt(spinHours.EditValue), CInt(spinMinutes.EditValue))
        ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
        spinMinutes.DataBindings("Tag").WriteValue()
    End Sub

    Private Sub spinMinutes_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spinMinutes.EditValueChanged
        ' Recomputes the same combined value when only the minutes change.
        spinMinutes.Tag = BellaVel.modGeneralFunctions.TimeToInteger(CInt(spinHours.EditValue), CInt(spinMinutes.EditValue))
    End Sub
    Private Sub btnReportedBy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportedBy.Click
        ' Skipped with no current row, since the contact copy below writes into bsIssues.Current.
        If bsIssues.Count > 0 Then
            Dim MyLook As New zalsaRex.clsLookups
            ' Only a return of 1 from the picker copies anything.
            If MyLook.ShowEmployees(IssuesData.MainConnect(), True, True, "") = 1 Then
                txtReportedBy.Text = MyLook.recName
                ' The offer is made only when no contact name exists yet, so an entered contact is
                ' never replaced.
                If Trim(txtContactName.Text) = "" Then
                    If MessageBox.Show("Would you like to add the 'Reported By' information for the use with the 'Contact Information' section too?", "Reported By", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Into the row: the contact boxes stand on a page not shown yet, whose bindings would overwrite them.
                        CType(bsIssues.Current, DataRowView)("ContactName") = MyLook.recName
                        CType(bsIssues.Current, DataRowView)("ContactEMail") = MyLook.recEmail
                    End If
                End If
            End If
            MyLook = Nothing
        End If
    End Sub
    Private Sub btnCrew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrew.Click
        ' Picker pattern: load the category, show the dialog, and on OK take the chosen text from
        ' Tag. The crew combo is refilled afterwards so entries added in the picker appear, and
        ' the form is disposed after each use.
        frmIssueAssign.LoadandConnect(Issue_Crew, False, "NONE")
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then cboCrew.Text = CStr(frmIssueAssign.Tag)
        FillIssuesCombo(cboCrew, Issue_Crew, False, "")
        frmIssueAssign.Dispose()
    End Sub
    Private Sub btnLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLine.Click
        frmIssueAssign.LoadandConnect(Issue_Line, False, "NONE")
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then txtLine.Text = CStr(frmIssueAssign.Tag)
        frmIssueAssign.Dispose()
    End Sub
    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        Dim sAssetCharge As String = "NONE"
        ' Place the asset in the search if we can.
        If Trim(txtAsset.Tag.ToString) <> "" Then sAssetCharge = txtAsset.Tag.ToString
        frmIssueAssign.LoadandConnect(Issue_Problem, False, sAssetCharge)
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then txtIssue.Text = CStr(frmIssueAssign.Tag)
        frmIssueAssign.Dispose()
    End Sub
    Private Sub btnAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsset.Click
        Dim MyLook As New zalsaRex.clsLookups
        If MyLook.ShowAssets(IssuesData.MainConnect(), True, True, "") = 1 Then
            txtAsset.Tag = MyLook.recUID
            txtAsset.Text = MyLook.recDescription
            ' Mid keeps at most the first 30 characters, so a 42-character reference is cut to 30.
            txtAssetRef.Text = Mid(MyLook.recRef, 1, 30)
            MyLook = Nothing
        End If
        MyLook = Nothing
    End Sub
    Private Sub btnClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClass.Click
        frmIssueAssign.LoadandConnect(Issue_Class, False, "NONE")
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then txtClassification.Text = CStr(frmIssueAssign.Tag)
        frmIssueAssign.Dispose()
    End Sub

    Private Sub btnSelectContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectContact.Click
        Dim MyLook As New zalsaRex.clsLookups
        ' A pick copies name, e-mail and phone into the contact boxes; any other result leaves
        ' them as they were.
        If MyLook.ShowEmployees(IssuesData.MainConnect(), True, False, "") = 1 Then
            txtContactName.Text = MyLook.recName
            txtEMail.Text = MyLook.recEmail
            txtPhoneNo.Text = MyLook.recPhone
        End If
        MyLook = Nothing
    End Sub

End Class
