' Runs a tabbed wizard form that creates or edits one purchase document and its line items.
' LoadandConnect is the entry point. It fills the Purchase and POItems tables, inserts and saves a
' fresh Purchase row when asked for a new document, and filters both binding sources to that row's
' key, which is held in POuid. The Previous and Next buttons and the page-changed handler keep
' button enabling in step with the selected tab. Line items come from a part lookup or from
' free-text non-stock entries and are stamped with POuid. Accept then writes both tables and hides
' the form with the key in Tag.
Imports DevExpress.XtraEditors
Imports zalsaRex
Imports ElleRia.POData
Public Class frmNewPOWizard
    ' **********************************************************************************************************************
    ' Variables
    ' **********************************************************************************************************************
    Private POuid As Integer = -1
    ''' <summary>
    ''' Set by LoadandConnect so that Cancel knows whether to call NewPOID(True).
    ''' </summary>
    Private IsNewPO As Boolean = True
    ''' <summary>
    ''' Steps back one tab, never below index 0; with three tabs, moving from index 1 to 0 disables
    ''' Previous and enables Next.
    ''' </summary>
    Private Sub btnPrevious_Click_1(sender As Object, e As EventArgs) Handles btnPrevious.Click
        If TabControl.SelectedTabPageIndex > 0 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
        End If
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        End If
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Steps forward one tab, never past the last; with three tabs, moving from index 1 to 2 gives
    ''' 2 &gt;= 2, so Next is disabled and Previous enabled.
    ''' </summary>
    Private Sub btnNext_Click_1(sender As Object, e As EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
        End If

        If TabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        End If
        If TabControl.SelectedTabPageIndex >= TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same enabling rule for every page change, including clicks on tab headers and
    ''' LoadandConnect selecting tabRequester, so the button handlers and header clicks never
    ''' disagree.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged1(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged

        If TabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        Else
            btnPrevious.Enabled = False
        End If
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Nothing loads here; all data loading happens in LoadandConnect.
    ''' </summary>
    Private Sub frmNewPOWizard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

#Region " New Purchase Document "
    ' *********************************************************************************************************
    ' Procedure to fill the main data table
    ' *********************************************************************************************************
    Private Sub RefreshData()

        ' Loads the whole tables; narrowing to one document is done afterwards by the binding
        ' source filters.
        Me.taPurchase.Fill(Me.ZalroZaDataSet.Purchase)
        Me.taPOItems.Fill(Me.ZalroZaDataSet.POItems)

    End Sub
    ''' <summary>
    ''' RefreshData must run first, because AddNewRecord adds to and searches bsPurchase. For a new
    ''' document AddNewRecord replaces POuid with the saved row's key, so RecID only matters for
    ''' existing records.
    ''' </summary>
    Public Sub LoadandConnect(IsNew As Boolean, RecID As Integer)
        RefreshData()
        IsNewPO = IsNew
        POuid = RecID
        If IsNew = True Then
            AddNewRecord()
        Else
        End If

        ' With POuid = 42 the filters read "UniqueID = 42" and "PO_ID = 42"; if POuid is still -1,
        ' both views match no rows.
        bsPurchase.Filter = "UniqueID = " & POuid.ToString

        bsPOItems.Filter = "PO_ID = " & POuid.ToString
        ShowPurchaseRecord()
        TabControl.SelectedTabPage = tabRequester

    End Sub
    ''' <summary>
    ''' Inserts a Purchase row with default values, then saves and reloads it so the
    ''' database-assigned UniqueID can be read back into POuid. Fill rebuilds the rows, so
    ''' afterwards the row is found again by index and, if that misses, by PONum.
    ''' </summary>
    Private Sub AddNewRecord()
        POData.ResetAuto("Purchase", "UniqueID")
        Dim newNum As Integer = bsPurchase.Count + 1
        Dim PONum As String = ModPurchasing.NewPOID(False)
        Dim savePosition As Integer
        POuid = -1
        Try
            ' AddNew returns the new row view, and IndexOf turns it into a position so that
            ' Current points at the new row for the assignments below.
            bsPurchase.Position = bsPurchase.IndexOf(bsPurchase.AddNew())

            Dim keyPos As Integer = -1
            Dim dvCurrent As DataRowView
            dvCurrent = CType(bsPurchase.Current, DataRowView)
            dvCurrent("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
            dvCurrent("DocType") = 0 ': PO Purchase Order 1: RE Request 2: EX Expense
            dvCurrent("Status") = 0
            dvCurrent("PONum") = PONum
            dvCurrent("UseEmail") = True
            dvCurrent("SentEmail") = False
            dvCurrent("POPrinted") = False
            dvCurrent("ReqPrinted") = False
            dvCurrent("IsBlanket") = False
            dvCurrent("Taxable") = False
            dvCurrent("Priority") = 2
            ' With ContinueUpdateOnError, ADO.NET records a failing row's error on the row instead
            ' of throwing, and the update carries on.
            taPurchase.Adapter.ContinueUpdateOnError = True
            bsPurchase.EndEdit()

            ' Update sends the insert; Fill reloads the table so the row carries the key generated
            ' by the database.
            taPurchase.Update(Me.ZalroZaDataSet.Purchase)
            taPurchase.Fill(Me.ZalroZaDataSet.Purchase)

            dvCurrent = CType(bsPurchase.Current, DataRowView)

            ' The position is saved before the second save and reload so that the same index can
            ' be restored after Fill.
            savePosition = bsPurchase.Position
            bsPurchase.EndEdit()
            taPurchase.Update(Me.ZalroZaDataSet.Purchase)
            taPurchase.Fill(Me.ZalroZaDataSet.Purchase)
            ' ** re-establish current row
            bsPurchase.Position = savePosition
            dvCurrent = CType(bsPurchase.Current, DataRowView)
            ' If the row at the restored index holds another PONum, Find locates the new row by
            ' the PONum generated above.
            If dvCurrent("PONum") <> PONum Then
                bsPurchase.Position = bsPurchase.Find("PONum", PONum)
                dvCurrent = CType(bsPurchase.Current, DataRowView)
            End If
            ' A DBNull key leaves POuid at -1, and the filters in LoadandConnect then match
            ' nothing.
            If Not IsDBNull(dvCurrent("UniqueID")) Then
                POuid = CInt(dvCurrent("UniqueID"))
            Else
                POuid = -1
            End If
            Dim tempStr As String = POuid.ToString
        Catch ex As Exception
            Dim ErrMessage As String = "Add New Record Error" & vbNewLine & vbNewLine
            ErrMessage = ErrMessage & ex.Message
            ErrMessage = "Adding New Item Error:" & vbNewLine
            ErrMessage = ErrMessage & ex.Message & vbNewLine & vbNewLine
            ErrMessage = ErrMessage & "Module: frmNewPOWizard" & vbNewLine
            ErrMessage = ErrMessage & "Routine: AddNewRecord"
            MessageBox.Show(ErrMessage, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Clears both boxes first, so a row without a vendor or requester does not keep the previous
    ''' row's text; each box is filled from ModPurchasing by the stored ID.
    ''' </summary>
    Private Sub ShowPurchaseRecord()
        Dim dvCurrent As DataRowView
        txtVendor.Text = ""
        txtRequester.Text = ""
        If bsPurchase.Count > 0 Then
            dvCurrent = CType(bsPurchase.Current, DataRowView)
            If Not IsDBNull(dvCurrent("VendorID")) Then
                txtVendor.Text = ModPurchasing.VendorInfomation(CInt(dvCurrent("VendorID")), True, False)
            End If
            If Not IsDBNull(dvCurrent("RequesterID")) Then
                txtRequester.Text = ModPurchasing.EmployeeName(CInt(dvCurrent("RequesterID")))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Needs a current purchase row to write into; only a ShowVendors result of 1 is treated as a
    ''' selection.
    ''' </summary>
    Private Sub btnSelectVendor_Click(sender As Object, e As EventArgs) Handles btnSelectVendor.Click
        If bsPurchase.Count < 1 Then Exit Sub
        Dim lookUp As New clsLookups()
        If lookUp.ShowVendors(MainConnect, True, True) = 1 Then
            txtVendor.Tag = lookUp.recUID
            txtVendor.Text = ModPurchasing.VendorInfomation(lookUp.recUID, False, False)
            Dim dvCurrent As DataRowView = CType(bsPurchase.Current, DataRowView)
            ' Mid keeps characters 1 to 30, so a 45-character company name is stored as its first
            ' 30 characters. These edits stay in the dataset until Accept saves them.
            dvCurrent.Item("Supplier") = Mid(CStr(lookUp.recCompany), 1, 30)
            dvCurrent.Item("VendorReference") = CStr(lookUp.recRef)
            dvCurrent.Item("VendorID") = lookUp.recUID
            btnSelectVendor.Tag = lookUp.recRef
            txtVendor.Tag = lookUp.recUID
            txtVendor.Text = ModPurchasing.VendorInfomation(lookUp.recUID, False, False)
        End If
        lookUp = Nothing
    End Sub

    ''' <summary>
    ''' The chosen employee is kept in txtRequester's Text and Tag; this handler does not change the
    ''' purchase row.
    ''' </summary>
    Private Sub btnRequester_Click(sender As Object, e As EventArgs) Handles btnRequester.Click
        Dim lookUp As New clsLookups()
        If lookUp.ShowEmployees(POData.MainConnect, True, True, "") = 1 Then
            txtRequester.Tag = lookUp.recUID
            txtRequester.Text = lookUp.recName
        End If
        lookUp = Nothing
    End Sub
    Private Sub AddNewItem()

    End Sub
    Private Sub btnAddPart_Click(sender As Object, e As EventArgs) Handles btnAddPart.Click
        AddPOItem()
    End Sub
    ''' <summary>
    ''' Only rows with a PartID open the part lookup, which receives the ID as a string; items with
    ''' no PartID get an information message instead.
    ''' </summary>
    Private Sub btnViewPart_Click(sender As Object, e As EventArgs) Handles btnViewPart.Click
        Dim PartGuid As Integer
        If bsPOItems.Count > 0 Then
            Try
                Dim dvCurrent As DataRowView = CType(bsPOItems.Current, DataRowView)
                If Not IsDBNull(dvCurrent.Item("PartID")) Then
                    PartGuid = CInt(dvCurrent.Item("PartID"))
                    Dim lookUp As New clsLookups()
                    lookUp.ShowParts(MainConnect, True, True, PartGuid.ToString)
                    lookUp = Nothing
                Else
                    MessageBox.Show("This is a non-stocked item. Cannot display details", "View Part", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "View Part", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' A blank or whitespace-only answer ends the handler, and InputBox also returns an empty
    ''' string when cancelled.
    ''' </summary>
    Private Sub btnAddNonStock_Click(sender As Object, e As EventArgs) Handles btnAddNonStock.Click
        Dim ItemDesc As String
        ItemDesc = InputBox("Enter the Item description in the space provided and then click OK.", "Add Non-Stock Item", "Non-Stock Item")
        If Trim(ItemDesc) = "" Then Exit Sub
        ' bsPOItems is filtered to this document, so with three items shown the new one gets
        ' ItemNo 4.
        Dim newNum As Integer = bsPOItems.Count + 1
        Try

            bsPOItems.Position = bsPOItems.IndexOf(bsPOItems.AddNew())

            Dim keyPos As Integer = -1
            Dim dvCurrent As DataRowView
            dvCurrent = CType(bsPOItems.Current, DataRowView)
            ' Ties the item to the current document; while POuid is -1 the item is stamped -1.
            dvCurrent("PO_ID") = POuid
            dvCurrent("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
            dvCurrent("Completed") = False
            dvCurrent("QtyReceived") = 0
            dvCurrent("ItemNo") = newNum
            dvCurrent("Description") = ItemDesc
            dvCurrent("Qty") = 1
            ' EndEdit commits only to the dataset; the database is written when Accept runs.
            bsPOItems.EndEdit()
        Catch ex As Exception
            Dim ErrMessage As String = "Add New Item Error" & vbNewLine & vbNewLine
            ErrMessage = ErrMessage & ex.Message
            ErrMessage = "Adding New Item Error:" & vbNewLine
            ErrMessage = ErrMessage & ex.Message & vbNewLine & vbNewLine
            ErrMessage = ErrMessage & "Module: ucPurchase" & vbNewLine
            ErrMessage = ErrMessage & "Routine: AddNewItem"
            MessageBox.Show(ErrMessage, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Removal marks the row deleted in the dataset, and Accept sends the delete. For a non-stock
    ''' item itemsID stays -1, and that value is still passed to SetOnOrder.
    ''' </summary>
    Private Sub btnRemovePart_Click(sender As Object, e As EventArgs) Handles btnRemovePart.Click
        If bsPOItems.Count < 1 Then Exit Sub
        Dim dvCurrent As DataRowView = CType(bsPOItems.Current, DataRowView)
        Dim itemsID As Integer = -1
        If Not IsDBNull(dvCurrent("PartID")) Then itemsID = CInt(dvCurrent("PartID"))
        Dim Description As String = CStr(dvCurrent("Description"))
        Dim ErrMessage As String = "Do you really want to remove the selected inventory item?" & vbNewLine & vbNewLine
        ErrMessage &= Description

        Try
            If MessageBox.Show(ErrMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                bsPOItems.RemoveCurrent()
                Call ModPurchasing.SetOnOrder(itemsID, False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtWork with the POItems row whose ItemID matches, then runs a parameterised DELETE on
    ''' its own connection. If the delete throws, the function exits with its default False. A
    ''' failure in the later adapter update is reported, but the function still returns True.
    ''' </summary>
    Private Function DelPart(PartGuid As Integer) As Boolean
        Dim connection As System.Data.OleDb.OleDbConnection
        Dim dta As OleDb.OleDbDataAdapter
        Dim mySqlCmd As System.Data.OleDb.OleDbCommand
        Dim mySqlStr As String
        Dim drCurrent As DataRow
        Dim success As Boolean = False
        Me.Cursor = Cursors.WaitCursor
        Dim CnStr As String = POData.POConnect
        Dim sSql As String = "SELECT ItemID FROM POItems WHERE ItemID = " & PartGuid.ToString
        mySqlStr = "DELETE POItems WHERE ItemID = @UniqueID_del"
        dta = New OleDb.OleDbDataAdapter(sSql, CnStr)
        Dim dtWork As New DataTable("POItems")
        dta.Fill(dtWork)
        connection = New System.Data.OleDb.OleDbConnection(CnStr)
        connection.Open()
        mySqlCmd = New System.Data.OleDb.OleDbCommand(mySqlStr, connection)
        mySqlCmd.Parameters.AddWithValue("UniqueID_del", PartGuid)
        drCurrent = dtWork.Rows(0)
        Try
            mySqlCmd.ExecuteNonQuery()
            drCurrent.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            connection.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try
        Try
            dta.Update(dtWork)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
            Me.Cursor = Cursors.Default
        End Try
        success = True
        Return success
    End Function

#End Region
    ''' <summary>
    ''' Purchase is saved before POItems, so the document row is written ahead of its items. On an
    ''' error the message is shown and the form stays open. On success DialogResult becomes OK, Tag
    ''' carries POuid, and Hide keeps the form available for the caller to read.
    ''' </summary>
    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        If bsPurchase.Count > 0 Then
            Dim dvCurrent As DataRowView = CType(bsPurchase.Current, DataRowView)

            Try
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                bsPurchase.EndEdit()
                taPurchase.Update(Me.ZalroZaDataSet.Purchase)

                bsPOItems.EndEdit()
                taPOItems.Update(Me.ZalroZaDataSet.POItems)
                Me.Cursor = System.Windows.Forms.Cursors.Default
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Purchase Doc", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Tag = POuid
            Me.Hide()
        Else
            MsgBox("No Current Record")
        End If
    End Sub

    ''' <summary>
    ''' Keeps POuid and the item filter tracking whichever purchase row is current, including
    ''' position changes made while AddNewRecord saves and reloads; items are sorted by ItemNo and
    ''' then Description.
    ''' </summary>
    Private Sub bsPurchase_CurrentChanged(sender As Object, e As EventArgs) Handles bsPurchase.CurrentChanged
        If bsPurchase.Count > 0 Then
            Dim dvCurrent As DataRowView = CType(bsPurchase.Current, DataRowView)
            If Not IsDBNull(dvCurrent.Item("UniqueID")) Then
                POuid = CInt(dvCurrent.Item("UniqueID"))
                ShowPurchaseRecord()
                ' ** adjust current record pointer in POItems table
                If Not IsDBNull(dvCurrent.Item("UniqueID")) Then
                    bsPOItems.Filter = "PO_ID = " & POuid.ToString
                    bsPOItems.Sort = "ItemNo, Description"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Needs a current purchase row, and only a ShowAddPart result of 1 adds anything. When the
    ''' part is already on order the user is asked to confirm. Button2 is the default, so pressing
    ''' Enter declines.
    ''' </summary>
    Private Sub AddPOItem()
        If bsPurchase.Count < 1 Then Exit Sub

        Dim lookUp As New clsLookups()
        If lookUp.ShowAddPart(MainConnect, False, False) = 1 Then
            If ModPurchasing.CheckOnOrder(lookUp.recUID) = True Then
                Dim msgText As String = "Inventory item: '" & Trim(lookUp.recDescription) & "' is shown to be already on order. Would you like to add the "
                msgText &= "item to this purchase document anyways?"
                If MessageBox.Show(msgText, "Add Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If
            ' Numbering counts only this document's visible items, e.g. two existing items give
            ' ItemNo 3.
            Dim newNum As Integer = bsPOItems.Count + 1
            Try
                bsPOItems.Position = bsPOItems.IndexOf(bsPOItems.AddNew())

                Dim dvCurrent As DataRowView
                dvCurrent = CType(bsPOItems.Current, DataRowView)
                dvCurrent("PO_ID") = POuid
                dvCurrent("PartID") = lookUp.recUID
                dvCurrent("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
                dvCurrent("Completed") = False
                dvCurrent("QtyReceived") = 0
                ' Lookup values are copied only when they are non-blank or numeric; otherwise the
                ' column keeps its default. Val turns "12.5" into 12.5.
                If Trim(lookUp.recDescription) <> "" Then
                    dvCurrent("Description") = lookUp.recDescription
                End If
                If Trim(lookUp.recPartNo) <> "" Then
                    dvCurrent("PartNo") = lookUp.recPartNo
                End If
                If IsNumeric(lookUp.recPartCost) Then
                    dvCurrent("UnitPrice") = Val(lookUp.recPartCost)
                End If
                If IsNumeric(lookUp.recPartQty) Then
                    dvCurrent("Qty") = Val(lookUp.recPartQty)
                End If
                If Trim(lookUp.recAcct) <> "" Then
                    dvCurrent("Account") = lookUp.recAcct
                End If
                If Trim(lookUp.recPartUnitType) <> "" Then
                    dvCurrent("UnitType") = lookUp.recPartUnitType
                End If
                ' After the commit the filter is reapplied to this document, and
                ' SetOnOrder(recUID, True) marks the part. Its False counterpart is called when an
                ' item is removed.
                bsPOItems.EndEdit()
                ' ** set Current Record Pointer
                bsPOItems.Filter = "PO_ID = " & POuid.ToString
                ' ** amend inventory part +onOrder value
                ModPurchasing.SetOnOrder(lookUp.recUID, True)
            Catch ex As Exception
                Dim ErrMessage As String = "Add New Item Error" & vbNewLine & vbNewLine
                ErrMessage = ErrMessage & ex.Message
                ErrMessage = "Adding New Item Error:" & vbNewLine
                ErrMessage = ErrMessage & ex.Message & vbNewLine & vbNewLine
                ErrMessage = ErrMessage & "Module: ucPurchase" & vbNewLine
                ErrMessage = ErrMessage & "Routine: AddNewItem"
                MessageBox.Show(ErrMessage, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Me.Cursor = Cursors.Default
        End If
        lookUp = Nothing
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Calls NewPOID(True) only for a document created in this session, pairing the
        ' NewPOID(False) call in AddNewRecord; the saved Purchase row is not changed here.
        If IsNewPO = True Then ModPurchasing.NewPOID(True)
    End Sub
End Class
