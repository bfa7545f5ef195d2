' Loads the Special table, narrows the bound view to one record by UniqueID, and on OK commits the
' edits and saves them through the table adapter.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class frmSpecialFields
    Private Sub frmSpecialFields_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.taSpecial.Fill(Me.MCMainDataSet.Special)
    End Sub

    Public Sub LoadandConnect(ByVal RecID As String)
        taSpecial.Fill(MCMainDataSet.Special)
        bsSpecial.Filter = "UniqueID = " & RecID
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        ' EndEdit pushes pending control edits into the dataset row first, or Update would miss
        ' them.
        bsSpecial.EndEdit()
        taSpecial.Update(MCMainDataSet.Special)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Cursor = Cursors.Default

    End Sub


End Class
