' Stand-in for DevExpress.XtraGrid.Columns.GridColumn: a grid column bound to FieldName, shown when Visible.
Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Public Sub New()
        End Sub
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property Tag As Object
        Public Property SortMode As DevExpress.XtraGrid.ColumnSortMode
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property ImageIndex As Integer = -1
        Public Property ImageAlignment As System.Drawing.StringAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Property GroupIndex As Integer = -1
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public Property UnboundExpression As String = ""
        Public Property MinWidth As Integer
        Public Property ToolTip As String = ""
        Public Property Fixed As Integer
        Public Property View As DevExpress.XtraGrid.Views.Base.ColumnView
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsFilter As New Object()
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Summary As New List(Of Object)
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                ' Showing a hidden column puts it at VisibleIndex 0 in this stub, while DevExpress
                ' places it after the columns already shown.
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = 0
                If Not value Then _visibleIndex = -1
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.IndexOf(Me)
            End Get
        End Property
        Public Overridable Function GetCaption() As String
            Return If(Caption <> "", Caption, FieldName)
        End Function
        ''' <summary>
        ''' BestFit does nothing in this stub, so Width stays as set, while DevExpress widens or
        ''' narrows the column to fit its contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub
    End Class
    ''' <summary>Column options (kept; AllowEdit/ReadOnly make the cell read-only).</summary>
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowFocus As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean
        Public Property AllowGroup As DevExpress.Utils.DefaultBoolean
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
    End Class
End Namespace
