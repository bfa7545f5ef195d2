' Loads the tools maintenance form and keeps one binding source of tools in step with its
' checkout, inspection and special child lists and with the ribbon's record buttons. Load restores
' the skin and grid layout from saved settings, fills the tables through RefreshData, then fills
' the lookup combos and applies rights. The shared AddingNew flag makes the PositionChanged
' handler ignore moves during fills and adds; RefreshData and AddTool clear it and then call the
' handler themselves, which sets ToolUid, filters the child sources by the tool's key and
' refreshes the buttons. Ribbon buttons all go through dataActions with a command string, the
' reference buttons build or test a Reference through UniqueReference, and the title labels and
' lookup buttons first check Rt_Edit.
Imports DevExpress.XtraEditors
Imports System
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Columns
Imports System.Data.OleDb
Imports DevExpress.LookAndFeel
Imports zalsaRex

Partial Public Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ' Variables to handle Edits, Adds and Row position on Update

    Private Sub ucToolsDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetMCSet()

        ' Special is filled only here, not in RefreshData, so the ParentID filter set on bsSpecial
        ' works over rows loaded once at form load.
        taSpecial.Fill(MCMainDataSet.Special)

        DevExpress.UserSkins.BonusSkins.Register()
        Dim uLookAndFeel As UserLookAndFeel = UserLookAndFeel.Default
        ' BonusSkins is registered first so that a saved bonus skin name can be applied; with no
        ' saved value the current default skin name is kept.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", uLookAndFeel.SkinName)

        RefreshData()

        RibbonControl1.SelectedPage = pageHome
        pageInspections.Visible = False
        pageHistory.Visible = False

        ' With AddingNew already cleared, these moves reach the position handler, so the child
        ' filters follow the row they end on, the first one; an empty list is skipped because
        ' there is nowhere to move.
        If bsTools.Count > 0 Then
            bsTools.MoveLast()
            bsTools.MoveFirst()
        End If

        ' A missing setting reads as RELOAD, so the layout is restored by default; because the
        ' value is written back as RELOAD right after, any other stored value skips the restore
        ' for one load only.
        If GetSetting("Maintenance Coordinator", "Tools", "MainGrid", "RELOAD") = "RELOAD" Then
            gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        End If

        SaveSetting("Maintenance Coordinator", "Tools", "MainGrid", "RELOAD")

        ' cboModelNo is not filled here; it is filled only after the Model lookup dialog returns
        ' 1.
        FillQuickCombo(cboLocation, 9002, False)
        FillQuickCombo(cboClassification, 9004, False)
        FillQuickCombo(cboStorageLocation, 9006, False)
        FillQuickCombo(cboBuilding, 9008, False)
        FillQuickCombo(cboManufacturer, 9010, False)

        ' Set Rights
        ApplyUserRights()

        Activate()
    End Sub
    Private Sub RefreshData()
        ' Set before the fills so the position changes that Fill and the sorts below raise are
        ' ignored by bsTools_PositionChanged.
        AddingNew = True
        Me.taTools.Fill(MCMainDataSet.Tools)
        Me.taCheckout.Fill(MCMainDataSet.Checkout)
        Me.taToolInspect.Fill(MCMainDataSet.ToolInspect)

        ' Sorting after the fill can move which row is current, which is why the handler is called
        ' only after all three sorts.
        bsTools.Sort = "Description"
        bsToolInspect.Sort = "recDate"
        bsCheckout.Sort = "DateIn"

        ' The fill's position changes were skipped: the note shows only if the list is empty now.
        AddingNew = False
        ' Called by hand because the skipped events left ToolUid and the child filters unset: with
        ' rows it follows the current row, with none it shows the empty-list message.
        bsTools_PositionChanged(bsTools, EventArgs.Empty)
        ' Called again because the handler only refreshes the buttons when Position is 0 or more,
        ' so an empty list still gets its buttons switched off here.
        UpdateDataControl()
    End Sub
    Private Sub UpdateDataControl()

        Dim recNum As Integer

        ' Position is zero-based, so one is added for display: Position 2 of 5 rows gives "Record
        ' 3 of 5"; an empty list has Position -1 and shows "Record 0 of 0".
        recNum = bsTools.Position + 1
        lblRecordxOFx.Caption = "Record " + recNum.ToString + " of " + bsTools.Count.ToString

        If bsTools.Count > 0 Then
            'Datanavigation
            If recNum < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If

            If recNum >= bsTools.Count Then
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
            ' Add is not touched here, so a record can still be added to an empty list.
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

    Private Sub bsTools_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsTools.PositionChanged
        ' A line that raises an error is skipped and the next one runs, so the handler never
        ' throws back into the binding source.
        On Error Resume Next
        Dim drv As DataRowView

        ' While RefreshData or AddTool fill rows, position changes skip the filters and navigation
        ' update. Each runs this handler itself when it finishes.
        If AddingNew = True Then
            Exit Sub
        End If

        ' Position, not Count: under Mono a fill raises this event while Position is still -1.
        If bsTools.Position >= 0 Then
            drv = CType(bsTools.Current, DataRowView)

            ' ToolUid is the form-wide key of the current tool, kept for code outside this
            ' handler.
            ToolUid = drv("ToolID")
            lblCurrentRecord.Caption = drv("Description")

            ' Checkout
            bsCheckout.Filter = "ToolID = " + drv("ToolID").ToString
            ' Inspections
            bsToolInspect.Filter = "ToolID = " + drv("ToolID").ToString
            ' Special
            bsSpecial.Filter = "ParentID = " + drv("ToolID").ToString

            ' Update
            UpdateDataControl()
        ElseIf bsTools.Count = 0 Then
            ' Reached only when there is no current row and the list is empty; Position -1 with
            ' rows left gives no message.
            DisplayBarmanMessage("No Elements in the database for this dataset", 5000)
        End If

    End Sub


    ''' <summary>
    ''' Each move raises PositionChanged, and that handler refreshes the filters, caption and
    ''' buttons, so the four move handlers do nothing else.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsTools.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsTools.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsTools.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsTools.MoveLast()
    End Sub

    ''' <summary>
    ''' Takes one of "Remove", "AddNew", "EndEdit" or "CancelEdit" from the ribbon handlers below;
    ''' any other string shows an error and does nothing.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        Dim drv As DataRowView

        ' With no rows every command but AddNew returns without a message.
        If bsTools.Count < 1 And dAction <> "AddNew" Then
            Exit Sub
        End If
        ' drv is Nothing when adding to an empty list; the Count check below keeps it from being
        ' read then.
        drv = CType(bsTools.Current, DataRowView)

        Dim conID As Integer = -1
        Dim conDesc As String = ""
        Dim msgText As String = ""
        If bsTools.Count > 0 Then
            conID = drv("ToolID")
            ' Only the first 100 characters of the description are put into the delete prompt.
            conDesc = Mid(drv("Description"), 1, 100)

            msgText = "Do you really want to delete the selected record?" + vbCrLf + vbCrLf + conDesc
        End If

        Dim msgAnswer As DialogResult
        If dAction = "Remove" Then

            ' Button2, No, is the default, so pressing Enter does not delete.
            msgAnswer = MessageBox.Show(msgText, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

            If msgAnswer = System.Windows.Forms.DialogResult.No Then
                ' Do not Proceed
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor

            ' The tool is deleted in the database by its key first, then removed from the bound
            ' list, which moves the position and so refreshes the children through
            ' PositionChanged.
            ToolsData.DeleteTool(conID)

            bsTools.RemoveCurrent()
            Me.Cursor = Cursors.Default
        ElseIf dAction = "AddNew" Then
            ' Raised before the prompt so nothing the add does to the position reaches the
            ' handler; Cancel and No both clear it again, and AddTool clears it when it ends.
            AddingNew = True
            Dim retAnswer As Integer
            retAnswer = MessageBox.Show("Do you want to add a new Tool record?", "New Tool", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            ' Cancel selected.  Stop the Add
            If retAnswer = vbCancel Then
                AddingNew = False
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If retAnswer = vbYes Then
                AddTool()
            Else
                AddingNew = False
            End If
        ElseIf dAction = "EndEdit" Then
            ' End Pending Changes

            Try
                ' Without edit rights this returns with no message, and pending edits stay in the
                ' row unsaved.
                If Not Rt_Edit Then
                    ' Some Error.  No Rights
                    Exit Sub
                End If
                Me.Cursor = Cursors.WaitCursor

                ' EndEdit commits the bound controls into the DataRow first, so the adapter's
                ' Update then writes that row with any other changed rows in the table.
                bsTools.EndEdit()
                taTools.Update(MCMainDataSet.Tools)

                Me.Cursor = Cursors.Default

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
            End Try

        ElseIf dAction = "CancelEdit" Then
            ' Cancel Edits

            bsTools.CancelEdit()

        Else
            ' Some Error in passing the command
            MessageBox.Show("Invalid Data Action: " + dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Called only from dataActions after a Yes, while AddingNew is still True.
    ''' </summary>
    Private Sub AddTool()
        Try
            Dim rdrv As DataRowView
            Dim pos As Integer

            ' These defaults fill the required fields, and the "New Tool" text is what the row is
            ' found by after the refill.
            ' The new row is the one AddNew returns, and is committed on itself (Mono's binding
            ' source stays on the old row).
            rdrv = CType(bsTools.AddNew(), DataRowView)

            rdrv("Description") = "New Tool"
            rdrv("IsAvailable") = True
            rdrv("UserTitle1") = "User Field 1"
            rdrv("UserTitle2") = "User Field 2"
            rdrv("UserTitle3") = "User Field 3"
            rdrv("UserTitle4") = "User Field 4"

            ' The position is taken before the save and refill; the refill rebuilds the sorted
            ' rows, so the row at this index may no longer be the new one, which the Description
            ' check below corrects.
            pos = bsTools.Position
            rdrv.EndEdit()
            taTools.Update(MCMainDataSet.Tools)
            ' Refilling after the save reloads the table from the database, so the new row comes
            ' back as stored there rather than as it was added.
            taTools.Fill(MCMainDataSet.Tools)

            bsTools.Position = pos
            tabControl.SelectedTabPage = tabDetails
            txtDescription.Focus()

            rdrv = CType(bsTools.Current, DataRowView)
            ' Find returns the index of the first row whose Description is "New Tool", so where
            ' another row already has that text, that earlier one can be picked.
            If rdrv("Description") <> "New Tool" Then
                bsTools.Position = bsTools.Find("Description", "New Tool")
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Runs after success or error, before the flag is cleared.
        UpdateDataControl()
        AddingNew = False
        ' The moves above were skipped by PositionChanged: ToolUid and the child filters follow the new row now.
        bsTools_PositionChanged(bsTools, EventArgs.Empty)
    End Sub

    Private Sub rbDBPostChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPostChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub

    Private Sub rbDBAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub
    ''' <summary>
    ''' Builds a Reference from the text CleanReference returns for the description plus a
    ''' five-digit counter from 00001 upward, stopping at the first one UniqueReference accepts:
    ''' with "DRILL" it tries "DRILL00001", then "DRILL00002" and so on.
    ''' </summary>
    Private Sub btnAutoReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAutoReference.Click
        Dim rdrv As DataRowView
        Dim rowID As String
        Dim refText As String
        Dim keyID As Integer
        Dim keiter As Integer

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        ' Check for a reference
        If Trim(txtReference.Text) <> "" Then
            ' Alert to reference exists with answer of overwriting
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If
        ' Set Up
        rdrv = CType(bsTools.Current, DataRowView)
        If rdrv Is Nothing Then
            Exit Sub
        End If
        ' The tool's own key is passed so its own row is not counted as a duplicate.
        keyID = rdrv("ToolID")
        keiter = 0
        refText = CleanReference(txtDescription.Text)
        keiter = 0
        Do
            keiter = keiter + 1
            rowID = Format(keiter, "00000")
            rowID = refText + rowID
            ' Feedback is off so no message box appears for each try; a connection error simply
            ' makes this try fail and the counter goes on.
            If UniqueReference(rowID, keyID, False) Then
                Exit Do
            End If
        Loop Until keiter > 99999
        ' The result is put into the text box only; saving it is left to the normal post of the
        ' record.
        txtReference.Text = rowID
    End Sub

    Private Sub btnCheckReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
        Dim rdrv As DataRowView
        Dim checknum As String
        Dim unique As Boolean

        ' With no rows the button does nothing.
        If bsTools.Count > 0 Then
            rdrv = CType(bsTools.Current, DataRowView)

            ' Check for 0 length or invalid
            checknum = Trim(txtReference.Text)
            If checknum = "" Then
                MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Check for duplicates
            unique = UniqueReference(checknum, rdrv("ToolID"))
            If unique Then
                MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when no row in Tools other than the one keyed by ID has this Reference;
    ''' bad input, a failed open, a read error or a match with another key all give False. Example:
    ''' "A1" stored on tools 5 and 9, checked for ID 5, reaches 9 and returns False; stored only on
    ''' tool 5, it returns True.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, _
                                     ByVal ID As Integer, _
                                     Optional ByVal GiveFeedback As Boolean = True) As Boolean
        ' Set Default Return
        Dim unique As Boolean = False

        ' Check for a valid ID Key
        If ID < 0 Then
            If GiveFeedback Then
                MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Exit Function
        End If
        If Trim(IDtoCheck) = "" Then
            If GiveFeedback Then
                MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Exit Function
        End If

        Dim sql As String
        Dim conString As String
        Dim conToolInfo As OleDbConnection
        Dim comToolInfo As OleDbCommand
        Dim rdrToolInfo As OleDbDataReader

        ' OleDb binds ? placeholders by position, so the name given to the parameter below is not
        ' what matches it; the order of added parameters is.
        sql = "SELECT * FROM Tools WHERE Reference = ?"
        conString = ToolsData.MainConnect()

        ' Open the table
        conToolInfo = New OleDbConnection(conString)
        Try
            conToolInfo.Open()
        Catch ex As Exception
            If GiveFeedback Then
                MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Function
        End Try
        comToolInfo = New OleDbCommand(sql, conToolInfo)
        comToolInfo.Parameters.AddWithValue("@Reference", IDtoCheck)
        rdrToolInfo = comToolInfo.ExecuteReader

        ' Any error while reading returns False and closes only the connection.
        If rdrToolInfo.HasRows Then
            Try
                Do While rdrToolInfo.Read
                    ' Rows with this tool's own key are passed over; the first row with any other
                    ' key ends the search as not unique.
                    If rdrToolInfo("ToolID") <> ID Then
                        rdrToolInfo.Close()
                        conToolInfo.Close()
                        unique = False
                        Return unique
                    End If
                Loop
            Catch ex As Exception
                If GiveFeedback Then
                    MessageBox.Show(ex.Message, "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                conToolInfo.Close()
                Exit Function
            End Try
        End If

        rdrToolInfo.Close()
        conToolInfo.Close()
        unique = True
        Return unique
    End Function

    ''' <summary>
    ''' The input box starts with the current title; an empty or blank answer, which is also what
    ''' Cancel returns, leaves the title as it is, while any other text is stored untrimmed.
    ''' </summary>
    Private Sub lblUser1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser1.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser1.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser1.Text = ofdID
            ' Written to the row now: Mono's EndEdit does not read bound controls back on save.
            lblUser1.DataBindings("Text").WriteValue()
        End If
    End Sub
    ''' <summary>
    ''' Works as lblUser1's handler does, for the second title label and its binding.
    ''' </summary>
    Private Sub lblUser2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser2.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser2.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser2.Text = ofdID
            lblUser2.DataBindings("Text").WriteValue()
        End If
    End Sub
    Private Sub lblUser3_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser3.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser3.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser3.Text = ofdID
            lblUser3.DataBindings("Text").WriteValue()
        End If
    End Sub
    Private Sub lblUser4_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser4.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser4.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser4.Text = ofdID
            lblUser4.DataBindings("Text").WriteValue()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern again; each of the eight label handlers is separate, so a change to the flow
    ''' has to be made in all of them.
    ''' </summary>
    Private Sub lblUser5_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser5.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser5.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser5.Text = ofdID
            lblUser5.DataBindings("Text").WriteValue()
        End If
    End Sub
    Private Sub lblUser6_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser6.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser6.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser6.Text = ofdID
            lblUser6.DataBindings("Text").WriteValue()
        End If
    End Sub
    Private Sub lblUser7_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser7.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser7.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser7.Text = ofdID
            lblUser7.DataBindings("Text").WriteValue()
        End If
    End Sub
    ''' <summary>
    ''' Last of the eight title handlers, writing the eighth label's text back to its bound field in
    ''' the same way.
    ''' </summary>
    Private Sub lblUser8_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblUser8.DoubleClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim iValue As String
        iValue = lblUser8.Text

        Dim ofdID As String
        ofdID = InputBox("Enter your new title in the space provided and click OK.", "User Field", iValue)

        If Trim(ofdID) <> "" Then
            lblUser8.Text = ofdID
            lblUser8.DataBindings("Text").WriteValue()
        End If
    End Sub
    ''' <summary>
    ''' The lookup dialog returns 1 when a value was chosen; its text goes into the combo, and the
    ''' combo is then refilled so the list shows what the dialog may have added.
    ''' </summary>
    Private Sub btnLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocation.Click

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim qli As New clsLookups
        If qli.ShowQuick(ToolsData.MainConnect(), clsLookups.Quick_Type.Tool_Location, "Locations", False, False) = 1 Then
            cboLocation.Text = qli.qwkText
            FillQuickCombo(cboLocation, clsLookups.Quick_Type.Tool_Location, False)
        End If
        ' Clears only this local reference to the lookup object.
        qli = Nothing
    End Sub
    Private Sub btnClassification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassification.Click

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim qli As New clsLookups
        If qli.ShowQuick(ToolsData.MainConnect(), clsLookups.Quick_Type.Tool_Class, "Classifications", False, False) = 1 Then
            cboClassification.Text = qli.qwkText
            FillQuickCombo(cboClassification, clsLookups.Quick_Type.Tool_Class, False)
        End If
        qli = Nothing
    End Sub
    Private Sub btnStorage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStorage.Click

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim qli As New clsLookups
        If qli.ShowQuick(ToolsData.MainConnect(), clsLookups.Quick_Type.Tool_Storage, "Storage Locations", False, False) = 1 Then
            cboStorageLocation.Text = qli.qwkText
            FillQuickCombo(cboStorageLocation, clsLookups.Quick_Type.Tool_Storage, False)
        End If
        qli = Nothing
    End Sub
    Private Sub btnBuilding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuilding.Click

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim qli As New clsLookups
        If qli.ShowQuick(ToolsData.MainConnect(), clsLookups.Quick_Type.Tool_Building, "Buildings", False, False) = 1 Then
            cboBuilding.Text = qli.qwkText
            FillQuickCombo(cboBuilding, clsLookups.Quick_Type.Tool_Building, False)
        End If
        qli = Nothing
    End Sub
    Private Sub btnManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManufacturer.Click

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim qli As New clsLookups
        If qli.ShowQuick(ToolsData.MainConnect(), clsLookups.Quick_Type.Tool_Maker, "Manufacturers", False, False) = 1 Then
            cboManufacturer.Text = qli.qwkText
            FillQuickCombo(cboManufacturer, clsLookups.Quick_Type.Tool_Maker, False)
        End If
        qli = Nothing
    End Sub
    ''' <summary>
    ''' Works as the other lookup buttons do; this is the only place cboModelNo's list is filled.
    ''' </summary>
    Private Sub btnModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModel.Click

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim qli As New clsLookups
        If qli.ShowQuick(ToolsData.MainConnect(), clsLookups.Quick_Type.Tool_Model, "Models", False, False) = 1 Then
            cboModelNo.Text = qli.qwkText
            FillQuickCombo(cboModelNo, clsLookups.Quick_Type.Tool_Model, False)
        End If
        qli = Nothing
    End Sub
End Class
