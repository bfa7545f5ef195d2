''' <summary>
''' Lets the user choose, add, overwrite and delete the groups of one module in the Special table,
''' through a table adapter and a binding source. The caller should call LoadandConnect first, which
''' stores the module number, fills the table and filters the binding source to that module. Add,
''' delete and save all end in SaveChanges, which writes the table to the database. Accept returns
''' the current row's UniqueID in Tag with an OK result, and both Accept and Cancel hide the form
''' rather than close it.
''' </summary>
Public Class frmSpecialGroups

    'Type of DataSet       Strongly Typed TableAdapter Fill - Use the Wizard to fill associated Grid(s) & Binding Source(s)
    Private ModuleID As Int16

    Public Sub LoadandConnect(ByVal ModNo As Int16)

        ModuleID = ModNo
        Me.taSpecial.Fill(Me.MCMainDataSet.Special)
        ' The filter stays on the binding source, so the refill in Load still shows only this
        ' module's rows.
        bsSpecial.Filter = "ModuleNo = " & ModuleID.ToString

    End Sub

    Private Sub frmSpecialGroups_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.taSpecial.Fill(Me.MCMainDataSet.Special)

    End Sub

    Private Sub btnAddNew_Click(sender As System.Object, e As System.EventArgs) Handles btnAddNew.Click

        Dim sNewName As String
        Dim sFullMsg As String
        Dim drNew, drCurrent As DataRowView

        sNewName = InputBox("Enter your new group title in the space provided and click OK.", "New Group", "New")
        If Trim(sNewName) = "" Then
            MessageBox.Show("The group must have a Title assigned to it. Action aborted!", "Add Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' With an empty list there is nothing to compare, so a new row is added straight away.
        If bsSpecial.Count > 0 Then 'Validate Duplicate Title

            bsSpecial.Position = bsSpecial.Find("GroupName", sNewName)

            ' Cut off extra characters for comparision
            sNewName = Mid(sNewName, 1, 25)

            drCurrent = bsSpecial.Current    ' This is the current free-find found
            ' If the current row has the same name and the user answers Yes, that existing row is
            ' reused, and its eight titles and module number are reset below.
            If Trim(drCurrent.Item("GroupName")) = Trim(sNewName) Then
                sFullMsg = "There is already a group named " & sNewName & " in the database. Do you want to overwrite it?"
                If MessageBox.Show(sFullMsg, "Add Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then

                    Exit Sub
                End If
            Else
                bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
            End If
        Else
            bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
        End If


        drNew = bsSpecial.Current
        If IsDBNull(drNew.Item("UniqueID")) Then
            ' Do nothing
        End If

        ' Without a prior LoadandConnect, ModuleID is still 0 and the row gets module 0.
        drNew.Item("ModuleNo") = ModuleID
        drNew.Item("Title1") = "User Field 1"
        drNew.Item("Title2") = "User Field 2"
        drNew.Item("Title3") = "User Field 3"
        drNew.Item("Title4") = "User Field 4"
        drNew.Item("Title5") = "User Field 5"
        drNew.Item("Title6") = "User Field 6"
        drNew.Item("Title7") = "User Field 7"
        drNew.Item("Title8") = "User Field 8"
        drNew.Item("GroupName") = sNewName

        SaveChanges()
      
    End Sub

    Private Sub SaveChanges()

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Try

            ' EndEdit commits pending grid edits so that Update sends them with the inserts and
            ' deletes.
            Me.bsSpecial.EndEdit()
            Me.taSpecial.Update(Me.MCMainDataSet.Special)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = System.Windows.Forms.Cursors.Default

        End Try

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub btnSaveChanges_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveChanges.Click

        SaveChanges()

    End Sub

    Private Sub btnDeleteRecord_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteRecord.Click

        Dim dr As DataRowView
        Dim sName As String, sMsg As String

        ' Any error jumps to the label, which just exits, so a failure ends the delete with no
        ' message.
        On Error GoTo Error_Handler

        dr = bsSpecial.Current()
        sName = dr.Item("GroupName")
        sMsg = "Do you want to delete the group " & sName & "?"
        If MessageBox.Show(sMsg, "Remove Group", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            bsSpecial.RemoveCurrent()

            SaveChanges()
        End If

Error_Handler:

        Exit Sub

    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click

        Dim drCurrent As DataRowView

        If bsSpecial.Count > 0 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            drCurrent = bsSpecial.Current
            ' Tag carries the chosen UniqueID; nothing is returned when the list is empty.
            Me.Tag = drCurrent.Item("UniqueID")
            Me.Hide()
        End If

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()

    End Sub

End Class
