''' <summary>
''' Prints the table layout of an Access database. btnOpen reads the table names first and only then
''' stores the connection and file name, so a failed open leaves the previous database in place;
''' every table is added to lstTables already checked. btnPrint builds a C1PrintDocument headed by
''' the file name. For each checked table it lists the table name, then each column with its .NET
''' type name, reading the schema only, and shows the result in a preview window. Any error is shown
''' instead, and nothing happens when no table is checked.
''' </summary>
Public Class frmPrintTables
    Private strConn As String = ""

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        OpenDialog.FileName = ""
        If OpenDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Names As List(Of String)
        Try
            Names = TableNames(AccessConnection(OpenDialog.FileName))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Database Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        strConn = AccessConnection(OpenDialog.FileName)
        txtDatabase.Text = OpenDialog.FileName
        lstTables.Items.Clear()
        For Each t As String In Names
            lstTables.Items.Add(t, True)
        Next
    End Sub

    ''' <summary>Prints the checked tables with their fields, shown in the print preview.</summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If lstTables.CheckedItems.Count = 0 Then Exit Sub
        Dim doc As New C1.C1Preview.C1PrintDocument
        Try
            doc.Body.Children.Add(New C1.C1Preview.RenderText(txtDatabase.Text))
            doc.Body.Children.Add(New C1.C1Preview.RenderText(""))
            For Each t As Object In lstTables.CheckedItems
                doc.Body.Children.Add(New C1.C1Preview.RenderText("Table: " & t.ToString))
                For Each Col As DataColumn In LoadTable(strConn, t.ToString, True).Columns
                    doc.Body.Children.Add(New C1.C1Preview.RenderText("      " & Col.ColumnName & "   (" & Col.DataType.Name & ")"))
                Next
                doc.Body.Children.Add(New C1.C1Preview.RenderText(""))
            Next
            Dim scrPreview As New DALTATOPreview.daltatoPreview()
            scrPreview.ShowDocument(doc)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Database Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
