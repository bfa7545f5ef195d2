' Stands in for DevExpress.BarCodes.BarCode: draws CodeText as a Code 39 bar code image.
Namespace DevExpress.BarCodes
    Public Class BarCode
        Implements IDisposable

        Public Property CodeText As String = ""
        Public Property Symbology As Symbology = Symbology.Code39
        Public ReadOnly Property Options As New BarCodeOptions
        Public Property AutoSize As Boolean
        Public Property BackColor As Color = Color.White
        Public Property ForeColor As Color = Color.Black
        Public Property CodeBinaryData As Byte()
        Public Property DpiX As Single = 96
        Public Property DpiY As Single = 96

        ' Code 39 characters and their nine elements (bar, space, bar, ...), 1 = wide, 0 = narrow.
        Private Const Chars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ-. *$/+%"
        Private Shared ReadOnly Patterns As String() = {
            "000110100", "100100001", "001100001", "101100000", "000110001", "100110000", "001110000", "000100101", "100100100", "001100100",
            "100001001", "001001001", "101001000", "000011001", "100011000", "001011000", "000001101", "100001100", "001001100", "000011100",
            "100000011", "001000011", "101000010", "000010011", "100010010", "001010010", "000000111", "100000110", "001000110", "000010110",
            "110000001", "011000001", "111000000", "010010001", "110010000", "011010000", "010000101", "110000100", "011000100", "010010100",
            "010101000", "010100010", "010001010", "000101010"}

        Public ReadOnly Property BarCodeImage As Image
            Get
                ' Symbology is ignored: this stub always draws Code 39, whereas DevExpress draws
                ' the symbology that is set.
                Dim text As String = "*" & UCase(CodeText).Replace("*", "") & "*"
                Dim narrow As Integer = 1
                Dim wide As Integer = Math.Max(2, CInt(Math.Round(Options.Code39.WideNarrowRatio)))
                Dim widths As New List(Of Integer)
                For Each ch As Char In text
                    Dim i As Integer = Chars.IndexOf(ch)
                    If i < 0 Then Throw New ArgumentException("Code 39 cannot encode '" & ch & "'.")
                    For Each e As Char In Patterns(i)
                        widths.Add(If(e = "1"c, wide, narrow))
                    Next
                    widths.Add(narrow) ' gap between characters
                Next
                Dim height As Integer = CInt(DpiY / 2)
                Dim bmp As New Bitmap(Math.Max(1, widths.Sum() + 20), height)
                Using g As Graphics = Graphics.FromImage(bmp), bar As New SolidBrush(ForeColor)
                    g.Clear(BackColor)
                    Dim x As Integer = 10
                    For k As Integer = 0 To widths.Count - 1
                        If k Mod 10 Mod 2 = 0 AndAlso (k Mod 10) < 9 Then g.FillRectangle(bar, x, 0, widths(k), height)
                        x += widths(k)
                    Next
                End Using
                Return bmp
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
