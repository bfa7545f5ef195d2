''' <summary>
''' Copies rows from a table of one Access database into a table of another. btnSource picks the
''' source file through PickDatabase and keeps its connection; a cancelled or unreadable pick
''' returns "" and leaves the earlier connection in place. Choosing a table in cboSourceTables loads
''' all its rows into dtData and the grid, and btnDatabase picks the destination and fills cboTables
''' in the same way. btnImport needs dtData, the destination connection and a table name, then hands
''' them to ImportRows. ImportRows inserts only the columns both tables share, skipping
''' auto-increment ones, and the count added is shown. SaveFileAS writes dtData to an xlsx workbook
''' and does nothing until a table is loaded.
''' </summary>
Public Class frmImportAccess
    Private dtData As DataTable
    Private strSourceConn As String = ""
    Private strConn As String = ""

    Private Sub btnSource_Click(sender As Object, e As EventArgs) Handles btnSource.Click
        Dim strNew As String = PickDatabase(OpenDialog, cboSourceTables, txtSource, "Import Access")
        If strNew = "" Then Exit Sub
        strSourceConn = strNew
    End Sub

    Private Sub cboSourceTables_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSourceTables.SelectedIndexChanged
        If Trim(cboSourceTables.Text) = "" Then Exit Sub
        Try
            dtData = LoadTable(strSourceConn, cboSourceTables.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Import Access", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        grdData.DataSource = dtData
    End Sub

    Private Sub btnDatabase_Click(sender As Object, e As EventArgs) Handles btnDatabase.Click
        Dim strNew As String = PickDatabase(OpenDialog, cboTables, txtDatabase, "Import Access")
        If strNew = "" Then Exit Sub
        strConn = strNew
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        If dtData Is Nothing Or strConn = "" Or Trim(cboTables.Text) = "" Then
            MessageBox.Show("Open the source table, a database and choose the table to import into.", "Import Access", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            Dim n As Integer = ImportRows(dtData, strConn, cboTables.Text)
            MessageBox.Show(n.ToString & " rows were imported into " & cboTables.Text & ".", "Import Access", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Import Access", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>Saves the rows shown to a file; FileType 1 = Excel workbook (xlsx).</summary>
    Public Sub SaveFileAS(Optional ByVal FileType As Short = 1)
        If dtData Is Nothing Then Exit Sub
        With SaveDialog
            .AddExtension = True
            .Filter = "Excel Workbook (*.xlsx)|*.xlsx"
            .FilterIndex = FileType
        End With
        If SaveDialog.ShowDialog() = DialogResult.OK Then
            SaveWorkbook(dtData, SaveDialog.FileName)
        End If
    End Sub

End Class
