Imports System.Data.OleDb

Module modPropertiesTreeView

    '*********************************************************************
    '*********************************************************************
    '*
    '*  Common Subroutines and Functions to apply Database values to the 
    '*  nodes of a Tree List
    '*
    '*********************************************************************
    '*********************************************************************
    'Tree Imageindex
    Private Const ClosedFolderImage = 0
    ''' <summary>
    ''' Image indexes into the tree's ImageList. SelectedImage (3) is the image every node shows
    ''' while it is selected.
    ''' </summary>
    Private Const OpenFolderImage = 1
    Private Const DocumentImage = 2

    Private SelectedImage = 3

    'form wide variables
    Private strTreeConnect As String = ""
    Public ModuleNo As Short

    ''' <summary>
    ''' Returns an open reader for strSql. It returns Nothing when strSql is blank, the connection
    ''' cannot be opened, or the command fails, and each failure is shown in a message box first.
    ''' The reader needs the connection opened here, so the connection is not closed in this
    ''' function.
    ''' </summary>
    Public Function TreeReader(ByVal strSql As String, ByVal strConnection As String) _
                       As OleDbDataReader

        Dim strErrorMessage, strCaption As String
        'function to return an OleDbDataReader object according to the argument supplied
        '[SQL statement] argument
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader
        Dim rtnDr As OleDbDataReader = Nothing  'to be returned

        If Trim(strSql) = "" Then
            strErrorMessage = "Missing or Invalid Sql Statemenet"
            strCaption = "Open Data Reader"
            MessageBox.Show(strErrorMessage, strCaption, _
                         MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            cn = New OleDbConnection(strConnection)
            Try
                cn.Open()
            Catch exc As Exception
                strCaption = "Open Data Reader (Open)"
                MessageBox.Show(exc.Message, strCaption, _
                               MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Function returns the default value, Nothing.
                Exit Function
            End Try

            Try
                cmd = New OleDbCommand(strSql, cn)
                dr = cmd.ExecuteReader
                rtnDr = dr
            Catch exc As Exception
                strCaption = "Open Data Reader"
                MessageBox.Show(exc.Message & vbNewLine & strSql, strCaption, _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

        Return rtnDr

    End Function

    Private Function UpdateFolders(ByVal da As OleDbDataAdapter, _
              ByVal ds As DataSet, _
              ByVal UpdateTable As String) As Boolean

        Dim strErrorMessage, strCaption As String
        Dim Success As Boolean = False
        Dim cb As OleDbCommandBuilder

        Try
            cb = New OleDbCommandBuilder(da)
            ' The command builder builds its commands from the adapter's SelectCommand, so that
            ' select must return the table's primary key or a unique column. Update generates the
            ' INSERT and DELETE commands as needed.
            da.UpdateCommand = cb.GetUpdateCommand()
            da.Update(ds, UpdateTable)
            ' After a successful save the changes are accepted, so the same DataSet can be updated
            ' again without sending those rows a second time.
            ds.AcceptChanges()
        Catch exc As Exception
            strErrorMessage = exc.Message
            strCaption = "Update " & UpdateTable
            MessageBox.Show(strErrorMessage, strCaption, _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Leaves with Success still False. The DataSet keeps its pending changes, and the
            ' caller decides what to show.
            Exit Function
        End Try
        Success = True
        'return the function value
        Return Success
    End Function

    ''' <summary>
    ''' Rebuilds the tree from the root-folder query. Each root gets the key and tag "R" &amp;
    ''' FolderID, followed by its subfolders, loaded recursively, and then its documents. The root
    ''' query must return FolderID and Description columns.
    ''' </summary>
    Public Sub InitalizeTreeView(ByVal TreeList As TreeView, _
                           ByVal strRootSql As String, _
                           ByVal strConnect As String)
        On Error GoTo errHandle
        '****************************************************************************
        'Name: InitializeTreeView
        'Inputs: 
        '        TreeList: Name pointer to the TreeView
        '        strRootSql: Sql Statement to select the Root Folders 
        '        strConnect: Connect to database
        'Returns: no return value
        'Comment: sets the nodes in a TreeView based on data from an OleDbDataReader
        '****************************************************************************
        
        Dim tTree As TreeNode
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim RootDescr As String = ""
        Dim RootKey As String = ""
        Dim NodeIndex As Integer = 0
        strTreeConnect = strConnect

        'create connect, open connection and access the datareader
        cn = New OleDbConnection(MainConnect())
        cn.Open()
        cmd = New OleDbCommand(strRootSql, cn)

        Dim docReader As OleDbDataReader = cmd.ExecuteReader
        ' BeginUpdate stops repainting while many nodes are added. EndUpdate below has to run
        ' before the control redraws.
        TreeList.BeginUpdate()
        ' With no rows the existing nodes stay in place, because Clear runs only when at least one
        ' root folder was found.
        If docReader.HasRows Then
            Dim DocCount As Long = 0
            TreeList.Nodes.Clear()
            While docReader.Read

                DocCount += 1

                ' A row with a null Description is skipped together with all its subfolders and
                ' documents.
                If Not IsDBNull(docReader("Description")) Then
                    'define root folder information
                    RootDescr = CStr(docReader("Description"))
                    ' The "R" prefix marks a root. Elsewhere the first character of the tag is
                    ' stripped to get the FolderID back.
                    RootKey = "R" & Trim(docReader("FolderID").ToString)
                    RootKey = "R" & Trim(docReader("FolderID").ToString)
                    '* The root folders will always be established from the node 0 level
                    tTree = TreeList.Nodes.Add(RootKey, RootDescr, ClosedFolderImage, SelectedImage)
                    tTree.Tag = RootKey
                    NodeIndex = CInt(DocCount)
                    Dim RecNo As String = Trim(docReader("FolderID").ToString)
                    Dim SqlSub As String, SqlDocs As String
                    ' Subfolders are rows whose ParentID is this FolderID and whose IsParent is
                    ' False. FolderID goes into the SQL unquoted, so it must be numeric.
                    SqlSub = "SELECT * FROM Folders WHERE ParentID = " & RecNo & _
                     " AND IsParent = False ORDER BY Description"
                    '* Read Subfolders and docs in each folder
                    DocCount = TreeLoadSubFolders(TreeList, tTree, SqlSub, CInt(DocCount))
                    SqlDocs = "SELECT * FROM TreeDocs WHERE FolderUID = " & docReader("FolderID").ToString
                    SqlDocs += " ORDER BY Description"
                    ' The counter returned here grows by one per document added and is passed on
                    ' to the next root.
                    DocCount = TreeLoadDocs(TreeList, tTree, SqlDocs, CInt(DocCount), _
                                                        "UniqueID", 1)
                End If

            End While

            'pClear up any objects
            docReader.Close()
            cn.Close()
        End If
        '* now bring the list it synch again
        '* using a -Suspend Draw
        TreeList.EndUpdate()
        Exit Sub
errHandle:
        MessageBox.Show(Err().Description & vbNewLine & vbNewLine & _
                    strRootSql, "InitalizeTreeView", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    ''' <summary>
    ''' Adds one "F" node per folder row under ParentNode and recurses into each one. Every level
    ''' opens its own connection and reader, so a folder tree 5 levels deep holds 5 connections open
    ''' at once.
    ''' </summary>
    Private Function TreeLoadSubFolders(ByVal TreeList As TreeView, _
                                    ByVal ParentNode As TreeNode, _
                                    ByVal strSql As String, _
                                    ByVal NodeIndex As Integer) As Integer
        'uses Sql to create sub folder nodes from existing Parent node
        On Error GoTo errHandle

        '*************************************************************************************
        '*
        '*  Arguments: 
        '*  1) TreeList - A pointer to the TreeList tree object 
        '   2) ParentNode - Name of the node from which the children will be created
        '   3) strSql - Sql to return a set of records to create the child nodes
        '*  4) NodeIndex - Provides a unique incremented numonic for the node
        '*                 
        '*
        '*
        '*************************************************************************************
        Dim rTree As TreeNode
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection

        Dim CurrentIndex As Integer = NodeIndex
        Dim strDescr As String = ""
        Dim RecNodeKey As String = ""
        Dim RecNo As String

        'create connect, open connection and 
        '***************************************************
        cn = New OleDbConnection(MainConnect())
        cn.Open()
        cmd = New OleDbCommand(strSql, cn)
        Dim docReader As OleDbDataReader = cmd.ExecuteReader

        strDescr = ""
        RecNodeKey = ""
        CurrentIndex = NodeIndex
        If docReader.HasRows Then
            While docReader.Read
                If Not IsDBNull(docReader("Description")) Then
                    RecNo = docReader("FolderID").ToString
                    strDescr = CStr(docReader("Description"))
                    '*set the key to use for the node
                    RecNodeKey = "F" & Trim(RecNo)
                    rTree = TreeAddChildNode(TreeList, True, _
                                    ParentNode, strDescr, RecNo)


                    '* repeat the call to this same object to determine 
                    '* if there are more sub folders
                    Dim SqlStr As String = "SELECT * FROM Folders WHERE ParentID = " & RecNo & _
                        " AND IsParent = False ORDER BY Description"
                    ' The counter passes through the recursion unchanged except where TreeLoadDocs
                    ' adds documents. Starting at 3, a subfolder holding 2 documents returns 5.
                    CurrentIndex = TreeLoadSubFolders(TreeList, _
                                                      rTree, _
                                                      SqlStr, _
                                                      CurrentIndex)
                    '* execute a statement to load any trinity "items" into 
                    '* the node just created
                    Dim SqlDocs As String = "SELECT * FROM TreeDocs WHERE FolderUID = " & _
                                            RecNo & " ORDER BY Description"
                    '* load trinity docs into sub folders
                    CurrentIndex = TreeLoadDocs(TreeList, _
                                        rTree, SqlDocs, CurrentIndex, _
                                        "FolderUID", 1)
                End If

            End While

        End If
        'pClear up any objects
        docReader.Close()
        cn.Close()
        Return CurrentIndex

errHandle:
        ' On error the count passed in is returned, and nodes already added at this level stay in
        ' the tree.
        MessageBox.Show(Err().Description() & vbNewLine & _
                        strSql, "Open Sub Folders Reader", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        docReader.Close()
        cn.Close()
        Return NodeIndex

    End Function
    
    ''' <summary>
    ''' Adds one "P" node per document row under ParentNode. Keys always come from the UniqueID
    ''' column, so docsSql must return UniqueID and Description.
    ''' </summary>
    Private Function TreeLoadDocs(ByVal TreeList As TreeView, _
                                    ByVal ParentNode As TreeNode, _
                                    ByVal docsSql As String, _
                                    ByVal NodeIndex As Integer, _
                                    ByVal ChildUniqueField As String, _
                                    Optional ByVal NodeLevel As Integer = 1) As Integer
        'uses Sql to load items into an existing node
        Dim CurrentIndex As Integer = NodeIndex
        Try

            Dim cmd As OleDbCommand
            Dim cn As OleDbConnection
            Dim ds As OleDbDataReader
            Dim UnqIndex As Long
            Dim docDescr As String = ""

            'create connect, open connection and open reader
            cn = New OleDbConnection(MainConnect())
            cn.Open()
            cmd = New OleDbCommand(docsSql, cn)
            ds = cmd.ExecuteReader


            docDescr = ""
            UnqIndex = NodeIndex

            If ds.HasRows Then
                While ds.Read
                    '* check that there is a attachment name
                    If Not IsDBNull(ds("Description")) Then
                        docDescr = CStr(ds("Description"))

                        '* IMPORTANT the procedure must has  the issue of a unique index
                        '* The UniqueID field represent one way of creating a unique 
                        '* index value. This can be anything that you want as long as it adds
                        '* another level of uniqueness to the tree.
                        'Note: the first node MUST always be the root node because
                        'it is unique - otherwise you will lose the structure
                        TreeAddChildNode(TreeList, False, _
                                  ParentNode, docDescr, _
                                  ds("UniqueID").ToString)
                        ' Counts only documents actually added; rows with a null Description are
                        ' neither added nor counted.
                        UnqIndex += 1

                    End If
                End While
            End If
            'pClear up any objects
            ds.Close()
            cn.Close()
            CurrentIndex = CInt(UnqIndex)

        Catch exc As Exception
            ' On any failure the caller gets back the NodeIndex it passed in, and nodes already
            ' added stay in the tree.
            MessageBox.Show(exc.Message & vbNewLine & _
                                    docsSql, "Open Sub Folders Reader", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return CurrentIndex

    End Function
    '  Tree AddChildNodes |================================================================================|
    Public Function TreeAddChildNode(ByVal TreeList As TreeView, _
                               ByVal IsFolder As Boolean, _
                               ByVal ParentNode As TreeNode, _
                               ByVal nText As String, _
                               ByVal RecNo As String) As TreeNode
        '****************************************************************************
        'Name: AddChild
        'Inputs: 
        '        IsFolder [Boolean]: Determines the source file: 
        '                      True = Folder or False = Document
        '                      Used to create a unique key for the tree node
        '        TreeList [TreeView]: control object on the form
        '        ParentNode [TreeNode]: Details the location that the new node should be
        '                  place under
        '       nText [String]: The value that should be placed in the tree node
        '       RecNo [String]: The Database value that represents a link between
        '       the Child and the Parent node
        'Returns [TreeNode Object]: the node object as defined on the form.
        'Comment: adds a new node to the tree. Unlike the root node, this node must
        'find its parents and thus does not have the restrictions of the original root
        'For this reason, its important to track its tag.
        'This procedure also makes sure that the key is unique
        '****************************************************************************

        Dim nDocType As Integer
        Dim cNodeKey As String

        ' Every routine in this module relies on the prefix. The tag minus its first character is
        ' the record ID, and a "P" prefix alone identifies a document.
        If IsFolder Then
            '* create a unique folder key
            cNodeKey = "F" & Trim(RecNo)
            '* set the folder display image
            nDocType = ClosedFolderImage
        Else
            '* create a unique document key
            cNodeKey = "P" & Trim(RecNo)
            '* set the folder display image
            nDocType = DocumentImage
        End If

        Dim tTree As TreeNode
        ' TreeNodeCollection.Add does not reject a key already in use, so a key is unique only if
        ' RecNo is unique for its prefix. Every node uses the same selected-image index.
        tTree = ParentNode.Nodes.Add(cNodeKey, nText, nDocType, SelectedImage)
        '* the tag sets the content of the node
        'in this case the tag represents a unique key
        'that can be used to delete, sort, view or open the contents
        tTree.Tag = cNodeKey
        Return tTree

    End Function

    '  Tree Add |==========================================================================================|
    Public Sub TreeAddSubFolder1(ByVal TreeList As TreeView, _
                               ByVal strConnect As String, _
                               ByVal ModuleID As Short, _
                               Optional ByVal DocType As Short = 0)
        '****************************************************************************
        'Name: NewFolder
        'Inputs: TreeList - a tree view node object 
        'Returns: no return value
        'Mod Required: none - Add routine transfers to the trinity function in the
        'Trinity Module: modProperitesData. This procedure pulls together the data
        'need to update the database.
        'Uses: Any
        '       Entry: the selected node
        '       Exit: Makes no changes to selected node. Adds new node(s) as the child of 
        '            selected node.
        'Comment: Adds the name entered to the database and tree list as a child of 
        '         the selected node.
        '****************************************************************************

        Dim tSelect As String      'Selected node
        Dim tSelectRecNo As String 'selected node rec no
        Dim newFolder As String 'new folder name

        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim NewID As Integer

        ' A node must be selected. Its tag without the prefix becomes the new folder's ParentID,
        ' so "F12" gives "12".
        tSelect = CStr(TreeList.SelectedNode.Tag)
        'get the table, rec no portion of the key
        tSelectRecNo = Trim(Mid(tSelect, 2, Len(tSelect)))
        newFolder = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder")
        'if the user canceled the input box then don't write anything to the database
        'or add the node
        If Trim(newFolder) = "" Then
            Exit Sub
        Else
            ' Names are trimmed and cut to their first 40 characters, so a 55-character name loses
            ' its last 15.
            newFolder = Mid(Trim(newFolder), 1, 40)
        End If

        '****************** Folder Name ******************
        'this is where you get the users folder to become the parent of the new folder
        Dim IsParent As Boolean = False
        ' The whole Folders table is loaded so the command builder has the columns and key it
        ' needs. The added row is the only change sent.
        da = New OleDbDataAdapter("Select * FROM Folders " & _
                                   "ORDER BY Description", strConnect)
        'create dataset
        ds = New DataSet("Folders")
        da.Fill(ds, "Folders")
        ' Add new record
        dr = ds.Tables("Folders").Rows.Add()
        NewID = -1
        With dr
            .BeginEdit()
            .Item("FolderID") = NewID
            .Item("ParentID") = Trim(Mid(tSelectRecNo, 1, 40))
            ' IsParent False marks a subfolder, which is what the tree loader selects for
            ' subfolders.
            .Item("IsParent") = IsParent
            .Item("ModuleID") = ModuleID
            .Item("DocType") = DocType
            .Item("Description") = newFolder
            .EndEdit()
        End With

        'UpdateFolders is a local sub function found above
        'It is responsible for executing the update command to 
        'apply changes to the database tables
        If UpdateFolders(da, ds, "Folders") Then
            'now add the new node
            Dim nParent As Object
            nParent = TreeList.SelectedNode
            TreeAddChildNode(TreeList, True, CType(nParent, TreeNode), newFolder, NewID.ToString)
        End If

    End Sub

    Public Sub TreeAddRootFolder1(ByVal TreeList As TreeView, _
                               ByVal strConnect As String, _
                               ByVal ModuleID As Short, _
                               Optional ByVal DocType As Short = 0)
        'Get the form as it currently exists
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim newFolder As String = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder")
        Dim NewID As Integer 'the next series of folder ID
        Dim RootIndex As Long
        Dim Rootkey As String
        Dim rTree As TreeNode

        '****************** Validations ******************
        'if the user canceled the input box then don't write anything to the database
        If Trim(newFolder) = "" Then
            Exit Sub
        Else
            newFolder = Mid(Trim(newFolder), 1, 40)
        End If

        'set the default as true
        Dim IsParent As Boolean = True


        ' Only this module's folders are loaded, which is enough for the command builder to
        ' generate the INSERT.
        da = New OleDbDataAdapter("Select * FROM Folders " & _
                                "WHERE ModuleID = " & ModuleID.ToString & _
                                   " ORDER BY Description", strConnect)
        'create dataset
        ds = New DataSet("Folders")
        da.Fill(ds, "Folders")
        NewID = -1
        'Add new record
        dr = ds.Tables("Folders").Rows.Add()

        With dr
            .BeginEdit()
            .Item("FolderID") = NewID
            ' ParentID -1 together with IsParent True marks a root folder.
            .Item("ParentID") = -1
            .Item("IsParent") = IsParent
            .Item("ModuleID") = ModuleID
            .Item("DocType") = DocType
            .Item("Description") = newFolder
            .EndEdit()
        End With

        ' The root node is added only when the insert succeeded.
        If UpdateFolders(da, ds, "Folders") Then
            'Get the ID of the new Folder
            'the total number of nodes will always make sure its unique
            RootIndex = TreeList.Nodes.Count + 1
            Rootkey = "R" & Trim(NewID.ToString)
            rTree = TreeList.Nodes.Add(Rootkey, newFolder, ClosedFolderImage, SelectedImage)

        End If

    End Sub

    Public Sub TreeAddSubFolder(ByVal TreeList As TreeView, _
                               ByVal strConnect As String, _
                               ByVal ModuleID As Short, _
                               Optional ByVal DocType As Short = 0)
        '****************************************************************************
        'Name: NewFolder
        'Inputs: TreeList - a tree view node object 
        'Returns: no return value
        'Mod Required: none - Add routine transfers to the trinity function in the
        'Trinity Module: modProperitesData. This procedure pulls together the data
        'need to update the database.
        'Uses: Any
        '       Entry: the selected node
        '       Exit: Makes no changes to selected node. Adds new node(s) as the child of 
        '            selected node.
        'Comment: Adds the name entered to the database and tree list as a child of 
        '         the selected node.
        '****************************************************************************

        Dim tSelect As String      'Selected node
        Dim tSelectRecNo As String 'selected node rec no
        Dim newFolder As String 'new folder name

        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim nParent As Object
        Dim NewID As Integer

        ' A node must be selected. Its tag without the prefix becomes the new folder's ParentID.
        tSelect = CStr(TreeList.SelectedNode.Tag)
        'get the table, rec no portion of the key
        tSelectRecNo = Trim(Mid(tSelect, 2, Len(tSelect)))
        newFolder = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder")
        'if the user canceled the input box then don't write anything to the database
        'or add the node
        If Trim(newFolder) = "" Then
            Exit Sub
        Else
            newFolder = Mid(Trim(newFolder), 1, 40)
        End If

        '****************** Folder Name ******************
        'this is where you get the users folder to become the parent of the new folder


        da = New OleDbDataAdapter("Select * FROM Folders " & _
                                   "ORDER BY Description", strConnect)
        'create dataset
        ds = New DataSet("Folders")
        da.Fill(ds, "Folders")
        ' Add new record
        dr = ds.Tables("Folders").Rows.Add()
        NewID = -1
        With dr
            .BeginEdit()
            ' FolderID is not set here, so its value comes from the database.
            .Item("ParentID") = tSelectRecNo
            '* this must be false because each new record is a child of this the parent
            .Item("IsParent") = False
            .Item("ModuleID") = ModuleID
            .Item("DocType") = DocType
            .Item("Description") = newFolder
            .EndEdit()
        End With
        ' The tree node is added only when the insert succeeded. The adapter's connection is
        ' held open so that @@IDENTITY is read on the connection of the insert.
        Dim cn As OleDbConnection = da.SelectCommand.Connection
        cn.Open()
        If UpdateFolders(da, ds, "Folders") Then
            'Get the ID of the new Folder
            'The following query is artificial for the purpose of Get the current Identity
            Dim cm As New OleDbCommand("SELECT @@IDENTITY", cn)
            NewID = CInt(cm.ExecuteScalar)
            nParent = TreeList.SelectedNode
            TreeAddChildNode(TreeList, True, CType(nParent, TreeNode), newFolder, NewID.ToString)
        End If
        cn.Close()

    End Sub

    Public Sub TreeAddRootFolder(ByVal TreeList As TreeView, _
                               ByVal strConnect As String, _
                               ByVal ModuleID As Short, _
                               Optional ByVal DocType As Short = 0)
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim newFolder As String = InputBox("Enter new folder name in the box provided.", "New Folder", "New Folder")
        Dim NewID As Integer 'the next series of folder ID
        Dim RootIndex As Long
        Dim Rootkey As String
        Dim rTree As TreeNode

        '****************** Validations ******************
        'if the user canceled the input box then don't write anything to the database
        If Trim(newFolder) = "" Then
            Exit Sub
        Else
            newFolder = Mid(Trim(newFolder), 1, 40)
        End If

        da = New OleDbDataAdapter("Select * FROM Folders " & _
                                "WHERE ModuleID = " & ModuleID.ToString & _
                                   " ORDER BY Description", strConnect)
        'create dataset
        ds = New DataSet("Folders")
        da.Fill(ds, "Folders")
        NewID = -1
        'Add new record
        dr = ds.Tables("Folders").Rows.Add()

        With dr
            .BeginEdit()
            '* for main root folders
            .Item("ParentID") = -1
            ' IsParent True keeps this row out of the subfolder queries, which select only
            ' IsParent = False.
            .Item("IsParent") = True
            .Item("ModuleID") = ModuleID
            .Item("DocType") = DocType
            .Item("Description") = newFolder
            .EndEdit()
        End With
        ' The adapter's connection is held open so that @@IDENTITY is read on the connection of
        ' the insert.
        Dim cn As OleDbConnection = da.SelectCommand.Connection
        cn.Open()
        If UpdateFolders(da, ds, "Folders") Then
            'Get the ID of the new Folder
            'The following query is artificial for the purpose of Get the current Identity
            Dim cm As New OleDbCommand("SELECT @@IDENTITY", cn)
            ' The root key and tag are built from this FolderID, so routines that strip the "R"
            ' prefix find this row.
            NewID = CInt(cm.ExecuteScalar)
            'the total number of nodes will always make sure its unique
            RootIndex = TreeList.Nodes.Count + 1
            Rootkey = "R" & Trim(NewID.ToString)
            rTree = TreeList.Nodes.Add(Rootkey, newFolder, ClosedFolderImage, SelectedImage)
            rTree.Tag = Rootkey

        End If
        cn.Close()

    End Sub

    '  Tree Add Document |=================================================================================|
    Public Sub TreeAddDocument(ByVal TreeList As TreeView, _
                               ByVal strConnect As String, _
                               ByVal strSql As String, _
                               ByVal docsTable As String, _
                               ByVal docFolderLinkField As String, _
                               ByVal DescriptionField As String, _
                               ByVal docUniqueField As String)
        '****************************************************************************
        'Name: AddDocument
        'Inputs: 
        '   TreeList - a Tree vieew node object
        '   strSql - The Sql statement used to bind to adapter - this sql will
        '            return an empty set. The role of the sql is to define
        '            the columns in a blank table
        '   docsTable - This sting defines the name of the table in database 
        '            referenced by the strSql argument.
        '   DocFolderLinkField - This string defines the name of the field
        '            that indicates what folder the document belongs
        '   DescriptionField - This defines the name of the field 
        '            (in docsTable) that represents the file/attachment/document's name        '
        'Returns: no return value
        'Uses: 
        '       Entry: Any
        '       Exit: Any
        'Comment: This functions is designed to add the specified object in the
        'database and then add a corresponding node in the TreeView object
        '****************************************************************************

        Dim newDoc As String
        newDoc = InputBox("Enter a name for your new document.", "New Document", "New Document")

        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim nParent As TreeNode
        Dim strDoc As String
        Dim NewID As Integer

        '****************** Validations ******************
        'if the user canceled the input box then don't write anything to the database
        'and don't add the node
        If Trim(newDoc) = "" Then
            Exit Sub
        Else
            newDoc = Mid(Trim(newDoc), 1, 40)
        End If

        '****************** New Document ******************
        'Ok, we have a name, now add the new document to the selected folder
        'get the Item number to be used in the link
        nParent = TreeList.SelectedNode
        'extract identity - the identity is a string value and the key represents
        'the item that applies to the Parent.
        'remove the prefix to obtain the parents identity
        strDoc = Mid(CStr(nParent.Tag), 2, 100)

        da = New OleDbDataAdapter(strSql, strConnect)
        'create dataset
        ds = New DataSet(docsTable)
        da.Fill(ds, docsTable)

        ' Add new record
        dr = ds.Tables(docsTable).Rows.Add()
        NewID = -1
        dr.BeginEdit()
        dr.Item(docFolderLinkField) = strDoc
        dr.Item(DescriptionField) = newDoc
        dr.EndEdit()

        ' The node and the confirmation appear only after the insert succeeded. The adapter's
        ' connection is held open so that @@IDENTITY is read on the connection of the insert.
        da.SelectCommand.Connection.Open()
        If UpdateFolders(da, ds, docsTable) Then
            NewID = CInt(New OleDbCommand("SELECT @@IDENTITY", da.SelectCommand.Connection).ExecuteScalar)
            TreeAddChildNode(TreeList, False, _
                             nParent, newDoc, NewID.ToString)
            MessageBox.Show(newDoc & " has been added", "New", _
                               MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
        da.SelectCommand.Connection.Close()

    End Sub
    '  Tree Reassign |=====================================================================================|

    Private Sub TreeReassignDocument(ByVal ChildID As Integer, _
                              ByVal NewParentID As Integer, _
                              ByVal ChildTable As String, _
                              ByVal ChildLinkedField As String, _
                              ByVal ChildUniqueField As String, _
                              ByVal ChildSortField As String)
        '****************************************************************************
        'Name: TreeReassignDocument
        'Inputs: 
        '           ChildID [Integer]: - the reference to the Item that is the child
        '           NewParentID [Integer]: - The ID of the new Parent
        '           ChildTable[String]: The name of the table where the data stored
        '           ChildLinkedFiled[String]: The unique reference stored that links
        '            the child to parent
        '           ChildUniqueFiled[String]: Unique Key representing the Child - 
        '                                                this may be the same as above.
        '           ChildSortField[String]: The field via which items are sorted
        'Returns: no return value
        'Mod Required: you can alter this is to improve changes to the database
        'This procedure should have no change requirements
        'Uses: 
        '       Entry:  determine if the parent is being reassigned or the child
        '       Exit: Updates the database or contents of the parent child values
        'Comment: this allows a user to change the parent.
        'When a user drags an item (which represents the chile node) and drop on other
        ''the database automatically reassigns the nodes order (because order is important)
        '****************************************************************************

        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim strSql As String

        ' Selects the one child row by its unique field. ChildTable and the field names go into
        ' the SQL exactly as given.
        strSql = "SELECT * FROM " & ChildTable & _
              " WHERE " & ChildUniqueField & " = " & ChildID.ToString & _
               " ORDER BY " & ChildSortField

        da = New OleDbDataAdapter(strSql, MainConnect)
        'create dataset
        ds = New DataSet(ChildTable)
        da.Fill(ds, ChildTable)

        ' The select must find the child row; Rows(0) throws when the table is empty.
        dr = ds.Tables(ChildTable).Rows(0)
        dr.BeginEdit()
        ' Assign new parent ID]
        dr.Item(ChildLinkedField) = NewParentID
        dr.EndEdit()

        'UpdateFolders is a local sub function found above
        'It is responsible for executing the update command to 
        'apply changes to the database tables
        If Not UpdateFolders(da, ds, ChildTable) Then
            MessageBox.Show("The folder was not reassigned", "Reassign Folder", _
                             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    Private Sub TreeReassignFolder(ByVal RecNo As String, _
                               ByVal NewParentID As String)
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow

        Dim strSql As String
        strSql = "SELECT * FROM Folders " & _
                  "WHERE FolderID = ? ORDER BY Description"

        da = New OleDbDataAdapter(strSql, MainConnect)
        da.SelectCommand.Parameters.AddWithValue("FolderID", RecNo)

        'create dataset
        ds = New DataSet("Folders")
        da.Fill(ds, "Folders")

        ' An unknown FolderID leaves the database unchanged and shows no message.
        If ds.Tables("Folders").Rows.Count < 1 Then
            Exit Sub
        End If
        dr = ds.Tables("Folders").Rows(0)   'be explicit and set to 0 because of
        'ambiguity within the tables collection

        With dr

            .BeginEdit()
            ' Assign new parent ID]
            If Trim(NewParentID) = "ToRoot" Then
                .Item("IsParent") = True
                .Item("ParentID") = ""
            Else
                .Item("IsParent") = False
                ' The new parent ID is trimmed and cut to 40 characters, the same cut used for
                ' ParentID when a subfolder is created.
                .Item("ParentID") = Trim(Mid(NewParentID, 1, 40))
            End If
            .EndEdit()
        End With

        'UpdateFolders is a local sub function found above
        'It is responsible for executing the update command to 
        'apply changes to the database tables
        If Not UpdateFolders(da, ds, "Folders") Then
            MessageBox.Show("The folder was not reassigned", "Reassign Folder", _
                             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    '  Tree Remove
    Public Sub TreeRemoveFolder(ByVal TreeList As TreeView)
        '****************************************************************************
        'Name: DeleteFolder
        'Inputs: 
        '   TreeList [TreeView]: calling TreeNode Object 
        'Returns: no return value
        'Mod Required: TreeRemoveFolder function in the Trinity Module: modProperitesData. 
        'Uses: none, just passes control
        '       Entry: Any
        '       Exit: Any
        'Comment: make sure that the folder is empty and if it is then remove the 
        'folder from both the database and the Tree level.
        '****************************************************************************

        Dim RecNo As String, _
        RecDescr As String
        Dim NodeCount As Integer
        Dim selectNode As TreeNode
        selectNode = TreeList.SelectedNode

        ' GetNodeCount(True) counts all descendants, folders and documents, so content at any
        ' depth blocks the delete.
        NodeCount = selectNode.GetNodeCount(True)
        'before we can remove a node we have to check that it has no children. 
        'remember your not deleting a folder but only the link to the parent
        If NodeCount > 0 Then
            MessageBox.Show("The selected folder cannot be remove as it has child nodes", "Remove Folder", _
                              MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'start removing the folder from the database but extract record number
        RecNo = Mid(CStr(selectNode.Tag), 2, 100)

        RecDescr = selectNode.Text

        '***************************************************************
        '* make sure that if the prefix is not deleted the rec no is null
        '* hence the node must be a root 
        '* However, if it is i.e P then this IS NOT permitted to delete
        '* this way of deleting can lead to loss of data because the 
        '* its the rec no that destinguish both folders and documents
        'A prefix is also incportorated because it alters the ones key
        'if it is a FOLDERS and folder and a DOCUMENT and value
        'it also permits a quick way to distinugish the two.
        'However when deleting and a prefix value does not exist, 
        'there is a high chance that the wrong item will be deleted.
        'the value must be a top level node i.e.R = Root
        If Trim(RecNo) = "" Then
            ' A tag of one character, such as "R", leaves RecNo empty, and the delete is refused
            ' rather than run with an empty ID.
            MessageBox.Show("Could not remove. Try refreshing and try again.", "Remove", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' With YesNoCancel only Yes removes; No and Cancel both leave everything as it is.
        If MessageBox.Show("Do you want to remove: " & RecDescr, "Remove", _
               MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = _
                   DialogResult.Yes Then
            ' The node is removed only after the database delete reports success, so a failed
            ' delete leaves the tree unchanged.
            If TreeDelRecord(RecNo, "Folders", "FolderID") Then
                selectNode.Remove()
            Else
                MessageBox.Show("Could not remove. Try refreshing and try again.", "Remove", _
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    Public Sub TreeRemoveDocument(ByVal Treelist As TreeView, _
                                  ByVal delTableName As String, _
                                  ByVal delUniqueName As String)
        '****************************************************************************
        'Name: DeleteDocument
        'Inputs: 
        '   TreeList [TreeView]: calling TreeNode Object
        'Returns: no return value
        'Comment: this deletes any trinity Item (REF versions, REP, ENV, BOT, MEM, etc)
        '****************************************************************************

        Dim RecNo, RecDescr As String
        ' The selected node's tag without its prefix is the record ID, so "P57" gives "57". A node
        ' must be selected, or this line throws.
        RecNo = Mid(CStr(Treelist.SelectedNode.Tag), 2, 100)
        RecDescr = Treelist.SelectedNode.Text

        If MessageBox.Show("Do you want to remove: " & RecDescr, "Remove", _
               MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = _
                   DialogResult.Yes Then
            ' As with folders, the node goes only when TreeDelRecord returns True.
            If TreeDelRecord(RecNo, delTableName, delUniqueName) Then
                Treelist.SelectedNode.Remove()
            Else
                MessageBox.Show("Could not remove. Try refreshing and try again.", "Remove", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub


    Private Function TreeDelRecord(ByVal RecNo As String, _
                                  ByVal delTableName As String, _
                                  ByVal delUniqueName As String) As Boolean
        '****************************************************************************
        'Name: TreeDelRecord
        'Inputs:
        '           RecNo [String]: the ID of the record to be remove
        '           UniqueName [String]: the Field name that represents the LinkID
        '           TableName [String]: the name of the table from which the data
        '           will be removed
        'Returns: True if the record was removed
        'Comment: This is the main procedure which deletes a record in the database.
        '****************************************************************************

        Dim DelCmd As OleDbCommand
        Dim DelCn As OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        Dim strConnect, SqlSql, SqlDel As String
        Dim dt As DataTable
        Dim Success As Boolean = False
        'get the connect from the module
        'the connection will also be used for the delete procedure.
        strConnect = MainConnect()

        '****************** SqlStatements ******************
        SqlSql = "SELECT * FROM " & delTableName & _
            " WHERE " & delUniqueName & " = ?"
        'the delete procedure
        SqlDel = "DELETE " & delTableName & " WHERE " & delUniqueName & " = @RecID_del"

        '****************** DataAdapter *******************
        da = New OleDbDataAdapter(SqlSql, strConnect)
        ' The same position rule applies here: the value goes to the single "?" placeholder
        ' whatever name it is given.
        da.SelectCommand.Parameters.AddWithValue("RecID", RecNo)
        dt = New DataTable(delTableName)
        da.Fill(dt)

        '****************** Connect, Command *******************
        DelCn = New OleDbConnection(strConnect)
        ' The connection is opened before the existence check, so each exit path below has to
        ' close it.
        DelCn.Open()
        DelCmd = New OleDbCommand(SqlDel, DelCn)
        ' OleDbCommand binds parameters by position, not by name, so this value fills the first
        ' parameter placeholder in SqlDel.
        DelCmd.Parameters.AddWithValue("RecID_del", RecNo)

        '****************** Ensure Nothing was found *******************
        If dt.Rows.Count < 1 Then
            DelCn.Close()
            Exit Function
        Else
            dr = dt.Rows.Item(0)
        End If

        '****************** Execute ******************
        'Execute the delete routine
        Try
            DelCmd.ExecuteNonQuery()
            ' AcceptChanges marks the cached row Unchanged, so the da.Update below sends no
            ' command for it. The DELETE above is the statement that removes the record.
            dr.AcceptChanges() 'does not commit changes
        Catch Exc1 As Exception
            MessageBox.Show(Exc1.Message, "Delete " & delTableName & " Items Error (accept)", _
                     MessageBoxButtons.OK, MessageBoxIcon.Error)
            DelCn.Close()
            Exit Function 'quit because record was not deleted
        End Try

        '****************** Update ******************
        Try
            da.Update(dt) 'updates the field values in the database
        Catch Exc2 As Exception
            MessageBox.Show(Exc2.Message, "Delete " & delTableName & " Items Error (submit)", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            DelCn.Close()
        End Try

        'if table was updated
        Success = True

        Return Success

    End Function

    Public Sub TreeRenameFolder(ByVal Treelist As TreeView)
        '****************************************************************************
        'Name: RenameFolder
        'Inputs: 
        '           TreeList [TreeView]: calling TreeNode Object 
        'Returns: no return value
        'Mod Required: make sure that the database table information in set in the 
        'earlier part of the code
        'Uses:
        '       Entry: no values need to be passed as the pointer  work on the pointer object
        'Comment: this will rename the Item
        'UpdateFolders is a local function - responsible for executing the update 
        '****************************************************************************

        Dim dr As DataRow
        Dim ds As DataSet = Nothing
        Dim da As OleDbDataAdapter = Nothing
        Dim SqlStr, NewDescr, RecNo As String
        Dim selectNode As TreeNode
        Dim OldDescr As String

        'define the Treelist and Form page info to the located Tree node
        selectNode = Treelist.SelectedNode

        'get the rowid reference to be used in the Folder table
        'the tag of the node is the only way that this can be identified
        OldDescr = selectNode.Text
        RecNo = Mid(CStr(selectNode.Tag), 2, 100)

        '********************************************************
        '* Ask the user for a new name
        'use the InputBox to enter the name press the OK button and you get back the new 
        'name as ReturnValue
        NewDescr = InputBox("Please enter the new folder name in the space provided and click OK.", _
                                "Rename Folder", OldDescr)
        '************* Validate that there is a name to write *************8
        If Trim(NewDescr) = String.Empty Then Exit Sub


        '********************************************************
        '* Name: Retrieving the data from the database
        '********************************************************
        'create query and get the latest data from the database
        'this is work better as a data adapter.
        SqlStr = "SELECT * FROM Folders " & _
             "WHERE FolderID = ? ORDER BY Description"

        da = New OleDbDataAdapter(SqlStr, MainConnect)
        da.SelectCommand.Parameters.AddWithValue("FolderID", RecNo)

        ds = New DataSet("Folders")
        da.Fill(ds, "Folders")
        '********************************************************
        '* Name: Testing that the record exists before attempting to 
        'change it
        'make sure nothing was found
        If ds.Tables("Folders").Rows.Count < 1 Then
            ' An unknown FolderID ends the rename silently, and the node text stays as it was.
            Exit Sub
        End If
        dr = ds.Tables("Folders").Rows(0) 'be explicit and set it to 0 because of
        'ambiguity within the collection of tables from the data set


        '********************************************************
        '* Name: Applying the data to the dataset
        'so far we have only manipulated the data dataset - not the final
        'database - this is the RenameFolder
        With dr
            .BeginEdit()
            .Item("Description") = NewDescr
            .EndEdit()
        End With


        'UpdateFolders is a local sub function found above
        'It is responsible for executing the update command to 
        'apply changes to the database tables
        If Not UpdateFolders(da, ds, "Folders") Then
            MessageBox.Show("Could not Rename Folder", "Rename Folder", _
                             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        'change the node description/text
        'in the TreeList to reflect the name change
        selectNode.Text = NewDescr


    End Sub

    '  Tree Drag and Drag over |===========================================================================|
    Public Sub TreeDragOver(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.DragEventArgs)
        '****************************************************************************
        'Name: TreeList_DragOver
        'Inputs: 
        '           sender [Object]: calling event arguments
        '           e [System.Windows.Forms.DragEventArgs]: I want to know what you are doing
        'Returns: no return value
        '****************************************************************************
        'The DragOver Action is fired for every turn of the screen.
        'It checks for:
        '   .the New Parent Node - Node that the user is pointing at (current cursor position)
        '   .the Corresponding Child Node -  Node that user has picked up and is dragging into a new loaction
        '   .Assuming that the current drop location is valid and different to the
        '    existing location then this is assigned annual cursor effect of moving a file

        If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            Exit Sub
        End If
        'Determine the new parent node that most reflect
        Dim nTreeView As TreeView = CType(sender, TreeView)
        ' DragEventArgs X and Y are screen coordinates. They are converted to client coordinates
        ' first; without this GetNodeAt would find the wrong node or none.
        Dim p As Point = CType(sender, TreeView).PointToClient(New Point(e.X, e.Y))
        Dim tNewParentNode As TreeNode = nTreeView.GetNodeAt(p)

        If Not IsNothing(tNewParentNode) Then
            'established no actual change or drop location
            If Mid(CStr(tNewParentNode.Tag), 1, 1) = "P" Then
                e.Effect = DragDropEffects.None
            Else
                e.Effect = DragDropEffects.Move
            End If

        Else
            ' This is not a node of interest
            'In this case it assume to be another treeview object 
            e.Effect = DragDropEffects.None
        End If

        'leave the function if there is no change in node positions
        If nTreeView.SelectedNode Is tNewParentNode Then
            Exit Sub
        Else
            'Set the current selected node as the the node where the
            'mouse is pointing currently
            nTreeView.SelectedNode = tNewParentNode
            Dim tTempNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            'so long as no matches are found - ie no ilicit cascading invalid loop exists - do:
            While Not (tNewParentNode Is Nothing)
                'is this parent ever going to be a parent of itself (some time in the future)?
                'If so you don't want to allow this as it corrupts the tree
                If tNewParentNode Is tTempNode Then
                    e.Effect = DragDropEffects.None
                    Exit Sub 'if so quit because this is an uncertainty of the cascade update
                Else
                    'move upstream level
                    tNewParentNode = tNewParentNode.Parent
                End If
            End While
        End If

    End Sub

    '  Tree Drag and Drag Enter |==========================================================================|
    Public Sub TreeDragEnter(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.DragEventArgs)
        '****************************************************************************
        'Name: TVLabel_DragEnter
        'Inputs: sender - he who calls tho
        '           e [System.Windows.Forms.DragEventArgs]: I want to know what you are doing
        'Returns: no return value
        'Comment: This action is fired when the mouse first initiates a drag action
        'once the drag has been activated the system will repeatedly call the DragOver
        'event to locate the current node. This current node will identify where
        'to drop the node
        '****************************************************************************

        'This automatically causes the cursor to change to a "don't"

        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            ' Only TreeNode data can be moved; anything else shows the no-drop cursor.
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Public Sub TreeDragDrop(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.DragEventArgs, _
                             ByVal ChildTable As String, _
                             ByVal ChildLinkedField As String, _
                             ByVal ChildUniqueField As String, _
                             ByVal ChildSortField As String)
        '****************************************************************************
        'Name: TVLabel_DragDrop
        'Inputs: 
        '           sender [Object]: calling event arguments
        '           e [System.Windows.Forms.DragEventArgs]: I want to know what you are doing
        'Returns: no return value
        'Comment: This action is fired if the user elects to drop the node into its new position
        'or if the DragEffect value is "Droppable" 
        '****************************************************************************
   
        Dim NewParentAction As String
        Dim ChildParentAction As String
        Dim tTreeList As TreeView
        Dim ChildParentNode As TreeNode
        Dim ChildType As String
        Dim NewParentNode As TreeNode

        If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            Exit Sub
        End If

        '****************** child ******************
        '* get thee selected node - the node the user is dragging.
        tTreeList = CType(sender, TreeView)
        ChildParentNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
        ChildType = "Folder" 'default
        ' Only "P" marks a document; any other prefix, including "R", is handled as a folder.
        If Mid(CStr(ChildParentNode.Tag), 1, 1) = "P" Then
            ChildType = "Doc"
        End If
        ChildParentAction = Mid(CStr(ChildParentNode.Tag), 2, 100)


        '**************** new parent ******************
        '* get the new location of the parent most node
        NewParentNode = CType(tTreeList.SelectedNode, TreeNode)
        NewParentAction = Mid(CStr(NewParentNode.Tag), 2, 100)

        '***************************************************************
        'the drag action itself must be independent from the "tree". The tree must be 
        'mainly used as a display object. The real reassignment of Items (from folder to folder)
        'happens in the assignment of "linked" ID element that form the base of the tree structure
        '***************************************************************

        '****************** remove the child ******************
        'system removes the selected node and "holds" it in this memory space
        'all its underlining logic is also stored (directories and other nodes)
        ChildParentNode.Remove()

        'Tells the TreeNodeCollection to add the dragged node tNode.
        If NewParentNode Is Nothing Then
            'node will be added to the top level (root)
            tTreeList.Nodes.Add(ChildParentNode)
        Else
            'place the node under the selected parent node
            NewParentNode.Nodes.Add(ChildParentNode)
        End If

        ChildParentNode.EnsureVisible()

        'select the moved node
        tTreeList.SelectedNode = ChildParentNode

        'connect to the database and change the child's parent to the New 
        'PArent's ID. It is here is that you must establish the true action of 
        '* determine if the parent is being reassigned or the child
        If ChildType = "Folder" Then
            TreeReassignFolder(ChildParentAction, NewParentAction)
        Else
            ' Both IDs must be numeric after the prefix, because CInt throws on anything else.
            TreeReassignDocument(CInt(ChildParentAction), CInt(NewParentAction), _
                                 ChildTable, ChildLinkedField, _
                                 ChildUniqueField, ChildSortField)
        End If

    End Sub

    Public Sub TreeMoveToRootFolder(ByVal TreeList As TreeView, ByVal RecNo As String)
        ' This changes only the database row; the node's place in the tree is not changed here.
        TreeReassignFolder(RecNo, "ToRoot")

    End Sub

    Public Function getAutoIncrement(ByVal tblName As String, _
                              Optional ByVal getNext As Boolean = True) As Integer


        '*********************************************************************************
        '* getAutoIncrement Method
        '****************************************************************************** 
        ' - Expects a valid table name
        ' - If getNext = False, then the current Auto-Increment value for the 
        '   specified table is returned...
        ' - If getNext = True, then the next new Auto-Increment value is returned...
        ' - (There is no lock placed on the table soing this procedure..)    
        '*********************************************************************************
        Dim strSql As String
        Dim NextAutoI As Integer = -1
        Dim r As OleDbDataReader
        ' Single quotes are doubled so the table name stays inside the SQL string literal passed
        ' to IDENT_CURRENT and IDENT_INCR.
        Dim safeName As String = Replace(tblName, "'", "''")

        'Start with the next value, if requested...
        strSql = "SELECT IDENT_CURRENT('" & safeName & "') + IDENT_INCR('" & safeName & "') as ID"
        'return the current value, if requested...
        If getNext = False Then strSql = "SELECT IDENT_CURRENT('" & safeName & "') as ID"

        r = TreeReader(strSql, MainConnect)
        r.Read()

        NextAutoI = r.Item("ID")
        r.Close()

        Return NextAutoI

    End Function

End Module
