' Stand-in for DevExpress.XtraScheduler.SchedulerControl: lists the storage's appointments (start, end,
' subject) from the Start date on; a clicked entry becomes the selected appointment, and the list's
' mouse clicks are raised as the control's own. Printing and preview draw the same lines.
Namespace DevExpress.XtraScheduler
    Public Class SchedulerControl
        Inherits System.Windows.Forms.UserControl
        Implements System.ComponentModel.ISupportInitialize

        Private WithEvents list As New System.Windows.Forms.ListView()
        Private WithEvents _storage As SchedulerStorage
        Private _start As Date = Date.Today
        Private ReadOnly _selected As New List(Of Appointment)

        Public Sub New()
            list.View = System.Windows.Forms.View.Details
            list.FullRowSelect = True
            list.HideSelection = False
            list.MultiSelect = False
            list.Dock = System.Windows.Forms.DockStyle.Fill
            list.Columns.Add("Start", 140)
            list.Columns.Add("End", 140)
            list.Columns.Add("Subject", 400)
            Controls.Add(list)
            Views = New SchedulerViewRepository(Me)
        End Sub

        Public Property ActiveViewType As SchedulerViewType = SchedulerViewType.Day
        Public Property MenuManager As Object
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization()
        Public ReadOnly Property Views As SchedulerViewRepository

        ''' <summary>
        ''' This is always the day view, whatever ActiveViewType holds; DevExpress returns the view
        ''' that matches the active type.
        ''' </summary>
        Public ReadOnly Property ActiveView As SchedulerViewBase
            Get
                Return Views.DayView
            End Get
        End Property

        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                _start = value
                Redraw()
            End Set
        End Property

        Public Property Storage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerStorage)
                If _storage IsNot Nothing Then RemoveHandler _storage.Appointments.Changed, AddressOf AppointmentsChanged
                _storage = value
                If _storage IsNot Nothing Then AddHandler _storage.Appointments.Changed, AddressOf AppointmentsChanged
                Redraw()
            End Set
        End Property

        Public ReadOnly Property SelectedAppointments As List(Of Appointment)
            Get
                Return _selected
            End Get
        End Property

        ''' <summary>
        ''' This is always the day that follows Start, time of day included, not the cells the user
        ''' picked; DevExpress reports the selected time cells.
        ''' </summary>
        Public ReadOnly Property SelectedInterval As TimeInterval
            Get
                Return New TimeInterval(_start, _start.AddDays(1))
            End Get
        End Property

        ''' <summary>
        ''' This is fixed at True here; DevExpress reports whether its printing library is
        ''' available.
        ''' </summary>
        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return True
            End Get
        End Property

        Private Sub AppointmentsChanged(sender As Object, e As EventArgs)
            Redraw()
        End Sub

        ''' <summary>
        ''' Lists every appointment that does not end before midnight of the Start date, with no
        ''' upper limit; DevExpress shows only the active view's visible interval.
        ''' </summary>
        Private Sub Redraw()
            list.BeginUpdate()
            list.Items.Clear()
            _selected.Clear()
            If _storage IsNot Nothing Then
                For Each a As Appointment In _storage.Appointments.OrderBy(Function(x) x.Start)
                    If a.End < _start.Date Then Continue For
                    Dim item As New System.Windows.Forms.ListViewItem(New String() {a.Start.ToString("g"), a.End.ToString("g"), a.Subject})
                    item.Tag = a
                    list.Items.Add(item)
                Next
            End If
            list.EndUpdate()
        End Sub

        ''' <summary>The appointment shown at a point of the control, or Nothing.</summary>
        Friend Function AppointmentAt(pt As System.Drawing.Point) As Appointment
            Dim item As System.Windows.Forms.ListViewItem = list.GetItemAt(pt.X, pt.Y)
            If item Is Nothing Then Return Nothing
            Return CType(item.Tag, Appointment)
        End Function

        Private Sub list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles list.SelectedIndexChanged
            _selected.Clear()
            For Each item As System.Windows.Forms.ListViewItem In list.SelectedItems
                _selected.Add(CType(item.Tag, Appointment))
            Next
        End Sub

        Private Sub list_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles list.MouseClick
            OnMouseClick(e)
        End Sub

        Private Sub list_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles list.MouseDoubleClick
            OnMouseDoubleClick(e)
        End Sub

        Private Sub list_Click(sender As Object, e As EventArgs) Handles list.Click
            OnClick(e)
        End Sub

        ''' <summary>The lines printed, previewed and exported: one per listed appointment.</summary>
        Friend Function PrintLines() As List(Of String)
            Dim lines As New List(Of String)
            For Each item As System.Windows.Forms.ListViewItem In list.Items
                lines.Add(item.SubItems(0).Text & " - " & item.SubItems(1).Text & "  " & item.SubItems(2).Text)
            Next
            Return lines
        End Function

        Private Function MakeDocument() As System.Drawing.Printing.PrintDocument
            Dim lines As List(Of String) = PrintLines()
            Dim doc As New System.Drawing.Printing.PrintDocument()
            Dim index As Integer = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          Dim y As Single = e.MarginBounds.Top
                                          Using f As New System.Drawing.Font("Arial", 10)
                                              While index < lines.Count AndAlso y + f.Height < e.MarginBounds.Bottom
                                                  e.Graphics.DrawString(lines(index), f, System.Drawing.Brushes.Black, e.MarginBounds.Left, y)
                                                  y += f.Height
                                                  index += 1
                                              End While
                                          End Using
                                          e.HasMorePages = index < lines.Count
                                      End Sub
            Return doc
        End Function

        ''' <summary>
        ''' Previews plain text lines in Arial 10, not a drawn calendar as DevExpress's print styles
        ''' do.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Using dlg As New System.Windows.Forms.PrintPreviewDialog()
                dlg.Document = MakeDocument()
                dlg.ShowDialog()
            End Using
        End Sub

        Public Sub ShowPrintOptionsForm()
            Using dlg As New System.Windows.Forms.PrintDialog()
                dlg.Document = MakeDocument()
                If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then dlg.Document.Print()
            End Using
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
