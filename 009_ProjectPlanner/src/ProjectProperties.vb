''' <summary>
''' A dialog that shows and edits a project's title, notes, date range, daily start and end times
''' and type, filled from row 1 of the designer sheet when it loads. The time and type combo
''' handlers keep the controls consistent while the user edits. Accept and Cancel set DialogResult
''' and hide the form instead of closing it.
''' </summary>
Public Class ProjectProperties

    Private Sub cboStartTimes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStartTimes.SelectedIndexChanged
        CheckTimeIndex()
    End Sub
    ''' <summary>
    ''' When the start index passes the end index, the end moves up to match. For example, start 5
    ''' and end 3 set end to 5. That raises the end handler, which finds them equal and stops.
    ''' </summary>
    Private Sub CheckTimeIndex()
        If Me.cboStartTimes.SelectedIndex > Me.cboEndTimes.SelectedIndex Then
            Me.cboEndTimes.SelectedIndex = Me.cboStartTimes.SelectedIndex
        End If
    End Sub
    Private Sub cboEndTimes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEndTimes.SelectedIndexChanged
        CheckTimeIndex()
    End Sub
    ''' <summary>
    ''' Index 0 enables the hourly group and any other index enables the days group. Neither changes
    ''' unless PrjIsNew is set.
    ''' </summary>
    Private Sub cboProjectType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProjectType.SelectedIndexChanged
        If Me.cboProjectType.SelectedIndex = 0 And PrjIsNew Then
            Me.grpHourly.Enabled = True
            Me.grpDays.Enabled = False
        ElseIf PrjIsNew Then
            Me.grpDays.Enabled = True
            Me.grpHourly.Enabled = False
        End If
    End Sub
    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        CheckDates()
    End Sub
    Private Sub CheckDates()
        If Me.dateStart.EditValue > Me.dateEnd.EditValue Then
        End If
    End Sub
    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        CheckDates()
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' Trim makes a title of only spaces count as blank.
        If Trim(Me.txTitle.Text) = "" Then
            MessageBox.Show("Project Title cannot be left blank. Please enter a title.", "Accept Changes", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub ProjectProperties_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.grpDays.Enabled = PrjIsNew
        Me.grpHourly.Enabled = PrjIsNew
        Me.grpProjectType.Enabled = PrjIsNew
        ' For an existing project, a type index above 0 still re-enables the days group.
        If Me.cboProjectType.SelectedIndex > 0 Then
            Me.grpDays.Enabled = True
        End If

        Try

        
        With ProjectDesigner.SS1.ActiveSheet

            Me.txTitle.Text = .GetText(1, 8)
            Me.txNotes.Text = .GetText(1, 9)
            Me.dateStart.DateTime = .GetText(1, 2)
            Me.dateEnd.DateTime = .GetText(1, 3)
            Me.cboStartTimes.SelectedItem = .GetText(1, 4)
            Me.cboEndTimes.SelectedItem = .GetText(1, 5)
            ' Type is stored 1-based, so a cell holding 2 selects index 1. Setting it fires the
            ' type handler.
            Me.cboProjectType.SelectedIndex = Val(.GetText(1, 6)) - 1
        End With
        Catch ex As Exception
            ' A failed read or conversion stops the remaining assignments, and those fields keep
            ' their earlier values.
            MessageBox.Show(ErrorToString(), "Properties", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
