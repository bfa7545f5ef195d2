' Lets the user browse, edit and pick an employee, and shows each employee's open work orders.
' Load first sets MainConnect and WorkConnect, then fills both data sets and the job title and
' crew lists; the later database calls read MainConnect. Moving to another employee re-filters
' bsWorkOrders by that employee's EmployID. The AddingRecord flag is set when a new row starts and
' cleared by any navigator button, and it blanks the work order list in between. HasChanges is set
' by typing or by generating a reference, and cleared by the navigator's save or cancel.
' References are checked for uniqueness against the database, and new ones are built from the name
' plus a five-digit counter.
#Region "Imports statements"

Imports System.Data.OleDb
Imports System.Data
Imports System.Data.SqlClient
Imports zalsaRex.MCMainDataSet
Imports selveZa

#End Region

Partial Public Class frmSelMechanic
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"


#Region "Connections String"

#End Region

#End Region

#Region "Form Start/Data access"

#Region "Form Changes"

    ''' <summary>
    ''' This box has its own handler with the same effect as the shared detail-box handler further
    ''' down.
    ''' </summary>
    Private Sub EmgPhoneTextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles EmgPhoneTextBox.KeyPress

        HasChanges = True

    End Sub

#Region "Quick Assign"

    ''' <summary>
    ''' Loads the QItem values of QuickAssign rows of one ItemType into the combo, in QItem order.
    ''' </summary>
    Private Sub FillQuickAssignCombo(cbo As DevExpress.XtraEditors.ComboBoxEdit, QuickAssignType As Short)

        Dim sSQL As String
        Dim sConnect As String
        Dim DBCon As OleDbConnection

        ' QuickAssignType is a Short, so its text is only digits and perhaps a minus sign.
        sSQL = "SELECT * FROM QuickAssign WHERE ItemType = " & QuickAssignType.ToString & " ORDER BY QItem"
        sConnect = MainConnect
        DBCon = New OleDbConnection(sConnect)
        Try
            DBCon.Open()

        Catch ex As Exception

            ' If the connection fails to open, the combo keeps the items it already had and no
            ' message is shown.
            Exit Sub

        End Try

        Dim MCCmd As OleDbCommand = New OleDbCommand(sSQL, DBCon)
        Dim Reader As OleDbDataReader = Nothing
        Try
        Reader = MCCmd.ExecuteReader

        ' The list is cleared only once the reader is open, so a failed open leaves the old items
        ' in place.
        cbo.Properties.Items.Clear()

        If Reader.HasRows Then

            Do While Reader.Read()


                ' Rows with a null QItem are skipped, and duplicate values are added as they come.
                If IsDBNull(Reader.Item("QItem")) = False Then cbo.Properties.Items.Add(Reader.Item("QItem"))


            Loop

        End If

        Finally
            ' The Finally closes the reader and the connection even when the query or the loop
            ' throws.
            If Reader IsNot Nothing Then Reader.Close()
            DBCon.Close()
        End Try

    End Sub

#End Region


#End Region

#Region "Procedures"

    ''' <summary>
    ''' Builds a short upper-case key from a name. For example, "Mary Smith" keeps its text, loses
    ''' its space to become "MarySmith", and returns "MARY". An empty string returns "", and a name
    ''' shorter than four characters returns fewer characters.
    ''' </summary>
    Public Function CleanReference(StrToClean As String) As String

        Dim Result As String
        Dim intLoc As Integer

        Result = Trim(StrToClean)

        '-- Remove numbers and everything before
        For intLoc = 1 To Len(Result)

            ' Trace for "123Bob": at 1 the first character is numeric and the string is 6 long, so
            ' it drops to "23Bob". At 2 it is numeric again, but the length is 5, so it stays. At
            ' 3 "B" is not numeric, which gives "Bob" and "BOB".
            If IsNumeric(Mid(Result, intLoc, 1)) = False Then

                ' The upper bound of the For was fixed at the first length, but Result shrinks
                ' inside the loop, so intLoc indexes the shortened string.
                Result = Mid(Result, intLoc, Len(Result))
                Exit For

            Else

                Result = Trim(Result)

                '-- Special one to remove (M)
                If Asc(Mid(Result, 1, 1)) < 65 And Len(Result) > 5 Then Result = Mid(Result, 2, Len(Result))

            End If

        Next intLoc

        '-- Remove Spaces in text
        Do

            ' A space at position 1 or none at all (0) ends the loop, as does text shorter than
            ' five characters; only the first four characters are used afterwards.
            intLoc = InStr(1, Result, " ")
            If intLoc > 1 Then

                Result = Mid(Result, 1, intLoc - 1) & Mid(Result, intLoc + 1, Len(Result))
                Result = Trim(Result)

            End If

        Loop While intLoc >= 2 And Len(Result) >= 5

        '-- We now have all in Upper and the first 4 characters
        CleanReference = UCase(Mid(Result, 1, 4))

    End Function


#End Region

#End Region

#Region "Navigation Steering"

    Private Sub ckActiveOnly_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckActiveOnly.CheckedChanged

        If ckActiveOnly.Checked = True Then

            ' When checked, only rows whose Inactive is not True are listed.
            bsEmployees.Filter = "Inactive <> True"

        Else

            ' Unchecking removes the filter altogether, so inactive employees show again.
            bsEmployees.RemoveFilter()

        End If

    End Sub

    Private Sub ckFilterRow_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckFilterRow.CheckedChanged

        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked

    End Sub

    Private Sub gridEmployees_DoubleClick(sender As Object, e As System.EventArgs) Handles gridEmployees.DoubleClick

        ' Only the tab changes; the current row is whichever row the grid has already made
        ' current.
        TabControl1.SelectedTabPage = tabDetails

    End Sub

    Private Sub GridControl1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gridEmployees.MouseClick

        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' Control.MousePosition is in screen coordinates, which is what ShowPopup takes here.
            GridPopupMenu.ShowPopup(Control.MousePosition)

        End If

    End Sub

    Private Sub rbGridPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick

        ' IsPrintingAvailable is False when the DevExpress printing library cannot be loaded.
        If gridEmployees.IsPrintingAvailable = False Then

            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub

        Else

            gridEmployees.ShowPrintPreview()

        End If

    End Sub

    Private Sub rbGridReset_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick

        Dim Msg As String

        Msg = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf
        Msg &= "WARNING: Any customization will be lost."

        ' Any answer other than Yes, including Cancel, leaves everything unchanged.
        If MessageBox.Show(Msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            ' This only stores the RESET marker in the VB settings area of the registry; the grid
            ' on screen keeps its current layout.
            SaveSetting("Maintenance Coordinator", "HRLookup", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


    End Sub

    Private Sub rbGridSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick

        ' Saves the main view's current layout under regKey.
        gridEmployees.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Writes every added, changed and deleted row of MainDemoDataSet.Employees back to the
    ''' Employees table.
    ''' </summary>
    Private Sub SaveChanges()

        Dim sSQL As String
        Dim MCUpdateDA As OleDbDataAdapter
        Dim MCCommandBuilder As OleDbCommandBuilder

        sSQL = "SELECT * FROM Employees"

        ' The command builder derives its insert, update and delete statements from this SELECT,
        ' so the table's key must be among the selected columns.
        MCUpdateDA = New OleDbDataAdapter(sSQL, MainConnect)
        MCCommandBuilder = New OleDbCommandBuilder(MCUpdateDA)
        ' A new employee takes the number the database gave it, so a later save of it finds its row.
        AddHandler MCUpdateDA.RowUpdated, Sub(s As Object, ev As OleDbRowUpdatedEventArgs)
                                              ' This runs on the adapter's own connection, still
                                              ' open during Update, so @@IDENTITY returns the
                                              ' value from the insert just made.
                                              If ev.StatementType = StatementType.Insert AndAlso ev.Status = UpdateStatus.Continue Then ev.Row("EmployID") = New OleDbCommand("SELECT @@IDENTITY", ev.Command.Connection).ExecuteScalar()
                                          End Sub

        Try

            ' Commits the pending edit in the bound controls to the row first; otherwise the row
            ' being edited would not be written.
            bsEmployees.EndEdit()

            MCUpdateDA.UpdateCommand = MCCommandBuilder.GetUpdateCommand()
            MCUpdateDA.DeleteCommand = MCCommandBuilder.GetDeleteCommand()
            MCUpdateDA.InsertCommand = MCCommandBuilder.GetInsertCommand()

            MCUpdateDA.Update(MainDemoDataSet, "Employees")

        Catch ex As Exception

            ' On error the message is shown, but the caller still clears HasChanges.
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Data Navigation"

    Private Sub bsEmployees_CurrentChanged1(sender As System.Object, e As System.EventArgs) Handles bsEmployees.CurrentChanged

        Dim drv As DataRowView
        Dim EmployID, FilDate As String


        ' While AddingRecord is True, the new row has no saved EmployID, so no work orders are
        ' shown.
        If AddingRecord = False Then

            If bsEmployees.Count > 0 Then

                drv = bsEmployees.Current

                lblEmployee.Text = drv("Name")

                ' This is today plus one month, written as a # date literal for the BindingSource
                ' filter, e.g. "StartDate < #07/15/2025#". Work orders starting on or after that date
                ' are hidden.
                FilDate = Format(DateAdd(DateInterval.Month, 1, Now), "MM\/dd\/yyyy")
                FilDate = "StartDate < #" & FilDate & "#"
                EmployID = drv("EmployID").ToString

                ' For EmployID 12, this adds " AND (Assign1 = 12 OR Assign2 = 12 OR Assign3 = 12)
                ' ". The ID is not quoted, so it compares as a number.
                FilDate &= " AND (Assign1 = " & EmployID & " OR Assign2 = " & EmployID & " OR Assign3 = " & EmployID & ") "
                ' Only work orders with a status below 9 are shown.
                FilDate &= " AND Status < 9"

                bsWorkOrders.Filter = FilDate

            Else

                lblEmployee.Text = "New"
                ' This filter matches only a TaskID of NOMATCH, which empties the work order list.
                bsWorkOrders.Filter = "TaskID = 'NOMATCH'"

            End If

        Else

            lblEmployee.Text = "Adding Record"
            bsWorkOrders.Filter = "TaskID = 'NOMATCH'"

        End If

    End Sub

#End Region

#Region "Form Start and Edits"

    ''' <summary>
    ''' Loads the work orders and the employees (the current employee then filters the schedule)
    ''' and the job title and crew lists, on the connections in My.Settings.
    ''' </summary>
    Private Sub frmSelMechanic_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' These must be set before anything else here runs, because FillQuickAssignCombo,
        ' SaveChanges and UniqueReference all read MainConnect.
        MainConnect = My.Settings.MainDemoConnectionString
        WorkConnect = My.Settings.MCWorkConnectionString

        Try
            WorkOrdersTableAdapter.Fill(MCWorkDataSet.WorkOrders)
            taEmployees.Fill(MainDemoDataSet.Employees)
            bsEmployees.Sort = "Name"
        Catch ex As Exception
            ' The connection string is shown with the error so the user can see which database
            ' failed.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & MainConnect, "Employees Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' These run even if the fills above failed; each one returns quietly if it cannot connect.
        FillQuickAssignCombo(cboJobTitle, Employ_Jobs)
        FillQuickAssignCombo(cboCrew, Employ_Crew)

    End Sub

    ''' <summary>Typing in a detail box marks the employee as changed.</summary>
    Private Sub txtName_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress, OfficePhoneTextBox.KeyPress, MobilePhoneTextBox.KeyPress, EmailTextBox.KeyPress, PayRateTextBox.KeyPress, EmgContactTextBox.KeyPress
        HasChanges = True
    End Sub

    Private Sub bsEmployees_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsEmployees.AddingNew
        ' AddingNew fires before the new row becomes current, so the CurrentChanged that follows
        ' already sees AddingRecord as True.
        AddingRecord = True
    End Sub

    ''' <summary>Select returns the current employee to the caller.</summary>
    Private Sub btnAccept_Click(sender As Object, e As System.EventArgs) Handles btnAccept.Click
        DialogResult = Windows.Forms.DialogResult.OK
        ' Hide rather than Close leaves the form, and its current employee, available after the
        ' dialog returns.
        Hide()
    End Sub

    ''' <summary>The navigator's save button writes the edited employees to the database.</summary>
    Private Sub dataEmployees_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataEmployees.ButtonClick
        ' Any navigator button ends the adding of a new employee (Append starts a new one after this).
        AddingRecord = False
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveChanges()
            ' HasChanges is cleared even when SaveChanges has just reported an error.
            HasChanges = False
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            HasChanges = False
        End If
    End Sub

    ''' <summary>
    ''' True when no employee other than RecordID has this Reference. A blank reference or a failed
    ''' open gives False.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal RecordID As Object, Optional ByVal GiveFeedback As Boolean = True) As Boolean

        ' Returns True when no row has the reference, or when every row with it is RecordID
        ' itself. For example, if EmployID 7 holds MARY00001, the result is True for record 7 and
        ' False for record 8. A new row's DBNull ID becomes "", so any match counts as a clash.
        If Trim(IDtoCheck) = "" Then Return False

        Dim sqlConn As New OleDbConnection(MainConnect)
        Try
            sqlConn.Open()
        Catch ex As Exception
            If GiveFeedback Then MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        Dim sqlComm As New OleDbCommand("SELECT EmployID FROM Employees WHERE Reference = ?", sqlConn)
        ' OleDb binds parameters by position to the ?, so the name here is only a label.
        sqlComm.Parameters.AddWithValue("@Reference", IDtoCheck)
        Dim sqlRead As OleDbDataReader = sqlComm.ExecuteReader()
        UniqueReference = True
        Do While sqlRead.Read
            If sqlRead("EmployID").ToString <> RecordID.ToString Then UniqueReference = False
        Loop
        sqlRead.Close()
        sqlConn.Close()

    End Function

    Private Sub btnCheckReference_Click(sender As Object, e As System.EventArgs) Handles btnCheckReference.Click

        ' The check uses the text box value against the database, so references that exist only in
        ' unsaved rows of the data set are not counted.
        If bsEmployees.Count < 1 Then Exit Sub
        Dim drRecord As DataRowView = bsEmployees.Current

        If Trim(txtReference.Text) = "" Then
            MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf UniqueReference(Trim(txtReference.Text), drRecord.Item("EmployID"), True) Then
            MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Fills Reference with CleanReference of the name plus the first five-digit counter that no
    ''' other employee uses, e.g. MARY00001.
    ''' </summary>
    Private Sub btnAutoReference_Click(sender As Object, e As System.EventArgs) Handles btnAutoReference.Click

        ' With no rows there is no current employee to give a reference to.
        If bsEmployees.Count < 1 Then Exit Sub
        If Trim(txtReference.Text) <> "" Then
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If

        HasChanges = True
        Dim drRecord As DataRowView = bsEmployees.Current
        Dim NameString As String = CleanReference(txtName.Text)
        Dim Counter As Integer = 0
        Dim NewReference As String
        ' Each attempt opens its own connection. A failed open returns False without a message, so
        ' the loop then runs until Counter passes 99999.
        Do
            Counter += 1
            NewReference = NameString & Format(Counter, "00000")
        Loop Until UniqueReference(NewReference, drRecord.Item("EmployID"), False) Or Counter > 99999

        ' The reference is written to the bound row, so the text box shows it; it reaches the
        ' database only on the navigator's save.
        drRecord.Item("Reference") = NewReference

    End Sub

#End Region

    Private Sub lblDBPath_Click(sender As System.Object, e As System.EventArgs) Handles lblDBPath.Click

        Dim msg As String

        msg = "zalnoVio Connections:" & vbCrLf & vbCrLf
        ' Both connection strings are read from My.Settings by name, not from MainConnect and
        ' WorkConnect.
        msg = msg + My.Settings.Item("MainDemoConnectionString")
        msg = msg + vbCrLf & vbCrLf + My.Settings.Item("MCWorkConnectionString")

        MessageBox.Show(msg, "Connections", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

End Class
