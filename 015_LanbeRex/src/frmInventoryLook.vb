' Lets the user pick an inventory part, either from a grid or from a tree of part groups with
' their assigned parts, and hands the choice back to the caller. Load fills the Inventory table,
' builds the tree's columns and nodes, and then sets the group toggle. The toggle swaps the two
' views by moving the hidden one out to (500, 500). Focusing a part node in the tree moves
' bsInventory to that part, and Accept reads bsInventory's current row. The caller then reads Tag,
' PartName and PartRef once the form hides with DialogResult OK.
Imports System.Windows.Forms

Public Class frmInventoryLook
    Private SelectedID As Integer
    Public PartName As String
    Public PartRef As String

    Private Sub frmInventoryLook_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TreeList1.Location = New Point(500, 500)
        GridControl1.Location = New Point(25, 46)

        taInventory.Fill(MCMainDataSet.Inventory)

        CreateColumns(TreeList1)
        CreateRoots(TreeList1)

        ' Done after the tree is built, so that the CheckedChanged handler brings a fully loaded
        ' tree forward.
        ckViewPartGroups.Checked = True
    End Sub

    Private Sub CreateRoots(tl As DevExpress.XtraTreeList.TreeList)
        Dim dSQL As String
        Dim dt As System.Data.OleDb.OleDbDataReader

        dSQL = "SELECT * FROM Parts_Groups ORDER BY Description"
        dt = MainDataReader(dSQL)

        ' Each group's child parts are appended inside this loop through CreateParentNode, so the
        ' whole tree loads in one unbound batch.
        tl.BeginUnboundLoad()
        If dt.HasRows Then
            Do While dt.Read
                ' A group with a null Description is skipped, and so are its parts.
                If Not IsDBNull(dt.Item("Description")) Then CreateParentNode(tl, dt.Item("Description"), dt.Item("GroupID"))
            Loop
        End If
        dt.Close()
        tl.EndUnboundLoad()
    End Sub

    Private Sub AddChildNodes(tl As DevExpress.XtraTreeList.TreeList, GroupID As Integer, rootNode As DevExpress.XtraTreeList.Nodes.TreeListNode)
        Dim dSQL As String
        Dim dt As System.Data.OleDb.OleDbDataReader

        dSQL = "SELECT Parts_Assign.*, Inventory.*, Inventory.Description as PName,"
        dSQL = dSQL & "Inventory.PartCnt as PartID FROM Parts_Assign INNER JOIN Inventory ON Parts_Assign.PartCnt = "
        ' GroupID is an Integer, so only a number is concatenated into the SQL. The PartID alias
        ' is the key that each part node stores in its Tag.
        dSQL = dSQL & "Inventory.PartCnt WHERE GroupCnt = " & GroupID.ToString & " ORDER BY Inventory.Description"
        dt = MainDataReader(dSQL)

        If dt.HasRows Then
            Do While dt.Read
                Dim firstChildNodeValue As New Object
                ' The four values fill the four columns made by CreateColumns. Only part nodes get
                ' a Tag, and it holds PartCnt as text for the focus handler.
                tl.AppendNode(New Object() {dt.Item("PName"), dt.Item("Reference"), dt.Item("Manufacturer"), dt.Item("PartNo")}, rootNode).Tag = dt.Item("PartID").ToString
            Loop
        End If
        dt.Close()
    End Sub

    Private Sub CreateParentNode(tl As DevExpress.XtraTreeList.TreeList, GroupTitle As String, ParentID As Integer)
        Dim dRootNode As DevExpress.XtraTreeList.Nodes.TreeListNode
        ' Group rows fill only Description; the Part No column is left empty.
        dRootNode = tl.AppendNode(New Object() {GroupTitle, "", ""}, Nothing)
        AddChildNodes(tl, ParentID, dRootNode)
    End Sub

    Private Sub CreateColumns(tl As DevExpress.XtraTreeList.TreeList)
        tl.BeginUpdate()
        tl.Columns.Add()
        tl.Columns(0).Caption = "Description"
        tl.Columns(0).VisibleIndex = 0
        tl.Columns.Add()
        tl.Columns(1).Caption = "Reference"
        tl.Columns(1).VisibleIndex = 1
        tl.Columns.Add()
        tl.Columns(2).Caption = "Manufacturer"
        tl.Columns(2).VisibleIndex = 2
        tl.Columns.Add()
        tl.Columns(3).Caption = "Part No"
        tl.Columns(3).VisibleIndex = 3
        tl.EndUpdate()

        TreeList1.Columns(2).Tag = "LLL"
    End Sub

    Private Sub TreeList1_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TreeList1.FocusedNodeChanged
        Dim SelectedPartID As String

        ' Trim of Nothing gives "" in VB, so focusing a group node (no Tag) leaves the inventory
        ' position unchanged.
        If Trim(e.Node.Tag) <> "" Then
            SelectedPartID = Trim(e.Node.Tag)
            bsInventory.Position = bsInventory.Find("PartCnt", SelectedPartID)

        End If
    End Sub

    Private Sub ckViewPartGroups_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckViewPartGroups.CheckedChanged
        If ckViewPartGroups.Checked = True Then
            TreeList1.Location = New Point(25, 46)
            GridControl1.Location = New Point(500, 500)
            DataNavigator1.Visible = False
        Else
            TreeList1.Location = New Point(500, 500)
            GridControl1.Location = New Point(25, 46)
            DataNavigator1.Visible = True
        End If
    End Sub

    Private Sub bsInventory_PositionChanged(sender As Object, e As System.EventArgs) Handles bsInventory.PositionChanged
        Dim drv As DataRowView

        ' Mono raises PositionChanged with no current row (position -1) while the list is bound and filled.
        If bsInventory.Position < 0 Then Exit Sub
        drv = bsInventory.Current
        ' SelectedID falls back to -1 when the current row has no PartCnt.
        If Not IsDBNull(drv.Item("PartCnt")) Then
            SelectedID = drv.Item("PartCnt")
        Else
            SelectedID = -1
        End If
    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
        Dim drv As DataRowView

        drv = bsInventory.Current
        ' Me.Tag carries the chosen PartCnt back to the caller. Hide rather than Close keeps the
        ' form and these values readable after ShowDialog returns.
        Me.Tag = drv.Item("PartCnt")
        PartName = drv.Item("Description")
        ' A part added without a reference gives "" (Add New leaves Reference empty).
        PartRef = drv.Item("Reference").ToString
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
End Class
