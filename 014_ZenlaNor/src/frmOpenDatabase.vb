''' <summary>
''' Browses an Access database table by table and runs replacements on it. btnOpen picks the file
''' through PickDatabase, keeps the connection and clears the grid. Choosing a table loads all its
''' rows into the grid. btnReplace passes the connection and table to frmReplace and reloads the
''' grid only when that dialog returns OK.
''' </summary>
Public Class frmOpenDatabase
    Private strConn As String = ""

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        Dim strNew As String = PickDatabase(OpenDialog, cboTables, txtDatabase, "Open Database")
        If strNew = "" Then Exit Sub
        strConn = strNew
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
