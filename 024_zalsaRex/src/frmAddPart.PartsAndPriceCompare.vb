' Drives an inventory part picker and editor. The inventory binding source fills the detail boxes,
' a picklist accept hands the chosen part's PartCnt back through Tag, and a vendor-comparison tab
' adds rows to a second binding source. Callers choose the mode first with LoadandConnect,
' LoadNormalDialog or LoadDetailsOnly, each of which hides or locks controls. The AddingNew and
' CurrentChanged handlers use the AddingRecord and AddingCompare flags to tell a freshly appended
' row from ordinary navigation. Reference checks and row deletes open their own OleDb connections
' from the saved connect setting, falling back to the main connection string.
Imports System.Data.OleDb

Partial Public Class frmAddPart
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the mode before the form is shown. Read-only hides the edit buttons on both navigators
    ''' and disables the two detail groups. Lookup-only hides the details and compare tabs. In every
    ''' mode the list starts with the same discontinued filter that ckActiveOnly applies when
    ''' checked.
    ''' </summary>
    Public Sub LoadandConnect(ByVal dialogReadOnly As Boolean, Optional ByVal LookupOnly As Boolean = False)

        If dialogReadOnly = True Then
            'make many items readonly
            With Me.dataParts.Buttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With
            With Me.dataCompare.Buttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With
            Me.grpDetails.Enabled = False
            Me.grpInvControl.Enabled = False
        End If

        If LookupOnly = True Then
            Me.tabDetails.PageVisible = False
            Me.tabCompare.PageVisible = False
        End If

        Me.bsInventory.Filter = "Discontinue <> 'True'"
    End Sub

    Private Sub ShowSelected()
        'Load ComboBoxes

        If bsInventory.Position < 0 Then Exit Sub

        ' The Position check above ensures Current is a row before the cast.
        Dim drv As DataRowView = CType(bsInventory.Current, DataRowView)
        ' Description and Manufacturer are joined with " - ". For example, "Filter" and "Maker"
        ' give "Filter - Maker", a null Description gives " - Maker", and a null Manufacturer
        ' leaves only the description.
        Dim mydesc As String = ""

        If Not IsDBNull(drv("Description")) Then mydesc = drv("Description")
        If Not IsDBNull(drv("Manufacturer")) Then mydesc += " - " + drv("Manufacturer")

        Me.txtPartDescription.Text = mydesc
        ' Every column gets its own DBNull check, so a missing value blanks the box instead of
        ' failing on the conversion to text.
        If Not IsDBNull(drv("Reorder")) Then
            Me.txtOrderQty.Text = drv("Reorder")
        Else : Me.txtOrderQty.Text = ""
        End If

        If Not IsDBNull(drv("PartNo")) Then
            Me.txtPartNumber.Text = drv("PartNo")
        Else
            Me.txtPartNumber.Text = ""
        End If

        If Not IsDBNull(drv("UnitPrice")) Then
            ' EditValue takes the stored value as it is, while the null branch clears Text
            ' instead.
            Me.txtUnitCost.EditValue = drv("UnitPrice")
        Else : Me.txtUnitCost.Text = ""
        End If

        If Not IsDBNull(drv("Account")) Then
            Me.cboAccount.Text = drv("Account")
        Else : Me.cboAccount.Text = ""
        End If

        If Not IsDBNull(drv("UnitType")) Then
            Me.cboPartUnitType.Text = drv("UnitType")
        Else : Me.cboPartUnitType.Text = ""
        End If

    End Sub


    Private Sub bsParts_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInventory.PositionChanged
        ' PositionChanged refreshes the boxes on every move. CurrentChanged also calls
        ' ShowSelected for rows that aren't new, so one move can refill them twice.
        ShowSelected()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        'picklist is drawing from Inventory table. User signals return on current selection in picklist 
        If bsInventory.Current Is Nothing Then Exit Sub
        Dim rowview As DataRowView = CType(bsInventory.Current, DataRowView)
        Dim intSelection As Integer = rowview("PartCnt")
        Me.Tag = intSelection
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub


    Private Sub btnCheckReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
        ' With no rows, Current is Nothing and the PartCnt lookup below would fail.
        If bsInventory.Count < 1 Then Exit Sub

        Dim rowview As DataRowView = CType(bsInventory.Current, DataRowView)
        ' The check runs against the database, not the bound rows, so unsaved references in other
        ' rows are not seen.
        Dim strRef As String = Trim(txtReference.Text)

        If strRef = "" Then
            MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", _
                            "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The current row's PartCnt is passed so that its own stored reference isn't counted as a
        ' clash. After a connection or read error, UniqueReference has already shown its own
        ' message box, and the NOT unique warning then appears as well.
        If UniqueReference(strRef, rowview("PartCnt"), True) = True Then
            MessageBox.Show("The 'Reference' is unique. No other matches were found.", _
                            "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", _
                            "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when no record other than ID holds the reference. An empty key, a
    ''' blank reference, a failed connection, a read error or a match on another record all give
    ''' False, because Exit Function returns the default False.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal ID As Integer, Optional ByVal GiveFeedback As Boolean = True) As Boolean
        Dim ReturnValue As Boolean = False

        ' An ID of 0 is treated as no key, and the query never runs.
        If ID = 0 Then
            If GiveFeedback = True Then
                MessageBox.Show("There is no key element supplied to test the Reference against.", _
                            "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        ElseIf Trim(IDtoCheck) = "" Then

            If GiveFeedback = True Then
                MessageBox.Show("There is no valid 'Reference' supplied to test against.", _
                            "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else


            ' OleDb binds parameters by position, so the ? here receives the single value added
            ' below, whatever name it is given.
            Dim strSQL As String = "SELECT * FROM Inventory WHERE Reference = ?"

            ' GetSetting reads the saved value under MC, Temp, Connect and returns the main
            ' connection string setting when nothing is stored there.
            Dim strCon As String = GetSetting("MC", "Temp", "Connect", My.Settings.MCMainConnectionString)
            Dim myConnection As OleDbConnection = New OleDbConnection(strCon)

            Try 'Initialize connection and data sadapter 
                ' An open failure is reported only when GiveFeedback is set. The function then
                ' exits with the default False.
                myConnection.Open()
            Catch ex As Exception
                'should not be an error. check to make sure it is, bug out if it is  
                If GiveFeedback = True Then
                    MessageBox.Show(ex.Message, _
                                "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Exit Function
            End Try

            Dim myCommand As OleDbCommand = New OleDbCommand(strSQL, myConnection)
            myCommand.Parameters.AddWithValue("Reference", IDtoCheck)
            Dim myReader As OleDbDataReader
            myReader = myCommand.ExecuteReader()

            ' No rows means no part holds this reference yet, so control falls through to close
            ' both objects and return True.
            If myReader.HasRows = True Then

                Try
                    ' Rows carrying this record's own key are the record itself. Any row with a
                    ' different PartCnt means the reference is taken.
                    While myReader.Read 'sure to be a scattering, but check agains the current partno, which is the key
                        ' For example, checking "ABC00001" for ID 12: rows with PartCnt 12 are
                        ' skipped, and the first row with PartCnt 7 closes the reader and
                        ' connection and returns False at once.
                        If CInt(myReader("PartCnt")) <> ID Then
                            'Error, ID is not this one  
                            myReader.Close()
                            myConnection.Close()
                            Return False
                        End If
                    End While
                Catch ex As Exception
                    ' A conversion or read failure is shown when allowed. The reader and
                    ' connection are then released, and the default False is returned.
                    If GiveFeedback = True Then
                        MessageBox.Show(ex.Message, _
                                    "Check Reference ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                    myReader.Close()
                    myConnection.Close()
                    Exit Function
                End Try

            End If
            myReader.Close()
            myConnection.Close()

            ' This is reached only when no row matched or every matching row carried ID.
            ReturnValue = True '... do nothing and make no noise  
        End If
        Return ReturnValue
    End Function

    ''' <summary>
    ''' Builds a Reference from the cleaned Description text plus a five-digit counter, counting up
    ''' from 00001 until UniqueReference finds no other part holding it.
    ''' </summary>
    Private Sub btnAutoID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoID.Click
        ' Only a non-blank Reference needs confirming. Any answer but Yes, Cancel included, leaves
        ' it untouched.
        If Trim(txtReference.Text) <> "" Then
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", _
                               "Replace Reference", MessageBoxButtons.YesNoCancel, _
                               MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        Dim rowview As DataRowView = CType(bsInventory.Current, DataRowView)
        Dim strID, strCntr, strREF As String
        ' KeyID lets the current part's own stored reference count as unique, so regenerating can
        ' give back the value it already has.
        Dim KeyID As Integer = rowview("PartCnt")

        Dim intCOunter As Integer = 0

        ' CleanReference's result is the prefix. If it were "PUMP", the tries would run PUMP00001,
        ' PUMP00002 and so on.
        strREF = modLookups.CleanReference(txtDescription.Text)

        intCOunter = 0

        ' Each try opens a new connection with feedback off. A connection error therefore counts
        ' as not unique, and the loop silently moves on to the next counter.
        Do
            intCOunter += 1
            ' The counter is zero-padded to five digits, so 7 becomes "00007".
            strCntr = Format(intCOunter, "00000")
            strID = strREF & strCntr
            If UniqueReference(strID, KeyID, False) = True Then
                Exit Do
            End If
        Loop While intCOunter <= 99999

        ' The new value is only written into the box, and HasChanges marks the form as changed.
        txtReference.Text = strID

        Me.HasChanges = True

    End Sub

#Region "Detail Dialog"

    ''' <summary>
    ''' Shows a single record: the inventory source is filtered to the row whose UniqueID matches
    ''' RecID, the other tabs are hidden, and then the controls in the two detail groups are locked.
    ''' </summary>
    Public Sub LoadDetailsOnly(ByVal RecID As Guid)
        'Detail-Only is a ReadOnly view of the record with the form is originally opened.
        'show only the detail tab, put it in ReadonlyMode and remove command buttons

        'load details for RecID
        Me.bsInventory.Filter = "UniqueID = '" & RecID.ToString & "'"

        ViewOnePart()

        ' Only direct children of each group are visited. Controls nested in panels inside the
        ' groups are left as they are.
        For Each c As Control In Me.grpDetails.Controls
            SetReadOnly(c)
        Next

        For Each c As Control In Me.grpInvControl.Controls
            SetReadOnly(c)
        Next

        btnCancel.Enabled = True


    End Sub

    Private Sub SetReadOnly(ByVal ctrl As Control)
        ' DevExpress buttons are hidden and WinForms TextBoxes become read-only. Any other control
        ' type, DevExpress editors included, is left unchanged.
        If TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Then
            CType(ctrl, DevExpress.XtraEditors.SimpleButton).Visible = False
        ElseIf TypeOf ctrl Is TextBox Then
            CType(ctrl, TextBox).ReadOnly = True
        End If

    End Sub

    Private Sub ViewOnePart()
        'show and remove only what is necessary
        'view only on detail tab and remove command buttons for navigator
        Me.tabControl.TabPages(0).PageVisible = False
        Me.tabControl.TabPages(2).PageVisible = False
        ' The window height and Cancel position are fixed pixel values that go with the hidden
        ' group and button.
        Me.GroupControl1.Visible = False

        Me.btnAccept.Visible = False
        Me.Height = 480                             'orig 435
        Me.btnCancel.Location = New Point(485, 400)

    End Sub
#End Region

#Region "Delete"
    ''' <summary>
    ''' Removes the current row from the binding source only after a Yes. Nothing here writes to the
    ''' database.
    ''' </summary>
    Private Sub DeleteRecord()
        'current iPart, validate,then delete

        If bsInventory.Current Is Nothing Then Exit Sub
        Dim iPart As DataRowView = CType(bsInventory.Current, DataRowView)
        Dim intPartCnt As Integer = iPart("PartCnt")
        ' ToString avoids a conversion error when Description is DBNull, so the prompt can still
        ' be built.
        Dim strPartDesc As String = iPart("Description").ToString()
        Dim strMess As String = "Do you really want to remove the selected inventory item?" & vbCrLf & vbCrLf & strPartDesc

        Try
            If MessageBox.Show(strMess, "Warning", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Warning) = DialogResult.Yes Then
                bsInventory.RemoveCurrent()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one inventory row by PartCnt straight against the database. It fills a table with
    ''' the row's UniqueID, runs the DELETE, accepts the local row, then calls the adapter's Update.
    ''' An error in the DELETE returns False. Once the DELETE has run, True is returned even if the
    ''' Update step shows an error.
    ''' </summary>
    Private Function DelPart(ByVal Partuid As Integer) As Boolean
        Dim ReturnValue As Boolean = False
        Cursor = Cursors.WaitCursor 'WaitCursor

        Dim strCon As String = GetSetting("MC", "Temp", "Connect", My.Settings.MCMainConnectionString)

        Dim strSQL, strSQLD As String
        'part table
        strSQL = "SELECT UniqueID FROM Inventory WHERE PartCnt = '" & Partuid.ToString & "'"
        ' As with every OleDb command, the single value added below fills this placeholder by
        ' position, whatever its name.
        strSQLD = "DELETE Inventory WHERE PartCnt = @UniqueID_del"

        Dim dapart As OleDbDataAdapter = New OleDbDataAdapter(strSQL, strCon)

        Dim dtPart As DataTable = New DataTable("Inventory") 'parts
        dapart.Fill(dtPart)

        Dim myConnection As OleDbConnection
        myConnection = New OleDbConnection(strCon)
        myConnection.Open()

        Dim myCommand As OleDbCommand
        myCommand = New OleDbCommand(strSQLD, myConnection)

        myCommand.Parameters.AddWithValue("UniqueID_del", Partuid)

        'get deleted row from rows collection
        Dim drDel As DataRow = dtPart.Rows(0)
        Try
            myCommand.ExecuteNonQuery()
            ' AcceptChanges marks the local row Unchanged, so the later Update has nothing pending
            ' to send for it.
            drDel.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myConnection.Close()
            Cursor = Cursors.Default
            Exit Function
        End Try

        Try
            dapart.Update(dtPart)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Finally closes the connection and resets the cursor whether or not Update succeeded.
            myConnection.Close()
            Cursor = Cursors.Default

        End Try

        ReturnValue = True

        Return ReturnValue

    End Function


#End Region

    Private Sub bsParts_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsInventory.AddingNew
        ' AddingNew fires before the navigator's new row becomes Current. The flag tells the next
        ' CurrentChanged that this row is the blank one to set up.
        AddingRecord = True
    End Sub

    Private Sub bsParts_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInventory.CurrentChanged
        If AddingRecord = True Then
            AddPart()
        Else
            ShowSelected()
        End If
    End Sub

    Private Sub AddPart()
        ' The flag is cleared first so that later CurrentChanged events go back to ShowSelected.
        ' The new row then gets a fresh UniqueID, "New Item" and zero stock, and focus moves to
        ' the details tab for typing.
        AddingRecord = False
        Try
            Dim rowview As DataRowView = CType(bsInventory.Current, DataRowView)
            ' A fresh Guid gives the new part its UniqueID.
            rowview("UniqueID") = System.Guid.NewGuid
            rowview("Description") = "New Item"
            rowview("InStockQty") = 0
            tabControl.SelectedTabPage = tabDetails
            txtDescription.Focus()
            HasChanges = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Part Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub dataParts_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataParts.ButtonClick
        'data navigator is on tabDetail
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Remove is handled here so that DeleteRecord can ask first. HasChanges is set
            ' whatever the answer was.
            e.Handled = True
            DeleteRecord()
            Me.HasChanges = True
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            ' Append is left to the navigator itself. Its AddingNew and CurrentChanged events
            ' reach AddPart.
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                ' HasChanges is cleared only when SaveChanges doesn't throw.
                SaveChanges()
                HasChanges = False

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            ' e.Handled stays False, so the navigator still cancels the edit itself.
            HasChanges = False
        End If
    End Sub


    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        Dim frmP As New frmVendors

        If frmP.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' frmVendors gives back the vendor name in its btnAccept.Tag and the vendor ID in the
            ' form's own Tag. The ID is kept in txtVendor.Tag.
            Me.txtVendor.Text = frmP.btnAccept.Tag
            Me.txtVendor.Tag = frmP.Tag
        End If
        frmP.Dispose()

    End Sub

    Private Sub btnSelectLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectLocation.Click
        Dim frmP As New frmQuickLook

        ' The same 3020 code goes to the picker and to the combo refill below. The chosen text is
        ' set before the list is refilled.
        frmP.LoadandConnect(3020, "Quick Selection", False, False)

        If frmP.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.cboLocation.Text = frmP.Tag
            modLookups.FillQuickAssignCombo(cboLocation, 3020, True)
        End If

        frmP.Dispose()
    End Sub

    Private Sub btnSelectAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAccount.Click
        Dim frmP As New frmQuickLook

        ' The same 3030 code goes to the picker and to the refill of cboPartsAccount.
        frmP.LoadandConnect(3030, "Quick Selection", False, False)

        If frmP.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.cboPartsAccount.Text = frmP.Tag
            modLookups.FillQuickAssignCombo(cboPartsAccount, 3030, True)
        End If

        frmP.Dispose()
    End Sub


    Private Sub btnPartAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPartAccount.Click
        'Load AddPart cboPartSAccount before using
        Dim frmP As New frmQuickLook

        ' This uses the same picker as btnSelectAccount but fills cboAccount, the box that
        ' ShowSelected loads from the row's Account column.
        frmP.LoadandConnect(3030, "Quick Selection", False, False)

        If frmP.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.cboAccount.Text = frmP.Tag
            modLookups.FillQuickAssignCombo(cboAccount, 3030, True)
        End If

        frmP.Dispose()
    End Sub

    ''' <summary>
    ''' Like ViewOnePart, this hides GroupControl1 and btnAccept and sets the same size. It keeps
    ''' every tab and moves the navigator. With read-only set, it locks the same buttons and groups
    ''' as LoadandConnect.
    ''' </summary>
    Public Sub LoadNormalDialog(Optional ByVal dialogReadOnly As Boolean = False)
        'show just the primary data tabs and the OK button
        'If dialogReadOnly is True disable buttons 

        'view only on detail tab and remove command buttons for navigator
        Me.GroupControl1.Visible = False

        Me.btnAccept.Visible = False
        Me.Height = 480                             'orig 435
        Me.btnCancel.Location = New Point(485, 400)
        Me.btnAccept.Location = New Point(358, 400)

        Me.dataParts.Location = New Point(18, 412) '393

        If dialogReadOnly = True Then
            'make many items readonly
            With Me.dataParts.Buttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With
            Me.grpDetails.Enabled = False
            Me.grpInvControl.Enabled = False
        End If

        Me.btnCancel.Enabled = True
    End Sub



#Region "Compare Vendors tab"

    Private Sub dataCompare_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataCompare.ButtonClick
        ' Every button is swallowed while the inventory list is empty, because a comparison row
        ' needs a parent part.
        If bsInventory.Count < 1 Then
            e.Handled = True
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteCompare()
            Me.HasChanges = True
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            ' Append is taken over so that a vendor is chosen through AddCompare's dialog before
            ' the row exists.
            e.Handled = True
            AddCompare()
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then

            Try
                SaveCompare()
                HasChanges = False

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Exit Sub
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            HasChanges = False
        End If
    End Sub


    Private Sub bsCompare_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsParts_Compare.AddingNew
        AddingCompare = True
    End Sub

    Private Sub bsCompare_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsParts_Compare.CurrentChanged
        ' AddCompare clears AddingCompare only after a vendor is chosen, so a cancelled choice
        ' leaves the flag set.
        If AddingCompare = True Then AddCompare()
    End Sub

    ''' <summary>
    ''' Asks for a vendor first. A cancelled dialog or an empty inventory list adds nothing.
    ''' Otherwise it adds a compare row linked to the current part through ParentID and stamped with
    ''' today's date, then copies the vendor's name and ID into the edit boxes.
    ''' </summary>
    Private Sub AddCompare()
        Dim frmV As New frmVendors
        Dim VendorName As String = "New"
        Dim newID As Integer = -1

        If bsInventory.Count > 0 Then
            If frmV.ShowDialog = Windows.Forms.DialogResult.OK Then
                VendorName = frmV.btnAccept.Tag
                newID = frmV.Tag
            Else
                frmV.Dispose()
                Exit Sub
            End If
            frmV.Dispose()
        Else : Exit Sub
        End If

        AddingCompare = False
        Dim rowview As DataRowView = CType(bsInventory.Current, DataRowView)

        Try    'bsParts_Compare
            Me.bsParts_Compare.AddNew()

            Dim rowview2 As DataRowView = CType(Me.bsParts_Compare.Current, DataRowView)

            rowview2("ContactCo") = VendorName
            rowview2("ContactID") = newID
            rowview2("ParentID") = rowview("PartCnt")     'during AddNew will blank this out
            ' FormatDateTime returns the short-date string of Now, so the time of day is dropped.
            rowview2("ActDate") = FormatDateTime(Now(), DateFormat.ShortDate)
            Me.dateCompare.EditValue = FormatDateTime(Now(), DateFormat.ShortDate)
            Me.txtCompareVendor.Text = VendorName
            txtCompareVendor.Tag = newID

            bsInventory.EndEdit()

            Me.HasChanges = True 'but collection not updated yet

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Comparison Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub DeleteCompare()
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Comparison Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as DelPart for one Parts_Vendors row keyed by its Guid. It returns
    ''' False only when the DELETE itself fails.
    ''' </summary>
    Private Function DelCompare(ByVal RecGuid As Guid) As Boolean
        Dim ReturnValue As Boolean = False
        Cursor = Cursors.WaitCursor '

        Dim strCon As String = GetSetting("MC", "Temp", "Connect", My.Settings.MCMainConnectionString)

        Dim strSQL, strSQLD As String

        strSQL = "SELECT UniqueID FROM Parts_Vendors WHERE UniqueID = '" & RecGuid.ToString & "'"
        strSQLD = "DELETE Parts_Vendors WHERE UniqueID = @UniqueID_del"

        Dim dapart As OleDbDataAdapter = New OleDbDataAdapter(strSQL, strCon)

        Dim dtPart As DataTable = New DataTable("Parts_Vendors") 'parts
        dapart.Fill(dtPart)

        Dim myConnection As OleDbConnection = New OleDbConnection(strCon)
        myConnection.Open()

        Dim myCommand As OleDbCommand = New OleDbCommand(strSQLD, myConnection)

        ' The Guid fills the DELETE placeholder by position.
        myCommand.Parameters.AddWithValue("UniqueID_del", RecGuid)

        'get deleted row from rows collection
        Dim drDel As DataRow = dtPart.Rows(0)
        Try
            myCommand.ExecuteNonQuery()
            drDel.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Comparison Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myConnection.Close()
            Cursor = Cursors.Default
            Exit Function
        End Try

        Try
            dapart.Update(dtPart)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            myConnection.Close()
            Cursor = Cursors.Default

        End Try

        ReturnValue = True

        Return ReturnValue

    End Function

    Private Sub btnCompareVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompareVendor.Click
        Dim frmV As New frmVendors

        ' A vendor can be changed only when a compare row exists.
        If Me.bsParts_Compare.Count > 0 Then
            If frmV.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Only the edit boxes change here. The compare row's ContactCo and ContactID are
                ' not written.
                txtCompareVendor.Text = frmV.btnAccept.Tag
                txtCompareVendor.Tag = frmV.Tag
            End If
            frmV.Dispose()
        End If
    End Sub
#End Region

    Private Sub ckActiveOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckActiveOnly.CheckedChanged

        ' Checked restores the discontinued filter that LoadandConnect sets. Unchecked drops every
        ' filter, including the single-record UniqueID filter from LoadDetailsOnly.
        If ckActiveOnly.Checked = True Then       'hide inactive
            Me.bsInventory.Filter = "Discontinue <> 'True'"
        Else
            bsInventory.RemoveFilter()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged

        ' Shows or hides GridView1's auto-filter row to match the check box.
        Me.GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked

    End Sub

End Class
