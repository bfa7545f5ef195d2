' Collects incident report criteria (incident type, work status, treatment, date range and sort
' order) on tab pages and turns them into SQL text. Next and Previous step through the pages, and
' each page change re-runs the button-state check. Accept builds the WHERE conditions once and
' stores them in three places: strFilter without SELECT, the Accept button's Tag without ORDER BY,
' and the form's Tag as the full sorted statement. The form is hidden rather than closed, so these
' values stay readable afterwards.
Imports DevExpress.XtraTab
Public Class frmIncReport
    ''' <summary>
    ''' Holds only the WHERE conditions with no SELECT or ORDER BY, and is filled only by Accept.
    ''' </summary>
    Public strFilter As String = ""

    Private Sub setNextPreviousStates()
        If TabControl.SelectedTabPageIndex < 1 Then
            btnPrevious.Enabled = False
        ElseIf TabControl.SelectedTabPageIndex < 2 And (Not TabControl.TabPages.Item("0").PageVisible) Then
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

    Private Sub btnAllTypes_Click(sender As Object, e As EventArgs) Handles btnAllTypes.Click
        ' Index 0 means all, and Accept adds no IncType condition for it.
        cboIncidentTypes.SelectedIndex = 0
    End Sub

    Private Sub btnAllTreatment_Click(sender As Object, e As EventArgs) Handles btnAllTreatment.Click
        cboTreatment.SelectedIndex = 0
    End Sub

    Private Sub btnAllStatus_Click(sender As Object, e As EventArgs) Handles btnAllStatus.Click
        cboStatus.SelectedIndex = 0
    End Sub

    Private Sub frmIncReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The start date defaults to the start of today, the end date to the current time.
        dateStart.EditValue = Today
        dateEnd.EditValue = Now
    End Sub

    Private Sub TabControl_SelectedPageChanged1(sender As Object, e As TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
        setNextPreviousStates()
    End Sub

    Private Sub btnPrevious_Click_1(sender As Object, e As EventArgs) Handles btnPrevious.Click
        ' The bounds check keeps the index from going below zero; btnNext does the same at the
        ' last page.
        If TabControl.SelectedTabPageIndex > 0 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex - 1
        End If
        setNextPreviousStates()
    End Sub

    Private Sub btnNext_Click_1(sender As Object, e As EventArgs) Handles btnNext.Click
        If TabControl.SelectedTabPageIndex < TabControl.TabPages.Count - 1 Then
            TabControl.SelectedTabPageIndex = TabControl.SelectedTabPageIndex + 1
        End If
        setNextPreviousStates()
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim strStatement As String = "SELECT* FROM Incidents WHERE JobProcedures >= 0 "
        Dim strOrder As String = ""
        If cboIncidentTypes.SelectedIndex > 0 Then
            ' Entry 0 is the all choice, so stored codes are the index minus one: index 3 filters
            ' on IncType = 2.
            strOrder &= "AND IncType = " & (cboIncidentTypes.SelectedIndex - 1).ToString & " "
        End If
        If cboStatus.SelectedIndex > 0 Then
            strOrder &= "AND WorkStatus = " & (cboStatus.SelectedIndex - 1).ToString & " "
        End If
        If cboTreatment.SelectedIndex > 0 Then
            strOrder &= "AND TreatmentType = " & (cboTreatment.SelectedIndex - 1).ToString & " "
        End If
        If Not ckUseAllDates.Checked Then 'ok go ahead and add in the dates in DB format
            ' The EditValues are formatted month-first with the invariant culture between
            ' # delimiters.
            strOrder &= String.Format(Globalization.CultureInfo.InvariantCulture, "AND IncDate >= #{0:MM/dd/yyyy HH:mm:ss}# AND IncDate <= #{1:MM/dd/yyyy HH:mm:ss}# ", dateStart.EditValue, dateEnd.EditValue)
        End If
        ' The JobProcedures condition is repeated so the filter matches the statement's WHERE
        ' clause.
        strFilter = "JobProcedures >= 0 " & strOrder 'exclude WO checklist items
        strOrder = strStatement & strOrder
        'store the non-sorted SQL Statement in the Tag property of the Accept button
        btnAccept.Tag = strOrder
        strOrder &= "ORDER BY "
        ' Any index other than 0 to 2, including -1 when nothing is selected, sorts by
        ' TreatmentType.
        Select Case cboSorts.SelectedIndex
            Case 0 : strOrder &= "IncDate "
            Case 1 : strOrder &= "IncType, IncDate"
            Case 2 : strOrder &= "WorkStatus, IncDate"
            Case Else : strOrder &= "TreatmentType, IncDate"
        End Select
        Me.Tag = strOrder 'store the SQL Statement in the Tag property of the form
        ' Setting DialogResult before Hide lets the opener see OK while the form instance and its
        ' Tag values remain available.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
