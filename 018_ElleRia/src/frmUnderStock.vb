' Lists inventory parts whose stock is below their minimum level and that are not flagged as on
' order, and turns the rows the user selects into a new purchase requisition. On load the
' Inventory table is filled and filtered through bsInventory; ribbon buttons then narrow the
' filter to one vendor or restore it. Creating a requisition first inserts a Purchase header with
' CreateRequisition, which finds the new record's key through GetUID by its PO number.
' AddReqItemV2 is then called once per selected row, with that key, a running sequence number and
' the part's PartCnt. A return of -1 from CreateRequisition or GetUID means failure, and no items
' are added in that case.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmUnderStock

    Private Sub frmUnderstock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taInventory.Fill(Me.MCMainDataSet.Inventory)
        ' The DataView filter keeps rows below their minimum that are not already flagged as on
        ' order; for example InStockQty 3 with MinLevel 5 and OnOrder False is shown, while
        ' InStockQty 5 with MinLevel 5 is not.
        bsInventory.Filter = "InStockQty < MinLevel AND OnOrder <> True"
        SpreadSetup()
    End Sub

    Private Sub rbSelectAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSelectAll.ItemClick
        ' The empty branch makes the button do nothing when the filtered list has no rows.
        If bsInventory.Count < 1 Then
        Else
            GridView1.SelectAll()
        End If
    End Sub

    Private Sub rbClearAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClearAll.ItemClick
        If bsInventory.Count < 1 Then
        Else
            GridView1.ClearSelection()
        End If
    End Sub

    Private Sub rbCreateRequistion_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCreateRequistion.ItemClick
        Dim I As Integer
        Dim J As Integer
        Dim RowList As ArrayList
        Dim SelCount As Integer
        Dim POuid As Integer
        Dim Seq As Integer
        Dim ErrMsg As String
        Dim row As DataRow

        If bsInventory.Count < 1 Then
            Exit Sub

        Else
            RowList = New ArrayList

            SelCount = GridView1.SelectedRowsCount
            If SelCount > 0 Then
                ' Any answer other than Yes aborts, including No and Cancel.
                If MessageBox.Show("Do you want to create a new purchase requisition?", "Create Requisition", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            Else
                MessageBox.Show("You do not have any items selected to create a requsition on. Action aborted!", "Create Requisition", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' CreateRequisition returns -1 if the header could not be saved or its key could not
            ' be read back.
            POuid = CreateRequisition()
            If POuid < 0 Then
                ErrMsg = "Could not retreive the new document's internal number (Primary Key)." & vbCrLf & vbCrLf & "Can not add PO items at this time."
                MessageBox.Show(ErrMsg, "Create Requisition", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' Selected rows are gathered into RowList before any inserts begin. Negative
                ' handles, which belong to group rows rather than data rows, are skipped.
                For I = 0 To SelCount - 1
                    If GridView1.GetSelectedRows(I) >= 0 Then
                        RowList.Add(GridView1.GetDataRow(GridView1.GetSelectedRows(I)))
                    End If
                Next I

                Seq = 0
                For J = 0 To RowList.Count - 1
                    row = CType(RowList.Item(J), DataRow)
                    ' Command() returns the program's command-line arguments; when they equal that
                    ' text, each row's description is shown before it is added.
                    If Command() = "JQTester" Then
                        MsgBox(row("Description"),, Nothing)
                    End If

                    ' Seq is incremented before each call, so three selected rows get ItemNo 1, 2
                    ' and 3. The Boolean result is not checked, so a failed add still uses up its
                    ' number.
                    Seq += 1
                    ' PartCnt is passed as text, and AddReqItemV2 converts it back with CInt to
                    ' re-read the part from the database.
                    AddReqItemV2(POuid, Seq, row("PartCnt").ToString)
                Next
            End If
        End If

    End Sub

    Private Sub rbFilterVendor_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterVendor.ItemClick
        Dim CurRow As DataRowView
        Dim CurVendor As String

        If bsInventory.Count > 0 Then
            ' Current is the row at the binding source's position, which is the focused grid row
            ' rather than the multi-row selection.
            CurRow = bsInventory.Current

            If Not IsDBNull(CurRow("VendorID")) Then
                CurVendor = CurRow("VendorID").ToString
                ' The whole filter is replaced, so the under-stock conditions are repeated here.
                ' VendorID is inserted unquoted and compared as a number; vendor 12 gives
                ' "VendorID = 12 AND InStockQty < MinLevel AND OnOrder <> True".
                bsInventory.Filter = "VendorID = " & CurVendor & " AND InStockQty < MinLevel AND OnOrder <> True"
                SpreadSetup()
            Else
                MessageBox.Show("No Vendor selected, action could not be completed.", "Filter by Vendor", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Private Sub rbFilterAllUnder_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterAllUnder.ItemClick

        bsInventory.Filter = "InStockQty < MinLevel AND OnOrder <> True"
        SpreadSetup()

    End Sub

    Private Sub SpreadSetup()
    End Sub

    Private Sub rbClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Hiding keeps the form instance and its loaded data, so it can be shown again without
        ' reloading.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Vendor details for the header come only from bsInventory's current row, not from each
    ''' selected row. The first Try builds the row in a new ZalroZaDataSet; the second saves it and
    ''' looks up its key.
    ''' </summary>
    Private Function CreateRequisition() As Integer
        Dim row As DataRowView = bsInventory.Current
        Dim POid As Integer
        Dim da As OleDb.OleDbDataAdapter
        Dim dr As DataRow
        Dim ds As ZalroZaDataSet

        Dim POuid As Integer = -1
        POid = -1

        ds = New ZalroZaDataSet
        dr = ds.Tables("Purchase").NewRow
        dr.BeginEdit()
        Dim NewPOnum As String = NewPOID(False)

        Try
            With dr
                .Item("PONum") = NewPOnum
                ' PODate is stored as the current date in short-date form, so the time of day is
                ' dropped.
                .Item("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
                .Item("POPrinted") = False
                .Item("ReqPrinted") = False
                .Item("IsBlanket") = False
                .Item("Taxable") = False

                If Not IsDBNull(row("VendorID")) Then
                    .Item("VendorID") = row("VendorID")
                    .Item("VendorReference") = VendorReference(row("VendorID"))
                    ' Mid keeps at most the first 30 characters of the vendor name; a 42-character
                    ' name is cut to its first 30.
                    .Item("Supplier") = Mid(VendorName(row("VendorID")), 1, 30)
                End If

                .Item("Priority") = 2
                .Item("Status") = 0         'Entered
                .Item("DocType") = 0        'Requisition
                .Item("ShipTo") = DefaultShipTo()
            End With
            dr.EndEdit()
            ds.Tables("Purchase").Rows.Add(dr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Requisition", MessageBoxButtons.OK, MessageBoxIcon.Error)
            POid = -1
        End Try

        Try
            Dim conString As String = connBuy
            Dim selString As String = "SELECT * FROM Purchase "
            Dim cb As OleDb.OleDbCommandBuilder
            ' The command builder derives the INSERT and UPDATE statements from the columns of
            ' SELECT * FROM Purchase on the connBuy connection.
            da = New OleDb.OleDbDataAdapter(selString, conString)
            cb = New OleDb.OleDbCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand
            da.UpdateCommand = cb.GetUpdateCommand

            ' Only the row added above is in the Added state, so Update sends it as a single
            ' INSERT.
            da.Update(ds, "Purchase")
            ds.AcceptChanges()

            Dim RowIdx As Integer = ds.Tables("Purchase").Rows.IndexOf(dr)

            ds.Clear()

            ' The table is cleared and then refilled with every Purchase record from the database.
            da.Fill(ds, "Purchase")

            ' The new key is not taken from the insert itself. Instead GetUID searches for the
            ' PONum that was just written; if several records share that number, the first one
            ' returned is used.
            POid = GetUID(NewPOnum)

            Dim Msg = "Purchase Requisition " & NewPOnum & " was created."
            MessageBox.Show(Msg, "Create Requisition", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Requisition", MessageBoxButtons.OK, MessageBoxIcon.Error)
            POid = -1
        End Try

        ' Returns -1 when the second Try catches an exception; otherwise it returns GetUID's
        ' result, which is also -1 when no match is found.
        Return POid

    End Function

    Private Function GetUID(ByVal PO_Num As String) As Integer
        Dim sqlText As String
        Dim cmd As OleDb.OleDbCommand
        Dim conPO As OleDb.OleDbConnection
        Dim POConnectionString As String
        Dim rdr As OleDb.OleDbDataReader
        Dim UID As Integer = -1

        ' OleDb binds ? parameters by position, so the "@PONum" name given below is not what
        ' matches them.
        sqlText = "SELECT * FROM PURCHASE WHERE PONum = ? ORDER BY PONum"
        POConnectionString = POData.POConnect
        conPO = New OleDb.OleDbConnection(POConnectionString)

        Try
            'Open the connection
            conPO.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader" & vbCrLf & sqlText, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' When the connection fails to open, GoTo skips the query and the function returns -1.
            ' Exceptions from ExecuteReader are not caught here; they reach the Try in
            ' CreateRequisition.
            GoTo GetUID_Exit
        End Try

        cmd = New OleDb.OleDbCommand(sqlText, conPO)
        cmd.Parameters.AddWithValue("@PONum", PO_Num)

        rdr = cmd.ExecuteReader()

        If rdr.HasRows Then
            rdr.Read()
            ' Only the first matching row is read, and its UniqueID is converted implicitly to
            ' Integer.
            UID = rdr.Item("UniqueID")
        End If

        rdr.Close()
        conPO.Close()

GetUID_Exit:
        Return UID
    End Function


    ''' <summary>
    ''' Builds a POItems row from bsInventory's current row. Source columns that are null are left
    ''' unset, then the row is inserted through POData.POConnect and SetOnOrder is called with the
    ''' part's PartCnt.
    ''' </summary>
    Private Function AddReqItem(ByVal POuid As Integer, ByVal SequenceNo As Integer) As Boolean
        Dim da As OleDb.OleDbDataAdapter
        Dim dr As DataRow
        Dim ds As ZalroZaDataSet

        Dim SelGrid As DataRowView

        Dim i As Integer

        ' A negative key is the failure signal from CreateRequisition, so nothing is inserted.
        If POuid < 0 Then
            Return False
        End If

        AddReqItem = False

        SelGrid = bsInventory.Current
        i = -1

        ds = New ZalroZaDataSet
        dr = ds.Tables("POItems").NewRow
        dr.BeginEdit()

        Try

            With dr
                .Item("PO_ID") = POuid
                .Item("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
                .Item("ItemNo") = SequenceNo
                dr.Item("PartID") = SelGrid.Item("PartCnt")
                dr.Item("Completed") = False
                dr.Item("QtyReceived") = 0

                If Not IsDBNull(SelGrid.Item("Description")) Then
                    dr.Item("Description") = SelGrid.Item("Description")
                End If

                If Not IsDBNull(SelGrid.Item("PartNo")) Then
                    dr.Item("PartNo") = SelGrid.Item("PartNo")
                End If

                If Not IsDBNull(SelGrid.Item("Reorder")) Then
                    dr.Item("Qty") = SelGrid.Item("Reorder")
                End If

                If Not IsDBNull(SelGrid.Item("UnitPrice")) Then
                    dr.Item("UnitPrice") = SelGrid.Item("UnitPrice")
                End If

                If Not IsDBNull(SelGrid.Item("Account")) Then
                    dr.Item("Account") = SelGrid.Item("Account")
                End If

                If Not IsDBNull(SelGrid.Item("UnitType")) Then
                    dr.Item("UnitType") = SelGrid.Item("UnitType")
                End If

            End With
            dr.EndEdit()
            ds.Tables("POItems").Rows.Add(dr)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddReqItem = False
        End Try

        Try

            Dim conString As String

            conString = POData.POConnect()
            Dim selString As String

            'we add the item to the POItems data file

            selString = "SELECT * FROM POItems "

            da = New OleDb.OleDbDataAdapter(selString, conString)

            Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand
            ' With ContinueUpdateOnError, a row that fails to insert is marked with an error
            ' instead of raising an exception, so this path can still return True.
            da.ContinueUpdateOnError = True

            da.Update(ds, "POItems")
            ds.AcceptChanges()

            AddReqItem = True
            SetOnOrder(SelGrid.Item("PartCnt"), True)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Items", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddReqItem = False
        End Try

    End Function

    'This options uses the assigned UID rather than the grid index.  This way any 
    'sorting that is applied will still work correctly.
    Private Function AddReqItemV2(ByVal POuid As Integer, ByVal SequenceNo As Integer, ByVal UID As String) As Boolean
        Dim sqlText As String
        Dim cmd As OleDb.OleDbCommand
        Dim conIn As OleDb.OleDbConnection
        Dim conMain As String
        Dim rdr As OleDb.OleDbDataReader

        Dim da As OleDb.OleDbDataAdapter
        Dim dr As DataRow
        Dim ds As ZalroZaDataSet

        AddReqItemV2 = False

        ' The part is looked up by its key, so its values do not depend on grid order or the
        ' current row.
        sqlText = "SELECT * FROM Inventory WHERE PartCnt = ? ORDER BY Description"
        conMain = connMain
        conIn = New OleDb.OleDbConnection(conMain)

        Try
            conIn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open AddReqItem Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo AddReqItemV2_Exit
        End Try

        cmd = New OleDb.OleDbCommand(sqlText, conIn)
        ' CInt throws if UID is not numeric text ("57" becomes 57). That exception is not caught
        ' within this method.
        cmd.Parameters.AddWithValue("@PartCnt", CInt(UID))
        rdr = cmd.ExecuteReader()

        ' If no Inventory row matches, the connection is closed and the method returns False
        ' without inserting anything.
        If rdr.HasRows Then
            rdr.Read()
        Else
            conIn.Close()
            GoTo AddReqItemV2_Exit
        End If

        ds = New ZalroZaDataSet
        dr = ds.Tables("POItems").NewRow
        dr.BeginEdit()

        Try

            With dr
                .Item("PO_ID") = POuid
                .Item("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
                .Item("ItemNo") = SequenceNo
                dr.Item("PartID") = rdr.Item("PartCnt")
                dr.Item("Completed") = False
                dr.Item("QtyReceived") = 0

                If Not IsDBNull(rdr.Item("Description")) Then
                    dr.Item("Description") = rdr.Item("Description")
                End If

                If Not IsDBNull(rdr.Item("PartNo")) Then
                    dr.Item("PartNo") = rdr.Item("PartNo")
                End If

                If Not IsDBNull(rdr.Item("Reorder")) Then
                    ' The part's Reorder value becomes the ordered quantity; if it is null, Qty is
                    ' left unset.
                    dr.Item("Qty") = rdr.Item("Reorder")
                End If

                If Not IsDBNull(rdr.Item("UnitPrice")) Then
                    dr.Item("UnitPrice") = rdr.Item("UnitPrice")
                End If

                If Not IsDBNull(rdr.Item("Account")) Then
                    dr.Item("Account") = rdr.Item("Account")
                End If

                If Not IsDBNull(rdr.Item("UnitType")) Then
                    dr.Item("UnitType") = rdr.Item("UnitType")
                End If
            End With
            dr.EndEdit()
            ds.Tables("POItems").Rows.Add(dr)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddReqItemV2 = False
        End Try

        Try

            Dim conString As String

            conString = POData.POConnect()
            Dim selString As String

            'we add the item to the POItems data file

            selString = "SELECT * FROM POItems "

            da = New OleDb.OleDbDataAdapter(selString, conString)

            Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand

            da.Update(ds, "POItems")
            ds.AcceptChanges()

            AddReqItemV2 = True
            ' The reader stays open until after this call because both PartID and SetOnOrder read
            ' PartCnt from it.
            SetOnOrder(rdr.Item("PartCnt"), True)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Items", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddReqItemV2 = False
        End Try
        ' The reader and connection are closed whether or not the insert succeeded; the early
        ' exits above close the connection themselves or never opened it.
        rdr.Close()
        conIn.Close()

AddReqItemV2_Exit:
        Return AddReqItemV2

    End Function


    Private Sub rbPrintGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintGrid.ItemClick
        ' Preview needs the DevExpress printing library; without it a message is shown and the
        ' method returns before the preview call.
        If Not GridControl1.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If
        ' Opens the Preview window.
        GridControl1.ShowRibbonPrintPreview()
    End Sub


End Class
