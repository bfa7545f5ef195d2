''' <summary>
''' Shows a dialog of special-field groups, copies the selected group into a new row of the Special
''' table under a given parent, and commits it through an OleDb adapter. AddSpecialFields fills a
''' DataSet with that parent's existing rows, appends one row and passes the adapter and DataSet to
''' UpdateSpecial, which builds the SQL commands and saves. DeleteSpecial reads a row by UniqueID
''' and then deletes it with a parameterized command on its own connection. Failures are shown in
''' message boxes and reported as False.
''' </summary>
Module modSpecial
    ''' <summary>
    ''' The result starts at 2 and becomes 1 only when UpdateSpecial succeeds, so cancelling the
    ''' dialog, an empty list, a blank group name or a failed save all give 2.
    ''' </summary>
    Public Function AddSpecialFields(ByVal ParentID As Integer, ByVal ModNo As Short) As Short

        'Returns 1 if new record added
        'Returns 0 if edits made
        'Returns 2 if no changes made

        AddSpecialFields = 2

        ' The Using block disposes the form only after its current row has been copied.
        Using fIssues As New frmSpecialGroups

        fIssues.LoadandConnect(ModNo)

        If fIssues.ShowDialog() = DialogResult.OK Then
            ' With no rows there is no current row to read, so the function leaves with 2.
            If fIssues.bsSpecial.Count < 1 Then
                Exit Function
            End If

            ' Only the selected row in the dialog is saved.
            Dim drv As DataRowView = fIssues.bsSpecial.Current
            Dim LookupSQL As String

            LookupSQL = "SELECT * FROM Special"

            ' GroupName is the one required value; the titles below may be null.
            If IsDBNull(drv.Item("GroupName")) Then
                MessageBox.Show("Blank group title. Action aborted", "Special Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End If

            'Collect Special Data

            Dim TempTable As String = "Special"
            Dim drB As OleDb.OleDbDataAdapter
            Dim dsB As DataSet
            Dim drNewRow As DataRow
            Dim UserID As Integer = -1

            ' Filling with the parent's existing rows gives the table its schema. Only the
            ' appended row is in the Added state, so the save inserts that row alone.
            drB = New OleDb.OleDbDataAdapter("Select * FROM Special WHERE ParentID = " & ParentID.ToString & " ORDER BY GroupName", MainConnect)
            dsB = New DataSet(TempTable)
            drB.Fill(dsB, TempTable)

            ' Rows.Add with no arguments creates a row with column defaults and adds it to the
            ' table.
            drNewRow = dsB.Tables(TempTable).Rows.Add()

            With drNewRow
                .BeginEdit()
                .Item("ModuleNo") = ModNo
                .Item("GroupName") = drv.Item("GroupName")
                .Item("ParentID") = ParentID
                ' Null titles are skipped, so those columns keep their defaults instead of being
                ' overwritten.
                If Not IsDBNull(drv.Item("Title1")) Then .Item("Title1") = drv.Item("Title1")
                If Not IsDBNull(drv.Item("Title2")) Then .Item("Title2") = drv.Item("Title2")
                If Not IsDBNull(drv.Item("Title3")) Then .Item("Title3") = drv.Item("Title3")
                If Not IsDBNull(drv.Item("Title4")) Then .Item("Title4") = drv.Item("Title4")
                If Not IsDBNull(drv.Item("Title5")) Then .Item("Title5") = drv.Item("Title5")
                If Not IsDBNull(drv.Item("Title6")) Then .Item("Title6") = drv.Item("Title6")
                If Not IsDBNull(drv.Item("Title7")) Then .Item("Title7") = drv.Item("Title7")
                If Not IsDBNull(drv.Item("Title8")) Then .Item("Title8") = drv.Item("Title8")
                If Not IsDBNull(drv.Item("Title9")) Then .Item("Title9") = drv.Item("Title9")
                If Not IsDBNull(drv.Item("Title10")) Then .Item("Title10") = drv.Item("Title10")
                .EndEdit()
            End With

            If UpdateSpecial(drB, dsB, "Special") Then
                AddSpecialFields = 1
            Else
                AddSpecialFields = 2
            End If
        End If
        End Using
    End Function

    Private Function DeleteSpecial(ByVal RecGuid As Integer) As Boolean

        DeleteSpecial = False

        Dim connstring As String = MainConnect()
        Dim sqlstring As String
        Dim selectstring As String = "SELECT UniqueID FROM Special" & " " & _
                    "WHERE UniqueID = '" & RecGuid.ToString & "'"

        sqlstring = "DELETE Special WHERE UniqueID = @UniqueID_del"

        Dim daT As OleDb.OleDbDataAdapter
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim drT As DataRow

        daT = New OleDb.OleDbDataAdapter(selectstring, connstring)
        Dim dsT As DataTable = New DataTable("Special")

        daT.Fill(dsT)
        ' Row 0 is the single row matching the UniqueID.
        drT = dsT.Rows(0)
        cn = New OleDb.OleDbConnection(connstring)
        cn.Open()

        cmd = New OleDb.OleDbCommand(sqlstring, cn)

        cmd.Parameters.AddWithValue("UniqueID_del", RecGuid)

        Try
            cmd.ExecuteNonQuery()
            drT.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Special Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The connection is closed here because the Finally block below does not cover this
            ' early exit.
            cn.Close()
            Exit Function
        End Try

        Try
            daT.Update(dsT)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Tracker Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
        End Try

        ' True is reached once the delete command has run, whatever the adapter update did.
        DeleteSpecial = True

    End Function

    ''' <summary>
    ''' The command builder derives the insert and update commands from the adapter's select, so
    ''' that select must cover the saved columns. AcceptChanges afterwards marks the rows unchanged,
    ''' so a second call does not send them again.
    ''' </summary>
    Private Function UpdateSpecial(ByVal da As OleDb.OleDbDataAdapter, ByVal ds As DataSet, ByVal UpdateTable As String) As Boolean
        'Commits all pending updates to database

        UpdateSpecial = False

        Try
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.UpdateCommand = cb.GetUpdateCommand
            da.InsertCommand = cb.GetInsertCommand
            da.Update(ds, UpdateTable)
            ds.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update " & UpdateTable, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        UpdateSpecial = True

    End Function
End Module
