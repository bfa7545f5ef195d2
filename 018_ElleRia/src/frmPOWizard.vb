''' <summary>
''' Filter and report wizard of the purchase documents: the document type, a date column with its
''' range, and the sort (or grouping) field. OK leaves RFilter (a BindingSource filter), RSort and
''' RRepSql (the same selection as SQL on Purchase, ordered by the sort field).
''' </summary>
Public Class frmPOWizard

    Public RFilter As String = ""
    Public RSort As String = ""
    Public RRepSql As String = ""

    Private ReadOnly DateFields() As String = {"PODate", "DateOrdered", "DateRequired", "DatePromised", "DateCompleted"}
    ' Sort field per cboSortBy index; the reports group on the same index.
    Private ReadOnly SortFields() As String = {"PONum", "DateOrdered", "VendorReference", "CostCenter", "Project", "Classification"}

    Private Sub frmPOWizard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If cboPOTypes.SelectedIndex < 0 Then cboPOTypes.SelectedIndex = 2
        If cboDateType.SelectedIndex < 0 Then cboDateType.SelectedIndex = 0
        If cboSortBy.SelectedIndex < 0 Then cboSortBy.SelectedIndex = 0
        dteFrom.DateTime = DateAdd(DateInterval.Month, -1, Today)
        dteTo.DateTime = Today
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim parts As New List(Of String)
        Select Case cboPOTypes.SelectedIndex
            Case 0 : parts.Add("DocType = 0")
            Case 1 : parts.Add("DocType = 1")
            Case Else : parts.Add("DocType < 3")
        End Select
        ' The date type is left out when the caller disables it (the report wizards use DateOrdered).
        Dim dField As String = If(cboDateType.Enabled, DateFields(Math.Max(0, cboDateType.SelectedIndex)), "DateOrdered")
        parts.Add(dField & " >= #" & dteFrom.DateTime.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#")
        parts.Add(dField & " < #" & dteTo.DateTime.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#")
        RFilter = String.Join(" AND ", parts)
        Dim idx As Integer = cboSortBy.SelectedIndex
        RSort = If(idx >= 0 AndAlso idx < SortFields.Length, SortFields(idx), "PONum")
        RRepSql = "SELECT * FROM Purchase WHERE " & RFilter & " ORDER BY " & RSort
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
