' Stand-in for DevExpress.XtraGrid.GridControl: shows its MainView's columns and its DataSource rows in a WinForms DataGridView,
' and previews and prints the rows shown as text.
Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits System.Windows.Forms.UserControl
        Implements System.ComponentModel.ISupportInitialize
        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -2147483646
        Private _mainView As DevExpress.XtraGrid.Views.Base.BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private ReadOnly _find As New System.Windows.Forms.TextBox() With {.Dock = DockStyle.Top, .Visible = False}
        Private _initializing As Boolean
        ''' <summary>The DataGridView that shows the rows.</summary>
        Public ReadOnly Table As New System.Windows.Forms.DataGridView() With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersWidth = 24, .BackgroundColor = System.Drawing.SystemColors.Window}
        Public Sub New()
            Controls.Add(Table)
            Controls.Add(_find)
            AddHandler Table.CurrentCellChanged, Sub() If View IsNot Nothing Then View.RaiseFocusedRowChanged()
            AddHandler Table.SelectionChanged, Sub() If View IsNot Nothing Then View.RaiseSelectionChanged()
            AddHandler Table.CellValueChanged, Sub(s, e)
                                                   If View IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then View.RaiseCellValueChanged(e.RowIndex, TryCast(Table.Columns(e.ColumnIndex).Tag, DevExpress.XtraGrid.Columns.GridColumn), Table.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                                               End Sub
            AddHandler Table.DoubleClick, Sub(s, e)
                                              OnDoubleClick(e)
                                              If View IsNot Nothing Then View.RaiseDoubleClick(e)
                                          End Sub
            AddHandler Table.Click, Sub(s, e)
                                        OnClick(e)
                                        If View IsNot Nothing Then View.RaiseClick(e)
                                    End Sub
            AddHandler Table.KeyDown, Sub(s, e)
                                          OnKeyDown(e)
                                          If View IsNot Nothing Then View.RaiseKeyDown(e)
                                      End Sub
            AddHandler Table.MouseDown, Sub(s, e)
                                            OnMouseDown(e)
                                            If View IsNot Nothing Then View.RaiseMouse(0, e)
                                        End Sub
            AddHandler Table.MouseUp, Sub(s, e)
                                          OnMouseUp(e)
                                          If View IsNot Nothing Then View.RaiseMouse(1, e)
                                      End Sub
            AddHandler Table.CellMouseClick, Sub(s, e)
                                                 If e.RowIndex < 0 Then Return
                                                 Dim gv = TryCast(View, DevExpress.XtraGrid.Views.Grid.GridView)
                                                 If gv IsNot Nothing Then gv.RaiseRowClick(e.RowIndex, If(e.ColumnIndex >= 0, TryCast(Table.Columns(e.ColumnIndex).Tag, DevExpress.XtraGrid.Columns.GridColumn), Nothing), e)
                                                 If View IsNot Nothing Then View.RaiseMouse(2, e)
                                             End Sub
            AddHandler Table.CellFormatting, AddressOf FormatCell
            AddHandler Table.CellPainting, AddressOf PaintCell
            AddHandler Table.DataError, Sub(s, e) e.ThrowException = False
            ' a width the user drags is the column's own, which the saved layout keeps
            AddHandler Table.ColumnWidthChanged, Sub(s, e) If TypeOf e.Column.Tag Is DevExpress.XtraGrid.Columns.GridColumn Then CType(e.Column.Tag, DevExpress.XtraGrid.Columns.GridColumn).Width = e.Column.Width
            AddHandler _find.TextChanged, Sub() ApplyFind()
        End Sub
        Public ReadOnly Property ViewCollection As New ViewCollectionList()
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public ReadOnly Property EmbeddedNavigator As New DevExpress.XtraEditors.ControlNavigator()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property UseEmbeddedNavigator As Boolean
        Public Property MenuManager As Object
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public Property MainView As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As DevExpress.XtraGrid.Views.Base.BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                LayoutColumns()
            End Set
        End Property
        Public ReadOnly Property DefaultView As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return _mainView
            End Get
        End Property
        Public ReadOnly Property FocusedView As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return _mainView
            End Get
        End Property
        Private ReadOnly Property View As DevExpress.XtraGrid.Views.Base.ColumnView
            Get
                Return TryCast(_mainView, DevExpress.XtraGrid.Views.Base.ColumnView)
            End Get
        End Property
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property
        Private Sub Bind()
            If _initializing Then Return
            LayoutColumns()
            Try
                Table.DataMember = ""
                Table.DataSource = _dataSource
                If _dataMember <> "" Then Table.DataMember = _dataMember
            Catch
            End Try
            LayoutColumns()
            If _boundSource IsNot Nothing Then RemoveHandler _boundSource.ListChanged, AddressOf BoundListChanged
            _boundSource = If(_dataMember = "", TryCast(_dataSource, BindingSource), Nothing)
            If _boundSource IsNot Nothing Then AddHandler _boundSource.ListChanged, AddressOf BoundListChanged
        End Sub
        Private _boundSource As BindingSource
        ''' <summary>
        ''' Mono's DataView raises a second ItemAdded when a row made by AddNew is committed, and the
        ''' DataGridView then shows a blank extra row; the rows are reloaded when they outnumber the list.
        ''' </summary>
        Private Sub BoundListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Table.Rows.Count > _boundSource.Count Then _boundSource.ResetBindings(False)
        End Sub
        ''' <summary>Makes the DataGridView's columns from the view's visible columns (or from the data when the view has none).</summary>
        Friend Sub LayoutColumns()
            If _initializing Then Return
            Dim v = View
            If v Is Nothing Then Return
            Dim editable = v.OptionsBehavior.Editable AndAlso Not v.OptionsBehavior.ReadOnly
            Table.ReadOnly = Not editable
            Table.MultiSelect = v.OptionsSelection.MultiSelect
            Table.ColumnHeadersVisible = v.OptionsView.ShowColumnHeaders
            Table.RowHeadersVisible = v.OptionsView.ShowIndicator
            Table.AutoSizeColumnsMode = If(v.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            Dim cols As IEnumerable(Of DevExpress.XtraGrid.Columns.GridColumn) = v.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            Dim wanted = String.Join("|", cols.Select(Function(c) c.FieldName & ":" & c.GetCaption()))
            If v.Columns.Count = 0 Then
                Table.AutoGenerateColumns = True
                Return
            End If
            Table.AutoGenerateColumns = False
            ' Columns are rebuilt only when the visible field:caption list or the column count
            ' changes. A later change to a column's width, editor, format or edit options alone
            ' therefore leaves the shown columns as they were, whereas DevExpress applies such
            ' changes at once.
            If CStr(Table.Tag) = wanted AndAlso Table.Columns.Count = cols.Count() Then Return
            Table.Columns.Clear()
            For Each c In cols
                Dim dc As DataGridViewColumn
                If TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit Then
                    dc = New DataGridViewCheckBoxColumn()
                Else
                    dc = New DataGridViewTextBoxColumn()
                End If
                dc.DataPropertyName = c.FieldName
                dc.HeaderText = c.GetCaption()
                dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                dc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly
                dc.MinimumWidth = 5
                If c.Width > 0 Then dc.FillWeight = c.Width
                If c.Width > 0 Then dc.Width = c.Width
                dc.Tag = c
                If c.DisplayFormat.FormatString <> "" Then dc.DefaultCellStyle.Format = c.DisplayFormat.FormatString
                Table.Columns.Add(dc)
            Next
            Table.Tag = wanted
        End Sub
        Private Sub FormatCell(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim v = View
            If v Is Nothing OrElse e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Return
            Dim c = TryCast(Table.Columns(e.ColumnIndex).Tag, DevExpress.XtraGrid.Columns.GridColumn)
            If c Is Nothing OrElse TypeOf Table.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            Dim text = If(e.Value Is Nothing OrElse IsDBNull(e.Value), "", If(c.DisplayFormat.FormatString <> "", c.DisplayFormat.GetDisplayText(e.Value), e.Value.ToString()))
            Dim shown = v.DisplayTextFor(c, e.Value, e.RowIndex, text)
            If shown <> text OrElse c.DisplayFormat.FormatString <> "" Then
                e.Value = shown
                e.FormattingApplied = True
            End If
        End Sub
        Private Sub PaintCell(sender As Object, e As DataGridViewCellPaintingEventArgs)
            Dim gv = TryCast(View, DevExpress.XtraGrid.Views.Grid.GridView)
            If gv Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Not gv.HasCustomDraw() Then Return
            Dim c = TryCast(Table.Columns(e.ColumnIndex).Tag, DevExpress.XtraGrid.Columns.GridColumn)
            Dim a As New DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs(e.RowIndex, c, e.Value, CStr(If(e.FormattedValue, "")), e.Graphics, e.CellBounds)
            gv.RaiseCustomDrawCell(a)
            ' Only the handler's back colour, fore colour, font and Handled are taken back. A
            ' DisplayText it sets is not drawn, whereas DevExpress draws the changed text.
            If Not a.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = a.Appearance.BackColor
            If Not a.Appearance.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.Appearance.ForeColor
            If a.Appearance.Font IsNot Nothing Then e.CellStyle.Font = a.Appearance.Font
            If a.Handled Then e.Handled = True
        End Sub
        Friend Sub ShowFind(show As Boolean)
            _find.Visible = show
            If Not show Then _find.Text = ""
        End Sub
        Private Sub ApplyFind()
            Dim text = _find.Text.Trim()
            Dim hits = Table.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow AndAlso (text = "" OrElse r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) c.FormattedValue IsNot Nothing AndAlso c.FormattedValue.ToString().IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0))).ToList()
            ' The matches show and the focus moves to the first of them (to none without one), so only they show.
            hits.ForEach(Sub(r) r.Visible = True)
            If Not hits.Contains(Table.CurrentRow) Then Table.CurrentCell = If(hits.Count = 0, Nothing, hits(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible))
            For Each r As DataGridViewRow In Table.Rows
                If r.IsNewRow OrElse hits.Contains(r) Then Continue For
                Try
                    r.Visible = False
                Catch ex As InvalidOperationException
                    ' Mono hides no row at the list's position, suspended binding or not (here no row matches): its band is hidden directly.
                    GetType(DataGridViewBand).GetField("visible", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(r, False)
                    Table.Invalidate()
                End Try
            Next
        End Sub
        ''' <summary>
        ''' Only repaints the DataGridView and reads nothing anew from the data source, where
        ''' DevExpress reloads the rows from it.
        ''' </summary>
        Public Sub RefreshDataSource()
            Table.Refresh()
        End Sub
        Public Sub ForceInitialize()
            LayoutColumns()
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            _initializing = False
            Bind()
        End Sub
        ''' <summary>
        ''' Empty here, so painting is not held back until EndUpdate as in DevExpress; EndUpdate
        ''' only lays out the columns again.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            LayoutColumns()
        End Sub
        ' The grid prints its visible columns and rows as a C1 print document (stand-in) does its text.
        Public ReadOnly Property IsPrintingAvailable As Boolean = True
        ''' <summary>
        ''' Unlike DevExpress's printed grid, the preview is plain text of the visible rows'
        ''' formatted values. Each column is padded to its longest entry, header included, and
        ''' columns are two spaces apart, so a header Name over the values Al and Bobby gives a
        ''' column five wide. IsPrintingAvailable is fixed at True here.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Dim cols = Table.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim lines = {cols.Select(Function(c) c.HeaderText).ToArray()}.Concat(Table.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso Not r.IsNewRow).Select(Function(r) cols.Select(Function(c) CStr(If(r.Cells(c.Index).FormattedValue, ""))).ToArray())).ToList()
            Dim widths = cols.Select(Function(c, i) lines.Max(Function(l) l(i).Length)).ToList()
            Dim doc As New C1.C1Preview.C1PrintDocument()
            doc.Body.Children.Add(New C1.C1Preview.RenderText(String.Join(vbLf, lines.Select(Function(l) String.Join("  ", l.Select(Function(t, i) t.PadRight(widths(i)))).TrimEnd()))))
            Using dlg As New Form With {.Text = "Print Preview", .Size = New System.Drawing.Size(800, 600), .StartPosition = FormStartPosition.CenterScreen}, bar As New ToolStrip()
                bar.Items.Add("Print", Nothing, Sub()
                                                    Try
                                                        doc.Print()
                                                    Catch ex As Exception
                                                        MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                    End Try
                                                End Sub)
                dlg.Controls.Add(New C1.Win.C1Preview.C1PrintPreviewControl With {.Dock = DockStyle.Fill, .Document = doc})
                dlg.Controls.Add(bar)
                dlg.ShowDialog()
            End Using
        End Sub
        ''' <summary>
        ''' Shows the same plain-text preview, with no ribbon form as in DevExpress.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            ShowPrintPreview()
        End Sub
    End Class
    ''' <summary>The views of a grid.</summary>
    Public Class ViewCollectionList
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraGrid.Views.Base.BaseView)
        Public Sub AddRange(views As DevExpress.XtraGrid.Views.Base.BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class
End Namespace
