' Handles the asset form's report, lookup, grid-layout and help commands, and writes the form's
' bound tables back through their table adapters. Most handlers first check one of the Rt_ right
' flags and call NotAllowed when it is off. ApplyUserRights turns those flags into enabled and
' visible states, and sets AllowUpdate, which every Save method checks before it writes anything.
' When the current asset row changes, bsAssets_PositionChanged refreshes the detail editors and
' re-filters the child binding sources (attachments, history, links, special fields) to that
' asset's EquipID. SaveAll then commits each of those sources in a fixed order.
Imports System.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar

Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub rbRptFuelAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptFuelAll.ItemClick
        Dim lookDate As New zalsaRex.clsLookups
        Dim sSQL, sCriteria As String
        Dim sDateStart, sDateEnd As String

        'open lookup form and get date range
        If lookDate.ShowDateRange(True, "", "") = 1 Then
            ' These are the defaults for the "all dates" choice. They are replaced below only when
            ' the user picked a real range.
            sSQL = "SELECT * FROM FuelUsage ORDER BY Date"
            sCriteria = "Fuel Usage Report - All Dates - All Assets"

            'set date criteria
            If Not lookDate.DRAll Then
                ' The dates are formatted in the invariant culture so the SQL text always reads
                ' month/day/year, whatever the machine's regional settings. The caption text below
                ' uses the local short-date format instead.
                sDateStart = lookDate.DRStart.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
                sDateEnd = lookDate.DREnd.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
                ' Both bounds are inclusive (>= and <=), and the rows are still ordered by Date.
                sSQL = "SELECT * FROM FuelUsage WHERE Date >= '" & sDateStart
                sSQL = sSQL & "' AND Date <= '" & sDateEnd & "' ORDER BY Date"
                sCriteria = FormatDateTime(CDate(lookDate.DRStart), DateFormat.ShortDate)
                sCriteria = sCriteria & " - " & FormatDateTime(CDate(lookDate.DREnd), DateFormat.ShortDate)
                sCriteria = sCriteria & " (Fuel Usage Report)"
            End If

            FuelUsageReport(sSQL, sCriteria)
        End If

        lookDate = Nothing
    End Sub

    Private Sub rbRptTrips_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptTrips.ItemClick
        'show criteria form
        If frmTripReport.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim sCriteria As String = frmTripReport.Tag
            TripReport(sCriteria, "Trip Report")
        End If

        frmTripReport.Dispose()
    End Sub

    Private Sub txtAssignedTo_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAssignedTo.ButtonClick
        ' The field is only filled when the employee lookup returns 1. Its recName becomes the
        ' displayed text.
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim look As New zalsaRex.clsLookups
            If look.ShowEmployees(MainConnect, Rt_LookEdit, False, "") = 1 Then txtAssignedTo.Text = look.recName
        End If
    End Sub

    Private Sub btnSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpecial.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim look As New zalsaRex.clsLookups
            ' After a pick, the chosen text is put in the combo and the combo is refilled from the
            ' same quick-list type. This keeps any entry just added in the lookup in its item
            ' list.
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Special, "Special Fields", False, False) = 1 Then
                cboSpecialField.Text = look.qwkText
                FillQuickCombo(cboSpecialField, zalsaRex.clsLookups.Quick_Type.Asset_Special, False)
            End If

            look = Nothing
        End If
    End Sub

    Private Sub txtUser1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            ' The eight user-field buttons share one pattern. They need the edit right and at
            ' least one row in bsSpecial, the special-field rows filtered to the current asset.
            ' The field's label text is passed as the lookup title.
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use1, lblUser1.Text, True, False) = 1 Then txtUser1.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser2_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use2, lblUser2.Text, True, False) = 1 Then txtUser2.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser3_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            ' This call differs from the other seven user fields: it passes False as the fourth
            ' argument to ShowQuick.
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use3, lblUser3.Text, False, False) = 1 Then txtUser3.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser4_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser4.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use4, lblUser4.Text, True, False) = 1 Then txtUser4.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser5_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser5.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use5, lblUser5.Text, True, False) = 1 Then txtUser5.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser6_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser6.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use6, lblUser6.Text, True, False) = 1 Then txtUser6.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser7_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser7.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use7, lblUser7.Text, True, False) = 1 Then txtUser7.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    Private Sub txtUser8_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser8.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsSpecial.Count < 1 Then Exit Sub
            Dim look As New zalsaRex.clsLookups
            If look.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Asset_Use8, lblUser8.Text, True, False) = 1 Then txtUser8.Text = look.qwkText
            look = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Enables all eight user-field editors only when bsSpecial has at least one visible row. With
    ''' zero rows they are all disabled together.
    ''' </summary>
    Private Sub EnableSpecial()
        Dim bEnable As Boolean = True

        If bsSpecial.Count < 1 Then bEnable = False
        txtUser1.Enabled = bEnable
        txtUser2.Enabled = bEnable
        txtUser3.Enabled = bEnable
        txtUser4.Enabled = bEnable
        txtUser5.Enabled = bEnable
        txtUser6.Enabled = bEnable
        txtUser7.Enabled = bEnable
        txtUser8.Enabled = bEnable

    End Sub

    ''' <summary>
    ''' Runs on every position change of bsSpecial, so the enabled state follows the special-field
    ''' rows currently in view.
    ''' </summary>
    Private Sub bsSpecial_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsSpecial.PositionChanged
        EnableSpecial()
    End Sub

    Private Sub btnEditHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditHistory.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            ' Opens the history editor for the current log row, passing its EquipCnt and LogID.
            ' The history is refreshed only when that dialog returns OK.
            If bsEquipLog.Count > 0 Then
                Dim drUpdate As DataRowView = bsEquipLog.Current
                frmAssetHistory.LoadandConnect(drUpdate.Item("EquipCnt"), False, drUpdate.Item("LogID"))
                If frmAssetHistory.ShowDialog = Windows.Forms.DialogResult.OK Then
                    RefreshHistory()
                End If
                ' The dialog's default instance is disposed after each use.
                frmAssetHistory.Dispose()
            End If
        End If
    End Sub

#Region "Print Tab"
    Private Sub nbPrintPreview_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintPreview.LinkClicked
        If Not Rt_Print Then
            NotAllowed()
        Else
            PrintPreview()
        End If
    End Sub

    Private Sub nbMainReportWizard_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbMainReportWizard.LinkClicked
        If Not Rt_Reports Then
            NotAllowed()
        Else
            ReportWizard()
        End If
    End Sub


    Private Sub nbSortMeters_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSortMeters.LinkClicked
        FilterByMeters()
    End Sub

    Private Sub nbDefaultSort_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbDefaultSort.LinkClicked
        DefaultSort()
    End Sub

#End Region

#Region "Grid Functions"

    Private Sub rbPrintGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintGrid.ItemClick
        If Not Rt_Print Then
            NotAllowed()
        Else
            ' Printing the lookup grid needs the printing library to be present. If it is not, the
            ' user only sees an error message.
            If Not gridLookup.IsPrintingAvailable Then
                MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Else
                gridLookup.ShowPrintPreview()
            End If
        End If
    End Sub

    Private Sub rbSaveGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveGrid.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            ' Saving the layout requires the edit right here. ApplyUserRights also ties this
            ' button's enabled state to Rt_Grid, so both apply for non-admins.
            Me.gridLookup.MainView.SaveLayoutToRegistry(regKey)
            MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbResetGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbResetGrid.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim sPrompt As String
        sPrompt = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf
        sPrompt = sPrompt & "WARNING: Any customization will be lost."

        If MessageBox.Show(sPrompt, "Reset Grid", MessageBoxButtons.YesNoCancel, _
                 MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Only the marker value "RESET" is stored under this registry key here. The current
            ' grid layout is not changed now, as the following message tells the user.
            SaveSetting("Maintenance Coordinator", "Assets", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Admin users skip this whole block, so every control keeps its designer state and AllowUpdate
    ''' is left unchanged.
    ''' </summary>
    Private Sub ApplyUserRights()
        If Not Rt_Admin Then
            ' AllowUpdate follows the edit right. Every Save method checks it, so without the edit
            ' right no table is written.
            AllowUpdate = Rt_Edit

            rbDBDelete.Enabled = Rt_Delete
            rbDBAddNew.Enabled = Rt_New
            rbAddRecord.Enabled = Rt_New
            rmPrintOptions.Enabled = Rt_Print
            nbPrintPreview.Visible = Rt_Print
            rmAssemblyPrintOptions.Enabled = Rt_Print
            rpageReports.Visible = Rt_Reports
            nbMainReportWizard.Enabled = Rt_Reports
            rbSaveGrid.Enabled = Rt_Grid
            rbResetGrid.Enabled = Rt_Grid
            rbPrintGrid.Enabled = Rt_Print
            rgRecords.Visible = Rt_Edit
            rmSettings.Enabled = Rt_Setup
            rbPropertyAssignment.Enabled = Rt_DB
            rbOpenProperties.Enabled = Rt_DB
            groupProperty.Enabled = Rt_DB

            'NAV BUTTON RIGHTS
            rgDocs.Visible = Rt_Docs

            ' Each data navigator's add, remove and end-edit buttons follow the new, delete and
            ' edit rights respectively.
            dataLinked.Buttons.Append.Enabled = Rt_New
            dataLinked.Buttons.Remove.Enabled = Rt_Delete
            dataLinked.Buttons.EndEdit.Enabled = Rt_Edit

            dataAttachments.Buttons.Append.Enabled = Rt_New
            dataAttachments.Buttons.Remove.Enabled = Rt_Delete
            dataAttachments.Buttons.EndEdit.Enabled = Rt_Edit

            dataHistory.Buttons.Append.Enabled = Rt_New
            dataHistory.Buttons.Remove.Enabled = Rt_Delete
            dataHistory.Buttons.EndEdit.Enabled = Rt_Edit
            ' Users without the history-edit right also get the log editors switched off through
            ' EnableLogEdits.
            If Not Rt_HistEdit Then EnableLogEdits(False, True)
        End If
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex is 1-based, so 2 selects the PDF entry of the filter string.
            .FilterIndex = 2
        End With

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenFileDialog.FileName)
        End If
    End Sub

    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' Opens the module's fixed help PDF from the HelpFiles folder under the application path.
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Equipment and Assets.pdf"))
    End Sub

    Private Sub SaveAssets()
        Dim sErr As String
        If AllowUpdate Then
            Cursor = Cursors.WaitCursor
            Try
                ' EndEdit pushes any pending edit from the bound controls into the DataTable.
                ' Without it, the adapter's Update would not see the current row's last changes.
                bsAssets.EndEdit()
                taAssets.Update(MCMainDataSet.Equipment)
                ' The special fields are written only after the asset update succeeds. If the
                ' update throws, this line is skipped.
                SaveSpecials()
            Catch ex As Exception
                sErr = ex.Message
                ' InStr returns 0 when the text is not found. So errors whose message mentions
                ' DeleteCommand are swallowed silently, and every other error is shown.
                If InStr(sErr, "DeleteCommand") < 1 Then
                    MessageBox.Show(sErr, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cursor = Cursors.Default
                End If
            End Try
            ' The cursor is reset here on every path, so the reset inside the Catch only matters
            ' before the message box returns.
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub SaveSpecials()
        ' bsSpecial.Count counts the rows visible under the current asset's ParentID filter. When
        ' that asset has no special rows, no update is attempted at all.
        If bsSpecial.Count > 0 Then
            Try
                If AllowUpdate Then
                    bsSpecial.EndEdit()
                    taSpecial.Update(MCMainDataSet.Special)
                End If
            Catch ex As Exception
                Dim sErr As String
                sErr = ex.Message
                ' Both conditions are evaluated. An error is shown only if its message contains
                ' neither DeleteCommand nor Concurrency.
                If InStr(sErr, "DeleteCommand") < 1 And InStr(sErr, "Concurrency") < 1 Then
                    MessageBox.Show(sErr, "Save Special Fields Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End Try
        End If
    End Sub

    Private Sub SaveAssemblies()
        Try
            If AllowUpdate Then
            End If
        Catch ex As Exception
            Dim sErr As String
            sErr = ex.Message
            If InStr(sErr, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Save Assembly Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Links are committed the same way as attachments. Errors naming DeleteCommand are ignored,
    ''' and any other error is shown.
    ''' </summary>
    Private Sub SaveLinkedAssets()
        Try
            If AllowUpdate Then
                bsLinks.EndEdit()
                taRec_Links.Update(MCMainDataSet.Rec_Links)
            End If
        Catch ex As Exception
            Dim sErr As String
            sErr = ex.Message
            If InStr(sErr, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Save Linked Asset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub SaveHistory()
        ' Without the history-edit right, the pending log edit is cancelled instead of saved. The
        ' message appears only when tab page index 4 is the selected tab.
        If Not Rt_HistEdit Then
            bsEquipLog.CancelEdit()
            If TabControl.SelectedTabPageIndex = 4 Then
                MessageBox.Show("Saving History changes have been disabled for the current user.", "Save History", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            Try
                ' With ContinueUpdateOnError set, the ADO.NET adapter marks failing rows with a
                ' row error and goes on with the rest, instead of throwing on the first failed
                ' row.
                taEquipLog.Adapter.ContinueUpdateOnError = True
                If AllowUpdate Then
                    bsEquipLog.EndEdit()
                    taEquipLog.Update(MCMainDataSet.EquipLog)
                End If

            Catch ex As Exception
                Dim sErr As String
                sErr = ex.Message
                If InStr(sErr, "DeleteCommand") < 1 Then
                    ' "currency" is matched case-sensitively, so it matches inside a message such
                    ' as "Concurrency violation". That case gets one retry of EndEdit and Update.
                    If (InStr(sErr, "currency")) > 0 Then
                        Try
                            MCMainDataSet.EquipLog.Merge(MCMainDataSet.EquipLog)
                            bsEquipLog.EndEdit()
                            taEquipLog.Update(MCMainDataSet.EquipLog)
                        Catch exC As Exception
                            ' If the retry also fails, the message shown is the original
                            ' exception's, not the retry's.
                            MessageBox.Show(ex.Message, "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    Else
                        MessageBox.Show(ex.Message, "Save Historys", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End Try
        End If
    End Sub

    Private Sub SaveAttachments()
        Try
            If AllowUpdate Then
                bsAttachments.EndEdit()
                taAttachments.Update(MCMainDataSet.Attachments)
            End If
        Catch ex As Exception
            Dim sErr As String
            sErr = ex.Message
            If InStr(sErr, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' SaveAssets already calls SaveSpecials after a successful asset update, so the special fields
    ''' go through SaveSpecials again here. Each step catches its own errors, so a failure in one
    ''' does not stop the next.
    ''' </summary>
    Private Sub SaveAll()
        SaveAssets()
        SaveAssemblies()
        SaveSpecials()
        SaveLinkedAssets()
        SaveHistory()
        SaveAttachments()
    End Sub

    Private Sub rbRefreshData_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefreshData.ItemClick
        RefreshData()
    End Sub

    Private Sub txtVendor_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtVendor.ButtonClick
        ' Only a non-blank vendor can be cleared, and only the Yes answer acts. A Tag of -1 marks
        ' "no vendor assigned".
        If Not Trim(txtVendor.Text) = "" Then
            Dim sPrompt As String = "Do you want to remove the assigned vendor?" & vbNewLine & vbNewLine & Trim(txtVendor.Text)
            If MessageBox.Show(sPrompt, "Remove Assignment", MessageBoxButtons.YesNoCancel, _
            MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                txtVendor.Text = ""
                txtVendor.Tag = -1
            End If
        End If
    End Sub

    Private Sub txtSafetyIns_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSafetyIns.ButtonClick
        ' Works the same way as the vendor button. Confirming with Yes blanks the instruction
        ' title and sets the Tag to -1.
        If Not Trim(txtSafetyIns.Text) = "" Then
            Dim sPrompt As String = "Do you want to remove the assigned instructions?" & vbNewLine & vbNewLine & Trim(txtSafetyIns.Text)
            If MessageBox.Show(sPrompt, "Remove Assignment", MessageBoxButtons.YesNoCancel, _
            MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                txtSafetyIns.Text = ""
                txtSafetyIns.Tag = -1
            End If
        End If
    End Sub

    Private Sub dataAssemblies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        ' This runs on every cell draw. It keeps the two check boxes in step with the view's
        ' group-panel and auto-filter-row options, however those options were changed.
        ckShowGrouping.Checked = GridView1.OptionsView.ShowGroupPanel
        ckFilterRow.Checked = GridView1.OptionsView.ShowAutoFilterRow
    End Sub

    Private Sub bsAssets_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAssets.PositionChanged
        ' With On Error Resume Next, any failing step is skipped and the next line runs. For
        ' example, a MeterType value outside the combo's item range fails to set SelectedIndex,
        ' and the filters below are still applied.
        On Error Resume Next
        Dim drEquip As DataRowView

        UpdateDataControl()
        ShowProperty()
        If bsAssets.Count > 0 Then
            drEquip = bsAssets.Current

            ' A row with a null Description is shown as "New Record". In that branch AssetUID and
            ' the child filters are not touched, so the child sources keep the previous asset's
            ' filters.
            If Not IsDBNull(drEquip.Item("Description")) Then
                lblCurrentRecord.Caption = drEquip.Item("Description")
                AssetUID = drEquip.Item("EquipID")

                If Not IsDBNull(drEquip.Item("SafetyInsID")) Then
                    txtSafetyIns.Text = InstructionTitle(drEquip.Item("SafetyInsID"))
                Else
                    txtSafetyIns.Text = ""
                End If

                If Not IsDBNull(drEquip.Item("MeterType")) Then
                    ' The stored MeterType and Ownership numbers are used directly as combo
                    ' indexes. A null value clears the selection with -1.
                    cboMeterType.SelectedIndex = drEquip.Item("MeterType")
                Else
                    cboMeterType.SelectedIndex = -1
                End If

                If IsDBNull(drEquip.Item("Ownership")) Then
                    cboOwnership.SelectedIndex = -1
                Else
                    cboOwnership.SelectedIndex = drEquip.Item("Ownership")
                End If

                'link filters
                Me.bsAttachments.Filter = "ModuleNo = 4000 AND ParentID = " & AssetUID.ToString
                ' Each filter is built from AssetUID. For AssetUID 17, the attachments filter
                ' reads "ModuleNo = 4000 AND ParentID = 17" and the history filter reads "EquipCnt
                ' = 17".
                Me.bsEquipLog.Filter = "EquipCnt = " & AssetUID.ToString
                Me.bsLinks.Filter = "ModuleNo = 4000 AND ParentID = " & AssetUID.ToString
                Me.bsSpecial.Filter = "ParentID = " & AssetUID.ToString

                'sort log by date
                Me.bsEquipLog.Sort = "LogDate DESC"
            Else
                lblCurrentRecord.Caption = "New Record"
            End If
        End If

    End Sub

    Private Sub dataLinked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataLinked.Click

    End Sub

    Private Sub gridLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridLookup.Click

    End Sub

    Private Sub gridLookup_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridLookup.DoubleClick
        'open details tab
        TabControl.SelectedTabPage = tabDetails
    End Sub

    Private Sub dataAttachments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataAttachments.Click

    End Sub

    Private Sub btnClearProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearProperty.Click
        Dim drEquip As DataRowView

        ' Without a current asset there is nothing to clear. With one, the user must answer Yes
        ' before anything changes.
        If bsAssets.Count < 1 Then Exit Sub

        If MessageBox.Show("Do you want to clear the current property assignment?", "Clear Assignment", MessageBoxButtons.YesNoCancel, _
          MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Cursor = Cursors.WaitCursor
            drEquip = bsAssets.Current
            ' Only the in-memory row is changed here: the name is blanked and the ID set to -1.
            ' The change is written to the database only by a later SaveAssets.
            drEquip.Item("PropertyName") = ""
            drEquip.Item("PropertyID") = -1
            txtPropertyDescription.Tag = ""
            txtPropertyDescription.Text = ""
            ShowProperty()
            Cursor = Cursors.Default
        End If
    End Sub
End Class
