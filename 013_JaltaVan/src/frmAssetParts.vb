''' <summary>
''' Shows and edits the bill of parts attached to one asset, or to a sub-assembly, in a grid with a
''' data navigator. The constructor fills the typed Asset_Parts table, and LoadandConnect must then
''' be called to set the asset ID, which starts at -1. After that, RefreshData rebuilds a joined
''' Asset_Parts/Inventory query, and GetData loads it into bsAssetParts, which feeds the grid and
''' navigator. The navigator's Append button adds a row through the designer binding source and
''' saves it with the table adapter. Its Remove button deletes by SubID through RemovePart, and both
''' paths end by calling RefreshData so the grid shows the database state again.
''' </summary>
Public Class frmAssetParts

    ''' <summary>
    ''' Holds -1 until LoadandConnect runs, and is used as EquipCnt in every query, filter and new
    ''' row.
    ''' </summary>
    Private AssetID As Integer = -1
    Private IsSub As Boolean = False
    Private HasChanges As Boolean = False

    ''' <summary>
    ''' Replaced by GetData on each refresh, so it always holds the adapter for the latest grid
    ''' query.
    ''' </summary>
    Private dataAdapter As New OleDb.OleDbDataAdapter
    Private bsAssetParts As New BindingSource

    Public Sub New()
        InitializeComponent()
        taAsset_Parts.Fill(Me.McMainDataSet1.Asset_Parts)
    End Sub

    ''' <summary>
    ''' Sets the asset ID before RefreshData because the query reads it. For ParentID 7, the
    ''' designer binding source filter becomes "EquipCnt = 7".
    ''' </summary>
    Public Sub LoadandConnect(ByVal ParentID As Integer, Optional ByVal AssetName As String = "", _
                              Optional ByVal IsAssembly As Boolean = False)
        lblAssetName.Text = AssetName
        AssetID = ParentID
        IsSub = IsAssembly
        RefreshData()
        If IsAssembly Then
            lblFormTitle.Text = "      Sub-Assembly Bill of Materials"
        End If
        bsAsset_Parts.Filter = "EquipCnt = " & AssetID.ToString
    End Sub
    Private Sub RefreshData()
        Dim strBld As String = "SELECT Inventory.InStockQty, Inventory.Description, Inventory.PartCnt, " & _
            "Inventory.PartCnt as PartUID, Inventory.PartNo, "
        strBld &= "Inventory.Reference, Asset_Parts.* "
        strBld &= "FROM Asset_Parts INNER JOIN Inventory ON Asset_Parts.PartCnt = Inventory.PartCnt "
        strBld &= "WHERE Asset_Parts.EquipCnt = " & AssetID.ToString & " ORDER BY Description"

        ' The grid is pointed at bsAssetParts before GetData and again after it, and the second
        ' assignment plus the column rebuild run inside the Try.
        GridControl1.DataSource = bsAssetParts
        GetData(strBld)
        Try
            GridControl1.DataSource = bsAssetParts
            DataNavigator1.DataSource = bsAssetParts
            ''Rebind the four named columns
            Dim thisView As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView

            Dim columnFields As String() = {"InStockQty", "Description", "PartNo", "Reference"}

            Dim thisCol As DevExpress.XtraGrid.Columns.GridColumn
            ' Replaces every column with the four listed fields, each shown at its array position;
            ' for example, i = 2 puts PartNo at visible index 2.
            thisView.Columns.Clear()
            For i As Integer = 0 To columnFields.Length - 1
                thisCol = thisView.Columns.AddField(columnFields(i))
                thisCol.VisibleIndex = i
                ' Only the first column, InStockQty, gets a custom caption and width.
                If i = 0 Then
                    thisCol.Caption = "In Stock"
                    thisCol.Width = 15
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub frmAssetParts_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub SaveChanges()
        Try
            ' Commits pending edits on the designer binding source so the table adapter sees them,
            ' then reloads the grid query.
            bsAsset_Parts.EndEdit()
            taAsset_Parts.Update(McMainDataSet1.Asset_Parts)
            RefreshData()
        Catch ex As Exception
            Dim msg As String = ex.Message
            ' InStr returns 0 when the text is absent, so only errors whose message does not
            ' mention DeleteCommand are shown. A message containing it gives a position of 1 or
            ' more and is silently ignored.
            If InStr(msg, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Update Record Error", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
            End If
        End Try
    End Sub
    Private Sub AddNewPart()
        Dim oLook As New zalsaRex.clsLookups
        ' A new row is added only when ShowParts returns 1. The chosen recUID becomes the row's
        ' PartCnt and the current asset its EquipCnt.
        If oLook.ShowParts(connMain, False, False, "") = 1 Then
            ' The new row is the one AddNew returns, and is committed on itself (Mono's binding
            ' source stays on the old row).
            Dim rw As DataRowView = bsAsset_Parts.AddNew()
            rw.Item("EquipCnt") = AssetID
            rw.Item("PartCnt") = oLook.recUID
            rw.EndEdit()
            SaveChanges()
        End If
        oLook = Nothing
    End Sub

    ''' <summary>
    ''' Builds one Asset_Parts row in a fresh dataset and hands it to ACCSave. AcceptChanges marks
    ''' the row Unchanged before the call, and the function returns the False it started with.
    ''' </summary>
    Private Function CreateNewRecord(ByVal PartUid As Integer) As Boolean
        Dim ReturnValue As Boolean = False
        Dim myDS As New MCMainDataSet
        Dim myRow As DataRow
        myRow = myDS.Tables("Asset_Parts").NewRow()
        myRow.BeginEdit()
        With myRow
            .Item("EquipCnt") = AssetID
            .Item("PartCnt") = PartUid
        End With
        myRow.EndEdit()
        myDS.Tables("Asset_Parts").Rows.Add(myRow)
        myRow.Table.AcceptChanges()
        ACCSave(myDS, "Asset_Parts", connMain)
        Return ReturnValue
    End Function

    Private Function RemovePart(ByVal RecID As Integer) As Boolean
        Dim ReturnValue As Boolean = False
        ' When oleDeleteRecs returns True, that True is returned at once and the local
        ' SELECT/DELETE below is skipped.
        ReturnValue = oleDeleteRecs(connMain, "Asset_Parts", "SubID", CStr(RecID))
        If ReturnValue Then
            ''User canceled because of reference
            Return ReturnValue
        End If
        Dim myConnect As String = MainConnect()
        Dim myAdapter As System.Data.OleDb.OleDbDataAdapter
        Dim myCommand As System.Data.OleDb.OleDbCommand
        Dim myConnection As System.Data.OleDb.OleDbConnection
        Dim mySQL As String
        Dim mySQLdelete As String
        mySQL = "SELECT SubID FROM Asset_Parts WHERE SubID = " & RecID.ToString
        mySQLdelete = "DELETE Asset_Parts WHERE SubID = @RecID_del"
        ' Reads the row by SubID first, so the delete only runs when Rows(0) exists.
        myAdapter = New System.Data.OleDb.OleDbDataAdapter(mySQL, myConnect)
        Dim dsReturnedDS As DataTable = New DataTable("Asset_Parts")
        myAdapter.Fill(dsReturnedDS)
        myConnection = New System.Data.OleDb.OleDbConnection(myConnect)
        myConnection.Open()
        myCommand = New System.Data.OleDb.OleDbCommand(mySQLdelete, myConnection)
        ' The ID goes in as a parameter for the DELETE, while the SELECT has it concatenated as an
        ' integer.
        myCommand.Parameters.AddWithValue("RecID_del", RecID)
        Try
            ' If the SELECT found no row, this throws before the delete runs and the handler below
            ' reports it.
            Dim dsRow As DataRow = dsReturnedDS.Rows(0)
            myCommand.ExecuteNonQuery()
            dsRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", _
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
            myConnection.Close()
            ' Leaves with the function's default False, so the caller does not refresh.
            Exit Function
        End Try
        Try
            myAdapter.Update(dsReturnedDS)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error 2", _
                       MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
        End Try
        ' Reached even if the adapter update failed, because that error is only shown.
        Return True
    End Function

    Private Sub GetData(ByVal selectCommand As String)
        Try
            Dim connectionString As String = connMain
            ' Create a new data adapter based on the specified query.
            dataAdapter = New OleDb.OleDbDataAdapter(selectCommand, connectionString)
            ' Create a command builder to generate SQL update, insert, and 
            ' delete commands based on selectCommand.
            Dim commandBuilder As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(dataAdapter)
            ' Populate a new data table and bind it to the grid.
            Dim dataTable As DataTable = New DataTable()
            ' Invariant culture keeps the table's string comparisons and formatting the same on
            ' every machine.
            dataTable.Locale = System.Globalization.CultureInfo.InvariantCulture
            dataAdapter.Fill(dataTable)
            bsAssetParts.DataSource = dataTable
        Catch ex As OleDb.OleDbException
            MessageBox.Show("To run this example, replace the value of the " & _
                "connectionString variable with a connection string that is " & _
                "valid for your system.")
        End Try
    End Sub

    Private Sub DataNavigator1_ButtonClick1(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Marking the event handled stops the navigator's built-in remove, so the delete runs
            ' only through this confirmation and RemovePart.
            e.Handled = True
            ''remove the selected record - with permission
            If bsAssetParts.Count > 0 Then
                Dim rw As DataRowView = bsAssetParts.Current
                Dim sDesc As String = rw.Item("Description")
                Dim msg As String = "Do you really want to remove the selected item?" & vbCrLf & vbCrLf & _
                    sDesc
                ' Only Yes goes ahead; No and Cancel both leave the row.
                If MessageBox.Show(msg, "WARNING", _
                                   MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = _
                                    Windows.Forms.DialogResult.Yes Then
                    If RemovePart(rw.Item("SubID")) Then
                        RefreshData()
                    Else
                        ''Nothing to report
                    End If
                End If
            End If
            ' Set after any Remove click, including when the user declines or the grid is empty.
            HasChanges = True
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            e.Handled = True
            AddNewPart()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            ''nothing
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            HasChanges = False
        Else
            ' Other buttons are not marked handled, so the navigator runs its default action for
            ' them.
            Exit Sub
        End If
    End Sub

    Private Sub btnViewPart_Click(sender As System.Object, e As System.EventArgs) Handles btnViewPart.Click
        If bsAssetParts.Count > 0 Then
            Dim rw As DataRowView = bsAssetParts.Current
            ' A row with no part ID has nothing for the lookup to open, so the user is told and
            ' the method stops.
            If IsDBNull(rw.Item("PartUID")) Then
                MessageBox.Show("This is a non-stocked item. Cannot display details", "View Part", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim oLook As New zalsaRex.clsLookups
            ' The two True flags open ShowParts for this one part, unlike AddNewPart, which passes
            ' False, False and an empty ID.
            oLook.ShowParts(MainConnect, True, True, rw.Item("PartUID").ToString)
            oLook = Nothing
        End If
    End Sub
End Class
