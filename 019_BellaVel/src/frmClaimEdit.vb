' Edits the compensation claim for one incident and that claim's cost entries, with Previous/Next
' buttons stepping through the tab pages. LoadandConnect fills both tables and filters claims to
' the incident, creating a claim from the incident row when none exists. Moving to a claim then
' filters the cost rows by its ClaimID. The shared AddingRecord flag tells each PositionChanged
' handler whether a new row is being added. Claim and cost edits are written through the table
' adapters on btnCancel, on the navigator's EndEdit button and after each new payment.
Imports DevExpress.XtraEditors

Public Class frmClaimEdit
    ''' <summary>
    ''' Set by either binding source's AddingNew event and cleared by AddRecord and AddPayment;
    ''' while True, bsCompensation_PositionChanged does nothing and bsCompCosts_PositionChanged
    ''' starts AddPayment.
    ''' </summary>
    Private AddingRecord As Boolean = False

    ''' <summary>
    ''' Holds -1 until a saved claim becomes current; it supplies ClaimID for new cost rows and the
    ''' claim to print.
    ''' </summary>
    Private ClaimUid As Integer = -1

    ''' <summary>
    ''' Passed as the first argument to frmOrganizations.LoadandConnect by the insurance carrier
    ''' picker, with orgDoctors used by the physician picker.
    ''' </summary>
    Private orgInsurance As Int16 = 0
    Private orgDoctors As Int16 = 1

    ''' <summary>
    ''' Previous is off on page 0, and also on page 1 when the page keyed "0" is hidden, since page
    ''' 1 is then the first visible one. Next is on until the last index, e.g. with 3 pages it turns
    ''' off at index 2.
    ''' </summary>
    Private Sub setNextPreviousStates()
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        ElseIf TabControl.SelectedTabPageIndex < 2 And Not TabControl.TabPages("0").PageVisible Then
            btnPrevious.Enabled = False
        Else
            btnPrevious.Enabled = True
        End If

        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub TabControl_SelectedPageChanged1(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

    Private Sub btnPrevious_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' The guard keeps the index from going below 0. States are refreshed here too, so the
        ' buttons are right even when the index did not change.
        If TabControl.SelectedTabPageIndex > 0 Then TabControl.SelectedTabPageIndex -= 1
        setNextPreviousStates()
    End Sub

    Private Sub btnNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then TabControl.SelectedTabPageIndex += 1
        setNextPreviousStates()
    End Sub

    Private Sub frmClaimEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshData()
    End Sub
    ''' <summary>
    ''' Reloads all cost and claim rows; the filters set on the binding sources decide which rows
    ''' show.
    ''' </summary>
    Private Sub RefreshData()
        taCompCosts.Fill(ObmeRelDataSet.CompCosts)
        taCompensation.Fill(ObmeRelDataSet.Compensation)
    End Sub
    Public Sub LoadandConnect(ByVal IncUid As Integer)
        RefreshData()
        ' IncidentID is compared as quoted text, e.g. IncUid 42 gives "IncidentID = '42'". An
        ' empty result means the incident has no claim yet.
        bsCompensation.Filter = "IncidentID = '" & IncUid.ToString & "'"

        If bsCompensation.Count < 1 Then AddRecord(IncUid)
    End Sub

    Private Sub AddRecord(ByVal IncUid As Integer)
        ' Only the first incident row is read; if there is none, no claim is created.
        Dim SQLStr As String = "SELECT * FROM Incidents WHERE IncidentID = " & IncUid.ToString & " ORDER BY Reference"
        Dim rsIncident As OleDb.OleDbDataReader = SafeData.SafeDataReader(SQLStr)

        If rsIncident.HasRows Then
            Dim Pos As Integer

            rsIncident.Read()

            ' AddNew raises AddingNew first, so AddingRecord is True and the move to the new row
            ' does not read its ClaimID.
            bsCompensation.Position = bsCompensation.IndexOf(bsCompensation.AddNew())
            ClaimUid = -1

            Dim drv As DataRowView = CType(bsCompensation.Current, DataRowView)
            drv("IncidentID") = IncUid
            drv("DateOpen") = Now()
            drv("Completed") = False
            drv("Notes") = " "

            ' Each incident field is copied only when it is not null, so the claim's own defaults
            ' stay otherwise; EmployName goes to Name and Reference to IncReference.
            If Not IsDBNull(rsIncident("IncDate")) Then drv("DateIncident") = rsIncident("IncDate")
            If Not IsDBNull(rsIncident("DateReported")) Then drv("DateReported") = rsIncident("DateReported")

            If Not IsDBNull(rsIncident("EmployName")) Then drv("Name") = rsIncident("EmployName")
            If Not IsDBNull(rsIncident("EmployID")) Then drv("EmployID") = rsIncident("EmployID")

            If Not IsDBNull(rsIncident("Injuries")) Then drv("Injuries") = rsIncident("Injuries")
            If Not IsDBNull(rsIncident("Reference")) Then drv("IncReference") = rsIncident("Reference")

            bsCompensation.EndEdit()
            ' The claim is saved, then the table is refilled to pick up the stored row, with the
            ' position kept across the refill. AddingRecord is still True during the refill, so
            ' its position events are ignored.
            taCompensation.Update(ObmeRelDataSet.Compensation)

            Pos = bsCompensation.Position

            taCompensation.Fill(ObmeRelDataSet.Compensation)

            bsCompensation.Position = Pos

            AddingRecord = False
        End If
        rsIncident.Close()
    End Sub

    Private Sub bsCompensation_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsCompensation.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' Loads ClaimUid from the current claim and shows only that claim's costs.
    ''' </summary>
    Private Sub bsCompensation_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsCompensation.PositionChanged
        If Not AddingRecord Then
            ' Position rather than Count: on Mono a fill raises this event while Position is still -1.
            If bsCompensation.Position >= 0 Then
                Dim drv As DataRowView = CType(bsCompensation.Current, DataRowView)
                ClaimUid = drv("ClaimID")

                bsCompCosts.Filter = "ClaimID = '" & ClaimUid.ToString & "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Close saves pending claim and payment edits before hiding. If the save fails, the error is
    ''' shown and the form still hides.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            bsCompensation.EndEdit()
            taCompensation.Update(ObmeRelDataSet.Compensation)
            bsCompCosts.EndEdit()
            taCompCosts.Update(ObmeRelDataSet.CompCosts)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Me.Hide()
    End Sub
    Private Sub dataClaims_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataClaims.ButtonClick
        ' EndEdit also runs with no payments left, so removing the last one is saved.
        If bsCompCosts.Count > 0 Or e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
                e.Handled = True
                RemovePayment()
            ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
                Try
                    bsCompCosts.EndEdit()
                    taCompCosts.Update(ObmeRelDataSet.CompCosts)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Payment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Private Sub bsCompCosts_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsCompCosts.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsCompCosts_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsCompCosts.PositionChanged
        ' A row added through the navigator sets AddingRecord, and the move to that new row then
        ' runs AddPayment.
        If AddingRecord = True Then AddPayment()
    End Sub

    ''' <summary>
    ''' The flag check makes a second PositionChanged for the same new row do nothing.
    ''' </summary>
    Private Sub AddPayment()
        If AddingRecord = False Then Exit Sub
        ' Cleared before the prompts: on Mono saving the new row raises PositionChanged again.
        AddingRecord = False

        Dim Description As String
        Dim AmountValue As String

        Description = InputBox("Enter the description of the activity in the box provided, and the click OK.", "New Activity", "New")

        ' A blank description, or an InputBox closed with Cancel, discards the new row with
        ' CancelEdit.
        If Trim(Description) = "" Then
            bsCompCosts.CancelEdit()
            Exit Sub
        End If

        AmountValue = InputBox("Enter the amount (if any) associated with this activity, and the click OK.", "Associated Costs", "New")
        Try
            Dim drv As DataRowView = CType(bsCompCosts.Current, DataRowView)
            drv("CostID") = -1
            drv("ClaimID") = ClaimUid
            drv("RecDate") = Now()
            drv("recMemo") = Description
            ' Amount is stored only for numeric text, e.g. "12.50" becomes 12.5. The "New" default
            ' is not numeric, so Amount is then left unset.
            If IsNumeric(AmountValue) Then drv("Amount") = Val(AmountValue)
            bsCompCosts.EndEdit()
            taCompCosts.Update(ObmeRelDataSet.CompCosts)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Payment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The guard checks the claim list; dataClaims_ButtonClick only calls this while there are cost
    ''' rows.
    ''' </summary>
    Private Sub RemovePayment()
        If bsCompensation.Count < 1 Then Exit Sub

        Dim drv As DataRowView = CType(bsCompCosts.Current, DataRowView)
        Dim ClaimID As Integer = drv("ClaimID")
        ' The prompt shows at most the first 100 characters of the memo.
        Dim Memo As String = Mid(drv("recMemo"), 1, 100)
        Dim Msg As String = "Do you really want to delete the selected payment?" & vbCrLf & vbCrLf & Memo

        Try
            ' The row leaves the binding source here and reaches the database on the next cost
            ' save, from the EndEdit button or btnCancel.
            If MessageBox.Show(Msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then bsCompCosts.RemoveCurrent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Payment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnUpdateTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateTotal.Click
        If bsCompCosts.Count > 0 Then
            Dim Total As Double = 0
            Dim Rec As Integer = 0
            Dim drv As DataRowView

            ' Walks every filtered cost row from the first, moving on only while rows remain, so
            ' it stops on the last one. Null amounts are skipped, e.g. 10, null and 2.5 show as
            ' 12.50. With no rows, the text is left unchanged.
            bsCompCosts.MoveFirst()

            For Rec = 1 To bsCompCosts.Count
                drv = CType(bsCompCosts.Current, DataRowView)
                If Not IsDBNull(drv("Amount")) Then Total = Total + drv("Amount")

                If Rec < bsCompCosts.Count Then bsCompCosts.MoveNext()
            Next

            txtClaimAmount.Text = FormatNumber(Total, 2)
        End If

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If bsCompensation.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            ' Prints the claim identified by ClaimUid, with a wait cursor while it runs.
            PrintClaim(ClaimUid, True, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub btnEditNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditNotes.Click
        Dim Docs As New drabeRex.clsDocs
        ' The notes text is replaced only when ShowTextEditor returns 1.
        If Docs.ShowTextEditor(txtNotes.Text, "Claim Notes", "") = 1 Then txtNotes.Text = Docs.PlainText
        Docs = Nothing
    End Sub

    Private Sub txtInsCarrier_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtInsCarrier.ButtonClick
        Dim drv As DataRowView

        ' On OK, the chosen organization's UniqueID goes into the bound Tag and its name into the
        ' text. The dialog form is disposed after each use, whether or not OK was pressed.
        frmOrganizations.LoadandConnect(orgInsurance, False)
        If frmOrganizations.ShowDialog() = Windows.Forms.DialogResult.OK Then
            drv = frmOrganizations.bsOrganizations.Current

            txtInsCarrier.Tag = drv("UniqueID")
            ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
            txtInsCarrier.DataBindings("Tag").WriteValue()
            If Not IsDBNull(drv("Organization")) Then txtInsCarrier.Text = drv("Organization")
        End If

        frmOrganizations.Dispose()

    End Sub


    Private Sub txtPhysician_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPhysician.ButtonClick
        Dim drv As DataRowView

        frmOrganizations.LoadandConnect(orgDoctors, False)
        If frmOrganizations.ShowDialog() = Windows.Forms.DialogResult.OK Then
            drv = frmOrganizations.bsOrganizations.Current

            txtPhysician.Tag = drv("UniqueID")
            ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
            txtPhysician.DataBindings("Tag").WriteValue()

            ' The physician's AgentDoctor is shown when present, otherwise the organization name.
            If Not IsDBNull(drv("AgentDoctor")) Then
                txtPhysician.Text = drv("AgentDoctor")
            ElseIf Not IsDBNull(drv("Organization")) Then
                txtPhysician.Text = drv("Organization")
            End If

        End If

        frmOrganizations.Dispose()
    End Sub

    Private Sub btnEditCondition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCondition.Click
        Dim Docs As New drabeRex.clsDocs
        ' Same editor flow as the notes, applied to the last condition text under the same window
        ' title.
        If Docs.ShowTextEditor(txtLastCondition.Text, "Claim Notes", "") = 1 Then txtLastCondition.Text = Docs.PlainText
        Docs = Nothing
    End Sub

End Class
