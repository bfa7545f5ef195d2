' Builds C1 print documents for reports. c1BasicSettings creates the document with a title header,
' a page-number footer and the page orientation. The caller then adds content to the body with
' c1SectionHeader and c1RenderText, or fills RenderTable cells through c1RndrCell. c1dataString
' turns OleDb reader fields into display strings for that content. The document is the only shared
' state, so content appears in the order the calls are made.
#Region "Imports"
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports System.Drawing.Printing
Imports C1.Win.C1Report
Imports C1.C1Excel
Imports System.Data.OleDb
Imports C1.C1Preview
#End Region
Module c1PrintSupport

    ''' <summary>
    ''' Returns a document whose page layout already holds the header and footer, so they repeat on
    ''' every page that body content added later runs onto.
    ''' </summary>
    Function c1BasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument
        'This functions creates a new instance of a document, adds a page header and footer then returns
        'the document to the calling function
        Dim oDoc As C1PrintDocument
        oDoc = New C1PrintDocument

        oDoc.Clear()

        ' create a page header and add it to the page
        oDoc.PageLayout.PageHeader = New RenderText(rptTitle)

        ' set style attributes for the header
        oDoc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right

        oDoc.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        oDoc.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

        ' do the same for the page footer
        oDoc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        oDoc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        oDoc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        oDoc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
        oDoc.PageLayout.PageSettings.Landscape = oLandscape
        Return oDoc
    End Function

    Sub c1RndrCell(ctble As RenderTable, cRow As Integer, cCol As Integer, Optional cText As String = "", _
                   Optional cSize As Integer = 10, Optional cBold As Boolean = False, Optional cAlign As String = "Left", _
                   Optional cBorder As String = "None")
        'renders a cell
        Dim tbleCell As TableCell

        ' The cell is addressed directly on the caller's table, so the caller controls the layout
        ' and can call this again on the same cell to restyle it.
        tbleCell = ctble.Cells(cRow, cCol)
        ' Blank or whitespace-only input still writes a single space into the cell instead of an
        ' empty text.
        If Not Trim(cText) = "" Then
            tbleCell.Text = cText
        Else
            tbleCell.Text = " "
        End If

        tbleCell.Style.FontSize = cSize
        tbleCell.Style.FontBold = cBold
        ' Alignment names must match exactly as spelled; any other value leaves the cell's current
        ' alignment as it is.
        Select Case cAlign
            Case "Left" : tbleCell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right" : tbleCell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center" : tbleCell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify" : tbleCell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select
        ' Border names also match exactly. "None" and unknown values draw nothing, and "Outside"
        ' draws only the left and right sides, each as a 1pt black line.
        Select Case cBorder
            Case "Top" : tbleCell.Style.Borders.Top = New LineDef("1pt", Color.Black)
            Case "Bottom" : tbleCell.Style.Borders.Bottom = New LineDef("1pt", Color.Black)
            Case "All" : tbleCell.Style.Borders.All = New LineDef("1pt", Color.Black)
            Case "Left" : tbleCell.Style.Borders.Left = New LineDef("1pt", Color.Black)
            Case "Right" : tbleCell.Style.Borders.Right = New LineDef("1pt", Color.Black)
            Case "Outside"
                tbleCell.Style.Borders.Left = New LineDef("1pt", Color.Black)
                tbleCell.Style.Borders.Right = New LineDef("1pt", Color.Black)
        End Select
    End Sub
    Sub c1SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)
        ' add a title
        Dim area As New RenderArea()
        Dim table As New RenderTable()

        ' insert a row at the top of the table
        table.Rows.Insert(0, 1)
        ' Marking this one-row group as a page header makes the title repeat at the top of each
        ' page if the table breaks across pages.
        table.RowGroups(0, 1).PageHeader = True

        ' The heading cell spans 6 columns, so it stretches across a table of that width.
        table.Cells(0, 0).SpanCols = 6
        table.Cells(0, 0).Text = strHeader
        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.Lavender

        area.Children.Add(table)
        doc.Body.Children.Add(area)

    End Sub
    Sub c1RenderText(ByVal doc As C1PrintDocument, ByVal rText As String, _
                     Optional ByVal tColor As String = "Black", Optional fSize As Short = 12, Optional fBold As Boolean = False)
        'enters free text into the document
        Dim tClr As System.Drawing.Color = Color.Black
        Dim area As RenderArea
        Dim rp As RenderParagraph
        Dim mfont As Font

        ' Only "Blue" and "Red" change the colour; any other name, including a misspelling, stays
        ' black.
        If tColor = "Blue" Then
            tClr = Color.Blue
        ElseIf tColor = "Red" Then
            tClr = Color.Red
        End If
        area = New RenderArea()
        rp = New RenderParagraph()
        mfont = New Font("Arial", fSize, FontStyle.Regular)
        If fBold = True Then
            mfont = New Font("Arial", fSize, FontStyle.Bold)
        End If
        rp.Content.AddText(rText, mfont, tClr)
        area.Children.Add(rp)
        ' Each call adds its own RenderArea, so successive texts stack as separate blocks in the
        ' body.
        doc.Body.Children.Add(area)
    End Sub
    Function c1dataString(ByVal rdr As OleDbDataReader, ByVal FName As String, _
                          Optional ByVal ForceText As Boolean = False) As String
        'This function handles the datatype reading of the databound reader
        Dim mStr As String = ""

        ' A null field gives an empty string.
        If Not IsDBNull(rdr(FName)) Then
            ' The tests run in order. ForceText returns the raw value; otherwise a date-like value
            ' becomes a short date, a number gets one decimal place (3 becomes "3.0"), and
            ' anything else is returned unchanged. A text field that parses as a date is therefore
            ' reformatted unless ForceText is set.
            If ForceText = True Then
                mStr = rdr(FName)
            ElseIf IsDate(rdr(FName)) = True Then
                mStr = FormatDateTime(rdr(FName), DateFormat.ShortDate)
            ElseIf IsNumeric(rdr(FName)) = True Then
                mStr = FormatNumber(rdr(FName), 1)
            Else
                mStr = rdr(FName)
            End If
        End If

        Return mStr
    End Function

End Module
