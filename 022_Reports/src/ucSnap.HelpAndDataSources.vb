' Adds help and data-source commands to a Snap report designer control. The help button passes the
' fixed PDF under AppPath()'s HelpFiles folder to LaunchApp, and the browse button does the same
' with a PDF the user picks there. Both data-source buttons call NewDataset. NewDataset opens an
' OLE DB connection from frmDSConnection's connection text, loads each checked object into its own
' DataSet table, and binds that DataSet to the Snap document. The dialog form is disposed on each
' exit path of NewDataset.
Partial Public Class ucSnap
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents SnapControl1 As DevExpress.Snap.SnapControl
    Friend WithEvents MailMergeCurrentRecordItem1 As DevExpress.Snap.Extensions.UI.MailMergeCurrentRecordItem
    Friend WithEvents RepositoryItemMailMergeCurrentRecordEdit1 As DevExpress.Snap.Extensions.UI.RepositoryItemMailMergeCurrentRecordEdit
    Friend WithEvents CommandBarSubItem8 As DevExpress.Snap.Extensions.UI.CommandBarSubItem
    Friend WithEvents CommandBarItem2 As DevExpress.Snap.Extensions.UI.CommandBarItem
    Friend WithEvents CommandBarItem11 As DevExpress.Snap.Extensions.UI.CommandBarItem
    Friend WithEvents CommandBarItem12 As DevExpress.Snap.Extensions.UI.CommandBarItem
    Friend WithEvents MailMergeRibbonPage1 As DevExpress.Snap.Extensions.UI.MailMergeRibbonPage
    Friend WithEvents MailMergeRibbonPageGroup2 As DevExpress.Snap.Extensions.UI.MailMergeRibbonPageGroup
    Friend WithEvents MailMergeCurrentRecordRibbonPageGroup1 As DevExpress.Snap.Extensions.UI.MailMergeCurrentRecordRibbonPageGroup
    Friend WithEvents FinishAndMergeRibbonPageGroup1 As DevExpress.Snap.Extensions.UI.FinishAndMergeRibbonPageGroup
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents rbNewDataSource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList

    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Reports and Graphics.pdf")) ' open help
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf" ' Default file name
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            .FilterIndex = 2 ' Set active filter to *.pdf
        End With
        ' Only an OK result launches the chosen file; cancelling leaves nothing to do.
        If OpenDialog.ShowDialog = DialogResult.OK Then
            LaunchApp(OpenDialog.FileName)
        End If
    End Sub

    Public Sub NewDataset()
        ' Disposal of frmDSConnection at the end also covers the case where this dialog is
        ' cancelled.
        If frmDSConnection.ShowDialog() = DialogResult.OK Then
            'Add Dataset
            Dim strQuery1 As String = "SELECT * FROM Mechanics ORDER BY Name"
            Dim strQuery2 As String = "SELECT * FROM Employees ORDER BY Name"
            Dim strConnection As String = frmDSConnection.txtConnection.Text
            Dim objConn As New OleDb.OleDbConnection(strConnection)

            'Set adapters
            Dim oleAdapter As New OleDb.OleDbDataAdapter

            'Open connection
            Try
                ' If the connection cannot open, the error is shown, the adapter, connection and
                ' dialog form are disposed, and the method returns without touching the document's
                ' data source.
                objConn.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Data Source", MessageBoxButtons.OK, MessageBoxIcon.Error)
                oleAdapter.Dispose()
                objConn.Dispose()
                frmDSConnection.Dispose()
                Exit Sub
            End Try

            'Populate Dataset Object
            Dim objDataSet As New DataSet
            ' The fill loop is guarded apart from the open; on a fill failure the error is shown, and tables filled so
            ' far stay and are still bound below.
            Try
                ' With no items in the list, no table is filled and an empty DataSet is still
                ' bound below.
                For intList As Integer = 0 To frmDSConnection.lstObjects.ItemCount - 1
                    If frmDSConnection.lstObjects.Items(intList).CheckState = CheckState.Checked Then

                        ' The item's Value is both the FROM target and the DataSet table name; for
                        ' a value of Orders this runs "SELECT * FROM Orders" into a table named
                        ' Orders.
                        Dim strQuery As String = CStr(frmDSConnection.lstObjects.Items(intList).Value)
                        ' When the program's command line is exactly QATester, each object name is
                        ' shown before it is queried.
                        If Command() = "QATester" Then
                            MsgBox(strQuery)
                        End If

                        Dim strSelect As String = "SELECT * FROM " & strQuery
                        'Populate Command
                        Using oleCommand As New OleDb.OleDbCommand(strSelect, objConn)
                        ' One adapter serves every table, so its SelectCommand is swapped on each
                        ' pass and the command is disposed after its fill.
                        oleAdapter.SelectCommand = oleCommand

                        oleAdapter.Fill(objDataSet, strQuery)
                        End Using
                    End If
                Next
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Data Source", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                oleAdapter.Dispose()
                objConn.Dispose()
            End Try

            ' The DataSet keeps its rows in memory, so it stays usable after the connection was
            ' disposed above.
            Me.SnapControl1.Document.DataSource = objDataSet
        End If
        frmDSConnection.Dispose()
    End Sub

    ''' <summary>
    ''' Both data-source buttons share NewDataset, so they behave the same.
    ''' </summary>
    Private Sub rbAddDataSource_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddDataSource.ItemClick
        NewDataset()
    End Sub

    Private Sub rbNewDataSource_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbNewDataSource.ItemClick
        NewDataset()
    End Sub

End Class
