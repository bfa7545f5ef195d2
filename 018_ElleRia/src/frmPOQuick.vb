Imports System.Data.OleDb

''' <summary>
''' The quick list of one kind (POQuick.ItemType 5000-5024: classification, cost center, carrier,
''' terms, FOB, user fields, project, payment method, department, used on) on the purchase
''' database: items are added and removed here; Select returns the chosen item in Tag.
''' </summary>
Public Class frmPOQuick

    ''' <summary>
    ''' The list code passed to LoadandConnect. FillList reads it as the filter, and RunCommand
    ''' writes it with each insert or delete, so it must be set before either runs.
    ''' </summary>
    Private ItemType As Short

    ''' <summary>Loads the items of QuickType; with ViewOnly the list cannot be changed.</summary>
    Public Sub LoadandConnect(ByVal QuickType As Short, ByVal ViewOnly As Boolean)
        ItemType = QuickType
        btnAdd.Visible = Not ViewOnly
        btnRemove.Visible = Not ViewOnly
        txtNewItem.Visible = Not ViewOnly
        FillList()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the database instead of editing it in place, so after each add or
    ''' remove it shows what is stored. Rows with a null QItem are left out.
    ''' </summary>
    Private Sub FillList()
        lstItems.Items.Clear()
        Using cn As New OleDbConnection(POData.POConnect())
            cn.Open()
            Using cmd As New OleDbCommand("SELECT QItem FROM POQuick WHERE ItemType = ? ORDER BY QItem", cn)
                cmd.Parameters.AddWithValue("ItemType", CInt(ItemType))
                Using rdr As OleDbDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        If Not IsDBNull(rdr("QItem")) Then lstItems.Items.Add(rdr("QItem").ToString)
                    End While
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' OleDb binds ? placeholders by position, not by name, so every statement passed here must
    ''' place QItem before ItemType.
    ''' </summary>
    Private Sub RunCommand(ByVal strSql As String, ByVal Item As String)
        Using cn As New OleDbConnection(POData.POConnect())
            cn.Open()
            Using cmd As New OleDbCommand(strSql, cn)
                cmd.Parameters.AddWithValue("QItem", Item)
                cmd.Parameters.AddWithValue("ItemType", CInt(ItemType))
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim newItem As String = Trim(txtNewItem.Text)
        ' Blank text, or text already in the list, adds nothing, so a listed entry is not inserted
        ' a second time.
        If newItem = "" OrElse lstItems.Items.Contains(newItem) Then Exit Sub
        RunCommand("INSERT INTO POQuick (QItem, ItemType) VALUES (?, ?)", newItem)
        txtNewItem.Text = ""
        FillList()
        ' Reselecting the new entry lets OK return it straight away.
        lstItems.SelectedItem = newItem
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If lstItems.SelectedItem Is Nothing Then Exit Sub
        ' Removes every row of this type with that text, not just one.
        RunCommand("DELETE FROM POQuick WHERE QItem = ? AND ItemType = ?", lstItems.SelectedItem.ToString)
        FillList()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Without a selection no result is set and Tag is left as it was.
        If lstItems.SelectedItem Is Nothing Then Exit Sub
        Me.Tag = lstItems.SelectedItem.ToString
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' A double-click takes the same path as OK, including its check for a selection.
    ''' </summary>
    Private Sub lstItems_DoubleClick(sender As Object, e As EventArgs) Handles lstItems.DoubleClick
        btnOK.PerformClick()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
