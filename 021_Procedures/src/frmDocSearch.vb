Imports System.Data.OleDb
''' <summary>
''' Finds procedures whose name holds the text entered, lists each with its folder, and opens the
''' chosen one as the main screen does: rich text in the viewer, a picture or link through its
''' program.
''' </summary>
Public Class frmDocSearch

    ''' <summary>
    ''' Runs a LIKE search on procedure descriptions into Found and lists one row per result, then
    ''' opens the selected result according to its DocType. Found's row order must match the list's
    ''' item order, because the open handler indexes Found by the selected item's position.
    ''' </summary>
    Private Found As New DataTable

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim strSQL As String = "SELECT Procedures.DocumentID, Procedures.Description, Procedures.DocType, Procedures.DocLink, Procedures.Picture, DocFolders.Description AS Folder FROM Procedures LEFT JOIN DocFolders ON Procedures.FolderID = DocFolders.FolderID WHERE Procedures.Description LIKE ? ORDER BY Procedures.Description"

        ' Found is rebuilt before the fill, so after a failed query it stays empty and nothing in
        ' the list can be opened.
        Found = New DataTable
        lvDocs.Items.Clear()
        Try
            Using da As New OleDbDataAdapter(strSQL, ProceduresData.MainConnect())
                ' The trimmed text is wrapped in % so it matches anywhere; empty text gives "%%",
                ' which matches every non-null description. OleDb parameters bind by position, so
                ' the name is not used.
                da.SelectCommand.Parameters.AddWithValue("@find", "%" & Trim(txtSearch.Text) & "%")
                da.Fill(Found)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Find Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        For Each dr As DataRow In Found.Rows
            ' The LEFT JOIN leaves Folder null for procedures without a folder, which shows as an
            ' empty column.
            lvDocs.Items.Add(New ListViewItem(New String() {dr("Description").ToString, dr("Folder").ToString}))
        Next
        If Found.Rows.Count = 0 Then
            MessageBox.Show("No document was found.", "Find Document", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, lvDocs.DoubleClick
        If lvDocs.SelectedIndices.Count = 0 Then Exit Sub
        Dim dr As DataRow = Found.Rows(lvDocs.SelectedIndices(0))
        Dim imgPath As String

        Try
            ' A DocType other than 0, 1 or 2 does nothing.
            Select Case dr("DocType")
                Case 0
                    Dim rtf As New drabeRex.clsDocs
                    rtf.ShowRTFViewer(dr("DocLink"))
                Case 1
                    If Not IsDBNull(dr("Picture")) Then
                        ' Each picture overwrites the same file in the application folder before
                        ' it is launched.
                        imgPath = AppPath() & "\Default.jpg"
                        IO.File.WriteAllBytes(imgPath, dr("Picture"))
                        LaunchApp(imgPath)
                    Else
                        MessageBox.Show("The image was not avaialable in the database (null)", "Open Picture", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Case 2
                    LaunchApp(Trim(dr("DocLink")))
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Document Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
