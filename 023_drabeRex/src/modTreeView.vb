' Builds a folder tree of DocFolders records in a WinForms TreeView and keeps the database in step
' with each add, rename, delete and drag-and-drop move. Every node's Key and Tag is a one-letter
' prefix plus a record id: R for a root folder, F for a subfolder and P for a document. Later
' operations recover the id with Mid from the second character and branch on the letter.
' InitalizeTreeView fills the tree recursively through TreeLoadSubFolders and stores the
' connection string that TreeRemoveRecord later relies on, so it must run before folders are
' removed. Most saves go through DataSets and command builders via UpdateFolders or DataRowSaveID,
' and newly inserted folder ids come back through SELECT @@IDENTITY.
Imports System.Data.OleDb
Imports System.Windows.Forms
Public Module modTreeView
    ''' <summary>
    ''' Module-level connection opened by TreeAddSubFolder and TreeAddRootFolder and closed by
    ''' OnRowUpdated once the adapter reports an updated row.
    ''' </summary>
    Dim connection As OleDbConnection = Nothing
    ''' <summary>
    ''' Image-list indexes for nodes: SelectedImage is shown for the selected node, the
    ''' closed-folder image for root and subfolder nodes, and the document image for P nodes.
    ''' </summary>
    Dim SelectedImage = 3
    Const ClosedFolderImage = 0
    Const OpenFolderImage = 1
    Const DocumentImage = 2
    Public ModuleNo As Short
    ''' <summary>
    ''' Set by InitalizeTreeView and read by TreeRemoveRecord, so folder removal uses the connection
    ''' string the tree was last loaded with.
    ''' </summary>
    Friend strTreeConnect As String = ""

    ''' <summary>
    ''' Opens a connection and returns a live data reader over strSql. It returns Nothing after
    ''' showing an error box when the SQL is blank, the connection fails to open or the query fails.
    ''' The connection stays open with the reader, so closing the reader is left to the caller.
    ''' </summary>
    Public Function TreeReader(ByVal strSql As String, ByVal strConnection As String) As OleDbDataReader
        Dim cnnReader As OleDbConnection 'This will hold our data connect
        Dim readData As OleDbDataReader 'This will hold our data

        TreeReader = Nothing
        If Trim(strSql) = "" Then
            MessageBox.Show("Missing or Invalid Sql Statemenet", "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If
        cnnReader = New OleDbConnection(strConnection)
        Try
            cnnReader.Open()

        Catch excp As Exception
            MessageBox.Show(excp.Message, "Open Data Reader (Open)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        'Set up the command object
        Try
            Dim objCommand As New OleDbCommand(strSql, cnnReader)
            readData = objCommand.ExecuteReader

            TreeReader = readData
        Catch excp As Exception
            MessageBox.Show(excp.Message & vbNewLine & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Generates update, delete and insert commands from the adapter's SELECT, pushes all pending
    ''' changes of UpdateTable and accepts them; it returns True when the whole sequence reaches its
    ''' end without an error.
    ''' </summary>
    Private Function UpdateFolders(ByVal da As OleDbDataAdapter, ByVal ds As DataSet, ByVal UpdateTable As String) As Boolean
        Dim MyConnect As String
        Dim cb As OleDbCommandBuilder

        On Error GoTo ErrHand
        UpdateFolders = False
        MyConnect = strTreeConnect
        ' Command builder is used for insert, update and delete.
        cb = New OleDbCommandBuilder(da)

        da.UpdateCommand = cb.GetUpdateCommand
        da.DeleteCommand = cb.GetDeleteCommand
        da.InsertCommand = cb.GetInsertCommand

        da.Update(ds, UpdateTable)
        ds.AcceptChanges()
        UpdateFolders = True
        Exit Function
' On error a box appears only when the program's command line is exactly QATester; otherwise the
' function returns False silently. In that box Abort exits with False, Ignore resumes at the
' statement after the failing one so later steps can still set True, and Retry matches no case and
' also ends with False.
ErrHand:    'Error Logging Improvement
        If Command() = "QATester" Then
            Select Case MessageBox.Show(Err.Description & vbNewLine & vbNewLine & UpdateTable, "Save Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
                Case DialogResult.Cancel, DialogResult.Abort
                    Exit Function
                Case DialogResult.Ignore
                    'Ignore - Do Nothing
                    Resume Next
            End Select
        End If
    End Function
    ''' <summary>
    ''' Saves all pending changes of tblName and returns the UIDField value of dr as stored after a
    ''' reload, or -1 on error. The row's position is recorded before saving because dr is replaced
    ''' after Clear and Fill. For example, a new row at index 12 is read back from index 12 of the
    ''' refilled table, so the SELECT order must put it at the same position.
    ''' </summary>
    Public Function DataRowSaveID(ByVal da As OleDbDataAdapter, ByVal ds As DataSet, ByVal tblName As String, ByVal dr As DataRow, ByVal UIDField As String) As Integer
        Dim cmdBuilder As OleDbCommandBuilder
        Dim i As Integer
        DataRowSaveID = -1

        On Error GoTo ErrHand
        'cmdBuilder is used for insert, update and delete.
        i = ds.Tables(tblName).Rows.IndexOf(dr)
        cmdBuilder = New OleDbCommandBuilder(da)
        da.UpdateCommand = cmdBuilder.GetUpdateCommand
        da.DeleteCommand = cmdBuilder.GetDeleteCommand
        da.InsertCommand = cmdBuilder.GetInsertCommand
        da.Update(ds, tblName)

        ds.AcceptChanges()

        ' Clear empties the DataSet so Fill reloads the table with database-generated values
        ' rather than appending a second copy of every row.
        ds.Clear()
        da.Fill(ds, tblName)
        dr = ds.Tables(tblName).Rows(i)
        DataRowSaveID = dr(UIDField)
        Exit Function

' Same QATester-only handling as UpdateFolders; outside it the function returns -1.
ErrHand:    'Error Logging Improvement
        If Command() = "QATester" Then
            Select Case MessageBox.Show(Err.Description & vbNewLine & vbNewLine & tblName, "Save Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
                Case DialogResult.Cancel, DialogResult.Abort
                    Exit Function
                Case DialogResult.Ignore
                    'Ignore - Do Nothing
                    Resume Next
            End Select
        End If
    End Function


    ''' <summary>
    ''' Clears and refills TreeList with one root node per row of strRootSql and, under each, the
    ''' subfolders found recursively. The root query must return FolderID and Description, and rows
    ''' with a null Description are skipped. The rows are read through MainConnect, and strConnect
    ''' is only kept for later removal. When the query returns no rows, the existing nodes stay in
    ''' place.
    ''' </summary>
    Public Sub InitalizeTreeView(ByVal TreeList As TreeView, ByVal strRootSql As String, ByVal strConnect As String)

        Dim RootText As String
        Dim RootKey As String
        Dim strNoRows As String = ""
        Dim strNoDocs As String = ""
        Dim NodeIndex As Integer

        strTreeConnect = strConnect

        NodeIndex = 0

        On Error GoTo ErrHand
        Dim connection As OleDbConnection
        connection = New OleDbConnection(MainConnect)
        connection.Open()
        Dim command As OleDbCommand
        command = New OleDbCommand(strRootSql, connection)
        Dim DataTreeReader As OleDbDataReader = command.ExecuteReader()

        ' BeginUpdate suspends redrawing while many nodes are added, and EndUpdate below repaints
        ' once.
        TreeList.BeginUpdate()

        If DataTreeReader.HasRows = True Then
            Dim mlOk As Long
            Dim nRootNode As TreeNode
            mlOk = 0
            TreeList.Nodes.Clear()

            Do While DataTreeReader.Read
                ' mlOk counts the roots read and is then replaced by the value passed back from
                ' TreeLoadSubFolders.
                mlOk = mlOk + 1

                'Add RootNodes in tree
                If IsDBNull(DataTreeReader("Description")) = False Then
                    RootText = DataTreeReader("Description")
                    RootKey = "R" & Trim(DataTreeReader("FolderID").ToString)
                    RootKey = "R" & Trim(DataTreeReader("FolderID").ToString)
                    nRootNode = TreeList.Nodes.Add(RootKey, RootText, ClosedFolderImage, SelectedImage)
                    nRootNode.Tag = RootKey
                    NodeIndex = mlOk
                    Dim DocID As String
                    DocID = Trim(DataTreeReader("FolderID").ToString)
                    Dim cmdFoldersAdd As String
                    ' Only folders with IsParent False are loaded as children; the FolderID text
                    ' is placed straight into the SQL, so it is expected to be numeric.
                    cmdFoldersAdd = "SELECT * FROM DocFolders WHERE ParentID = " & DocID & " AND IsParent = False ORDER BY Description"
                    mlOk = TreeLoadSubFolders(TreeList, nRootNode, cmdFoldersAdd, mlOk)
                End If
            Loop
            DataTreeReader.Close()
            connection.Close()

        End If

        TreeList.EndUpdate()

        Exit Sub
ErrHand:
        MessageBox.Show(Err.Description & vbNewLine & vbNewLine & strRootSql, "InitalizeTreeView", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Adds every folder returned by strSql under ParentNode as an F-keyed node and recurses into
    ''' each one, giving a depth-first load of the whole branch. Each call opens its own connection
    ''' because the caller's reader is still open on its connection while the children are read.
    ''' NodeIndex is passed down and returned unchanged; on error a message shows and the incoming
    ''' value is returned.
    ''' </summary>
    Private Function TreeLoadSubFolders(ByVal TreeList As TreeView, ByVal ParentNode As TreeNode, ByVal strSql As String, ByVal NodeIndex As Integer) As Integer
        Dim pKey As String
        Dim ptext As String
        Dim ChildNode As TreeNode
        Dim lineNO As Integer
        Dim strReturn As Integer = NodeIndex
        On Error GoTo ErrHand


        Dim connection As OleDbConnection
        connection = New OleDbConnection(MainConnect)
        connection.Open()
        Dim command As OleDbCommand
        command = New OleDbCommand(strSql, connection)
        Dim DataTreeReader As OleDbDataReader = command.ExecuteReader

        ptext = ""
        pKey = ""
        lineNO = NodeIndex

        If DataTreeReader.HasRows = True Then

            Do While DataTreeReader.Read

                If IsDBNull(DataTreeReader("Description")) = False Then
                    Dim FolderID As String = DataTreeReader("FolderID").ToString
                    ptext = DataTreeReader("Description")
                    pKey = "F" & Trim(FolderID)
                    ChildNode = TreeAddChildNode(TreeList, True, ParentNode, ptext, FolderID)

                    Dim cmdSubFoldersAdd As String
                    cmdSubFoldersAdd = "SELECT * FROM DocFolders WHERE ParentID = " & FolderID & " AND IsParent = False ORDER BY Description"
                    lineNO = TreeLoadSubFolders(TreeList, ChildNode, cmdSubFoldersAdd, lineNO)
                End If
            Loop
        End If
        DataTreeReader.Close()
        connection.Close()
        ' Returning here keeps the normal path from falling into the error block below.
        Return lineNO

ErrHand:    'Error Logging Improvement
        MessageBox.Show(Err.Description & vbNewLine & strSql, "Open Sub Folders Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        DataTreeReader.Close()
        connection.Close()
        Return strReturn
    End Function

    ''' <summary>
    ''' Adds one document node per row of docsSql with a non-null Description, keyed P plus the
    ''' ChildUniqueField value. It returns NodeIndex plus the number of nodes added: NodeIndex 5 and
    ''' three named rows return 8. On error the message shows and NodeIndex is returned as passed.
    ''' </summary>
    Private Function TreeLoadDocs(ByVal TreeList As TreeView, ByVal ParentNode As TreeNode, ByVal docsSql As String, ByVal NodeIndex As Integer, ByVal ChildUniqueField As String, Optional ByVal NodeLevel As Integer = 1) As Integer
        Dim strReturn As Integer = NodeIndex
        Try
            Dim connection As OleDbConnection
            connection = New OleDbConnection(MainConnect)
            connection.Open()
            Dim command As OleDbCommand
            command = New OleDbCommand(docsSql, connection)
            Dim DocDataReader As OleDbDataReader = command.ExecuteReader
            Dim ptext As String
            Dim lineNO As Long

            ptext = ""
            lineNO = NodeIndex

            If DocDataReader.HasRows = True Then
                Do While DocDataReader.Read
                    If IsDBNull(DocDataReader("Description")) = False Then
                        ptext = DocDataReader("Description")
                        TreeAddChildNode(TreeList, False, ParentNode, ptext, DocDataReader(ChildUniqueField))
                        lineNO = lineNO + 1
                    End If
                Loop
            End If
            DocDataReader.Close()
            connection.Close()
            strReturn = lineNO

        Catch excp As Exception
            'Error Logging Improvement
            MessageBox.Show(excp.Message & vbNewLine & docsSql, "Open Sub Folders Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


        Return strReturn

    End Function

    ''' <summary>
    ''' Creates a child under ParentNode whose key and Tag are F plus the trimmed id for a folder,
    ''' or P plus the id for a document. For example, a folder with RecNo 17 gets F17 and the
    ''' closed-folder image.
    ''' </summary>
    Public Function TreeAddChildNode(ByVal TreeList As TreeView, ByVal IsFolder As Boolean, ByVal ParentNode As TreeNode, ByVal nText As String, ByVal RecNo As String) As TreeNode

        Dim chkey As String
        Dim chImageIndex As Integer


        If IsFolder Then
            chkey = "F" & Trim(RecNo)
            chImageIndex = ClosedFolderImage
        Else
            chkey = "P" & Trim(RecNo)
            chImageIndex = DocumentImage
        End If

        TreeAddChildNode = ParentNode.Nodes.Add(chkey, nText, chImageIndex, SelectedImage)
        'sets each node's tag to this key value.  All delets updates will be complete with this method.
        TreeAddChildNode.Tag = chkey

    End Function
    ''' <summary>
    ''' Asks for a name, inserts a DocFolders row under the selected node, then adds the matching F
    ''' node beneath it. The parent id is read with Val from the tag after its first letter, so R3
    ''' and F17 give 3 and 17. AutoNoReset runs first so the FolderID counter starts above the
    ''' current highest id.
    ''' </summary>
    Public Sub TreeAddSubFolder(ByVal TreeList As TreeView, ByVal strConnect As String, ByVal ModuleID As Short, Optional ByVal DocType As Short = 0)
        Dim strMsg As String
        Dim intNewKey As Integer
        Dim newFolderRow As DataRow
        Dim newFolderRecNo As Long
        Dim i As Integer
        Dim NewFolderTable As DataTable
        Dim NewFolderAdp As OleDbDataAdapter
        Dim NewFolderSet As DataSet

        If TreeList.SelectedNode Is Nothing Then Exit Sub
        AutoNoReset(strConnect, "DocFolders", "FolderID")
        connection = New OleDbConnection(strConnect)
        connection.Open()

        Dim LoCategory As String = TreeList.SelectedNode.Tag
        Dim id As Long = Val(Trim(Mid(LoCategory, 2, Len(LoCategory))))

        ' A blank or cancelled input box gives an empty string and ends the routine; longer names
        ' are cut to 50 characters.
        strMsg = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder", -1, -1)

        If Trim(strMsg) = "" Then Exit Sub
        strMsg = Mid(Trim(strMsg), 1, 50)
        ' Filling the table gives the DataSet the DocFolders schema, which the added row and the
        ' generated insert command rely on.
        NewFolderAdp = New OleDbDataAdapter("Select * FROM DocFolders ORDER BY Description", strConnect)
        NewFolderSet = New DataSet("DocFolders")
        NewFolderAdp.Fill(NewFolderSet, "DocFolders")

        newFolderRow = NewFolderSet.Tables("DocFolders").Rows.Add()
        ' The handler has to be attached before UpdateFolders runs so that the new FolderID is
        ' written back into newFolderRow during the insert.
        AddHandler NewFolderAdp.RowUpdated, AddressOf OnRowUpdated

        With newFolderRow
            .BeginEdit()
            .Item("ParentId") = id
            .Item("IsParent") = False
            .Item("ModuleID") = ModuleID
            .Item("Description") = strMsg
            .EndEdit()
        End With
        intNewKey = -1
        Dim NewLevelNode As TreeNode
        If UpdateFolders(NewFolderAdp, NewFolderSet, "DocFolders") Then
            intNewKey = newFolderRow.Item("FolderID")
            NewLevelNode = TreeList.SelectedNode
            TreeAddChildNode(TreeList, True, NewLevelNode, strMsg, intNewKey)
        End If

    End Sub
    ''' <summary>
    ''' Same flow as TreeAddSubFolder for a top-level folder: the row gets ParentID -1 and IsParent
    ''' True, and the name is cut to 40 characters. The new node is added to the tree's root
    ''' collection with an R key built from the id OnRowUpdated fetched.
    ''' </summary>
    Public Sub TreeAddRootFolder(ByVal TreeList As TreeView, ByVal strConnect As String, ByVal ModuleID As Short, Optional ByVal DocType As Short = 0)
        Dim strMsg As String
        Dim intNewKey As Integer
        Dim newFolderRow As DataRow
        Dim NewFolderTable As DataTable
        Dim NewFolderAdp As OleDbDataAdapter
        Dim NewFolderSet As DataSet
        Dim NewLevelNode As TreeNode
        Dim newFolderRecNo As Long
        Dim NewKey As String

        AutoNoReset(strConnect, "DocFolders", "FolderID")
        connection = New OleDbConnection(strConnect)
        connection.Open()


        strMsg = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder", -1, -1)
        If Trim(strMsg) = "" Then Exit Sub
        strMsg = Mid(Trim(strMsg), 1, 40)
        NewFolderAdp = New OleDbDataAdapter("Select * FROM DocFolders WHERE ModuleID = " & ModuleID.ToString & " ORDER BY Description", strConnect)
        NewFolderSet = New DataSet("DocFolders")
        NewFolderAdp.Fill(NewFolderSet, "DocFolders")

        newFolderRow = NewFolderSet.Tables("DocFolders").Rows.Add()
        AddHandler NewFolderAdp.RowUpdated, AddressOf OnRowUpdated
        With newFolderRow
            .BeginEdit()
            .Item("ParentID") = -1
            .Item("IsParent") = True
            .Item("ModuleID") = ModuleID
            .Item("Description") = strMsg
            .EndEdit()
        End With
        If UpdateFolders(NewFolderAdp, NewFolderSet, "DocFolders") Then
            intNewKey = newFolderRow.Item("FolderID")
            newFolderRecNo = TreeList.Nodes.Count + 1
            NewKey = "R" & Trim(intNewKey.ToString)
            NewLevelNode = TreeList.Nodes.Add(NewKey, strMsg, ClosedFolderImage, SelectedImage)
            NewLevelNode.Tag = NewKey
        End If

    End Sub
    ''' <summary>
    ''' Variant of TreeAddSubFolder that uses MainConnect, also stores DocType, and reads the new id
    ''' itself. The parent id is the tag text after its first letter, trimmed and cut to 40
    ''' characters and assigned as text to ParentID. A node must be selected, since its tag is read
    ''' straight from SelectedNode.
    ''' </summary>
    Public Sub TreeAddSubFolder1(ByVal TreeList As TreeView, ByVal strConnect As String, ByVal ModuleID As Short, Optional ByVal DocType As Short = 0)
        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim NewFolderAdp As OleDbDataAdapter
        Dim newFolderRow As DataRow
        Dim NewFolderSet As DataSet
        Dim newFolderRecNo As Long
        Dim NewLevelNode As TreeNode
        Dim strMsg As String
        Dim NewKey As String
        Dim intNewKey As Integer
        Dim NewMenuNode As TreeNode
        Dim cmdUniqueID As String
        Dim cnnMenuID As OleDbConnection
        Dim LoCategory As String
        Dim id As String

        Dim CompGetBuilder As OleDbCommandBuilder

        NewMenuNode = TreeList.SelectedNode
        LoCategory = TreeList.SelectedNode.Tag
        id = Trim(Mid(LoCategory, 2, Len(LoCategory)))

        strMsg = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder", -1, -1)
        If Trim(strMsg) = "" Then Exit Sub
        connection = New OleDbConnection(MainConnect)
        connection.Open()
        strMsg = Mid(Trim(strMsg), 1, 40)
        NewFolderAdp = New OleDbDataAdapter("Select * FROM DocFolders ORDER BY Description", connection)
        NewFolderSet = New DataSet("DocFolders")
        NewFolderAdp.Fill(NewFolderSet, "DocFolders")

        'Set the insert command
        CompGetBuilder = New OleDbCommandBuilder(NewFolderAdp)
        ' Only the insert command is built because the one new row is the only pending change.
        NewFolderAdp.InsertCommand = CompGetBuilder.GetInsertCommand()

        newFolderRow = NewFolderSet.Tables("DocFolders").Rows.Add()

        With newFolderRow
            .BeginEdit()
            .Item("ParentID") = Trim(Mid(id, 1, 40))
            .Item("IsParent") = False
            .Item("ModuleID") = ModuleID
            .Item("DocType") = DocType
            .Item("Description") = strMsg
        End With
        newFolderRow.EndEdit()

        NewFolderAdp.Update(NewFolderSet, "DocFolders")

        ' @@IDENTITY reports the last identity created on this connection, so it has to run on the
        ' same open connection the adapter used for the insert.
        cmdUniqueID = "SELECT @@IDENTITY"
        command = New OleDbCommand(cmdUniqueID, connection)
        intNewKey = command.ExecuteScalar()


        newFolderRecNo = TreeList.Nodes.Count + 1
        NewKey = "R" & Trim(intNewKey.ToString)
        NewLevelNode = NewMenuNode.Nodes.Add(NewKey, strMsg, ClosedFolderImage, SelectedImage)
        NewLevelNode.Tag = NewKey

        connection.Close()

    End Sub
    Public Sub TreeAddRootFolder1(ByVal TreeList As TreeView, ByVal strConnect As String, ByVal ModuleID As Short, Optional ByVal DocType As Short = 0)
        Dim strMsg As String
        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim newFolderRow As DataRow
        Dim NewFolderTable As DataTable
        Dim NewFolderAdp As OleDbDataAdapter
        Dim NewFolderSet As DataSet
        Dim NewLevelNode As TreeNode
        Dim newFolderRecNo As Long
        Dim NewKey As String
        Dim intNewKey As Integer
        Dim cmdUniqueID As String



        strMsg = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder", -1, -1)
        If Trim(strMsg) = "" Then Exit Sub
        strMsg = Mid(Trim(strMsg), 1, 40)
        connection = New OleDbConnection(MainConnect)
        connection.Open()

        NewFolderAdp = New OleDbDataAdapter("Select * FROM DocFolders WHERE ModuleID = " & ModuleID.ToString & " ORDER BY Description", connection)
        NewFolderSet = New DataSet("DocFolders")
        NewFolderAdp.Fill(NewFolderSet, "DocFolders")

        'Set the insert command
        Dim CompGetBuilder As OleDbCommandBuilder = New OleDbCommandBuilder(NewFolderAdp)
        NewFolderAdp.InsertCommand = CompGetBuilder.GetInsertCommand()

        Dim intNxtID As Integer = -1

        newFolderRow = NewFolderSet.Tables("DocFolders").Rows.Add()

        With newFolderRow
            .BeginEdit()
            .Item("ParentID") = -1
            .Item("IsParent") = True
            .Item("ModuleID") = ModuleID
            .Item("DocType") = DocType
            .Item("Description") = strMsg
            .EndEdit()
        End With
        newFolderRow.EndEdit()

        NewFolderAdp.Update(NewFolderSet, "DocFolders")

        cmdUniqueID = "SELECT @@IDENTITY"
        command = New OleDbCommand(cmdUniqueID, connection)
        intNewKey = command.ExecuteScalar()


        newFolderRecNo = TreeList.Nodes.Count + 1

        NewKey = "R" & Trim(intNewKey.ToString)
        NewLevelNode = TreeList.Nodes.Add(NewKey, strMsg, ClosedFolderImage, SelectedImage)
        NewLevelNode.Tag = NewKey
        connection.Close()
    End Sub

    ''' <summary>
    ''' Adds a document record under the selected folder and a P node for it. The folder id is the
    ''' selected tag after its first letter, and an empty result asks the user to refresh. The new
    ''' row's docUniqueField starts at -1, and DataRowSaveID returns the DocCnt stored after the
    ''' reload. Only an id of 0 or more adds the node and the confirmation.
    ''' </summary>
    Public Sub TreeAddDocument(ByVal TreeList As TreeView, ByVal strConnect As String, ByVal strSql As String, ByVal docsTable As String, ByVal docFolderLinkField As String, ByVal DescriptionField As String, ByVal docUniqueField As String)
        Dim DocAdp As OleDbDataAdapter
        Dim strMsg As String
        Dim whstr As String
        Dim DocRow As DataRow
        Dim DocSet As DataSet
        Dim intReplyResp As String

        Dim newLevelNode As TreeNode
        Dim newDocRow As DataRow
        Dim newDocTable As DataTable
        Dim newDocSet As DataSet
        Dim newDocAdp As OleDbDataAdapter

        Dim DocFolderId As String

        Dim newDocId As Integer

        newLevelNode = TreeList.SelectedNode
        DocFolderId = Trim(Mid(newLevelNode.Tag, 2, 100))
        If Trim(DocFolderId) = "" Then
            MessageBox.Show("Cannot add the document at this time. Refresh the tree and try again.", "Add Document", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        strMsg = ""

        strMsg = Mid(Trim(strMsg), 1, 40)
        newDocAdp = New OleDbDataAdapter(strSql, strConnect)
        newDocSet = New DataSet(docsTable)
        newDocAdp.Fill(newDocSet, docsTable)

        newDocRow = newDocSet.Tables(docsTable).Rows.Add()
        newDocId = -1
        newDocRow.BeginEdit()

        newDocRow.Item(docUniqueField) = newDocId
        newDocRow.EndEdit()
        ' DataRowSaveID looks the row up in the DataSet table named Documents and reads DocCnt, so
        ' the filled table and key column need those names for an id to come back.
        newDocId = DataRowSaveID(newDocAdp, newDocSet, "Documents", newDocRow, "DocCnt")
        If newDocId > -1 Then
            TreeAddChildNode(TreeList, False, newLevelNode, strMsg, newDocId.ToString)

            MessageBox.Show(strMsg & " has been added", "New", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' Moves one child record to a new parent: it loads the record through ChildUniqueField, sets
    ''' ChildLinkedField to NewParentID and saves through UpdateFolders, and a failed save shows a
    ''' warning. The id goes straight into the SQL and the row at index 0 is taken, so the record
    ''' must exist.
    ''' </summary>
    Private Sub TreeReassignDocument(ByVal ChildID As Integer, ByVal NewParentID As Integer, ByVal ChildTable As String, ByVal ChildLinkedField As String, ByVal ChildUniqueField As String, ByVal ChildSortField As String)

        Dim DocAdp As OleDbDataAdapter
        Dim DocRow As DataRow
        Dim DocSet As DataSet
        Dim strMsg As String
        Dim DocFolderId, strSql As String

        strSql = "SELECT * FROM " & ChildTable & " WHERE " & ChildUniqueField & " = " & ChildID.ToString & " ORDER BY " & ChildSortField

        DocAdp = New OleDbDataAdapter(strSql, MainConnect)
        DocSet = New DataSet(ChildTable)
        DocAdp.Fill(DocSet, ChildTable)
        DocRow = DocSet.Tables(ChildTable).Rows(0)
        With DocRow
            .BeginEdit()
            .Item(ChildLinkedField) = NewParentID
            .EndEdit()
        End With
        If Not (UpdateFolders(DocAdp, DocSet, ChildTable)) Then
            MessageBox.Show("The folder was not reassigned", "Reassign Folder", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Loads the folder by FolderID with a positional parameter, changes its parent and saves it
    ''' with UpdateFolders; an unknown id ends quietly and a failed save shows a warning.
    ''' </summary>
    Private Sub TreeReassignFolder(ByVal RecNo As String, ByVal NewParentID As String)

        Dim FolderAdp As OleDbDataAdapter
        Dim FolderRow As DataRow
        Dim FolderSet As DataSet
        Dim strMsg As String
        Dim strSql As String

        strSql = "SELECT * FROM DocFolders WHERE FolderID = ? ORDER BY Description"

        FolderAdp = New OleDbDataAdapter(strSql, MainConnect)
        FolderAdp.SelectCommand.Parameters.AddWithValue("@FolderID", RecNo)
        FolderSet = New DataSet("DocFolders")
        FolderAdp.Fill(FolderSet, "DocFolders")
        If FolderSet.Tables("DocFolders").Rows.Count < 1 Then Exit Sub
        FolderRow = FolderSet.Tables("DocFolders").Rows(0)
        With FolderRow
            .BeginEdit()
            ' ToRoot is the marker sent by TreeMoveToRootFolder, and it makes the folder top-level
            ' with ParentID -1, as TreeAddRootFolder writes. Any other value is a parent id cut to 40 characters.
            If Trim(NewParentID) = "ToRoot" Then
                .Item("IsParent") = True
                .Item("ParentID") = -1
            Else
                .Item("IsParent") = False
                .Item("ParentID") = Trim(Mid(NewParentID, 1, 40))
            End If
            .EndEdit()
        End With

        If Not (UpdateFolders(FolderAdp, FolderSet, "DocFolders")) Then
            MessageBox.Show("The folder was not reassigned", "Reassign Folder", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected folder node and its DocFolders row after a Yes answer.
    ''' GetNodeCount(True) counts descendants at every depth, so any folder holding subfolders or
    ''' documents in the tree is refused. The node leaves the tree only when TreeRemoveRecord
    ''' reports success.
    ''' </summary>
    Public Sub TreeRemoveFolder(ByVal TreeList As TreeView)
        Dim delLevelNode As TreeNode
        Dim delRecNo As String
        Dim nodeCount As Integer
        Dim strMsg As String

        delLevelNode = TreeList.SelectedNode
        If delLevelNode Is Nothing Then Exit Sub
        nodeCount = delLevelNode.GetNodeCount(True)
        If nodeCount > 0 Then
            MessageBox.Show("The selected folder cannot be remove as it has child nodes", "Remove Folder", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        delRecNo = Mid(delLevelNode.Tag, 2, 100)
        strMsg = delLevelNode.Text
        If Trim(delRecNo) = "" Then
            MessageBox.Show("Could not remove. Try refreshing and try again.", "Remove", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' YesNoCancel is shown, but No and Cancel both leave everything unchanged.
        If MessageBox.Show("Do you want to remove: " & strMsg, "Remove", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = DialogResult.Yes Then
            If TreeRemoveRecord(delRecNo, "DocFolders", "FolderID") Then
                delLevelNode.Remove()
            Else
                MessageBox.Show("Could not remove. Try refreshing and try again.", "Remove", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Deletes the record behind the selected node from delTableName, matched on delUniqueName, and
    ''' removes the node when TreeDelRecord returns True. A node must be selected, since its tag and
    ''' text are read without a check.
    ''' </summary>
    Public Sub TreeRemoveDocument(ByVal Treelist As TreeView, ByVal delTableName As String, ByVal delUniqueName As String)
        Dim RemoveSql As String
        Dim strMsg As String
        Dim delRecNo As String

        delRecNo = Mid(Treelist.SelectedNode.Tag, 2, 100)
        strMsg = Treelist.SelectedNode.Text
        If MessageBox.Show("Do you want to remove: " & strMsg, "Remove", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        If TreeDelRecord(delRecNo, delTableName, delUniqueName) Then
            Treelist.SelectedNode.Remove()
        Else
            MessageBox.Show("Could not remove. Try refreshing and try again.", "Remove", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' Confirms that the record exists with a parameterized SELECT, then runs the DELETE on a
    ''' separate connection. It returns False, its default, when no row matches or the DELETE
    ''' throws. Otherwise it returns True, including when the later adapter update shows an error.
    ''' </summary>
    Private Function TreeDelRecord(ByVal RecNo As String, ByVal delTableName As String, ByVal delUniqueName As String) As Boolean

        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim DataAdapter As OleDbDataAdapter
        Dim tblData As DataTable
        Dim strDelSql As String
        Dim strCountItems As String
        Dim rowDelete As DataRow

        Dim cnx As String = MainConnect()
        strCountItems = "SELECT * FROM " & delTableName & " WHERE " & delUniqueName & " = ?"
        strDelSql = "DELETE " & delTableName & " WHERE " & delUniqueName & " = @RecID_del"

        DataAdapter = New OleDbDataAdapter(strCountItems, cnx)
        DataAdapter.SelectCommand.Parameters.AddWithValue("RecID", RecNo)
        tblData = New DataTable(delTableName)

        DataAdapter.Fill(tblData)
        connection = New OleDbConnection(cnx)
        connection.Open()

        command = New OleDbCommand(strDelSql, connection)


        command.Parameters.AddWithValue("RecID_del", RecNo)

        ' The connection is already open at this check, so the no-match path closes it before
        ' leaving.
        If tblData.Rows.Count < 1 Then
            connection.Close()
            Exit Function
        End If
        rowDelete = tblData.Rows(0)
        Try
            command.ExecuteNonQuery()
            rowDelete.AcceptChanges()
        Catch excp As Exception
            MessageBox.Show(excp.Message, "Delete " & delTableName & " Items Error (accept)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            connection.Close()
            Exit Function
        End Try
        Try
            DataAdapter.Update(tblData)


        Catch excp As Exception
            MessageBox.Show(excp.Message, "Delete " & delTableName & " Items Error (submit)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try

        TreeDelRecord = True

    End Function
    ''' <summary>
    ''' Renames the selected folder in DocFolders through UpdateFolders and shows the new name on
    ''' its node. Empty or cancelled input, or an id with no matching row, ends without changes.
    ''' </summary>
    Public Sub TreeRenameFolder(ByVal Treelist As TreeView)
        Dim FolderAdp As OleDbDataAdapter
        Dim FolderRow As DataRow
        Dim FolderSet As DataSet
        Dim strMsg As String
        Dim strOldName As String
        Dim strSql As String
        Dim delRecNo As String
        Dim LoTmp As TreeNode
        Dim strCateg As String

        LoTmp = Treelist.SelectedNode
        If LoTmp Is Nothing Then Exit Sub
        strOldName = LoTmp.Text
        delRecNo = Mid(LoTmp.Tag, 2, 100)

        strMsg = InputBox("Please enter the new folder name in the space provided and click OK.", "Rename Folder", strOldName, -1, -1)
        If Trim(strMsg) = String.Empty Then Exit Sub

        strSql = "SELECT * FROM DocFolders WHERE FolderID = ? ORDER BY Description"
        FolderAdp = New OleDbDataAdapter(strSql, MainConnect)
        FolderAdp.SelectCommand.Parameters.AddWithValue("@FolderID", delRecNo)
        FolderSet = New DataSet("DocFolders")
        FolderAdp.Fill(FolderSet, "DocFolders")

        If FolderSet.Tables("DocFolders").Rows.Count < 1 Then Exit Sub
        FolderRow = FolderSet.Tables("DocFolders").Rows(0)
        With FolderRow
            .BeginEdit()
            .Item("Description") = strMsg
            .EndEdit()
        End With

        If Not (UpdateFolders(FolderAdp, FolderSet, "DocFolders")) Then
            MessageBox.Show("Could not Rename Folder", "Rename Folder", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        LoTmp.Text = strMsg

    End Sub
    ''' <summary>
    ''' DragOver handler that considers only a dragged TreeNode: folders under the pointer accept a
    ''' move, while document nodes or empty space refuse it. It also selects the node under the
    ''' pointer, which is how TreeDragDrop learns the drop target.
    ''' </summary>
    Public Sub TreeDragOver(ByVal sender As Object, ByVal e As DragEventArgs)
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) = False Then Return

        Dim tree As TreeView = CType(sender, TreeView)
        Dim p As Point = CType(sender, TreeView).PointToClient(New Point(e.X, e.Y))
        Dim dn As TreeNode = tree.GetNodeAt(p)

        If IsNothing(dn) = False Then
            If Mid(dn.Tag, 1, 1) = "P" Then
                e.Effect = DragDropEffects.None
            Else
                e.Effect = DragDropEffects.Move
            End If
        Else
            e.Effect = DragDropEffects.None
        End If

        ' When the hovered node changes, its ancestors are walked up to the root. Meeting the
        ' dragged node means the target lies inside the node being moved, which would make the
        ' node its own ancestor, so the drop is refused.
        If Not tree.SelectedNode Is dn Then
            tree.SelectedNode = dn
            Dim dragNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            Do Until dn Is Nothing
                If dn Is dragNode Then
                    e.Effect = DragDropEffects.None
                    Exit Sub
                End If
                dn = dn.Parent
            Loop
        End If

    End Sub
    ''' <summary>
    ''' Allows a move as soon as the drag carries a TreeNode, leaving the target checks to
    ''' TreeDragOver.
    ''' </summary>
    Public Sub TreeDragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) = True Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    ''' <summary>
    ''' DragDrop handler: relies on TreeDragOver having selected the target, moves the dragged node
    ''' there, and then records the new parent in the database. A P tag marks a document, which is
    ''' reassigned in ChildTable through the Child field names; any other prefix is treated as a
    ''' folder.
    ''' </summary>
    Public Sub TreeDragDrop(ByVal sender As Object, ByVal e As DragEventArgs, ByVal ChildTable As String, ByVal ChildLinkedField As String, ByVal ChildUniqueField As String, ByVal ChildSortField As String)

        Dim tree As TreeView
        Dim sourceNode As TreeNode
        Dim sourceRecNo As String
        Dim ParentRecNo As String
        Dim strType As String
        Dim dn As TreeNode

        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) = False Then Exit Sub

        tree = CType(sender, TreeView)

        sourceNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)

        strType = "Folder"
        If Mid(sourceNode.Tag, 1, 1) = "P" Then strType = "Doc"
        sourceRecNo = Mid(sourceNode.Tag, 2, 100)
        dn = tree.SelectedNode
        ' The parent id is read from the destination tag before the node is moved; a drop outside any
        ' node makes the folder top-level, as the tree shows it.
        If dn IsNot Nothing Then ParentRecNo = Mid(dn.Tag, 2, 100) Else ParentRecNo = "ToRoot"
        ' The node is removed from its old collection before being added elsewhere, since a
        ' TreeNode can belong to only one collection at a time.
        sourceNode.Remove()
        If dn Is Nothing Then
            tree.Nodes.Add(sourceNode)
        Else
            dn.Nodes.Add(sourceNode)
        End If
        sourceNode.EnsureVisible()

        tree.SelectedNode = sourceNode


        If strType = "Folder" Then
            TreeReassignFolder(sourceRecNo, ParentRecNo)
        Else
            TreeReassignDocument(sourceRecNo, ParentRecNo, ChildTable, ChildLinkedField, ChildUniqueField, ChildSortField)
        End If

    End Sub
    ''' <summary>
    ''' Changes only the database record to a root folder; the node in the tree stays where it is.
    ''' </summary>
    Public Sub TreeMoveToRootFolder(ByVal TreeList As TreeView, ByVal RecNo As String)
        TreeReassignFolder(RecNo, "ToRoot")
    End Sub

    ''' <summary>
    ''' Returns the next identity value SQL Server will assign for tblName, computed as
    ''' IDENT_CURRENT plus IDENT_INCR. For a current value of 41 and an increment of 1 it returns
    ''' 42, or 41 when getNext is False. The table name is quoted into the SQL, and the reader comes
    ''' from TreeReader over MainConnect.
    ''' </summary>
    Public Function getAutoIncrement(ByVal tblName As String, Optional ByVal getNext As Boolean = True) As Integer
        getAutoIncrement = -1
        Dim strSql As String
        strSql = "SELECT IDENT_CURRENT('" & tblName & "') + IDENT_INCR('" & tblName & "') as ID"
        If Not getNext Then strSql = "SELECT IDENT_CURRENT('" & tblName & "') as ID"
        Dim dr As OleDbDataReader
        dr = TreeReader(strSql, MainConnect)
        dr.Read()
        getAutoIncrement = dr("ID")
        dr.Close()
    End Function

    ''' <summary>
    ''' Deletes the rows of delTableName whose delUniqueName equals RecNo, using strTreeConnect. It
    ''' returns True once the DELETE runs, however many rows it affected. On any error it shows a
    ''' message, closes the connection and returns False. The single positional parameter is typed
    ''' BigInt, so RecNo has to convert to a whole number.
    ''' </summary>
    Private Function TreeRemoveRecord(ByVal RecNo As String, ByVal delTableName As String, ByVal delUniqueName As String) As Boolean
        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim DataAdapter As OleDbDataAdapter
        Dim tblData As DataTable
        Dim strSql As String
        Dim strDelSql As String
        Dim rowDelete As DataRow


        On Error GoTo ErrHand

        TreeRemoveRecord = False

        connection = New OleDbConnection(strTreeConnect)
        DataAdapter = New OleDbDataAdapter

        connection.Open()

        strDelSql = "DELETE * FROM " & delTableName & " WHERE " & delUniqueName & " = ?"

        '==== Delete Parent
        command = New OleDbCommand(strDelSql, connection)
        'Use Parameters instead of string concatenation
        Dim param1 As OleDbParameter = command.Parameters.Add(delTableName, OleDbType.BigInt, 5, delUniqueName)
        param1.SourceVersion = DataRowVersion.Original
        param1.Value = RecNo

        DataAdapter.DeleteCommand = command
        command.ExecuteNonQuery()

        Return True
ErrHand:    'Error Logging Improvement
        If Err.Number > 0 Then
            MessageBox.Show(Err.Description, "Remove " & delTableName & " Items Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            connection.Close()
        End If
    End Function
    Private Sub OnRowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
        If e.StatementType = StatementType.Insert Then
            Dim command As OleDbCommand
            command = New OleDbCommand("SELECT @@IDENTITY", e.Command.Connection)
            e.Row("FolderID") = CInt(command.ExecuteScalar())
            e.Status = UpdateStatus.SkipCurrentRow
        End If
        connection.Close()
    End Sub
    ''' <summary>
    ''' Resets the seed of the counter column fldName in tblName to one above its current highest
    ''' value, so the next insert follows on from the existing ids. For a highest id of 57 the
    ''' statement ends in COUNTER(58). An empty table gives COUNTER(2), since intID starts at 1 and
    ''' is then incremented.
    ''' </summary>
    Public Sub AutoNoReset(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String)

        Dim strSql As String
        Dim strAlter As String
        Dim conn As OleDbConnection
        Dim intID As Integer
        Dim cmdLast As OleDbCommand
        Dim dtrLast As OleDbDataReader
        strSql = "SELECT " & fldName & " FROM " & tblName & " ORDER BY " & fldName & " DESC"
        conn = New OleDbConnection(strConn)
        Try
            conn.Open()
        Catch excp As Exception
            Throw (excp)
        End Try

        cmdLast = New OleDbCommand(strSql, conn)
        dtrLast = cmdLast.ExecuteReader()
        intID = 1
        If dtrLast.HasRows Then
            dtrLast.Read()
            ' Rows are sorted descending, so the first row read holds the highest existing value.
            intID = dtrLast(fldName)
        End If
        dtrLast.Close()
        intID = intID + 1

        strAlter = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " COUNTER(" & intID & ");"

        Using con As OleDbConnection = conn
            Using cmd As New OleDbCommand
                cmd.Connection = conn
                cmd.CommandText = strAlter
                ' A failed ALTER is swallowed and reported only when the command line is QATester,
                ' which also gets a confirmation showing the new seed.
                Try
                    cmd.ExecuteNonQuery()
                    If Command() = "QATester" Then MsgBox("Column Reseeded", MsgBoxStyle.OkOnly, intID.ToString)
                Catch excp As Exception
                    If Command() = "QATester" Then
                        MessageBox.Show(excp.Message & vbNewLine & strAlter, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Try
            End Using
            conn.Close()

        End Using

    End Sub

End Module
