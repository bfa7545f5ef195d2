''' <summary>
''' Production counts: the Counts rows (date, line, count) of the issues database, edited in a grid.
''' </summary>
Public Class frmProdCounts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the Counts table into a grid on load and saves grid edits through the same adapter on
    ''' Save, so Save needs Load to have run first.
    ''' </summary>
    Friend WithEvents gridCounts As New DataGridView With {.Dock = DockStyle.Fill}
    Friend WithEvents btnSave As New Button With {.Text = "Save", .Dock = DockStyle.Bottom}
    Private daCounts As OleDb.OleDbDataAdapter
    Private dtCounts As New DataTable("Counts")

    Public Sub New()
        Me.Text = "Production Counts"
        Me.Size = New System.Drawing.Size(500, 400)
        Me.Controls.Add(gridCounts)
        Me.Controls.Add(btnSave)
    End Sub

    Private Sub frmProdCounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        daCounts = New OleDb.OleDbDataAdapter("SELECT * FROM Counts ORDER BY CntDate", IssuesConnect())
        ' The builder derives the insert SQL from the SELECT query.
        Dim cb As New OleDb.OleDbCommandBuilder(daCounts)
        daCounts.InsertCommand = cb.GetInsertCommand
        daCounts.Fill(dtCounts)
        gridCounts.DataSource = dtCounts
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Commits the cell being edited so Update sends it.
        gridCounts.EndEdit()
        daCounts.Update(dtCounts)
        ' Closes the form when it is shown modally.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
