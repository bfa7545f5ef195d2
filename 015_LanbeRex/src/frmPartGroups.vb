' A dialog for choosing a part group and maintaining the Parts_Groups table, with the grid and
' navigator bound through bsPartGroups to the filled dataset. Adding a group takes two steps: the
' Append button asks for a title, then the binding source's AddingNew and PositionChanged events
' hand off to AddNewItem, which fills, saves and reloads the new row. Removing a group first
' deletes its QuickAssign rows through a direct OleDb connection and only then drops the row from
' the binding source. The Select button returns the current group through the form's Tag and the
' button's Tag.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.ComponentModel

Public Class frmPartGroups
    ''' <summary>
    ''' Set by AddingNew and cleared by AddNewItem, so the next PositionChanged fills in the new row
    ''' only once.
    ''' </summary>
    Private AddingRecord As Boolean = False
    ''' <summary>
    ''' Holds the title taken in the Append branch until AddNewItem writes it into the new row.
    ''' </summary>
    Private New_Title As String = "New Group"
    ''' <summary>
    ''' Only drives the unsaved-changes prompt in btnSelect_Click; saving or cancelling clears it.
    ''' </summary>
    Private HasChanges As Boolean = False

    '*************************************************************************
    Private Sub frmPartGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taPartsGroups.Fill(Me.MCMainDataSet.Parts_Groups)
    End Sub

    '****************************************************************************
    Private Sub dataGroups_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataGroups.ButtonClick

        ' Setting Handled stops the navigator's own removal, so DeleteRecord can ask for
        ' confirmation and remove related rows first.
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteRecord()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            ' InputBox returns an empty string on Cancel, so Cancel is treated like a blank entry
            ' and no row is appended.
            Dim Ans As String = InputBox("Enter your new item in the space provided and click OK.", "New Group", "New Group")
            If Trim(Ans) = "" Or HasGroup(Ans) Then
                e.Handled = True
                Exit Sub
            End If
            ' Keeps at most the first 30 characters, so a 45-character entry is stored as its
            ' first 30. The duplicate check above sees the untruncated text.
            New_Title = Mid(Ans, 1, 30)
            HasChanges = True

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                ' EndEdit pushes the pending grid edit into the dataset before Update sends it. If
                ' either call throws, HasChanges stays True.
                Me.bsPartGroups.EndEdit()
                Me.taPartsGroups.Update(MCMainDataSet.Parts_Groups)
                HasChanges = False
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            HasChanges = False
        Else
            ' Any other button keeps the navigator's default behaviour.
            Exit Sub
        End If
    End Sub

    '******************************************************
    Private Function HasGroup(ByVal NewGroup As String) As Boolean
        Dim NoNewGroup As String = "The group '" + Trim(NewGroup) + "' already exists. It will not be added again."
        HasGroup = False

        ' An empty list can hold no duplicate. Otherwise Find returns the first matching row, and
        ' the value comparison below must also agree before the warning is shown.
        If bsPartGroups.Count > 0 Then
            Dim Index As Integer = bsPartGroups.Find("Description", NewGroup)
            If Index >= 0 Then
                Dim dr As DataRowView = CType(bsPartGroups(Index), DataRowView)
                If dr("Description") = NewGroup Then
                    HasGroup = True
                    MessageBox.Show(NoNewGroup, "New Group", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        End If
    End Function

    '***************************************************************
    Private Sub bsPartGroups_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsPartGroups.AddingNew
        ' The new row does not exist yet when this event fires, so the work waits for
        ' PositionChanged, which fires once the row becomes current.
        AddingRecord = True
    End Sub

    Private Sub bsPartGroups_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPartGroups.PositionChanged
        ' Runs before the label update, so the label shows the new title and not an empty
        ' description.
        If AddingRecord Then AddNewItem()
        ' Position, not Count: Mono raises PositionChanged at position -1 while the fill adds rows.
        If bsPartGroups.Position >= 0 Then
            Dim dr As DataRowView = CType(bsPartGroups.Current, DataRowView)
            Me.lblCurrentRecord.Text = dr("Description")
        End If
    End Sub

    '*****************************************************
    Private Sub AddNewItem()
        ' Cleared first because the refill below moves the position again and would otherwise call
        ' this method a second time.
        AddingRecord = False
        HasChanges = True
        Try
            Dim dr As DataRowView = CType(bsPartGroups.Current, DataRowView)
            dr("Description") = New_Title
            ' Every group created here gets Type 3000.
            dr("Type") = 3000
            bsPartGroups.EndEdit()
            Me.taPartsGroups.Update(MCMainDataSet.Parts_Groups)
            ' The grid is detached while the table is refilled from the database, then bound to
            ' bsPartGroups again.
            Me.gridGroups.DataSource = Nothing
            Me.taPartsGroups.Fill(MCMainDataSet.Parts_Groups)
            Me.gridGroups.DataSource = bsPartGroups
        Catch e1 As Exception
            MessageBox.Show(e1.Message, "Add Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '*****************************************************
    Private Sub DeleteRecord()
        ' Assumes a current row exists; its values are read before the user confirms.
        Dim dr As DataRowView = CType(bsPartGroups.Current, DataRowView)
        Dim My_Group As String = dr("GroupID")
        Dim My_Desc As String = dr("Description")
        Dim message As String = "Do you really want to delete the selected item?" + vbCrLf + vbCrLf + My_Desc
        Dim Ans As Windows.Forms.DialogResult

        Try

            Ans = MessageBox.Show(message, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            If Ans = Windows.Forms.DialogResult.Yes Then
                ' Once DelItem succeeds, the group row is only removed in memory; HasChanges stays
                ' set until the table is saved or the edit cancelled.
                Dim Success As Boolean = DelItem(dr("GroupID"))
                If Success Then
                    bsPartGroups.RemoveCurrent()
                    HasChanges = True
                End If
            End If
        Catch e1 As Exception
            MessageBox.Show(e1.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '**************************************************************************
    Private Function DelItem(ByVal ItemID As String) As Boolean
        ' Returns False unless both database steps succeed. The cursor is restored on every way
        ' out.
        DelItem = False
        Me.Cursor = Cursors.WaitCursor

        Dim Connect_String As String = PartsData.MainConnect()
        Dim sqlDelete As String
        ' OleDb binds parameters by position, so the name given to AddWithValue does not matter.
        Dim sqlSELECT As String = "SELECT GroupID FROM Parts_Groups WHERE GroupID = ?"
        Dim DA As OleDbDataAdapter
        Dim Dr As DataRow
        sqlDelete = "DELETE QuickAssign WHERE GroupID = @ItemID_del"
        DA = New OleDbDataAdapter(sqlSELECT, Connect_String)
        DA.SelectCommand.Parameters.AddWithValue("GroupID", ItemID)

        Dim DT As DataTable = New DataTable("Parts_Groups")
        DA.Fill(DT)
        Dim Conn As New OleDbConnection(Connect_String)
        Conn.Open()
        Dim Comm1 As New OleDbCommand(sqlDelete, Conn)
        Comm1.Parameters.AddWithValue("ItemID_del", ItemID)
        ' Dr stays Nothing when no group row matches the ID, and the AcceptChanges call is then
        ' skipped.
        If DT.Rows.Count > 0 Then Dr = DT.Rows(0)

        ' Commit changes (cause the delete command to be fired)
        Try
            Comm1.ExecuteNonQuery()
            If Dr IsNot Nothing Then Dr.AcceptChanges()
        Catch E1 As Exception
            MessageBox.Show(E1.Message, "Delete Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Conn.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try

        Try
            ' DelItem becomes True only after this Update returns without throwing.
            DA.Update(DT)
            DelItem = True
        Catch E1 As Exception
            MessageBox.Show(E1.Message, "Delete Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Conn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Function

    '****************************************************************
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If HasChanges Then
            ' Button2 makes No the default, so pressing Enter keeps the dialog open.
            If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' With no rows, nothing is returned and the dialog stays open.
        If bsPartGroups.Count < 1 Then Exit Sub
        Dim dr As DataRowView = CType(bsPartGroups.Current, DataRowView)

        ' The caller reads the description from the form's Tag and the GroupID from btnSelect.Tag.
        ' Hide rather than Close keeps these values readable after ShowDialog returns OK.
        Me.Tag = dr("Description")
        btnSelect.Tag = dr("GroupID")
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
End Class
