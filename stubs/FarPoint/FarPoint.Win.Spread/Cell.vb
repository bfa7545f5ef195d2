' Stands in for FarPoint.Win.Spread.Cell (FarPoint Spread): one cell or a range; reading gives the first cell, setting sets every cell of the range.
Namespace FarPoint.Win.Spread
    Public Class Cell
        Private ReadOnly mSheet As SheetView
        Private ReadOnly mHeader As Boolean
        Private ReadOnly mRow, mCol, mRow2, mCol2 As Integer

        Friend Sub New(sheet As SheetView, header As Boolean, row As Integer, col As Integer, row2 As Integer, col2 As Integer)
            mSheet = sheet : mHeader = header
            mRow = row : mCol = col : mRow2 = row2 : mCol2 = col2
        End Sub

        Private Function First() As CellData
            Return mSheet.GetData(mHeader, mRow, mCol, True)
        End Function

        Private Sub Apply(action As Action(Of CellData))
            For r As Integer = mRow To mRow2
                For c As Integer = mCol To mCol2
                    Dim d As CellData = mSheet.GetData(mHeader, r, c, True)
                    If d IsNot Nothing Then action(d)
                Next
            Next
            mSheet.Changed()
        End Sub

        Public Property Text As String
            Get
                Dim d As CellData = mSheet.GetData(mHeader, mRow, mCol, False)
                Return If(d Is Nothing, "", d.Text)
            End Get
            Set(value As String)
                Apply(Sub(d)
                          d.Text = If(value, "")
                          d.Value = d.Text
                      End Sub)
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim d As CellData = mSheet.GetData(mHeader, mRow, mCol, False)
                Return If(d Is Nothing, Nothing, d.Value)
            End Get
            Set(value As Object)
                Apply(Sub(d)
                          d.Value = value
                          ' Text is the value's plain ToString here, with no formatting by the
                          ' CellType such as NumberCellType's DecimalPlaces, which FarPoint Spread
                          ' applies.
                          d.Text = If(value Is Nothing OrElse TypeOf value Is Image, "", value.ToString)
                      End Sub)
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return First().Locked
            End Get
            Set(value As Boolean)
                Apply(Sub(d) d.Locked = value)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Dim d As CellData = mSheet.GetData(mHeader, mRow, mCol, False)
                Return If(d Is Nothing, Color.Empty, d.BackColor)
            End Get
            Set(value As Color)
                Apply(Sub(d) d.BackColor = value)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return First().ForeColor
            End Get
            Set(value As Color)
                Apply(Sub(d) d.ForeColor = value)
            End Set
        End Property

        Public Property CellType As Object
            Get
                Return First().CellType
            End Get
            Set(value As Object)
                Apply(Sub(d) d.CellType = value)
            End Set
        End Property

        Public Property ColumnSpan As Integer
            Get
                Return First().ColumnSpan
            End Get
            Set(value As Integer)
                Apply(Sub(d) d.ColumnSpan = Math.Max(1, value))
            End Set
        End Property

        Public ReadOnly Property CellPadding As FarPoint.Win.Inset
            Get
                Return First().Padding
            End Get
        End Property

        Public Property Font As Font
            Get
                Return First().Font
            End Get
            Set(value As Font)
                Apply(Sub(d) d.Font = value)
            End Set
        End Property

        Public Property Border As FarPoint.Win.LineBorder
            Get
                Return First().Border
            End Get
            Set(value As FarPoint.Win.LineBorder)
                Apply(Sub(d) d.Border = value)
            End Set
        End Property

        Public ReadOnly Property Row As Row
            Get
                Return New Row(mSheet, mRow)
            End Get
        End Property

        Public ReadOnly Property Column As Column
            Get
                Return New Column(mSheet, mCol)
            End Get
        End Property

        ' The formula of the cell; the stand-in keeps it as the cell's text prefixed with "=".
        Public Property Formula As String
            Get
                Dim t As String = Text
                Return If(t.StartsWith("="), t.Substring(1), "")
            End Get
            Set(value As String)
                ' Nothing is evaluated: Text and Value both become the formula text, while
                ' FarPoint Spread computes the formula's result, and any text typed with a leading
                ' "=" reads back as a formula.
                Text = "=" & value
            End Set
        End Property

        ' The A1 reference of a cell, e.g. B3.
        Public Overloads Function ToString(cell As Cell) As String
            Dim n As Integer = cell.mCol, s As String = ""
            Do
                s = ChrW(65 + n Mod 26) & s
                n = n \ 26 - 1
            Loop While n >= 0
            Return s & (cell.mRow + 1)
        End Function

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return First().HorizontalAlignment
            End Get
            Set(value As CellHorizontalAlignment)
                Apply(Sub(d) d.HorizontalAlignment = value)
            End Set
        End Property
    End Class
End Namespace
