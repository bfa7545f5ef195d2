' Stands in for DevExpress.Spreadsheet.Cell: one cell of a worksheet with its value, font, alignment
' and fill, kept in memory.
Namespace DevExpress.Spreadsheet

    Public Class Cell
        Inherits Range

        Friend Fill As Color = Color.Empty

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            MyBase.New(sheet, column, row, column, row)
        End Sub

        ''' <summary>
        ''' Holds the object exactly as given, while DevExpress stores a CellValue and converts what
        ''' is assigned.
        ''' </summary>
        Public Property Value As Object
        Public ReadOnly Property Font As New SpreadsheetFont
        Public ReadOnly Property Alignment As New Alignment

        Public ReadOnly Property RowIndex As Integer
            Get
                Return TopRowIndex
            End Get
        End Property

        Public ReadOnly Property ColumnIndex As Integer
            Get
                Return LeftColumnIndex
            End Get
        End Property

        Friend ReadOnly Property Text As String
            Get
                Return If(Value Is Nothing, "", Value.ToString())
            End Get
        End Property

        Friend Function DrawingFont() As Font
            Dim style As FontStyle = If(Font.Bold, FontStyle.Bold, FontStyle.Regular)
            If Font.UnderlineType <> UnderlineType.None Then style = style Or FontStyle.Underline
            ' Measuring uses the system default font family whatever the cell's font name, so
            ' fitted heights can differ from those of DevExpress.
            Return New Font(SystemFonts.DefaultFont.FontFamily, CSng(Font.Size), style, GraphicsUnit.Point)
        End Function

        ''' <summary>Height in document units that the text needs, wrapped to the column width when WrapText is on.</summary>
        Friend Function TextHeight() As Double
            If Text = "" Then Return 0
            Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp), f As Font = DrawingFont()
                g.PageUnit = GraphicsUnit.Point
                Dim widthPt As Single = CSng(Sheet.ColumnWidthOf(ColumnIndex) * 72 / 300)
                Dim sz As SizeF = If(Alignment.WrapText, g.MeasureString(Text, f, CInt(Math.Max(widthPt, 1))), g.MeasureString(Text, f))
                Return (sz.Height + 2) * 300 / 72
            End Using
        End Function
    End Class

End Namespace
