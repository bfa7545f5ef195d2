''' <summary>
''' Dialog form where the user steps through tab pages with Previous/Next buttons, picks a date
''' range that is kept in order, and ticks report sections. Accept and Cancel set DialogResult and
''' hide the form rather than close it.
''' </summary>
Public Class frmMstrSummary


    'Sub Tab - changes the button states 
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Stepping back is guarded so the index never drops below the first page.
        If TabControl.SelectedTabPageIndex > 0 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
        End If
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        End If
        ' This only ever enables Next. After any step back a later page exists, unless the control
        ' has a single page.
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
        End If
        If TabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        End If
        ' With three pages, index 2 meets 2 >= 2, so Next is disabled on the last page.
        If TabControl.SelectedTabPageIndex >= TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This sets both button states from the current index alone, so tab clicks that bypass the
    ''' buttons also leave them correct. With one page, both are disabled.
    ''' </summary>
    Private Sub TabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        If TabControl.SelectedTabPageIndex > 0 Then
            btnPrevious.Enabled = True
        Else
            btnPrevious.Enabled = False
        End If
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        'Close
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Hide keeps the form instance, so its controls still hold the chosen values after the
        ' dialog returns.
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Close
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub ValidateDates()
        ' And (not AndAlso) evaluates both checks. The comparison runs only when both values parse
        ' as dates.
        If IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue) Then
            ' A start after the end pulls the end forward: start 10th, end 5th makes the end the
            ' 10th. Setting dateEnd re-enters this method, which then finds nothing to change.
            If DateValue(dateStart.EditValue) > DateValue(dateEnd.EditValue) Then dateEnd.EditValue = dateStart.EditValue
        End If
    End Sub
    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub
    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub frmMstrSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both fields start at the current date and time.
        dateStart.EditValue = Now
        dateEnd.EditValue = Now
    End Sub

    ''' <summary>
    ''' This only sets checks; nothing here clears them.
    ''' </summary>
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        ckMaintIssues.Checked = True
        ckPartsUsed.Checked = True
        ckProdIssues.Checked = True
        ckProductCounts.Checked = True
        ckResolvedIssues.Checked = True
        ckScheduledWO.Checked = True
    End Sub
End Class
