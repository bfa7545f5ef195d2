''' <summary>
''' Lets the user pick, add, remove and edit entries of one category in a shared quick-assign list,
''' then hands the chosen text back to the caller. A caller picks the category with LoadandConnect,
''' which stores its numeric type, refills the table and filters the binding source to that type.
''' The form returns the current row's QItem in Tag with DialogResult OK. Adds and edits are saved
''' through the table adapter's Update, while DelItem deletes rows over its own OleDb connection.
''' HasChanges records typing in the grid that has not been saved, so the user is asked before
''' leaving.
''' </summary>
Public Class frmIssueAssign
    ''' <summary>
    ''' Category codes stored in the ItemType column; LoadandConnect maps each one to a heading,
    ''' icon and default title.
    ''' </summary>
    Private Const Acc_Injuries As Int16 = 1502
    Private Const Acc_Root As Int16 = 1504
    Private Const Acc_Damages As Int16 = 1506
    Private Const Acc_Jobs As Int16 = 1508
    Private Const Ins_Location As Int16 = 1550
    Private Const Ins_Class As Int16 = 1552
    Private Const Tasks_Class As Int16 = 1560
    ''' <summary>
    ''' Category this form instance is showing. It is 0 until LoadandConnect runs, so the filter
    ''' matches ItemType = 0 until then.
    ''' </summary>
    Dim QkType As Int16
    Dim AddingRecord As Boolean = False
    Dim New_Title As String
    ''' <summary>
    ''' Used as both the prompt title and the suggested text when adding, for example "New Damage"
    ''' for 1506.
    ''' </summary>
    Dim DefaultTitle As String
    ''' <summary>
    ''' Set by typing in the grid and by a successful add. Cleared by Save, EndEdit or CancelEdit,
    ''' and checked by OK before it returns a value.
    ''' </summary>
    Dim HasChanges As Boolean = False

    Dim EquipID As Integer = -1
    Private Sub frmIssueAssign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshData()
    End Sub
    ''' <summary>
    ''' Call before showing the form. Asset is accepted but not read here.
    ''' </summary>
    Public Sub LoadandConnect(ByVal QuicKAssignType As Int16, Optional ByVal dialogReadOnly As Boolean = False, Optional ByVal Asset As String = "NONE")
        QkType = QuicKAssignType
        ' Runs after QkType is set, so the filter now matches the requested category.
        RefreshData()
        Select Case QuicKAssignType
            Case Acc_Damages
                Me.lblType.Text = "      Damages"
                Me.lblType.ImageIndex = 4
                DefaultTitle = "New Damage"
            Case Acc_Injuries
                Me.lblType.Text = "      Injuries"
                Me.lblType.ImageIndex = 5
                DefaultTitle = "New Injury"
            Case Acc_Root
                Me.lblType.Text = "      Root Cause"
                Me.lblType.ImageIndex = 3
                DefaultTitle = "New Cause"
            Case Acc_Jobs
                Me.lblType.Text = "      Job Titles"
                Me.lblType.ImageIndex = 3
                DefaultTitle = "New Job"
            ' Both classification codes share one heading, so task and inspection classes look the
            ' same here.
            Case Tasks_Class, Ins_Class
                Me.lblType.Text = "      Classifications"
                Me.lblType.ImageIndex = 7
                DefaultTitle = "New Class"
            Case Ins_Location
                Me.lblType.Text = "      Locations"
                Me.lblType.ImageIndex = 3
                DefaultTitle = "New Location"
            ' Any unlisted code still filters on that value, so an unknown category just shows an
            ' empty list.
            Case Else
                Me.lblType.Text = "      QuicKAssign Entry Items"
                DefaultTitle = "New Item"
                Me.lblType.ImageIndex = 2
        End Select

        ' Hides the navigator's edit buttons only. btnAddNew, btnRemove and btnSave keep working.
        If dialogReadOnly = True Then
            With Me.dataQuicKAssign.Buttons
                .Remove.Visible = False
                .Append.Visible = False
                .EndEdit.Visible = False
                .CancelEdit.Visible = False
            End With
        End If

    End Sub

    ''' <summary>
    ''' Reloads every quick-assign row, then narrows the view with the filter. For QkType 1506 the
    ''' filter string is "ItemType = 1506", and the rows are sorted by QItem.
    ''' </summary>
    Private Sub RefreshData()

        Me.taIssueAssign.Fill(Me.ObmeRelDataSet.QuickAssign)
        bsIssueAssign.Filter = "ItemType = " + CStr(QkType)
        bsIssueAssign.Sort = "QItem"

    End Sub

    Private Sub AddNewItem()

        Dim NewItem As String
        ' InputBox returns an empty string when the user cancels, so the blank check below also
        ' covers Cancel.
        NewItem = InputBox("Enter your new QuicKAssign item in the space provided and click OK.", DefaultTitle, DefaultTitle)
        If Trim(NewItem) = "" Then
            Exit Sub
        End If
        Try
            ' AddNew appends a row, and setting Position makes it Current so the following lines
            ' fill that row.
            bsIssueAssign.Position = bsIssueAssign.IndexOf(bsIssueAssign.AddNew())
            Dim cDRV As DataRowView = bsIssueAssign.Current
            ' Placeholder key for the new row; the stored key comes from the database.
            cDRV.Item("AssignID") = -1
            cDRV.Item("QItem") = NewItem
            cDRV.Item("ItemType") = QkType
            ' EndEdit commits the row to the table first, so Update sees it as an added row and
            ' inserts it.
            bsIssueAssign.EndEdit()
            taIssueAssign.Update(Me.ObmeRelDataSet.QuickAssign)

            ' Reloads and reapplies the filter so the list shows the rows as stored.
            RefreshData()

            HasChanges = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub bsIssueAssign_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs)
        AddingRecord = True

    End Sub

    ''' <summary>
    ''' Asks for confirmation using the current row's text, removes it from the binding source, then
    ''' deletes it from the database by AssignID.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim cDrv As DataRowView = bsIssueAssign.Current
        If cDrv Is Nothing Then
            Exit Sub
        End If
        Dim tMSG2 As String
        Dim EmplTitles As String = cDrv("QItem")
        Dim QkType As Int16 = cDrv("ItemType")
        tMSG2 = "Do you really want to delete the selected item?" + vbCrLf + vbCrLf + EmplTitles
        Try
            If MessageBox.Show(tMSG2, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                bsIssueAssign.RemoveCurrent()
                Dim mOK As Boolean = DelItem(cDrv("AssignID"), cDrv("ItemType"))
                ' Gone from the database, so the next save has no delete of it to send.
                If mOK Then cDrv.Row.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works outside the typed adapter: it reads the row with a SELECT, runs a DELETE on a fresh
    ''' connection, and returns True only when both steps finish. Each failure shows its own message
    ''' and returns False.
    ''' </summary>
    Private Function DelItem(ByVal ItemID As String, ByVal QuicKAssignType As Int16) As Boolean

        Dim myDelCmd As OleDb.OleDbCommand
        Dim DelCnn As OleDb.OleDbConnection
        Dim acl As OleDb.OleDbDataAdapter
        Dim DelRow As DataRow

        DelItem = False

        Me.Cursor = Cursors.WaitCursor
        ' Connection string and table name come from custom members of the table adapter, so this
        ' delete hits the same table as Fill and Update.
        Dim St As String = taIssueAssign.ListConnect
        Dim SqlSelect As String = "SELECT AssignID FROM " & taIssueAssign.ListTable & " WHERE AssignID = ?"
        ' OleDb binds parameters by position, so the names given to AddWithValue need not match
        ' the placeholders.
        Dim SqlDelete As String = "DELETE FROM " & taIssueAssign.ListTable & " WHERE AssignID = @ItemID_del"

        Dim taSel As New OleDb.OleDbDataAdapter(SqlSelect, St)
        taSel.SelectCommand.Parameters.AddWithValue("ItemID_sel", ItemID)
        Dim dtSEL As New DataTable("IssueAssign")
        taSel.Fill(dtSEL)
        DelCnn = New OleDb.OleDbConnection(St)

        DelCnn.Open()
        myDelCmd = New OleDb.OleDbCommand(SqlDelete, DelCnn)
        myDelCmd.Parameters.AddWithValue("ItemID_del", ItemID)
        ' Expects the SELECT to have found the row; an empty result makes Rows(0) throw here,
        ' before the error handling below.
        DelRow = dtSEL.Rows(0)

        Try
            myDelCmd.ExecuteNonQuery()
            DelRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Restores the cursor and closes the connection on this path, because Exit Function
            ' skips the second block.
            DelCnn.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try


        Try
            taSel.Update(dtSEL)
            DelItem = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            DelCnn.Close()
            Me.Cursor = Cursors.Default
        End Try


    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bsIssueAssign_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Errors are ignored, so an empty list or a null QItem leaves the label unchanged.
        On Error Resume Next
        Dim cDRV As DataRowView = bsIssueAssign.Current
        lblEmployee.Text = cDRV.Item("QItem")

    End Sub

    Private Sub frmIssueAssign_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If HasChanges = True Then
            If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Both Load handlers run, so the table is filled before and during RefreshData's reload.
    ''' </summary>
    Private Sub frmIssueAssign_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taIssueAssign.Fill(Me.ObmeRelDataSet.QuickAssign)
    End Sub


    ''' <summary>
    ''' Any key pressed in the grid counts as a change, even keys that do not edit a cell.
    ''' </summary>
    Private Sub gridSafeConnect_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles gridSafeConnect.KeyPress
        HasChanges = True
    End Sub

    Private Sub bsIssueAssign_AddingNew1(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsIssueAssign.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' Returns the current item's text to the caller in Tag. Hide, rather than Close, leaves the
    ''' form alive so Tag can still be read.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If HasChanges Then
            If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' With nothing in the filtered list, the click does nothing and the dialog stays open.
        If Me.bsIssueAssign.Count < 1 Then
            Exit Sub
        End If
        Dim cDRV As DataRowView = bsIssueAssign.Current

        Me.Tag = cDRV.Item("QItem")
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub


    Private Sub dataQuicKAssign_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataQuicKAssign.ButtonClick

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Handled stops the navigator's own remove and append, so the form's confirmation and
            ' insert logic run instead.
            e.Handled = True
            Me.DeleteRecord()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            e.Handled = True
            AddNewItem()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            ' Commits the grid edit and saves every pending change in the table, not only rows of
            ' this category.
            Try
                Me.bsIssueAssign.EndEdit()
                Me.taIssueAssign.Update(Me.ObmeRelDataSet.QuickAssign)
                HasChanges = False

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            ' Only clears the flag; edits already pushed into the table stay pending until the
            ' next Update.
            HasChanges = False

        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        AddNewItem()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        DeleteRecord()
    End Sub

    ''' <summary>
    ''' Does the same save as the navigator's EndEdit button, for use when that button is hidden.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Me.bsIssueAssign.EndEdit()
            Me.taIssueAssign.Update(Me.ObmeRelDataSet.QuickAssign)
            HasChanges = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
