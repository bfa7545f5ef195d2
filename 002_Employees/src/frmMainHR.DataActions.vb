' Runs the employee form's record bar: it loads the dataset, moves through employees, and sends
' add, delete, save and cancel through one dispatcher. The shared state is bsEmployees. Its
' position decides which ribbon buttons are enabled. Through PositionChanged, it also sets the
' filters on the five child binding sources to the current EmployID. Ribbon clicks pass an action
' string to dataActions, which calls AddEmployee, DeleteRecord or SaveChanges, or cancels pending
' edits. Each lookup button checks Rt_Edit before opening a quick-pick list and copies the chosen
' text into its field.
Imports System.Data.OleDb
Imports zalsaRex.clsLookups.Quick_Type
Imports Security_Components
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Disposing on FormClosed releases the form and its controls as soon as it closes, so this
    ''' instance can't be shown again.
    ''' </summary>
    Private Sub frmMainHR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

#Region "Data Actions"
    ''' <summary>
    ''' Reloads the employee table and then each child table from its adapter, and only then calls
    ''' UpdateFilter so the filter is applied to the freshly loaded rows.
    ''' </summary>
    Private Sub RefreshData()
        taEmployees.Fill(MCMainDataSet.Employees)
        taBenefits.Fill(MCMainDataSet.Benefits)
        taHRActivities.Fill(MCMainDataSet.HRActivities)
        taTraining.Fill(MCMainDataSet.Training)
        taDependants.Fill(MCMainDataSet.Dependants)
        taSpecial.Fill(MCMainDataSet.Special)
        UpdateFilter()
    End Sub
    
    Private Sub UpdateDataControl()
        Dim iRec As Integer

        ' Position is zero-based and -1 on an empty list, so adding 1 gives a one-based number:
        ' the third row shows "Record 3 of N", and an empty list shows "Record 0 of 0".
        iRec = bsEmployees.Position + 1
        lblRecordxOFx.Caption = "Record " & iRec.ToString & " of " & bsEmployees.Count.ToString

        If bsEmployees.Count > 0 Then
            ' On the first record iRec is 1, so moving to first or previous is switched off.
            If iRec < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If

            ' On the last record, for example iRec 5 of Count 5, moving to next or last is
            ' switched off.
            If iRec >= bsEmployees.Count Then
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
            ' With no rows, every navigation and edit button is off; Add New is never touched
            ' here, so a first employee can still be created.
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

    ''' <summary>
    ''' Fires on every move of bsEmployees, including after fills and adds, and keeps the child
    ''' grids in step with the selected employee.
    ''' </summary>
    Private Sub bsEmployees_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsEmployees.PositionChanged
        Dim drv As DataRowView

        UpdateDataControl()
        ' Position, not Count: under Mono a fill raises this event while Position is still -1.
        If bsEmployees.Position >= 0 Then
            drv = bsEmployees.Current
            ' EmployUid holds the current ID and builds every filter below; for EmployID 42 the
            ' child filters read "EmployID = 42", and Special rows must also carry ModuleNo 8000.
            EmployUid = CInt(drv.Item("EmployID"))
            lblCurrentRecord.Caption = CStr(drv.Item("Name"))
            bsBenefits.Filter = "EmployID = " & EmployUid.ToString
            bsHRActivities.Filter = "EmployID = " & EmployUid.ToString
            bsTraining.Filter = "EmployID = " & EmployUid.ToString
            bsDependants.Filter = "EmployID = " & EmployUid.ToString
            bsSpecial.Filter = "ModuleNo = 8000 AND ParentID = " & EmployUid.ToString
            ' A null TermDate is shown as a blank editor, and an editor value equal to the text
            ' "1/1/0001" is blanked too, so an unset date never shows as a real one.
            If IsDBNull(drv.Item("TermDate")) Then
                dateTermination.EditValue = ""
            ElseIf dateTermination.EditValue = "1/1/0001" Then
                dateTermination.EditValue = ""
            End If
        End If
    End Sub

    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsEmployees.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsEmployees.MovePrevious()

    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsEmployees.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsEmployees.MoveLast()
    End Sub

    ''' <summary>
    ''' Central dispatcher for the ribbon buttons; only the four action strings below are
    ''' recognised, and any other shows an error and leaves the cursor unchanged.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        Dim drv As DataRowView
        Dim SomeString As String
        Dim iEmployID As Integer
        Dim sError As String
        ' With an empty list only AddNew gets past this guard, so Remove, EndEdit and CancelEdit
        ' do nothing when there is no current row.
        If bsEmployees.Count < 1 And dAction <> "AddNew" Then Exit Sub

        drv = bsEmployees.Current
        iEmployID = -1
        SomeString = ""

        If dAction = "Remove" Then

            DeleteRecord()

        ElseIf dAction = "AddNew" Then

            AddEmployee()

        ElseIf dAction = "EndEdit" Then
            Try
                Me.Cursor = Cursors.WaitCursor
                SaveChanges()

                Me.Cursor = Cursors.Default
            Catch ex As Exception
                sError = ex.Message
                ' Error messages containing "DeleteCommand" are passed over silently; any other
                ' save error is shown to the user.
                If InStr(sError, "DeleteCommand") < 1 Then
                    MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Cursor = Cursors.Default
                End If

            End Try
        ElseIf dAction = "CancelEdit" Then
            ' Pending edits are discarded only on the employee, benefit and special sources; edits
            ' on the other child sources are kept.
            bsEmployees.CancelEdit()
            bsBenefits.CancelEdit()
            bsSpecial.CancelEdit()

        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Asks for a name and rejects blanks and exact duplicates. It then adds a row with default
    ''' flags and writes it to the database at once. Finally it reloads the table and selects the
    ''' new row by its name.
    ''' </summary>
    Private Sub AddEmployee()
        Dim SomeString As String
        Dim iPos As Integer = 0
        Dim iRec As Integer
        Dim drvN As DataRowView
        AddingRecord = False
        ResetAuto(connMain, "Employees", "EmployID")
        SomeString = InputBox("Please enter the name of your new employee and click OK.", "New Employee", "new")
        ' InputBox returns an empty string when cancelled, and Trim makes a name of only spaces
        ' count as a cancel too.
        If Trim(SomeString) = "" Then Exit Sub
        iRec = -1

        ' Find returns the row index or -1, so any value above -1 means the name is already taken.
        iRec = bsEmployees.Find("Name", SomeString)
        If iRec > -1 Then
            MessageBox.Show("You already have an employee with the name: " & SomeString & vbNewLine & "Please try again with a different name.", "New Employee", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Try
            drvN = bsEmployees.AddNew()
            drvN.Item("Name") = SomeString
            ' The flag columns and EMail are filled before EndEdit, so the saved row carries these
            ' values instead of leaving them empty.
            drvN.Item("IsMechanic") = False
            drvN.Item("Inactive") = False
            drvN.Item("Rehire") = False
            drvN.Item("CitizenProof") = False
            drvN.Item("EMail") = " "
            drvN.EndEdit()
            iPos = bsEmployees.Position
            bsEmployees.EndEdit()
            ' Update sends the new row and Fill reloads the table so it holds what the database
            ' stored; the reload may reorder rows, so the lookup by the unique name re-selects the
            ' new employee.
            taEmployees.Update(MCMainDataSet.Employees)
            taEmployees.Fill(MCMainDataSet.Employees)
            bsEmployees.Position = iPos
            bsEmployees.Position = bsEmployees.Find("Name", SomeString)
            ' The user lands on the details tab with the cursor in the name box, ready to complete
            ' the new record.
            TabControl1.SelectedTabPage = tabDetails
            txtName.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Confirms by showing the employee's name, then removes dependent rows from four tables by
    ''' EmployID before removing the employee from the binding source.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim drv As DataRowView = bsEmployees.Current
        Dim iEmployID As Integer = CInt(drv("EmployID"))
        Dim sName As String = CStr(drv("Name"))
        Dim sSQL As String

        sSQL = "Do you really want to delete the selected employee?" & vbNewLine & vbNewLine & sName


        Try
            If MessageBox.Show(sSQL, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                ' Each child delete uses a connection string from MainConnect; if one throws, the
                ' catch below shows the message and skips the remaining deletes and RemoveCurrent.
                oleDeleteRecs(MainConnect(), "Benefits", "EmployID", CStr(iEmployID))

                oleDeleteRecs(MainConnect(), "Dependants", "EmployID", CStr(iEmployID))
                oleDeleteRecs(MainConnect(), "HRActivities", "EmployID", CStr(iEmployID))

                oleDeleteRecs(MainConnect(), Act_Train, "EmployID", CStr(iEmployID))
                ' RemoveCurrent only marks the row deleted in the dataset; it reaches the database
                ' when an adapter update later writes the Employees table.
                bsEmployees.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the employee's row into a local table, runs a parameterised DELETE on its own
    ''' connection, then runs an adapter update on the local table.
    ''' </summary>
    Private Function DelEmployees(ByVal EmployUid As Integer) As Boolean
        Me.Cursor = Cursors.WaitCursor
        Dim sSQL As String
        Dim sDelSQL As String
        Dim drCurrent As DataRow
        Dim OleDbCmd As OleDbCommand
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim TargetConnection As OleDbConnection
        Dim sCon As String
        Dim bReturn As Boolean = False

        sCon = MainConnect()
        sSQL = "SELECT EmployID FROM Employees WHERE EmployID = " & EmployUid.ToString
        sDelSQL = "DELETE Employees WHERE EmployID = @EmployID_del"
        OleDbDataAdapter1 = New OleDbDataAdapter(sSQL, sCon)
        Dim tblDelEmployess As New DataTable("Employees")
        OleDbDataAdapter1.Fill(tblDelEmployess)

        TargetConnection = New OleDbConnection(sCon)
        TargetConnection.Open()
        OleDbCmd = New OleDbCommand(sDelSQL, TargetConnection)
        ' OleDb binds parameters by position rather than by name, so only the order of
        ' AddWithValue calls matters here.
        OleDbCmd.Parameters.AddWithValue("EmployID_del", EmployUid)


        ' Rows(0) needs the SELECT to have matched the employee; with no match it throws here,
        ' before either Try block.
        drCurrent = tblDelEmployess.Rows(0)

        Try
            OleDbCmd.ExecuteNonQuery()
            ' Marking the row Unchanged means the following adapter Update finds no pending change
            ' in it to send.
            drCurrent.AcceptChanges()     ' set the state of the row in the DataTable to unchanged
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Employee Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TargetConnection.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try

        Try
            OleDbDataAdapter1.Update(tblDelEmployess)   ' update all rows including the deleted rows in the database
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Employee Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            TargetConnection.Close()
            Me.Cursor = Cursors.Default
        End Try
        ' The result is False only when the DELETE command fails; an error in the second Try is
        ' shown but the function still returns True.
        bReturn = True
        DelEmployees = bReturn
    End Function

    ''' <summary>
    ''' Each ribbon button maps to exactly one action string handled by dataActions.
    ''' </summary>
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

#End Region

    ''' <summary>
    ''' Every lookup button uses the same pattern: without Rt_Edit it calls NotAllowed and stops,
    ''' otherwise ShowQuick returning 1 means a value was picked and qwkText goes into the field.
    ''' </summary>
    Private Sub txtPensionPlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPensionPlan.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim lk As New zalsaRex.clsLookups
        If lk.ShowQuick(MainConnect(), Employ_Pension, "Pension Plans", False, False) = 1 Then
            txtPensionPlan.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub

    ''' <summary>
    ''' Reads the ModSettings row for ModuleNo 8000. If there is none, it calls CreateSettings and
    ''' queries again. Captions are then taken from the first row, and they stay as they were if the
    ''' second query is still empty.
    ''' </summary>
    Private Sub SetUserFieldsObsolete()
        Dim OleDbRdr As OleDbDataReader
        Dim sSQL As String

        sSQL = "SELECT * FROM ModSettings WHERE ModuleNo = 8000"
        OleDbRdr = MainDataReader(sSQL)
        If OleDbRdr.HasRows = False Then
            OleDbRdr.Close()
            CreateSettings()
            OleDbRdr = MainDataReader(sSQL)
        End If
        If OleDbRdr.HasRows Then
            OleDbRdr.Read()
            groupUserFields.Text = CStr(OleDbRdr("UserGroup"))
            lblPayRoll1.Text = CStr(OleDbRdr("Option1"))
            lblPayroll2.Text = CStr(OleDbRdr("Option2"))
            lblPayroll3.Text = CStr(OleDbRdr("Option3"))
            lblOther.Text = CStr(OleDbRdr("Option4"))
            lblInsuranceOther.Text = CStr(OleDbRdr("Option5"))
        End If
        OleDbRdr.Close()

    End Sub

    Private Sub rbModuleSettings_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbModuleSettings.ItemClick
    End Sub

    Private Sub btnJobTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJobTitle.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        Dim lk As New zalsaRex.clsLookups
        ' Job titles come from the Employ_Jobs list; closing the list without a pick leaves
        ' cboJobTitle unchanged.
        If lk.ShowQuick(MainConnect(), Employ_Jobs, "Job Titles", False, False) = 1 Then
            cboJobTitle.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub

    Private Sub btnCrew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrew.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        Dim lk As New zalsaRex.clsLookups
        ' Same pattern for crews: only a return of 1 writes the chosen text into cboCrew.
        If lk.ShowQuick(MainConnect(), Employ_Crew, "Crew", False, False) = 1 Then
            cboCrew.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub

    Private Sub btnDepartment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDepartment.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        Dim lk As New zalsaRex.clsLookups
        ' Same pattern for departments, filling cboDepartment from the Employ_Dept list.
        If lk.ShowQuick(MainConnect(), Employ_Dept, "Departments", False, False) = 1 Then
            cboDepartment.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub

    Private Sub btnEmgRelation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmgRelation.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        Dim lk As New zalsaRex.clsLookups
        ' The emergency-contact relationship is picked from the Employ_Relation list and written
        ' into cboEmgRelation.
        If lk.ShowQuick(MainConnect(), Employ_Relation, "Relationship", False, False) = 1 Then
            cboEmgRelation.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub



End Class
