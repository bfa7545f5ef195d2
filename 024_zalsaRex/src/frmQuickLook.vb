Imports System.Data.OleDb

''' <summary>
''' Picks an item of one QuickAssign list (ItemType) and adds new items to it. The chosen item is
''' handed back in Tag and as the current row of bsQuickAssign. The list is read from cConnString.
''' </summary>
Public Class frmQuickLook

    ''' <summary>
    ''' Set by LoadandConnect and used by both the list query and the insert, so LoadandConnect must
    ''' run before the form is shown; otherwise both use 0.
    ''' </summary>
    Dim ItemType As Integer
    Dim dtQuick As New DataTable("QuickAssign")

    Public Sub LoadandConnect(ByVal QwkType As Integer, ByVal dTitle As String, ByVal UseUserFields As Boolean, ByVal dReadOnly As Boolean)
        ItemType = QwkType
        Me.Text = dTitle
        txtNewItem.Visible = Not dReadOnly
        btnAdd.Visible = Not dReadOnly
        RefreshList()
    End Sub

    Private Sub RefreshList()
        Dim da As New OleDbDataAdapter("SELECT * FROM QuickAssign WHERE ItemType = ? ORDER BY QItem", cConnString)
        da.SelectCommand.Parameters.AddWithValue("ItemType", ItemType)
        ' Fill appends rows, so the table is cleared first to avoid repeating rows from an earlier
        ' load.
        dtQuick.Clear()
        da.Fill(dtQuick)
        bsQuickAssign.DataSource = dtQuick
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim NewItem As String = Trim(txtNewItem.Text)
        ' A blank entry after trimming inserts nothing.
        If NewItem = "" Then Exit Sub
        Using cn As New OleDbConnection(cConnString)
            cn.Open()
            Dim cmd As New OleDbCommand("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", cn)
            cmd.Parameters.AddWithValue("QItem", NewItem)
            cmd.Parameters.AddWithValue("ItemType", ItemType)
            cmd.ExecuteNonQuery()
        End Using
        txtNewItem.Text = ""
        RefreshList()
        ' After the reload, the newly inserted item is made current so Accept returns it.
        bsQuickAssign.Position = bsQuickAssign.Find("QItem", NewItem)
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If bsQuickAssign.Current Is Nothing Then Exit Sub
        Dim drv As DataRowView = CType(bsQuickAssign.Current, DataRowView)
        ' A null QItem is returned as an empty string.
        Me.Tag = If(IsDBNull(drv("QItem")), "", drv("QItem"))
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub gridQuick_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridQuick.CellDoubleClick
        ' Header cells report RowIndex -1, so double-clicking a header does not accept.
        If e.RowIndex >= 0 Then btnAccept.PerformClick()
    End Sub

End Class
