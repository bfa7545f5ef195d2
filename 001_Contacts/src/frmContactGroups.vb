Imports System.Data.OleDb

''' <summary>
''' Picks a contact group: on OK, btnSelect.Tag holds the group's GroupCnt and the form's Tag its
''' name. New Group adds a Contact_Groups row.
''' </summary>
Public Class frmContactGroups

    Private Sub frmContactGroups_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGroups()
    End Sub

    ''' <summary>
    ''' Empties the list and refills it from Contact_Groups in name order, closing the reader once
    ''' every row is read.
    ''' </summary>
    Private Sub LoadGroups()
        listGroups.Items.Clear()
        Dim rdr As OleDbDataReader = MainDataReader("SELECT GroupCnt, Description FROM Contact_Groups ORDER BY Description")
        While rdr.Read()
            ' Rows with a null Description are skipped, so a group without a name cannot be
            ' picked.
            If Not IsDBNull(rdr("Description")) Then listGroups.Items.Add(New GroupItem With {.GroupCnt = rdr("GroupCnt"), .Description = rdr("Description")})
        End While
        rdr.Close()
    End Sub

    Private Sub btnNewGroup_Click(sender As Object, e As EventArgs) Handles btnNewGroup.Click
        ' Cancel returns an empty string, so Cancel and a name of only spaces both leave without
        ' inserting.
        Dim sGroup As String = Trim(InputBox("Enter the name of the new group and click OK.", "New Group", ""))
        If sGroup = "" Then Exit Sub
        Using cn As New OleDbConnection(MainConnect())
            cn.Open()
            Dim cm As New OleDbCommand("INSERT INTO Contact_Groups (Description) VALUES (?)", cn)
            ' The name is cut to its first 255 characters before it is stored.
            cm.Parameters.AddWithValue("@Description", Mid(sGroup, 1, 255))
            cm.ExecuteNonQuery()
        End Using
        ' Reloading puts the new group at its sorted place in the list.
        LoadGroups()
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click, listGroups.DoubleClick
        Dim g As GroupItem = TryCast(listGroups.SelectedItem, GroupItem)
        If g Is Nothing Then Exit Sub
        btnSelect.Tag = g.GroupCnt
        Me.Tag = g.Description
        ' Setting DialogResult closes the dialog, and btnAddGroup_Click then reads both tags.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' ToString shows only the name in the list while the item keeps GroupCnt.
    ''' </summary>
    Private Class GroupItem
        Public GroupCnt As Integer
        Public Description As String
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class
End Class
