''' <summary>
''' Shows and edits the trip log records for the asset that is current on frmMainAssets. Load fills
''' the whole TripLog table, then filters bsTripTracker to that asset's EquipID and sorts it by
''' TripStart. AddRecord seeds new rows from the asset row, and SubmitChanges pushes edits through
''' taTripLog. DeleteRecord removes the bound row and then deletes it in the database through
''' DelFuelRecord. Lookup buttons fill the designation, purpose, project and employee boxes, and
''' btnUpdateMeter writes the end odometer back to the asset row, so frmMainAssets.bsAssets must
''' have a current row while this form is used.
''' </summary>
Public Class frmTripTracker

    Const Trip_Purpose As Int16 = 4060
    Const Trip_Design As Int16 = 4062
    Const Trip_Project As Int16 = 4064

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing this way does not call SubmitChanges, so edits not yet saved with btnSaveChanges
        ' are never written to the database.
        Me.Dispose()
    End Sub

    Private Sub frmTripTracker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taTripLog.Fill(MCMainDataSet.TripLog)
        Dim drv As DataRowView
        drv = frmMainAssets.bsAssets.Current
        ' The filter is built by concatenation, so EquipID 17 gives "AssetUID = 17". If bsAssets
        ' has no current row, drv is Nothing and this line throws.
        bsTripTracker.Filter = "AssetUID = " & drv("EquipID").ToString
        bsTripTracker.Sort = "TripStart"

    End Sub

    Private Sub AddRecord()
        Try

            Dim drv As DataRowView, drvA As DataRowView


            'Create new record
            drv = frmMainAssets.bsAssets.Current
            ' AddNew returns the new item. IndexOf finds it in the filtered, sorted view, and
            ' setting Position makes it the Current row read on the next line.
            bsTripTracker.Position = bsTripTracker.IndexOf(bsTripTracker.AddNew())
            'Set up initial values - computer date & time
            drvA = bsTripTracker.Current
            ' The row fields and the date editors all get today's short date, so a new trip starts
            ' and ends on the same day.
            drvA.Item("TripStart") = FormatDateTime(Now, DateFormat.ShortDate)
            drvA.Item("TripEnd") = FormatDateTime(Now, DateFormat.ShortDate)
            dateStart.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
            dateEnd.EditValue = FormatDateTime(Now, DateFormat.ShortDate)

            drvA.Item("Designation") = "New Trip"
            txtDesignation.Text = "New Trip"
            ' Copying EquipID into AssetUID keeps the new row inside the AssetUID filter set in
            ' Load.
            drvA.Item("AssetUID") = drv("EquipID")

            'Grab current meter value if available and put it in as start and end values
            If Not IsDBNull(drv("MeterValue")) Then
                drvA.Item("OdometerStart") = drv("MeterValue")
                drvA.Item("OdometerEnd") = drv("MeterValue")

                calcMeterStart.EditValue = drv("MeterValue")
                calcMeterEnd.EditValue = drv("MeterValue")
            End If

            txtDesignation.SelectAll()
            txtDesignation.Focus()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        AddRecord()
        ' Both buttons are enabled even when AddRecord failed and showed its error.
        btnDelete.Enabled = True
        btnSaveChanges.Enabled = True

    End Sub

    Private Sub DeleteRecord()
        Dim drv As DataRowView
        Dim RecDate As String
        Dim Msg As String
        Dim RecUid As Integer


        ' With an empty view nothing happens and no prompt is shown.
        If bsTripTracker.Count > 0 Then
            'Grab current record date and delete it, if allowed
            drv = bsTripTracker.Current
            RecUid = drv.Item("UniqueID")

            RecDate = FormatDateTime(drv.Item("TripStart"), DateFormat.ShortDate)


            Msg = "Do you really want to delete the selected record?" & vbCrLf & vbCrLf & RecDate

            Try
                If MessageBox.Show(Msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                    ' The DataRow is kept before RemoveCurrent because drv leaves the view once it
                    ' is removed. Accepting the deleted row takes it out of the table, so a later
                    ' taTripLog.Update will not send the delete again. When DelFuelRecord returns
                    ' False, the row stays marked Deleted until the next SubmitChanges.
                    Dim DelRow As DataRow = drv.Row
                    bsTripTracker.RemoveCurrent()
                    If DelFuelRecord(RecUid) Then DelRow.AcceptChanges()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Returns False when the DELETE command throws or no row has the id. It returns True even
    ''' if the adapter update fails.
    ''' </summary>
    Private Function DelFuelRecord(ByVal RecUid As Integer) As Boolean
        Me.Cursor = Cursors.WaitCursor
        Dim result As Boolean = False
        Dim StrCon As String = AssetsData.MainConnect()
        Dim Mycmd As OleDb.OleDbCommand
        Dim myConnection As OleDb.OleDbConnection
        Dim MyDataAdapter As OleDb.OleDbDataAdapter

        Dim MyRow As DataRow

        Dim MySQL As String = "SELECT UniqueID FROM TripLog WHERE UniqueID = ?"
        Dim strUpdate As String = "DELETE TripLog WHERE UniqueID = @RecID_del"
        MyDataAdapter = New OleDb.OleDbDataAdapter(MySQL, StrCon)
        ' OleDb binds parameters by position, so this value fills the single ? whatever its name.
        MyDataAdapter.SelectCommand.Parameters.AddWithValue("RecID", RecUid)
        Dim MyDataTable As New DataTable("TripLog")
        MyDataAdapter.Fill(MyDataTable)
        ' The adapter above opens and closes its own connection from StrCon; this second
        ' connection serves only the DELETE command.
        myConnection = New OleDb.OleDbConnection(StrCon)
        myConnection.Open()
        Mycmd = New OleDb.OleDbCommand(strUpdate, myConnection)
        Mycmd.Parameters.AddWithValue("RecID_del", RecUid)
        Try
            ' The row is read before ExecuteNonQuery, so an id with no match throws here and the
            ' DELETE never runs.
            MyRow = MyDataTable.Rows(0)
            Mycmd.ExecuteNonQuery()
            MyRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The connection is closed and the cursor restored here by hand, because Exit Function
            ' skips the second Try and its Finally.
            myConnection.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try
        Try
            MyDataAdapter.Update(MyDataTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Submit Deleted Record", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally runs whether or not Update fails, so the connection always closes on
            ' this path.
            myConnection.Close()
            Me.Cursor = Cursors.Default
        End Try
        result = True
        Return result
    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        DeleteRecord()
    End Sub

    Private Sub SubmitChanges()

        Try
            ' EndEdit commits the pending edit of the current row into the DataTable. Without it,
            ' the row being edited would be missed by Update.
            bsTripTracker.EndEdit()

            taTripLog.Update(MCMainDataSet.TripLog)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        SubmitChanges()
    End Sub

    Private Sub btnUpdateMeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateMeter.Click
        Dim drv As DataRowView = frmMainAssets.bsAssets.Current
        ' DBNull.ToString gives an empty string, so a missing meter value is shown as 0 in the
        ' message.
        Dim CurValue As Double = If(Trim(drv.Item("MeterValue").ToString) = "", 0.0, CDbl(drv.Item("MeterValue").ToString))
        ' A blank end-meter field leaves the method with no message.
        If Trim(calcMeterEnd.Text) = "" Then Exit Sub
        Dim NewValue As Double = CDbl(calcMeterEnd.Text)
        Dim Msg As String

        Msg = "Do you want to update the current asset meter value with the value entered here?" & vbCrLf & vbCrLf
        Msg &= "Current Value: " & CurValue.ToString & vbCrLf
        Msg &= "New Value: " & NewValue.ToString

        If Trim(NewValue) <> "" Then
            ' Only Yes applies the value. No and Cancel both leave the asset unchanged.
            If MessageBox.Show(Msg, "Update Meter", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The value is written to the asset's bound row and text box on frmMainAssets.
                ' This form never saves it to the database.
                drv.Item("MeterValue") = NewValue
                frmMainAssets.txtMeterReading.Text = NewValue
            End If
        End If
    End Sub


    Private Sub txtDesignation_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDesignation.ButtonClick
        ' The lookup opens only when a trip record exists. Cancelling keeps the current text.
        If bsTripTracker.Count > 0 Then
            Dim lk As New zalsaRex.clsLookups
            If lk.ShowQuick(AssetsData.MainConnect, Trip_Design, "QuickAssign Selection", False, False) = DialogResult.OK Then
                txtDesignation.Text = lk.qwkText
            End If
            'clear object
            lk = Nothing
        End If
    End Sub

    Private Sub txtPurpose_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPurpose.ButtonClick
        If bsTripTracker.Count > 0 Then
            Dim lk As New zalsaRex.clsLookups
            ' The same lookup as Designation, with Trip_Purpose passed as the second argument of
            ' ShowQuick.
            If lk.ShowQuick(AssetsData.MainConnect, Trip_Purpose, "QuickAssign Selection", False, False) = DialogResult.OK Then
                txtPurpose.Text = lk.qwkText
            End If
            'clear object
            lk = Nothing
        End If

    End Sub

    Private Sub txtProject_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtProject.ButtonClick
        If bsTripTracker.Count > 0 Then
            Dim lk As New zalsaRex.clsLookups
            ' The same lookup again, with Trip_Project passed to ShowQuick.
            If lk.ShowQuick(AssetsData.MainConnect, Trip_Project, "QuickAssign Selection", False, False) = DialogResult.OK Then
                txtProject.Text = lk.qwkText
            End If
            'clear object
            lk = Nothing
        End If

    End Sub

    Private Sub TabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged
        'Control for edit buttons
        If bsTripTracker.Count < 1 Then
            btnDelete.Enabled = False
            btnSaveChanges.Enabled = False
            Exit Sub
        End If

        If bsTripTracker.Count >= 1 Then
            'Enable edit buttons
            btnDelete.Enabled = True
            btnSaveChanges.Enabled = True
        End If
    End Sub

    Private Sub txtEmployee_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtEmployee.ButtonClick

        If bsTripTracker.Count > 0 Then
            Dim lk As New zalsaRex.clsLookups

            If lk.ShowEmployees(AssetsData.MainConnect, False, False, "") = DialogResult.OK Then
                ' Tag holds the selected recUID alongside the name shown in the box.
                txtEmployee.Tag = lk.recUID
                txtEmployee.Text = lk.recName
            End If
            'clear object
            lk = Nothing
        End If
    End Sub

    Private Sub bsTripTracker_PositionChanged(sender As Object, e As EventArgs) Handles bsTripTracker.PositionChanged
        Dim drv As DataRowView = bsTripTracker.Current
        ' The box is cleared first, so a row with no EmployeeUID does not keep the previous row's
        ' name.
        txtEmployee.Text = ""
        If drv IsNot Nothing AndAlso Not IsDBNull(drv("EmployeeUID")) Then
            txtEmployee.Text = modAssets.GetEmployeeName(drv("EmployeeUID"))
        End If
    End Sub

    Private Sub txtTotalMiles_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtTotalMiles.ButtonClick
        Dim mra As Double 'Meter reading start
        Dim mre As Double 'Meter reading end
        Dim tm As Double
        ' Val returns 0 for empty or non-numeric input, and the check below then rejects it.
        mra = Val(calcMeterStart.EditValue)
        mre = Val(calcMeterEnd.EditValue)

        ' Start 1200 with end 1150 is rejected, and so is an end of 0. Start 1000 with end 1234.5
        ' passes and gives 234.5.
        If mra > mre Or mre <= 0 Then
            MessageBox.Show("Could not calculate mileage with the values entered.", "Calculate Mileage", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        tm = mre - mra
        ' The total is shown with one decimal place.
        txtTotalMiles.Text = FormatNumber(tm, 1)
    End Sub
End Class
