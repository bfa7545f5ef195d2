' Presents the employee table as a lookup grid and a details tab, bound through bsEmployees to
' MCMainDataSet.Employees. A caller normally runs LoadandConnect first, which stores the
' connection that UniqueReference and SaveChanges read; the form's Load event refreshes the data
' again. Navigator buttons drive editing: Append reaches AddEmployee through the AddingNew and
' CurrentChanged events, Remove goes through DeleteRecord, and EndEdit sends every pending
' Employees change to the database in SaveChanges. The shared HasChanges flag decides whether
' Accept and closing ask before leaving. The grid layout is kept in the registry under regKey, and
' a RELOAD/RESET flag controls whether it is restored.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class frmEmployLook

    ''' <summary>
    ''' Filled by LoadandConnect alongside MainConnect.
    ''' </summary>
    Public cConnString As String = ""

    'QuickAssign Code constants
    Const Employ_Jobs As Int16 = 4833
    Const Employ_Crew As Int16 = 3080

    ''' <summary>
    ''' Unsaved-edit flag. Key presses, adding, deleting and auto references set it. A successful
    ''' save, a navigator CancelEdit or Accept clears it. Accept and FormClosing read it to decide
    ''' whether to ask.
    ''' </summary>
    Dim HasChanges As Boolean = False
    ''' <summary>
    ''' Set by AddingNew and read by CurrentChanged and PositionChanged, so that a newly appended
    ''' row gets its defaults and the label shows "New".
    ''' </summary>
    Dim AddingRecord As Boolean = False
    ''' <summary>
    ''' Connection used by UniqueReference, SaveChanges and DelEmployees; only LoadandConnect
    ''' assigns it, so those methods depend on that call happening first.
    ''' </summary>
    Dim MainConnect As String = ""
    ''' <summary>
    ''' Registry path for the grid layout. rbGridSave writes it and RefreshEmployees reads it back.
    ''' </summary>
    Dim regKey As String = "Maintenance Coordinator\HRLookup\Layouts\MainLayout"

    ''' <summary>
    ''' Entry point for a normal lookup. It records the connection and loads the employees. When
    ''' dialogReadOnly is set, it hides the navigator's editing buttons and disables both detail
    ''' groups and the layout buttons. LookupOnly hides the details tab entirely.
    ''' </summary>
    Public Sub LoadandConnect(ByVal StringConn As String, ByVal dialogReadOnly As Boolean, Optional ByVal LookupOnly As Boolean = False)

        Call AutoReset(StringConn, "Employees", "EmployID")

        Me.Width = 602
        Me.Height = 523
        cConnString = StringConn
        MainConnect = StringConn

        Call RefreshEmployees()

        If dialogReadOnly Then
            With dataEmployees.Buttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With

            GroupControl1.Enabled = False
            GroupControl2.Enabled = False

            rbGridReset.Enabled = False
            rbGridSave.Enabled = False
        End If

        ' Only hides the tab; the detail controls are still bound and are not disabled by this
        ' flag.
        If LookupOnly Then tabDetails.PageVisible = False

    End Sub

    ''' <summary>
    ''' Shows one employee read-only. The binding is filtered to the matching EmployID, the grid,
    ''' lookup tab and Accept button are hidden, and the detail controls are locked. Unlike
    ''' LoadandConnect, it does not set MainConnect.
    ''' </summary>
    Public Sub LoadDetailsOnly(ByVal RecID As String)

        Call RefreshEmployees()

        ' RecID is compared as text against EmployID.
        bsEmployees.Filter = "EmployID = '" & RecID & "'"

        tabLookup.PageVisible = False
        dataEmployees.Visible = False
        btnAccept.Visible = False

        ' Only the direct children of each group box are visited, so controls nested inside
        ' another container keep their normal state.
        For Each ob In GroupControl1.Controls
            Call SetReadOnly(ob)
        Next

        For Each ob In GroupControl2.Controls
            Call SetReadOnly(ob)
        Next

        ' Re-enabled explicitly so the user still has a way to close the form after the details
        ' are locked.
        btnCancel.Enabled = True

        ' If the filtered view's current row is not the requested ID, Find moves the position to
        ' it; with no row at all, the position is left alone.
        Dim drvSelected As DataRowView = bsEmployees.Current
        If drvSelected IsNot Nothing AndAlso drvSelected.Item("EmployID").ToString <> RecID Then bsEmployees.Position = bsEmployees.Find("EmployID", RecID)

    End Sub

    ''' <summary>
    ''' Buttons are hidden rather than disabled. TextBox and ComboBoxEdit become read-only, and any
    ''' other control type is left unchanged.
    ''' </summary>
    Private Sub SetReadOnly(ByVal ctrl As Control)
        If TypeOf ctrl Is SimpleButton Then
            Dim btn As SimpleButton = ctrl
            btn.Visible = False
        ElseIf TypeOf ctrl Is TextBox Then
            Dim txt As TextBox = ctrl
            txt.ReadOnly = True
        ElseIf TypeOf ctrl Is ComboBoxEdit Then
            Dim cbo As ComboBoxEdit = ctrl
            cbo.Properties.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Runs once per appended row, triggered from CurrentChanged. It clears AddingRecord first so
    ''' later position changes treat the row as an ordinary record. It then fills the new row's
    ''' defaults and jumps to the details tab for entry.
    ''' </summary>
    Private Sub AddEmployee()

        AddingRecord = False
        HasChanges = True

        Try
            ' Current is the row the navigator has just appended; the values stay in the bound
            ' table until SaveChanges sends them.
            Dim drv As DataRowView = bsEmployees.Current
            drv.Item("Name") = "New Employee"
            drv.Item("Inactive") = False

            TabControl1.SelectedTabPage = tabDetails

            txtName.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Instructions Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Removes the current row from the bound table only after a Yes answer. The database delete
    ''' happens later, when EndEdit runs SaveChanges and the adapter sends rows whose state is
    ''' Deleted.
    ''' </summary>
    Private Sub DeleteRecord()
        'This procedure deletes the current record from the DataSet.
        If bsEmployees.Count < 1 Then Exit Sub
        HasChanges = True
        Dim iRec As DataRowView
        iRec = bsEmployees.Current
        ' The name is read before removal so it can be shown in the confirmation text.
        Dim EMName As String = iRec.Item("Name").ToString()

        Dim DelMessage As String = "Do you really want to delete the selected employee?" & vbCrLf & _
                                    vbCrLf & EMName

        Try

            If MessageBox.Show(DelMessage, "Warning", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                bsEmployees.RemoveCurrent()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Function DelEmployees(ByVal EmployCnt As Integer) As Boolean

        Cursor = Cursors.WaitCursor

        Dim dbSuccess As Boolean = False

        'Define SQL Command
        Dim strDBConn As String = MainConnect
        Dim sqlConn As OleDb.OleDbConnection
        Dim sqlComm As OleDb.OleDbCommand
        Dim sqlAdapt As OleDb.OleDbDataAdapter
        Dim drv As DataRow

        Dim strTaskFill As String = "SELECT MechCnt FROM Mechanics " & _
                                    "WHERE MechID = " & EmployCnt.ToString

        Dim strTaskDel As String = "DELETE Mechanics WHERE MechCnt = @EmployID_del"

        sqlAdapt = New OleDb.OleDbDataAdapter(strTaskFill, strDBConn)

        Dim taTable As New DataTable("Mechanics")

        sqlAdapt.Fill(taTable)

        sqlConn = New OleDb.OleDbConnection(strDBConn)
        sqlConn.Open()
        sqlComm = New OleDb.OleDbCommand(strTaskDel, sqlConn)
        sqlComm.Parameters.AddWithValue("EmployID_del", EmployCnt)

        drv = taTable.Rows(0)

        'Delete Task First
        Try
            sqlComm.ExecuteNonQuery()
            drv.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Employee Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sqlConn.Close()
            Cursor = Cursors.Default
            Exit Function
        End Try

        'Delete Employee
        Try
            sqlAdapt.Update(taTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Employee Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlConn.Close()
            Cursor = Cursors.Default
        End Try

        dbSuccess = True

        Return dbSuccess

    End Function

    ''' <summary>
    ''' Raised before the new row exists; CurrentChanged then finds AddingRecord set and calls
    ''' AddEmployee.
    ''' </summary>
    Private Sub bsEmployees_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsEmployees.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsEmployees_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsEmployees.CurrentChanged
        If AddingRecord Then Call AddEmployee()
    End Sub

    ''' <summary>
    ''' Confirms the current selection and ends the dialog with OK. Nothing happens when the list is
    ''' empty.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If bsEmployees.Count < 1 Then Exit Sub

        If HasChanges Then
            ' Button2 makes No the default, so pressing Enter keeps the form open.
            Dim ans As DialogResult = MessageBox.Show("You have unsaved changes. Do you still want to exit?" _
                                                      , "Unsaved Information", MessageBoxButtons.YesNo, _
                                                      MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If ans = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        ' Cleared before DialogResult is set. If the form is shown as a dialog, setting
        ' DialogResult closes it and raises FormClosing, and the cleared flag keeps that handler
        ' from asking a second time.
        HasChanges = False
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Keeps the header label in step with the binding. The label shows the current name, "New"
    ''' while a row is being appended, or a placeholder when Position is -1 because the view is
    ''' empty.
    ''' </summary>
    Private Sub bsEmployees_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsEmployees.PositionChanged
        If AddingRecord = False Then
            If bsEmployees.Position >= 0 Then
                Dim iRec As DataRowView
                iRec = bsEmployees.Current
                lblEmployee.Text = CStr(iRec.Item("Name"))
            Else
                lblEmployee.Text = "No Current Record"
            End If
        Else
            lblEmployee.Text = "New"
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when no Employees row other than IDGuid's own carries the same Reference.
    ''' For example, checking "JOHN00001" for record A passes if only A (or nobody) has it, and
    ''' fails if record B also has it. Every early exit returns the default False, including a
    ''' missing guid, blank text or a connection failure. GiveFeedback only controls whether those
    ''' cases show a message.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, _
                           ByVal IDGuid As Guid, Optional ByVal GiveFeedback As Boolean = True) As Boolean


        Dim CheckPass As Boolean = False

        If IDGuid = Guid.Empty Then
            If GiveFeedback Then MessageBox.Show("There is no key element supplied to test the Reference against.", _
                                                 "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If

        If Trim(IDtoCheck) = "" Then
            If GiveFeedback Then MessageBox.Show("There is no valid 'Reference' supplied to test against.", _
                                                 "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If

        'Define SQL Command
        Dim StrSSQL As String = "SELECT * FROM Employees WHERE Reference = ?"

        Dim ConnString As String = MainConnect
        Dim sqlConn As OleDb.OleDbConnection
        Dim sqlComm As OleDb.OleDbCommand
        Dim sqlRead As OleDb.OleDbDataReader


        sqlConn = New OleDb.OleDbConnection(ConnString)
        Try
            sqlConn.Open()
        Catch ex As Exception
            If GiveFeedback Then MessageBox.Show(ex.Message, _
              "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        sqlComm = New OleDb.OleDbCommand(StrSSQL, sqlConn)
        sqlComm.Parameters.AddWithValue("@Reference", IDtoCheck)

        sqlRead = sqlComm.ExecuteReader()
        ' The first matching row with a different EmployID ends the check as not unique.
        If sqlRead.HasRows = True Then
            Try
                Do While sqlRead.Read
                    If CType(sqlRead("EmployID"), Guid) <> IDGuid Then
                        sqlRead.Close()
                        sqlConn.Close()
                        CheckPass = False
                        Exit Function
                    End If
                Loop
            Catch ex As Exception
                If GiveFeedback Then MessageBox.Show(ex.Message, _
                       "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sqlRead.Close()
                sqlConn.Close()
                Exit Function
            End Try
        End If

        sqlRead.Close()
        sqlConn.Close()
        CheckPass = True

        Return CheckPass

    End Function

    ''' <summary>
    ''' Checks the trimmed Reference text against the database, excluding the current record's own
    ''' EmployID, and reports the outcome.
    ''' </summary>
    Private Sub btnCheckReference_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckReference.Click
        'Check whether the ID is unique
        If bsEmployees.Count < 1 Then Exit Sub

        Dim drRecord As DataRowView = bsEmployees.Current

        Dim CheckRefer As String = Trim(txtReference.Text)
        If CheckRefer = "" Then
            MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim IsUnique As Boolean = UniqueReference(CheckRefer, _
                                                   drRecord.Item("EmployID"), True)

        If IsUnique Then
            MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Builds a Reference from the name plus a five-digit counter and takes the first value
    ''' UniqueReference accepts. For "John Smith", CleanReference gives "JOHN", so "JOHN00001" is
    ''' tried first, then "JOHN00002" if another employee holds it.
    ''' </summary>
    Private Sub btnAutoReference_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoReference.Click

        If Trim(txtReference.Text) <> "" Then 'Do you want to overwrite?
            Dim answer = MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            ' Both No and Cancel leave the existing Reference untouched.
            If answer <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If

        HasChanges = True

        Dim drRecord As DataRowView = bsEmployees.Current
        Dim recGuid As Guid = drRecord.Item("EmployID")
        Dim cntRefers As Integer = 0

        Dim CNaString As String = CleanReference(txtName.Text)

        Dim FinalCount As String
        Dim FinalNaString As String

        cntRefers = 0
        Do
            cntRefers += 1

            FinalCount = Format(cntRefers, "00000")
            FinalNaString = CNaString & FinalCount

            ' Feedback is turned off so the repeated checks do not raise a message box on each
            ' attempt.
            If UniqueReference(FinalNaString, recGuid, False) Then Exit Do

        Loop While cntRefers <= 99999

        txtReference.Text = FinalNaString

    End Sub


    ''' <summary>
    ''' Any close, including the window's close box, asks first when HasChanges is set; answering No
    ''' cancels the close.
    ''' </summary>
    Private Sub frmEmployLook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If HasChanges Then
            Dim ans As DialogResult = MessageBox.Show("You have unsaved changes. Do you still want to exit?" _
                                                      , "Unsaved Information", MessageBoxButtons.YesNo, _
                                                      MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If ans = Windows.Forms.DialogResult.No Then e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Reloads Employees through the typed table adapter and sorts the view by name. It then
    ''' applies the saved grid layout and refills both QuickAssign combos. Load errors are shown
    ''' together with the configured connection string.
    ''' </summary>
    Private Sub RefreshEmployees()

        Try
            taEmployees.Fill(MCMainDataSet.Employees)
            bsEmployees.Sort = "Name"
        Catch ex As Exception
            Dim ErrMessage As String = ex.Message & vbCrLf & vbCrLf & My.Settings.MCMainConnectionString
            MessageBox.Show(ErrMessage, "Employees Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Load column settings if refresh is flagged
        If GetSetting("Maintenance Coordinator", "HRLookup", "MainGrid", "RELOAD") = "RELOAD" Then
            gridEmployees.MainView.RestoreLayoutFromRegistry(regKey)
        End If
        ' Writing RELOAD back means a reset lasts for one load only, after which the stored layout
        ' applies again.
        SaveSetting("Maintenance Coordinator", "HRLookup", "MainGrid", "RELOAD")

        ' These calls sit outside the Try, so a connection failure rethrown by
        ' FillQuickAssignCombo reaches RefreshEmployees' caller.
        Call FillQuickAssignCombo(cboJobTitle, Employ_Jobs)
        Call FillQuickAssignCombo(cboCrew, Employ_Crew)

    End Sub

    Private Sub frmEmployLook_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call RefreshEmployees()

    End Sub

    ''' <summary>
    ''' Remove is handled here so the row is only removed after confirmation. Append and CancelEdit
    ''' are not marked handled, so the navigator still performs its own action. EndEdit saves first,
    ''' and HasChanges is cleared only when SaveChanges does not throw.
    ''' </summary>
    Private Sub dataEmployees_ButtonClick1(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataEmployees.ButtonClick
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            e.Handled = True
            Call DeleteRecord()
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            Exit Sub
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            Try
                Call SaveChanges()
                HasChanges = False
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf e.Button.ButtonType = NavigatorButtonType.CancelEdit Then
            HasChanges = False
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Typing in any of these detail boxes marks the record as having unsaved changes.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        HasChanges = True
    End Sub

    Private Sub OfficePhoneTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OfficePhoneTextBox.KeyPress
        HasChanges = True
    End Sub

    Private Sub MobilePhoneTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MobilePhoneTextBox.KeyPress
        HasChanges = True
    End Sub

    Private Sub EmailTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmailTextBox.KeyPress
        HasChanges = True
    End Sub

    Private Sub PayRateTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayRateTextBox.KeyPress
        HasChanges = True
    End Sub

    Private Sub EmgContactTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmgContactTextBox.KeyPress
        HasChanges = True
    End Sub

    Private Sub EmgPhoneTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmgPhoneTextBox.KeyPress
        HasChanges = True
    End Sub

    ''' <summary>
    ''' Replaces the combo's items with the non-null QItem values of one ItemType, sorted by QItem.
    ''' It opens its connection from My.Settings rather than MainConnect, and an open failure is
    ''' rethrown to the caller.
    ''' </summary>
    Private Sub FillQuickAssignCombo(ByVal cbo As ComboBoxEdit, ByVal QuickAssignType As Int16)
        'Fill the combo box with values from the Quick Assign table

        'Define SQL Command
        Dim StrSSQL As String = "SELECT * FROM QuickAssign " & _
            "WHERE ItemType = " & QuickAssignType.ToString & _
            " ORDER BY QItem"

        Dim ConnString As String = My.Settings.MCMainConnectionString
        Dim sqlConn As New OleDb.OleDbConnection(ConnString)

        Try
            sqlConn.Open()
        Catch ex As Exception
            Throw ex
        End Try

        Dim sqlComm As New OleDb.OleDbCommand(StrSSQL, sqlConn)
        Dim sqlRead As OleDb.OleDbDataReader = sqlComm.ExecuteReader()

        cbo.Properties.Items.Clear()

        'Go through datareader
        If sqlRead.HasRows Then
            Do While sqlRead.Read
                If Not IsDBNull(sqlRead("QItem")) Then
                    Call cbo.Properties.Items.Add(sqlRead("QItem"))
                End If
            Loop
        End If

        sqlRead.Close()
        sqlConn.Close()

    End Sub

    ''' <summary>
    ''' Derives a short prefix of up to four characters from a name. Leading digits are cut, inner
    ''' spaces are removed while the text is at least five characters long, and the start is
    ''' uppercased. Worked example: "John Smith" becomes "JohnSmith" and returns "JOHN"; "Al Bo"
    ''' becomes "AlBo" and returns "ALBO". Empty input returns an empty string.
    ''' </summary>
    Public Function CleanReference(StrToClean As String) As String
        'Attempt to extract a part of a name to be used as a 'Reference' in maint functions
        'Developed for auto-entry of references in employees table.

        Dim CleanStr As String = Trim(StrToClean)

        'Remove all preceeding numerals
        For i = 1 To Len(CleanStr)
            ' The scan stops at the first non-numeric character and keeps the text from there on.
            If Not IsNumeric(Mid(CleanStr, i, 1)) Then
                CleanStr = Mid(CleanStr, i, Len(CleanStr))
                Exit For
            End If
            CleanStr = Trim(CleanStr)
            'Remove a very small abbreviation at the front of the name if it exists
            If Asc(Mid(CleanStr, 1, 1)) < 65 And Len(CleanStr) > 5 Then CleanStr = Mid(CleanStr, 2, Len(CleanStr))
        Next

        'Remove spaces up to 2 into back
        Dim [iS] As Integer
        Do
            [iS] = InStr(1, CleanStr, " ", CompareMethod.Binary)
            ' Only a space after the first character is removed. The loop ends when no such space
            ' is found or the text drops below five characters.
            If [iS] > 1 Then
                CleanStr = Mid(CleanStr, 1, [iS] - 1) & Mid(CleanStr, [iS] + 1, Len(CleanStr))
                CleanStr = Trim(CleanStr)
            End If
        Loop Until [iS] < 2 Or Len(CleanStr) < 5

        'Return the Ucased first 4 characters or less
        Return UCase(Mid(CleanStr, 1, 4))

    End Function

    ''' <summary>
    ''' Assigning Filter replaces any filter already set, including the single-record filter from
    ''' LoadDetailsOnly, and RemoveFilter clears all filtering.
    ''' </summary>
    Private Sub ckActiveOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckActiveOnly.CheckedChanged

        If ckActiveOnly.Checked Then
            bsEmployees.Filter = "Inactive <> True"
        Else
            bsEmployees.RemoveFilter()
        End If

    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged

        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked

    End Sub

    ''' <summary>
    ''' A double click on a grid row opens the details tab for the current record.
    ''' </summary>
    Private Sub gridEmployees_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridEmployees.DoubleClick
        'Use the double click to access the detail entry area
        TabControl1.SelectedTabPage = tabDetails

    End Sub

    ''' <summary>
    ''' A right-click opens the grid menu at the screen position of the mouse.
    ''' </summary>
    Private Sub GridControl1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridEmployees.MouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            GridPopupMenu.ShowPopup(Control.MousePosition)
        End If
    End Sub

    ''' <summary>
    ''' Print preview needs the grid's printing library, so its absence is reported instead of
    ''' opening the preview.
    ''' </summary>
    Private Sub rbGridPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick

        If Not gridEmployees.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If

        gridEmployees.ShowPrintPreview()

    End Sub

    ''' <summary>
    ''' Only stores the RESET flag; RefreshEmployees then skips restoring the saved layout on the
    ''' next load.
    ''' </summary>
    Private Sub rbGridReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick

        Dim AskReset As String = "Do you want to reset the Lookup grid to default settings?" & _
                                 vbCrLf & vbCrLf & "WARNING: Any customization will be lost."

        Dim result As DialogResult = MessageBox.Show(AskReset, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)

        If result = Windows.Forms.DialogResult.Yes Then
            SaveSetting("Maintenance Coordinator", "HRLookup", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Writes the current view layout to regKey, which RefreshEmployees restores while the flag is
    ''' RELOAD.
    ''' </summary>
    Private Sub rbGridSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick

        gridEmployees.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' EndEdit comes first so the row being edited is committed to the table before Update sends
    ''' it. OleDbCommandBuilder derives the update and delete commands from SELECT * FROM Employees,
    ''' which needs a primary key in that result. Errors are rethrown to the EndEdit handler, which
    ''' shows them and leaves HasChanges set after a failed save.
    ''' </summary>
    Private Sub SaveChanges()

        'Define the adapter according to the selected table
        Dim StrSQL As String = "SELECT * FROM Employees"
        ' The adapter is built fresh on MainConnect for each save; the command builder bases its
        ' commands on this SELECT.
        Dim TheAdapter As New OleDb.OleDbDataAdapter(StrSQL, MainConnect)

        Dim command As New OleDb.OleDbCommandBuilder(TheAdapter)

        Try

            bsEmployees.EndEdit()

            'Update via adapter
            TheAdapter.UpdateCommand = command.GetUpdateCommand
            TheAdapter.DeleteCommand = command.GetDeleteCommand
            TheAdapter.InsertCommand = command.GetInsertCommand

            ' Update goes through every row of the dataset's Employees table by its row state,
            ' inserting Added rows, updating Modified ones and deleting Deleted ones.
            TheAdapter.Update(MCMainDataSet, "Employees")

        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
