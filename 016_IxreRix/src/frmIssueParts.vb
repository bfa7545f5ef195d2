''' <summary>
''' Parts used on one issue: the IssueParts rows of the issue, edited in a grid and saved to the
''' issues database.
''' </summary>
Public Class frmIssueParts
    Inherits System.Windows.Forms.Form

    Friend WithEvents gridParts As New DataGridView With {.Dock = DockStyle.Fill}
    Friend WithEvents btnSave As New Button With {.Text = "Save", .Dock = DockStyle.Bottom}
    ''' <summary>
    ''' The command builder made in LoadandConnect stays attached to this adapter, and its insert
    ''' command is what Update uses for the rows added in the grid.
    ''' </summary>
    Private daParts As OleDb.OleDbDataAdapter
    Private dtParts As New DataTable("IssueParts")
    Private IssueUid As Integer
    Private AssetUid As Integer

    Public Sub New()
        Me.Text = "Issue Parts"
        Me.Size = New System.Drawing.Size(600, 400)
        Me.Controls.Add(gridParts)
        Me.Controls.Add(btnSave)
    End Sub

    ''' <summary>
    ''' This must run before the dialog is shown, because btnSave_Click uses the adapter made here.
    ''' </summary>
    Public Sub LoadandConnect(ByVal IssueID As Integer, ByVal AssetID As Integer, ByVal dialogReadOnly As Boolean)
        IssueUid = IssueID
        AssetUid = AssetID
        daParts = New OleDb.OleDbDataAdapter("SELECT * FROM IssueParts WHERE IssueID = ?", IssuesConnect())
        daParts.SelectCommand.Parameters.AddWithValue("IssueID", IssueID)
        Dim cb As New OleDb.OleDbCommandBuilder(daParts)
        daParts.InsertCommand = cb.GetInsertCommand
        ' The table is cleared before Fill, so a second call does not keep the previous issue's
        ' rows.
        dtParts.Clear()
        daParts.Fill(dtParts)
        ' This is set after Fill, so rows added in the grid take this issue's ID. For example,
        ' IssueID 42 gives each new row 42.
        dtParts.Columns("IssueID").DefaultValue = IssueID
        gridParts.DataSource = dtParts
        gridParts.ReadOnly = dialogReadOnly
        btnSave.Enabled = Not dialogReadOnly
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' EndEdit commits the cell still being edited, so Update also sends it.
        gridParts.EndEdit()
        daParts.Update(dtParts)
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
