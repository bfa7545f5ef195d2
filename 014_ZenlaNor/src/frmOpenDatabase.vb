Public Class frmOpenDatabase
    Private strConn As String = ""

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        OpenDialog.FileName = ""
        If OpenDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            GetTables(AccessConnection(OpenDialog.FileName), cboTables)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        strConn = AccessConnection(OpenDialog.FileName)
        txtDatabase.Text = OpenDialog.FileName
        grdData.DataSource = Nothing
    End Sub

    Private Sub cboTables_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTables.SelectedIndexChanged
        ShowTable()
    End Sub

    Private Sub ShowTable()
        If Trim(cboTables.Text) = "" Then Exit Sub
        Try
            grdData.DataSource = LoadTable(strConn, cboTables.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnReplace_Click(sender As Object, e As EventArgs) Handles btnReplace.Click
        If strConn = "" Or Trim(cboTables.Text) = "" Then Exit Sub
        Dim frm As New frmReplace
        frm.LoadandConnect(strConn, cboTables.Text)
        If frm.ShowDialog() = DialogResult.OK Then ShowTable()
        frm.Dispose()
    End Sub

End Class
