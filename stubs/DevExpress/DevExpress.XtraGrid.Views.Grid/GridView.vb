' Stand-in for DevExpress.XtraGrid.Views.Grid.GridView: the table view of a grid, with the find panel and custom cell drawing.
Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Private _findPanel As Boolean
        Public Event CustomDrawCell As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event RowCellClick As RowCellClickEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Sub New()
        End Sub
        Public Sub New(grid As DevExpress.XtraGrid.GridControl)
            GridControl = grid
        End Sub
        Public Property ViewCaption As String = ""
        Public Property RowHeight As Integer
        Public Property GroupPanelText As String = ""
        Public Property IndicatorWidth As Integer
        Public ReadOnly Property GroupSummary As New List(Of Object)
        Public ReadOnly Property IsFindPanelVisible As Boolean
            Get
                Return _findPanel
            End Get
        End Property
        Public Sub ShowFindPanel()
            _findPanel = True
            If GridControl IsNot Nothing Then GridControl.ShowFind(True)
        End Sub
        Public Sub HideFindPanel()
            _findPanel = False
            If GridControl IsNot Nothing Then GridControl.ShowFind(False)
        End Sub
        ''' <summary>
        ''' Empty here, so group rows keep their state, unlike DevExpress, where this expands every
        ''' group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub
        ''' <summary>
        ''' Empty here, so group rows keep their state, unlike DevExpress, where this collapses
        ''' every group row.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub
        Friend Function HasCustomDraw() As Boolean
            Return CustomDrawCellEvent IsNot Nothing
        End Function
        Friend Sub RaiseCustomDrawCell(e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(Me, e)
        End Sub
        Friend Sub RaiseRowClick(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, e As MouseEventArgs)
            RaiseEvent RowClick(Me, New RowClickEventArgs(e, rowHandle))
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(e, rowHandle, column))
        End Sub
        Friend Sub RaiseRowStyle(e As RowStyleEventArgs)
            RaiseEvent RowStyle(Me, e)
        End Sub
    End Class
    Public Enum GridMultiSelectMode
        RowSelect = 0
        CellSelect = 1
        CheckBoxRowSelect = 2
    End Enum
    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)
    Public Class RowCellClickEventArgs
        Inherits RowClickEventArgs
        Public Sub New(e As MouseEventArgs, rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn)
            MyBase.New(e, rowHandle)
            Me.Column = column
        End Sub
        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
    End Class
    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)
    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)
End Namespace
