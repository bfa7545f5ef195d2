''' <summary>
''' Pick list of the issues module: the IssueAssign rows of one ItemType (crews, lines, problems,
''' classifications) of the issues database; OK leaves the chosen item's text in the form's Tag.
''' (The safety module's dialog of the same name works on its own QuickAssign table.)
''' </summary>
Public Class frmIssueAssign
    Inherits System.Windows.Forms.Form

    Friend WithEvents gridItems As New DataGridView With {.Dock = DockStyle.Fill, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents btnAccept As New Button With {.Text = "Accept", .Dock = DockStyle.Bottom}
    Private daItems As OleDb.OleDbDataAdapter
    Private dtItems As New DataTable("IssueAssign")
    Dim QkType As Int16

    Public Sub New()
        Me.Text = "Select"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.Controls.Add(gridItems)
        Me.Controls.Add(btnAccept)
    End Sub

    Public Sub LoadandConnect(ByVal QuicKAssignType As Int16, Optional ByVal dialogReadOnly As Boolean = False, Optional ByVal Asset As String = "NONE")
        QkType = QuicKAssignType
        daItems = New OleDb.OleDbDataAdapter("SELECT * FROM IssueAssign WHERE ItemType = ? ORDER BY QItem", IssuesConnect())
        daItems.SelectCommand.Parameters.AddWithValue("ItemType", CInt(QkType))
        Dim cb As New OleDb.OleDbCommandBuilder(daItems)
        daItems.InsertCommand = cb.GetInsertCommand
        dtItems.Clear()
        daItems.Fill(dtItems)
        dtItems.Columns("ItemType").DefaultValue = CInt(QkType)
        gridItems.DataSource = dtItems
        gridItems.ReadOnly = dialogReadOnly
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        gridItems.EndEdit()
        If dtItems.GetChanges IsNot Nothing Then daItems.Update(dtItems)
        If gridItems.CurrentRow Is Nothing OrElse gridItems.CurrentRow.IsNewRow Then Exit Sub
        Me.Tag = CType(gridItems.CurrentRow.DataBoundItem, DataRowView)("QItem").ToString
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
