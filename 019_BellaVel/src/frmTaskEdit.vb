Imports System.Data.OleDb
''' <summary>
''' Editor of one safety task (SafetyTasks). LoadandConnect opens the task by its TaskCnt, or a new
''' task; OK saves it, Delete answers Yes so that the task list removes it.
''' </summary>
Public Class frmTaskEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend ObmeRelDataSet As New ObmeRelDataSet
    ''' <summary>
    ''' The form has its own dataset and adapter, and bsSafetyTasks shows this dataset's SafetyTasks
    ''' table.
    ''' </summary>
    Friend taSafetyTasks As New ObmeRelDataSetTableAdapters.SafetyTasksTableAdapter
    Friend WithEvents bsSafetyTasks As New BindingSource
    Friend WithEvents btnOK As New Button With {.Text = "OK"}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
    Friend WithEvents btnDelete As New Button With {.Text = "Delete"}
    Friend txtSubject As New TextBox, txtDescription As New TextBox With {.Multiline = True, .Height = 60}
    Friend txtAssignedTo As New TextBox, txtRequestedBy As New TextBox, txtClassification As New TextBox
    ' Priority and Status hold the codes of the task list's lists: High 0, Normal 1, Low 2; Not Started 0 to Deferred 4.
    Friend cboPriority As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}, cboStatus As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Friend txtPercentDone As New TextBox
    Friend dteStartDate As New DateTimePicker, dteDueDate As New DateTimePicker, dteCompletionDate As New DateTimePicker
    Friend chkCompleted As New CheckBox With {.Text = "Completed"}

    Public Sub New()
        Me.Text = "Safety Task"
        Me.Size = New Size(460, 470)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.bsSafetyTasks.DataSource = ObmeRelDataSet
        Me.bsSafetyTasks.DataMember = "SafetyTasks"
        ' Rows are laid out top to bottom: each label and control starts 6 pixels below the
        ' previous control. The 60-pixel Description box therefore pushes the later rows down.
        Dim y As Integer = 10
        For Each pair In New Object()() {New Object() {"Subject", txtSubject}, New Object() {"Description", txtDescription}, New Object() {"Assigned To", txtAssignedTo},
                                          New Object() {"Requested By", txtRequestedBy}, New Object() {"Classification", txtClassification}, New Object() {"Priority", cboPriority},
                                          New Object() {"Status", cboStatus}, New Object() {"Percent Done", txtPercentDone}, New Object() {"Start Date", dteStartDate},
                                          New Object() {"Due Date", dteDueDate}, New Object() {"Completion Date", dteCompletionDate}}
            Dim ctl As Control = CType(pair(1), Control)
            Controls.Add(New Label With {.Text = CStr(pair(0)), .Location = New Point(10, y + 3), .AutoSize = True})
            ctl.Location = New Point(120, y)
            ctl.Width = 310
            Controls.Add(ctl)
            y += ctl.Height + 6
        Next
        chkCompleted.Location = New Point(120, y)
        Controls.Add(chkCompleted)
        y += 30
        btnDelete.Location = New Point(120, y)
        btnOK.Location = New Point(270, y)
        btnCancel.Location = New Point(355, y)
        Controls.AddRange(New Control() {btnDelete, btnOK, btnCancel})
        Me.CancelButton = btnCancel
        For Each b In New Object()() {New Object() {txtSubject, "Subject"}, New Object() {txtDescription, "Description"}, New Object() {txtAssignedTo, "AssignedTo"},
                                       New Object() {txtRequestedBy, "RequestedBy"}, New Object() {txtClassification, "Classification"}, New Object() {txtPercentDone, "PercentDone"}}
            ' Each text box is bound by its Text property to the column named beside it, with
            ' formatting on.
            CType(b(0), Control).DataBindings.Add("Text", bsSafetyTasks, CStr(b(1)), True)
        Next
        cboPriority.Items.AddRange(New Object() {"High Importance", "Normal", "Low Importance"})
        cboStatus.Items.AddRange(New Object() {"Not Started", "In Progress", "Completed", "On Hold", "Deferred"})
        ' SelectedIndex is bound to the stored code, so Priority 1 shows Normal. NullValue -1
        ' shows no selection when the column is null.
        cboPriority.DataBindings.Add(New Binding("SelectedIndex", bsSafetyTasks, "Priority", True) With {.NullValue = -1})
        cboStatus.DataBindings.Add(New Binding("SelectedIndex", bsSafetyTasks, "Status", True) With {.NullValue = -1})
        dteStartDate.DataBindings.Add("Value", bsSafetyTasks, "StartDate", True)
        dteDueDate.DataBindings.Add("Value", bsSafetyTasks, "DueDate", True)
        dteCompletionDate.DataBindings.Add("Value", bsSafetyTasks, "CompletionDate", True)
        chkCompleted.DataBindings.Add("Checked", bsSafetyTasks, "Completed", True)
    End Sub

    ''' <summary>Loads the task with TaskCnt uid, or starts a new task when NewRec is True.</summary>
    Public Sub LoadandConnect(ByVal NewRec As Boolean, ByVal uid As Integer)
        ' Every task is loaded, and the position then picks the one to edit.
        taSafetyTasks.Fill(ObmeRelDataSet.SafetyTasks)
        If NewRec Then
            Dim dv As DataRowView = CType(bsSafetyTasks.AddNew(), DataRowView)
            dv("StartDate") = Today
            dv("DueDate") = Today
            dv("Completed") = False
            dv("HasWork") = False
            ' New tasks start as Normal priority (1) and Not Started (0), dated today.
            dv("Priority") = 1
            dv("Status") = 0
            ' The position is set explicitly so the bound controls show the new row.
            bsSafetyTasks.Position = bsSafetyTasks.IndexOf(dv)
            ' A new task has no saved row to delete.
            btnDelete.Enabled = False
        Else
            ' Find searches the TaskCnt column of the rows just loaded.
            bsSafetyTasks.Position = bsSafetyTasks.Find("TaskCnt", uid)
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Try
            Me.Validate()
            bsSafetyTasks.EndEdit()
            ' Update writes the new or changed row. DialogResult is set only after a successful
            ' save, so a failed save keeps the form open with its message.
            taSafetyTasks.Update(ObmeRelDataSet.SafetyTasks)
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Task", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        ' Delete writes nothing here. The Yes result tells the caller to remove the task.
        Me.DialogResult = DialogResult.Yes
    End Sub
End Class
