''' <summary>
''' A wizard-style dialog where Previous and Next step through tab pages, date editors set a range,
''' and a list picks a sort column. Accepting builds a SELECT query on Incidents, stores it in the
''' form's Tag, sets DialogResult to OK and hides the form instead of closing it, so the caller can
''' read Tag afterwards.
''' </summary>
Public Class frmFieldsReport

    Private Sub setNextPreviousStates()
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        ElseIf TabControl.SelectedTabPageIndex < 2 And Me.TabControl.TabPages("0").PageVisible = False Then
            btnPrevious.Enabled = False
        Else
            btnPrevious.Enabled = True
        End If

        If TabControl.SelectedTabPageIndex < Me.TabControl.TabPages.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub TabControl_SelectedPageChanged1(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

    Private Sub btnPrevious_Click_1(sender As Object, e As EventArgs) Handles btnPrevious.Click
        ' The bounds check keeps the index inside the page range.
        If TabControl.SelectedTabPageIndex > 0 Then TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
        setNextPreviousStates()
    End Sub

    Private Sub btnNext_Click_1(sender As Object, e As EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < Me.TabControl.TabPages.Count - 1 Then TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
        setNextPreviousStates()
    End Sub

    Private Sub frmFieldsReport_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Start is today at midnight and end is the current time, so the default range runs from
        ' the start of today up to now.
        dateStart.EditValue = Today  'set start date to current date in the mask
        dateEnd.EditValue = Now  'set end date to current date in the mask
        listFields.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' DateValue compares calendar days only, so an end time earlier on the same day is left alone.
    ''' Moving the end date raises its change event and calls this again, which then finds nothing
    ''' to correct.
    ''' </summary>
    Private Sub ValidateDates()
        If IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue) Then
            If DateValue(dateStart.EditValue) > DateValue(dateEnd.EditValue) Then
                dateEnd.EditValue = dateStart.EditValue
            End If
        End If
    End Sub
    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim SQL As String = "SELECT * FROM Incidents "
        If Not ckUseAllDates.Checked Then
            ' Invariant culture with # delimiters writes each date month-first, whatever the
            ' machine's regional settings.
            SQL &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "WHERE IncDate >= #{0:MM/dd/yyyy HH:mm:ss}# AND IncDate <= #{1:MM/dd/yyyy HH:mm:ss}# ", CDate(dateStart.EditValue), CDate(dateEnd.EditValue))
        End If
        SQL &= "ORDER BY "
        '-- order as needed
        Select Case listFields.SelectedIndex
            Case 0
                SQL &= "Injuries"
            Case 1
                SQL &= "Location"
            Case 2
                SQL &= "EquipName"
            Case 3
                SQL &= "Sex"
            Case 4
                SQL &= "Shift"
            Case 5
                SQL &= "JobTitle"
            Case Else
                SQL &= "RootCause"
        End Select

        Me.Tag = SQL   'set the tag with the query before leaving
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub

End Class
