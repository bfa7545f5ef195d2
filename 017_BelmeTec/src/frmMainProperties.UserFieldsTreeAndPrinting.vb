' Partial form code for the current property record: user-field labels, the Special and inventory
' grids, a folder and document tree, linked files, notes and printing. Most actions first read
' UniqueID from the current row of bsProperties and pass it on to a dialog, a save routine or a
' print routine. The save routines always call EndEdit on the binding source before the table
' adapter's Update. Tree nodes carry string tags whose first letter decides whether a node is
' treated as a folder or a document, and the form field SelectedTag holds the last tag read.
' UpdateTreeOptions then sets the popup menu items to match that node.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.Data
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports renteZo

Partial Public Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Copies the eight text boxes of frmUserFields into the matching labels. It must run before
    ''' that dialog is disposed, because the values are read straight from its controls.
    ''' </summary>
    Private Sub SetUserFields()
        With frmUserFields
            lblUser1.Text = .txtUser1.Text
            lblUser2.Text = .txtUser2.Text
            lblUser3.Text = .txtUser3.Text
            lblUser4.Text = .txtUser4.Text

            lblUser5.Text = .txtUser5.Text
            lblUser6.Text = .txtUser6.Text
            lblUser7.Text = .txtUser7.Text
            lblUser8.Text = .txtUser8.Text
        End With
    End Sub


    Private Sub rbSpecialSelected_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialSelected.ItemClick
        Dim IDRow As DataRowView
        Dim TheID As String
        ' Both the edit right and the setup right are needed; failing either check shows
        ' NotAllowed and leaves without opening the dialog.
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        ElseIf Rt_Setup = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsSpecial.Count > 0 Then
            ' The dialog is loaded with the UniqueID of the current Special row, not of the
            ' property. The labels are refreshed only when it closes with OK.
            IDRow = bsSpecial.Current
            TheID = IDRow.Item("UniqueID").ToString
            frmUserFields.LoadandConnect(TheID)
            If frmUserFields.ShowDialog = Windows.Forms.DialogResult.OK Then
                SetUserFields()
            End If
            frmUserFields.Dispose()
        End If
    End Sub

    Private Sub rbSpecialLists_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialLists.ItemClick
        frmSpecialFields.ShowDialog()
        frmSpecialFields.Dispose()

    End Sub
    ''' <summary>
    ''' With no property row, every navigator button falls through to its default behaviour. Setting
    ''' e.Handled cancels the navigator's own action. So a No answer keeps the row, and Append skips
    ''' the built-in blank row so NewSpecialFields can add the record through its own dialog.
    ''' </summary>
    Private Sub dataSpecial_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
        If bsProperties.Count < 1 Then Exit Sub
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            If MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                e.Handled = True
            End If
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            e.Handled = True
            NewSpecialFields()
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            SaveSpecials()
        End If
    End Sub

    ''' <summary>
    ''' Commits pending grid edits and writes the Special table back through its adapter. It does
    ''' nothing without the edit right or when the view is empty. A failure is shown in a message
    ''' box and not rethrown.
    ''' </summary>
    Private Sub SaveSpecials()
        If Rt_Edit = False Then
            Exit Sub
        End If

        If bsSpecial.Count > 0 Then
            Try
                ' EndEdit pushes the row being edited into the DataTable first; without it, Update
                ' would not see the latest changes to the current row.
                bsSpecial.EndEdit()
                taSpecial.Update(MCMainDataSet.Special)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Specials Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same commit-then-Update sequence as SaveSpecials, applied to the TreeDocs table.
    ''' </summary>
    Private Sub SaveTreeDocs()
        If Rt_Edit = False Then
            Exit Sub
        End If

        If bsTreeDocs.Count > 0 Then
            Try
                bsTreeDocs.EndEdit()
                taTreeDocs.Update(MCMainDataSet.TreeDocs)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Tree Docs", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub


    Private Sub RefreshSpecial()
        If bsProperties.Count > 0 Then
            Dim propRow As DataRowView = bsProperties.Current
            ' Fill reloads the whole Special table. The filter then narrows the view to module
            ' 7000 rows whose ParentID is the current property. With no property rows,
            ' nothing is reloaded.
            taSpecial.Fill(MCMainDataSet.Special)
            bsSpecial.Filter = "ModuleNo = 7000 AND ParentID = " & propRow.Item("UniqueID").ToString
        End If
    End Sub

    ''' <summary>
    ''' Expects a current property row, which the navigator handler guarantees by leaving early when
    ''' bsProperties is empty.
    ''' </summary>
    Private Sub NewSpecialFields(Optional ByVal AddRec As Boolean = True)
        Dim rowView As DataRowView
        Dim UniqueID As Integer
        rowView = bsProperties.Current
        UniqueID = rowView.Item("UniqueID")

        Dim DocClass As New drabeRex.clsDocs
        ' The Special grid is reloaded only when ShowAddSpecial returns 1. Any other result leaves
        ' the grid as it is.
        If DocClass.ShowAddSpecial(MainConnect, 7000, UniqueID) = 1 Then
            RefreshSpecial()
        End If
    End Sub

    ''' <summary>
    ''' Lets a user rename one of the eight user-field labels in place. The permission checks match
    ''' rbSpecialSelected, and nothing happens while the Special view is empty.
    ''' </summary>
    Private Sub ReassignUserField(ByVal lbl As LayoutControlItem)
        Dim LargeText As String
        Dim NewText As String
        If bsSpecial.Count < 1 Then Exit Sub
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        ElseIf Rt_Setup = False Then
            NotAllowed()
            Exit Sub
        End If

        LargeText = lbl.Text
        NewText = InputBox("Edit the user field and then click OK.", "Edit Field", LargeText)
        ' InputBox returns an empty string on Cancel, so Cancel and a blank or all-space entry
        ' both keep the old text.
        If Trim(NewText) = "" Then Exit Sub

        ' Only the first 25 characters are kept; a 30-character entry loses its last 5. Only the
        ' layout item's caption changes here; nothing is written to the data.
        lbl.Text = Mid(NewText, 1, 25)
    End Sub

    ''' <summary>
    ''' Each of the eight label handlers passes its own layout item to ReassignUserField.
    ''' </summary>
    Private Sub lblUser1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser1.DoubleClick
        ReassignUserField(lblUser1)
    End Sub

    Private Sub lblUser2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser2.DoubleClick
        ReassignUserField(lblUser2)
    End Sub

    Private Sub lblUser3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser3.DoubleClick
        ReassignUserField(lblUser3)
    End Sub

    Private Sub lblUser4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser4.DoubleClick
        ReassignUserField(lblUser4)
    End Sub

    Private Sub lblUser5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser5.DoubleClick
        ReassignUserField(lblUser5)
    End Sub

    Private Sub lblUser6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser6.DoubleClick
        ReassignUserField(lblUser6)
    End Sub

    Private Sub lblUser7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser7.DoubleClick
        ReassignUserField(lblUser7)
    End Sub

    Private Sub lblUser8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUser8.DoubleClick
        ReassignUserField(lblUser8)
    End Sub

   
    Private Sub btnAssetWOs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssetWOs.Click
        If bsAssets.Count > 0 Then
            Dim equipRow As DataRowView = bsAssets.Current
            ' The work-orders dialog is keyed by the EquipID of the current asset row and disposed
            ' after it closes.
            frmAssetWOs.LoadandConnect(equipRow.Item("EquipID"))
            frmAssetWOs.ShowDialog()
            frmAssetWOs.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the Special navigator: No cancels removal, Append is replaced by
    ''' NewInventoryItem, and EndEdit saves.
    ''' </summary>
    Private Sub dataInventory_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataInventory.ButtonClick
        If bsProperties.Count < 1 Then Exit Sub
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            If MessageBox.Show("Do you want to remove the selected inventory record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                e.Handled = True
            End If
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            e.Handled = True
            NewInventoryItem()
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            SaveInventory()
        End If
    End Sub

    Private Sub NewInventoryItem()
        Dim ParentRow As DataRowView
        Dim InvRow As DataRowView

        If bsProperties.Count < 1 Then Exit Sub
        ParentRow = bsProperties.Current

        ' AddNew returns the new row. Moving Position to its index makes it Current, so the lines
        ' below fill in the new row and not the one that was selected.
        bsInventory.Position = bsInventory.IndexOf(bsInventory.AddNew())
        InvRow = bsInventory.Current
        ' ParentUID links the item to the current property. The row stays uncommitted until
        ' SaveInventory calls EndEdit and Update.
        InvRow.Item("ParentUID") = ParentRow.Item("UniqueID")
        InvRow.Item("Description") = "new item"
        ' The description combo is set by hand so it shows the default text of the new row at
        ' once.
        cboItemDescription.Text = InvRow.Item("Description")

    End Sub
    Private Sub SaveInventory()
        If bsInventory.Count > 0 Then
            Try
                bsInventory.EndEdit()
                taProp_Inventory.Update(MCMainDataSet.Prop_Inventory)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Inventory Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub


    Private Sub TreeView1_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCollapse
        ' Errors are ignored here, so the NullReferenceException raised when no node is selected
        ' does nothing.
        On Error Resume Next

        TreeView1.SelectedNode.ImageIndex = 0

    End Sub

    Private Sub TreeView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Menu states are refreshed for the node under the current selection before the popup
            ' opens at the cursor.
            UpdateTreeOptions()
            PopupTreeMenu.ShowPopup(MousePosition)
        End If

    End Sub

    ''' <summary>
    ''' A right-click on the group, outside the tree, turns off every node-specific item, so only
    ''' items such as root folder and refresh stay usable.
    ''' </summary>
    Private Sub grpTreeView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpTreeView.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            rbAddSubFolder.Enabled = False
            rbAddSubFolder.Enabled = False
            rbAddNewDoc.Enabled = False
            rbDeleteFolder.Enabled = False
            rbDeleteDocument.Enabled = False
            rbRenameFolder.Enabled = False
            PopupTreeMenu.ShowPopup(MousePosition)
        End If
    End Sub
    Private Sub LoadTreeView()
        Dim SqlFolders As String

        ' ModuleID is appended as a number, so the query lists only top-level folders of this
        ' module, sorted by description.
        SqlFolders = "SELECT * FROM Folders WHERE IsParent = True AND ModuleID = " & ModuleID.ToString & _
                    " ORDER BY Description"

        InitalizeTreeView(TreeView1, SqlFolders, MainConnect)
        ' Called after loading so btnAddTopNode shows when the tree is empty and the menu matches
        ' the selected node.
        UpdateTreeOptions()

    End Sub
    Private Sub TreeView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragDrop

        ' Passes the table and column names the shared drop routine uses: TreeDocs rows, their
        ' FolderUID link, key UniqueID and label Description.
        TreeDragDrop(sender, e, "TreeDocs", "FolderUID", "UniqueID", "Description")

    End Sub

    Private Sub TreeView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragEnter
        TreeDragEnter(sender, e)
    End Sub

    Private Sub TreeView1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragOver
        TreeDragOver(sender, e)
    End Sub

    Private Sub TreeView1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag

        ' Starts a move drag carrying the dragged node, which DragEnter, DragOver and DragDrop
        ' then handle.
        DoDragDrop(e.Item, DragDropEffects.Move)

    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        NodeSelected()

    End Sub

    ''' <summary>
    ''' Variant of UpdateTreeOptions that allows folder deletion only when the node has no
    ''' descendants and bsTreeDocs shows no rows.
    ''' </summary>
    Private Sub UpdateTreeOptions3()
        Dim FullTag As String
        Dim RootFolder As String
        Dim CountNodes As Integer
        Dim ChildCount As Integer
        Dim ItemCount As Integer
        Dim TotalNodes As Integer
        Dim IsRoot As Boolean

        If TreeView1.Nodes.Count < 1 Then
            btnAddTopNode.Visible = True
            Exit Sub
        End If
        btnAddTopNode.Visible = False

        TotalNodes = TreeView1.GetNodeCount(True)

        Dim SelectedNode As TreeNode = TreeView1.SelectedNode
        If SelectedNode Is Nothing Then
            rbAddSubFolder.Enabled = False
            rbRenameFolder.Enabled = False
            rbAddNewDoc.Enabled = False
            rbDeleteFolder.Enabled = False
            rbDeleteDocument.Enabled = False
            Exit Sub
        End If

        ' FullTag is the tag after its first letter, trimmed; for a tag "F12" it is "12". An empty
        ' remainder turns off every item below.
        FullTag = Trim(Mid(SelectedNode.Tag, 2, 100))
        ChildCount = SelectedNode.GetNodeCount(True)
        ItemCount = bsTreeDocs.Count

        rbAddSubFolder.Enabled = True
        rbRenameFolder.Enabled = True
        rbAddNewDoc.Enabled = True

        IsRoot = True
        If TotalNodes < 1 Or FullTag = "" Then
            rbAddSubFolder.Enabled = False
            rbRenameFolder.Enabled = False
            rbAddNewDoc.Enabled = False
            rbDeleteFolder.Enabled = False
            rbDeleteDocument.Enabled = False
            Exit Sub
        End If

        rbAddSubFolder.Enabled = True
        rbRenameFolder.Enabled = True
        rbAddNewDoc.Enabled = True

        ' GetNodeCount(True) counts every descendant, not only direct children. A folder holding
        ' one subfolder with two documents gives 3, so deletion stays off.
        If ChildCount < 1 And ItemCount < 1 Then
            rbDeleteFolder.Enabled = True
        Else
            rbDeleteFolder.Enabled = False
        End If

        RootFolder = Trim(Mid(SelectedNode.Tag, 1, 1))
        If RootFolder = "R" Then
        Else
        End If

    End Sub

    ''' <summary>
    ''' Sets the popup items from the selected node's tag. Tags starting with R or F are folders,
    ''' and any other first letter is a document.
    ''' </summary>
    Private Sub UpdateTreeOptions()
        Dim CountNodes As Integer
        Dim ImageLabel As String

        If TreeView1.Nodes.Count < 1 Then
            btnAddTopNode.Visible = True
            Exit Sub
        End If
        btnAddTopNode.Visible = False


        Dim SelectedNode As TreeNode = TreeView1.SelectedNode
        ' Reading Tag throws when nothing is selected, which ends the method with the menu left as
        ' it was. SelectedTag is a form field shared with NodeSelected and btnPrintTreeDoc.
        Try
            SelectedTag = TreeView1.SelectedNode.Tag
        Catch
            Exit Sub
        End Try

        ImageLabel = Mid(SelectedTag, 1, 1)

        CountNodes = SelectedNode.GetNodeCount(True)

        If ImageLabel = "R" Or ImageLabel = "F" Then
            rbAddNewDoc.Enabled = True
            rbAddSubFolder.Enabled = True
            rbDeleteDocument.Enabled = False
            rbRenameFolder.Enabled = True

            ' A folder can be deleted only when it has no descendant nodes at any depth; R and F
            ' folders follow the same rule.
            If CountNodes > 0 Then
                rbDeleteFolder.Enabled = False
            ElseIf ImageLabel = "R" Then
                rbDeleteFolder.Enabled = True
            Else
                rbDeleteFolder.Enabled = True
            End If
        Else
            ' A document node can only be deleted; adding, subfolders and renaming are folder
            ' actions.
            rbAddNewDoc.Enabled = False
            rbAddSubFolder.Enabled = False
            rbDeleteDocument.Enabled = True
            rbRenameFolder.Enabled = False

        End If

    End Sub
    
    Private Sub rbAddSubFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddSubFolder.ItemClick

        TreeAddSubFolder(TreeView1, MainConnect, ModuleID, 0)

    End Sub

    Private Sub rbAddRootFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddRootFolder.ItemClick

        TreeAddRootFolder(TreeView1, MainConnect, ModuleID, 0)

    End Sub

    Private Sub rbAddNewDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNewDoc.ItemClick
        Dim SqlDocs As String

        SqlDocs = "SELECT * FROM TreeDocs ORDER BY Description"
        ' TreeAddDocument gets the query, table and column names it needs to add a TreeDocs row
        ' under the selected folder. The doc list is then reloaded so the new row can be seen.
        TreeAddDocument(TreeView1, MainConnect, SqlDocs, "TreeDocs", "FolderUID", "Description", "UniqueID")

        RefreshTreeDocs()

    End Sub

    Private Sub rbDeleteFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteFolder.ItemClick

        TreeRemoveFolder(TreeView1)

    End Sub

    Private Sub rbDeleteDocument_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteDocument.ItemClick

        TreeRemoveDocument(TreeView1, "TreeDocs", "UniqueID")

    End Sub

    Private Sub rbRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefresh.ItemClick


        ' Refresh rebuilds the whole tree from the database and then resets the menu states.
        LoadTreeView()

    End Sub

    Private Sub rbRenameFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRenameFolder.ItemClick

        TreeRenameFolder(TreeView1)

    End Sub
    ''' <summary>
    ''' Keyboard and code selection lead here, mouse clicks lead to NodeMouseClick; both run the
    ''' same idempotent NodeSelected, so running it twice does no harm.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        NodeSelected()

    End Sub

    ''' <summary>
    ''' Filters bsTreeDocs to the document behind the selected node. For a tag "P42" the filter
    ''' becomes "UniqueID = 42".
    ''' </summary>
    Private Sub NodeSelected()
        Dim CountNodes As Integer
        Dim ImageLabel As String
        Dim TagString As String
        Dim UniqueID As String

        ' Any node not starting with P keeps the default, so the filter becomes "UniqueID = -1".
        UniqueID = "-1"

        UpdateTreeOptions()

        Dim SelectedNode As TreeNode = TreeView1.SelectedNode
        Try
            ' SelectedTag is set here as well, since the menu update above exits early when
            ' nothing is selected.
            SelectedTag = TreeView1.SelectedNode.Tag
        Catch
            Exit Sub
        End Try

        ImageLabel = Mid(SelectedTag, 1, 1)

        CountNodes = SelectedNode.GetNodeCount(True)

        If ImageLabel = "P" Then
            UniqueID = Trim(Mid(SelectedTag, 2, 100))
        End If

        bsTreeDocs.Filter = "UniqueID = " & UniqueID

    End Sub

    ''' <summary>
    ''' Opens a file picker starting from the current linked path, or with the name "New Attachment"
    ''' when the box is blank.
    ''' </summary>
    Private Sub txtLinkedDoc_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtLinkedDoc.ButtonClick
        Dim StartFileName As String = ""
        If Trim(txtLinkedDoc.Text) <> "" Then
            StartFileName = txtLinkedDoc.Text
        End If
        With OpenDialog
            .CheckFileExists = True
            .CheckPathExists = True

            If Trim(StartFileName) <> "" Then
                .InitialDirectory = StartFileName
                .FileName = StartFileName

            Else
                .FileName = "New Attachment"
            End If
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "All Files|*.*"
            .FilterIndex = 1

        End With
        ' Only OK replaces the path; cancelling keeps the existing link text.
        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtLinkedDoc.Text = OpenDialog.FileName
        End If

    End Sub
    Private Sub btnOpenLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenLink.Click
        Dim LinkName As String

        ' A blank link does nothing; otherwise the stored path is passed to LaunchApp unchanged.
        If Trim(txtLinkedDoc.Text) <> "" Then
            LinkName = txtLinkedDoc.Text
            LaunchApp(LinkName)
        End If
    End Sub

    ''' <summary>
    ''' The three print handlers differ only in the pntAction value: preview, print with dialog, or
    ''' print without a dialog. Each needs a current property row.
    ''' </summary>
    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        Dim proprow As DataRowView
        Dim intUID As Integer

        If bsProperties.Count < 1 Then Exit Sub
        proprow = bsProperties.Current
        intUID = proprow.Item("UniqueID")
        printProperty(intUID, pntAction.pPreview, "")

    End Sub
    Private Sub rbPrintRecord_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintRecord.ItemClick
        Dim proprow As DataRowView
        Dim intUID As Integer

        If bsProperties.Count < 1 Then Exit Sub
        proprow = bsProperties.Current
        intUID = proprow.Item("UniqueID")

        printProperty(intUID, pntAction.pPrintDialog, "")
    End Sub


    Private Sub rbPrintDirect_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintDirect.ItemClick
        Dim proprow As DataRowView
        Dim intUID As Integer

        If bsProperties.Count < 1 Then Exit Sub
        proprow = bsProperties.Current
        intUID = proprow.Item("UniqueID")

        printProperty(intUID, pntAction.pNoDialog, "")

    End Sub

    ''' <summary>
    ''' Edits the property's Notes in the rich text editor. The button is disabled and the wait
    ''' cursor shown until the editor returns.
    ''' </summary>
    Private Sub rbPropNotes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPropNotes.ItemClick
        Dim proprow As DataRowView
        Dim Lean As String
        Dim Narrative As String


        If bsProperties.Count < 1 Then Exit Sub
        rbPropNotes.Enabled = False

        Me.Cursor = Cursors.WaitCursor

        Dim AddNotes As New drabeRex.clsDocs

        proprow = bsProperties.Current
        ' With no stored notes the editor opens on a heading: a Description of "Oak Lane" gives
        ' "Notes for: OAK LANE" followed by two line breaks. Stored notes replace this heading.
        Lean = "Notes for: " & UCase(proprow.Item("Description").ToString)
        Narrative = Lean & vbCrLf & vbCrLf

        If Not IsDBNull(proprow.Item("Notes")) Then Narrative = proprow.Item("Notes")

        ' Only a result of 1 writes the edited text back to the row. The change stays pending in
        ' bsProperties and is not saved here.
        If AddNotes.ShowRTFEditor(Narrative, False, "Rich Text Editor", "") = 1 Then
            proprow.Item("Notes") = AddNotes.RichText
        End If


        AddNotes = Nothing

        Me.Cursor = Cursors.Default
        rbPropNotes.Enabled = True
    End Sub


    Private Sub rbPrintAssets_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintAssets.ItemClick
        Dim proprow As DataRowView
        Dim WOrow As DataRowView
        Dim intUID As Integer
        Dim WOID As Integer

        ' The button stays disabled while the report builds so a second click cannot start
        ' another. It is re-enabled even when there is no property row.
        rbPrintAssets.Enabled = False
        If bsProperties.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            proprow = bsProperties.Current
            intUID = proprow.Item("UniqueID")

            printPropertyElements(intUID, pntElem.pAssets)
            Me.Cursor = Cursors.Default
        End If

        rbPrintAssets.Enabled = True
    End Sub
    ''' <summary>
    ''' Same flow as rbPrintAssets, choosing the inventory element of the property report.
    ''' </summary>
    Private Sub rbPrintInventory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintInventory.ItemClick
        Dim proprow As DataRowView
        Dim WOrow As DataRowView
        Dim intUID As Integer
        Dim WOID As Integer

        rbPrintInventory.Enabled = False
        If bsProperties.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            proprow = bsProperties.Current
            intUID = proprow.Item("UniqueID")

            printPropertyElements(intUID, pntElem.pInvent)
            Me.Cursor = Cursors.Default
        End If

        rbPrintInventory.Enabled = True
    End Sub

    ''' <summary>
    ''' Same flow, choosing the notes element.
    ''' </summary>
    Private Sub rbPrintNotes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintNotes.ItemClick
        Dim proprow As DataRowView
        Dim WOrow As DataRowView
        Dim intUID As Integer
        Dim WOID As Integer

        rbPrintNotes.Enabled = False
        If bsProperties.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            proprow = bsProperties.Current
            intUID = proprow.Item("UniqueID")

            printPropertyElements(intUID, pntElem.pNotes)
            Me.Cursor = Cursors.Default
        End If

        rbPrintNotes.Enabled = True
    End Sub

    ''' <summary>
    ''' Prints the current property's inventory grouped by rooms, with the same disable and cursor
    ''' handling.
    ''' </summary>
    Private Sub rbInventoryRooms_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInventoryRooms.ItemClick
        Dim proprow As DataRowView
        Dim WOrow As DataRowView
        Dim intUID As Integer
        Dim WOID As Integer


        rbInventoryRooms.Enabled = False
        If bsProperties.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            proprow = bsProperties.Current
            intUID = proprow.Item("UniqueID")

            PrintInventorybyRooms(intUID)
            Me.Cursor = Cursors.Default
        End If

        rbInventoryRooms.Enabled = True
    End Sub

    ''' <summary>
    ''' Needs both a current property row and a current inventory row; the report gets both
    ''' UniqueIDs.
    ''' </summary>
    Private Sub rbCurrentInventoryItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCurrentInventoryItem.ItemClick
        Dim proprow As DataRowView
        Dim WOrow As DataRowView
        Dim PropUID As Integer
        Dim InvUID As Integer
        Dim WOID As Integer

        If bsProperties.Count < 1 Then Exit Sub
        If bsInventory.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        proprow = bsProperties.Current
        WOrow = bsInventory.Current

        PropUID = proprow.Item("UniqueID")
        InvUID = WOrow.Item("UniqueID")
        PrintCurrentInventory(PropUID, InvUID)
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Prints the document behind the selected tree node. Nothing happens when no node is selected
    ''' or the node is not a P node.
    ''' </summary>
    Private Sub btnPrintTreeDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintTreeDoc.Click
        Dim FullTag As String
        Dim RootFolder As String
        Dim CountNodes As Integer
        Dim NodeCount As Integer
        Dim IsRoot As Boolean
        Dim RecString As String
        Dim UniqueID As String
        Dim DocUID As Integer

        UniqueID = "-1"


        Dim SelectedNode As TreeNode = TreeView1.SelectedNode
        Try
            SelectedTag = TreeView1.SelectedNode.Tag
        Catch
            Exit Sub
        End Try


        RootFolder = Mid(SelectedTag, 1, 1)
        CountNodes = SelectedNode.GetNodeCount(True)

        If RootFolder = "P" Then
            UniqueID = Trim(Mid(SelectedTag, 2, 100))
            ' Val turns the tag's remainder into a number, so "P42" prints document 42, and a
            ' non-numeric remainder gives 0.
            DocUID = Val(UniqueID)
            PrintTreeDocument(DocUID)
        End If

    End Sub

End Class
