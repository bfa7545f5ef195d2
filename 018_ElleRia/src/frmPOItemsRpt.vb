''' <summary>
''' Choices of the purchased-items (1) and received-items (0) reports: a date range and the
''' grouping (None, Month, Account, Description: the report's GrpBy is the index). OK leaves the
''' report's SQL on POItems in Tag, ordered by the grouping field.
''' </summary>
Public Class frmPOItemsRpt

    Private RptType As Integer = 1
    Private ReadOnly GroupFields() As String = {"PO_ID, ItemNo", "PODate", "Account", "Description"}

    Public Sub LoadandConnect(ByVal ReportType As Integer)
        RptType = ReportType
        Me.Text = If(RptType = 1, "Purchased Items Report", "Received Items Report")
        cboGroupBy.SelectedIndex = 1
        dteFrom.DateTime = DateAdd(DateInterval.Month, -1, Today)
        dteTo.DateTime = Today
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Purchased items are chosen by the document date, received items by the date received.
        Dim dField As String = If(RptType = 1, "PODate", "DateReceived")
        Dim strSql As String = "SELECT * FROM POItems WHERE " & dField & " >= #" & dteFrom.DateTime.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#" &
            " AND " & dField & " < #" & dteTo.DateTime.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        If RptType = 0 Then strSql &= " AND QtyReceived > 0"
        strSql &= " ORDER BY " & GroupFields(Math.Max(0, cboGroupBy.SelectedIndex))
        Me.Tag = strSql
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
