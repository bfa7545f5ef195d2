' Drives a claims screen in which each compensation claim has its own payments and attachments,
' all held in one shared dataset through three binding sources and three table adapters. When
' bsCompensation moves, its PositionChanged handler stores the current ClaimID in ClaimUid and
' filters the payment and attachment sources to that claim; the record label and ribbon navigation
' buttons are refreshed at the same time. New payments and attachments follow a two-step pattern:
' the source's AddingNew sets the shared AddingRecord flag, and the following PositionChanged
' finds it set, prompts the user, fills the new current row and writes it at once. The Rt_* rights
' flags gate editing, deleting, printing and grid actions, and the main grid layout is kept in the
' registry under regKey, controlled by a RELOAD/RESET setting.
Partial Public Class ucCompensation
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Derives the label and button states from the zero-based Position. For example, Position 0
    ''' with Count 5 gives "Record 1 of 5", disables First/Previous and enables Next/Last. With no
    ''' claims, Position is -1, so the label reads "Record 0 of 0" and all six buttons are disabled.
    ''' </summary>
    Private Sub UpdateDataControl()
        Dim RecPos As Integer = bsCompensation.Position + 1
        lblRecordxOFx.Caption = "Record " & RecPos.ToString & " of " & bsCompensation.Count.ToString
        If bsCompensation.Count > 0 Then
            If RecPos < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If
            ' At the last record RecPos equals Count: Position 4 of Count 5 gives RecPos 5, which
            ' disables Next and Last.
            If RecPos >= bsCompensation.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If
            rbDBCancelChanges.Enabled = True
            rbDBSaveChanges.Enabled = True
        Else
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBCancelChanges.Enabled = False
            rbDBSaveChanges.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Reloads all three tables of the shared dataset. It then refreshes the label and buttons so
    ''' they match the new claim count.
    ''' </summary>
    Private Sub RefreshData()
        Me.taCompCosts.Fill(Me.ObmeRelDataSet.CompCosts)
        Me.taCompensation.Fill(Me.ObmeRelDataSet.Compensation)
        Me.taAttachments.Fill(Me.ObmeRelDataSet.Attachments)
        UpdateDataControl()
    End Sub
    Private Sub ucCompensation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs against the Compensation table's ClaimID column before any rows are filled.
        AutoNoReset(connSafety, "Compensation", "ClaimID")
        RefreshData()
        ' Rights are applied after the fill, so the button states from RefreshData are the
        ' starting point they adjust.
        ApplyUserRights()
        ' The layout is restored only when the setting reads RELOAD, which is also the default
        ' when it is missing. After a grid reset has stored RESET, this load skips the restore and
        ' the grid keeps its designed layout; the next line writes RELOAD back so later loads
        ' restore again.
        If GetSetting("Maintenance Coordinator", "CompClaim", "MainGrid", "RELOAD") = "RELOAD" Then GridControl1.MainView.RestoreLayoutFromRegistry(regKey)
        SaveSetting("Maintenance Coordinator", "CompClaim", "MainGrid", "RELOAD")
    End Sub
    Private Sub bsCompensation_PositionChanged(sender As Object, e As EventArgs) Handles bsCompensation.PositionChanged
        ' With no claims, the filters and ClaimUid keep their previous values.
        ' Position rather than Count: on Mono a fill raises this event while Position is still -1.
        If bsCompensation.Position >= 0 Then
            Dim drv As DataRowView = CType(bsCompensation.Current, DataRowView)
            ClaimUid = CInt(drv("ClaimID"))
            ' For a claim with ClaimID 12 the filters become "ClaimID = 12" and "ParentID = 12",
            ' so the payment and attachment grids show only that claim's rows.
            bsCompCosts.Filter = "ClaimID = " & ClaimUid.ToString
            bsAttachments.Filter = "ParentID = " & ClaimUid.ToString
        End If
        UpdateDataControl()
    End Sub
    Private Sub dataClaims_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataClaims.ButtonClick
        ' Remove is ignored while the current claim has no payments; EndEdit still saves the
        ' removal of the last one.
        If bsCompCosts.Count <= 0 And e.Button.ButtonType <> DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then Exit Sub
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Marking the click handled stops the navigator's own removal, so the row goes only
            ' after RemovePayment has checked rights and asked for confirmation.
            e.Handled = True
            RemovePayment()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveCompCosts()
        End If
    End Sub
    ''' <summary>
    ''' Returns silently without edit rights. EndEdit commits the pending grid edit into its row
    ''' before Update writes the CompCosts inserts, changes and deletions; errors are shown and not
    ''' rethrown.
    ''' </summary>
    Private Sub SaveCompCosts()
        If Rt_Edit = False Then Exit Sub
        Try
            bsCompCosts.EndEdit()
            taCompCosts.Update(ObmeRelDataSet.CompCosts)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save History Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs from bsCompCosts_PositionChanged while the blank row just added is Current, and fills
    ''' that row from two prompts.
    ''' </summary>
    Private Sub AddPayment()
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Rt_New = False Then
            NotAllowed()
            Exit Sub
        End If
        ' Ordinary navigation in the payment grid also raises PositionChanged; the flag limits the
        ' prompts to the move caused by adding a row.
        If AddingRecord = False Then
            Exit Sub
        End If
        ' Cleared before the prompts: on Mono saving the new row raises PositionChanged again.
        AddingRecord = False
        Dim newMemo As String = InputBox("Enter the description of the payment in the box provided, and the click OK.", "New Payment", "New")
        If Trim(newMemo) = "" Then
            ' CancelEdit drops the blank new row.
            bsCompCosts.CancelEdit()
            Exit Sub
        End If
        Dim newAmount As String = InputBox("Enter the amount of the payment in the box provided, and the click OK.", "New Payment", "New")
        ' Val reads the leading number: "12.50" gives 12.5 and "12abc" gives 12, while "abc" or
        ' "-5" give a value of 0 or below and cancel the new row.
        If Val(newAmount) <= 0 Then
            bsCompCosts.CancelEdit()
            Exit Sub
        End If
        Try
            Dim drv As DataRowView = CType(bsCompCosts.Current, DataRowView)
            drv("CostID") = -1
            ' The payment belongs to ClaimUid, the claim stored by the last bsCompensation
            ' PositionChanged.
            drv("ClaimID") = ClaimUid
            drv("RecDate") = Now
            drv("recMemo") = newMemo
            drv("Amount") = Val(newAmount)
            ' EndEdit commits the row and Update inserts it immediately, so a new payment needs no
            ' separate save.
            bsCompCosts.EndEdit()
            taCompCosts.Update(ObmeRelDataSet.CompCosts)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Payment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RemovePayment()
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Rt_Delete = False Then
            NotAllowed()
            Exit Sub
        End If
        ' The caller has already returned when the claim has no payments. This check guards the
        ' case where no claim is selected.
        If bsCompensation.Count < 1 Then Exit Sub
        Dim drv As DataRowView = CType(bsCompCosts.Current, DataRowView)
        Dim intID As Integer = CInt(drv("ClaimID"))
        ' Only the first 100 characters of the memo appear in the prompt; a shorter memo is shown
        ' whole.
        Dim recDesc As String = Mid$(CStr(drv("recMemo")), 1, 100)

        Dim msg As String = "Do you really want to delete the selected payment?" _
             & vbCrLf & vbCrLf & recDesc
        Try
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the dataset. The database delete
                ' happens when SaveCompCosts next runs, from the navigator's EndEdit button or
                ' from rbSaveChanges.
                bsCompCosts.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Payment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub bsCompCosts_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsCompCosts.AddingNew
        ' Only the flag is set here. The prompts wait for PositionChanged because by then the new
        ' row is Current.
        AddingRecord = True
    End Sub
    Private Sub bsCompCosts_PositionChanged(sender As Object, e As EventArgs) Handles bsCompCosts.PositionChanged
        If AddingRecord Then AddPayment()
    End Sub
    ''' <summary>
    ''' Sums the Amount of every payment visible under the current claim filter and shows the total.
    ''' For example, amounts 100, null and 25.5 give "125.50".
    ''' </summary>
    Private Sub btnUpdateTotal_Click(sender As Object, e As EventArgs) Handles btnUpdateTotal.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsCompCosts.Count <= 0 Then Exit Sub
        Dim intCosts As Double = 0
        Dim intCounter As Integer = 0
        ' The sum is gathered by moving the payment source's position row by row. The grid
        ' selection therefore ends on the last payment.
        bsCompCosts.MoveFirst()
        For intCounter = 1 To bsCompCosts.Count
            Dim drv As DataRowView = CType(bsCompCosts.Current, DataRowView)
            If Not IsDBNull(drv("Amount")) Then intCosts += drv("Amount")
            ' No move is made after the last row, so the loop runs exactly Count times.
            If intCounter < bsCompCosts.Count Then bsCompCosts.MoveNext()
        Next
        ' FormatNumber rounds to two decimals and uses the current culture's digit grouping, for
        ' example "1,234.50" under en-US.
        txtClaimAmount.Text = FormatNumber(intCosts, 2)
    End Sub

    ''' <summary>
    ''' Each move raises bsCompensation.PositionChanged, which re-filters payments and attachments
    ''' and updates the buttons.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsCompensation.MoveFirst()
    End Sub
    Private Sub rbDBMovePrevious_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsCompensation.MovePrevious()
    End Sub
    Private Sub rbDBMoveNext_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsCompensation.MoveNext()
    End Sub
    Private Sub rbDBMoveLast_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsCompensation.MoveLast()
    End Sub
    ''' <summary>
    ''' Same pattern as SaveCompCosts, for the claim table.
    ''' </summary>
    Private Sub SaveCompensation()
        If Rt_Edit = False Then Exit Sub
        Try
            bsCompensation.EndEdit()
            taCompensation.Update(ObmeRelDataSet.Compensation)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Changes Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub rbDBSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBSaveChanges.ItemClick
        SaveCompensation()
    End Sub
    Private Sub rbDBCancelChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        ' Discards only the uncommitted edits on the current claim; changes already written by
        ' Update stay.
        bsCompensation.CancelEdit()
    End Sub
    Private Sub rbClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Closing switches the main form's navigation bar back to its first group.
        frmBellaVel.NavBarControl1.ActiveGroup = frmBellaVel.NavBarControl1.Groups(0)
    End Sub
    Private Sub rbFilterOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterOpen.ItemClick
        ' Shows only claims whose Completed column is False. rbDefaultFilter removes the filter
        ' again.
        bsCompensation.Filter = "Completed = 'False'"
    End Sub
    Private Sub rbDefaultFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultFilter.ItemClick
        bsCompensation.RemoveFilter()
    End Sub
    Private Sub rbPrintPreview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        If bsCompensation.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Prints the claim in ClaimUid, which is the one last selected through PositionChanged.
        PrintClaim(ClaimUid, True, False)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim docs As New drabeRex.clsDocs
        ' The editor starts with the current notes. Only OK replaces the text box with the
        ' editor's plain text, and the claim row is written on a later save.
        If docs.ShowTextEditor(txtNotes.Text, "Claim Notes", "") = MsgBoxResult.Ok Then txtNotes.Text = docs.PlainText
        docs = Nothing
    End Sub
    Private Sub rbRptOpenClaims_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptOpenClaims.ItemClick
        ' True selects the open-claims report and False the closed-claims one.
        RptCompensation(True)
    End Sub
    Private Sub rbRptClosedClaims_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptClosedClaims.ItemClick
        Call RptCompensation(False)
    End Sub
    Private Sub rbRptClaimCosts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptClaimCosts.ItemClick
        Call RptCompensationChart()
    End Sub

    Private Sub rbDeleteRecord_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteRecord.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Rt_Delete = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsCompensation.Count <= 0 Then Exit Sub
        ' Only Yes deletes; No and Cancel both leave the claim alone.
        If MessageBox.Show("Do you want to deleted the selected compensation claim?", "Delete Record", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim drv As DataRowView = CType(bsCompensation.Current, DataRowView)
            ' All payments and all attachments of the claim are removed before the claim row
            ' itself.
            DelALL_CompCosts(CInt(drv("ClaimID")))
            DelALL_Attachments(CInt(drv("ClaimID")))
            Try
                bsCompensation.RemoveCurrent()
                ' EndEdit and Update write the claim deletion at once, without waiting for Save.
                bsCompensation.EndEdit()
                taCompensation.Update(ObmeRelDataSet.Compensation)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Deleting", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same AddingRecord pattern as AddPayment, but missing rights or an empty claim list
    ''' return silently, without NotAllowed. AddingRecord is shared with payments, so the flag set
    ''' by either source's AddingNew is consumed by whichever PositionChanged runs first.
    ''' </summary>
    Private Sub AddAttachment()
        If Rt_Edit = False Then
            Exit Sub
        End If
        If Rt_New = False Then
            Exit Sub
        End If
        If bsCompensation.Count < 1 Then
            Exit Sub
        End If
        If AddingRecord = False Then
            Exit Sub
        End If
        AddingRecord = False

        ' ParentID comes from the claim that is current now, not from ClaimUid.
        Dim drvCombo As DataRowView = CType(bsCompensation.Current, DataRowView)

        Dim docs As New drabeRex.clsDocs
        If docs.ShowLinks("New", "") = MsgBoxResult.Ok Then
            Try
                Dim drv As DataRowView = CType(bsAttachments.Current, DataRowView)
                drv("AttachID") = -1
                drv("Link") = docs.LinkPath
                drv("Description") = docs.LinkDescription
                drv("ParentID") = drvCombo("ClaimID")
                ' Every attachment added here gets the fixed ModuleNo 17500.
                drv("ModuleNo") = 17500
                bsAttachments.EndEdit()
                taAttachments.Update(ObmeRelDataSet.Attachments)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' If the link dialog is not confirmed, CancelEdit drops the blank attachment row.
            bsAttachments.CancelEdit()
        End If
        docs = Nothing
    End Sub
    ''' <summary>
    ''' Same confirmation flow as RemovePayment, but denied rights return without a message. The
    ''' prompt shows the first 100 characters of the link, and the deletion reaches the database on
    ''' the next SaveAttachments.
    ''' </summary>
    Private Sub RemoveAttachment()
        If Rt_Edit = False Then Exit Sub
        If Rt_Delete = False Then Exit Sub
        If bsAttachments.Count < 1 Then Exit Sub

        Dim drv As DataRowView = CType(bsAttachments.Current, DataRowView)
        Dim intID As Integer = CInt(drv("AttachID"))
        Dim recDesc As String = Mid$(CStr(drv("Link")), 1, 100)

        Dim msg As String = "Do you really want to delete the selected attachment?" _
             & vbCrLf & vbCrLf & recDesc
        Try
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                bsAttachments.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Attachment Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub bsAttachments_AddingNew1(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsAttachments.AddingNew
        ' Raises the shared flag, as bsCompCosts_AddingNew does.
        AddingRecord = True
    End Sub
    Private Sub bsAttachments_PositionChanged(sender As Object, e As EventArgs) Handles bsAttachments.PositionChanged
        If AddingRecord Then AddAttachment()
    End Sub
    ''' <summary>
    ''' Rewrites the current attachment's link, description and ParentID in memory only; they are
    ''' stored when SaveAttachments runs.
    ''' </summary>
    Private Sub btnEditAttachment_Click(sender As Object, e As EventArgs) Handles btnEditAttachment.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsAttachments.Count < 1 Then Exit Sub
        Dim docs As New drabeRex.clsDocs
        Dim drv As DataRowView = CType(bsAttachments.Current, DataRowView)
        Dim drvCombo As DataRowView = CType(bsCompensation.Current, DataRowView)
        If docs.ShowLinks(CStr(drv("Description")), CStr(drv("Link"))) = MsgBoxResult.Ok Then
            drv("Link") = docs.LinkPath
            drv("Description") = docs.LinkDescription
            drv("ParentID") = drvCombo("ClaimID")
        End If
        docs = Nothing
    End Sub
    Private Sub btnOpenAttachment_Click(sender As Object, e As EventArgs) Handles btnOpenAttachment.Click
        If bsAttachments.Count < 1 Then Exit Sub
        Dim drv As DataRowView = CType(bsAttachments.Current, DataRowView)
        Dim strLink As String = CStr(drv("Link"))
        ' Hands the stored link text unchanged to LaunchApp.
        LaunchApp(strLink)
    End Sub
    Private Sub dataAttachments_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAttachments.ButtonClick
        ' This checks for claims, not attachments. RemoveAttachment makes its own check for an
        ' empty attachment list.
        If bsCompensation.Count < 1 Then Exit Sub
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            RemoveAttachment()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveAttachments()
        End If
    End Sub
    ''' <summary>
    ''' Commits pending attachment edits and writes every insert, change and deletion in the
    ''' Attachments table.
    ''' </summary>
    Private Sub SaveAttachments()
        Try
            bsAttachments.EndEdit()
            taAttachments.Update(ObmeRelDataSet.Attachments)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub rbSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        ' Claims are saved first, then payments, then attachments. Each save catches its own
        ' error, so one failure does not stop the later saves.
        SaveCompensation()
        SaveCompCosts()
        SaveAttachments()
    End Sub
    ''' <summary>
    ''' Lets the user pick an insurance carrier. On OK the organization's name and UniqueID are
    ''' copied into the current claim, and the ID is also kept in the text box's Tag.
    ''' </summary>
    Private Sub txtInsCarrier_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtInsCarrier.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsCompensation.Count < 1 Then Exit Sub
        Dim drv As DataRowView = CType(bsCompensation.Current, DataRowView)

        frmOrganizations.LoadandConnect(orgInsurance, False)
        If frmOrganizations.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim drvCombo As DataRowView = CType(frmOrganizations.bsOrganizations.Current, DataRowView)
            txtInsCarrier.Tag = drvCombo("UniqueID")
            If IsDBNull(drvCombo("Organization")) = False Then txtInsCarrier.Text = CStr(drvCombo("Organization"))
            drv("InsCarrier") = drvCombo("Organization")
            drv("CarrierID") = drvCombo("UniqueID")
        End If
        ' The default form instance is disposed after each use, so VB creates a fresh one the next
        ' time frmOrganizations is referenced.
        frmOrganizations.Dispose()
    End Sub
    Private Sub txtPhysician_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPhysician.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsCompensation.Count < 1 Then Exit Sub
        Dim drv As DataRowView = CType(bsCompensation.Current, DataRowView)

        frmOrganizations.LoadandConnect(orgDoctors, False)
        If frmOrganizations.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim drvCombo As DataRowView = CType(frmOrganizations.bsOrganizations.Current, DataRowView)
            txtPhysician.Tag = drvCombo("UniqueID")
            ' The doctor's own name wins and the organization name is the fallback. If both are
            ' null, the text box keeps its earlier text and that text is written to Doctor.
            If IsDBNull(drvCombo("AgentDoctor")) = False Then
                txtPhysician.Text = CStr(drvCombo("AgentDoctor"))
            Else
                If IsDBNull(drvCombo("Organization")) = False Then
                    txtPhysician.Text = CStr(drvCombo("Organization"))
                End If
            End If
            drv("Doctor") = txtPhysician.Text
            drv("DoctorID") = drvCombo("UniqueID")
        End If
        frmOrganizations.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the doctor list with True as the second argument; nothing chosen is copied back to the
    ''' claim.
    ''' </summary>
    Private Sub rbDoctorDB_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDoctorDB.ItemClick
        With frmOrganizations
            .LoadandConnect(orgDoctors, True)
            .ShowDialog()
            .Dispose()
        End With
    End Sub
    Private Sub rbInsuranceDB_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInsuranceDB.ItemClick
        With frmOrganizations
            .LoadandConnect(orgInsurance, True)
            .ShowDialog()
            .Dispose()
        End With
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        TabControl.SelectedTabPage = tabDetails
    End Sub
    Private Sub GridControl1_MouseClick(sender As Object, e As MouseEventArgs) Handles GridControl1.MouseClick
        ' MousePosition is in screen coordinates, which is what ShowPopup is given here.
        If e.Button = Windows.Forms.MouseButtons.Right Then gridPopupMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub rbGridPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        ' just preview
        If Rt_Print = False Then
            NotAllowed()
            Exit Sub
        End If
        ' If the printing library is unavailable, a message is shown and no preview opens.
        If GridControl1.IsPrintingAvailable = False Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If
        GridControl1.ShowPrintPreview()
    End Sub
    Private Sub rbGridReset_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim strPrompt As String = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf _
            & "WARNING: Any customization will be lost."
        If MessageBox.Show(strPrompt, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Only the RESET setting is stored here. Load checks it the next time the module
            ' starts and skips the saved layout.
            SaveSetting("Maintenance Coordinator", "CompClaim", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub rbGridSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' Overwrites the layout that Load restores. Saving right after a reset therefore keeps the
        ' default layout. The button is enabled through Rt_Grid in ApplyUserRights.
        GridControl1.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnEditCondition_Click(sender As Object, e As EventArgs) Handles btnEditCondition.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim docs As New drabeRex.clsDocs
        ' Same edit-and-replace flow as btnEdit_Click, applied to the last-condition text.
        If docs.ShowTextEditor(txtLastCondition.Text, "Claim Notes", "") = MsgBoxResult.Ok Then txtLastCondition.Text = docs.PlainText
        docs = Nothing
    End Sub
    Private Sub ApplyUserRights()
        ' Administrators keep the designer's enabled and visible states. For everyone else, each
        ' ribbon item and group is set from the matching right, and AllowUpdate copies Rt_Edit.
        If Rt_Admin = True Then Exit Sub
        AllowUpdate = Rt_Edit

        rbDeleteRecord.Enabled = Rt_Delete
        rbDBSaveChanges.Enabled = AllowUpdate

        rgPreview.Visible = Rt_Print
        rbSaveChanges.Enabled = Rt_Edit
        rgRecords.Visible = Rt_Edit
        rgReport.Visible = Rt_Reports
        rgDatabases.Visible = Rt_Edit
        rbGridSave.Enabled = Rt_Grid
        rbGridReset.Enabled = Rt_Grid

        rgRecords.Visible = Rt_Edit
        ' Both data navigators go through SetDataNavigator with False.
        SetDataNavigator(dataAttachments, False)
        SetDataNavigator(dataClaims, False)
    End Sub
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
