''' <summary>
''' Imports the first worksheet of an xlsx workbook into a table of an Access database. btnOpenFile
''' reads the workbook through LoadWorkbook into dtData, taking its first row as column names and
''' every other cell as formatted text, and shows it in the grid. The file name box changes only
''' when that read succeeds. btnDatabase sets the Access filter before PickDatabase and keeps the
''' returned connection. btnImport requires all three inputs, then ImportRows inserts the matching
''' columns, converting text to each destination column's type, and the number of rows added is
''' shown. SaveFileAS writes dtData back out as xlsx.
''' </summary>
Public Class frmImportExcel
    Private dtData As DataTable
    Private strConn As String = ""

    Private Sub btnOpenFile_Click(sender As Object, e As EventArgs) Handles btnOpenFile.Click
        OpenDialog.FileName = ""
        OpenDialog.Filter = "Excel Workbook (*.xlsx)|*.xlsx"
        If OpenDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            dtData = LoadWorkbook(OpenDialog.FileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Import Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        txtFileName.Text = OpenDialog.FileName
        grdData.DataSource = dtData
    End Sub

    Private Sub btnDatabase_Click(sender As Object, e As EventArgs) Handles btnDatabase.Click
        OpenDialog.Filter = "Access Database (*.mdb;*.accdb)|*.mdb;*.accdb|All Files|*.*"
        Dim strNew As String = PickDatabase(OpenDialog, cboTables, txtDatabase, "Import Excel")
        If strNew = "" Then Exit Sub
        strConn = strNew
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        If dtData Is Nothing Or strConn = "" Or Trim(cboTables.Text) = "" Then
            MessageBox.Show("Open a spreadsheet, a database and choose the table to import into.", "Import Excel", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            Dim n As Integer = ImportRows(dtData, strConn, cboTables.Text)
            MessageBox.Show(n.ToString & " rows were imported into " & cboTables.Text & ".", "Import Excel", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Import Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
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
