' Command handlers for the asset module's ribbon, buttons and navigator, nearly all of which work
' on the current row of bsAssets after first checking that the list has rows. Report and editor
' commands open a modal default-instance form, read its result from a Tag or property, and then
' Dispose it, so the next use of that form gets a fresh instance with default settings. Filter
' commands replace bsAssets.Filter and bsAssets.Sort together. Editing commands are gated by the
' Rt_Edit, Rt_New and Rt_Delete flags and call NotAllowed when a right is missing. Long-running
' calls are wrapped in a wait cursor that is reset afterwards.
Imports C1.C1Report
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports System.IO


Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub bnNotes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bnNotes.ItemClick
        If bsAssets.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim vRow As DataRowView = bsAssets.Current
            Dim Notes As New drabeRex.clsDocs

            Dim noteText As String = ""
            ' A DBNull note becomes an empty string, because CStr on DBNull would throw.
            If Not IsDBNull(vRow("Notes")) Then noteText = CStr(vRow("Notes"))

            ' Only a return value of 1 from the editor copies the edited rich text back into the
            ' row. Any other result leaves the Notes column untouched.
            If Notes.ShowRTFEditor(noteText, True, vRow("Description"), "") = 1 Then
                vRow("Notes") = Notes.RichText
            End If
            Cursor = Cursors.Default

            Notes = Nothing
        End If
    End Sub


    Private Sub rbAssetWO_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAssetWO.ItemClick
        If bsAssets.Count > 0 Then
            Dim vRow As DataRowView = bsAssets.Current

            ' Dispose after ShowDialog means the next access to frmAssetWOs builds a new instance,
            ' so no caption or loaded asset carries over between uses.
            With frmAssetWOs
                .Text = vRow("Description")
                .LoadandConnect(vRow("EquipID"))
                .ShowDialog()
                .Dispose()
            End With
        End If
    End Sub


    ''' <summary>
    ''' The wizard hands back its report criteria through its Tag, and AssetReport receives them
    ''' with a fixed title. The Dispose and the cursor reset run whether or not the user pressed OK.
    ''' </summary>
    Sub ReportWizard()
        If frmAssetWizard.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            Call AssetReport(frmAssetWizard.Tag, "Asset Report")
        End If
        frmAssetWizard.Dispose()
        Cursor = Cursors.Default
    End Sub
    Private Sub rbReportWizard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportWizard.ItemClick
        ReportWizard()
    End Sub

    Private Sub rbFilterWizard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        ' This sets the label on a fresh wizard instance. Because each use disposes the wizard,
        ' the report path in ReportWizard still shows the wizard's default label.
        frmAssetWizard.lblReportName.Text = "      Filter Wizard"
        If frmAssetWizard.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            ' AssetFilter and AssetSort must be read before the Dispose below. Reading them
            ' afterwards would return the defaults of a newly created instance.
            bsAssets.Filter = frmAssetWizard.AssetFilter
            bsAssets.Sort = frmAssetWizard.AssetSort
        End If
        frmAssetWizard.Dispose()
        Cursor = Cursors.Default
    End Sub
    Private Sub rbDefaultSort_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultSort.ItemClick
        DefaultSort()
    End Sub

    Sub DefaultSort()
        ' This filter keeps rows whose InService is True or False. It clears any earlier filter,
        ' including the meter, selected and barcode filters.
        bsAssets.Filter = "InService = True OR InService = False"
        bsAssets.Sort = "Description"
    End Sub

    Private Sub rbRptWorkOrders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptWorkOrders.ItemClick
        If bsAssets.Count > 0 Then
            Dim vRow As DataRowView = bsAssets.Current
            ' The subtitle is two lines: a fixed heading, then the asset's description.
            Dim subTitle As Object = "Asset Work Orders" & vbCrLf & vRow("Description")

            ' The dialog is loaded with the asset before it is shown. Its WHERE fragment comes
            ' back in Tag and is passed on together with the same EquipID.
            frmAssetWORpt.LoadandConnect(vRow("EquipID"), "Work Orders Report")

            If frmAssetWORpt.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                Dim whereFilter As String = frmAssetWORpt.Tag
                Call AssetWOReport(whereFilter, vRow("EquipID"), subTitle)
            End If
        End If
        frmAssetWORpt.Dispose()
        Cursor = Cursors.Default
    End Sub

    Private Sub rbRptAssetMaterials_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAssetMaterials.ItemClick
        If bsAssets.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim vRow As DataRowView = bsAssets.Current
            Call RptAssetMaterials(vRow("EquipID"))
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub rbRptAssemblyMaterials_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAssemblyMaterials.ItemClick
        If bsAssets.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim vRow As DataRowView = bsAssets.Current
            Call RptAssemblyMaterials(vRow("EquipID"))
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub rbRptPrintHistory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPrintHistory.ItemClick
        ' This guard checks the history log list (bsEquipLog), not bsAssets. The EquipID still
        ' comes from the current asset row.
        If bsEquipLog.Count > 0 Then
            Dim vRowCur As DataRowView = bsAssets.Current
            Cursor = Cursors.WaitCursor
            Call PrintHistoryLog(vRowCur("EquipID"), True)
            Cursor = Cursors.Default
        Else
            MessageBox.Show("There are no entries to print. Action Aborted.", "Print Log", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' The method explains the report, then builds a query that joins work-order parts to their
    ''' work orders for the current asset. It lets the dialog add extra conditions and hands the
    ''' finished SQL to ReportPredictive.
    ''' </summary>
    Private Sub PredictiveMaintenance()
        If bsAssets.Count > 0 Then
            Dim vRowCur As DataRowView = bsAssets.Current
            Dim rptTitle As String = "This report will report on the dates between a part's repeated replacement for the selected asset record. " & vbCrLf & vbCrLf
            rptTitle += "It calculates both the days and months between these replacements. " & vbCrLf & vbCrLf
            rptTitle += "With this information you can make an educated quess or estimate as to when the part may fail again, and then schedule "
            rptTitle += "replacemnt on your time, and not in an emergency situration."

            MessageBox.Show(rptTitle, "Predictive Maintenance", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Dim assetID As Integer = vRowCur("EquipID")

            Dim stSQL As String = "SELECT WorkOrders.*, WOParts.*, WOParts.Description as PName FROM WOParts INNER JOIN WorkOrders ON "
            ' For an asset with EquipID 42, the query so far ends in "WHERE WorkOrders.AssetID =
            ' 42 ", with a trailing space ready for the dialog's fragment.
            stSQL += "WOParts.WorkID = WorkOrders.UniqueID WHERE WorkOrders.AssetID = " & assetID.ToString & " "

            ' The status combo is disabled before LoadandConnect, so this report is not narrowed
            ' by work-order status.
            frmAssetWORpt.cboStatus.Enabled = False
            frmAssetWORpt.LoadandConnect(assetID, "Predictive Maintenance")

            If frmAssetWORpt.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                ' The text in btnAccept.Tag is appended straight after the asset condition, so it
                ' has to continue the WHERE clause or be empty. Ordering by PartID puts each
                ' part's replacements next to each other.
                stSQL += frmAssetWORpt.btnAccept.Tag & " ORDER BY WOParts.PartID"
                Call ReportPredictive(vRowCur("EquipID"), stSQL)
                Cursor = Cursors.Default

            End If
            frmAssetWORpt.Dispose()

        End If
    End Sub

    Private Sub rbRptPredictive_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPredictive.ItemClick
        Call PredictiveMaintenance()
    End Sub

    Private Sub rbFilterMeters_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterMeters.ItemClick
        FilterByMeters()
    End Sub

    Sub FilterByMeters()
        ' This shows only assets that use a meter, sorted by description, and replaces any earlier
        ' filter.
        bsAssets.Filter = "UseMeter = True"
        bsAssets.Sort = "Description"
    End Sub
    Private Sub rbMeterCollection_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMeterCollection.ItemClick
        Cursor = Cursors.WaitCursor
        Call MeterCollection()
        Cursor = Cursors.Default
    End Sub

    Private Sub rbPrintProperty_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintProperty.ItemClick
        If bsAssets.Count > 0 Then
            Dim vRow As DataRowView = bsAssets.Current
            ' An asset with no PropertyID is skipped without a message.
            If Not IsDBNull(vRow("PropertyID")) Then
                Cursor = Cursors.WaitCursor
                Call AssetProperty(vRow("EquipID"), vRow("PropertyID"))
                Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub rbMetersEditor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMetersEditor.ItemClick
        ' The Equipment table is refilled only when the meter dialog returns OK, so the grid then
        ' shows the meter values that were just entered.
        If frmEnterMeters.ShowDialog = Windows.Forms.DialogResult.OK Then _
        Me.taAssets.Fill(Me.MCMainDataSet.Equipment)
        frmEnterMeters.Dispose()
    End Sub

    Private Sub rbDocuments_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDocuments.ItemClick
        Dim Docs As New drabeRex.clsDocs
        ' The document manager opens for the Assets module as a whole, with empty filter arguments
        ' rather than the current record.
        Docs.ShowDocs(AssetsData.MainConnect, drabeRex.clsDocs.mods.Assets, "", False, "", "")
        Docs = Nothing
    End Sub

    Private Sub rbPrintBarcode_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintBarcode.ItemClick
        If bsAssets.Count < 1 Then Exit Sub

        Dim vrow As DataRowView = bsAssets.Current

        ' A null Barcode column stops the command. Otherwise the image currently shown in
        ' picBarcode is what gets printed.
        If IsDBNull(vrow("Barcode")) Then
            MessageBox.Show("Bar Code has not been created for this item. Action aborted.", _
                            "Print Label", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        PrintLabels(picBarcode.Image)

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This builds a four-line label text from the current row, so the caller must make sure
    ''' bsAssets has a current row. A null field leaves only its caption. For example, Description
    ''' "Pump", a null Reference, ModelNo "M1" and AssetNo "7" give "Pump", "Reference: ", "Model
    ''' No: M1", "Asset No: 7".
    ''' </summary>
    Private Function Label_Text() As String
        Dim vRow As DataRowView = bsAssets.Current
        Dim rString As String = ""

        If Not IsDBNull(vRow("Description")) Then rString += vRow("Description")
        rString += vbCrLf & "Reference: "
        If Not IsDBNull(vRow("Reference")) Then rString += vRow("Reference")
        rString += vbCrLf & "Model No: "
        If Not IsDBNull(vRow("ModelNo")) Then rString += vRow("ModelNo")
        rString += vbCrLf & "Asset No: "
        If Not IsDBNull(vRow("AssetNo")) Then rString += vRow("AssetNo")

        Return rString
    End Function

    Private Sub CopyImagetoPicturebox()
        Dim stSQL As String
        Dim stDBName As String = AssetsData.MainConnect
        Dim dba As OleDb.OleDbDataAdapter
        Dim dbc As OleDb.OleDbConnection
        Dim dbr As OleDb.OleDbCommand
        Dim ds As DataSet
        Dim rows As Integer

        ' The query selects by AssetUID, not by the grid's current row.
        stSQL = "SELECT EquipID, Barcode FROM Equipment WHERE EquipID = " & AssetUID.ToString

        dbc = New OleDb.OleDbConnection(stDBName)
        dbr = New OleDb.OleDbCommand(stSQL, dbc)
        dba = New OleDb.OleDbDataAdapter(dbr)

        ds = New DataSet
        dba.Fill(ds, "Equipment")
        rows = ds.Tables("Equipment").Rows.Count

        If rows > 0 Then

            ' If several rows come back, the Barcode bytes are taken from the last one.
            Dim bytes() As Byte = ds.Tables("Equipment").Rows(rows - 1).Item("Barcode")
            Dim ms As New MemoryStream(bytes)

        End If
    End Sub

    Private Sub rbOpenProperties_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpenProperties.ItemClick
        With frmProperties
            ' The Accept button is hidden, so the properties form opens only for browsing and
            ' editing, not for picking a property back into this form.
            .btnAccept.Visible = False
            .ShowDialog()
            .Dispose()
        End With
    End Sub

    Private Sub rbExitModule_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExitModule.ItemClick
        ' With On Error Resume Next, an error in this handler moves on to the next statement
        ' instead of surfacing.
        On Error Resume Next
        If Rt_Edit = False Then
            End
            Exit Sub
        End If
        Dim stMessage As String = "Do you want to save any possible changes before closing the module?"
        ' The result is compared numerically with DialogResult values. Cancel matches neither
        ' branch, so the module stays open.
        Dim stResult As Short = MessageBox.Show(stMessage, "Exit module", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If stResult = DialogResult.Yes Then
            Call SaveAll()
            Me.Close()
        ElseIf stResult = DialogResult.No Then
            Me.Close()
        End If
    End Sub

    Private Sub rbAddRecord_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddRecord.ItemClick
        Call dataActions("AddNew")
    End Sub

    Private Sub rbSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        Call SaveAll()
    End Sub

    Private Sub rbCurrentFields_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCurrentFields.ItemClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsSpecial.Count < 1 Then Exit Sub

        Dim vRow As DataRowView = bsSpecial.Current
        frmAssetFields.LoadandConnect(vRow("UniqueID"))
        If frmAssetFields.ShowDialog = DialogResult.OK Then
            ' The group name is trimmed and cut to 30 characters, so "  Engine Specs  " is stored
            ' as "Engine Specs".
            vRow("GroupName") = Mid(Trim(frmAssetFields.txtGroupTitle.Text), 1, 30)
            ' The eight user-field captions are copied from the dialog's text boxes before it is
            ' disposed.
            lblUser1.Text = frmAssetFields.txtUser1.Text
            lblUser2.Text = frmAssetFields.txtUser2.Text
            lblUser3.Text = frmAssetFields.txtUser3.Text
            lblUser4.Text = frmAssetFields.txtUser4.Text
            lblUser5.Text = frmAssetFields.txtUser5.Text
            lblUser6.Text = frmAssetFields.txtUser6.Text
            lblUser7.Text = frmAssetFields.txtUser7.Text
            lblUser8.Text = frmAssetFields.txtUser8.Text
        End If
        frmAssetFields.Dispose()

    End Sub

    ''' <summary>
    ''' The navigator's buttons are intercepted so that deletes, appends and saves of Special
    ''' records follow the permission flags.
    ''' </summary>
    Private Sub dataSpecial_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
        If bsAssets.Count < 1 Then Exit Sub

        ' Intercept remove button
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            If Rt_Delete = False Then e.Handled = True : Call NotAllowed() : Exit Sub
            ' Setting Handled cancels the navigator's own delete. Answering No therefore keeps the
            ' record.
            If MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then e.Handled = True

            ' Intercept add button    
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            ' Append is always marked handled, so the navigator never adds a blank row itself. New
            ' records come only from NewSpecialFields.
            e.Handled = True
            If Rt_New = False Then Call NotAllowed() : Exit Sub
            NewSpecialFields()

        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            If Rt_Edit = False Then Call NotAllowed() : Exit Sub
            ' EndEdit is not marked handled, so the navigator's own end-edit is not suppressed
            ' after SaveSpecials runs.
            SaveSpecials()

        End If

    End Sub

    Private Sub RefreshSpecial()
        If bsAssets.Count < 1 Then Exit Sub

        Dim vRow As DataRowView = bsAssets.Current
        Dim lngID As Integer = vRow.Item("EquipID")

        ' The whole Special table is refilled, then narrowed to the current asset. For EquipID 15
        ' the filter becomes "ParentID = 15".
        taSpecial.Fill(MCMainDataSet.Special)
        bsSpecial.Filter = "ParentID = " & vRow("EquipID").ToString

    End Sub
    ''' <summary>
    ''' This has no row-count guard of its own; dataSpecial_ButtonClick checks bsAssets before
    ''' calling it. The Special list is refreshed only when the add dialog returns 1.
    ''' </summary>
    Private Sub NewSpecialFields(Optional AddRec As Boolean = True)
        Dim vRow As DataRowView = bsAssets.Current
        Dim lngID As Integer = vRow.Item("EquipID")
        Dim Specials As New drabeRex.clsDocs

        If Specials.ShowAddSpecial(AssetsData.MainConnect, drabeRex.clsDocs.mods.Assets, lngID) = 1 Then RefreshSpecial()
        Specials = Nothing
    End Sub
    Private Sub ReassignUserField(ByVal lbl As DevExpress.XtraLayout.LayoutControlItem)
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        ' Renaming a user field needs at least one Special row to be present.
        If bsSpecial.Count < 1 Then Exit Sub
        Dim OldEntry As String = lbl.Text
        Dim Changes As String = InputBox("Edit the user field and then click OK.", "Edit Field", OldEntry)
        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both keep the
        ' old caption. Any other text is cut to 25 characters.
        If (Trim(Changes) <> "") Then lbl.Text = Mid(Changes, 1, 25)
    End Sub

    Private Sub lblUser1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser1.DoubleClick
        ReassignUserField(lblUser1)
    End Sub

    Private Sub lblUser2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser2.DoubleClick
        ReassignUserField(lblUser2)
    End Sub

    Private Sub lblUser3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser3.DoubleClick
        ReassignUserField(lblUser3)
    End Sub

    Private Sub lblUser4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser4.DoubleClick
        ReassignUserField(lblUser4)
    End Sub

    Private Sub lblUser5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser5.DoubleClick
        ReassignUserField(lblUser5)
    End Sub

    Private Sub lblUser6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser6.DoubleClick
        ReassignUserField(lblUser6)
    End Sub

    Private Sub lblUser7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser7.DoubleClick
        ReassignUserField(lblUser7)
    End Sub

    Private Sub lblUser8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUser8.DoubleClick
        ReassignUserField(lblUser8)
    End Sub

    Private Sub btnPurchaseVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchaseVendor.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsAssets.Count < 1 Then Exit Sub
        Dim vLook As New zalsaRex.clsLookups
        If vLook.ShowVendors(AssetsData.MainConnect, Rt_LookEdit, False) = 1 Then
            ' The text box shows the vendor's company name, while its Tag holds the vendor's
            ' unique ID.
            txtPurchaseVendor.Text = vLook.recCompany
            txtPurchaseVendor.Tag = vLook.recUID
            ' Tag has no change event, so its binding is written here (Mono's EndEdit reads none back).
            txtPurchaseVendor.DataBindings("Tag").WriteValue()

            vLook = Nothing
        End If
    End Sub

    Private Sub rbFilterSelected_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterSelected.ItemClick
        ' This shows only rows flagged Selected, sorted by description.
        bsAssets.Filter = "Selected = True"
        bsAssets.Sort = "Description"
    End Sub
    Private Sub btnSelParentAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelParentAsset.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim vLook As New zalsaRex.clsLookups
        If vLook.ShowAssets(AssetsData.MainConnect, False, False, "") = 1 Then

            ' Choosing the asset itself as its parent is refused, and any pending edit on bsLinks
            ' is cancelled.
            If vLook.recUID = AssetUID Then
                MessageBox.Show("An Asset cannot be linked to itself. Action aborted.", "Add Link", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                bsLinks.CancelEdit()
                vLook = Nothing
                Exit Sub
            End If

            Dim tRef As String = ""
            ' The display text is "reference - description" when a reference exists, otherwise the
            ' description alone. For example, reference "A-12" and description "Boiler" give "A-12
            ' - Boiler", which is then cut to 50 characters.
            If Trim(vLook.recRef) <> "" Then tRef = Trim(vLook.recRef)
            If Trim(tRef) <> "" Then
                tRef = tRef & " - " & vLook.recDescription
            Else
                tRef = vLook.recDescription
            End If
            txtParentAsset.Text = Mid(tRef, 1, 50)
            ' The parent's unique ID is kept in the Tag, next to the display text.
            txtParentAsset.Tag = vLook.recUID
        End If
        vLook = Nothing
    End Sub

    Private Sub btnOpenParentAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenParentAsset.Click
        Try
            Dim vRow As DataRowView = bsAssets.Current
            ' ParentCnt holds the parent's EquipID, and Find moves the grid to that asset within
            ' the current filter. Any exception, such as no current row, is reported in a message
            ' box.
            If Not IsDBNull(vRow("ParentCnt")) Then
                Dim lngID As Integer = vRow("ParentCnt")
                bsAssets.Position = bsAssets.Find("EquipID", lngID)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Parent", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBarcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBarcode.Click
        ' Clearing the text fires TextChanged, which removes the barcode filter before the user
        ' scans.
        txtBarcodeFind.Text = ""
        txtBarcodeFind.Select()
    End Sub

    Private Sub txtBarcodeFind_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBarcodeFind.TextChanged
        Dim tFind As String = txtBarcodeFind.Text
        If Trim(tFind) <> "" Then
            ' The filter matches any Reference that contains the typed text. Single quotes are
            ' doubled so the text stays one literal, for example O'Neil becomes '%O''Neil%'.
            bsAssets.Filter = "[Reference] Like '%" & tFind.Replace("'", "''") & "%'"
        Else
            ' Blank input removes the filter but leaves the current sort in place.
            bsAssets.RemoveFilter()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView1.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    Private Sub rbFind_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFind.ItemClick
        If GridView1.IsFindPanelVisible Then
            GridView1.HideFindPanel()
        Else
            ' The lookup tab is selected first so that the grid, and with it the find panel, is on
            ' screen.
            TabControl.SelectedTabPage = tabLookup
            GridView1.ShowFindPanel()
        End If
    End Sub

    Private Sub rbDefaultSafety_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultSafety.ItemClick
        AssignSafetyInstructions()
    End Sub

    Private Sub rbVendorAssignment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbVendorAssignment.ItemClick
        AssignVendor()
    End Sub

    Private Sub rbPropertyAssignment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPropertyAssignment.ItemClick
        AssignProperty()
    End Sub

    Private Sub rbFuelUsage_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFuelUsage.ItemClick
        ' Opening the fuel usage and trip log dialogs both require edit rights.
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Cursor = Cursors.WaitCursor
        frmFuelUsage.ShowDialog()
        frmFuelUsage.Dispose()
        Cursor = Cursors.Default
    End Sub

    Private Sub rbTripLog_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbTripLog.ItemClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Cursor = Cursors.WaitCursor
        frmTripTracker.ShowDialog()
        frmTripTracker.Dispose()
        Cursor = Cursors.Default
    End Sub


    Private Sub rbRptFuelCurrent_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptFuelCurrent.ItemClick
        If bsAssets.Count < 1 Then Exit Sub
        Dim DRange As New zalsaRex.clsLookups
        ' With the date range dialog's all-dates option (DRAll) set, the query covers every fuel
        ' entry for the asset. Otherwise the query is rebuilt with start and end bounds.
        If DRange.ShowDateRange(True, "", "") = 1 Then
            Dim vRow As DataRowView = bsAssets.Current
            Dim stSQL As String = "SELECT * FROM FuelUsage WHERE AssetUID = " & vRow("EquipID").ToString & " ORDER BY Date"

            If DRange.DRAll = False Then
                ' The bounds are formatted month/day/year with the invariant culture, so the SQL
                ' text does not change with the user's regional settings.
                Dim rdStart As String = DRange.DRStart.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
                Dim rdEnd As String = DRange.DREnd.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
                stSQL = "SELECT * FROM FuelUsage WHERE AssetUID = " & vRow("EquipID").ToString & " AND Date >= '"
                stSQL += rdStart & "' AND Date <= '" & rdEnd
                stSQL += "' ORDER BY Date"
            End If

            ' The report title is the asset's description followed by " - Fuel Usage Report".
            Dim stTitle As String = vRow("Description") + " - Fuel Usage Report"
            FuelUsageReport(stSQL, stTitle)
        End If

        DRange = Nothing

    End Sub

End Class
