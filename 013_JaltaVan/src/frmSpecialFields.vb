''' <summary>
''' Lets the user add, rename-free overwrite, delete and pick group records of the Special table,
''' shown through bsSpecial and saved through taSpecial. Load fills the table and shows only the
''' current module's groups sorted by name, while LoadandConnect narrows the view to one UniqueID.
''' Every write goes through SaveChanges, which commits the pending edit and pushes the whole table
''' to the database, handling its own errors. Accept keeps the form open while changes remain
''' unsaved; otherwise it stores the chosen row's UniqueID in Tag and hides with OK. The form is
''' hidden rather than closed, so the caller reads DialogResult and Tag afterwards.
''' </summary>
Public Class frmSpecialFields
    Private Sub frmSpecialFields_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        taSpecial.Fill(Me.MCMainDataSet.Special)

        ' ModuleID becomes quoted text, so ModuleID 3 gives ModuleNo = '3'.
        bsSpecial.Filter = "ModuleNo = '" & ModuleID.ToString & "'"
        bsSpecial.Sort = "GroupName"
    End Sub
#Region " Methods "
    ''' <summary>
    ''' Replaces the module filter, so at most the one matching row shows; the Load handler sets
    ''' Filter again, so this must be called after the form has loaded.
    ''' </summary>
    Public Sub LoadandConnect(ByVal GrpID As Integer)
        bsSpecial.Filter = "UniqueID = '" & GrpID.ToString & "'"
    End Sub
    ''' <summary>
    ''' Copies the named column of the reader's current row into the control's Text, showing DBNull
    ''' as empty text.
    ''' </summary>
    Private Sub ShowField(ByVal ctrl As Control, ByVal Field As String, ByVal rdr As OleDb.OleDbDataReader)
        If Not IsDBNull(rdr(Field)) Then
            ctrl.Text = rdr(Field)
        Else
            ctrl.Text = ""
        End If
    End Sub
    Private Sub SaveChanges()
        ' The cursor is restored after the Try block, so it resets even when a save fails.
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Commits the edit in progress on the current row into the table; without it Update
            ' would not see that edit.
            bsSpecial.EndEdit()
            taSpecial.Update(Me.MCMainDataSet.Special)
        Catch ex As Exception
            Dim TheMessage As String = ex.Message
            ' A message containing "currency" gets one retry. Other messages that contain "Delete"
            ' are shown and the deleted rows are restored.
            If InStr(TheMessage, "currency") > 0 Then
                Try
                    ' Clone copies only the schema; Fill loads the database's present rows and
                    ' Merge with preserveChanges keeps local edits while taking those rows as
                    ' originals for the retry.
                    Dim Fresh As DataTable = Me.MCMainDataSet.Special.Clone()
                    taSpecial.Fill(Fresh)
                    Me.MCMainDataSet.Special.Merge(Fresh, True)
                    bsSpecial.EndEdit()
                    taSpecial.Update(Me.MCMainDataSet.Special)
                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message, "Merge Special", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End Try
            Else
                If InStr(TheMessage, "Delete") < 1 Then
                    MessageBox.Show(ex.Message, "Save Special Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Else
                    MessageBox.Show(ex.Message, "Delete Special Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    ' Only rows marked deleted are selected; RejectChanges brings them back so
                    ' they reappear in the list.
                    For Each delRow As DataRow In Me.MCMainDataSet.Special.Select("", "", DataViewRowState.Deleted)
                        delRow.RejectChanges()
                    Next
                End If
            End If
        End Try
        Me.Cursor = Cursors.Default
    End Sub
#End Region
#Region " Control "
    Private Sub btnAccept_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAccept.Click
        If bsSpecial.Count > 0 Then
            SaveChanges()
            ' SaveChanges reports its own errors, so a failed save is seen here as changes still
            ' pending.
            If Me.MCMainDataSet.Special.GetChanges() IsNot Nothing Then Exit Sub
            Me.DialogResult = DialogResult.OK
            Dim dRow As DataRowView = bsSpecial.Current
            ' Tag hands the chosen row's UniqueID back to the caller.
            Me.Tag = dRow("UniqueID")

            Me.Hide()
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub
    Private Sub btnDeleteRecord_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeleteRecord.Click
        ' Any error, such as having no current row, jumps to the end and the click does nothing.
        On Error GoTo oops
        Dim dRow As DataRowView = bsSpecial.Current
        Dim GroupName As String = dRow("GroupName")
        Dim TheMessage As String = "Do you want to delete the group " & GroupName & "?"
        Select Case MessageBox.Show(TheMessage, "Remove Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            Case DialogResult.Yes
                bsSpecial.RemoveCurrent()
                SaveChanges()
            Case Else
                'Do nothing
        End Select
oops:
    End Sub
    Private Sub btnAddNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddNew.Click
        Dim GroupTitle As String = InputBox("Enter your new group title in the space provided and click OK.", "New Group", "New")
        If Trim(GroupTitle) = "" Then
            MessageBox.Show("The group must have a Title assigned to it. Action aborted!", "Add Group", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Else
            If bsSpecial.Count > 0 Then
                ' Find matches GroupName exactly; the trimmed comparison below decides whether an
                ' existing row is reused or a new one added.
                bsSpecial.Position = bsSpecial.Find("GroupName", GroupTitle)
                Dim dr1 As DataRowView = bsSpecial.Current
                If Trim(dr1("GroupName")) = Trim(GroupTitle) Then
                    Dim TheMessage As String = "There is already a group named " & GroupTitle & " in the database. Do you want to overwrite it?"
                    ' No or Cancel leaves everything unchanged; Yes reuses the found row and
                    ' resets its titles below.
                    If MessageBox.Show(TheMessage, "Add Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then
                        Exit Sub
                    End If
                Else
                    bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
                End If
            Else
                bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
            End If
            Dim drv As DataRowView = bsSpecial.Current
            ' New and overwritten groups get the current module and default titles User Field 1 to
            ' User Field 8.
            drv("ModuleNo") = ModuleID
            drv("Title1") = "User Field 1"
            drv("Title2") = "User Field 2"
            drv("Title3") = "User Field 3"
            drv("Title4") = "User Field 4"
            drv("Title5") = "User Field 5"
            drv("Title6") = "User Field 6"
            drv("Title7") = "User Field 7"
            drv("Title8") = "User Field 8"
            drv("GroupName") = GroupTitle
            SaveChanges()
            ' After a clean save the table is refilled so rows show their stored values, then the
            ' cursor moves to the new group.
            If Me.MCMainDataSet.Special.GetChanges() Is Nothing Then taSpecial.Fill(Me.MCMainDataSet.Special)
            bsSpecial.Position = bsSpecial.Find("GroupName", GroupTitle)
        End If
    End Sub
    Private Sub btnSaveChanges_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveChanges.Click
        SaveChanges()
    End Sub
#End Region

  
End Class
