Imports sellezoCommon
Imports drabeRex
Imports DevExpress.XtraEditors

Partial Public Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' This handles both checkout and check-in, and needs a selected tool and edit rights.
    ''' </summary>
    Public Sub ToolCheckout()

        'Make sure we have a Tool to Checkout 
        If bsTools.Count < 1 Then Exit Sub

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        'The checkout screen is used for both Checkout and Checkin 

        Dim rv As DataRowView = bsTools.Current
        Dim sDueDate As String = ""
        Dim sDateOut As String = ""
        Dim sDateIn As String = ""

        ' The available flag picks the direction: an available tool is checked out, otherwise this
        ' screen checks it back in.
        If ckAvailable.Checked = True Then
            'The tool is shown as available it can be checked out

            With frmToolCheckout
                .lblTitle.Text = "     Tool Check Out"
                .dateOut.EditValue = Now()
            End With


        Else
            'The tool is not available it needs to be checked back in
            'When this is done we have a new details so we will add it to history
            'Set the due and date out fields to real dates if they are not from a previous partial transaction
            With frmToolCheckout
                .lblTitle.Text = "     Tool Check In"
                ' Only real dates are copied into the dialog, so a missing date leaves the control
                ' empty rather than failing on a null.
                If IsDate(rv("DateOut")) Then .dateOut.EditValue = rv("DateOut")
                If IsDate(rv("DueDate")) Then .DueDate.EditValue = rv("DueDate")
                .dateReturned.EditValue = Now()
                If Not IsDBNull(rv("EmployName")) Then .txtName.Text = rv("EmployName")
                If Not IsDBNull(rv("EmployRef")) Then .txtReference.Text = rv("EmployRef")
                If Not IsDBNull(rv("EmployID")) Then .txtName.Tag = rv("EmployID")
            End With

        End If

        If frmToolCheckout.ShowDialog = Windows.Forms.DialogResult.OK Then
            'This should return the following variables
            If ckAvailable.Checked = False Then
                ' The flag is flipped only after OK, so a cancelled dialog leaves the tool's state
                ' unchanged.
                ckAvailable.Checked = True
                'and as this function can do check out and check in 
                'we need to ensure that checking a tool in saves the
                'history
                SaveHistory()
            Else
                ckAvailable.Checked = False
            End If
            ' Mono's binding source does not read bound editors back on EndEdit; the flag is written here.
            rv("IsAvailable") = ckAvailable.Checked

            With frmToolCheckout
                txtCheckoutName.Text = .txtName.Text
                txtCheckoutName.Tag = .txtName.Tag
                txtCheckoutReference.Text = .txtReference.Text
                'We need to have a record to associate so each transaction is 
                'a different row. After checkout (time stamp) what ever info 
                'is added to the same row we can assume it is the same relationship
                rv("EmployName") = .txtName.Text
                ' The employee ID travels in the name box's Tag, set here from the dialog or
                ' loaded from the row at check-in.
                rv("EmployID") = .txtName.Tag
                rv("EmployRef") = .txtReference.Text
                'Update the screen values with what is stored in the rv so we can read them
                'Check out 
                If IsDate(.DueDate.EditValue) = True Then
                    txtDueDate.Text = FormatDateTime(CDate(.DueDate.EditValue), DateFormat.ShortDate)
                    rv("DueDate") = .DueDate.EditValue
                Else
                    'null the fields or set transaction on null 
                    txtDueDate.Text = ""
                End If

                If IsDate(.dateOut.EditValue) = True Then
                    txtDateCheckedOut.Text = FormatDateTime(CDate(.dateOut.EditValue), DateFormat.ShortDate)
                    rv("DateOut") = .dateOut.EditValue
                Else
                    'null the fields or set transaction on null 
                    txtDateCheckedOut.Text = ""
                End If

                ' When the dialog holds no valid date, rv keeps whatever DateIn it already had;
                ' only the screen field is cleared.
                If IsDate(.dateReturned.EditValue) = True Then
                    txtDateReturned.Text = FormatDateTime(CDate(.dateReturned.EditValue), DateFormat.ShortDate)
                    rv("DateIn") = .dateReturned.EditValue
                Else
                    txtDateReturned.EditValue = Nothing
                    'null the fields or set transaction on null
                End If
            End With

        End If
        ' Disposing the default form instance means the next checkout or check-in gets a fresh
        ' dialog with blank fields, so nothing from this transaction carries over.
        frmToolCheckout.Dispose()
    End Sub

    Private Sub btnCheckout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheckout.Click

        ToolCheckout()

    End Sub
    Private Sub SaveHistory()

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim sDueDate As String = ""
        Dim sDateOut As String = ""
        Dim sDateIn As String = ""

        ' The new row is the one AddNew returns, and is committed on itself (Mono's binding source
        ' stays on the old row).
        Dim rv As DataRowView = bsCheckout.AddNew()


        rv("ToolID") = ToolUid
        With frmToolCheckout
            rv("EmployName") = .txtName.Text
            rv("EmployID") = .txtName.Tag
            If IsDate(.DueDate.EditValue) = True Then sDueDate = FormatDateTime(CDate(.DueDate.EditValue), DateFormat.ShortDate)
            If IsDate(.dateOut.EditValue) = True Then sDateOut = FormatDateTime(CDate(.dateOut.EditValue), DateFormat.ShortDate)
            If IsDate(.dateReturned.EditValue) = True Then sDateIn = FormatDateTime(CDate(.dateReturned.EditValue), DateFormat.ShortDate)
            ' Dates go into history as short date text, and an empty string when the dialog holds
            ' no valid date.
            rv("DateOut") = sDateOut
            rv("DateIn") = sDateIn
            ' Condition is cut to its first 30 characters and Comments to 100, so a 45 character
            ' condition stores only characters 1 to 30; blank or whitespace-only text leaves the
            ' column unset.
            If Not Trim(.cboCondition.Text) = "" Then rv("Condition") = Mid(.cboCondition.Text, 1, 30)
            If Not Trim(.txtComments.Text) = "" Then rv("Comments") = Mid(.txtComments.Text, 1, 100)

            rv.EndEdit()
            Me.taCheckout.Update(Me.MCMainDataSet.Checkout)
        End With


    End Sub


    Private Sub tabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabControl.SelectedPageChanged

        'set the ribbon bar for the appropriate tab
        'Pages: Inspections, Component History
        If tabControl.SelectedTabPage Is tabInspections Then
            pageInspections.Visible = True
            pageHistory.Visible = False
            RibbonControl1.SelectedPage = pageInspections
        ElseIf tabControl.SelectedTabPage Is tabHistory Then
            pageInspections.Visible = False
            pageHistory.Visible = True
            RibbonControl1.SelectedPage = pageHistory
        Else
            pageInspections.Visible = False
            pageHistory.Visible = False
        End If

    End Sub

    
    Private Sub EditHistory()
     
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If bsCheckout.Count < 1 Then Exit Sub

        'We have data so start
        Dim rv As DataRowView = bsCheckout.Current
        Dim sDateOut As String = ""
        Dim sDateIn As String = ""

        With frmToolCheckout
            'Prepare the dialog for editing
            .lblTitle.Text = "     Tool Record (Edit)"
            If IsDate(rv("DateOut")) Then .dateOut.EditValue = rv("DateOut")
            ' In edit mode the due date, employee and reference are locked, so only the dates,
            ' condition and comments can change.
            .DueDate.Enabled = False
            .groupEmployee.Enabled = False
            If Not IsDBNull(rv("EmployName")) Then .txtName.Text = rv("EmployName")
            .txtReference.Enabled = False
            If Not IsDBNull(rv("Condition")) Then .cboCondition.Text = rv("Condition")
            If Not IsDBNull(rv("Comments")) Then .txtComments.Text = rv("Comments")

            If Not IsDBNull(rv("EmployID")) Then .txtName.Tag = rv("EmployID")
            If IsDate(rv("DateIn")) Then .dateReturned.EditValue = rv("DateIn")

        End With

        If frmToolCheckout.ShowDialog = Windows.Forms.DialogResult.OK Then
            With frmToolCheckout
                'update the following data fields 
                If IsDate(.dateOut.EditValue) = True Then sDateOut = FormatDateTime(CDate(.dateOut.EditValue), DateFormat.ShortDate)
                If IsDate(.dateReturned.EditValue) = True Then sDateIn = FormatDateTime(CDate(.dateReturned.EditValue), DateFormat.ShortDate)
                rv("Condition") = .cboCondition.Text
                rv("Comments") = .txtComments.Text
            End With
            rv("DateOut") = sDateOut
            rv("DateIn") = sDateIn
        End If
        frmToolCheckout.Dispose()

    End Sub
    Private Sub rbHistoryEdit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHistoryEdit.ItemClick

        EditHistory()

    End Sub

    Private Sub gridCheckout_DoubleClick(sender As Object, e As EventArgs) Handles gridCheckout.DoubleClick

        'The same as using the edit ribbon button 

        EditHistory()

    End Sub
    Private Sub gridLookup_DoubleClick(sender As Object, e As EventArgs)

        tabControl.SelectedTabPage = tabDetails

    End Sub

    Private Sub rbInspectAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInspectAdd.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If


        ' it might be that we need a dateout and a submit 
        If bsTools.Count > 0 Then
            frmInspectEdit.dateInspection.EditValue = Now()
            If frmInspectEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SaveInspection(True)
            End If
        End If
        frmInspectEdit.Dispose()

    End Sub

    ''' <summary>
    ''' With IsNew false this overwrites the current inspection row, and ToolID is set only on a new
    ''' row. Without edit rights it returns silently, because the callers have already shown the
    ''' refusal.
    ''' </summary>
    Private Sub SaveInspection(Optional IsNew As Boolean = False)

        If Not Rt_Edit Then
            Exit Sub
        End If

        ' A new row is the one AddNew returns, and is committed on itself (Mono's binding source
        ' stays on the old row).
        Dim rv As DataRowView = If(IsNew, bsToolInspect.AddNew(), bsToolInspect.Current)

        If IsNew Then rv("ToolID") = ToolUid

        ' The inspection date is written only when valid, so an edit with a blank date keeps the
        ' stored one.
        If IsDate(frmInspectEdit.dateInspection.EditValue) = True Then rv("recDate") = frmInspectEdit.dateInspection.EditValue
        rv("Inspector") = frmInspectEdit.txtInspectedBy.Text
        rv("Comments") = frmInspectEdit.txtComments.Text

        rv.EndEdit()
        Me.taToolInspect.Update(Me.MCMainDataSet.ToolInspect)

    End Sub

    Private Sub EditInspection()

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If bsToolInspect.Count > 0 Then
            Dim rv As DataRowView = bsToolInspect.Current
            With frmInspectEdit
                If Not IsDBNull(rv("recDate")) Then .dateInspection.EditValue = rv("recDate")
                If Not IsDBNull(rv("Inspector")) Then .txtInspectedBy.Text = rv("Inspector")
                If Not IsDBNull(rv("Comments")) Then .txtComments.Text = rv("Comments")
            End With


            'now showdialog
            If frmInspectEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then

                SaveInspection(False)
            End If
        End If

        frmInspectEdit.Dispose()

    End Sub
    Private Sub rbInspectEdit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInspectEdit.ItemClick
        EditInspection()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        EditInspection()

    End Sub

    Private Sub rbHistoryDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHistoryDelete.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If

        If bsCheckout.Count < 1 Then Exit Sub

        Dim sMsg As String = "Do you really want to delete the selected record?"
        ' No is the default button, so pressing Enter does not delete.
        If MessageBox.Show(sMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' The row is removed and the adapter update sends the delete to the database straight
        ' away.
        bsCheckout.RemoveCurrent()
        bsCheckout.EndEdit()
        Me.taCheckout.Update(Me.MCMainDataSet.Checkout)
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub rbHistoryDeleteRange_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHistoryDeleteRange.ItemClick

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If

        If frmDateRange.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Both dates come from the range dialog and are shown back to the user in short date
            ' form before anything is removed.
            Dim dStartDate As Date = frmDateRange.dateStart.EditValue
            Dim dEndDate As Date = frmDateRange.dateEnd.EditValue
            Dim sMsg As String = "Do you really want to delete all records between " & FormatDateTime(dStartDate, DateFormat.ShortDate)
            sMsg &= " and " & FormatDateTime(dEndDate, DateFormat.ShortDate) & "?"
            If MessageBox.Show(sMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'This can not be undone 
                ToolsData.DelRange_Checkouts(ToolUid, dStartDate, dEndDate)

                'Record deleted refresh the recordset
                RefreshData()
            End If
        End If

    End Sub

    Private Sub rbInspectDeleteRange_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInspectDeleteRange.ItemClick

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If

        If frmDateRange.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim dStartDate As Date = frmDateRange.dateStart.EditValue
            Dim dEndDate As Date = frmDateRange.dateEnd.EditValue

            Dim sMsg As String = "Do you really want to delete all records between " & FormatDateTime(dStartDate, DateFormat.ShortDate)
            sMsg &= " and " & FormatDateTime(dEndDate, DateFormat.ShortDate) & "?"
            If MessageBox.Show(sMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'This can not be undone 
                ToolsData.DelRange_Inspections(ToolUid, dStartDate, dEndDate)

                'Record deleted refresh the recordset
                RefreshData()
            End If
        End If


    End Sub

    Private Sub rbInspectDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInspectDelete.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If

        If bsToolInspect.Count < 1 Then Exit Sub

        Dim sMsg As String = "Do you really want to delete the selected record?"
        If MessageBox.Show(sMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        bsToolInspect.RemoveCurrent()
        bsToolInspect.EndEdit()
        Me.taToolInspect.Update(Me.MCMainDataSet.ToolInspect)
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub rbToolNotes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbToolNotes.ItemClick

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If bsTools.Count > 0 Then

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Dim rv As DataRowView = CType(bsTools.Current, DataRowView)
            Dim ourDocs As clsDocs = New clsDocs

            If Not IsDBNull(rv("Notes")) Then
                ' A return of 1 means the user chose save; any other result leaves Notes
                ' untouched.
                If ourDocs.ShowRTFEditor(CStr(rv.Item("Notes")), True, "Notes for: " & UCase(rv.Item("Description")), "") = 1 Then
                    'save has been selected 
                    rv("Notes") = ourDocs.RichText
                End If
            Else
                ' With no notes yet, the editor opens already holding the heading, for example
                ' "Notes for: TORQUE WRENCH".
                If ourDocs.ShowRTFEditor("Notes for: " & UCase(rv.Item("Description")), True, "Notes for: " & UCase(rv.Item("Description")), "") = 1 Then
                    'save has been selected 
                    rv("Notes") = ourDocs.RichText
                End If
            End If

            ourDocs = Nothing
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If

    End Sub

    Public Sub PreviewTool()
        PrintTool(ToolUid, True, False)
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            PrintTool(ToolUid, True, False)
        End If
    End Sub

    Private Sub rbPrintRecord_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintRecord.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            PrintTool(ToolUid, False, False)
        End If
    End Sub

    Private Sub rbQuickPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuickPrint.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            PrintTool(ToolUid, False, True)
        End If
    End Sub

    Private Sub rbRptCheckedOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptCheckedOut.ItemClick
        ' This lists every tool flagged as not available, sorted by description.
        Dim sSQL As String = "SELECT * FROM Tools WHERE IsAvailable = False ORDER BY Description"
        RptCheckedOutList(sSQL, "All Tools Currently Checked Out")
    End Sub

    Private Sub rbRptOverDue_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptOverDue.ItemClick
        Dim sDate As String = Now().ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' Only tools due strictly before today are listed, so a tool due today is not yet past
        ' due. The date is inserted month first, as Jet reads a date literal.
        Dim sSQL As String = "SELECT * FROM Tools WHERE IsAvailable = False AND DueDate < #" & sDate & "# ORDER BY Description"
        RptCheckedOutList(sSQL, "All Past Due Tools")
    End Sub

End Class
