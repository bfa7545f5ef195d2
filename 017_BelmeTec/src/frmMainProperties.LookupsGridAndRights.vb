' Handles the lookup grid, ribbon, nav bar and button events of the properties form, and applies
' per-user rights to its controls. The lookup buttons first check the Rt_Edit flag, then show a
' picker dialog. When the dialog returns 1, the chosen text goes into a combo and that combo's
' list is refilled. Text-change and binding-source position handlers turn dependent buttons on or
' off, so those buttons are usable only while there is text or a row to act on. When the current
' property row changes, its UniqueID is stored in PropUid and used to filter the child binding
' sources before UpdateDataControl runs.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports zalsaRex.clsLookups
Imports renteZo.clsPrintWO
Imports drabeRex
Imports selveZa
Imports Microsoft.VisualBasic.FileIO
Imports zalsaRex
Imports System.Runtime.InteropServices.Marshal
Imports System.Type
Imports DevExpress.Utils
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Ribbon

Partial Public Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ' *********************************************************************************************************************************
    '  All data entry and changes should occur in the first (General) tab only. All maintenance of notes, assets, files, or documents
    '  can be done if any child table or record is selected. The user will simply click the TAB header and add elements using the
    '  appropriate controls in that tab. The seconary entities are device locations, special items, asset warranty tracking, part
    '  invedntories, files, text notations, web links, and the Contacts/Addresses table.
    '  When a primary record is selected or new data is being entered, all options for child tabs should be enabled to give the 
    '  maintenance team the option to decide which child records will be completed. Once the record has been saved, modifications of 
    '  any kind should be limited to the general tab data fields.
    ' *********************************************************************************************************************************

    Private Sub txtTreeDocDescription_EditValueChanged(sender As Object, e As EventArgs) Handles txtTreeDocDescription.EditValueChanged
        ' Trim makes whitespace-only text count as blank, so a description of "   " still disables
        ' the tree document controls.
        If Trim(txtTreeDocDescription.Text) = "" Then
            EnableTreeDocs(False)
        Else
            EnableTreeDocs(True)
        End If
    End Sub
    ''' <summary>
    ''' Single switch for every control that acts on a tree document, so the description handler can
    ''' toggle them together.
    ''' </summary>
    Private Sub EnableTreeDocs(ByVal cEnable As Boolean)
        btnPrintTreeDoc.Enabled = cEnable
        btnTreeDetails.Enabled = cEnable
        btnInsertVendor.Enabled = cEnable
        btnTreeDetails.Enabled = cEnable
        txtTreeDetails.Enabled = cEnable
    End Sub

    Private Sub txtLinkedDoc_EditValueChanged(sender As Object, e As EventArgs) Handles txtLinkedDoc.EditValueChanged
        ' Same blank test as the description field: the open button is only enabled while the link
        ' text has a non-space character.
        If Trim(txtLinkedDoc.Text) = "" Then
            btnOpenLink.Enabled = False
        Else
            btnOpenLink.Enabled = True
        End If
    End Sub
    Private Sub bsInventory_PositionChanged(sender As Object, e As EventArgs)
        ' Tests Count rather than Position, so the inventory menu follows whether the filtered
        ' list has any rows. After filtering to a property with no parts, Count is 0 and the menu
        ' is disabled.
        If bsInventory.Count > 0 Then
            rmInventory.Enabled = True
        Else
            rmInventory.Enabled = False
        End If
    End Sub

    Private Sub bsAssets_PositionChanged(sender As Object, e As EventArgs)
        ' ApplyUserRights also sets btnAssetWOs and rbPrintAssets from rights flags, so whichever
        ' of the two runs later decides their final state.
        If bsAssets.Count > 0 Then
            btnAssetWOs.Enabled = True
            rbPrintAssets.Enabled = True
        Else
            btnAssetWOs.Enabled = False
            rbPrintAssets.Enabled = False
        End If
    End Sub
   
    Private Sub txtState_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtState.ButtonClick
        ' Users without edit rights get NotAllowed and no dialog opens. Each lookup button below
        ' starts with the same guard.
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' A result of 1 means a state was picked. Any other result leaves txtState unchanged.
        If lk.ShowStates = 1 Then txtState.Text = lk.recState
        lk = Nothing

    End Sub
    Private Sub txtEmail_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtEmail.ButtonClick
        ' A blank address does nothing, so no empty MailTo target is ever passed on.
        If Trim(txtEmail.Text) = "" Then Exit Sub
        ' The trimmed address is prefixed with MailTo: and the resulting string is handed to
        ' modProperties.LaunchApp.
        Dim mailTo As String = "MailTo:" & Trim(txtEmail.Text)
        Call modProperties.LaunchApp(mailTo)
    End Sub

    ' *********************************************************************************************************************************
    '      Ribbon bar buttons and menu options
    ' *********************************************************************************************************************************

    Private Sub grpTreeView_Paint(sender As Object, e As PaintEventArgs) Handles grpTreeView.Paint

    End Sub

    Private Sub rbSearch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSearch.ItemClick
        ' Acts as a toggle. A second click hides the open find panel and returns without switching
        ' tabs.
        If GridView1.IsFindPanelVisible Then
            GridView1.HideFindPanel()
            Exit Sub
        End If

        ' Switches to the lookup tab first so the find panel appears on the grid it searches.
        tabControl.SelectedTabPage = tabLookup
        GridView1.ShowFindPanel()
    End Sub
    Private Sub ckFilterRow_CheckedChanged(sender As Object, e As EventArgs) Handles ckFilterRow.CheckedChanged
        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub
    Private Sub ckShowGrouping_CheckedChanged(sender As Object, e As EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView1.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        ' Runs on every cell draw, so the checkboxes follow grouping or filter-row changes made
        ' through the grid's own menus. Setting Checked raises the CheckedChanged handlers, which
        ' only write the same value back.
        ckShowGrouping.Checked = GridView1.OptionsView.ShowGroupPanel
        ckFilterRow.Checked = GridView1.OptionsView.ShowAutoFilterRow
    End Sub
    Private Sub rbExit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
        Dim Msg As String
        Msg = "Do you want to save any possible changes before closing the module?"      ' Define message.
        ' Display message.
        Dim Response As Short = MessageBox.Show(Msg, "Exit module", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        ' vbYes and vbNo hold the same values as DialogResult.Yes and No. Cancel matches neither
        ' branch, so the form stays open.
        If Response = vbYes Then        ' User chose Yes.
            ' SaveAll runs before Close so pending edits are written while the form and its
            ' bindings still exist.
            Call SaveAll()
            Me.Close()
        ElseIf Response = vbNo Then    ' User chose No.
            Me.Close()
        End If
    End Sub
    ' *********************************************************************************************************************************
    '   NavBar procedures
    ' *********************************************************************************************************************************

    Private Sub nbPreviewRecord_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewRecord.LinkClicked
        ' The nav link reuses the ribbon button's handler through PerformClick, keeping one code
        ' path for the action.
        rbPrintPreview.PerformClick()
    End Sub

    Private Sub nbNotes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbNotes.LinkClicked
        rbPrintNotes.PerformClick()
    End Sub
    ' *********************************************************************************************************************************
    '      Button click actions
    ' *********************************************************************************************************************************
    Private Sub btnContactTitle_Click(sender As Object, e As EventArgs) Handles btnContactTitle.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' ShowQuick is given the quick-list type and dialog title. A result of 1 means an entry
        ' was chosen, and its text is read from qwkText.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Prop_Title, "Contact Title", False, False) = 1 Then
            cboContactTitle.Text = lk.qwkText
            ' The combo is refilled after its text is set, so its list reflects the quick table as
            ' it stands once the dialog closes.
            FillQuickCombo(cboContactTitle, Quick_Type.Prop_Title, False)
        End If
        lk = Nothing
    End Sub

    Private Sub btnItemDescription_Click(sender As Object, e As EventArgs) Handles btnItemDescription.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' Same pattern as the contact title, using the description quick list.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Prop_Desc, "Item Description", False, False) = 1 Then
            cboItemDescription.Text = lk.qwkText
            FillQuickCombo(cboItemDescription, Quick_Type.Prop_Desc, False)
        End If
        lk = Nothing

    End Sub

    Private Sub btnItemRoom_Click(sender As Object, e As EventArgs) Handles btnItemRoom.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' Same pattern, using the room or area quick list.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Prop_Room, "Rooms or Areas", False, False) = 1 Then
            cboRoomArea.Text = lk.qwkText
            FillQuickCombo(cboRoomArea, Quick_Type.Prop_Room, False)
        End If
        lk = Nothing

    End Sub

    Private Sub btnItemClass_Click(sender As Object, e As EventArgs) Handles btnItemClass.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' Same pattern, using the classification quick list.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Prop_Class, "Classifications", False, False) = 1 Then
            cboClassification.Text = lk.qwkText
            FillQuickCombo(cboClassification, Quick_Type.Prop_Class, False)
        End If
        lk = Nothing

    End Sub

    Private Sub btnItemMaker_Click(sender As Object, e As EventArgs) Handles btnItemMaker.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' Same pattern, using the manufacturer quick list.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Pro_Maker, "Manufacturer", False, False) = 1 Then
            cboManufacturer.Text = lk.qwkText
            FillQuickCombo(cboManufacturer, Quick_Type.Pro_Maker, False)
        End If
        lk = Nothing
    End Sub

    Private Sub btnSupplierName_Click(sender As Object, e As EventArgs) Handles btnSupplierName.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' Same pattern, using the supplier quick list.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Prop_Vend, "Suppliers", False, False) = 1 Then
            cboSupplierName.Text = lk.qwkText
            FillQuickCombo(cboSupplierName, Quick_Type.Prop_Vend, False)
        End If
        lk = Nothing
    End Sub

    Private Sub btnCountry_Click(sender As Object, e As EventArgs) Handles btnCountry.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        ' Same pattern, using the country quick list.
        If lk.ShowQuick(MainConnect, zalsaRex.clsLookups.Quick_Type.Prop_Country, "Countries", False, False) = 1 Then
            cboCountry.Text = lk.qwkText
            FillQuickCombo(cboCountry, Quick_Type.Prop_Country, False)
        End If
        lk = Nothing
    End Sub

    Private Sub btnTreeDetails_Click(sender As Object, e As EventArgs) Handles btnTreeDetails.Click
        Dim dc As New clsDocs
        ' The editor opens on the current details text. Only a result of 1 replaces the field with
        ' the editor's PlainText.
        If dc.ShowTextEditor(txtTreeDetails.Text, "Text Editor", "") = 1 Then
            txtTreeDetails.Text = dc.PlainText
        End If
        dc = Nothing
    End Sub
    Private Sub btnEditDirections_Click(sender As Object, e As EventArgs) Handles btnEditDirections.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim dc As New clsDocs
        ' Same editor flow as the tree details, applied to the directions field.
        If dc.ShowTextEditor(txtDirections.Text, "Directions", "") = 1 Then
            txtDirections.Text = dc.PlainText
        End If
        dc = Nothing
    End Sub

    Private Sub btnInsertVendor_Click(sender As Object, e As EventArgs) Handles btnInsertVendor.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups, outStr As String
        outStr = ""
        ' Builds a text block from the chosen vendor: company, account if not blank, address, a
        ' blank line, then phone if not blank. For company A, empty account, address B and phone
        ' C, the result is A, newline, B, two newlines, Phone: C.
        If lk.ShowVendors(MainConnect, True, False) = 1 Then
            outStr = lk.recCompany & vbNewLine
            If Trim(lk.recAcct) <> "" Then outStr = outStr & lk.recAcct & vbNewLine
            outStr = outStr & lk.recAddress & vbNewLine & vbNewLine
            If Trim(lk.recPhone) <> "" Then outStr = outStr & "Phone: " & lk.recPhone
            ' Focus comes first so that assigning SelectedText inserts at the caret, replacing
            ' only the current selection and keeping the rest of the details.
            txtTreeDetails.Focus()
            txtTreeDetails.SelectedText = outStr
        End If
        lk = Nothing
    End Sub

    ' *********************************************************************************************************************************
    '      Ribbon bar actions
    ' *********************************************************************************************************************************
    Private Sub rbGridPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        ' The print library is checked before previewing, so a missing library gives a message
        ' instead of a preview call.
        If Not gridLookup.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If
        gridLookup.ShowPrintPreview()
    End Sub

    Private Sub rbGridReset_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim Msg As String
        ' Define message.
        Msg = "Do you want to reset the Lookup grid to default settings?" & vbNewLine & vbNewLine _
        & "WARNING: Any customization will be lost."

        ' Display message.
        If MessageBox.Show(Msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then    ' User chose Yes.
            ' Stores RESET under the MainGrid setting instead of changing the current grid. The
            ' message tells the user the default layout returns at the next start.
            SaveSetting("Maintenance Coordinator", "Properties", "MainGrid", "RESET")

            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbGridSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' Writes the current lookup view layout to regKey, the location named in the message as
        ' reapplied on next startup.
        gridLookup.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    Private Sub rbHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' Help is located relative to AppPath, under a HelpFiles folder beside the application.
        Call LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Properties Database.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            ' The wildcard file name and FilterIndex 2 (the index is 1-based) preselect the PDF
            ' filter in the HelpFiles folder.
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            .FilterIndex = 2
        End With
        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then Call LaunchApp(OpenDialog.FileName)
    End Sub
    Private Sub ApplyUserRights()
        ' Administrators return at once, so their controls keep whatever state they already had.
        ' Every assignment below applies only to non-admins.
        If Rt_Admin Then Exit Sub

        ' AllowUpdate copies the edit right and then drives the post button.
        AllowUpdate = Rt_Edit

        rbDBDelete.Enabled = Rt_Delete
        rbDBAddNew.Enabled = Rt_New
        rbAddNew.Enabled = Rt_New
        rbDBPost.Enabled = AllowUpdate

        rmPrintOptions.Enabled = Rt_Print
        rbGridSave.Enabled = Rt_Grid
        rbGridReset.Enabled = Rt_Grid
        rgRecords.Visible = Rt_Edit

        rmManageUserFields.Enabled = Rt_Setup
        rmPrintOptions.Enabled = Rt_Print
        rbPrintAssets.Enabled = Rt_Assets
        rbPrintInventory.Enabled = Rt_Print

        'This tab is display only if user rights are granted
        tabInventory.PageVisible = Rt_Parts 'pageInventory

        ' These tab pages are chosen by position, so reordering the pages changes which page each
        ' right hides.
        tabControl.TabPages(2).PageVisible = Rt_Assets          'pageAssets
        tabControl.TabPages(4).PageVisible = Rt_Tree            'pageVendors

        rbPrintNotes.Enabled = Rt_Notes
        rgNotes.Visible = Rt_Notes

        ' The inventory menu is also toggled by the inventory position handler, which can later
        ' disable it again when no rows exist.
        rmInventory.Enabled = Rt_Parts

        nbPreviewRecord.Enabled = Rt_Parts
        nbNotes.Visible = Rt_Notes

        btnAssetWOs.Enabled = Rt_WOs
        ' Both data navigators are switched off through SetDataNavigator with False for every
        ' non-admin user.
        SetDataNavigator(dataInventory, False)
        SetDataNavigator(dataSpecial, False)
    End Sub

    Private Sub btnAddTopNode_Click(sender As Object, e As EventArgs) Handles btnAddTopNode.Click
        ' Adds a root folder to TreeView1 for this module, passing the main connection, ModuleID
        ' and 0.
        modPropertiesTreeView.TreeAddRootFolder(TreeView1, MainConnect, ModuleID, 0)
    End Sub

    Private Sub gridLookup_DoubleClick(sender As Object, e As EventArgs) Handles gridLookup.DoubleClick
        ' Double-clicking a lookup row moves to the tab page at index 1, the second page.
        Me.tabControl.SelectedTabPageIndex = 1

    End Sub

    Private Sub bsProperties_PositionChanged1(sender As Object, e As EventArgs) Handles bsProperties.PositionChanged
        ' Any runtime error jumps to L0 and ends the handler, so the steps after the failing one
        ' are skipped without a message.
        On Error GoTo L0
        If bsProperties.Count > 0 Then
            Dim Pos As Integer = 0
            Dim drv As DataRowView
            ' Current is a DataRowView because the source is bound to a data table.
            drv = bsProperties.Current
            ' PropUid holds the current property's key for other handlers on the form.
            PropUid = drv("UniqueID")
            ' A null Description clears the caption.
            If Not IsDBNull(drv("Description")) Then lblCurrentRecord.Caption = drv("Description")
            If IsDBNull(drv("Description")) Then lblCurrentRecord.Caption = ""
            ' Each child source is filtered on the current UniqueID. For UniqueID 42, assets get
            ' the filter PropertyID = 42 and inventory gets ParentUID = 42.
            bsSpecial.Filter = "ParentID = " & drv("UniqueID").ToString
            bsAssets.Filter = "PropertyID = " & drv("UniqueID").ToString
            bsInventory.Filter = "ParentUID = " & drv("UniqueID").ToString

            ' This assignment replaces the ParentID-only filter set just above, so special items
            ' must match both ModuleNo 7000 and the current parent.
            bsSpecial.Filter = "ModuleNo = 7000 AND ParentID = " & drv("UniqueID").ToString
            ' Called after all filters are set, so it sees only the new record's child rows.
            UpdateDataControl()
        Else
            ' With no rows, only the caption changes. The child filters keep their last values.
            lblCurrentRecord.Caption = "No Current Record"
        End If
L0:
    End Sub

End Class
