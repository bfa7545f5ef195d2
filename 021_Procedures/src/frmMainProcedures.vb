' Shows the current module's document folders as a tree and the documents of the selected folder
' as tiles, and lets the user add, view, edit, rename, move and delete documents and manage
' folders. On load the Procedures table is filled, the tree is built and user rights are applied.
' Selecting a tree node updates the ribbon buttons and calls PopulateDocuments, which filters
' bsDocs to that folder and builds one tile per row through BuildTile, storing the DocumentID in
' each tile's Tag. Document commands find the row again with bsDocs.Find on SelectedTile, change
' it, save with Update_Docs and rebuild the tiles. SelectedNode is shared by most handlers and may
' hold a prefixed node tag such as "F12" or a bare folder ID, so several handlers strip a leading
' F or P before using it.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Public Class frmMainProcedures
    ''' <summary>
    ''' Holds the DocumentID text of the last clicked tile, taken from the tile's Tag; an empty
    ''' value means no document is chosen, and the view, edit, rename, delete and move handlers exit
    ''' early on it.
    ''' </summary>
    Dim SelectedTile As String = ""
    ''' <summary>
    ''' Holds either the selected node's raw Tag (a type letter plus folder ID, e.g. "F12") or the
    ''' bare ID ("12") once a handler has stripped the letter; it is put straight into the bsDocs
    ''' filter, so it must be numeric when PopulateDocuments gets it.
    ''' </summary>
    Dim SelectedNode As String = ""

    ''' <summary>
    ''' Adds one wide tile to TileGroup2 for a document row; docType sets both the image index and
    ''' the back colour, and RecUID goes into Tag so click handlers can locate the row with
    ''' bsDocs.Find.
    ''' </summary>
    Private Sub BuildTile(ByVal tileDescription As String, ByVal docType As Int16, ByVal RecUID As String)
        Dim txt As String = tileDescription
        Dim imgNo As Int16 = docType
        Dim source As Color = Color.Brown
        Dim canShowText As Boolean = True
        Dim footertext As String = ""

        ' Colour by document type: 0 (rich text) is CadetBlue, 1 (picture) is ForestGreen, and any
        ' other value, such as 2 for a link, is Red.
        Select Case docType
            Case 0 : source = Color.CadetBlue
            Case 1 : source = Color.ForestGreen
            Case Else : source = Color.Red
        End Select
        footertext = "Double-Click to open"

        Dim item As New DevExpress.XtraEditors.TileItem()
        Dim itemElement1 As New DevExpress.XtraEditors.TileItemElement()

        ' The footer element carries the markup-styled hint and sits in the bottom-right corner of
        ' the tile.
        footertext = "<b><Size=+0><COLOR=LightBlue>" & footertext & "<br>"
        With itemElement1
            .Text = footertext
            .TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomRight
        End With
        Dim formattedText As String = "<b><Size=+3><COLOR=DodgerBlue>Dev</COLOR><Color=DeepSkyBlue>" & txt & "<br></COLOR></size></b><COLOR=White><SIZE=+6>Visual Studio<br>Controls</SIZE><COLOR>"

        formattedText = "<b><Size=+2><COLOR=White>" & txt & "<br>"

        With item
            .Tag = RecUID
            .ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
            .Text = tileDescription
            .ImageIndex = imgNo
            .ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
            .AppearanceItem.Normal.BackColor = source
            .Elements.Add(itemElement1)
        End With
        ' PopulateDocuments clears this group before each rebuild, so it shows only the current
        ' folder's documents.
        TileGroup2.Items.Add(item)

    End Sub

    Private Sub TileClick()


    End Sub
    ''' <summary>
    ''' Reads settings and user rights first, because ApplyUserRights at the end depends on the
    ''' rights flags that ReadUserRights sets.
    ''' </summary>
    Private Sub frmDocuments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GetMCSet()
        ReadUserRights(Command())

        'Initialize theme engine and apply the saved skin
        Dim ul As DevExpress.LookAndFeel.UserLookAndFeel
        ' Bonus skins are registered before the saved skin name is applied, so that a saved bonus
        ' skin name can be found.
        DevExpress.UserSkins.BonusSkins.Register()
        ul = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' Falls back to the current default skin name when no skin has been saved under these
        ' setting keys.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", ul.SkinName)

        Try
            ' A failed fill is reported but loading continues, so the tree still appears with an
            ' empty document list.
            Me.taProcedures.Fill(MCMainDataSet.Procedures)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Dataset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Places the panel far outside the visible client area at runtime.
        PanelControl2.Location = New Point(5000, 5000)

        RefreshTree()
        ApplyUserRights()
        Me.Activate()

    End Sub
    ''' <summary>
    ''' ModuleNo must be set before RefreshTree, because the folder query filters on it; read-only
    ''' mode is applied after the tree is built.
    ''' </summary>
    Public Sub LoadandConnect(ByVal strConnect As String, ByVal moduleID As Int16, Optional ByVal DocCaption As String = "Documents Database", Optional ByVal dReadOnly As Boolean = False)
        ModuleNo = moduleID
        RibbonControl1.ApplicationCaption = DocCaption

        RefreshTree()
        If dReadOnly Then SetReadOnly()

    End Sub
    ''' <summary>
    ''' Hides every editing command and both edit ribbon groups and stops drops on the tree.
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
    ''' <summary>
    ''' Loads only top-level folders (IsParent = True) of the current module, sorted by name; for
    ''' example, ModuleNo 3 gives "... WHERE ModuleID = 3 AND IsParent = True ORDER BY Description".
    ''' </summary>
    Private Sub RefreshTree()
        Dim strSQL As String

        strSQL = "SELECT * FROM DocFolders WHERE ModuleID = " & ModuleNo.ToString & " AND IsParent = True ORDER BY Description"

        InitalizeTreeView(TreeView1, strSQL, ProceduresData.MainConnect())

    End Sub
    Private Sub TreeView1_AfterCollapse(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCollapse
        On Error Resume Next
        Dim myNode As System.Windows.Forms.TreeNode
        myNode = e.Node

        ' Index 0 is the closed folder image.
        myNode.ImageIndex = 0
    End Sub

    Private Sub TreeView1_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand
        On Error Resume Next
        Dim myNode As System.Windows.Forms.TreeNode

        myNode = e.Node

        ' Index 1 is the open-folder image; AfterCollapse sets it back to 0.
        myNode.ImageIndex = 1

    End Sub
    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' The folder context menu opens only on a right-click while the edit page is selected, so
        ' view-only users never see it.
        If e.Button = System.Windows.Forms.MouseButtons.Right And RibbonControl1.SelectedPage Is pageEditDocuments Then
            PopupTreeMenu.ShowPopup(MousePosition)
        End If
    End Sub
    Private Sub rbAddTopFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddTopFolder.ItemClick
        ' The folder helpers receive ModuleNo, so new folders are stored under the module this
        ' form was loaded for.
        TreeAddRootFolder(TreeView1, ProceduresData.MainConnect(), ModuleNo, 0)
    End Sub

    Private Sub rbAddSubFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddSubFolder.ItemClick
        TreeAddSubFolder(TreeView1, ProceduresData.MainConnect(), ModuleNo, 0)
    End Sub

    Private Sub rbDeleteFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteFolder.ItemClick
        ' bsDocs is filtered to the selected folder, so any remaining row means the folder still
        ' holds documents and the delete is refused.
        If bsDocs.Count > 0 Then
            Dim msg As String = "A folder cannot be deleted until all documents associated with it have been removed. Request could not be completed."
            MessageBox.Show(msg, "Delete Folder", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        TreeRemoveFolder(TreeView1)

    End Sub

    Private Sub rbRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefresh.ItemClick


    End Sub

    Private Sub rbRenameFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRenameFolder.ItemClick
        TreeRenameFolder(TreeView1)
    End Sub

    ''' <summary>
    ''' Handles a new node: resets the document label, updates buttons, loads the folder's tiles and
    ''' leaves SelectedNode as the bare folder ID.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error GoTo L0
        Dim msg As String
        Dim myNode As System.Windows.Forms.TreeNode
        Dim NodeCnt As Integer
        Dim NodeTag As String
        Dim retTag As String = ""
        Dim prefix As String

        lblSelDoc.Caption = ""

        ' Besides setting buttons, this call copies the node's raw Tag into SelectedNode, so the
        ' prefix check below reads the newly selected node.
        UpdateTreeOptions()

        myNode = Me.TreeView1.SelectedNode

        ' Node tags start with a one-letter type; Mid(retTag, 2, 100) drops it, e.g. "F12" becomes
        ' "12".
        retTag = TreeView1.SelectedNode.Tag

        NodeTag = "-1"
        prefix = Mid(SelectedNode, 1, 1)
        NodeCnt = myNode.GetNodeCount(True)

        ' Only nodes whose tag does not start with P reload the document tiles here.
        If prefix = "P" Then
            NodeTag = Trim(Mid(retTag, 2, 100))
        Else
            NodeTag = Trim(Mid(retTag, 2, 100))
            PopulateDocuments(NodeTag)
        End If
        ' Called again because delete-folder enabling depends on bsDocs.Count, which only reflects
        ' the new folder after PopulateDocuments has refiltered it.
        UpdateTreeOptions()

        ' NodeTag has already lost its type letter, so SelectedNode now holds the bare ID used in
        ' later filter expressions.
        SelectedNode = NodeTag

        If Mid(SelectedNode, 1, 1) = "F" Or Mid(SelectedNode, 1, 1) = "P" Then
            SelectedNode = Mid(SelectedNode, 2, 100)
        End If

        Exit Sub
' Any runtime error above jumps here and is shown; SelectedNode keeps whatever value it had when
' the error occurred.
L0:
        msg = Err.Description
        MessageBox.Show(msg, "Tree After Select", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub
    ''' <summary>
    ''' Enables folder or document commands by the selected node's type letter: P, F and R count as
    ''' folders, anything else as a document node.
    ''' </summary>
    Private Sub UpdateTreeOptions()
        Dim myNode As System.Windows.Forms.TreeNode

        myNode = Me.TreeView1.SelectedNode
        Try
            ' Reading Tag throws when no node is selected; the method then leaves every button as
            ' it was.
            SelectedNode = TreeView1.SelectedNode.Tag
        Catch
            Exit Sub
        End Try
        Select Case Mid(SelectedNode, 1, 1)
            Case "P", "F", "R"
                rbAddSubFolder.Enabled = True
                rbRenameFolder.Enabled = True
                rbDeleteFolder.Enabled = False
                ' A folder may be deleted only when its filtered document list is empty.
                If bsDocs.Count > 0 Then
                    rbDeleteFolder.Enabled = False
                Else
                    rbDeleteFolder.Enabled = True
                End If
            Case Else
                rbAddSubFolder.Enabled = False
                rbDeleteDocument.Enabled = True
                rbRenameFolder.Enabled = False
        End Select

        ' Without edit rights these three commands are switched off whatever the node type.
        If Rt_Edit = False Then
            rbAddSubFolder.Enabled = Rt_Edit
            rbDeleteDocument.Enabled = Rt_Edit
            rbRenameDocument.Enabled = Rt_Edit
        End If

    End Sub
    Private Sub TileControl_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TileControl.DragDrop
        DoDragDrop(e, DragDropEffects.Move)

    End Sub

    Private Sub TileControl_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl.ItemClick
        ' A single click only records the selection and shows its name; opening needs a
        ' double-click or the View command.
        SelectedTile = e.Item.Tag
        lblSelDoc.Caption = e.Item.Text

    End Sub

    Private Sub TreeView1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragOver
        TreeDragOver(sender, e)
    End Sub

    Private Sub TreeView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragEnter
        TreeDragEnter(sender, e)

    End Sub
    ''' <summary>
    ''' FolderNo is concatenated into the filter, e.g. "12" gives "FolderID = 12"; callers pass -1
    ''' when no folder is selected.
    ''' </summary>
    Private Sub PopulateDocuments(ByVal FolderNo As String)
        On Error GoTo L0
        Dim msg As String

        ' The old tiles are about to be cleared, so no document stays selected.
        SelectedTile = ""
        ' Mono keeps the list position when a filter shortens the list, so the walk starts from the first row.
        If bsDocs.Count > 0 Then bsDocs.MoveFirst()
        ' The old filter is dropped before the new one is set, so the new filter replaces it
        ' rather than combining with it.
        bsDocs.RemoveFilter()
        bsDocs.Filter = "FolderID = " & FolderNo
        TileGroup2.Items.Clear()

        Dim RecCnt As Integer
        Dim k As Integer
        Dim drv As DataRowView

        RecCnt = bsDocs.Count
        k = 0

        If RecCnt > 0 Then
            bsDocs.MoveFirst()

            ' Walks the filtered rows by moving Current; the k < RecCnt check stops MoveNext at
            ' the last row. Each move raises CurrentChanged, which refreshes the document buttons.
            For k = 1 To RecCnt
                drv = DirectCast(bsDocs.Current, DataRowView)
                ' A null DocType is written back to the row as 0, so the row itself changes and
                ' shows with the rich-text colour.
                If IsDBNull(drv("DocType")) Then drv("DocType") = 0
                ' DocumentID is passed as text so the tile Tag compares directly with SelectedTile
                ' and with bsDocs.Find.
                BuildTile(drv("Description"), drv("DocType"), drv("DocumentID").ToString)

                If k < RecCnt Then
                    bsDocs.MoveNext()
                End If
            Next k
        End If
        Exit Sub
L0:
        msg = Err.Description
        MessageBox.Show(msg, "Populate Documents", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    ''' <summary>
    ''' Creates a document in the selected folder: reads the folder ID from the node tag, asks for a
    ''' name and type, fills a new row by type, saves it and then rebuilds the tiles.
    ''' </summary>
    Private Sub AddNewDocument()
        Dim myNode As System.Windows.Forms.TreeNode
        Dim FolderID As Integer = -1
        Dim FolderNo As Integer
        Dim prefix As String
        Dim msg As String

        myNode = Me.TreeView1.SelectedNode

        Try
            SelectedNode = TreeView1.SelectedNode.Tag
        Catch
            Exit Sub
        End Try


        ' Val turns the tag without its letter into a number, e.g. "F12" gives 12; non-numeric
        ' text gives 0, so only a negative ID reaches the check below.
        FolderID = Val(Trim(Mid(SelectedNode, 2, 100)))

        If FolderID < 0 Then
            MessageBox.Show("Folder ID could not be resolved! Action canceled.", "New Procedure", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        SelectedNode = FolderID.ToString

        prefix = Mid(SelectedNode, 1, 1)

        Dim d As New frmNewDoc

        If d.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim txt As String
            Dim dRV As DataRowView
            Dim DocType As Int16
            Dim newID As Integer
            Dim rtf As drabeRex.clsDocs
            Dim cls As drabeRex.clsDocs
            Dim DocPath As String

            ' The name is cut to 50 characters; a blank name cancels before any row is added.
            txt = Mid(d.txtDocName.Text, 1, 50)

            If Trim(txt) = "" Then
                Exit Sub
            End If

            ' AddNew makes a pending row current; the link branch below calls CancelEdit to
            ' discard it when the user backs out.
            bsDocs.AddNew()
            dRV = DirectCast(bsDocs.Current, DataRowView)

            ' The radio index becomes the stored type: 0 rich text, 1 picture, 2 link.
            DocType = d.RadioGroup1.SelectedIndex

            Select Case DocType
                Case 0  'rich text
                    Cursor = Cursors.WaitCursor
                    rtf = New drabeRex.clsDocs

                    ' If the editor is cancelled, DocLink stays unset but the row is still saved
                    ' with its name and folder.
                    If rtf.ShowRTFEditor("", True, "Rich Text Editor", "") = DialogResult.OK Then dRV("DocLink") = rtf.RichText
                    rtf = Nothing
                    Cursor = Cursors.Default

                Case 1  'Picture
                    PictureEdit1.LoadImage()

                Case 2
                    cls = New drabeRex.clsDocs

                    ' The link dialog can replace the name with its own description; an empty path
                    ' or a cancelled dialog drops the pending row.
                    If cls.ShowLinks(txt, "") = Windows.Forms.DialogResult.OK Then

                        If Trim(cls.LinkDescription) <> "" Then
                            txt = cls.LinkDescription
                        End If
                        DocPath = cls.LinkPath
                        If Trim(DocPath) <> "" Then
                            dRV("DocLink") = DocPath
                        Else
                            bsDocs.CancelEdit()
                            Exit Sub
                        End If
                    Else
                        bsDocs.CancelEdit()
                        Exit Sub
                    End If

            End Select
            dRV("Description") = txt
            dRV("FolderID") = FolderID
            dRV("DocType") = DocType
            ' The position is saved so the same index can be restored if the table has to be
            ' refilled.
            newID = bsDocs.Position

            If Update_Docs() Then
                ' When the saved row has no usable ID yet (null or negative), the table is
                ' refilled to get the stored ID and the saved position is set again.
                If IsDBNull(dRV("DocumentID")) OrElse dRV("DocumentID") < 0 Then
                    Me.taProcedures.Fill(Me.MCMainDataSet.Procedures)
                    bsDocs.Position = newID
                End If
                dRV = DirectCast(bsDocs.Current, DataRowView)
                PopulateDocuments(FolderID)
            Else
                MessageBox.Show("There was an unknown problem creating the document", "Create Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns the chosen file path, or an empty string when the dialog is cancelled or fails.
    ''' </summary>
    Private Function GetAttachment(Optional ByVal DocPath As String = "") As String
        Dim ret As String = ""
        Dim d As System.Windows.Forms.DialogResult

        With OpenDialog
            .CheckFileExists = True
            .CheckPathExists = True
            If Trim(DocPath) <> "" Then
                .FileName = DocPath
                ' An existing path serves as both the preset file name and the starting folder.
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
            d = OpenDialog.ShowDialog
            If d = Windows.Forms.DialogResult.OK Then
                ret = OpenDialog.FileName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Attachment Path Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' EndEdit first commits the pending row edit to the table, then the adapter writes all changed
    ''' Procedures rows; returns True only when both steps succeed, and the cursor is reset on every
    ''' path.
    ''' </summary>
    Private Function Update_Docs() As Boolean
        Dim ret As Boolean = False

        Try

            bsDocs.EndEdit()
            taProcedures.Update(Me.MCMainDataSet.Procedures)
            Cursor = Cursors.Default
            ret = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Document Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        Finally
            Cursor = Cursors.Default
        End Try

        Return ret

    End Function
    Private Sub rbAddNewDocument_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNewDocument.ItemClick

        AddNewDocument()

    End Sub
    ''' <summary>
    ''' Opens the document whose ID is DocUID, using the handler that fits its DocType.
    ''' </summary>
    Private Sub ViewDocument(ByVal DocUID As String)
        Dim drv As DataRowView
        Dim indx As Integer
        Dim rtf As drabeRex.clsDocs
        Dim imgPath As String
        Dim strAppPath As String
        Dim DocLinkPath As String
        Dim DocDescrip As String

        ' Nothing opens unless a tile is selected, even when DocUID is given.
        If SelectedTile = "" Then Exit Sub

        If Mid(SelectedNode, 1, 1) = "F" Or Mid(SelectedNode, 1, 1) = "P" Then
            SelectedNode = Mid(SelectedNode, 2, 100)
        End If

        Try
            If bsDocs.Count > 0 And Trim(DocUID) <> "" Then

                Cursor = Cursors.WaitCursor
                ' Find returns the row's index within the filtered list; the ID comparison below
                ' makes sure the row at that position is the one asked for.
                indx = bsDocs.Find("DocumentID", DocUID)

                bsDocs.Position = indx
                drv = DirectCast(bsDocs.Current, DataRowView)

                If drv("DocumentID").ToString = DocUID Then

                    Select Case drv("DocType")
                        Case 0
                            rtf = New drabeRex.clsDocs
                            rtf.ShowRTFViewer(drv("DocLink"))
                            rtf = Nothing

                        Case 1
                            If Not IsDBNull(drv("Picture")) Then
                                ' The picture is written to Default.jpg in the application folder
                                ' and opened in an external program; the file is overwritten on
                                ' each view.
                                imgPath = AppPath() & "\Default.jpg"
                                PictureEdit1.Image.Save(imgPath)
                                LaunchApp(imgPath)
                            Else
                                MessageBox.Show("The image was not avaialable in the database (null)", "Open Picture", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        Case 2
                            DocLinkPath = Trim(drv("DocLink"))
                            DocDescrip = Trim(drv("Description"))
                            If InStr(UCase(DocLinkPath), ".PDF") Then
                                LaunchApp(DocLinkPath)
                            Else
                                LaunchApp(DocLinkPath)
                            End If
                    End Select
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Document Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Placed after the Try, so the cursor is also restored when opening fails.
        Cursor = Cursors.Default

    End Sub
    Private Sub TileControl_ItemDoubleClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl.ItemDoubleClick
        SelectedTile = e.Item.Tag
        ViewDocument(SelectedTile)

    End Sub

    ''' <summary>
    ''' Right-click selects the tile and enables the editing commands in the popup only when the
    ''' edit page is active.
    ''' </summary>
    Private Sub TileControl_RightItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl.RightItemClick
        SelectedTile = e.Item.Tag

        Dim v As Boolean = False

        If RibbonControl1.SelectedPage Is pageEditDocuments Then v = True
        rbEditDoc.Enabled = v
        rbMoveFolder.Enabled = v
        rbRenameDocument.Enabled = v
        rbDeleteDocument.Enabled = v

        PopupDocsMenu.ShowPopup(MousePosition)

    End Sub

    Private Sub rbViewDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbViewDoc.ItemClick
        ViewDocument(SelectedTile)

    End Sub
    ''' <summary>
    ''' Edits the selected document with the editor that fits its type, saves only on OK for rich
    ''' text and links, then rebuilds the tiles.
    ''' </summary>
    Private Sub rbEditDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEditDoc.ItemClick
        Dim drv As DataRowView
        Dim indx As Integer
        Dim cls As drabeRex.clsDocs

        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub

        Cursor = Cursors.WaitCursor
        indx = bsDocs.Find("DocumentID", SelectedTile)
        bsDocs.Position = indx
        drv = DirectCast(bsDocs.Current, DataRowView)

        cls = New drabeRex.clsDocs
        Select Case drv("DocType")
            Case 0
                ' The editor opens with the stored rich text; a cancelled edit leaves the row
                ' untouched.
                If cls.ShowRTFEditor(drv("DocLink"), True, "Rich Text Editor", "") = DialogResult.OK Then
                    drv("DocLink") = cls.RichText
                    Update_Docs()
                End If
                cls = Nothing

            Case 1
                PictureEdit1.LoadImage()
                Update_Docs()
            Case 2
                If cls.ShowLinks(drv("Description"), drv("DocLink")) = DialogResult.OK Then
                    drv("Description") = cls.LinkDescription
                    drv("DocLink") = cls.LinkPath
                    Update_Docs()
                Else
                    bsDocs.CancelEdit()
                End If
                cls = Nothing

        End Select
        ' SelectedNode must hold a bare numeric ID here because it becomes the filter value.
        PopulateDocuments(SelectedNode)
        Cursor = Cursors.Default

    End Sub

    Private Sub rbDeleteDocument_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteDocument.ItemClick
        Dim drv As DataRowView
        Dim indx As Integer

        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub

        indx = bsDocs.Find("DocumentID", SelectedTile)
        bsDocs.Position = indx
        drv = DirectCast(bsDocs.Current, DataRowView)

        ' Only Yes deletes; No and Cancel both leave the document.
        If MessageBox.Show("Are you sure you want to delete '" + drv("Description") + "'?", "Delete Document", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = DialogResult.Yes Then
            bsDocs.RemoveCurrent()
            Update_Docs()

            ' A non-numeric value, such as a still-prefixed tag, is replaced with -1 so the filter
            ' expression stays valid.
            If Not IsNumeric(SelectedNode) Then SelectedNode = "-1"
            PopulateDocuments(SelectedNode)
        End If

    End Sub

    Private Sub rbRenameDocument_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRenameDocument.ItemClick
        Dim drv As DataRowView
        Dim indx As Integer
        Dim msg As String

        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub

        indx = bsDocs.Find("DocumentID", SelectedTile)
        bsDocs.Position = indx
        drv = DirectCast(bsDocs.Current, DataRowView)

        ' InputBox returns an empty string on Cancel, so cancelling and a blank entry both keep
        ' the old name.
        msg = InputBox("Enter the new name in the space provided then click OK.", "Rename Document", drv("Description"))

        If Trim(msg) <> "" Then
            drv("Description") = msg
            Update_Docs()
            PopulateDocuments(SelectedNode)
        End If


    End Sub

    Private Sub rbClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        close()
    End Sub

    Private Sub TreeView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragDrop
        ' Passes the folder table and the key and caption columns to the shared tree drag helper.
        TreeDragDrop(sender, e, "Folders", "FolderID", "FolderID", "Description")
    End Sub

    Private Sub TreeView1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)

    End Sub

    ''' <summary>
    ''' Moves the selected document to a folder picked in a dialog; after saving, the current folder
    ''' is rebuilt, so the moved tile drops out of the view.
    ''' </summary>
    Private Sub rbMoveFolder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMoveFolder.ItemClick
        Dim drv As DataRowView
        Dim indx As Integer

        If bsDocs.Count < 1 Then Exit Sub
        If SelectedTile = "" Then Exit Sub

        If Mid(SelectedNode, 1, 1) = "F" Or Mid(SelectedNode, 1, 1) = "P" Then
            SelectedNode = Mid(SelectedNode, 2, 100)
        End If


        Dim f As New frmDoctoFolder

        ' The folder picker lists folders of the same module as this form.
        f.LoadandConnect(ModuleNo)

        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            indx = bsDocs.Find("DocumentID", SelectedTile)
            bsDocs.Position = indx
            drv = DirectCast(bsDocs.Current, DataRowView)

            drv("FolderID") = f.NewFolderID
            Update_Docs()
            PopulateDocuments(SelectedNode)

        End If

        ' The dialog is disposed whatever the user chose.
        f.Dispose()

    End Sub
    ''' <summary>
    ''' Runs on every position change of bsDocs, including the row walk in PopulateDocuments and
    ''' filter changes, so the button states follow the list.
    ''' </summary>
    Private Sub bsDocs_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsDocs.CurrentChanged
        Dim enableDoc As Boolean = True

        ' Document commands need both at least one row and a selected folder.
        If bsDocs.Count < 1 Or SelectedNode = "" Then enableDoc = False

        If SelectedNode = "" Then
            rbAddNewDocument.Enabled = False
            rbAddSubFolder.Enabled = False
            rbDeleteFolder.Enabled = False
            rbRenameFolder.Enabled = False
        Else
            rbAddNewDocument.Enabled = True
        End If


        rbDeleteDocument.Enabled = enableDoc
        rbEditDoc.Enabled = enableDoc
        rbMoveFolder.Enabled = enableDoc
        rbRenameDocument.Enabled = enableDoc
        rbViewDoc.Enabled = enableDoc

    End Sub

    Private Sub TileControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileControl.Click

    End Sub

    Private Sub rbMoveToRoot_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMoveToRoot.ItemClick
        ' Val gives the numeric folder ID; SelectedNode holds the bare ID after a node has been
        ' selected.
        TreeMoveToRootFolder(TreeView1, Val(SelectedNode))

        ' Clears the selection, reloads the tree and shows an empty document list.
        SelectedNode = ""

        RefreshTree()
        PopulateDocuments(-1)

    End Sub
    Private Sub rbFindDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFindDoc.ItemClick

        ' The default instance is disposed after use, so the next access creates a fresh search
        ' form.
        frmDocSearch.ShowDialog()
        frmDocSearch.Dispose()

    End Sub

    Private Sub rbPDFViewer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPDFViewer.ItemClick

    End Sub

    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' Opens the module's help PDF from the HelpFiles folder under the application path.
        LaunchApp(AppPath() & "\HelpFiles\Procedures Database.pdf")

    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = AppPath() & "\HelpFiles\"
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex counts from 1, so 2 preselects the PDF filter.
            .FilterIndex = 2
        End With

        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenDialog.FileName)
        End If

    End Sub
    ''' <summary>
    ''' Administrators keep full access; for other users, saving and the edit page both follow the
    ''' edit right.
    ''' </summary>
    Private Sub ApplyUserRights()

        If Not Rt_Admin Then
            'Disable modules that cannot be accessed
            AllowUpdate = Rt_Edit
            pageEditDocuments.Visible = Rt_Edit

        End If

    End Sub

End Class
