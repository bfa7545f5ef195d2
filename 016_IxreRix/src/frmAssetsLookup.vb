''' <summary>
''' Asset picker of the main database: OK leaves the asset's ID in the form's Tag and its name in
''' btnAccept.Tag.
''' </summary>
Public Class frmAssetsLookup
    Inherits System.Windows.Forms.Form

    Friend WithEvents gridAssets As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents btnAccept As New Button With {.Text = "Accept", .Dock = DockStyle.Bottom}
    Private dtAssets As New DataTable("Equipment")

    Public Sub New()
        Me.Text = "Assets"
        Me.Size = New System.Drawing.Size(500, 400)
        Me.Controls.Add(gridAssets)
        Me.Controls.Add(btnAccept)
    End Sub

    Private Sub frmAssetsLookup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim da As New OleDb.OleDbDataAdapter("SELECT EquipID, AssetName FROM Equipment ORDER BY AssetName", MainConnect())
        da.Fill(dtAssets)
        gridAssets.DataSource = dtAssets
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        If gridAssets.CurrentRow Is Nothing Then Exit Sub
        Dim r As DataRowView = CType(gridAssets.CurrentRow.DataBoundItem, DataRowView)
        Me.Tag = r("EquipID")
        btnAccept.Tag = r("AssetName").ToString
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
