''' <summary>
''' The task editor: shows the task held in PFile, dates for a day project or times for an hourly one
''' (PrjType 1), and on Accept writes the fields back to PFile and returns OK.
''' </summary>
Public Class TaskEdit

    Private Sub TaskEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list follows the key order of ProjectDesigner.ImageActions, and PFile.Graphic is
        ' stored as an index into that order. Changing the image set therefore shifts which
        ' graphic a saved task shows.
        For Each k As String In ProjectDesigner.ImageActions.Images.Keys
            cboGraphic.Items.Add(k)
        Next
        ' A new task (blank row) starts on the project's own range.
        If PFile.StartDate = Nothing AndAlso IsDate(ProjectDesigner.SS1.ActiveSheet.GetText(1, 2)) Then PFile.StartDate = DateValue(ProjectDesigner.SS1.ActiveSheet.GetText(1, 2))
        ' Row 1 of the active sheet supplies these defaults: column 2 the start date, column 3 the
        ' end date, and columns 4 and 5 the start and end times.
        If PFile.EndDate = Nothing AndAlso IsDate(ProjectDesigner.SS1.ActiveSheet.GetText(1, 3)) Then PFile.EndDate = DateValue(ProjectDesigner.SS1.ActiveSheet.GetText(1, 3))
        If Trim(PFile.StartTime) = "" Then PFile.StartTime = ProjectDesigner.SS1.ActiveSheet.GetText(1, 4)
        If Trim(PFile.EndTime) = "" Then PFile.EndTime = ProjectDesigner.SS1.ActiveSheet.GetText(1, 5)
        txtTitle.Text = Trim(PFile.Title)
        If PFile.StartDate <> Nothing Then dateStart.Value = PFile.StartDate
        If PFile.EndDate <> Nothing Then dateEnd.Value = PFile.EndDate
        ' FindStringExact returns -1 when the stored time is not in the list, which leaves the
        ' combo with no selection.
        cboStartTimes.SelectedIndex = cboStartTimes.FindStringExact(RTrim(PFile.StartTime))
        cboEndTimes.SelectedIndex = cboEndTimes.FindStringExact(RTrim(PFile.EndTime))
        ' Only PrjType 1 enables the hourly time group; any other value enables the day group
        ' instead.
        grpDays.Enabled = PrjType <> 1
        grpHourly.Enabled = PrjType = 1
        ' The stored value is clamped into 0 to 100, so a stored 120 shows as 100 and -5 shows as
        ' 0.
        spinPercent.Value = Math.Max(0, Math.Min(100, CInt(PFile.PercentDone)))
        txtAssign1.Text = Trim(PFile.Assign1)
        txtAssign2.Text = Trim(PFile.Assign2)
        txtAssign3.Text = Trim(PFile.Assign3)
        txtNotes1.Text = Trim(PFile.Notes1)
        txtNotes2.Text = Trim(PFile.Notes2)
        ' An index outside the list leaves no graphic selected.
        If PFile.Graphic >= 0 And PFile.Graphic < cboGraphic.Items.Count Then cboGraphic.SelectedIndex = PFile.Graphic
        ' A FillColor of 0 counts as unset and shows SteelBlue; any other value is taken as an
        ' ARGB colour.
        btnColor.BackColor = If(PFile.FillColor = 0, Color.SteelBlue, Color.FromArgb(PFile.FillColor))
    End Sub

    Private Sub btnColor_Click(sender As Object, e As EventArgs) Handles btnColor.Click
        ColorDialog1.Color = btnColor.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then btnColor.BackColor = ColorDialog1.Color
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        If Trim(txtTitle.Text) = "" Then
            MessageBox.Show("Task Title cannot be left blank. Please enter a title.", "Accept Changes", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        PFile.Title = txtTitle.Text
        PFile.StartDate = dateStart.Value.Date
        PFile.EndDate = dateEnd.Value.Date
        ' With no time selected, SelectedItem is Nothing and an empty string is stored.
        PFile.StartTime = If(cboStartTimes.SelectedItem, "")
        PFile.EndTime = If(cboEndTimes.SelectedItem, "")
        PFile.PercentDone = CShort(spinPercent.Value)
        PFile.Assign1 = txtAssign1.Text
        PFile.Assign2 = txtAssign2.Text
        PFile.Assign3 = txtAssign3.Text
        PFile.Notes1 = txtNotes1.Text
        PFile.Notes2 = txtNotes2.Text
        ' No selection (-1) is stored as graphic 0.
        PFile.Graphic = Math.Max(0, cboGraphic.SelectedIndex)
        ' The colour is always stored, so accepting a task that showed the SteelBlue default saves
        ' SteelBlue's ARGB value rather than 0.
        PFile.FillColor = btnColor.BackColor.ToArgb
        Me.DialogResult = DialogResult.OK
        ' The form is hidden rather than closed, with DialogResult set, so the caller can read the
        ' result and the form's state afterwards.
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel writes no fields back, but the project-range defaults that Load put into a blank
        ' PFile remain.
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
