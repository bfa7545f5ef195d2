''' <summary>
''' Builds a one-page-style fax cover sheet from the form's fields and sends it to a preview, a
''' print dialog or straight to the printer. PrintFaxCover starts a blank portrait document from
''' PrintFaxSetup, then fills an eight-column RenderTable row by row through RndrCell. The table is
''' wrapped in a RenderArea, added to the document body and reflowed before being passed to
''' daltatoPreview. The two buttons differ only in the showPreview flag they pass. The vendor lookup
''' fills the To, Company and Fax fields that the sheet later reads.
''' </summary>
Public Class frmFaxCover

    ''' <summary>
    ''' Styles a single table cell. Alignment and border are chosen by exact, case-sensitive
    ''' strings; any other value, including the default "None", leaves that part of the cell's style
    ''' as it was. Each border drawn is a 1pt black line.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, _
                Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10, _
                Optional ByVal cBold As Boolean = False, Optional ByVal cAlign As String = "Left", _
                Optional ByVal cBorder As String = "None")
        With (ctble.Cells(cRow, cCol))
            .Text = cText
            .Style.FontSize = cSize
            .Style.FontBold = cBold
            Select Case cAlign
                Case "Left"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Left
                Case "Right"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Right
                Case "Center"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Center
                Case "Justify"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Justify
            End Select
            Select Case cBorder
                Case "Top"
                    .Style.Borders.Top = New C1.C1Preview.LineDef("1pt", System.Drawing.Color.Black)
                Case "Bottom"
                    .Style.Borders.Bottom = New C1.C1Preview.LineDef("1pt", System.Drawing.Color.Black)
                Case "All"
                    .Style.Borders.All = New C1.C1Preview.LineDef("1pt", System.Drawing.Color.Black)
                Case "Left"
                    .Style.Borders.Left = New C1.C1Preview.LineDef("1pt", System.Drawing.Color.Black)
                Case "Right"
                    .Style.Borders.Right = New C1.C1Preview.LineDef("1pt", System.Drawing.Color.Black)
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Returns a new portrait document whose right-aligned footer shows "Page n of m". The footer
    ''' sits 0.5cm below the body with a default rule above it.
    ''' </summary>
    Private Function PrintFaxSetup() As C1.C1Preview.C1PrintDocument
        Dim cRC As New C1.C1Preview.C1PrintDocument
        With cRC
            .Clear() 'Clear the document of any leftover data.
            'Set portrait orientation.
            .PageLayout.PageSettings.Landscape = False
            .PageLayout.PageFooter = New C1.C1Preview.RenderText("Page [PageNo] of [PageCount]")
            .PageLayout.PageFooter.Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Right
            .PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
            .PageLayout.PageFooter.Style.Borders.Top = C1.C1Preview.LineDef.Default
        End With
        Return cRC
    End Function
    Public Sub PrintFaxCover(Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False)

        Dim myDALTATO As DALTATOPreview.daltatoPreview
        ' A single table holds the whole sheet. Rows whose first cell spans 8 columns run full
        ' width, and that span sets the grid every other row is laid out against.
        Dim cRT As New C1.C1Preview.RenderTable
        Dim cRA As New C1.C1Preview.RenderArea
        Dim sAddress As String
        Dim sCompanyName As String
        Dim cPrint As C1.C1Preview.C1PrintDocument

        Me.Cursor = Cursors.WaitCursor

        sCompanyName = CompanyInformation(True, False, False)
        sAddress = CompanyInformation(False, True, False)

        cPrint = PrintFaxSetup()

        Try

            RndrCell(cRT, 0, 0, sCompanyName, 14, True, "Center", "None")
            cRT.Cells(0, 0).SpanCols = 8
            cRT.Cells(0, 0).CellStyle.TextAngle = 0.0F ' set text angle to 0 degrees 
            RndrCell(cRT, 1, 0, sAddress, 10, True, "Center", "None")
            cRT.Cells(1, 0).SpanCols = 8

            ' A blank row padded with line breaks opens vertical space between the address and the
            ' title.
            RndrCell(cRT, 2, 0, " " & vbCrLf & vbCrLf & vbCrLf, 10, True, "Center", "None")

            cRT.Cells(2, 0).SpanCols = 8
            RndrCell(cRT, 3, 0, "FACSIMILE TRANSMITTAL SHEET", 14, True, "Center", "Top")
            cRT.Cells(3, 0).SpanCols = 8
            ' An empty row with its own top border draws a second rule, so the title sits between
            ' two lines.
            RndrCell(cRT, 4, 0, " ", 10, True, "Center", "Top")
            cRT.Cells(4, 0).SpanCols = 8

            ' Rows 5 to 7 hold two label/value pairs each. Labels go in columns 0 and 4, and each
            ' value spans three columns (1–3 or 5–7), so the eight columns are filled.
            RndrCell(cRT, 5, 0, "To: ", 10, False, "Left", "None")
            RndrCell(cRT, 5, 1, txtTo.Text, 10, False, "Left", "None")
            cRT.Cells(5, 1).SpanCols = 3
            RndrCell(cRT, 5, 4, "From: ", 10, False, "Left", "None")
            RndrCell(cRT, 5, 5, txtFrom.Text, 10, False, "Left", "None")
            cRT.Cells(5, 5).SpanCols = 3

            RndrCell(cRT, 6, 0, "Company: ", 10, False, "Left", "None")
            RndrCell(cRT, 6, 1, txtCompany.Text, 10, False, "Left", "None")
            cRT.Cells(6, 1).SpanCols = 3
            RndrCell(cRT, 6, 4, "Date: ", 10, False, "Left", "None")
            ' The date editor's value is parsed with CDate and re-rendered as a short date. A
            ' value that cannot be parsed throws here and lands in the Catch.
            RndrCell(cRT, 6, 5, FormatDateTime(CDate(dateDate.EditValue), DateFormat.ShortDate), 10, False, "Left", "None")
            cRT.Cells(6, 5).SpanCols = 3

            RndrCell(cRT, 7, 0, "Fax No: ", 10, False, "Left", "None")
            RndrCell(cRT, 7, 1, txtFaxNumber.Text, 10, False, "Left", "None")
            cRT.Cells(7, 1).SpanCols = 3
            RndrCell(cRT, 7, 4, "Pages: ", 10, False, "Left", "None")
            ' Formats the page count with two decimals, e.g. 3 prints as "3.00".
            RndrCell(cRT, 7, 5, FormatNumber(spinPages.EditValue, 2), 10, False, "Left", "None")
            cRT.Cells(7, 5).SpanCols = 3

            RndrCell(cRT, 8, 0, " " & vbCrLf & vbCrLf, 10, False, "Left", "None")
            RndrCell(cRT, 9, 0, "REGARDING:", 10, False, "Left", "Bottom")
            cRT.Cells(9, 0).SpanCols = 8
            RndrCell(cRT, 10, 0, memoRegarding.Text, 10, False, "Left", "None")
            cRT.Cells(10, 0).SpanCols = 8
            RndrCell(cRT, 11, 0, " " & vbCrLf & vbCrLf, 10, False, "Left", "None")
            RndrCell(cRT, 12, 0, "NOTES/COMMENTS:", 10, False, "Left", "Bottom")
            cRT.Cells(12, 0).SpanCols = 8
            RndrCell(cRT, 13, 0, memoComments.Text, 10, False, "Left", "None")
            cRT.Cells(13, 0).SpanCols = 8
            cRA.Children.Add(cRT)
            cPrint.Body.Children.Add(cRA)

            ' Lays out the table before it is handed to the viewer.
            cPrint.Reflow()

        Catch ex As Exception
            ' After an error is reported, execution still continues to the viewer below, so
            ' whatever rows were built before the failure are shown or printed.
            MessageBox.Show(ex.Message, "Print Purchase Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        myDALTATO = New DALTATOPreview.daltatoPreview
        ' showPreview takes precedence over qwkPrint. qwkPrint only matters when showPreview is
        ' False, and it picks printing without a dialog over showing the print dialog.
        If showPreview Then
            myDALTATO.ShowDocument(cPrint, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        ElseIf qwkPrint Then
            myDALTATO.ShowDocument(cPrint, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
        Else
            myDALTATO.ShowDocument(cPrint, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
        End If
        myDALTATO = Nothing

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        PrintFaxCover()
    End Sub

    Private Sub frmFaxCover_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stores today's date as a short-date string, which PrintFaxCover later converts back with
        ' CDate.
        dateDate.EditValue = FormatDateTime(Now(), DateFormat.ShortDate)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Passing False with qwkPrint left at its default sends the sheet to the print dialog
        ' rather than the preview.
        PrintFaxCover(False)
    End Sub

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        Dim cLook As New zalsaRex.clsLookups
        Dim iReturn As Integer

        Me.Cursor = Cursors.WaitCursor

        ' The lookup's integer result is compared with DialogResult.OK. Only on OK are the
        ' company, fax and recipient fields overwritten; any other result leaves the form
        ' unchanged.
        iReturn = cLook.ShowVendors(POData.MainConnect(), False, False)
        If iReturn = DialogResult.OK Then
            txtCompany.Text = cLook.recCompany
            txtFaxNumber.Text = cLook.recFax
            txtTo.Text = cLook.recName
        End If

        cLook = Nothing

        Me.Cursor = Cursors.Default
    End Sub
End Class
