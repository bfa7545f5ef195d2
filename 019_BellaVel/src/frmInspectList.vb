''' <summary>
''' A dialog for picking an inspection list, which also lets the user add, rename and delete lists.
''' It fills the InspectList table through the table adapter on load, and a DevExpress navigator and
''' grid act on the binding source's current row. For Append, the user is asked for a title and
''' AddNew is called; the AddingNew and CurrentChanged handlers then fill that row and save it
''' straight to the database. Remove first deletes the list's groups through SafeData and only then
''' deletes the row. OK puts the Description in btnOK.Tag and the ListID in the form's Tag, sets
''' DialogResult and hides the form so a caller can read those values.
''' </summary>
Public Class frmInspectList
    ''' <summary>
    ''' Set by AddingNew and cleared in AddNewItem, so CurrentChanged saves only the row that was
    ''' just created and not rows reached by ordinary navigation.
    ''' </summary>
    Private AddingRecord As Boolean = False
    Private ListGuid As Integer = -1
    ''' <summary>
    ''' Holds at most 30 characters of the title typed for Append, ready for AddNewItem to write
    ''' into the new row.
    ''' </summary>
    Private New_Title As String
    ''' <summary>
    ''' Set when a row is appended and cleared after a successful EndEdit save or a CancelEdit.
    ''' </summary>
    Private HasChanges As Boolean = False

    Private Sub frmInspectList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taInspectList.Fill(Me.ObmeRelDataSet.InspectList)
    End Sub

    '-------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------
    '
    '   DATA & NAVIGATION
    '
    '-------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------

    Private Sub AddNewItem()
        ' The flag is cleared before saving, so a CurrentChanged raised during EndEdit or Update
        ' cannot call this method again and save the row twice.
        AddingRecord = False
        'we have a new record waiting to be added to the database
        Try
            Dim drv As DataRowView = CType(bsInspectList.Current, DataRowView)

            drv.Item("ListID") = -1
            ' Mid keeps at most 50 characters, but New_Title is already cut to 30. A 40-character
            ' entry is therefore stored as its first 30.
            drv.Item("Description") = Mid(New_Title, 1, 50)

            ' EndEdit moves the pending row into the DataTable first; without it Update would find
            ' no added row to send.
            bsInspectList.EndEdit()
            taInspectList.Update(Me.ObmeRelDataSet.InspectList)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bsInspectList_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsInspectList.AddingNew
        AddingRecord = True
    End Sub

    Private Sub bsInspectList_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInspectList.CurrentChanged
        If AddingRecord Then
            AddNewItem()
        End If
    End Sub
    Private Sub bsInspectList_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInspectList.PositionChanged
        ' When the list is empty, Current is Nothing and reading from it raises an error; this
        ' line lets that error be skipped so the label simply keeps its old text.
        On Error Resume Next
        Dim drv As DataRowView = CType(bsInspectList.Current, DataRowView)
        lblCurrentRecord.Text = drv.Item("Description")
    End Sub

    Private Sub dataControl_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataControl.ButtonClick
        Dim strInp As String
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Marking the click handled stops the navigator's own removal, so a row is deleted
            ' only through the confirmation in DeleteRecord.
            e.Handled = True
            DeleteRecord()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            strInp = InputBox("Enter your new inspection in the space provided and click OK.", "New Inspection", "New Inspection")

            ' A blank or whitespace-only title cancels the append before any row is created.
            If Trim(strInp) = "" Then
                e.Handled = True
                Exit Sub
            End If

            New_Title = Mid(strInp, 1, 30)
            HasChanges = True
            ' On Mono, the first row of an empty list raises no CurrentChanged until EndEdit, so the
            ' row is added here and saved at once when CurrentChanged has not done it.
            e.Handled = True
            bsInspectList.Position = bsInspectList.IndexOf(bsInspectList.AddNew())
            ' When CurrentChanged has already saved the row, the flag is False here, so the row is
            ' not saved twice.
            If AddingRecord Then AddNewItem()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                bsInspectList.EndEdit()
                taInspectList.Update(Me.ObmeRelDataSet.InspectList)
                HasChanges = False
            Catch excep As Exception
                MessageBox.Show(excep.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            ' The navigator's default cancel handling still runs, because Handled is left False;
            ' only the flag is reset.
            HasChanges = False
        Else
            ' Any other button gets the navigator's default behaviour.
            Exit Sub
        End If
    End Sub

    Private Sub DeleteRecord()
        ' This guard avoids reading Current when there are no rows, where it would be Nothing.
        If bsInspectList.Count > 0 Then
            Dim strMsg As String
            Dim drv As DataRowView = CType(bsInspectList.Current, DataRowView)

            strMsg = "Deleting the selected inspections list will delete all associated inspection items too. Are you sure you want to continue?"
            strMsg += vbCrLf + vbCrLf + "Deleting: " + drv.Item("Description")

            ' Only Yes continues; No and Cancel both leave the list as it is.
            If MessageBox.Show(strMsg, "Delete List", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then

                ' The groups are removed first. If that fails, the list row is kept, so a list is
                ' never deleted while its groups remain.
                If SafeData.DelALL_InspectGroups(drv.Item("ListID")) Then
                    bsInspectList.RemoveCurrent()
                    bsInspectList.EndEdit()
                    taInspectList.Update(Me.ObmeRelDataSet.InspectList)
                Else
                    MessageBox.Show("Could not delete all associated items. Action aborted.", "Delete List", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------
    '
    '   BUTTONS & GRID
    '
    '-------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' With no rows, OK does nothing and the dialog stays open.
        If bsInspectList.Count > 0 Then
            Dim drv As DataRowView = CType(bsInspectList.Current, DataRowView)
            btnOK.Tag = drv.Item("Description")
            Me.Tag = drv.Item("ListID")
            Me.DialogResult = DialogResult.OK
            Me.Hide()
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub


    Private Sub gridSafeConnect_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridSafeConnect.DoubleClick
        If bsInspectList.Count > 0 Then
            Dim strInp As String
            Dim drv As DataRowView = CType(bsInspectList.Current, DataRowView)


            ' The input box starts with the current description. A blank answer keeps the existing
            ' value.
            strInp = InputBox("Edit the item to your liking and then click OK.", "Edit Item", drv.Item("Description"))

            If Trim(strInp) <> "" Then
                ' This only changes the dataset; the database is updated at the next table adapter
                ' Update, such as the EndEdit button.
                drv.Item("Description") = strInp
            End If

        End If
    End Sub
End Class
