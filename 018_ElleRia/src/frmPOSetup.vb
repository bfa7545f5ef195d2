''' <summary>
''' Edits the purchasing setup table bound through bsPOSetup and taPOSetup, along with an approval
''' email that is kept in the user's VB application settings rather than in the dataset. Load fills
''' the table. Each change of binding position copies stored ARGB integers into the three color
''' editors, and each editor's change handler writes its color back into the current row. Row edits
''' reach the database only when EndEdit and Update run, either from OK or through SaveChanges
''' before each preview. EditUserFields hides the listed tabs for callers that need only the
''' remaining pages.
''' </summary>
Public Class frmPOSetup

    Private Sub frmPOSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taPOSetup.Fill(Me.ZalroZaDataSet.POSetup)
        ' The empty default leaves the box blank when nothing has been saved yet, and the key path
        ' matches the one btnOK_Click writes.
        txtApprovalEMail.Text = GetSetting("Maintenance Coordinator", "Purchasing", "Approval Email", "")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The address is trimmed before it is stored, so stray spaces typed around it are not
        ' kept.
        SaveSetting("Maintenance Coordinator", "Purchasing", "Approval Email", Trim(txtApprovalEMail.Text))
        ' EndEdit pushes the pending edit into the DataRow before Update, otherwise the last field
        ' changed would not be written.
        bsPOSetup.EndEdit()
        Me.taPOSetup.Update(Me.ZalroZaDataSet.POSetup)
        ' The form is hidden rather than closed, so the same instance and its loaded data remain
        ' available to callers.
        Me.Hide()
    End Sub

    Private Sub colorPO_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colorPO.EditValueChanged
        'Change and save color
        If bsPOSetup.Count = 0 Then Exit Sub
        ' Any error writing to the row is swallowed, so the editor keeps showing the new color
        ' even if the record was not changed.
        Try
            Dim rv As DataRowView = bsPOSetup.Current
            ' ToArgb packs alpha and RGB into one Integer, for example opaque red gives
            ' &HFFFF0000, which is -65536, and PositionChanged turns it back with FromArgb.
            rv.Item("POBackColor") = colorPO.Color.ToArgb  'Save to record
            colorPO.Tag = colorPO.Color.ToArgb              'Save in case custom used
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bsPOSetup_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPOSetup.PositionChanged
        ' Mono raises PositionChanged at position -1 on the empty list and while the fill adds rows.
        If bsPOSetup.Position < 0 Then Exit Sub
        Dim rv As DataRowView = bsPOSetup.Current
        'Set color
        If Not IsDBNull(rv.Item("POBackColor")) Then
            colorPO.Color = Color.FromArgb(rv.Item("POBackColor"))
        End If
        'Set reqs color
        If Not IsDBNull(rv.Item("ReqBackColor")) Then
            colorReqs.Color = Color.FromArgb(rv.Item("ReqBackColor"))
        End If
        'Set quotes color
        If Not IsDBNull(rv.Item("QuoteColor")) Then
            colorQuotes.Color = Color.FromArgb(rv.Item("QuoteColor"))
        End If
    End Sub

    Private Sub colorReqs_EditValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colorReqs.EditValueChanged
        'Change and save color
        If bsPOSetup.Count = 0 Then Exit Sub
        Try
            Dim rv As DataRowView = bsPOSetup.Current
            rv.Item("ReqBackColor") = colorReqs.Color.ToArgb  'Save to record
            colorReqs.Tag = colorReqs.Color.ToArgb            'Save in case custom used
        Catch ex As Exception

        End Try
    End Sub

    Private Sub colorQuotes_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colorQuotes.EditValueChanged
        'Change and save color
        If bsPOSetup.Count = 0 Then Exit Sub
        Try
            Dim rv As DataRowView = bsPOSetup.Current
            rv.Item("QuoteColor") = colorQuotes.Color.ToArgb  'Save to record
            colorQuotes.Tag = colorQuotes.Color.ToArgb            'Save in case custom used
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the pages named here are hidden, and pages not listed keep their current visibility.
    ''' </summary>
    Public Sub EditUserFields()
        'Called when saving a purchase order, requisition or quote. Only show the user fields and disable everything else. The data is saved in another tab (with user is editing) so nothing would be saved otherwise.
        'Disable important stuff
        tabApproval.PageVisible = False
        tabCistomReqs.PageVisible = False
        tabCustomPO.PageVisible = False
        tabComments.PageVisible = False
        tabGeneral.PageVisible = False
        tabISO.PageVisible = False
        tabShipAddress.PageVisible = False
    End Sub

    Private Sub btnPreviewPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreviewPO.Click
        ' A preview needs a current record on the main purchase form, and with none the button
        ' does nothing.
        If frmMainPurchase.bsPurchase.Count = 0 Then Exit Sub
        ' Pending setup edits are saved before printing, so the preview is run after the database
        ' holds them.
        SaveChanges()
        Me.Cursor = Cursors.WaitCursor
        Dim rvP As DataRowView = frmMainPurchase.bsPurchase.Current
        PrintPurchaseOrder(rvP.Item("UniqueID"), True, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SaveChanges()
        bsPOSetup.EndEdit()
        Me.taPOSetup.Update(Me.ZalroZaDataSet.POSetup)
    End Sub

    Private Sub btnPreviewReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreviewReq.Click
        If frmMainPurchase.bsPurchase.Count = 0 Then Exit Sub
        SaveChanges()
        Me.Cursor = Cursors.WaitCursor
        Dim rvP As DataRowView = frmMainPurchase.bsPurchase.Current
        PrintRequisition(rvP.Item("UniqueID"), True, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPreviewRFQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreviewRFQ.Click
        If frmMainPurchase.bsPurchase.Count = 0 Then Exit Sub
        SaveChanges()

        Me.Cursor = Cursors.WaitCursor
        Dim rvP As DataRowView = frmMainPurchase.bsPurchase.Current
        PrintQuotationRequest(rvP.Item("UniqueID"), True, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPOTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPOTerms.Click
        'Terms and conditions

        If Not Rt_Edit Then Call NotAllowed() : Exit Sub ' Read only

        If bsPOSetup.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim rv As DataRowView = bsPOSetup.Current

            Dim ed As New drabeRex.clsDocs
            Dim txt As String
            ' A null Conditions field opens the editor with a placeholder heading instead of empty
            ' text.
            If Not IsDBNull(rv.Item("Conditions")) Then
                txt = rv.Item("Conditions")
            Else
                txt = "Purchase documents terms and conditions"
            End If

            ' Only a return of 1 copies the edited rich text into the row, and the change stays
            ' unsaved until OK or a preview runs Update.
            If ed.ShowRTFEditor(txt, True, "Purchase Terms", "") = 1 Then
                rv.Item("Conditions") = ed.RichText
            End If
            ed = Nothing

            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
