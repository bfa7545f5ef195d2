' Shows the safety tasks bound through bsSafetyTasks, by default only those not marked completed,
' and handles navigation, add, edit, delete, print and purge from ribbon buttons, grid
' double-click and a right-click popup. Load fills the table, then applies user rights.
' RefreshData refills the table, reapplies the default filter and lets UpdateDataControl set the
' record caption and button states. Adds and edits go through the shared frmTaskEdit dialog, after
' which the list is refilled and moved back to the row by its TaskCnt key. TaskUid holds the key
' of the current row.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Public Class ucTasksList

    ' Key value for record to maintain position
    Private TaskUid As Integer = -1


    ''' <summary>
    ''' Turns the zero-based Position into a one-based caption. For example, with 5 rows, Position 0
    ''' gives "Record 1 of 5" and disables First and Previous, and Position 4 gives 5 &gt;= 5, which
    ''' disables Last and Next. An empty list has Position -1, so the caption reads "Record 0 of 0".
    ''' </summary>
    Private Sub UpdateDataControl()
        Dim intPosition As Integer = bsSafetyTasks.Position + 1
        lblRecordxOFx.Caption = "Record " & intPosition.ToString & " of " & bsSafetyTasks.Count.ToString

        If bsSafetyTasks.Count > 0 Then
            If intPosition < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If
            If intPosition >= bsSafetyTasks.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If
            ' Runs on every update, so the Delete button follows Rt_Admin or Rt_Delete again after
            ' any earlier setting made by ApplyUserRights.
            rbDBDelete.Enabled = Rt_Admin Or Rt_Delete
        Else
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBDelete.Enabled = False
        End If

    End Sub

    Private Sub rbEditTask_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEditTask.ItemClick
        EditTask()
    End Sub
    ''' <summary>
    ''' Does nothing when the list is empty, but still resets the cursor and disposes the dialog.
    ''' </summary>
    Private Sub EditTask()
        If bsSafetyTasks.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim dv As DataRowView = bsSafetyTasks.Current
            Dim uid As Integer = dv.Item("TaskCnt")
            frmTaskEdit.LoadandConnect(False, uid)
            Select Case frmTaskEdit.ShowDialog()
                Case Windows.Forms.DialogResult.OK
                    RefreshData()
                    ' Find gives -1 when the edited row no longer passes the filter, for example
                    ' after it is marked completed.
                    bsSafetyTasks.Position = bsSafetyTasks.Find("TaskCnt", uid)
                Case Windows.Forms.DialogResult.Yes
                    ' The dialog returns Yes to ask for a delete. No refill has run at this point,
                    ' so the current row is still the one just edited.
                    DeleteRecord()
            End Select
        End If
        Cursor = Cursors.Default
        ' Disposing the default form instance means the next access to frmTaskEdit creates a fresh
        ' form.
        frmTaskEdit.Dispose()
    End Sub

    Private Sub rbAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        AddNewTask()
    End Sub


    Private Sub AddNewTask()
        SafeData.AutoNoReset(connSafety, "SafetyTasks", "TaskCnt")
        Cursor = Cursors.WaitCursor
        Dim uid As Integer = -1
        frmTaskEdit.LoadandConnect(True, uid)
        If frmTaskEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RefreshData()
            ' Reads the new row's key from the editor's own binding source before that form is
            ' disposed. A DBNull key leaves the position unchanged.
            Dim dv As DataRowView = frmTaskEdit.bsSafetyTasks.Current
            If Not IsDBNull(dv.Item("TaskCnt")) Then
                bsSafetyTasks.Position = bsSafetyTasks.Find("TaskCnt", dv.Item("TaskCnt"))
            End If
        End If
        frmTaskEdit.Dispose()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' EndEdit commits the pending removal before Update sends the table's deleted row to the
    ''' database.
    ''' </summary>
    Private Sub DeleteRecord()
        bsSafetyTasks.RemoveCurrent()
        bsSafetyTasks.EndEdit()
        taSafetyTasks.Update(ObmeRelDataSet.SafetyTasks)
    End Sub

    Private Sub RefreshData()
        taSafetyTasks.Fill(ObmeRelDataSet.SafetyTasks)
        ' Hides rows whose Completed value is 'True'. It also replaces an "all" view chosen with
        ' rbFilterAll whenever data is refilled.
        bsSafetyTasks.Filter = "Completed <> 'True'"
        UpdateDataControl()
    End Sub

    Private Sub ucTasksList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SafeData.AutoNoReset(connSafety, "SafetyTasks", "TaskCnt")
        RefreshData()
        ' Rights are applied after the first refill, but later position changes call
        ' UpdateDataControl, which resets the Delete button again.
        ApplyUserRights()
    End Sub

    Private Sub bsSafetyTasks_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsSafetyTasks.PositionChanged
        ' Position rather than Count: on Mono a fill raises this event while Position is still -1.
        If bsSafetyTasks.Position >= 0 Then
            Dim dv As DataRowView = bsSafetyTasks.Current
            ' Caches the key so the current record can be identified without reading the grid.
            TaskUid = dv.Item("TaskCnt")
        End If
        UpdateDataControl()
    End Sub

    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsSafetyTasks.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsSafetyTasks.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsSafetyTasks.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsSafetyTasks.MoveLast()
    End Sub

    Private Sub rbDBAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        AddNewTask()
    End Sub

    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        ' Only Yes deletes; No and Cancel both leave the row as it is.
        If MessageBox.Show("Do you want to delete the current task?", "Delete Task", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            DeleteRecord()
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        EditTask()
    End Sub

    Private Sub rbPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPreview.ItemClick
        If bsSafetyTasks.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim dv As DataRowView = bsSafetyTasks.Current
            TaskUid = dv.Item("TaskCnt")
            ' Preview and print differ only in the second argument passed to PrintTask.
            PrintTask(TaskUid, True, False)
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub rbPrintTask_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintTask.ItemClick
        If bsSafetyTasks.Count > 0 Then
            Cursor = Cursors.WaitCursor
            Dim dv As DataRowView = bsSafetyTasks.Current
            TaskUid = dv.Item("TaskCnt")
            PrintTask(TaskUid, False, False)
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub rbPrintList_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintList.ItemClick
        ' Print preview of the grid needs the DevExpress printing library at run time.
        If Not GridControl1.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting' Library is not found", "Error")
        Else
            GridControl1.ShowPrintPreview()
        End If
    End Sub

    Private Sub rbFilterAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterAll.ItemClick
        ' Shows completed tasks as well, until the default filter is chosen again or a refill
        ' resets it.
        bsSafetyTasks.RemoveFilter()
    End Sub

    Private Sub rbFilterDefault_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterDefault.ItemClick
        bsSafetyTasks.Filter = "Completed <> 'True'"
    End Sub

    Private Sub rbClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        ' Closing switches the main form's navigation bar to its first group.
        frmBellaVel.NavBarControl1.ActiveGroup = frmBellaVel.NavBarControl1.Groups(0)
    End Sub

    Private Sub GridControl1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridControl1.MouseClick
        ' The popup appears only on a right click, and only while at least one row is listed.
        If bsSafetyTasks.Count > 0 Then
            If e.Button = MouseButtons.Right Then
                PopupMenu1.ShowPopup(MousePosition)
            End If
        End If
    End Sub


    Private Sub rbPurgeCompleted_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPurgeCompleted.ItemClick
        Dim lookup As New zalsaRex.clsLookups
        ' Proposes a cutoff one year before now, formatted as a short date string for the picker.
        Dim dtDefault As String = FormatDateTime(DateAdd(DateInterval.Year, -1, Now()), DateFormat.ShortDate)
        With lookup

            ' A return value of 1 is treated as a confirmed date selection; any other value ends
            ' the purge.
            If .ShowSelDate(dtDefault, "Select Ending Completion Date") = 1 Then
                Dim dtSelected As Date = .DateSelected
                Dim strMessage As String = "All records with a completion date prior to " & FormatDateTime(dtSelected, DateFormat.ShortDate) & " will be deleted." & vbCrLf & vbCrLf
                strMessage = strMessage & "Do you want to continue?"
                If MessageBox.Show(strMessage, "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    ' PurgeTasks reports failure by returning False, and the user then sees a
                    ' message.
                    If Not SafeData.PurgeTasks(dtSelected) Then
                        MessageBox.Show("There was a problem deleting the tasks", "Purge Tasks", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If
        End With
        lookup = Nothing
    End Sub

    ''' <summary>
    ''' Admins keep the designer settings. For other users, each control's enabled or visible state
    ''' comes from the matching right. The printing group is shown only with the print right, and
    ''' the actions group only with the edit right.
    ''' </summary>
    Private Sub ApplyUserRights()
        If Not Rt_Admin Then
            AllowUpdate = Rt_Edit
            rbDBDelete.Enabled = Rt_Delete
            rbDBAddNew.Enabled = Rt_New
            rbAddNew.Enabled = Rt_New
            rbDBSaveChanges.Enabled = AllowUpdate
            rgPrinting.Visible = Rt_Print
            rgActions.Visible = Rt_Edit
            rbAddNew.Enabled = Rt_New

        End If
    End Sub
End Class
