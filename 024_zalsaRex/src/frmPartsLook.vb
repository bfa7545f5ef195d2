' Provides a parts lookup and edit dialog over the Inventory table, showing rows through the
' bsInventory binding source with a grid tab and a details tab. A caller sets the mode with
' LoadandConnect, which can lock the editors, hide the details tab, or narrow the view to one part
' through LoadDetailsOnly. Edits set the shared HasChanges flag, which the navigator's save and
' cancel buttons clear and which the close and accept paths check before leaving. Additions pass
' through AddingNew and CurrentChanged to AddPart, and deletions go to the database row by row
' through DelPart. Accepting stores the chosen part's ID and labels in Tag properties and hides
' the form so the caller can read them.
Imports System.Data.OleDb
Imports zalsaRex.modLookups
Imports DevExpress.XtraEditors

Public Class frmPartsLook

    ''' <summary>
    ''' QuickAssign ItemType codes; each is passed to FillQuickAssignCombo to load one combo's list.
    ''' </summary>
    Const Parts_Location As Int16 = 3020
    Const Parts_Class As Int16 = 6670
    Const Parts_UnitType As Int16 = 3035

    ''' <summary>
    ''' Set by key presses in the detail text boxes, AddPart, the Auto ID button and Remove; cleared
    ''' by a successful save, CancelEdit and Accept.
    ''' </summary>
    Dim HasChanges As Boolean = False
    ''' <summary>
    ''' Carries the fact that a row is being added from AddingNew to the CurrentChanged event that
    ''' follows it.
    ''' </summary>
    Dim AddingRecord As Boolean = False
    Dim MainConnect As String
    ''' <summary>
    ''' Registry path used both to save the grid layout and to restore it at load.
    ''' </summary>
    Dim regKey As String = "Maintenance Coordinator\PartsLookup\Layouts\MainLayout"

    Private Sub frmPartsLook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only for editable dialogs, since LoadandConnect sets cboLocation
        ' read-only in read-only mode; those dialogs close without asking. The default button is
        ' No, so pressing Enter keeps the form open.
        If HasChanges And cboLocation.Properties.ReadOnly = False Then
            If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmPartsLook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure below shows the error and skips every remaining step, so for example the
        ' combos stay empty if the layout restore throws.
        On Error GoTo PartsError

        Dim cConnectString = connMain

        AutoReset(cConnectString, "Inventory", "PartCnt")

        RefreshData()

        ' Replaces any existing filter so discontinued parts are hidden by default.
        If ckActiveOnly.Visible Then
            bsInventory.Filter = "Discontinue <> 'True'"
        End If

        If GetSetting("Maintenance Coordinator", "PartsLookup", "MainGrid", "RELOAD") = "RELOAD" Then
            gridInventory.MainView.RestoreLayoutFromRegistry(regKey)
        End If
        SaveSetting("Maintenance Coordinator", "PartsLookup", "MainGrid", "RELOAD")

        ' Sort the Inventory table
        bsInventory.Sort = "Description"

        ' Fill the combos
        FillQuickAssignCombo(cboLocation, Parts_Location)
        FillQuickAssignCombo(cboClassifications, Parts_Class)
        FillQuickAssignCombo(cboUnitType, Parts_UnitType)
        Exit Sub

PartsError:
        MessageBox.Show(Err.Description, "Parts Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub RefreshData()
        ' On failure the message is shown and the dataset keeps whatever it held before.
        Try
            Me.taInventory.Fill(Me.MCMainDataSet.Inventory)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & My.Settings.MCMainConnectionString, "Inventory Refresh (zalsaRex)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Called by the opener to set the mode. dialogReadOnly locks every editor and hides the
    ''' navigator's editing buttons, a non-blank RecID shows only that part's details, and
    ''' LookupOnly (used only when RecID is blank) hides the details tab.
    ''' </summary>
    Public Sub LoadandConnect(ByVal strConnect As String, ByVal dialogReadOnly As Boolean, Optional LookupOnly As Boolean = False, Optional RecID As String = "")
        Dim dbbuttons As DevExpress.XtraEditors.DataNavigatorButtons

        RefreshData()

        If dialogReadOnly = True Then
            'readonly and no add, so can't delete
            dbbuttons = dataInventory.Buttons
            With dbbuttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With
            bsInventory.Sort = "Description"
            'Details
            txtDescription.ReadOnly = True
            txtInStockQty.ReadOnly = True
            txtManufacturer.ReadOnly = True
            txtPartNo.ReadOnly = True
            txtReference.ReadOnly = True
            txtVendor.ReadOnly = True
            calcItemsUnit.Properties.ReadOnly = True
            calcMaxLevel.Properties.ReadOnly = True
            calcMinLevel.Properties.ReadOnly = True
            calcUnitPrice.Properties.ReadOnly = True
            calcReorderQty.Properties.ReadOnly = True
            cboUnitType.Properties.ReadOnly = True
            cboLocation.Properties.ReadOnly = True
            cboClassifications.Properties.ReadOnly = True
            btnCancel.Text = "Close"
        End If
        ' RecID takes priority, so LookupOnly has no effect when a record ID is given.
        If Trim(RecID) <> "" Then
            ' This will load a specific part ID and show detail tab only
            LoadDetailsOnly(RecID)
        Else
            If LookupOnly Then tabDetails.PageVisible = False

        End If
    End Sub


    ''' <summary>
    ''' RecID is placed into the filter text unquoted, so it must be a numeric PartCnt; "42" gives
    ''' the filter "PartCnt = 42".
    ''' </summary>
    Public Sub LoadDetailsOnly(ByVal RecID As String)
        ' Adds a filter for only a specific record and
        ' switches the layout to details only
        bsInventory.Filter = "PartCnt = " & RecID
        tabLookup.PageVisible = False
        dataInventory.Visible = False
        btnAccept.Visible = False
        ckActiveOnly.Visible = False
        ckFilterRow.Visible = False

        ' Only the direct children of these two groups are visited, not controls nested more
        ' deeply.
        For Each ctrl In grpDetails.Controls
            SetReadOnly(ctrl)
        Next
        For Each ctrl In grpInvControl.Controls
            SetReadOnly(ctrl)
        Next
        btnCancel.Enabled = True

    End Sub

    ''' <summary>
    ''' Buttons are hidden and TextBox controls made read-only; controls of any other type are left
    ''' unchanged.
    ''' </summary>
    Private Sub SetReadOnly(ByVal ctrl As Control)
        If TypeOf ctrl Is SimpleButton Then
            Dim myCtrl As SimpleButton = CType(ctrl, SimpleButton)
            myCtrl.Visible = False
            Exit Sub
        End If
        If TypeOf ctrl Is TextBox Then
            Dim myCtrl As TextBox = CType(ctrl, TextBox)
            myCtrl.ReadOnly = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs for the row just appended by the navigator, which is already current, and fills its
    ''' defaults. The flag is cleared first so later CurrentChanged events don't overwrite a row the
    ''' user has moved to.
    ''' </summary>
    Private Sub AddPart()
        ' Add New Part
        AddingRecord = False
        Try
            Dim drv As DataRowView = bsInventory.Current
            drv("Description") = "New Item"
            drv("InStockQty") = 0
            drv("Discontinue") = False
            tabControl.SelectedTabPage = tabDetails
            txtDescription.Focus()
            HasChanges = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Part Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub dataInventory_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataInventory.ButtonClick
        ' Marking Remove as handled stops the navigator's own removal, so only DeleteRecord's
        ' confirmed path deletes. Append is left to its default behaviour, which raises AddingNew.
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteRecord()
            HasChanges = True
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            ' SaveChanges rethrows, so HasChanges stays True when the save fails.
            Try
                SaveChanges()
                HasChanges = False
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        ElseIf e.Button.ButtonType = NavigatorButtonType.CancelEdit Then
            HasChanges = False
        End If
    End Sub

    Private Sub DeleteRecord()
        ' With no rows, Current would be Nothing and the cast below would fail.
        If bsInventory.Count < 1 Then Exit Sub
        Dim drv As DataRowView = bsInventory.Current
        Dim msg As String
        Dim ItemDesc As String

        Dim ItemID As Integer = drv("PartCnt")
        ItemDesc = drv("Description").ToString()
        msg = "Do you really want to remove the selected inventory item?" & vbCrLf & vbCrLf & ItemDesc
        Try
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                ' The row is removed from the binding source first, which marks it deleted in the
                ' dataset. When DelPart succeeds, AcceptChanges commits that deletion locally so a
                ' later SaveChanges does not send the delete again.
                bsInventory.RemoveCurrent()
                If DelPart(drv.Item("PartCnt")) Then drv.Row.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False when no row matches PartID or when the delete command throws. Exit Function
    ''' leaves the default False in that case. Otherwise it returns True, including when the later
    ''' adapter update fails and shows its own message.
    ''' </summary>
    Private Function DelPart(ByVal PartID As Integer) As Boolean
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim da As OleDbDataAdapter
        Dim strDeleteSQL As String
        Dim strSelectSQL As String
        Dim DeletedOK As Boolean = False


        Dim cConnectString = connMain
        ' PartID is an Integer, so concatenating it yields only digits.
        strSelectSQL = "SELECT PartCnt FROM Inventory WHERE PartCnt = " & PartID.ToString
        strDeleteSQL = "DELETE Inventory WHERE PartCnt = @UniqueID_del"
        ' create the data adapter and dataset to hold 
        ' a table of data
        Me.Cursor = Cursors.WaitCursor
        ' Create DataAdapter
        da = New OleDbDataAdapter(strSelectSQL, cConnectString)
        ' Create DataSet and fill with data
        Dim tabParts As New DataTable("Parts")
        da.Fill(tabParts)
        ' Create connection
        cn = New OleDbConnection(cConnectString)
        ' Open the connection
        cn.Open()

        ' Create command
        cmd = New OleDbCommand(strDeleteSQL, cn)
        cmd.Parameters.AddWithValue("UniqueID_del", PartID)

        Dim drv As DataRow

        Try
            ' Rows(0) throws when the SELECT found nothing, so a missing part is reported here and
            ' the delete never runs.
            drv = tabParts.Rows(0)
            cmd.ExecuteNonQuery()
            drv.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try

        Try
            da.Update(tabParts)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Closing the connection and restoring the cursor here covers both the success and the
            ' failure of the adapter update.
            cn.Close()
            Me.Cursor = Cursors.Default
        End Try

        DeletedOK = True

        DelPart = DeletedOK
    End Function


    ''' <summary>
    ''' AddingNew fires before the new item becomes current; this flag lets the CurrentChanged that
    ''' follows know to call AddPart.
    ''' </summary>
    Private Sub bsInventory_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsInventory.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsInventory_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInventory.CurrentChanged
        If AddingRecord Then AddPart()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' Without a current row there is nothing to return, so the dialog stays open.
        If bsInventory.Count < 1 Then Exit Sub
        If HasChanges Then
            If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        ' Answering Yes discards the flag without saving; this method never calls SaveChanges.
        HasChanges = False
        Dim drv As DataRowView = bsInventory.Current
        Dim ItemID As Integer = drv("PartCnt")

        Dim ItemDesc As String = ""

        ' Builds the display label from whichever parts are not null; Reference "R1", PartNo "PN"
        ' and Description "Bolt" give "[R1] PN - Bolt".
        If Not IsDBNull(drv("Reference")) Then ItemDesc = ItemDesc & "[" & Trim(drv("Reference")) & "] "
        If Not IsDBNull(drv("PartNo")) Then ItemDesc = ItemDesc & Trim(drv("PartNo")) & " - "
        If Not IsDBNull(drv("Description")) Then ItemDesc = ItemDesc & Trim(drv("Description"))
        Dim SortItem As String = drv("Description").ToString()
        ' The caller reads the results from these Tag values: the PartCnt from the form, the
        ' Description from btnAccept and the composed label from btnCancel. Hide keeps the form
        ' alive so they stay readable.
        Me.Tag = ItemID
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        btnAccept.Tag = SortItem
        btnCancel.Tag = ItemDesc
        Me.Hide()
    End Sub

    Private Sub btnCheckReference_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
        Dim drv As DataRowView
        Dim strID As String
        Dim blnUnique As Boolean
        If bsInventory.Count < 1 Then Exit Sub
        drv = bsInventory.Current
        ' Checks the text box value, which may differ from the bound value when it has not yet
        ' been saved.
        strID = Trim(txtReference.Text)
        If strID = "" Then
            MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The current part's PartCnt is passed so the part does not count as a match against
        ' itself.
        blnUnique = UniqueReference(strID, drv("PartCnt"))
        If blnUnique Then
            MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Returns True unless another Inventory row has the same Reference. A failure to open the
    ''' connection also leaves True, shown as an error only when GiveFeedback is set.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal PartUID As Integer, Optional ByVal GiveFeedback As Boolean = True) As Boolean
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim dr As OleDbDataReader
        Dim strSelectCmd As String
        Dim cConnect As String

        UniqueReference = True

        ' OleDb binds "?" placeholders by position, so the parameters must be added in this order:
        ' PartCnt first, then Reference.
        strSelectCmd = "SELECT * FROM Inventory WHERE PartCnt <> ? AND Reference = ? ORDER BY Description"
        cConnect = connMain
        ' create connection and command
        cn = New OleDbConnection(cConnect)
        Try
            cn.Open()
        Catch ex As Exception
            If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        cmd = New OleDbCommand(strSelectCmd, cn)
        cmd.Parameters.AddWithValue("PartCnt", PartUID)
        cmd.Parameters.AddWithValue("Reference", IDtoCheck)
        dr = cmd.ExecuteReader()
        If dr.HasRows Then UniqueReference = False
        dr.Close()
        cn.Close()
    End Function

    Private Sub btnAutoID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoID.Click
        Dim drv As DataRowView
        Dim PartNo As String
        Dim PartCount As Integer
        Dim strCleanID As String
        Dim strNumber As String
        Dim ID As Integer
        Dim blnFound As Boolean
        If Trim(txtReference.Text) <> "" Then
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If

        drv = bsInventory.Current
        ID = drv("PartCnt")
        PartCount = 0
        ' Candidates are the cleaned description followed by a five-digit counter; for a prefix P
        ' the tries are P00001, P00002 and so on, stopping at the first one no other part uses.
        strCleanID = CleanReference(txtDescription.Text)

        PartCount = 0
        Do
            PartCount = PartCount + 1
            strNumber = Format(PartCount, "00000")
            PartNo = strCleanID & strNumber
            blnFound = UniqueReference(PartNo, ID, False)
            If blnFound Then
                Exit Do
            End If
            ' The test comes after the check, so the final try is the six-digit 100000. If every
            ' try is taken, the last candidate is still written to the box.
            If PartCount > 99999 Then Exit Do
        Loop

        txtReference.Text = PartNo
        HasChanges = True
    End Sub


    Private Sub bsInventory_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsInventory.PositionChanged
        If bsInventory.Position < 0 Then
            lblCurrentRecord.Text = "No Current Record"
        Else
            Dim drv As DataRowView = bsInventory.Current
            ' A null Description leaves the label showing the previous record's text.
            If Not IsDBNull(drv("Description")) Then lblCurrentRecord.Text = drv("Description")
        End If
    End Sub

    Private Sub txtReference_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReference.KeyPress
        ' Any key press counts as an edit, even one that leaves the text unchanged.
        HasChanges = True
    End Sub

    Private Sub txtDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescription.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtManufacturer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtManufacturer.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtPartNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPartNo.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtVendor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendor.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtInStockQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInStockQty.KeyPress
        HasChanges = True
    End Sub


    ''' <summary>
    ''' Loads the non-null QItem values of one ItemType into the combo in QItem order. Items are
    ''' cleared first, so calling it again does not duplicate entries. If the connection fails, the
    ''' combo keeps its old items.
    ''' </summary>
    Private Sub FillQuickAssignCombo(ByVal cbo As ComboBoxEdit, ByVal QuickAssignType As Integer)
        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim dr As OleDbDataReader
        Dim strSelectCmd As String

        ' QuickAssignType is an Integer, so the text added to the query is only digits.
        strSelectCmd = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickAssignType.ToString & " ORDER BY QItem"
        Dim cConnectString As String = connMain
        ' create connection and command
        cn = New OleDbConnection(cConnectString)
        Try
            cn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FillQuickAssignCombo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        cmd = New OleDbCommand(strSelectCmd, cn)
        dr = cmd.ExecuteReader()
        cbo.Properties.Items.Clear()
        ' If we have rows, put the quick assigns in
        If dr.HasRows Then
            While dr.Read
                If Not IsDBNull(dr("QItem")) Then cbo.Properties.Items.Add(dr("QItem"))
            End While
        End If
        dr.Close()
        cn.Close()
    End Sub


    Private Sub ckActiveOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckActiveOnly.CheckedChanged
        ' Unchecking removes every filter, not just this one.
        If ckActiveOnly.Checked Then
            bsInventory.Filter = "Discontinue <> 'True'"
        Else
            bsInventory.RemoveFilter()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        ' Toggles the grid's built-in filter row to match the checkbox.
        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub gridInventory_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridInventory.DoubleClick
        tabControl.SelectedTabPage = tabDetails
    End Sub

    Private Sub gridInventory_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridInventory.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' MousePosition is in screen coordinates, which is what ShowPopup places the menu by.
            GridPopupMenu.ShowPopup(Control.MousePosition)
        End If
    End Sub

    Private Sub rbGridPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        ' Print preview requires the grid's printing support; without it the user gets a message
        ' and nothing opens.
        If Not gridInventory.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If


        ' Opens the Preview window.
        gridInventory.ShowPrintPreview()
    End Sub

    Private Sub rbGridReset_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim msg As String
        ' WE MUST GIVE THEM A WAY TO RESTORE DEFAULT SETTINGS
        msg = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf & _
            "WARNING: Any customization will be lost."
        If MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Only writes the flag; the default layout appears at the next form load, when the
            ' saved layout is skipped.
            SaveSetting("Maintenance Coordinator", "PartsLookup", "MainGrid", "RESET")
            msg = "The default layout will be restored the next time the module is started. Be sure to save it after it loads."
            MessageBox.Show(msg, "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbGridSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' Overwrites the layout that frmPartsLook_Load restores while the setting is "RELOAD".
        gridInventory.MainView.SaveLayoutToRegistry(regKey)

        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Sends every pending added, modified and deleted Inventory row in MCMainDataSet to the
    ''' database through commands built from SELECT * FROM Inventory.
    ''' </summary>
    Private Sub SaveChanges()
        ' Commits the edit in progress from the bound controls into the row before the adapter
        ' reads the row states.
        bsInventory.EndEdit()

        Dim strSQL As String
        Dim oleAdapter As OleDbDataAdapter
        Dim cBuild As OleDbCommandBuilder

        strSQL = "SELECT * FROM Inventory"
        oleAdapter = New OleDbDataAdapter(strSQL, cConnString)

        cBuild = New OleDbCommandBuilder(oleAdapter)
        Try
            bsInventory.EndEdit()
            oleAdapter.UpdateCommand = cBuild.GetUpdateCommand()
            oleAdapter.DeleteCommand = cBuild.GetDeleteCommand()
            oleAdapter.InsertCommand = cBuild.GetInsertCommand()
            oleAdapter.Update(MCMainDataSet, "Inventory")
        Catch ex As Exception
            ' Rethrown so the navigator's EndEdit handler shows the message and leaves HasChanges
            ' set.
            Throw
        End Try
    End Sub

    Private Sub dataInventory_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dataInventory.DoubleClick
        tabControl.SelectedTabPage = tabDetails
    End Sub
End Class
