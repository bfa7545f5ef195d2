''' <summary>
''' Gathers report filters through a tabbed wizard and turns them into an SQL query on the Issues
''' table. LoadAndConnect seeds both date pickers and the report label. The Previous, Next and
''' tab-change handlers all go through setNextPreviousStates to keep the navigation buttons in step.
''' The line, asset and classification pickers fill text boxes, where "Use All" means no filter. On
''' accept, the full SELECT with ORDER BY goes into the form's Tag and the bare condition into
''' btnAccept.Tag, and the form is hidden, not disposed, so the caller can still read both.
''' </summary>
Public Class frmIssueWizSort

    ''' <summary>
    ''' Issue_Line and Issue_Class are passed to frmIssueAssign to choose which list it shows; its
    ''' pick comes back in its Tag.
    ''' </summary>
    Const Issue_Crew As Int16 = 1402, Issue_Line As Int16 = 1404, Issue_Class As Int16 = 1406, Issue_Problem As Int16 = 1408

    Sub LoadAndConnect(ByVal RptName As String)
        ' The Load handler sets both pickers to Now again, so these values are replaced if Load
        ' runs after this call.
        dateStart.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
        dateEnd.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
        lblReportName.Text = "      " & RptName
    End Sub

    Private Sub btnPrevious_Click(sender As Object, e As EventArgs) Handles btnPrevious.Click
        If TabControl.SelectedTabPageIndex > 0 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
        End If
        setNextPreviousStates()
    End Sub

    Private Sub setNextPreviousStates()
        ' Previous is off on the first page, and also on the second when the page keyed "0" is
        ' hidden, since no visible page lies before it.
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        Else
            If TabControl.SelectedTabPageIndex < 2 And Not TabControl.TabPages.Item("0").PageVisible Then
                btnPrevious.Enabled = False
            Else
                btnPrevious.Enabled = True
            End If
        End If
        ' Next is enabled on every page but the last; for example, with three pages, index 2 turns
        ' it off.
        If (TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1) Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        If (TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1) Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
        End If
        setNextPreviousStates()
    End Sub

    Private Sub TabControl_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

    Private Sub btnGetLine_Click(sender As Object, e As EventArgs) Handles btnGetLine.Click
        ' The picker is disposed after each use, so the next access to the default instance gets a
        ' fresh form; the box changes only when the picker returns OK.
        Call frmIssueAssign.LoadandConnect(Issue_Line, False, "NONE")
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtLine.Text = frmIssueAssign.Tag
        End If
        frmIssueAssign.Dispose()
    End Sub

    Private Sub btnAllLine_Click(sender As Object, e As EventArgs) Handles btnAllLine.Click
        ' "Use All" is the value that btnAccept_Click checks to leave this filter out.
        txtLine.Text = "Use All"
    End Sub

    Private Sub btnGetAsset_Click(sender As Object, e As EventArgs) Handles btnGetAsset.Click
        ' The asset lookup of zalsaRex gives the asset ID used in the query and the text shown in
        ' the box.
        Dim look As New zalsaRex.clsLookups
        ' Only a return of 1 updates the box; otherwise its earlier Tag and Text stay.
        If look.ShowAssets(MainConnect(), True, False, "") = 1 Then
            txtAsset.Tag = look.recUID
            txtAsset.Text = look.recDescription
        End If
    End Sub

    Private Sub btnAllAssets_Click(sender As Object, e As EventArgs) Handles btnAllAssets.Click
        ' Only Text is reset; the stale Tag is ignored because the accept logic tests Text.
        txtAsset.Text = "Use All"
    End Sub

    Private Sub btnGetClasses_Click(sender As Object, e As EventArgs) Handles btnGetClasses.Click
        Call frmIssueAssign.LoadandConnect(Issue_Class, False, "NONE")
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtClasses.Text = frmIssueAssign.Tag
        End If
        frmIssueAssign.Dispose()
    End Sub

    Private Sub btnAllClasses_Click(sender As Object, e As EventArgs) Handles btnAllClasses.Click
        txtClasses.Text = "Use All"
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim strSQL As String, strAdhoc As String, strEndDate As String, strStartDate As String
        ' Equal dates only warn: Yes goes on, while No or Cancel returns and leaves the wizard
        ' open.
        If Not ckUseAllDates.Checked Then
            If DateValue(dateStart.EditValue) = DateValue(dateEnd.EditValue) Then
                If MessageBox.Show("WARNING: The selected Start and End Dates are the same! Do you want to continue?",
                                   "WARNING",
                                   MessageBoxButtons.YesNoCancel,
                                   MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If
        End If
        ' Two strings grow in parallel with the same conditions; only strSQL gets the SELECT
        ' prefix and the ORDER BY.
        strSQL = "SELECT * FROM Issues WHERE IssueType = " & IssuesType.ToString() & " "
        strAdhoc = "IssueType = " & IssuesType.ToString() & " "

        If txtLine.Text <> "Use All" Then
            ' Apostrophes are doubled so a value such as O'Neil becomes 'O''Neil' inside the
            ' literal.
            strSQL = strSQL & "AND Line = '" & Replace(txtLine.Text, "'", "''") & "' "
            strAdhoc = strAdhoc & "AND Line = '" & Replace(txtLine.Text, "'", "''") & "' "
        End If
        If txtAsset.Text <> "Use All" Then
            strSQL = strSQL & "AND AssetID = " & txtAsset.Tag.ToString & " "
            strAdhoc = strAdhoc & "AND AssetID = " & txtAsset.Tag.ToString & " "
        End If
        If txtClasses.Text <> "Use All" Then
            strSQL = strSQL & "AND Classification = '" & Replace(txtClasses.Text, "'", "''") & "' "
            strAdhoc = strAdhoc & "AND Classification = '" & Replace(txtClasses.Text, "'", "''") & "' "
        End If
        If Not ckUseAllDates.Checked Then
            ' strEndDate actually holds the start date and strStartDate the end date, so the range
            ' runs from dateStart to dateEnd and includes both ends, in MM/dd/yy form between #
            ' delimiters.
            strEndDate = Format(dateStart.EditValue, "MM/dd/yy")
            strStartDate = Format(dateEnd.EditValue, "MM/dd/yy")
            strSQL = strSQL & String.Format("AND IssueDate >= #{0}# AND IssueDate <= #{1}# ", strEndDate, strStartDate)
            strAdhoc = strAdhoc & String.Format("AND IssueDate >= #{0}# AND IssueDate <= #{1}# ", strEndDate, strStartDate)
        End If

        If ckOpenOnly.Checked Then
            ' Open-only drops the two closed status values.
            strSQL = strSQL & "AND Status <> 'Issue Resolved' AND Status <> 'Information Only' "
            strAdhoc = strAdhoc & "AND Status <> 'Issue Resolved' AND Status <> 'Information Only' "
        End If
        strSQL = strSQL & "ORDER BY "
        ' With the sort tab visible, the combo index picks the column, and any index outside 0 to
        ' 4, including -1, sorts by Reference. Otherwise the first active filter, checked as
        ' asset, then line, then classification, sets the order; for example, a chosen line with
        ' all assets gives ORDER BY Line.
        If tabSortBy.PageVisible Then
            Select Case cboSorts.SelectedIndex
                Case 0
                    strSQL = strSQL & "IssueDate"
                Case 1
                    strSQL = strSQL & "AssetName"
                Case 2
                    strSQL = strSQL & "Line"
                Case 3
                    strSQL = strSQL & "Classification"
                Case 4
                    strSQL = strSQL & "Issue"
                Case Else
                    strSQL = strSQL & "Reference"
            End Select
        Else
            If txtAsset.Text <> "Use All" Then
                strSQL = strSQL & "AssetName"
            ElseIf txtLine.Text <> "Use All" Then
                strSQL = strSQL & "Line"
            ElseIf txtClasses.Text <> "Use All" Then
                strSQL = strSQL & "Classification"
            Else
                strSQL = strSQL & "Issue"
            End If
        End If
        ' DialogResult is set before hiding so that ShowDialog returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Tag = strSQL
        btnAccept.Tag = strAdhoc
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub

    ''' <summary>
    ''' Keeps the end date from falling before the start. Moving the start past the end snaps the
    ''' end to it, which raises dateEnd's event and runs this check again; the dates are then equal,
    ''' so it stops.
    ''' </summary>
    Private Sub ValidateDates()
        If IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue) Then
            If DateValue(dateStart.EditValue) > DateValue(dateEnd.EditValue) Then
                dateEnd.EditValue = dateStart.EditValue
            End If
        End If
    End Sub

    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub frmIssueWizSort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Full DateTime values replace any short-date strings set earlier by LoadAndConnect.
        dateEnd.EditValue = Now()
        dateStart.EditValue = Now()
    End Sub
End Class
