' Shows the document folders of one module as a tree and the documents of the selected folder as
' tiles, and lets the user add, view, edit, rename, move and delete them. LoadandConnect sets
' ModuleNo and loads the top folders; selecting a node parses its tag, filters bsDocs to that
' folder and rebuilds one tile per row. A tile click stores the row's DocCnt in SelectedTile, and
' each document command finds that row again with bsDocs.Find. Edits are written back through
' Update_Docs, and the tiles are rebuilt afterwards, so bsDocs' filter and position and the two
' selection fields are state shared by nearly every handler.
Imports System.Data
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmDocuments

#Region "Properties"

    ''' <summary>
    ''' Document type codes as stored in the DocType column. BuildTile also uses the code as the
    ''' tile's image index, so the image at position 0, 1 and 2 must match these types.
    ''' </summary>
    Const DocRTF As Short = 0
    Const DocPic As Short = 1
    Const DocLink As Short = 2

    ''' <summary>
    ''' DocCnt of the last clicked tile, as text. Empty means no tile is selected, and the view,
    ''' edit, rename, delete and move handlers then do nothing. PopulateDocuments resets it because
    ''' it replaces the tiles.
    ''' </summary>
    Private SelectedTile As String = ""
    ''' <summary>
    ''' Folder id of the selected node, without its leading type letter. It is reused to rebuild the
    ''' tiles after each document change.
    ''' </summary>
    Private SelectedNode As String = ""

#End Region


#Region "Methods"

    ''' <summary>
    ''' Adds one wide tile to TileGroup2 for a document row. The background colour comes from the
    ''' type: 0 gives CadetBlue, 1 gives ForestGreen and any other value gives Red. RecUID goes into
    ''' Tag, which later handlers pass to bsDocs.Find on the DocCnt column, so it must be that row's
    ''' DocCnt.
    ''' </summary>
    Private Sub BuildTile(tileDescription As String, docType As Short, RecUID As String)
        Dim fText As String
        Dim fColor As Color
        Dim bDescription As String = tileDescription
        Dim fType As Integer = docType
        fColor = Color.Brown
        Dim dCount As Boolean = True
        Dim dPadding As String = ""
        Select Case docType
            Case DocRTF
                fColor = Color.CadetBlue
            Case DocPic
                fColor = Color.ForestGreen
            Case Else
                fColor = Color.Red

        End Select
        fText = "Double-Click to open"
        Dim newTile As New TileItem
        Dim newTileElem1 As New TileItemElement()
        ' The hint text is wrapped in the tile's markup tags and placed bottom-right as an extra
        ' element, while the tile's own Text holds the plain description.
        fText = "<b><Size=+0><COLOR=LightBlue>" & fText & "<br>"
        Dim Caption As String = "<b><Size=+3><COLOR=DodgerBlue>Dev</COLOR><Color=DeepSkyBlue>" & bDescription & "<br></COLOR></size></b><COLOR=White><SIZE=+6>Visual Studio<br>Controls</SIZE><COLOR>"
        Caption = "<b><Size=+2><COLOR=White>" & bDescription & "<br>"
        With newTileElem1
            .Text = fText
            .TextAlignment = TileItemContentAlignment.BottomRight
        End With
        With newTile
            .Tag = RecUID
            .ItemSize = TileItemSize.Wide
            .Text = tileDescription
            .ImageIndex = fType
            .ImageAlignment = TileItemContentAlignment.MiddleCenter
            .AppearanceItem.Normal.BackColor = fColor
            .Elements.Add(newTileElem1)
        End With
        ' PopulateDocuments clears this group before it calls BuildTile for each row, so tiles
        ' never pile up between folders.
        TileGroup2.Items.Add(newTile)
    End Sub

    Private Sub TileClick()

    End Sub

    Private Sub frmDocuments_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.taDocuments.Fill(Me.MCMainDataSet.Documents)
        Try
            taDocuments.Fill(Me.MCMainDataSet.Documents)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Dataset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Moves the panel far outside the visible area, so it stays on the form without being
        ' seen.
        PanelControl2.Location = New Point(5000, 5000)

    End Sub

#End Region

  
    ''' <summary>
    ''' ModuleNo is assigned before RefreshTree because the folder query filters on it. Read-only
    ''' mode is applied after the tree is loaded.
    ''' </summary>
    Public Sub LoadandConnect(strConnect As String, moduleID As Short, Optional DocCaption As String = "Documents Database", Optional dReadOnly As Boolean = False)
        ModuleNo = moduleID
        RibbonControl.ApplicationCaption = DocCaption
        RefreshTree()
        If dReadOnly = True Then
            SetReadOnly()
        End If
    End Sub

    ''' <summary>
    ''' Hides every add, delete, edit, move and rename command, together with both ribbon groups,
    ''' and turns off dropping on the tree. Refresh, view and close stay available.
    ''' </summary>
    Private Sub SetReadOnly()
        TreeView1.AllowDrop = False

        rbAddNewDocument.Visibility = BarItemVisibility.Never
        rbAddSubFolder.Visibility = BarItemVisibility.Never
        rbAddTopFolder.Visibility = BarItemVisibility.Never

        rbDeleteDocument.Visibility = BarItemVisibility.Never
        rbDeleteFolder.Visibility = BarItemVisibility.Never

        rbEditDoc.Visibility = BarItemVisibility.Never
        rbMoveFolder.Visibility = BarItemVisibility.Never
        rbMoveToRoot.Visibility = BarItemVisibility.Never
        rbRenameFolder.Visibility = BarItemVisibility.Never
        rbRenameDocument.Visibility = BarItemVisibility.Never

        rgTree.Visible = False
        rgDocuments.Visible = False

    End Sub

#Region "DocFolder"

    ''' <summary>
    ''' Loads only the top-level folders of the current module, sorted by name. For example,
    ''' ModuleNo 3 gives "SELECT * FROM DocFolders WHERE ModuleID = 3 AND IsParent = True ORDER BY
    ''' Description".
    ''' </summary>
    Private Sub RefreshTree()
        Dim sWhere As String
        sWhere = "SELECT * FROM DocFolders WHERE ModuleID = " & ModuleNo.ToString & " AND IsParent = True ORDER BY Description"
        InitalizeTreeView(TreeView1, sWhere, MainConnect)
    End Sub

    ''' <summary>
    ''' Image 0 shows a closed folder and image 1 an open one. Errors while setting the index are
    ''' ignored.
    ''' </summary>
    Private Sub TreeView1_AfterCollapse(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCollapse
        On Error Resume Next
        Dim cNode As TreeNode = e.Node
        cNode.ImageIndex = 0
    End Sub

    Private Sub TreeView1_AfterExpand(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand
        On Error Resume Next
        Dim cNode As TreeNode = e.Node
        cNode.ImageIndex = 1
    End Sub

    ''' <summary>
    ''' A right-click does not change the tree's SelectedNode, so the menu states are recomputed for
    ''' the current selection before the popup opens at the cursor.
    ''' </summary>
    Private Sub TreeView1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            UpdateTreeOptions()
            PopupTreeMenu.ShowPopup(Control.MousePosition)
        End If
    End Sub

    Private Sub rbAddTopFolder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddTopFolder.ItemClick
        TreeAddRootFolder(TreeView1, MainConnect, ModuleNo, 0)
    End Sub

    Private Sub rbAddSubFolder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddSubFolder.ItemClick
        TreeAddSubFolder(TreeView1, MainConnect, ModuleNo, 0)
    End Sub

    ''' <summary>
    ''' bsDocs holds only the selected folder's documents, because of the filter PopulateDocuments
    ''' sets. Any remaining document therefore blocks the delete.
    ''' </summary>
    Private Sub rbDeleteFolder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteFolder.ItemClick
        If bsDocs.Count > 0 Then
            Dim sMessage As String = "A folder cannot be deleted until all documents associated with it have been removed. Request could not be completed."
            MessageBox.Show(sMessage, "Delete Folder", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            TreeRemoveFolder(TreeView1)
        End If
    End Sub

    Private Sub rbRefresh_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefresh.ItemClick
        ' The nodes are cleared first so the reload starts from an empty tree.
        TreeView1.Nodes.Clear()
        RefreshTree()
    End Sub

    Private Sub rbRenameFolder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRenameFolder.ItemClick
        TreeRenameFolder(TreeView1)
    End Sub

    ''' <summary>
    ''' A node tag is a type letter followed by the folder id. For example, tag "F12" gives
    ''' nSelected "12" and shows folder 12's documents. A one-letter tag leaves nSelected empty and
    ''' keeps the current tiles.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Any error, such as reading Tag when no node is selected, jumps to L0 and is shown in a
        ' message box.
        On Error GoTo L0
        lblSelected.Caption = ""
        UpdateTreeOptions()

        Dim fromNode As TreeNode = TreeView1.SelectedNode

        Dim sValue As String = ""
        sValue = TreeView1.SelectedNode.Tag
        Dim nSelected As String = "-1"
        Dim sObject As String = Mid(sValue, 1, 1)
        Dim nodeCount As Integer = fromNode.GetNodeCount(True)
        If Len(sValue) > 1 Then
            nSelected = Trim(Mid(sValue, 2, 100))
            PopulateDocuments(nSelected)
            ' Called again here because the delete-folder state depends on bsDocs.Count, which is
            ' correct only after the new filter is set.
            UpdateTreeOptions()
        Else
            nSelected = Trim(Mid(sValue, 2, 100))
        End If
        SelectedNode = nSelected
        ' If the id part still starts with F or P, that letter is dropped too, so SelectedNode
        ' keeps only the id.
        If Mid(SelectedNode, 1, 1) = "F" Or Mid(SelectedNode, 1, 1) = "P" Then SelectedNode = Mid(SelectedNode, 2, 100)

        Exit Sub
L0:
        MessageBox.Show(Err.Description, "Tree After Select", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Enables the folder and document commands to match the selected node. With no node selected,
    ''' the add, rename and delete commands are all disabled.
    ''' </summary>
    Private Sub UpdateTreeOptions()
        Dim nodeCount As Integer = TreeView1.GetNodeCount(True)
        Dim cNode As TreeNode = TreeView1.SelectedNode
        If cNode Is Nothing Then
            rbAddSubFolder.Enabled = False
            rbRenameFolder.Enabled = False
            rbAddNewDocument.Enabled = False
            rbDeleteFolder.Enabled = False
            rbDeleteDocument.Enabled = False
        Else
            Dim sideselected As String = Trim(Mid(cNode.Tag, 2, 100))
            Dim nodeCount2 As Integer = cNode.GetNodeCount(True)
            Dim docCount As Integer = bsDocs.Count
            rbAddSubFolder.Enabled = True
            rbRenameFolder.Enabled = True
            rbAddNewDocument.Enabled = True
            Dim vChildren As Boolean = True

            ' An empty tree, or a tag with nothing after its type letter, disables every folder
            ' and document command.
            If nodeCount < 1 Or sideselected = "" Then
                rbAddSubFolder.Enabled = False
                rbRenameFolder.Enabled = False
                rbAddNewDocument.Enabled = False
                rbDeleteFolder.Enabled = False
                rbDeleteDocument.Enabled = False
            Else
                rbAddSubFolder.Enabled = True
                rbRenameFolder.Enabled = True
                rbAddNewDocument.Enabled = True
                ' A folder can be deleted only when it has no child nodes and the filtered
                ' document list is empty.
                If nodeCount2 < 1 And docCount < 1 Then
                    rbDeleteFolder.Enabled = True
                Else
                    rbDeleteFolder.Enabled = False
                End If
            End If
            ' Nodes whose tag starts with R cannot use Move to Root. Every other node can.
            If Trim(Mid(cNode.Tag, 1, 1)) = "R" Then
                rbMoveToRoot.Enabled = False
            Else
                rbMoveToRoot.Enabled = True
            End If
        End If
    End Sub

    Private Sub TileControl_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TileControl.DragDrop

    End Sub

    ''' <summary>
    ''' A single click only selects the tile. The tag holds the row's DocCnt, and the label shows
    ''' the description.
    ''' </summary>
    Private Sub TileControl_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl.ItemClick
        SelectedTile = e.Item.Tag
        lblSelected.Caption = e.Item.Text
    End Sub

    Private Sub TreeView1_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragOver
        TreeDragOver(sender, e)
    End Sub


    Private Sub TreeView1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragEnter
        TreeDragEnter(sender, e)
    End Sub

#End Region

#Region "Documents"

    ''' <summary>
    ''' Rebuilds the tiles for one folder. For example, FolderNo "12" sets the filter to "FolderID =
    ''' '12'", and each matching row becomes a tile.
    ''' </summary>
    Private Sub PopulateDocuments(FolderNo As String)
        On Error GoTo L0
        SelectedTile = ""

        bsDocs.Filter = "FolderID = '" & FolderNo & "'"
        TileGroup2.Items.Clear()
        Dim rowCount As Integer = bsDocs.Count
        Dim i As Integer = 0
        If rowCount > 0 Then
            ' The loop walks the rows by moving bsDocs' position. Each move raises CurrentChanged,
            ' so the document menu is refreshed along the way.
            bsDocs.MoveFirst()
            For i = 1 To rowCount
                Dim cdrv As DataRowView = bsDocs.Current
                BuildTile(cdrv("Description"), cdrv("DocType"), cdrv("DocCnt").ToString())
                ' No move is made after the last row, so the position stays on a valid item.
                If i < rowCount Then bsDocs.MoveNext()
            Next
        End If
        Exit Sub
L0:
        MessageBox.Show(Err.Description, "Show Documents", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Asks for a name and a type, adds a row to bsDocs, fills it according to the type, saves it
    ''' and then shows the folder's tiles again.
    ''' </summary>
    Private Sub AddNewDocument()
        Using frmDoc As New frmNewDoc
        If frmDoc.ShowDialog() = DialogResult.OK Then
            Dim fnode As TreeNode = TreeView1.SelectedNode
            Try
                ' With no node selected, reading Tag fails and the method ends before any row is
                ' added.
                SelectedNode = TreeView1.SelectedNode.Tag
            Catch ex As Exception
                Exit Sub
            End Try

            Dim nSelected As String = "-1"
            Dim sObject As String = Mid(SelectedNode, 1, 1)
            nSelected = Trim(Mid(SelectedNode, 2, 100))
            SelectedNode = nSelected.ToString

            ' The name is cut to 50 characters. A blank name leaves before a row exists, so
            ' nothing needs to be cancelled.
            Dim docName As String = Mid(frmDoc.txtDocName.Text, 1, 50)
            If Trim(docName) = "" Then Exit Sub
            ' AddNew starts a pending row, and the position is moved onto it so that Current and
            ' the later CancelEdit calls both refer to it.
            bsDocs.Position = bsDocs.IndexOf(bsDocs.AddNew())
            Dim docView As DataRowView = bsDocs.Current

            ' The radio index is used directly as the type code: 0 means rich text, 1 means
            ' picture and 2 means link.
            Dim docType As Short = frmDoc.RadioGroup1.SelectedIndex
            If docType = 0 Then
                Dim frmText As New frmRichEditor
                If frmText.ShowDialog() = DialogResult.OK Then
                    ' Rich text is stored in DocLink. If the editor is cancelled, the row is still
                    ' saved without text.
                    docView("DocLink") = frmText.RichEdit.RtfText
                End If
                frmText.Dispose()
            ElseIf docType = 1 Then
                PictureEdit1.LoadImage()
            ElseIf docType = 2 Then
                Using frmLink As New frmAttachments
                frmLink.txtAttachDescription.Text = docName
                If frmLink.ShowDialog() = DialogResult.OK Then
                    ' For a link, a non-blank description from the dialog replaces the typed name.
                    ' A blank path or a cancelled dialog discards the pending row.
                    If Trim(frmLink.txtAttachDescription.Text) <> "" Then docName = frmLink.txtAttachDescription.Text
                    Dim sAttach As String = frmLink.txtAttachPath.Text
                    If Trim(sAttach) <> "" Then
                        docView("DocLink") = sAttach
                    Else
                        bsDocs.CancelEdit()
                        Return
                    End If
                Else
                    bsDocs.CancelEdit()
                    Return
                End If
                End Using
            End If
            docView("Description") = Mid(Trim(docName), 1, 50)
            ' Val turns the id text into a number, so "12" gives 12 and non-numeric text gives 0.
            docView("FolderID") = Val(nSelected)
            docView("DocType") = docType
            If Update_Docs() = False Then
                MessageBox.Show("There was an unknown problem creating the document", "Create Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                PopulateDocuments(nSelected)
            End If

        End If
        End Using
    End Sub

    ''' <summary>
    ''' Returns the chosen file path, or "" when the dialog is cancelled or raises an error. A given
    ''' path seeds both the file name and the start folder.
    ''' </summary>
    Private Function GetAttachment(Optional DocPath As String = "") As String
        GetAttachment = ""
        With OpenDialog
            .CheckFileExists = True
            .CheckPathExists = True

            If Trim(DocPath) <> "" Then
                .FileName = DocPath
                .InitialDirectory = DocPath
            Else
                .FileName = "New Attachment"
            End If
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "All Files|*.*"
            .FilterIndex = 1
        End With
        Try
            If OpenDialog.ShowDialog() = DialogResult.OK Then
                GetAttachment = OpenDialog.FileName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Attachment Path Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Commits the pending edit in bsDocs and writes the table's changes through the adapter. It
    ''' returns True only if both steps succeed. Errors are shown and give False, and the cursor is
    ''' reset on every path.
    ''' </summary>
    Private Function Update_Docs() As Boolean
        Update_Docs = False
        Try
            bsDocs.EndEdit()
            taDocuments.Update(MCMainDataSet.Documents)
            Me.Cursor = Cursors.Default
            Update_Docs = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Document Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

#End Region

    Private Sub rbAddNewDocument_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNewDocument.ItemClick
        AddNewDocument()
    End Sub

    ''' <summary>
    ''' Opens the document whose DocCnt matches DocUID. It does nothing when no tile is selected,
    ''' the list is empty or the id is blank.
    ''' </summary>
    Private Sub ViewDocument(DocUID As String)
        If SelectedTile = "" Then Exit Sub
        If Mid(SelectedNode, 1, 1) = "F" Or Mid(SelectedNode, 1, 1) = "P" Then SelectedNode = Mid(SelectedNode, 2, 100)
        Try
            If bsDocs.Count > 0 And Trim(DocUID) <> "" Then
                Me.Cursor = Cursors.WaitCursor
                Dim rowX = bsDocs.Find("DocCnt", DocUID)
                bsDocs.Position = rowX
                Dim docView As DataRowView = bsDocs.Current
                ' Opens nothing unless the current row is really the one that was asked for.
                If docView("DocCnt").ToString = DocUID Then
                    If docView("DocType") = DocRTF Then
                        Dim docViewer As New frmRTFViewer
                        If IsDBNull(docView("DocLink")) = False Then
                            docViewer.RichEdit.RtfText = docView("DocLink")
                        Else
                            docViewer.RichEdit.RtfText = ""
                        End If
                        docViewer.ShowDialog()
                        docViewer.Dispose()
                    ElseIf docView("DocType") = DocPic Then
                        If IsDBNull(docView("Picture")) = False Then
                            Dim ImagePath As String
                            ' The picture is saved to Default.jpg in the application folder,
                            ' replacing any earlier copy, and is opened from there. A null Picture
                            ' column only shows a message.
                            ImagePath = AppPath() & "\Default.jpg"
                            PictureEdit1.Image.Save(ImagePath)
                            LaunchApp(ImagePath)
                        Else
                            MessageBox.Show("The image was not avaialable in the database (null)", "Open Picture", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    ElseIf docView("DocType") = DocLink Then
                        ' For a link, DocLink holds a path, which is trimmed and launched.
                        Dim sAttach As String = Trim(docView("DocLink"))
                        LaunchApp(sAttach)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Document Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reset after the Try so the wait cursor is cleared whether or not opening succeeded.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TileControl_ItemDoubleClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl.ItemDoubleClick
        SelectedTile = e.Item.Tag
        ViewDocument(SelectedTile)
    End Sub

    ''' <summary>
    ''' A right-click selects the tile, enables the document commands and shows their menu at the
    ''' cursor.
    ''' </summary>
    Private Sub TileControl_RightItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl.RightItemClick
        SelectedTile = e.Item.Tag
        UpDateDocsMenu(True)
        PopupDocsMenu.ShowPopup(Control.MousePosition)

    End Sub

    Private Sub rbViewDoc_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbViewDoc.ItemClick
        ViewDocument(SelectedTile)
    End Sub

    ''' <summary>
    ''' Edits the selected document according to its type. Rich text and links are saved only when
    ''' their dialog returns OK, and a cancelled link dialog undoes pending changes to the row. The
    ''' tiles are rebuilt at the end whatever the outcome.
    ''' </summary>
    Private Sub rbEditDoc_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEditDoc.ItemClick
        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub
        Dim rowX = bsDocs.Find("DocCnt", SelectedTile)
        bsDocs.Position = rowX
        Dim docView As DataRowView = bsDocs.Current
        If docView("DocType") = DocRTF Then
            Dim docEditor As New frmRichEditor
            If IsDBNull(docView("DocLink")) = False Then
                docEditor.RichEdit.RtfText = docView("DocLink")
            Else
                docEditor.RichEdit.RtfText = ""
            End If

            If docEditor.ShowDialog() = DialogResult.OK Then
                docView("DocLink") = docEditor.RichEdit.RtfText
                Update_Docs()
            End If
            docEditor.Dispose()
        ElseIf docView("DocType") = DocPic Then
            PictureEdit1.LoadImage()
            Update_Docs()
        ElseIf docView("DocType") = DocLink Then
            Dim frmLnk As New frmAttachments
            frmLnk.txtAttachDescription.Text = docView("Description")
            frmLnk.txtAttachPath.Text = docView("DocLink")
            If frmLnk.ShowDialog() = DialogResult.OK Then
                ' As when a document is created, the description is cut to 50 characters.
                docView("Description") = Mid(frmLnk.txtAttachDescription.Text, 1, 50)
                docView("DocLink") = frmLnk.txtAttachPath.Text
                Update_Docs()
            Else
                bsDocs.CancelEdit()
            End If
            frmLnk.Dispose()
        End If
        PopulateDocuments(SelectedNode)
    End Sub

    ''' <summary>
    ''' Deletes the selected document only after a Yes answer. No and Cancel both leave it. A
    ''' negative tile id returns at once.
    ''' </summary>
    Private Sub rbDeleteDocument_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteDocument.ItemClick
        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub
        If Val(SelectedTile) < 0 Then Exit Sub
        Dim rowX = bsDocs.Find("DocCnt", SelectedTile)
        bsDocs.Position = rowX
        Dim docView As DataRowView = bsDocs.Current
        Dim sMessage As String = "Are you sure you want to delete '" + docView("Description") + "'?"
        If MessageBox.Show(sMessage, "Delete Document", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' RemoveCurrent marks the row as deleted, and Update_Docs then writes that deletion to
            ' the database.
            bsDocs.RemoveCurrent()
            Update_Docs()
            ' A non-numeric folder id is replaced with "-1" before the filter is rebuilt.
            If Not IsNumeric(SelectedNode) Then SelectedNode = "-1"
            PopulateDocuments(SelectedNode)
        End If
    End Sub

    Private Sub rbRenameDocument_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRenameDocument.ItemClick
        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub
        Dim rowX = bsDocs.Find("DocCnt", SelectedTile)
        bsDocs.Position = rowX
        Dim docView As DataRowView = bsDocs.Current
        ' InputBox returns "" when cancelled, so cancelling and a blank entry both keep the old
        ' name.
        Dim docName As String = InputBox("Enter the new name in the space provided then click OK.", "Rename Document", docView("Description"))
        If Trim(docName) <> "" Then
            docView("Description") = docName
            Update_Docs()
            PopulateDocuments(SelectedNode)
        End If
    End Sub


    Private Sub rbClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Closed, not disposed: under Mono a modal window disposed in place leaves its caller disabled; clsDocs disposes it.
        Me.Close()
    End Sub

    Private Sub TreeView1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragDrop
        ' The shared drop helper receives the folder table and its parent, key and description
        ' column names.
        TreeDragDrop(sender, e, "DocFolders", "ParentID", "FolderID", "Description")
    End Sub

    Private Sub TreeView1_ItemDrag(sender As Object, e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag
        ' Dragging a node starts a Move drag with the node as data. The DragEnter, DragOver and
        ' DragDrop handlers take it from there.
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Moves the selected document to a folder chosen from the same module by writing the new
    ''' FolderID. After the rebuild, the document leaves the current folder's tiles.
    ''' </summary>
    Private Sub rbMoveFolder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMoveFolder.ItemClick
        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub
        If Mid(SelectedNode, 1, 1) = "F" Or Mid(SelectedNode, 1, 1) = "P" Then SelectedNode = Mid(SelectedNode, 2, 100)


        Dim frmFolder As New frmDoctoFolder
        frmFolder.LoadandConnect(ModuleNo)
        If frmFolder.ShowDialog() = DialogResult.OK Then
            Dim rowX = bsDocs.Find("DocCnt", SelectedTile)
            bsDocs.Position = rowX
            Dim docView As DataRowView = bsDocs.Current
            docView("FolderID") = frmFolder.NewFolderID
            Update_Docs()
            PopulateDocuments(SelectedNode)
        End If
        frmFolder.Dispose()
    End Sub

    ''' <summary>
    ''' Each change of the current row, including the walk in PopulateDocuments, enables the
    ''' document commands again.
    ''' </summary>
    Private Sub bsDocs_CurrentChanged(sender As Object, e As System.EventArgs) Handles bsDocs.CurrentChanged
        Dim eEnabled As Boolean = True
        If bsDocs.Count < 1 Or SelectedNode = "" Then
            eEnabled = False
        End If
        UpDateDocsMenu(True)
    End Sub

    ''' <summary>
    ''' Applies one flag to all five document commands.
    ''' </summary>
    Private Sub UpDateDocsMenu(eEnabled As Boolean)
        rbDeleteDocument.Enabled = eEnabled
        rbEditDoc.Enabled = eEnabled
        rbMoveFolder.Enabled = eEnabled
        rbRenameDocument.Enabled = eEnabled
        rbViewDoc.Enabled = eEnabled
    End Sub


    Private Sub TileControl_Click(sender As System.Object, e As System.EventArgs) Handles TileControl.Click
    End Sub

    Private Sub rbMoveToRoot_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMoveToRoot.ItemClick
        TreeMoveToRootFolder(TreeView1, SelectedNode)
        SelectedNode = ""
        RefreshTree()
        ' The value -1 becomes the text "-1" for PopulateDocuments' filter.
        PopulateDocuments(-1)
    End Sub

End Class
