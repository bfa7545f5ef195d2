' Stand-in for DevExpress.XtraCharts.ChartControl: keeps its series and draws the first one as simple bars or a pie with labels.
Namespace DevExpress.XtraCharts
    ''' <summary>
    ''' Keeps its series in a SeriesList that redraws on each insert or clear, and paints only the
    ''' first visible series with points, as bars or, for pie and doughnut kinds, a pie with a
    ''' legend; the DevExpress control draws every series by its own view type.
    ''' </summary>
    Public Class ChartControl
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize
        Private Shared ReadOnly Palette As System.Drawing.Color() = {System.Drawing.Color.SteelBlue, System.Drawing.Color.Orange, System.Drawing.Color.IndianRed, System.Drawing.Color.SeaGreen, System.Drawing.Color.MediumPurple, System.Drawing.Color.Goldenrod, System.Drawing.Color.Teal, System.Drawing.Color.Sienna}
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = System.Drawing.Color.White
            Size = New System.Drawing.Size(300, 200)
        End Sub
        Public ReadOnly Property Series As New SeriesList(Me)
        Public ReadOnly Property Titles As New List(Of Object)
        Public Property AppearanceName As String = ""
        Public Property PaletteName As String = ""
        Public Property PaletteBaseColorNumber As Integer
        Public Property Diagram As Object
        Public Property Legend As Object
        Public Property SeriesTemplate As Object = New Series()
        Public Property DataSource As Object
        Public Property BorderOptions As Object
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        ''' <summary>The series the designer sets in one go.</summary>
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
            End Set
        End Property
        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                ' Always True here, whereas the DevExpress property reports whether its printing
                ' library is present.
                Return True
            End Get
        End Property
        Private Function CreatePrintDocument() As System.Drawing.Printing.PrintDocument
            Dim doc As New System.Drawing.Printing.PrintDocument()
            AddHandler doc.PrintPage, Sub(s, e) Draw(e.Graphics, e.MarginBounds)
            Return doc
        End Function
        ''' <summary>The chart drawn on a page in a plain window (no printer is needed to look).</summary>
        Public Sub ShowPrintPreview()
            ' Shows a fixed 850 by 1100 bitmap in a plain form, not the DevExpress print preview
            ' window with its print and page tools.
            Using page As New System.Drawing.Bitmap(850, 1100), dlg As New System.Windows.Forms.Form With {.Text = "Print Preview", .Width = 700, .Height = 800, .StartPosition = FormStartPosition.CenterScreen}
                Using g = System.Drawing.Graphics.FromImage(page)
                    g.Clear(System.Drawing.Color.White)
                    Draw(g, New System.Drawing.Rectangle(50, 50, 750, 500))
                End Using
                dlg.Controls.Add(New System.Windows.Forms.PictureBox With {.Image = page, .Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom})
                dlg.ShowDialog()
            End Using
        End Sub
        Public Sub Print()
            CreatePrintDocument().Print()
        End Sub
        ''' <summary>Writes the series and their points as text lines (series|name|kind, point|argument|value).</summary>
        Public Sub SaveToFile(fileName As String)
            ' Writes text lines rather than the XML layout the DevExpress SaveToFile writes, so a
            ' template saved by the real control loads here as no series.
            System.IO.File.WriteAllLines(fileName, DataLines("|"))
        End Sub
        Public Sub LoadFromFile(fileName As String)
            Series.Clear()
            Dim cur As Series = Nothing
            For Each line In System.IO.File.ReadAllLines(fileName)
                Dim f = line.Split("|"c)
                If f(0) = "series" AndAlso f.Length >= 3 Then
                    cur = New Series(f(1), CType([Enum].Parse(GetType(ViewType), f(2)), ViewType))
                    Series.Add(cur)
                ElseIf f(0) = "point" AndAlso cur IsNot Nothing AndAlso f.Length >= 3 Then
                    cur.Points.Add(New SeriesPoint(f(1), Val(f(2))))
                End If
            Next
            Invalidate()
        End Sub
        ''' <summary>The document exports write the series and points as tab-separated text lines.</summary>
        Public Sub ExportToPdf(fileName As String)
            ' Not a real PDF; the XLSX, HTML, MHT and RTF exports below reuse the same text,
            ' whereas DevExpress writes each format.
            System.IO.File.WriteAllLines(fileName, DataLines(vbTab))
        End Sub
        Public Sub ExportToXls(fileName As String)
            System.IO.File.WriteAllLines(fileName, DataLines(vbTab))
        End Sub
        Public Sub ExportToXlsx(fileName As String)
            ExportToXls(fileName)
        End Sub
        Public Sub ExportToHtml(fileName As String)
            ExportToXls(fileName)
        End Sub
        Public Sub ExportToMht(fileName As String)
            ExportToXls(fileName)
        End Sub
        Public Sub ExportToRtf(fileName As String)
            ExportToXls(fileName)
        End Sub
        Private Function DataLines(sep As String) As List(Of String)
            Dim lines As New List(Of String)
            For Each s In Series
                lines.Add("series" & sep & s.Name & sep & s.ViewType.ToString())
                For Each p In s.Points
                    lines.Add("point" & sep & p.Argument & sep & p.Value.ToString(System.Globalization.CultureInfo.InvariantCulture))
                Next
            Next
            Return lines
        End Function
        Public Sub RefreshData()
            Invalidate()
        End Sub
        ''' <summary>Draws the chart into an image file of the given format.</summary>
        Public Sub ExportToImage(fileName As String, format As System.Drawing.Imaging.ImageFormat)
            ' At least 400 by 300 pixels, so a small or hidden control still gives an image; the
            ' DevExpress export sizes the image from the chart.
            Dim w = Math.Max(Width, 400), h = Math.Max(Height, 300)
            Using bmp As New System.Drawing.Bitmap(w, h)
                Using g = System.Drawing.Graphics.FromImage(bmp)
                    g.Clear(System.Drawing.Color.White)
                    Draw(g, New System.Drawing.Rectangle(0, 0, w, h))
                End Using
                bmp.Save(fileName, format)
            End Using
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub
        Private Sub Draw(g As System.Drawing.Graphics, area As System.Drawing.Rectangle)
            Dim s = Series.FirstOrDefault(Function(x) x.Visible AndAlso x.Points.Count > 0)
            If s Is Nothing Then Return
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
            Dim pts = s.Points.ToList()
            Using f As New System.Drawing.Font("Tahoma", 8)
                If s.ViewType = ViewType.Pie OrElse s.ViewType = ViewType.Pie3D OrElse s.ViewType = ViewType.Doughnut OrElse s.ViewType = ViewType.Doughnut3D Then
                    Dim total = pts.Sum(Function(p) Math.Max(0, p.Value))
                    Dim legendH = pts.Count * 14 + 4
                    Dim d = Math.Max(10, Math.Min(area.Width, area.Height - legendH) - 10)
                    Dim pie As New System.Drawing.Rectangle(area.X + (area.Width - d) \ 2, area.Y + 4, d, d)
                    Dim start As Single = -90
                    For i = 0 To pts.Count - 1
                        Dim sweep = If(total > 0, CSng(360 * Math.Max(0, pts(i).Value) / total), 0)
                        Using b As New System.Drawing.SolidBrush(Palette(i Mod Palette.Length))
                            If sweep > 0 Then g.FillPie(b, pie, start, sweep)
                            g.FillRectangle(b, area.X + 4, pie.Bottom + 4 + i * 14, 10, 10)
                        End Using
                        g.DrawString(pts(i).Argument & ": " & pts(i).Value.ToString(), f, System.Drawing.Brushes.Black, area.X + 18, pie.Bottom + 2 + i * 14)
                        start += sweep
                    Next
                Else
                    Dim max = Math.Max(1.0, pts.Max(Function(p) p.Value))
                    Dim bottom = area.Bottom - 18
                    Dim slot = Math.Max(4, (area.Width - 8) \ Math.Max(1, pts.Count))
                    For i = 0 To pts.Count - 1
                        Dim h = CInt((bottom - area.Y - 16) * Math.Max(0, pts(i).Value) / max)
                        Dim r As New System.Drawing.Rectangle(area.X + 4 + i * slot + slot \ 6, bottom - h, Math.Max(2, slot * 2 \ 3), h)
                        Using b As New System.Drawing.SolidBrush(Palette(i Mod Palette.Length))
                            g.FillRectangle(b, r)
                        End Using
                        g.DrawString(pts(i).Value.ToString(), f, System.Drawing.Brushes.Black, r.X, r.Y - 13)
                        g.DrawString(pts(i).Argument, f, System.Drawing.Brushes.Black, New System.Drawing.RectangleF(area.X + 4 + i * slot, bottom + 2, slot, 16))
                    Next
                    g.DrawLine(System.Drawing.Pens.Gray, area.X + 2, bottom, area.Right - 2, bottom)
                End If
            End Using
        End Sub
    End Class
    ''' <summary>The series of a chart; changes redraw it.</summary>
    Public Class SeriesList
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Private ReadOnly _chart As ChartControl
        Public Sub New(chart As ChartControl)
            _chart = chart
        End Sub
        Public Sub AddRange(items As Series())
            For Each s In items
                Add(s)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class
End Namespace
