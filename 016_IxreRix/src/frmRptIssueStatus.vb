''' <summary>
''' Builds an SQL SELECT over the Issues table from a date range, issue type, completion status and
''' grouping choice, then stores the command in Me.Tag and hides the dialog with DialogResult OK.
''' The caller reads Tag after the dialog returns. Cancel sets DialogResult Cancel and leaves Tag
''' unchanged. The date change handlers keep the end date from falling before the start date.
''' </summary>
Public Class frmRptIssueStatus
    ''' <summary>
    ''' Both dates are written with the invariant culture as MM/dd/yyyy HH:mm:ss inside #
    ''' delimiters, so the literal does not depend on the machine's locale.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'tag return value for sql SELECT command
        Dim strCommand As String = "SELECT * FROM Issues WHERE IssueDate >= #" & CDate(dateStart.EditValue).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND IssueDate <= #" & CDate(dateEnd.EditValue).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# "
        'IssuesType. 0=Maintenance only, 1=Production only, 2=Show ALL issues
        If cboIssueTypes.SelectedIndex <> 2 Then strCommand &= "AND IssueType = " & cboIssueTypes.SelectedIndex.ToString() & " "
        '0=show all, 1=open only, 2=closed only
        If cboStatus.SelectedIndex = 1 Then
            strCommand &= "AND IsCompleted = False "
        ElseIf cboStatus.SelectedIndex = 2 Then
            strCommand &= "AND IsCompleted = True "
        End If
        strCommand &= "ORDER BY "
        'Grouping to include in sql. 0=no grouping, 1=Line, 2=Manager, 3=Asset, 4=AssignedTo
        Select Case cboGroupBy.SelectedIndex
            ' Each grouping column is sorted first so its rows are adjacent, then IssueDate and
            ' Reference order the rows within each group.
            Case 0
                strCommand &= "IssueDate, Reference"
            Case 1
                strCommand &= "Line, IssueDate, Reference"
            Case 2
                strCommand &= "Manager, IssueDate, Reference"
            Case 3
                strCommand &= "AssetName, IssueDate, Reference"
            Case 4
                strCommand &= "AssignedTo, IssueDate, Reference"
        End Select

        ' Hide rather than Close keeps the form object alive, so the caller can still read Tag.
        Me.Tag = strCommand
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    Private Sub ValidateDates()
        'validate dates
        If (IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue)) Then
            ' DateValue compares only the date parts. If the start date is later, the end date is
            ' moved up to match it.
            If DateValue(dateStart.EditValue) > DateValue(dateEnd.EditValue) Then dateEnd.EditValue = dateStart.EditValue
        End If
    End Sub
    Private Sub dateStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub
    Private Sub dateEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub
    Private Sub frmRptIssueStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both dates begin at the current moment, so the range is not inverted on load.
        dateStart.EditValue = Now
        dateEnd.EditValue = Now

        'IssuesType. 0=Maintenance only, 1=Production only, 2=Show ALL issues
        cboIssueTypes.SelectedIndex = IssuesType
    End Sub
End Class
