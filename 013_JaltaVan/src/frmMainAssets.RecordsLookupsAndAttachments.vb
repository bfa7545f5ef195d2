' Handles the asset form's record work on the bsAssets binding source: the ribbon's add, delete,
' post and cancel buttons all pass a fixed action string to dataActions, which either asks first
' or commits through the Equipment table adapter. UniqueReference queries the Equipment or
' Assemblies table over OleDb, and the auto-reference button uses it in a loop to find a free
' numbered suffix. The quick-lookup, employee and vendor buttons open lookup dialogs and copy the
' chosen value into a bound control. Attachments rely on shared state: AddingNew sets
' AddingRecord, and the position change that follows opens the link dialog once. Also covers the
' ModSettings user-field captions, depreciation, and copying the reference to the barcode.
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports zalsaRex.clsLookups
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Dispatches on an exact, case-sensitive action name: "Remove", "AddNew", "EndEdit" or
    ''' "CancelEdit". Any other string shows an error box and does nothing.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        ' With an empty list, every action except AddNew stops here. The reads of the current row
        ' below therefore run only when a row exists.
        If bsAssets.Count < 1 And dAction <> "AddNew" Then Exit Sub
        Dim ThisRowView As DataRowView = bsAssets.Current
        Dim ID As Integer = -1
        Dim Desc As String = "Unknown"
        Dim Msg As String = ""
        ' ID stays -1 and Desc stays "Unknown" when the list is empty, and only AddNew can reach
        ' this point in that state.
        If bsAssets.Count > 0 Then
            ID = ThisRowView("EquipID")
            If IsDBNull(ThisRowView("Description")) = False Then
                ' Keeps the confirmation short. A 250-character description shows only its first
                ' 100 characters.
                Desc = Mid$(ThisRowView("Description"), 1, 100)
            End If
            ' The message is built for every action that has a row, but only the Remove branch
            ' shows it.
            Msg = "Do you really want to delete the selected record?" & vbNewLine & vbNewLine & Desc
        End If
        If dAction = "Remove" Then
            ' Button2 is the default button, so pressing Enter answers No and keeps the record.
            If MessageBox.Show(Msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                ' The ID was read while this row was current. The delete call gets it before
                ' RemoveCurrent drops the row from the binding source.
                DeleteAssetRecord(ID)
                bsAssets.RemoveCurrent()
                Me.Cursor = Cursors.Default
            End If
        ElseIf dAction = "AddNew" Then
            Dim Result As Integer = MessageBox.Show("Do you want to add a new asset record?", "New Equipment", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If Result = DialogResult.Cancel Then
                Me.Cursor = Cursors.Default
                Exit Sub
            ElseIf Result = DialogResult.Yes Then
                AddNewAsset()
            End If
        ElseIf dAction = "EndEdit" Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' When AllowUpdate is false, nothing is committed or saved here, and the pending
                ' edit stays in the binding source.
                If AllowUpdate Then
                    ' EndEdit pushes the bound controls' pending values into the DataTable row.
                    ' Without it, the adapter's Update would not see the current edit.
                    bsAssets.EndEdit()
                    Me.taAssets.Update(Me.MCMainDataSet.Equipment)
                    ' Runs only after the table update succeeded, because an exception from Update
                    ' jumps straight to the Catch and skips it.
                    SaveSpecials()
                End If
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
            End Try
        ElseIf dAction = "CancelEdit" Then
            ' Discards the pending edit on the current row and restores the values it had before
            ' editing.
            bsAssets.CancelEdit()

        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Appends a row with default values and saves it at once. It then refills the table so the row
    ''' comes back from the database, and tries to select that row again for editing.
    ''' </summary>
    Private Sub AddNewAsset()
        Dim rowView As DataRowView
        Try
            ' AddNew returns the new row view, and IndexOf turns it into a position, so the new
            ' row becomes current.
            bsAssets.Position = bsAssets.IndexOf(bsAssets.AddNew())
            Dim TempPosition As Integer
            rowView = bsAssets.Current
            rowView("Description") = "New Asset"
            rowView("InService") = True
            rowView("UseMeter") = False
            rowView("IsVehicle") = False
            rowView("IsSub") = False
            rowView("Selected") = False
            ' The position is kept because Fill reloads the whole table, and the row now at this
            ' index may no longer be the new one.
            TempPosition = bsAssets.Position
            bsAssets.EndEdit()
            taAssets.Update(Me.MCMainDataSet.Equipment)
            taAssets.Fill(Me.MCMainDataSet.Equipment)
            bsAssets.Position = TempPosition
            rowView = bsAssets.Current
            ' If the row at the saved index is not the new one, Find selects the first row whose
            ' Description is "New Asset". If an older record still has that description, that
            ' record is the one selected.
            If rowView("Description") <> "New Asset" Then bsAssets.Position = bsAssets.Find("Description", "New Asset")
            ' Switches to the second tab page and focuses the description so the placeholder text
            ' can be replaced straight away.
            TabControl.SelectedTabPageIndex = 1
            txtDescription.Focus()
            lblCurrentRecord.Caption = "New Asset"
            rowView = bsAssets.Current
        Catch ex As Exception
            ' AddingAsset is cleared on both the error path and the normal path.
            AddingAsset = False
            Dim Msg As String = "Add New Record Error" & vbNewLine & vbNewLine & ex.Message
            Msg = "Adding New Asset Error:" & vbNewLine
            Msg &= ex.Message & vbNewLine & vbNewLine
            Msg &= "Module: ucEquipmemt" & vbNewLine
            Msg &= "Routine: AddNewAsset"
            MessageBox.Show(Msg, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default
        AddingAsset = False
    End Sub

    ''' <summary>
    ''' Allows thr selection of any special values required by the module
    ''' </summary>
    Private Sub rbModuleSettings_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialLists.ItemClick
        ' Opening the special fields list needs edit rights.
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        ' The form's default instance is shown modally and then disposed, so the next click gets a
        ' fresh instance.
        frmSpecialFields.ShowDialog()
        frmSpecialFields.Dispose()
    End Sub

#Region "Move Record Routines"

    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsAssets.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsAssets.MovePrevious()
    End Sub

    Private Sub rbMoveNext_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsAssets.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsAssets.MoveLast()
    End Sub

    ''' <summary>
    ''' Refreshes the "Record x of y" caption and enables the navigation buttons. Example: position
    ''' 0 of 5 shows "Record 1 of 5", disables First/Previous and enables Next/Last; position 4
    ''' disables Next/Last instead.
    ''' </summary>
    Private Sub UpdateDataControl()
        '  Update the record data control
        Dim CurrRecord As Integer = bsAssets.Position + 1
        lblRecordxOFx.Caption = "Record " & CurrRecord.ToString & " of " & bsAssets.Count.ToString
        ' With no rows, Position is -1, so the caption reads "Record 0 of 0" and every navigation
        ' and edit button is disabled.
        If bsAssets.Count > 0 Then
            If CurrRecord < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If
            If CurrRecord >= bsAssets.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If
            rbDBCancelChanges.Enabled = True
            rbDBDelete.Enabled = True
            rbDBPostChanges.Enabled = True
        Else
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBDelete.Enabled = False
            rbDBCancelChanges.Enabled = False
            rbDBDelete.Enabled = False
            rbDBPostChanges.Enabled = False
        End If
    End Sub

#End Region

#Region " Data Action Routines "
    ''' <summary>
    ''' Adds a new record to the data grid
    ''' </summary>
    Private Sub rbDBAddNew_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        ' Each ribbon data button routes through dataActions with its fixed action string.
        dataActions("AddNew")
    End Sub

    Private Sub rbDBDelete_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBPostChanges_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPostChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub

#End Region

    ''' <summary>
    ''' Returns True only when no other record uses the reference. It returns False for an ID below
    ''' 0, a blank reference, a failed connection, a read error or any match. GiveFeedback controls
    ''' whether these cases show a message box.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal ID As Integer,
                                     Optional ByVal GiveFeedback As Boolean = True, Optional ByVal IsSub As Boolean = False) As Boolean
        UniqueReference = False
        If ID < 0 Then
            If GiveFeedback Then MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        If Trim(IDtoCheck) = "" Then
            If GiveFeedback Then MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        Dim MainConnection As OleDbConnection
        Dim MainCommand As OleDbCommand
        Dim MainConnectionString As String
        ' OleDb matches ? placeholders by position. The parameters must be added in the order
        ' Reference then EquipID, and the names given to AddWithValue play no part.
        Dim strSQL As String = "SELECT * FROM Equipment WHERE Reference = ? AND EquipID <> ?"
        Dim ValueColumn As String = "EquipID"
        If IsSub Then
            ' The Assemblies query has no ID filter, so rows belonging to the record being checked
            ' are skipped by the key comparison in the read loop instead.
            strSQL = "SELECT * FROM Assemblies WHERE Reference = ?"
            ValueColumn = "AssemblyID"
        End If
        MainConnectionString = MainConnect()
        MainConnection = New OleDbConnection(MainConnectionString)
        ' The Finally disposes the connection on every exit, including each Exit Function inside
        ' it.
        Try
        Try
            MainConnection.Open()
        Catch ex As Exception
            If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        MainCommand = New OleDbCommand(strSQL, MainConnection)
        MainCommand.Parameters.AddWithValue("@Reference", IDtoCheck)
        ' The Assemblies query has a single placeholder, so the ID parameter is added only for
        ' equipment.
        If Not IsSub Then MainCommand.Parameters.AddWithValue("@EquipID", ID)
        Dim MainReader As OleDbDataReader = MainCommand.ExecuteReader()
        If MainReader.HasRows Then
            Try
                While MainReader.Read()
                    ' Stops at the first row whose key differs from ID, and the function returns
                    ' its default False. Example: checking a reference for assembly 12 ignores a
                    ' row with AssemblyID 12 but returns False on a row with 15.
                    If MainReader.Item(ValueColumn) <> ID Then
                        MainReader.Close()
                        Exit Function
                    End If
                End While
            Catch ex As Exception
                If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End Try
        End If
        MainReader.Close()
        ' Reaching this point means either no rows came back or every row had the checked record's
        ' own key.
        Return True
        Finally
            MainConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Builds a reference from CleanReference of the description plus a five-digit counter, and the
    ''' first candidate that UniqueReference accepts is used.
    ''' </summary>
    Private Sub btnAutoReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAutoReference.Click
        If Trim(txtReference.Text) <> "" Then
            ' Any answer except Yes, whether No or Cancel, keeps the existing reference.
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        End If
        Dim ThisRowView As DataRowView = bsAssets.Current
        Dim TempReference As String
        Dim CheckRef As String
        Dim BaseReference As String
        ' AssetUID is passed as the record's own ID, so the asset's current reference does not
        ' count as a clash.
        Dim ID As Integer = AssetUID
        Dim RefCount As Integer = 0

        BaseReference = CleanReference(txtDescription.Text)
        RefCount = 0
        Do
            RefCount += 1
            ' Pads the counter to five digits. If the cleaned description is "PUMP", the first
            ' candidate is "PUMP00001", then "PUMP00002", and so on.
            TempReference = Format(RefCount, "00000")
            CheckRef = BaseReference & TempReference
            ' Feedback is off, so a connection failure is silent. UniqueReference then returns
            ' False on every pass, and the loop runs until the counter limit.
            If UniqueReference(CheckRef, ID, False, False) Then Exit Do
            ' Stops after counter 100000. At that point CheckRef holds the base plus "100000",
            ' which UniqueReference did not accept.
            If RefCount > 99999 Then Exit Do
        Loop
        txtReference.Text = CheckRef
    End Sub

    Private Sub btnCheckReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCheckReference.Click
        If bsAssets.Count <= 0 Then
            Exit Sub
        End If
        Dim ThisRowView As DataRowView = bsAssets.Current
        Dim Reference As String
        Reference = Trim(txtReference.Text)
        If Reference = "" Then
            MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Passes the current row's EquipID so the row itself is excluded. Feedback is on, so a
        ' connection or read error shows its own box before the not-unique warning.
        Dim Unique As Boolean = UniqueReference(Reference, ThisRowView("EquipID"))
        If Unique Then
            MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

#Region "Quick Lookups"
    ''' <summary>
    ''' Every quick-lookup button follows one pattern. Only a ShowQuick return of 1 copies qwkText
    ''' into the combo and refills it through FillQuickCombo, using the list number that this button
    ''' passes.
    ''' </summary>
    Private Sub btnManufacturer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnManufacturer.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Asset_Maker, "Manufacturers", False, Rt_LookEdit) = 1 Then
            cboManufacturer.Text = cLook.qwkText
            FillQuickCombo(cboManufacturer, 6602, False)
        End If
        ' Releases the lookup object. Each click creates a new one.
        cLook = Nothing
    End Sub

    Private Sub btnClassification_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClassification.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Gen_Class, "Classifications", False, Rt_LookEdit) = 1 Then
            cboClassification.Text = cLook.qwkText
            FillQuickCombo(cboClassification, 20, False)
        End If
        cLook = Nothing
    End Sub

    Private Sub btnLeaseCompany_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLeaseCompany.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Asset_LeaseCo, "Lease Companies", False, Rt_LookEdit) = 1 Then
            cboLeaseCompany.Text = cLook.qwkText
            FillQuickCombo(cboLeaseCompany, 4034, False)
        End If
        cLook = Nothing
    End Sub

    Private Sub btnLocation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocation.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Gen_Location, "Locations", False, Rt_LookEdit) = 1 Then
            cboLocation.Text = cLook.qwkText
            FillQuickCombo(cboLocation, 10, False)
        End If
        cLook = Nothing
    End Sub

    Private Sub btnBuilding_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuilding.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Asset_Building, "Buildings", False, Rt_LookEdit) = 1 Then
            cboBuilding.Text = cLook.qwkText
            FillQuickCombo(cboBuilding, 4014, False)
        End If
        cLook = Nothing
    End Sub

    Private Sub btnRoom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRoom.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Asset_Room, "Rooms", False, Rt_LookEdit) = 1 Then
            cboRoom.Text = cLook.qwkText
            FillQuickCombo(cboRoom, 4016, False)
        End If
        cLook = Nothing
    End Sub

    Private Sub btnAccount_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAccount.Click
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowQuick(MainConnect(), Quick_Type.Asset_Account, "Accounts", False, Rt_LookEdit) = 1 Then
            cboAccount.Text = cLook.qwkText
            FillQuickCombo(cboAccount, 4008, False)
        End If
        cLook = Nothing
    End Sub


#End Region

#Region " Attachment Routines "

    ''' <summary>
    ''' Does nothing while the asset list is empty. For Remove, Handled is set so the navigator does
    ''' not delete the row itself; RemoveAttachment checks rights and asks first. For EndEdit,
    ''' Handled stays false, so the navigator's own end-edit still happens.
    ''' </summary>
    Private Sub dataAttachments_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAttachments.ButtonClick
        If bsAssets.Count < 1 Then Exit Sub
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            RemoveAttachment()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveAttachments()
        End If
    End Sub

    Private Sub AddAttachment()
        ' This runs only straight after a navigator append, which sets AddingRecord; the flag is
        ' cleared first, so the position changes of the save below do not open the dialog again.
        If Not AddingRecord Then Exit Sub
        AddingRecord = False
        ' Opens the document-link dialog with "New" and an empty path as its starting values.
        Dim Links As New drabeRex.clsDocs
        ' Only a return of 1 fills the row. Otherwise the blank appended row stays in
        ' bsAttachments unsaved.
        If Links.ShowLinks("New", "") = 1 Then
            Try
                Dim rowView As DataRowView = bsAttachments.Current
                rowView("Path") = Links.LinkPath
                rowView("Description") = Links.LinkDescription
                ' ParentID and ModuleNo tie the attachment to the current asset and to this
                ' module.
                rowView("ParentID") = AssetUID
                rowView("ModuleNo") = ModuleID
                ' When AllowUpdate is false, the filled row stays a pending change in the binding
                ' source.
                If AllowUpdate Then
                    bsAttachments.EndEdit()
                    Me.taAttachments.Update(Me.MCMainDataSet.Attachments)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        Links = Nothing
        AddingRecord = False
    End Sub

    Private Sub RemoveAttachment()
        If bsAttachments.Count < 1 Then Exit Sub
        If Rt_Delete = False Then NotAllowed() : Exit Sub
        Dim rowView As DataRowView = bsAttachments.Current
        ' The key and path are read first, because once RemoveCurrent runs this row view is no
        ' longer in the list.
        Dim ID As Integer = rowView("AttachCnt")
        Dim Desc As String = Mid$(rowView("Path"), 1, 100)
        Dim Msg As String
        Msg = "Do you really want to delete the selected attachment?" & vbNewLine & vbNewLine & Desc

        Try
            If MessageBox.Show(Msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                ' The row leaves the binding source first, and then DeleteAttachment receives the
                ' saved AttachCnt.
                bsAttachments.RemoveCurrent()
                DeleteAttachment(ID)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Attachment Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Fires when the attachments navigator appends a row. The flag it sets is consumed by the next
    ''' position change.
    ''' </summary>
    Private Sub bsAttachments_AddingNew1(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAttachments.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsAttachments_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAttachments.PositionChanged
        ' The append moves the position onto the new row, which triggers AddAttachment once for
        ' that row.
        If AddingRecord Then AddAttachment()
    End Sub

    ''' <summary>
    ''' Needs edit rights and an attachment row. The dialog opens prefilled with the row's
    ''' description and path.
    ''' </summary>
    Private Sub btnEditAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEditAttachment.Click
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        If bsAttachments.Count < 1 Then Exit Sub
        Dim Links As New drabeRex.clsDocs
        Dim rowView As DataRowView = bsAttachments.Current

        ' An accepted dialog writes the new values into the row, but nothing is saved here. The
        ' change stays pending until an end edit is posted, for example through the navigator.
        If Links.ShowLinks(rowView("Description"), rowView("Path")) = 1 Then
            rowView("Path") = Links.LinkPath
            rowView("Description") = Links.LinkDescription
            rowView("ParentID") = AssetUID
        End If
        Links = Nothing
    End Sub

    Private Sub btnOpenAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpenAttachment.Click
        If bsAttachments.Count < 1 Then Exit Sub
        Dim rowView As DataRowView = bsAttachments.Current
        ' The stored path is passed unchanged to LaunchApp.
        Dim AppPath As String = rowView("Path")
        LaunchApp(AppPath)
    End Sub

#End Region

    Private Sub btnMechanic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMechanic.Click
        Dim cLook As New zalsaRex.clsLookups
        ' A return of 1 copies the chosen employee's name into the assigned-to text box.
        If cLook.ShowEmployees(MainConnect(), Rt_LookEdit, False, "") = 1 Then
            txtAssignedTo.Text = cLook.recName
        End If
    End Sub

#Region "User Fields"

    ''' <summary>
    ''' Reads the ModSettings row for module '4000' and uses it to caption the user-field group and
    ''' eight labels.
    ''' </summary>
    Private Sub SetUserFields()
        Dim rReader As OleDbDataReader
        Dim strSQL As String = "SELECT * FROM ModSettings WHERE ModuleNo = '4000'"
        rReader = MainDataReader(strSQL)
        If Not rReader.HasRows Then
            rReader.Close()
            ' If the row is missing, CreateSettings is called and the query runs once more. If
            ' there are still no rows, the captions keep their current text.
            CreateSettings()
            rReader = MainDataReader(strSQL)
        End If
        If rReader.HasRows Then
            rReader.Read()
            groupUserFields.Text = rReader("UserGroup")
            lblUser1.Text = rReader("User1")
            lblUser2.Text = rReader("User2")
            lblUser3.Text = rReader("User3")
            lblUser4.Text = rReader("User4")
            lblUser5.Text = rReader("User5")
            lblUser6.Text = rReader("User6")
            lblUser7.Text = rReader("User7")
            lblUser8.Text = rReader("User8")
        End If
        rReader.Close()
    End Sub

    ''' <summary>
    ''' Uses the same ModSettings row as SetUserFields, but copies the group title and nine titles,
    ''' User1 to User9, into the current asset row. A current asset row must exist for this to work.
    ''' </summary>
    Private Sub AssignUserFields()
        Dim rowView As DataRowView = bsAssets.Current
        Dim rReader As OleDbDataReader
        Dim strSQL As String = "SELECT * FROM ModSettings WHERE ModuleNo = '4000'"
        rReader = MainDataReader(strSQL)
        If Not rReader.HasRows Then
            rReader.Close()
            CreateSettings()
            rReader = MainDataReader(strSQL)
        End If
        If rReader.HasRows Then
            rReader.Read()
            rowView("GrpTitle") = rReader("UserGroup")
            rowView("Title1") = rReader("User1")
            rowView("Title2") = rReader("User2")
            rowView("Title3") = rReader("User3")
            rowView("Title4") = rReader("User4")
            rowView("Title5") = rReader("User5")
            rowView("Title6") = rReader("User6")
            rowView("Title7") = rReader("User7")
            rowView("Title8") = rReader("User8")
            rowView("Title9") = rReader("User9")
        End If
        rReader.Close()
    End Sub

#End Region

#Region "Vendor procs"
    Private Sub btnVendor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVendor.Click
        AssignVendor()
    End Sub

    Private Sub AssignVendor()
        ' Needs an asset row and edit rights. The wait cursor is cleared again at the end.
        If bsAssets.Count < 1 Then Exit Sub
        If Rt_Edit = False Then NotAllowed() : Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim cLook As New zalsaRex.clsLookups
        If cLook.ShowVendors(MainConnect, Rt_LookEdit, False) = 1 Then
            ' The company name is shown in the text box, and the vendor's UID is kept in its Tag.
            txtVendor.Text = cLook.recCompany
            txtVendor.Tag = cLook.recUID
            ' Tag has no change event, so its binding is written here (Mono's EndEdit reads none back).
            txtVendor.DataBindings("Tag").WriteValue()
        End If
        cLook = Nothing
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Do Depreciation"
    Private Sub btnAppraisal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAppraisal.Click
        ' Needs an asset row and edit rights.
        If bsAssets.Count <= 0 Then Exit Sub
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        Dim CurrentValue As String
        Dim AssetPurchased As Double
        Dim YrsOwned As Short
        ' DateDiff with DateInterval.Year counts calendar-year boundaries crossed, not full years.
        ' A purchase in December with a click the following January counts 1.
        YrsOwned = DateDiff(DateInterval.Year, datePurchase.EditValue, Now)

        ' A purchase earlier in the same calendar year gives 0, which is raised to 1 year here.
        If YrsOwned < 1 Then YrsOwned = 1
        AssetPurchased = 0
        ' A non-numeric original value is treated as 0 rather than stopping the calculation.
        If IsNumeric(txtOriginalValue.Text) = True Then
            AssetPurchased = CDbl(txtOriginalValue.Text)
        End If

        ' Val reads only the leading number: "5 yrs" becomes 5, and a blank box becomes 0. The
        ' method combo is passed as the control itself.
        CurrentValue = modAssets.AssetDepreciation(AssetPurchased, cboMethod, Val(txtSalvageValue.Text), Val(txtUsefulLife.Text), YrsOwned)
        ' A blank result leaves the appraised value unchanged.
        If Trim(CurrentValue) <> "" Then
            txtAppraisedValue.Text = CurrentValue
        End If
    End Sub

#End Region

#Region "Barcode Calls"

    ''' <summary>
    ''' Needs edit rights and an asset row. The row's Reference is copied into the barcode text box,
    ''' and a DBNull reference shows a message instead.
    ''' </summary>
    Private Sub btnBarcodeGetSerial_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBarcodeGetSerial.Click
        If Rt_Edit = False Then NotAllowed() : Exit Sub
        If bsAssets.Count <= 0 Then Exit Sub
        Dim rowView As DataRowView = bsAssets.Current
        If Not IsDBNull(rowView("Reference")) Then
            txtBarcode.Text = rowView("Reference").ToString
        Else
            MessageBox.Show("The Reference id has not be set. Action could not be completed.", "Retreive Reference", MessageBoxButtons.OK)
        End If
    End Sub

#End Region

End Class
