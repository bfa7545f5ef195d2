' Lets the user pick a top-level document folder for a module: LoadandConnect fills the tree, each
' selection updates NewFolderID, and the buttons set the dialog result and hide the form, so the
' caller can still read NewFolderID.
Imports DevExpress.XtraEditors
Public Class frmDoctoFolder
    Public NewFolderID As String

    Private SelectedNode As String
    Private SelectedText As String

    Public Sub LoadandConnect(ModuleID As String)


        ' Lists only the module's parent folders, sorted by description.
        Dim sTSQL As String = "SELECT * FROM DocFolders WHERE ModuleID = " & ModuleID.ToString() & " AND IsParent = True ORDER BY Description"

        InitalizeTreeView(TreeView1, sTSQL, MainConnect)

    End Sub


    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim wasNode As TreeNode
        wasNode = TreeView1.SelectedNode

        ' If no node is selected, the read fails and the previous selection is kept.
        Try
            SelectedNode = TreeView1.SelectedNode.Tag
            SelectedText = TreeView1.SelectedNode.Text
        Catch
            Return
        End Try

        ' Drops the tag's first character and trims the rest, so a tag "X12 " gives "12".
        NewFolderID = Trim(Mid(SelectedNode, 2, 100))

    End Sub

    Private Sub btnMovetoFolder_Click(sender As Object, e As EventArgs) Handles btnMovetoFolder.Click
        Dim Msg As String = "Do you want to move the document to the '" + SelectedText + "' folder?"
        If MessageBox.Show(Msg, "Move to Folder", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
