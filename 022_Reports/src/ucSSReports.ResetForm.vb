' Restores the report control to a blank starting state: row colours and title go back to
' defaults, the active sheet of fp1 is reset and given a plain white, top-left aligned style with
' flat grid lines and a fixed 500 by 1000 grid, and the form is marked unchanged.
Imports FarPoint
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win
Imports System.Drawing
Imports DevExpress.XtraCharts

Partial Public Class ucSSReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    ' ------------------------------------------------------------------------------------
    Private Sub ResetForm()
        ' Even and odd rows get identical white background and black text, so alternate rows look
        ' the same.
        RptEvenBack = Color.White
        RptEvenFore = Color.Black
        RptOddBack = Color.White
        RptOddFore = Color.Black
        RptTitle = "Report"

        ' Prep and reset the spreadsheet
        Dim basicStyle As StyleInfo
        Dim bsGridLine As GridLine = New GridLine(GridLineType.Flat)
        basicStyle = New StyleInfo

        basicStyle.BackColor = Color.White
        basicStyle.Font = New Font("Microsoft Sans Serif", CType(8.25, Single), FontStyle.Regular)
        basicStyle.VerticalAlignment = CellVerticalAlignment.Top
        basicStyle.HorizontalAlignment = CellHorizontalAlignment.Left

        ' The sheet is reset before the style and sizes below are applied, and SetSpreadSkin is
        ' called with True before and False after these settings.
        fp1.ActiveSheet.Reset()
        SetSpreadSkin(True)

        With fp1.ActiveSheet
            .DefaultStyle = basicStyle
            .ColumnCount = 500
            .RowCount = 1000
            .VerticalGridLine = bsGridLine
            .HorizontalGridLine = bsGridLine
            .Protect = False
            .PrintInfo.Orientation = PrintOrientation.Portrait
            .PrintInfo.ShowGrid = False
            .PrintInfo.ShowRowHeader = PrintHeader.Inherit
            .PrintInfo.ShowColumnHeader = PrintHeader.Inherit
        End With
        SetSpreadSkin(False)

        fpReportTitle = "New Report"
        ' Cleared after every reset step, so the freshly reset report is flagged as unchanged.
        FormChanged = False

    End Sub

End Class
