' Edits blanket purchase orders and the purchase documents grouped under each one, where a
' purchase row belongs to a blanket PO when its BlanketCnt equals that blanket's BlanketCnt.
' Moving through the blanket list keeps POuid and the purchase binding source's filter in step
' with the current blanket row. Child POs are attached or detached by writing BlanketCnt and
' IsBlanket straight to the database through a separate adapter; the Purchase table is then
' refilled and filtered again. Saving ends edits on both binding sources and writes BlanketPO
' before Purchase. The form can also return a chosen child PO's UniqueID to its caller through Tag
' and a Yes dialog result.
Imports System.Data.OleDb

Public Class frmBlanketPOs
    ''' <summary>
    ''' Holds the BlanketCnt of the current blanket row; -1 means no parent is known, and UniqueID
    ''' then refuses to run the check.
    ''' </summary>
    Private POuid As Integer = -1           'Unique table identifier
    ''' <summary>
    ''' Set True by the AddingNew event, which fires inside bsBlanketPO.AddNew, and cleared at the
    ''' start of AddNewRecord.
    ''' </summary>
    Private AddingRecord As Boolean = False

    ''' <summary>
    ''' The auto-number reset on BlanketPO.BlanketCnt is requested before the first fill of the
    ''' tables.
    ''' </summary>
    Private Sub frmBlanketPOs_Load(sender As Object, e As EventArgs) Handles Me.Load
        POData.ResetAuto("BlanketPO", "BlanketCnt")
        RefreshData()
    End Sub

    ''' <summary>
    ''' Purchase is filled first, so the child rows are already loaded when filling BlanketPO raises
    ''' PositionChanged and filters bsPurchase again.
    ''' </summary>
    Private Sub RefreshData()
        taPurchase.Fill(ZalroZaDataSet.Purchase)
        taBlanketPO.Fill(ZalroZaDataSet.BlanketPO)
    End Sub

#Region "Navigator"
    ''' <summary>
    ''' Creates the row, fills in defaults and saves it at once; the save-and-refill round trip
    ''' brings back the row's BlanketCnt, which is read into POuid, and POuid stays -1 if it is
    ''' still null.
    ''' </summary>
    Private Sub AddNewRecord()
        AddingRecord = False
        Dim newID As String = NewPOID(False)

        Try
            ' AddNew returns the new item and IndexOf finds it, so it becomes current; AddingNew
            ' runs during this call.
            bsBlanketPO.Position = bsBlanketPO.IndexOf(bsBlanketPO.AddNew())            'New record goes to end of list & current record
            Dim rec As DataRowView = CType(bsBlanketPO.Current, DataRowView)

            ' Amount starts at 0 rather than null, so Recalculate works on a new record: with
            ' children costing 150 in total it shows -150.00.
            rec("DateOpened") = FormatDateTime(Now(), DateFormat.ShortDate)
            rec("Status") = 0
            rec("Amount") = 0
            rec("PONum") = newID

            'Display Fields
            bsPurchase.MoveLast()
            dateOpened.EditValue = FormatDateTime(Now(), DateFormat.ShortDate)
            txtPONum.Focus()
            txtPONum.Text = newID

            ' Fill reloads the rows and can move the current position, so the position is saved
            ' here and set back after the refill.
            Dim thispos As Integer = bsBlanketPO.Position()
            bsBlanketPO.EndEdit()
            taBlanketPO.Update(ZalroZaDataSet)
            taBlanketPO.Fill(ZalroZaDataSet.BlanketPO)
            bsBlanketPO.Position = thispos

            POuid = -1
            rec = CType(bsBlanketPO.Current, DataRowView)
            If Not IsDBNull(rec("BlanketCnt")) Then POuid = CInt(rec("BlanketCnt"))

        Catch ex As Exception
            Dim msg As String
            msg = "Add New Record Error" & vbCrLf & vbCrLf & ex.Message

            msg = "Adding New Item Error:" & vbCrLf
            msg &= ex.Message & vbCrLf & vbCrLf
            msg &= "Module: frmBlanketPOs" & vbCrLf
            msg &= "Routine: AddNewRecord"

            MessageBox.Show(msg, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reached on success and after an error message alike.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Remove and Append are taken over here; EndEdit saves both tables; other buttons keep the
    ''' navigator's own behaviour.
    ''' </summary>
    Private Sub dataBlanketPOs_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataBlanketPOs.ButtonClick
        ' On an empty list only Append goes on.
        If bsBlanketPO.Count < 1 And e.Button.ButtonType <> DevExpress.XtraEditors.NavigatorButtonType.Append Then Exit Sub

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True                        'Don't let navigator delete the record (ever!)
            ' The database delete goes through POData keyed on POuid, which PositionChanged keeps
            ' matched to the current row, and RemoveCurrent then drops the row from the bound
            ' list.
            POData.DeleteBlanketPO(POuid)
            bsBlanketPO.RemoveCurrent()


        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                ' BlanketPO is written before Purchase, the same order used by the Save Changes
                ' button.
                bsBlanketPO.EndEdit()               'Need to end the editing of the datasource first
                taBlanketPO.Update(ZalroZaDataSet.BlanketPO)

                bsPurchase.EndEdit()
                taPurchase.Update(ZalroZaDataSet.Purchase)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            e.Handled = True                    'Don't let navigator create a new record
            AddNewRecord()
        End If

    End Sub

    Private Sub bsBlanketPO_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsBlanketPO.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsBlanketPO_CurrentChanged(sender As Object, e As System.EventArgs) Handles bsBlanketPO.CurrentChanged
        If AddingRecord Then

        End If
    End Sub

#End Region

#Region "Manage Child POs"
    ''' <summary>
    ''' Loads the one Purchase row with this UniqueID into a fresh dataset and writes it back
    ''' through its own adapter. Adding sets BlanketCnt to the current parent's value and IsBlanket
    ''' to True; removing only clears IsBlanket and leaves BlanketCnt as it was. For recID 42 the
    ''' query ends "WHERE UniqueID = 42".
    ''' </summary>
    Private Sub AssignChildPO(ByVal recID As Integer, ByVal AddRecord As Boolean)
        Dim Fullsql As String = "SELECT UniqueID, BlanketCnt, IsBlanket FROM Purchase WHERE UniqueID = " & recID.ToString
        Dim MainAdapter As New OleDbDataAdapter(Fullsql, POData.POConnect())
        Dim ds As New ElleRia.ZalroZaDataSet
        Dim RecID2 As Integer = 0
        Try
            MainAdapter.Fill(ds, "Purchase")
            Dim key As String = recID.ToString
            ' Rows.Find needs the typed table's primary key; if no row comes back, PORow is
            ' Nothing, BeginEdit throws, and the catch shows the message.
            Dim PORow As DataRow = ds.Tables("Purchase").Rows.Find(key)

            PORow.BeginEdit()
            If AddRecord Then
                PORow("BlanketCnt") = GetParentUID()
                PORow("IsBlanket") = True
            Else
                PORow("IsBlanket") = False
            End If
            PORow.EndEdit()

            ' The command builder derives the UPDATE from the SELECT, which has to include the key
            ' column UniqueID for that to work.
            Dim cb As New OleDbCommandBuilder(MainAdapter)
            MainAdapter.UpdateCommand = cb.GetUpdateCommand
            MainAdapter.Update(ds, "Purchase")
            ds.AcceptChanges()
            RefreshChildPOs()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PO Receive Item", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Refills Purchase and filters it by the current parent; with no current blanket row the
    ''' filter becomes "BlanketCnt = -1".
    ''' </summary>
    Private Sub RefreshChildPOs()
        taPurchase.Fill(ZalroZaDataSet.Purchase)

        POuid = GetParentUID()
        bsPurchase.Filter = "BlanketCnt = " & POuid.ToString
        bsPurchase.Sort = "PODate, PONum"
    End Sub

    ''' <summary>
    ''' The lookup form returns the chosen UniqueID in its Tag; it is disposed whether or not OK was
    ''' pressed.
    ''' </summary>
    Private Sub btnAddExisting_Click(sender As System.Object, e As System.EventArgs) Handles btnAddExisting.Click
        If frmPOLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            AssignChildPO(CInt(frmPOLookup.Tag), True)
            RefreshChildPOs()
        End If
        frmPOLookup.Dispose()
    End Sub

    Private Sub btnRemoveChildPO_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveChildPO.Click
        If bsPurchase.Count > 0 Then
            Dim msg As String = "Do you want to remove the selected purchase document from the current Blanket PO?"
            ' Only Yes goes ahead; No and Cancel both leave the child PO attached.
            If MessageBox.Show(msg, "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Dim rec As DataRowView = CType(bsPurchase.Current, DataRowView)
                AssignChildPO(CInt(rec("UniqueID")), False)
                RefreshChildPOs()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hands the selected child's UniqueID back through Tag with a Yes result, and hides rather
    ''' than closes the form so the caller can still read Tag.
    ''' </summary>
    Private Sub btnOpenPO_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenPO.Click
        If bsPurchase.Count > 0 Then
            Dim rec As DataRowView = CType(bsPurchase.Current, DataRowView)
            Me.Tag = rec("UniqueID")
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Hide()
        End If
    End Sub

    Private Sub bsBlanketPO_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsBlanketPO.PositionChanged
        ' Mono raises PositionChanged at position -1 on the empty list and while the fill adds rows.
        If bsBlanketPO.Position < 0 Then Exit Sub
        ' With BlanketCnt 7 on the current row, POuid becomes 7 and the child list shows only rows
        ' with "BlanketCnt = 7".
        Dim rec As DataRowView = CType(bsBlanketPO.Current, DataRowView)
        POuid = CInt(rec("BlanketCnt"))

        bsPurchase.Filter = "BlanketCnt = " & POuid.ToString
        bsPurchase.Sort = "PODate, PONum"
    End Sub

    Private Sub bsPurchase_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsPurchase.CurrentChanged
        If AddingRecord Then

        End If
    End Sub


    ''' <summary>
    ''' The wizard returns the new PO's UniqueID in Tag; after attaching it and refiltering, Find
    ''' selects it in the child list.
    ''' </summary>
    Private Sub btnAddPO_Click(sender As System.Object, e As System.EventArgs) Handles btnAddPO.Click
        frmNewPOWizard.LoadandConnect(True, -1)
        If frmNewPOWizard.ShowDialog = Windows.Forms.DialogResult.OK Then
            AssignChildPO(CInt(frmNewPOWizard.Tag), True)
            RefreshChildPOs()
            bsPurchase.Position = bsPurchase.Find("UniqueID", frmNewPOWizard.Tag)
        End If
        frmNewPOWizard.Dispose()
    End Sub
#End Region

#Region "Editing Events"
    ''' <summary>
    ''' Returns True only when every BlanketPO row with this PONum has BlanketCnt equal to ID, so
    ''' the current record may match itself. Example: PONum "100" found only under BlanketCnt 7 with
    ''' ID 7 gives True, and under 9 gives False. A negative ID, blank text, a failed connection or
    ''' a read error all return False, since Exit Function leaves the result at its default.
    ''' </summary>
    Private Function UniqueID(ByVal IDtoCheck As String, ByVal ID As Integer, Optional ByVal GiveFeedback As Boolean = True) As Boolean
        Dim valid As Boolean = False

        If ID < 0 Then
            If GiveFeedback Then MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Trim(IDtoCheck) = "" Then
            If GiveFeedback Then MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim strSQL As String = "SELECT * FROM BlanketPO WHERE PONum = ?"
            Dim cnnStr As String = POData.POConnect
            Dim cnn As New OleDbConnection(cnnStr)

            Try
                cnn.Open()

            Catch excpt As Exception
                If GiveFeedback = True Then MessageBox.Show(excpt.Message, "Check ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End Try

            'Run the WHERE query now
            Dim objCmd As New OleDbCommand(strSQL, cnn)
            ' OleDb binds parameters by the order of the ? placeholders; the name given here is
            ' not used for matching.
            objCmd.Parameters.AddWithValue("@PONum", IDtoCheck)
            Dim objRdr As OleDbDataReader = objCmd.ExecuteReader()

            If objRdr.HasRows Then
                Try
                    While objRdr.Read()
                        'If we get to determine if ID match. If not, there is a dup key
                        If objRdr.Item("BlanketCnt") <> ID Then
                            objRdr.Close()
                            Return False
                        End If
                        'If ID = -1 or ID matches, skip and continue
                    End While
                Catch excpt As Exception
                    If GiveFeedback Then MessageBox.Show(excpt.Message, "Check ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Function
                End Try
            End If
            'If no records, HasRows = false & this command will be skipped
            objRdr.Close()
            ' Reached when no row matched or every matching row belongs to ID.
            valid = True
        End If

        Return valid
    End Function


    ''' <summary>
    ''' Checks the text now in the box, which may differ from the saved PONum.
    ''' </summary>
    Private Sub btnCheckPONum_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckPONum.Click
        If bsBlanketPO.Count > 0 Then
            Dim NewPONum As String = txtPONum.Text
            If UniqueID(NewPONum, POuid, True) Then
                MessageBox.Show("Your PO Number is unique. No Matches found.", "Check ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Your PO Number is NOT unique. One or more matches found.", "Check ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub btnSelectVendor_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectVendor.Click
        Dim Vendor As New zalsaRex.clsLookups

        ' A return value of 1 means a vendor was picked; its UID goes into Tag and its company
        ' name into the text.
        If Vendor.ShowVendors(POData.MainConnect, False, False) = 1 Then
            txtSupplier.Tag = Vendor.recUID                     'Supplier UID
            txtSupplier.Text = Vendor.recCompany                'Supplier Name
        End If
        Vendor = Nothing
    End Sub

    ''' <summary>
    ''' Balance is Amount minus the sum of CostTotal over purchases whose BlanketCnt is POuid, and
    ''' null costs are skipped. Example: Amount 1000 with costs 250, 400 and null gives 350, shown
    ''' as "350.00". The value is put in the row only and is written to the database on the next
    ''' save.
    ''' </summary>
    Private Sub btnRecalulate_Click(sender As System.Object, e As System.EventArgs) Handles btnRecalulate.Click
        If bsBlanketPO.Count < 1 Then Exit Sub
        Dim rec As DataRowView = CType(bsBlanketPO.Current, DataRowView)

        Dim amtApproved As Double = 0
        Dim amtActual As Double = 0
        Dim cstTotal As Double = 0

        If Not IsDBNull(rec("Amount")) Then
            amtApproved = CDbl(rec("Amount"))
        Else
            MessageBox.Show("This blanket PO does not have an amount assigned to it. Action could not be completed.", "Calculate Balance", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End If

        'Run the WHERE query now
        Dim strSQL As String = "SELECT UniqueID, CostTotal, BlanketCnt FROM Purchase WHERE BlanketCnt = " & POuid.ToString
        Dim objRdr As OleDbDataReader = POData.PODataReader(strSQL)

        If objRdr.HasRows Then
            While objRdr.Read()
                If Not IsDBNull(objRdr.Item("CostTotal")) Then cstTotal += objRdr.Item("CostTotal")
            End While
            objRdr.Close()
        End If

        'All costs in this blanket PO should be totalled
        amtActual = amtApproved - cstTotal
        rec("Balance") = amtActual
        txtBalance.Text = FormatNumber(amtActual, 2)
    End Sub


#End Region

#Region "Options"
    ''' <summary>
    ''' Returns -1 when there is no current blanket row or its BlanketCnt is null.
    ''' </summary>
    Private Function GetParentUID() As Integer
        Dim uid As Integer = -1
        If bsBlanketPO.Position >= 0 Then
            Dim rec As DataRowView = CType(bsBlanketPO.Current, DataRowView)
            If Not IsDBNull(rec("BlanketCnt")) Then uid = CInt(rec("BlanketCnt"))
        End If
        Return uid
    End Function

    ''' <summary>
    ''' Reloads both tables, then filters the children again for the current parent.
    ''' </summary>
    Private Sub btnRefreshData_Click(sender As System.Object, e As System.EventArgs) Handles btnRefreshData.Click
        Me.Cursor = Cursors.WaitCursor
        RefreshData()
        RefreshChildPOs()
        Me.Cursor = Me.DefaultCursor

    End Sub

    ''' <summary>
    ''' Same order as the navigator's EndEdit button: BlanketPO first, then Purchase.
    ''' </summary>
    Private Sub btnSaveChanges_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveChanges.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            bsBlanketPO.EndEdit()
            taBlanketPO.Update(ZalroZaDataSet.BlanketPO)

            bsPurchase.EndEdit()
            taPurchase.Update(ZalroZaDataSet.Purchase)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Me.DefaultCursor

    End Sub
#End Region

End Class
