' Collects inspection report criteria (status, classification, location, date range and sort
' order) and turns them into a query on the Inspections table. Previous and Next buttons step
' through the tab pages, and their enabled states are recomputed after every page change.
' Classification and location come from the frmIssueAssign picker, which hands back its choice
' through its Tag. On accept, the WHERE criteria go to strFilter, the query without ordering to
' btnAccept.Tag and the full query to this form's Tag, and the form then hides with an OK result.
Imports DevExpress.XtraEditors

Public Class frmInspectRpt

    ''' <summary>
    ''' Passed to frmIssueAssign.LoadandConnect so that the picker lists either locations or
    ''' classifications.
    ''' </summary>
    Private Const Ins_Location As Short = 1550
    Private Const Ins_Class As Short = 1552

    Public strFilter As String = ""

    Private Sub setNextPreviousStates()
        ' Previous is also disabled on the second page when the first page is hidden, because no
        ' visible page comes before it.
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        ElseIf TabControl.SelectedTabPageIndex < 2 And TabControl.TabPages(0).PageVisible = False Then
            btnPrevious.Enabled = False
        Else
            btnPrevious.Enabled = True
        End If

        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub


    Private Sub TabControl_SelectedPageChanged1(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

    Private Sub btnPrevious_Click_1(sender As Object, e As EventArgs) Handles btnPrevious.Click
        If TabControl.SelectedTabPageIndex > 0 Then
            TabControl.SelectedTabPageIndex -= 1
        End If
        setNextPreviousStates()
    End Sub

    Private Sub btnNext_Click_1(sender As Object, e As EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            TabControl.SelectedTabPageIndex += 1
        End If
        setNextPreviousStates()
    End Sub


    Private Sub frmInspectRpt_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Set Default Data Values
        dateStart.EditValue = Today
        ' The start date is today at midnight, while the end date keeps the current time of day.
        dateEnd.EditValue = Now

        cboStatus.Properties.Items.Add("View All")
        ' "View All" takes index 0, so the combo index minus one equals the status code that
        ' btnAccept writes. For example, index 2 gives Status = 1.
        For n As Integer = 0 To 3
            cboStatus.Properties.Items.Add(modInspections.SafeStatus(n))
        Next
        cboStatus.SelectedIndex = 0
    End Sub

    Private Sub btnSelClassification_Click(sender As Object, e As EventArgs) Handles btnSelClassification.Click
        My.Forms.frmIssueAssign.LoadandConnect(Ins_Class, False, "NONE")
        If My.Forms.frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtClassification.Text = CStr(My.Forms.frmIssueAssign.Tag)
        End If
        ' Disposing the default instance makes the next My.Forms access build a fresh picker.
        My.Forms.frmIssueAssign.Dispose()
    End Sub


    Private Sub btnSelLocation_Click(sender As Object, e As EventArgs) Handles btnSelLocation.Click
        My.Forms.frmIssueAssign.LoadandConnect(Ins_Location, False, "NONE")
        If My.Forms.frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtLocation.Text = CStr(My.Forms.frmIssueAssign.Tag)
        End If
        My.Forms.frmIssueAssign.Dispose()
    End Sub


    Private Sub btnStatusUseAll_Click(sender As Object, e As EventArgs) Handles btnStatusUseAll.Click
        cboStatus.SelectedIndex = 0
    End Sub

    Private Sub btnClassUseAll_Click(sender As Object, e As EventArgs) Handles btnClassUseAll.Click
        txtClassification.Text = "View All"
    End Sub

    Private Sub btnLocationUseAll_Click(sender As Object, e As EventArgs) Handles btnLocationUseAll.Click
        txtLocation.Text = "View All"
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' This local shadows the public field, which receives only the WHERE part.
        Dim strFilter As String = ""

        If cboStatus.SelectedIndex > 0 Then
            strFilter &= "Status = " & (cboStatus.SelectedIndex - 1).ToString & " "
        Else
            ' Always having a Status term lets each later clause start with AND.
            strFilter &= "Status >= 0 "
        End If
        If txtClassification.Text <> "View All" Then
            ' Single quotes are doubled so that a value containing an apostrophe stays inside its
            ' literal.
            strFilter &= "AND Classification = '" & txtClassification.Text.Replace("'", "''") & "' "
        End If
        If txtLocation.Text <> "View All" Then
            strFilter &= "AND Location = '" & txtLocation.Text.Replace("'", "''") & "' "
        End If
        If Not ckUseAllDates.Checked Then
            ' The invariant culture and # delimiters keep month-first order whatever the machine
            ' locale is.
            strFilter &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0:MM/dd/yyyy HH:mm:ss}# AND StartDate <= #{1:MM/dd/yyyy HH:mm:ss}# ", dateStart.EditValue, dateEnd.EditValue)
        End If

        Me.strFilter = strFilter
        strFilter = "SELECT* FROM Inspections WHERE  " & strFilter
        btnAccept.Tag = strFilter
        ' Each clause ends with a space, so ORDER BY needs no separator.
        strFilter &= "ORDER BY "

        Select Case cboSorts.SelectedIndex
            Case 0
                strFilter &= "StartDate"
            Case 1
                strFilter &= "DateInspected"
            ' Covers index 2 and also -1, when no sort is selected.
            Case Else
                strFilter &= "Reference"

        End Select

        Me.Tag = strFilter
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' The form is hidden rather than closed, so the caller can still read Tag and strFilter
        ' after ShowDialog returns.
        Me.Hide()
    End Sub

    Private Sub ValidateDates()
        If IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue) Then
            ' DateValue drops the time, so only an earlier end day triggers the reset. Setting
            ' dateEnd raises its change event again, and that second pass finds the days equal and
            ' stops.
            If DateValue(CStr(dateStart.EditValue)) > DateValue(CStr(dateEnd.EditValue)) Then
                dateEnd.EditValue = dateStart.EditValue
            End If
        End If
    End Sub

    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub
End Class
