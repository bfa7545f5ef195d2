''' <summary>
''' A print-setup dialog for a spreadsheet control: it copies the first worksheet's page orientation
''' and print options into checkboxes and spin boxes, then writes them back. LoadandConnect must run
''' first, because it stores the control that ApplySettings and the preview read. Both Close and
''' Preview call ApplySettings. Close then hides the form, and Preview builds a print preview of the
''' workbook.
''' </summary>
Public Class frmPrintSetup
    ''' <summary>
    ''' Stays Nothing until LoadandConnect runs, so ApplySettings or Preview before then would throw
    ''' a NullReferenceException.
    ''' </summary>
    Private Spread As DevExpress.XtraSpreadsheet.ISpreadsheetControl

    Private Sub frmPrintSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Sub LoadandConnect(ByVal Spreadsheet As DevExpress.XtraSpreadsheet.ISpreadsheetControl)
        Spread = Spreadsheet

        Dim doc As DevExpress.Spreadsheet.IWorkbook = Spread.Document
        ' Only worksheet index 0 is read and changed, so other sheets keep their own print
        ' settings.
        Dim sheet As DevExpress.Spreadsheet.Worksheet = doc.Worksheets(0)
        Dim option1 As DevExpress.Spreadsheet.WorksheetPrintOptions = sheet.PrintOptions

        If sheet.ActiveView.Orientation = DevExpress.Spreadsheet.PageOrientation.Landscape Then
            ckLandscrape.Checked = True
        Else
            ckPortrait.Checked = True
        End If

        ckPrintHeaders.Checked = option1.PrintHeadings
        ckPrintBlackWhite.Checked = option1.BlackAndWhite
        ckPrintGrid.Checked = option1.PrintGridlines
        ckFitToPage.Checked = option1.FitToPage

        ' The fit counts are held as text and parsed back with Val in ApplySettings.
        spinHeight.Text = option1.FitToHeight.ToString()
        spinWide.Text = option1.FitToWidth.ToString()
    End Sub

    Private Sub ApplySettings()

        Dim doc As DevExpress.Spreadsheet.IWorkbook = Spread.Document
        Dim sheet As DevExpress.Spreadsheet.Worksheet = doc.Worksheets(0)
        Dim option1 As DevExpress.Spreadsheet.WorksheetPrintOptions = sheet.PrintOptions

        If ckLandscrape.Checked Then
            sheet.ActiveView.Orientation = DevExpress.Spreadsheet.PageOrientation.Landscape
        Else
            sheet.ActiveView.Orientation = DevExpress.Spreadsheet.PageOrientation.Portrait
        End If

        option1.FitToPage = ckFitToPage.Checked
        ' Val reads the leading number, so "3" gives 3 and "abc" gives 0.
        option1.FitToHeight = Val(spinHeight.Text)
        option1.FitToWidth = Val(spinWide.Text)

        option1.BlackAndWhite = ckPrintBlackWhite.Checked
        option1.PrintGridlines = ckPrintGrid.Checked
        option1.PrintHeadings = ckPrintHeaders.Checked
    End Sub

    Private Sub ckPortrait_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckPortrait.CheckedChanged
        ' The two handlers keep the options opposite. Checking Portrait clears Landscape, whose
        ' handler sets Portrait to True again, which is unchanged and so raises no further event.
        ckLandscrape.Checked = Not ckPortrait.Checked
    End Sub

    Private Sub ckLandscrape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckLandscrape.CheckedChanged
        ckPortrait.Checked = Not ckLandscrape.Checked
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ApplySettings()
        ' The form is hidden, not disposed, so its control values remain for the next showing.
        Me.Hide()
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ApplySettings()

        Dim doc As DevExpress.Spreadsheet.IWorkbook = Spread.Document
        Using ps As New DevExpress.XtraPrinting.PrintingSystem()
            Using pl As New DevExpress.XtraPrinting.PrintableComponentLink(ps)
                ' Disposal of the link and printing system waits for the modal preview to close.
                pl.Component = CType(doc, DevExpress.XtraPrinting.IPrintable)
                pl.CreateDocument()
                pl.ShowPreviewDialog()
            End Using
        End Using
    End Sub
End Class
