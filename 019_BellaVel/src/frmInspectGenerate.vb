''' <summary>
''' Lets the user pick a date range, generates inspections at four monthly offsets from it, then
''' shows only the inspections whose start date falls in that range. The selected or all filtered
''' inspections can then be previewed or printed. RefreshData reloads the Inspections table and sets
''' the sort before each handler applies its filter. On load, the filter matches only a start date
''' exactly a century before now.
''' </summary>
Public Class frmInspectGenerate
    '=========btnGenerate_Click
    Private Sub btnGenerate_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerate.Click
        '-get dates
        frmDateRange.ckUseAllDates.Enabled = False
        ' The all-dates option is disabled so the dialog yields a bounded range. On Cancel nothing
        ' is generated, but the dialog is still disposed below.
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim dateSTART As Date
            Dim dateEND As Date
            Dim intMonthsOut As Integer

            Me.Cursor = Cursors.WaitCursor
            ' The range is widened by a day on each side because the filter below uses strict >
            ' and <. For example, picking 1 Mar to 31 Mar gives bounds of 28 Feb and 1 Apr, so
            ' both picked days stay included.
            dateSTART = DateAdd(DateInterval.Day, -1, frmDateRange.dateStart.EditValue)
            dateEND = DateAdd(DateInterval.Day, +1, frmDateRange.dateEnd.EditValue)
            intMonthsOut = 0
            '-generate annual
            intMonthsOut = 1
            ' Runs four times (intMonthsOut 1 to 4), each call a month further past dateSTART.
            While intMonthsOut < 5
                ' Offsets count from the widened start, so a start of 28 Feb gives 28 Mar, 28 Apr,
                ' 28 May and 28 Jun.
                GenerateNewInspections(DateAdd(DateInterval.Month, intMonthsOut, dateSTART))
                intMonthsOut = intMonthsOut + 1
            End While

            RefreshData()
            ' The dates go into the filter through ToString, so the filter text follows the
            ' current culture's date format.
            bsInspections.Filter = "StartDate > '" + dateSTART.ToString + "' AND StartDate < '" + dateEND.ToString + "'"
            Me.Cursor = Cursors.Default

        End If
        frmDateRange.Dispose()
    End Sub


    '=========frmInspectGenerate_Load
    Private Sub frmInspectGenerate_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim dateNEVER As Date

        '-create filter       
        RefreshData()

        dateNEVER = DateAdd(DateInterval.Year, -100, Now)
        bsInspections.Filter = "StartDate = '" + dateNEVER.ToString + "'"
    End Sub

    Private Sub RefreshData()
        '-fill data
        taInspections.Fill(ObmeRelDataSet.Inspections)
        ' Print-all walks the rows in this date-then-reference order.
        bsInspections.Sort = "StartDate, Reference"

    End Sub



    '=========btnPreviewSelected_Click
    Private Sub btnPreviewSelected_Click(sender As System.Object, e As System.EventArgs) Handles btnPreviewSelected.Click
        If bsInspections.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim drv As DataRowView = CType(bsInspections.Current, DataRowView)
            PrintInspection(drv.Item("InspectionID"), True, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub


    '=========btnPrintSelected_Click
    Private Sub btnPrintSelected_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintSelected.Click
        If bsInspections.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim drv As DataRowView = CType(bsInspections.Current, DataRowView)
            PrintInspection(drv.Item("InspectionID"), False, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub


    '=========btnPrintAll_Click
    Private Sub btnPrintAll_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintAll.Click
        Dim drv As DataRowView
        If bsInspections.Count > 0 Then
            drv = CType(bsInspections.Current, DataRowView)
            bsInspections.MoveFirst()
            ' The pass count is fixed at the start. MoveNext is skipped on the last pass so the
            ' cursor stays on the final row.
            For x As Integer = 1 To bsInspections.Count
                Me.Cursor = Cursors.WaitCursor
                drv = CType(bsInspections.Current, DataRowView)
                PrintInspection(drv.Item("InspectionID"), False, True)
                Me.Cursor = Cursors.Default
                If x < bsInspections.Count Then
                    bsInspections.MoveNext()
                End If
            Next x
        End If

    End Sub
End Class
