Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Collections.Generic

Public Class frmProperties

  ' --------------------------------------------------------------------------------
  ' Form to provide lookup and maintenance of the Properties Table
  ' --------------------------------------------------------------------------------

  Private HasChanges As Boolean = False
  Private AddingRecord As Boolean = False


  Private Sub frmProperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '---- load my lookup table
    taProperties.Fill(Me.MCMainDataSet.Properties)

  End Sub

  ''' <summary>
  ''' Runs from CurrentChanged once AddingNew has set the flag. The flag is cleared first because
  ''' the Update and Fill below move the current row again, and with it still set each move would
  ''' call this method over again.
  ''' </summary>
  Private Sub AddRecord()
    ' try to force the insertion of a new record to avoid problems with the unique key
    ' and ensure that we are at the new record before we try to update values
    AddingRecord = False
    HasChanges = True
    Try
      Dim RWV As DataRowView = bsProperties.Current
      RWV("Description") = "New Record"  ' temporary
      Dim CurrIndex As Integer = bsProperties.Position
      bsProperties.EndEdit()
      ' remember the ids of the rows already stored so the new one can be told apart after the refill
      Dim OldIDs As New List(Of Integer)
      For Each Row As DataRow In Me.MCMainDataSet.Properties.Rows
        If Row.RowState <> DataRowState.Added AndAlso Row.RowState <> DataRowState.Deleted Then OldIDs.Add(CInt(Row("UniqueID")))
      Next
      ' Saving and refilling gives the new row its stored UniqueID; the refill clears the table,
      ' so the old position is put back afterwards.
      taProperties.Update(Me.MCMainDataSet.Properties)
      taProperties.Fill(Me.MCMainDataSet.Properties)
      bsProperties.Position = CurrIndex
      ' test to see if we are at the new record
      RWV = bsProperties.Current
      ' If the refill ordered rows differently, the row is looked up by its placeholder text and
      ' an id that was not stored before, so an older row still named "New Record" is passed over.
      If RWV("Description").ToString <> "New Record" OrElse OldIDs.Contains(CInt(RWV("UniqueID"))) Then
        ' try to find the record
        For i As Integer = 0 To bsProperties.Count - 1
          Dim Cand As DataRowView = bsProperties(i)
          If Cand("Description").ToString = "New Record" AndAlso Not OldIDs.Contains(CInt(Cand("UniqueID"))) Then
            bsProperties.Position = i
            Exit For
          End If
        Next
      End If
      ' show the details tab and focus on the first element
      TabControl.SelectedTabPage = tabDetails
      txtDescription.Focus()

    Catch Ex As Exception
      MessageBox.Show(Ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub DeleteRecord()
    '---- remember the id
    Dim DRV As DataRowView = bsProperties.Current
    Dim RecID As Integer = DRV.Item("UniqueID")
    Dim RecDesc As String = DRV.Item("Description")
    Dim DelString As String = "Do you really want to delete the selected record?" & vbCrLf & vbCrLf & RecDesc
    Try
      If MessageBox.Show(DelString, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
        Dim DelRow As DataRow = DRV.Row
        bsProperties.RemoveCurrent()
        If DelTheRecord(RecID) Then DelRow.AcceptChanges()
      End If
    Catch Ex As Exception
      MessageBox.Show(Ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Function DelTheRecord(ByVal RecID As Integer) As Boolean
    Cursor = Cursors.WaitCursor
    DelTheRecord = False
    Dim MainConnection As String = AssetsData.MainConnect()
    Dim sql As String
    Dim UpdCmd As OleDbCommand
    Dim MainConnect As OleDbConnection
    '---- get the field list
    sql = "SELECT UniqueID FROM Properties WHERE UniqueID = " & RecID.ToString
    Dim daMainData As OleDbDataAdapter = New OleDbDataAdapter(sql, MainConnection)
    Dim dtDetailData As DataTable = New DataTable("Properties")
    daMainData.Fill(dtDetailData)

    MainConnect = New OleDbConnection(MainConnection)
    MainConnect.Open()
    Dim sql_2 As String = "DELETE Properties WHERE UniqueID = @Record_del"
    UpdCmd = New OleDbCommand(sql_2, MainConnect)
    UpdCmd.Parameters.AddWithValue("Record_del", RecID)
    '---- try to delete the record
    ' do the detail record first
    Try
      ' Requires the SELECT to have found the row; otherwise this throws and the handler below
      ' reports it.
      Dim DetailRow As DataRow = dtDetailData.Rows(0)
      UpdCmd.ExecuteNonQuery()
      ' Marks the row unchanged, so the adapter Update below has nothing left to send.
      DetailRow.AcceptChanges()
    Catch ex As Exception
      MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
      MainConnect.Close()
      Cursor = Cursors.Default
      Exit Function
    End Try

    Try
      daMainData.Update(dtDetailData)
    Catch ex As Exception
      MessageBox.Show(ex.Message, "Delete Record Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      MainConnect.Close()
      Cursor = Cursors.Default
    End Try
    ' Needs only the DELETE to succeed; an error from the Update above is shown but True is still
    ' returned.
    DelTheRecord = True
  End Function

  Private Sub bsProperties_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsProperties.AddingNew
    ' start the process to add a record before the record has been created
    AddingRecord = True
  End Sub

  Private Sub bsProperties_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsProperties.CurrentChanged
    If AddingRecord Then AddRecord()
  End Sub

  Private Sub bsProperties_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsProperties.PositionChanged
    If Not AddingRecord Then
      If bsProperties.Position >= 0 Then
        Dim DRV As DataRowView = bsProperties.Current
        lblCurrentRecord.Text = DRV.Item("Description")
      Else : lblCurrentRecord.Text = "No Current Record"
      End If
    Else : lblCurrentRecord.Text = "New"
    End If
  End Sub

  Private Sub dataMain_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataMain.ButtonClick
    ' handle the click event on the navigator buttons to trap intended actions
    ' and we will provide our own logic here
    If e.Button.ButtonType = NavigatorButtonType.Remove Then
      ' Stops the navigator's own removal, so rows are only deleted after the confirmation.
      e.Handled = True
      ' here we will substitute a dialog to verify the action with the user
      ' and delete the record in the database table
      DeleteRecord()
      Return
    End If
    ' Append is left to the navigator; it raises AddingNew, which starts AddRecord.
    If e.Button.ButtonType = NavigatorButtonType.Append Then
      ' this button does not require our handling
      Return
    End If
    If e.Button.ButtonType = NavigatorButtonType.EndEdit Then
      Try
        bsProperties.EndEdit()
        ' we will make the datatable change here
        taProperties.Update(Me.MCMainDataSet.Properties)
        ' Cleared only after the save succeeds, so a failed save still triggers the prompt on
        ' Select.
        HasChanges = False
      Catch Ex As Exception
        MessageBox.Show(Ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
    End If
    If e.Button.ButtonType = NavigatorButtonType.CancelEdit Then
      HasChanges = False
    End If
  End Sub

  Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
    '---- handle the accept
    If bsProperties.Count < 1 Then Exit Sub
    ' warn the user about changes
    If HasChanges Then
      ' No is the default button, so pressing Enter keeps the dialog open.
      If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
        Exit Sub
      End If
    End If
    HasChanges = False
    '---- get the data row we want
    Dim DRV As DataRowView = bsProperties.Current
    ' ensure that the values are not null
    If Not IsDBNull(DRV.Item("UniqueID")) And Not IsDBNull(DRV.Item("Description")) Then
      Dim fID As Integer = DRV.Item("UniqueID")
      Dim fDesc As String = DRV.Item("Description")
      ' The caller reads the chosen UniqueID from the form's Tag and the description from
      ' btnAccept.Tag.
      Me.Tag = fID
      Me.DialogResult = DialogResult.OK
      btnAccept.Tag = fDesc.ToString
      Me.Hide()
    Else
      Beep()
    End If
  End Sub

  Private Sub dataMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataMain.Click

  End Sub
End Class
