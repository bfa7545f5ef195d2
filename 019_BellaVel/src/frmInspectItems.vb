Imports System.Data.OleDb
''' <summary>
''' Editor of one inspection checklist: the groups of the list (InspectGroups by ListID) and the
''' items of the group chosen (InspectItems by GroupID). Save writes both.
''' </summary>
Public Class frmInspectItems
    Inherits DevExpress.XtraEditors.XtraForm

    Private mListID As Integer
    Private daGroups As OleDbDataAdapter
    Private tblGroups As New DataTable("InspectGroups")
    ''' <summary>
    ''' Holds the items of every group of the list. The items grid shows only one group's items,
    ''' through bsItems' filter.
    ''' </summary>
    Private tblItems As New DataTable("InspectItems")
    Friend WithEvents bsGroups As New BindingSource
    Friend WithEvents bsItems As New BindingSource
    ' Rows are added with the Add buttons: Mono's grid mishandles rows typed into its new-row line.
    Friend gridGroups As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False}
    Friend gridItems As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False}
    Friend WithEvents btnAddGroup As New Button With {.Text = "Add Group", .Dock = DockStyle.Left, .Width = 90}
    Friend WithEvents btnAddItem As New Button With {.Text = "Add Item", .Dock = DockStyle.Left, .Width = 90}
    Friend WithEvents btnSave As New Button With {.Text = "Save", .Dock = DockStyle.Right}
    Friend WithEvents btnClose As New Button With {.Text = "Close", .Dock = DockStyle.Right, .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Me.Size = New Size(620, 420)
        Me.StartPosition = FormStartPosition.CenterParent
        Dim split As New SplitContainer With {.Dock = DockStyle.Fill, .SplitterDistance = 280}
        split.Panel1.Controls.Add(gridGroups)
        split.Panel1.Controls.Add(New Label With {.Text = "Groups", .Dock = DockStyle.Top})
        split.Panel2.Controls.Add(gridItems)
        split.Panel2.Controls.Add(New Label With {.Text = "Items of the group", .Dock = DockStyle.Top})
        Dim bottom As New Panel With {.Dock = DockStyle.Bottom, .Height = 30}
        bottom.Controls.Add(btnSave)
        bottom.Controls.Add(btnClose)
        bottom.Controls.Add(btnAddItem)
        bottom.Controls.Add(btnAddGroup)
        Controls.Add(split)
        Controls.Add(bottom)
        Me.CancelButton = btnClose
        gridGroups.DataSource = bsGroups
        gridItems.DataSource = bsItems
        ' HideKeys runs after every binding of either grid, so the key columns stay hidden after
        ' each filter change.
        AddHandler gridGroups.DataBindingComplete, AddressOf HideKeys
        AddHandler gridItems.DataBindingComplete, AddressOf HideKeys
    End Sub

    ''' <summary>The grids show descriptions only: their key columns are hidden once made.</summary>
    Private Sub HideKeys(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs)
        For Each c As DataGridViewColumn In CType(sender, DataGridView).Columns
            If c.Name = "GroupID" OrElse c.Name = "ListID" Then c.Visible = False
        Next
    End Sub

    ''' <summary>Loads the groups and items of the checklist ListID, titled with its name.</summary>
    Public Sub LoadandConnect(ByVal ListID As Integer, ByVal ListName As String)
        mListID = ListID
        Me.Text = "Inspection Checklist - " & ListName
        ' ListID is an Integer, so only digits enter the SQL. GroupID gives the command builder
        ' its key.
        daGroups = New OleDbDataAdapter("SELECT GroupID, ListID, Description FROM InspectGroups WHERE ListID = " & ListID.ToString, New OleDbConnection(SafeConnect()))
        Dim builder As New OleDbCommandBuilder(daGroups)
        daGroups.InsertCommand = builder.GetInsertCommand()
        daGroups.UpdateCommand = builder.GetUpdateCommand()
        daGroups.DeleteCommand = builder.GetDeleteCommand()
        ' GroupUpdated runs after each group row is written, while the adapter's connection is
        ' still open.
        AddHandler daGroups.RowUpdated, AddressOf GroupUpdated
        tblGroups.Clear()
        daGroups.Fill(tblGroups)
        Dim key As DataColumn = tblGroups.Columns("GroupID")
        key.AutoIncrement = True
        key.AutoIncrementSeed = -1
        ' New groups get the keys -1, -2 and so on, which set them apart from database keys until
        ' the save. Items added to a new group carry that negative key in the meantime.
        key.AutoIncrementStep = -1
        ' New group rows belong to the loaded list without the user typing the ListID.
        tblGroups.Columns("ListID").DefaultValue = ListID
        ' This query has no key column and its adapter is only used to fill. SaveList writes the
        ' items itself.
        Dim daItems As New OleDbDataAdapter("SELECT InspectItems.GroupID, InspectItems.Description FROM InspectItems INNER JOIN InspectGroups ON InspectItems.GroupID = InspectGroups.GroupID WHERE InspectGroups.ListID = " & ListID.ToString, New OleDbConnection(SafeConnect()))
        tblItems.Clear()
        daItems.Fill(tblItems)
        bsGroups.DataSource = tblGroups
        bsItems.DataSource = tblItems
        ShowGroupItems()
    End Sub

    Private Sub GroupUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
        ' After a successful insert, @@IDENTITY on the same connection gives the key the database
        ' assigned. The temporary key is then replaced in the group row and in its items. For
        ' example, group -1 saved as 57 moves every item with GroupID -1 to 57.
        If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
            Dim oldID As Integer = CInt(e.Row("GroupID"))
            Dim newID As Integer = CInt(New OleDbCommand("SELECT @@IDENTITY", e.Command.Connection).ExecuteScalar())
            e.Row("GroupID") = newID
            For Each item As DataRow In tblItems.Select("GroupID = " & oldID.ToString)
                item("GroupID") = newID
            Next
        End If
    End Sub

    Private Sub ShowGroupItems()
        Dim dv As DataRowView = TryCast(bsGroups.Current, DataRowView)
        ' With no group selected, or a group row with no key, the filter GroupID = 0 applies and
        ' the disabled grid blocks adding items.
        If dv Is Nothing OrElse IsDBNull(dv("GroupID")) Then
            bsItems.Filter = "GroupID = 0"
            gridItems.Enabled = False
        Else
            bsItems.Filter = "GroupID = " & dv("GroupID").ToString
            ' New item rows take the selected group's key, including a temporary negative one.
            tblItems.Columns("GroupID").DefaultValue = dv("GroupID")
            gridItems.Enabled = True
        End If
    End Sub

    Private Sub bsGroups_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsGroups.CurrentChanged, bsGroups.PositionChanged
        ShowGroupItems()
    End Sub

    ''' <summary>Adds a row to the list and opens its description for typing.</summary>
    Private Sub AddRow(ByVal bs As BindingSource, ByVal grid As DataGridView)
        ' The new row is made current and committed so that it has a grid row. ResetBindings
        ' refreshes the grid before that row's Description cell is opened for typing.
        bs.Position = bs.IndexOf(bs.AddNew())
        bs.EndEdit()
        bs.ResetBindings(False)
        grid.CurrentCell = grid.Rows(bs.Position).Cells("Description")
        grid.BeginEdit(True)
    End Sub

    Private Sub btnAddGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddGroup.Click
        AddRow(bsGroups, gridGroups)
    End Sub

    Private Sub btnAddItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddItem.Click
        ' A disabled items grid means no group is selected, so there is nothing to add an item to.
        If gridItems.Enabled Then AddRow(bsItems, gridItems)
    End Sub

    ''' <summary>Writes the groups, then replaces the items of every group of the list.</summary>
    Public Sub SaveList()
        Me.Validate()
        ' Validate and EndEdit push pending cell edits into both tables before anything is
        ' written.
        bsItems.EndEdit()
        bsGroups.EndEdit()
        Dim deleted As New List(Of Integer)
        For Each g As DataRow In tblGroups.Rows
            ' A deleted row keeps its key only in the Original version, and the row is gone after
            ' Update. So the key is read here.
            If g.RowState = DataRowState.Deleted Then deleted.Add(CInt(g("GroupID", DataRowVersion.Original)))
        Next
        ' Update writes the groups, and GroupUpdated swaps in the database keys. After this line,
        ' every group and item key is a database key.
        daGroups.Update(tblGroups)
        Using conn As New OleDbConnection(SafeConnect())
            conn.Open()
            Dim groupIDs As New List(Of Integer)(deleted)
            For Each g As DataRow In tblGroups.Rows
                groupIDs.Add(CInt(g("GroupID")))
            Next
            ' The items of every current group and every deleted group are removed in the
            ' database. They are then inserted again from tblItems.
            For Each id As Integer In groupIDs
                SafeData.DelALL_InspectItems(id)
            Next
            For Each item As DataRow In tblItems.Rows
                ' Items deleted in memory, items without a group and items of deleted groups are
                ' not inserted again, so they stay removed.
                If item.RowState = DataRowState.Deleted OrElse IsDBNull(item("GroupID")) OrElse deleted.Contains(CInt(item("GroupID"))) Then Continue For
                Dim ins As New OleDbCommand("INSERT INTO InspectItems (GroupID, Description) VALUES (?, ?)", conn)
                ins.Parameters.AddWithValue("@GroupID", item("GroupID"))
                ins.Parameters.AddWithValue("@Description", item("Description"))
                ins.ExecuteNonQuery()
            Next
        End Using
        ' AcceptChanges clears the row states after the write, so the next save starts from a
        ' table with no pending changes.
        tblItems.AcceptChanges()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Try
            SaveList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Checklist", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
