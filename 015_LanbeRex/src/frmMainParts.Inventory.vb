' Handles the parts inventory on the main form: browsing, adding, saving and deleting Inventory
' rows through bsInventory and taInventory, and keeping the related lists (substitutes, movements,
' vendors, costs, attachments and others) filtered to the current part. Ribbon buttons pass an
' action name to dataActions, which routes it to AddNewPart, SaveInventory or the binding source's
' own remove and cancel calls. Each change of current row runs ShowAssociated, which refreshes the
' navigation buttons and child filters and sets the shared PartID field that the attachment and
' movement code later reads. Reference uniqueness is checked with a parameterized query, and the
' lookup buttons change combos only when Rt_Edit is set.
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports zalsaRex
Imports drabeRex
Imports System.ComponentModel

Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '******************************************************************************************************************************************
    '*                                                                                                                                        *
    '*  Code to handle Parts Inventory                                                                                                        *
    '*                                                                                                                                        *
    '******************************************************************************************************************************************

    Private Sub ucInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Bring in Purchase Orders
        taPurchase.Fill(Me.ZalroZaDataSet.Purchase)

        ' GetMCSet and ResetAuto run before the skin and grid setup, so whatever they prepare is
        ' in place before RefreshData loads the inventory.
        GetMCSet()
        ResetAuto()

        ' Bonus skins are registered before the skin name is read back, so a saved bonus skin name
        ' can be applied. When nothing is stored, the fallback is the text of the current default
        ' look-and-feel object.
        DevExpress.UserSkins.BonusSkins.Register()
        Dim uFixer As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", uFixer.ToString)

        ' RefreshData runs before the layouts are restored and before the sort is set, so both
        ' apply to loaded data.
        RefreshData()

        ' Restore Grid Layout
        If GetSetting("Maintenance Coordinator ACC", "Parts", "MainGrid", "RELOAD") = "RELOAD" Then GridControl1.MainView.RestoreLayoutFromRegistry(regKey)
        ' The main grid layout is restored from regKey only while the stored flag reads "RELOAD",
        ' which is also its default. The flag is then written back, so the next load sees the same
        ' value.
        SaveSetting("Maintenance Coordinator ACC", "Parts", "MainGrid", "RELOAD")
        ' The buy grid follows the same flag pattern, under its own key and regKeyBuy.
        If GetSetting("Maintenance Coordinator ACC", "Parts", "BuyGrid", "RELOAD") = "RELOAD" Then gridBuy.MainView.RestoreLayoutFromRegistry(regKeyBuy)
        SaveSetting("Maintenance Coordinator ACC", "Parts", "BuyGrid", "RELOAD")
        ApplyUserRights()
        ' Rows are ordered by Description and then by Reference, so equal descriptions are sorted
        ' by reference.
        bsInventory.Sort = "Description, Reference"
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Carries out one ribbon action on bsInventory, chosen by the exact strings "Remove",
    ''' "AddNew", "EndEdit" or "CancelEdit". Any other string shows an error and changes nothing.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        ' With an empty list, only "AddNew" may continue, since the other actions need a current
        ' row.
        If (bsInventory.Count < 1 And (dAction <> "AddNew")) Then Exit Sub
        Dim mesText As String = ""
        Dim curView As DataRowView = bsInventory.Current
        Dim selID As Integer = -1
        Dim selDescription As String = ""
        ' The current row is read only when one exists, so AddNew on an empty list reaches
        ' AddNewPart without touching the null Current.
        If bsInventory.Count > 0 Then
            selID = curView("PartCnt")
            ' The description is cut to its first 100 characters so the delete prompt stays short.
            selDescription = Mid$(curView("Description").ToString, 1, 100)
            mesText = "Do you really want to delete the selected record?" & vbCrLf & vbCrLf & selDescription
        End If
        If dAction = "Remove" Then
            ' The default button is No (Button2), so pressing Enter keeps the record.
            If MessageBox.Show(mesText, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            ' RemoveCurrent only marks the row in the data set. The database changes only when
            ' SaveInventory later calls taInventory.Update.
            bsInventory.RemoveCurrent()
            Cursor = Cursors.Default
        ElseIf dAction = "AddNew" Then
            AddNewPart()
        ElseIf dAction = "EndEdit" Then
            SaveInventory()
        ElseIf dAction = "CancelEdit" Then
            bsInventory.CancelEdit()
        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Commits the pending edit and writes every change in the Inventory table back to the
    ''' database, reporting rows that failed.
    ''' </summary>
    Private Sub SaveInventory()
        Try
            Cursor = Cursors.WaitCursor
            ' With ContinueUpdateOnError on, a failing row does not throw. Its error is stored on
            ' the row and the remaining rows are still sent, which the HasErrors check below
            ' relies on.
            taInventory.Adapter.ContinueUpdateOnError = True
            bsInventory.EndEdit()
            taInventory.Update(Me.MCMainDataSet.Inventory)
            Cursor = Cursors.Default
            If Me.MCMainDataSet.Inventory.HasErrors Then
                Dim errRows() As DataRow = Me.MCMainDataSet.Inventory.GetErrors()
                ' Only the first failed row's message is shown, next to the count. For example, if
                ' 3 of 10 changed rows fail, the box says "3 record(s)" and shows the first row's
                ' RowError.
                MessageBox.Show(errRows.Length.ToString & " record(s) could not be saved." & vbNewLine & vbNewLine & errRows(0).RowError, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            Dim mesText As String = ex.Message & vbNewLine & vbNewLine & "Sub Procedure: Save Inventory"
            ' InStr returns 0 when the text is absent, so only errors whose message lacks
            ' DeleteCommand are shown; those that mention it are dropped without any message.
            If InStr(mesText, "DeleteCommand") < 1 Then MessageBox.Show(mesText, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Looks up an existing Inventory row whose Description and PartNo match exactly. It returns
    ''' that row's PartCnt as text, "" when there is no match, or "ERROR" after showing a message
    ''' when the query fails.
    ''' </summary>
    Private Function NewPartSearch(ByVal PartName As String, ByVal PartNo As String) As String
        On Error GoTo SearchError
        Dim sPartID As String = ""
        ' Single quotes are doubled so the values stay inside the SQL string literals; for
        ' example, O'Ring becomes 'O''Ring'. When several rows match, only the first one read is
        ' used.
        Dim SQL As String = "SELECT * FROM Inventory WHERE Description = '" & Replace(PartName, "'", "''") & "' AND PartNo = '" & Replace(PartNo, "'", "''") & "' ORDER BY PartNo"
        Dim aReader As OleDbDataReader = MainDataReader(SQL)
        If aReader.HasRows Then
            aReader.Read()
            sPartID = aReader("PartCnt").ToString
        End If
        aReader.Close()
        Return sPartID
' Any runtime error above, including one from MainDataReader, jumps here because of On Error GoTo.
' The SQL text is shown so the user can see which characters caused it.
SearchError:
        Dim mesText As String = Err.Description & vbCrLf & vbCrLf & SQL & vbCrLf & vbCrLf & "Verify that the Part Description and Part No fields have valid characters."
        MessageBox.Show(mesText, "New Part Search", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return "ERROR"
    End Function
    ''' <summary>
    ''' Asks for a description and part number, warns if a matching part already exists, then adds,
    ''' saves and reloads the new row. It positions on that row, records a "Created" movement, and
    ''' moves the user to the details tab.
    ''' </summary>
    Private Sub AddNewPart()
        If frmAddNewPart.ShowDialog <> Windows.Forms.DialogResult.OK Then
            ' The dialog is disposed on every path, here and after its text boxes are read below,
            ' so the next ShowDialog starts from a fresh instance.
            frmAddNewPart.Dispose()
            Exit Sub
        End If
        ResetAuto()

        Dim sDescription As String = Trim(frmAddNewPart.txtDescription.Text)
        Dim sPartNo As String = Trim(frmAddNewPart.txtPartNo.Text)
        frmAddNewPart.Dispose()
        ' The filter is removed so that Find and the later positioning can reach every row, not
        ' only the filtered ones.
        bsInventory.RemoveFilter()
        Dim sPartID As String = NewPartSearch(sDescription, sPartNo)
        If sPartID <> "" Then
            ' A matching item was found, so search for what was found (if not an error) and inform user.
            If sPartID <> "ERROR" Then
                bsInventory.Position = bsInventory.Find("PartCnt", sPartID)
                If MessageBox.Show("A matching item was found. Do you still want to add a new record?", "Add Inventory Item", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
        End If

        ' Add the new record
        Try
            ' AddNew returns the new row view, and moving Position to its index makes it Current,
            ' so the assignments below go into the new row.
            bsInventory.Position = bsInventory.IndexOf(bsInventory.AddNew())
            Dim recID As Integer = -1
            Dim aView As DataRowView = bsInventory.Current
            aView("Description") = sDescription
            aView("PartNo") = sPartNo
            aView("Discontinue") = False
            aView("OnOrder") = False
            ' LastActivity gets only the short date of today, with no time part.
            aView("LastActivity") = FormatDateTime(Now, DateFormat.ShortDate)
            aView("ActivityType") = "Created"
            aView("Selected") = False
            bsInventory.EndEdit()
            ' Update writes the row, and Fill then reloads the table so that PartCnt holds the
            ' value stored by the database.
            taInventory.Update(Me.MCMainDataSet.Inventory)
            taInventory.Fill(Me.MCMainDataSet.Inventory)

            Dim newView As DataRowView = bsInventory.Current
            ' Fill can leave a different row current. If its description differs, the part is
            ' searched for again by description and part number and the cursor moves to it.
            If newView("Description") <> sDescription Then
                sPartID = NewPartSearch(sDescription, sPartNo)
                If Trim(sPartID) <> "" Then bsInventory.Position = bsInventory.Find("PartCnt", sPartID)
            End If

            newView = bsInventory.Current
            ' PartID becomes -1 when no key could be read, and that value is passed on to
            ' PartsMovement below.
            If Not IsDBNull(newView("PartCnt")) Then
                PartID = newView("PartCnt")
            Else
                PartID = -1
            End If

            txtPartNumber.Text = sPartNo
            bsInventory.ResetBindings(True)
            bsInventory.ResumeBinding()
            ' Add parts movement record since the part is being created fresh new
            If Not PartsMovement(PartID, "Created", 0, "", "", "") Then MessageBox.Show("Unable to create Part Movement record.", "New Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Page index 1 of TabControl is opened so the new part can be filled in at once,
            ' starting with its description.
            TabControl.SelectedTabPageIndex = 1
            txtDescription.Focus()
            lblCurrentRecord.Caption = sDescription
        Catch ex As Exception
            ' AddingPart is cleared on both the error path and the normal path below, so a failed
            ' add does not leave it set.
            AddingPart = False
            Dim mesText As String = "Add New Record Error" & vbCrLf & vbCrLf & ex.Message
            mesText = "Adding New Item Error:" & vbNewLine
            mesText &= ex.Message & vbNewLine & vbNewLine
            mesText &= "Module: " & "ucInventory" & vbNewLine
            mesText &= "Routine: " & "AddNewPart"
            MessageBox.Show(mesText, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Cursor = Cursors.Default
        AddingPart = False
    End Sub
    ''' <summary>
    ''' The four navigation handlers only move bsInventory. The resulting CurrentChanged event then
    ''' refreshes the buttons and child lists through ShowAssociated.
    ''' </summary>
    Private Sub rbDBFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBFirst.ItemClick
        bsInventory.MoveFirst()
    End Sub
    Private Sub rbDBPrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPrevious.ItemClick
        bsInventory.MovePrevious()
    End Sub


    Private Sub rbDBNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBNext.ItemClick
        bsInventory.MoveNext()
    End Sub

    Private Sub rbDBLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBLast.ItemClick
        bsInventory.MoveLast()
    End Sub
    ''' <summary>
    ''' The add, delete, post and cancel buttons all go through dataActions, which applies the
    ''' empty-list guard in one place.
    ''' </summary>
    Private Sub rbDBAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAdd.ItemClick
        dataActions("AddNew")
    End Sub
    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBPost_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPost.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancel.ItemClick
        dataActions("CancelEdit")
    End Sub
    ''' <summary>
    ''' Shows "Record n of m" and turns each navigation and edit button on or off from the current
    ''' position. With no rows, every one of these buttons is disabled.
    ''' </summary>
    Private Sub UpdateDataControl()
        ' Position is zero-based, so 1 is added to get the number shown to the user.
        Dim curCount As Integer = bsInventory.Position + 1
        lblRecordxOFx.Caption = "Record " & curCount.ToString & " of " & bsInventory.Count.ToString
        If bsInventory.Count > 0 Then
            ' For example, with 5 rows: at Position 0, curCount is 1, so First and Previous are
            ' off and Next and Last are on. At Position 4, curCount is 5, which is not less than
            ' 5, so Next and Last are off.
            If curCount < 2 Then
                rbDBFirst.Enabled = False
                rbDBPrevious.Enabled = False
            Else
                rbDBFirst.Enabled = True
                rbDBPrevious.Enabled = True
            End If

            If curCount >= bsInventory.Count Then
                rbDBLast.Enabled = False
                rbDBNext.Enabled = False
            Else
                rbDBLast.Enabled = True
                rbDBNext.Enabled = True
            End If
            rbDBCancel.Enabled = True
            rbDBDelete.Enabled = True
            rbDBPost.Enabled = True
        Else
            rbDBFirst.Enabled = False
            rbDBPrevious.Enabled = False
            rbDBLast.Enabled = False
            rbDBNext.Enabled = False
            rbDBDelete.Enabled = False
            rbDBCancel.Enabled = False
            rbDBDelete.Enabled = False
            rbDBPost.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Every change of current row, including after Fill, AddNew or a filter change, goes through
    ''' ShowAssociated.
    ''' </summary>
    Private Sub bsInventory_CurrentChanged(sender As Object, e As System.EventArgs) Handles bsInventory.CurrentChanged
        ShowAssociated()
    End Sub

    Private Sub bsInventory_PositionChanged(sender As Object, e As System.EventArgs) Handles bsInventory.PositionChanged
    End Sub

    ''' <summary>
    ''' Points every child binding source at the current part's PartCnt and sets PartID, the caption
    ''' and the assigned groups list.
    ''' </summary>
    Private Sub ShowAssociated()
        ' On Error Resume Next means a failing step, such as a missing PartCnt, is skipped and the
        ' following filters are still attempted.
        On Error Resume Next
        UpdateDataControl()
        ' The groups list is cleared first, so it stays empty when there are no rows or the row
        ' has no description.
        listGroups.Items.Clear()
        If bsInventory.Count > 0 Then
            Dim InvRecord As DataRowView = bsInventory.Current
            ' A row whose Description is still null, such as one just added and not yet filled in,
            ' only gets the "New Record" caption. The child filters and PartID keep their previous
            ' values.
            If Not IsDBNull(InvRecord("Description")) Then
                lblCurrentRecord.Caption = InvRecord("Description")
                PartID = InvRecord("PartCnt")
                bsParts_Subs.Filter = "PartCnt = " & InvRecord("PartCnt").ToString
                ' Attachments and special records are filtered on ModuleNo as well as ParentID, so
                ' rows of other modules that share the same ParentID are left out.
                bsAttachments.Filter = "ModuleNo = 3000 AND ParentID = " & InvRecord("PartCnt").ToString
                bsParts_Move.Filter = "PartCnt = " & InvRecord("PartCnt").ToString
                bsParts_Assets.Filter = "ParentID = " & InvRecord("PartCnt").ToString
                bsPartsVendors.Filter = "ParentID = " & InvRecord("PartCnt").ToString
                bsParts_Assets.Filter = "ParentID = " & InvRecord("PartCnt").ToString
                bsSpecial.Filter = "ModuleNo = 3000 AND ParentID = " & InvRecord("PartCnt").ToString
                ' The buy list is matched on its PartID column instead of ParentID.
                bsBuy.Filter = "PartID = " & InvRecord("PartCnt").ToString
                bsParts_Costs.Filter = "ParentID = " & InvRecord("PartCnt").ToString
                ShowAssignedGroups()
            Else
                lblCurrentRecord.Caption = "New Record"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the typed reference against other parts and reports the result. The Boolean result is
    ''' not used further here.
    ''' </summary>
    Private Sub btnCheckReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
        If bsInventory.Count > 0 Then
            Dim curView As DataRowView = bsInventory.Current
            Dim refText As String = Trim(txtReference.Text)
            Dim chkReturn As Boolean = UniqueReference(refText, curView("PartCnt"), True)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when no other Inventory row, meaning one with a different PartCnt, has the
    ''' same Reference. It also returns False without querying when ID is negative, the reference is
    ''' blank, or the connection fails, so a False result alone does not prove a duplicate.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal ID As Integer, Optional ByVal GiveFeedback As Boolean = True) As Boolean
        Dim isUnique As Boolean = False

        If ID < 0 Then
            If GiveFeedback Then MessageBox.Show("There is no Primary Key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        If Trim(IDtoCheck) = "" Then
            If GiveFeedback Then MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If

        ' The ID is an Integer and is joined into the text directly. The reference goes through
        ' the ? placeholder, which OleDb fills by position, not by the parameter name.
        Dim refSql As String = "SELECT * FROM Inventory WHERE PartCnt <> " & ID.ToString & " AND Reference = ? ORDER BY Reference"
        Dim ConX As String = MainConnect()

        Dim TestConn As OleDbConnection = New OleDbConnection(ConX)
        Try
            TestConn.Open()
        Catch ex As Exception
            If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        ' Each call opens and closes its own connection, which matters when callers loop, as
        ' ckAutoReference does.
        Dim myCommand As OleDbCommand = New OleDbCommand(refSql, TestConn)
        myCommand.Parameters.AddWithValue("@Reference", IDtoCheck)
        Dim myReader As OleDbDataReader = myCommand.ExecuteReader

        If myReader.HasRows Then
            If GiveFeedback Then MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            myReader.Close()
            TestConn.Close()
            isUnique = False
        Else
            If GiveFeedback Then MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            myReader.Close()
            TestConn.Close()
            isUnique = True
        End If

        Return isUnique
    End Function

    ''' <summary>
    ''' Builds a reference from the cleaned description plus a five-digit counter and writes the
    ''' first unique one into txtReference.
    ''' </summary>
    Private Sub ckAutoReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckAutoReference.Click
        If Trim(txtReference.Text) <> "" Then
            ' Only Yes continues. No and Cancel both keep the existing reference.
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Dim curView As DataRowView = bsInventory.Current
        Dim recID As Integer = curView("PartCnt")
        Dim findID As Integer = 0
        Dim newRef As String

        Dim curWord As String
        Dim randomRef As String = CleanReference(txtDescription.Text)

        Dim foundColor As Boolean = False

        findID = 0
        ' For example, if CleanReference returned "PUMP", the candidates are "PUMP00001",
        ' "PUMP00002" and so on. The loop tries counters 1 through 100000 (the last is formatted
        ' as "100000"), calling UniqueReference quietly for each one, so a long run of taken
        ' references costs one query per try.
        Do
            findID += 1
            curWord = Format(findID, "00000")
            newRef = randomRef & curWord
            ' The current part's own PartCnt is excluded, so its existing reference does not count
            ' as a clash with itself.
            foundColor = UniqueReference(newRef, recID, False)
            If foundColor Then Exit Do
        Loop While findID <= 99999

        If foundColor Then
            txtReference.Text = newRef
        Else
            MessageBox.Show("A unique Reference could not be found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' The lookup buttons below share one pattern. Without Rt_Edit, NotAllowed is called.
    ''' Otherwise, with at least one part, an OK from the quick dialog puts the chosen text in the
    ''' combo, refills that combo for the same lookup type and sets HasChanges.
    ''' </summary>
    Private Sub btnSelectMfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectMfg.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim newQuick As New clsLookups
            If bsInventory.Count > 0 Then
                If newQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Parts_Maker, "Storage Assignments", False, False) = DialogResult.OK Then
                    cboManufacturer.Text = newQuick.qwkText
                    FillQuickCombo(cboManufacturer, clsLookups.Quick_Type.Parts_Maker, False)
                    HasChanges = True
                End If
            End If
            newQuick = Nothing
        End If
    End Sub
    Private Sub btnLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocation.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim newQuick As New clsLookups
            If bsInventory.Count > 0 Then
                If newQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Parts_Location, "Locations", False, False) = DialogResult.OK Then
                    ' Here the combo is refilled before its text is set, while the manufacturer
                    ' and classification handlers set the text first.
                    FillQuickCombo(cboLocation, clsLookups.Quick_Type.Parts_Location, True)
                    cboLocation.Text = newQuick.qwkText
                    HasChanges = True
                End If
            End If
            newQuick = Nothing
        End If
    End Sub

    Private Sub btnStorage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStorage.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim newQuick As New clsLookups
            If bsInventory.Count > 0 Then
                If newQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Parts_Storage, "Storage Assignments", False, False) = DialogResult.OK Then
                    FillQuickCombo(cboStorage, clsLookups.Quick_Type.Parts_Storage, False)
                    cboStorage.Text = newQuick.qwkText
                    HasChanges = True
                End If
            End If
            newQuick = Nothing
        End If
    End Sub
    Private Sub btnClassification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassification.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim newQuick As New clsLookups
            If bsInventory.Count > 0 Then
                If newQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Parts_Class, "Classification Assignments", False, False) = DialogResult.OK Then
                    cboClassification.Text = newQuick.qwkText
                    FillQuickCombo(cboClassification, clsLookups.Quick_Type.Parts_Class, True)
                    HasChanges = True
                End If
            End If
            newQuick = Nothing
        End If
    End Sub
    Private Sub btnAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccount.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim newQuick As New clsLookups
            If bsInventory.Count > 0 Then
                If newQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Parts_Account, "Account Assignments", False, False) = DialogResult.OK Then
                    cboAccount.Text = newQuick.qwkText
                    FillQuickCombo(cboAccount, clsLookups.Quick_Type.Parts_Account, True)
                    HasChanges = True
                End If
            End If
            newQuick = Nothing
        End If
    End Sub
    Private Sub btnSelectUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectUnit.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            Dim newQuick As New clsLookups
            If bsInventory.Count > 0 Then
                If newQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Parts_UnitType, "Unit Types", False, False) = DialogResult.OK Then
                    FillQuickCombo(cboUnitType, clsLookups.Quick_Type.Parts_UnitType, False)
                    cboUnitType.Text = newQuick.qwkText
                    HasChanges = True
                End If
            End If
            newQuick = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Picks an asset and links it to the current part: the description goes into the text box and
    ''' the asset's ID into its Tag.
    ''' </summary>
    Private Sub btnAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsset.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If bsInventory.Count < 1 Then Exit Sub

            Dim newAsset As New clsLookups
            Cursor = Cursors.WaitCursor
            If newAsset.ShowAssets(My.Settings.MCMainConnectionString, False, False, "") = DialogResult.OK Then
                txtEquipment.Text = newAsset.recDescription
                txtEquipment.Tag = newAsset.recUID
                ' Setting Tag in code does not update the bound data by itself, so WriteValue
                ' pushes the new Tag into the data source at once.
                txtEquipment.DataBindings("Tag").WriteValue()
            End If
            newAsset = Nothing
            Cursor = Cursors.Default
        End If
    End Sub
    Private Sub btnSetImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetImage.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            picPicture.LoadImage()
        End If
    End Sub

    ''' <summary>
    ''' Writes the picture to Default.jpg in the application folder, replacing any file already
    ''' there, and opens that file with LaunchApp.
    ''' </summary>
    Private Sub btnOpenPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenPicture.Click
        If picPicture.Image Is Nothing Then Exit Sub
        Dim picPath As String = AppPath() & "\Default.jpg"
        picPicture.Image.Save(picPath)
        LaunchApp(picPath)
    End Sub

    ''' <summary>
    ''' Saves the barcode image to a file the user chooses and then opens it. The Default.jpg path
    ''' is used only if the dialog gives no name, and it is replaced whenever OK is pressed.
    ''' </summary>
    Private Sub btnSaveBarcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveBarcode.Click
        If bsInventory.Count > 0 Then
            Dim saveFile As String = AppPath() & "\Default.jpg"
            Dim ImagesDir As String = "Image Files (*)|*.bmp;*.gif;*.jpg*;*.png|Bitmap Image|*.bmp)|Jpeg image|*.jpg|Gif image|*.gif|Png image|*.png"
            With SaveFileDialog1
                .Filter = ImagesDir
                .FileName = "Barcode"
            End With
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                saveFile = SaveFileDialog1.FileName
                picBarCode.Image.Save(saveFile)
                LaunchApp(saveFile)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Takes over the attachment navigator's Remove button and adds a database save to its EndEdit
    ''' button, but only while a part is loaded.
    ''' </summary>
    Private Sub dataAttachments_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAttachments.ButtonClick
        If bsInventory.Count < 1 Then Exit Sub

        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            ' Marking the click handled stops the navigator's own removal, so the delete goes
            ' through the confirmation in RemoveAttachment.
            e.Handled = True
            RemoveAttachment()
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            Try
                bsAttachments.EndEdit()
                ' Update sends every pending attachment change, including rows removed earlier by
                ' RemoveAttachment.
                taAttachments.Update(Me.MCMainDataSet.Attachments)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Fills the current, just-added attachment row from the link dialog and saves it, but only
    ''' while AddingRecord is set. The row gets PartID and ModuleID, so it appears under the part's
    ''' ModuleNo and ParentID filter.
    ''' </summary>
    Private Sub AddAttachment()
        If Not AddingRecord Then Exit Sub
        ' Cleared at once as well: under Mono the edits below move the position again.
        AddingRecord = False
        If bsAttachments.Count > 0 Then
            Dim newDoc As New clsDocs
            Dim curView As DataRowView = bsAttachments.Current
            ' If the dialog is not confirmed, the row keeps whatever values it already had and
            ' nothing is written to the database.
            If newDoc.ShowLinks("New", "") = DialogResult.OK Then
                curView("ParentID") = PartID
                curView("Path") = newDoc.LinkPath
                curView("ModuleNo") = ModuleID
                curView("Description") = newDoc.LinkDescription
                bsAttachments.EndEdit()
                taAttachments.Update(Me.MCMainDataSet.Attachments)
            End If
            newDoc = Nothing
        End If
        AddingRecord = False
    End Sub

    ''' <summary>
    ''' After confirmation, the current attachment row is marked deleted in the data set. The
    ''' database changes on the next taAttachments.Update, for example from the navigator's EndEdit
    ''' button.
    ''' </summary>
    Private Sub RemoveAttachment()
        If bsAttachments.Count < 1 Then Exit Sub
        Dim curView As DataRowView = bsAttachments.Current
        Dim docID As Integer = curView("AttachCnt")
        ' Only the first 100 characters of the path are shown in the prompt.
        Dim docDescription As String = Mid$(curView("Path"), 1, 100)
        Dim mesText As String = "Do you really want to delete the selected attachment?" & vbCrLf & vbCrLf & docDescription
        Try
            If MessageBox.Show(mesText, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then bsAttachments.RemoveCurrent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Attachment Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
