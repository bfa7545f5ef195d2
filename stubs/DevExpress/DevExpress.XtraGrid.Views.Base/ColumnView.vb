' Stand-in for DevExpress.XtraGrid.Views.Base.ColumnView: a view with columns, rows, a focused row and selection, over its grid's DataGridView.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class ColumnView
        Inherits BaseView
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event SelectionChanged As EventHandler
        ''' <summary>
        ''' This stub never raises this event, even in ClearColumnsFilter, while DevExpress raises
        ''' it whenever the column filter changes.
        ''' </summary>
        Public Event ColumnFilterChanged As EventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event DoubleClick As EventHandler
        Public Event Click As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseClick As MouseEventHandler
        Private _prevHandle As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Public Sub New()
            Columns = New DevExpress.XtraGrid.Columns.GridColumnCollection(Me)
        End Sub
        Public ReadOnly Property Columns As DevExpress.XtraGrid.Columns.GridColumnCollection
        Public ReadOnly Property SortInfo As New DevExpress.XtraGrid.Columns.GridColumnSortInfoCollection()
        Public ReadOnly Property OptionsBehavior As New ViewOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New ViewOptionsSelection()
        Public ReadOnly Property OptionsCustomization As New ViewOptionsCustomization()
        Public ReadOnly Property OptionsView As New ViewOptionsView()
        Public ReadOnly Property OptionsFind As New Object()
        Public ReadOnly Property OptionsPrint As New Object()
        ''' <summary>
        ''' Format conditions are kept but never drawn, unlike DevExpress conditional formatting.
        ''' </summary>
        Public ReadOnly Property FormatConditions As New List(Of Object)
        Public ReadOnly Property Appearance As New Object()
        ''' <summary>
        ''' The filter string is only stored, so no rows are hidden, while DevExpress filters the
        ''' view by it.
        ''' </summary>
        Public Property ActiveFilterString As String = ""
        ''' <summary>
        ''' GroupCount is only stored and rows are never grouped, unlike DevExpress, so IsGroupRow
        ''' always gives False and DataRowCount equals RowCount.
        ''' </summary>
        Public Property GroupCount As Integer
        Public Property FocusedColumn As DevExpress.XtraGrid.Columns.GridColumn
        Protected ReadOnly Property Grid As System.Windows.Forms.DataGridView
            Get
                If GridControl Is Nothing Then Return Nothing
                Return GridControl.Table
            End Get
        End Property
        ' The saved layout is each column's visibility, place and width under HKCU\<path>.
        Public Overrides Sub SaveLayoutToRegistry(path As String)
            Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(path)
                For Each c As DevExpress.XtraGrid.Columns.GridColumn In Columns
                    ' Only Visible, VisibleIndex and Width are written, and only for columns with
                    ' a Name, while DevExpress also keeps sorting, grouping and filtering in a
                    ' saved layout.
                    If c.Name <> "" Then key.SetValue(c.Name, c.Visible & "|" & c.VisibleIndex & "|" & c.Width)
                Next
            End Using
        End Sub
        Public Overrides Sub RestoreLayoutFromRegistry(path As String)
            Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(path)
                If key Is Nothing Then Return
                For Each c As DevExpress.XtraGrid.Columns.GridColumn In Columns
                    Dim v = TryCast(key.GetValue(c.Name), String)
                    If v Is Nothing Then Continue For
                    Dim p = v.Split("|"c)
                    c.Visible = CBool(p(0))
                    c.VisibleIndex = CInt(p(1))
                    c.Width = CInt(p(2))
                Next
            End Using
            If Grid IsNot Nothing Then Grid.Tag = Nothing
            LayoutChanged()
        End Sub
        Public Overrides Sub LayoutChanged()
            If GridControl IsNot Nothing Then GridControl.LayoutColumns()
        End Sub
        Friend Sub RaiseFocusedRowChanged()
            Dim now = FocusedRowHandle
            If now = _prevHandle Then Return
            Dim e As New FocusedRowChangedEventArgs(_prevHandle, now)
            _prevHandle = now
            RaiseEvent FocusedRowChanged(Me, e)
        End Sub
        Friend Sub RaiseCellValueChanged(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, value As Object)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub
        Friend Sub RaiseSelectionChanged()
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub RaiseMouse(kind As Integer, e As MouseEventArgs)
            Select Case kind
                Case 0 : RaiseEvent MouseDown(Me, e)
                Case 1 : RaiseEvent MouseUp(Me, e)
                Case Else : RaiseEvent MouseClick(Me, e)
            End Select
        End Sub
        Friend Function DisplayTextFor(column As DevExpress.XtraGrid.Columns.GridColumn, value As Object, rowIndex As Integer, text As String) As String
            Dim e As New CustomColumnDisplayTextEventArgs(column, value, text, rowIndex)
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function
        Public ReadOnly Property RowCount As Integer
            Get
                If Grid Is Nothing Then Return 0
                Return Grid.Rows.Count - If(Grid.AllowUserToAddRows, 1, 0)
            End Get
        End Property
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property
        Public Property FocusedRowHandle As Integer
            Get
                If Grid Is Nothing OrElse Grid.CurrentCell Is Nothing Then Return If(RowCount > 0, 0, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
                Return Grid.CurrentCell.RowIndex
            End Get
            Set(value As Integer)
                ' Negative handles are ignored, so focus never moves to a group or new-item row as
                ' it can in DevExpress.
                If Grid Is Nothing OrElse value < 0 OrElse value >= Grid.Rows.Count Then Return
                Dim col = Grid.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Visible)
                If col Is Nothing Then Return
                Grid.CurrentCell = Grid.Rows(value).Cells(col.Index)
                RaiseFocusedRowChanged()
            End Set
        End Property
        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function
        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return Grid.Rows(rowHandle).DataBoundItem
        End Function
        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim r = TryCast(GetRow(rowHandle), DataRowView)
            If r Is Nothing Then Return Nothing
            Return r.Row
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function
        ''' <summary>
        ''' Row handles and data source indexes are the same number in this stub, while DevExpress
        ''' translates between them when rows are sorted or filtered.
        ''' </summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Return rowHandle
        End Function
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            Return dataSourceIndex
        End Function
        Private Function ValueOf(item As Object, fieldName As String) As Object
            If item Is Nothing Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(fieldName) Then Return drv(fieldName)
                Return Nothing
            End If
            Dim p = System.ComponentModel.TypeDescriptor.GetProperties(item).Find(fieldName, True)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(item)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return ValueOf(GetRow(rowHandle), fieldName)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function
        Public Function GetFocusedRowCellValue(column As DevExpress.XtraGrid.Columns.GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column.FieldName)
        End Function
        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim v = GetRowCellValue(rowHandle, fieldName)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return v.ToString()
        End Function
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn) As String
            Return GetRowCellDisplayText(rowHandle, column.FieldName)
        End Function
        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim item = GetRow(rowHandle)
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                drv(fieldName) = If(value, DBNull.Value)
            ElseIf item IsNot Nothing Then
                Dim p = System.ComponentModel.TypeDescriptor.GetProperties(item).Find(fieldName, True)
                If p IsNot Nothing Then p.SetValue(item, value)
            End If
            If Grid IsNot Nothing Then Grid.InvalidateRow(rowHandle)
            RaiseCellValueChanged(rowHandle, Columns.ColumnByFieldName(fieldName), value)
        End Sub
        Public Sub SetRowCellValue(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, value As Object)
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub
        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub
        Public Sub SetFocusedRowCellValue(column As DevExpress.XtraGrid.Columns.GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column.FieldName, value)
        End Sub
        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property
        Public Function GetSelectedRows() As Integer()
            If Grid Is Nothing Then Return New Integer() {}
            Dim rows = Grid.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).Where(Function(i) i < RowCount).OrderBy(Function(i) i).ToArray()
            ' Without MultiSelect the focused row is the selection; with it, no selected row is none.
            If rows.Length = 0 AndAlso Not OptionsSelection.MultiSelect AndAlso IsValidRowHandle(FocusedRowHandle) Then rows = {FocusedRowHandle}
            Return rows
        End Function
        Public Sub SelectRow(rowHandle As Integer)
            If IsValidRowHandle(rowHandle) Then Grid.Rows(rowHandle).Selected = True
        End Sub
        Public Sub UnselectRow(rowHandle As Integer)
            If IsValidRowHandle(rowHandle) Then Grid.Rows(rowHandle).Selected = False
        End Sub
        Public Sub SelectAll()
            If Grid IsNot Nothing Then Grid.SelectAll()
        End Sub
        Public Sub ClearSelection()
            If Grid IsNot Nothing Then Grid.ClearSelection()
        End Sub
        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub
        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub
        Public Sub MoveNext()
            FocusedRowHandle = FocusedRowHandle + 1
        End Sub
        Public Sub MovePrev()
            FocusedRowHandle = FocusedRowHandle - 1
        End Sub
        Public Sub DeleteRow(rowHandle As Integer)
            ' Only rows bound to a DataRowView are deleted, and other bound items stay, while
            ' DevExpress deletes them through the list it is bound to.
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            If drv IsNot Nothing Then drv.Delete()
        End Sub
        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().Reverse()
                DeleteRow(h)
            Next
        End Sub
        Public Sub RefreshData()
            If Grid IsNot Nothing Then Grid.Refresh()
        End Sub
        Public Sub RefreshRow(rowHandle As Integer)
            If Grid IsNot Nothing AndAlso IsValidRowHandle(rowHandle) Then Grid.InvalidateRow(rowHandle)
        End Sub
        ''' <summary>
        ''' This always returns True, while DevExpress returns False when the edited value fails
        ''' validation and is not saved.
        ''' </summary>
        Public Function PostEditor() As Boolean
            If Grid IsNot Nothing Then Grid.EndEdit()
            Return True
        End Function
        ''' <summary>
        ''' This also always returns True, while DevExpress gives False if the row fails validation.
        ''' </summary>
        Public Function UpdateCurrentRow() As Boolean
            PostEditor()
            Dim cm = If(Grid Is Nothing OrElse Grid.DataSource Is Nothing, Nothing, TryCast(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager))
            If cm IsNot Nothing Then cm.EndCurrentEdit()
            Return True
        End Function
        Public Sub CloseEditor()
            PostEditor()
        End Sub
        Public Sub ShowEditor()
            If Grid IsNot Nothing Then Grid.BeginEdit(True)
        End Sub
        Public Sub HideEditor()
            If Grid IsNot Nothing Then Grid.CancelEdit()
        End Sub
        ''' <summary>
        ''' No columns are created from the data source, so the view is left with none, while
        ''' DevExpress adds one per field.
        ''' </summary>
        Public Sub PopulateColumns()
            Columns.Clear()
            LayoutChanged()
        End Sub
        Public Sub ClearSorting()
            SortInfo.Clear()
        End Sub
        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub
        Public Sub Focus()
            If Grid IsNot Nothing Then Grid.Focus()
        End Sub
        ''' <summary>
        ''' This opens nothing, while DevExpress shows its column customization window.
        ''' </summary>
        Public Sub ShowCustomization()
        End Sub
        Public Sub BestFitColumns()
            If Grid IsNot Nothing Then Grid.AutoResizeColumns()
        End Sub
    End Class
    ''' <summary>Behaviour options of a view (Editable/ReadOnly make the grid read-only).</summary>
    Public Class ViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean
        Public Property AutoPopulateColumns As Boolean = True
        Public Property KeepGroupExpandedOnSorting As Boolean
        Public Property AllowIncrementalSearch As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property EditorShowMode As Integer
    End Class
    ''' <summary>Selection options of a view.</summary>
    Public Class ViewOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property ShowCheckBoxSelectorInGroupRow As DevExpress.Utils.DefaultBoolean
        Public Property ShowCheckBoxSelectorInColumnHeader As DevExpress.Utils.DefaultBoolean
        Public Property InvertSelection As Boolean
    End Class
    ''' <summary>Customization options of a view (kept only).</summary>
    Public Class ViewOptionsCustomization
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowRowSizing As Boolean
    End Class
    ''' <summary>Display options of a view (kept; ShowColumnHeaders and ShowIndicator are applied).</summary>
    Public Class ViewOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ShowHorizontalLines As DevExpress.Utils.DefaultBoolean
        Public Property ShowVerticalLines As DevExpress.Utils.DefaultBoolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property NewItemRowPosition As Integer
        Public Property ShowViewCaption As Boolean
        Public Property ShowPreview As Boolean
        Public Property ShowButtonMode As Integer
    End Class
End Namespace
