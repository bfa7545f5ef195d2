<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskEdit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpDays = New System.Windows.Forms.GroupBox()
        Me.grpHourly = New System.Windows.Forms.GroupBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.lblEnd = New System.Windows.Forms.Label()
        Me.lblStartTime = New System.Windows.Forms.Label()
        Me.lblEndTime = New System.Windows.Forms.Label()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblAssign1 = New System.Windows.Forms.Label()
        Me.txtAssign1 = New System.Windows.Forms.TextBox()
        Me.lblAssign2 = New System.Windows.Forms.Label()
        Me.txtAssign2 = New System.Windows.Forms.TextBox()
        Me.lblAssign3 = New System.Windows.Forms.Label()
        Me.txtAssign3 = New System.Windows.Forms.TextBox()
        Me.lblNotes1 = New System.Windows.Forms.Label()
        Me.txtNotes1 = New System.Windows.Forms.TextBox()
        Me.lblNotes2 = New System.Windows.Forms.Label()
        Me.txtNotes2 = New System.Windows.Forms.TextBox()
        Me.lblGraphic = New System.Windows.Forms.Label()
        Me.lblColor = New System.Windows.Forms.Label()
        Me.dateStart = New System.Windows.Forms.DateTimePicker()
        Me.dateEnd = New System.Windows.Forms.DateTimePicker()
        Me.cboStartTimes = New System.Windows.Forms.ComboBox()
        Me.cboEndTimes = New System.Windows.Forms.ComboBox()
        Me.spinPercent = New System.Windows.Forms.NumericUpDown()
        Me.cboGraphic = New System.Windows.Forms.ComboBox()
        Me.btnColor = New System.Windows.Forms.Button()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()
        Me.grpDays.Location = New System.Drawing.Point(12, 40)
        Me.grpDays.Size = New System.Drawing.Size(210, 110)
        Me.grpDays.Name = "grpDays"
        Me.grpDays.Text = "Dates"
        Me.Controls.Add(Me.grpDays)
        Me.grpHourly.Location = New System.Drawing.Point(230, 40)
        Me.grpHourly.Size = New System.Drawing.Size(210, 110)
        Me.grpHourly.Name = "grpHourly"
        Me.grpHourly.Text = "Times"
        Me.Controls.Add(Me.grpHourly)
        Me.lblTitle.Location = New System.Drawing.Point(12, 15)
        Me.lblTitle.Size = New System.Drawing.Size(90, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "Task Title"
        Me.Controls.Add(Me.lblTitle)
        Me.txtTitle.Location = New System.Drawing.Point(110, 12)
        Me.txtTitle.Size = New System.Drawing.Size(330, 20)
        Me.txtTitle.Name = "txtTitle"
        Me.Controls.Add(Me.txtTitle)
        Me.lblStart.Location = New System.Drawing.Point(10, 25)
        Me.lblStart.Size = New System.Drawing.Size(60, 20)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Text = "Start"
        Me.grpDays.Controls.Add(Me.lblStart)
        Me.lblEnd.Location = New System.Drawing.Point(10, 55)
        Me.lblEnd.Size = New System.Drawing.Size(60, 20)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Text = "Finish"
        Me.grpDays.Controls.Add(Me.lblEnd)
        Me.lblStartTime.Location = New System.Drawing.Point(10, 25)
        Me.lblStartTime.Size = New System.Drawing.Size(60, 20)
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Text = "Start"
        Me.grpHourly.Controls.Add(Me.lblStartTime)
        Me.lblEndTime.Location = New System.Drawing.Point(10, 55)
        Me.lblEndTime.Size = New System.Drawing.Size(60, 20)
        Me.lblEndTime.Name = "lblEndTime"
        Me.lblEndTime.Text = "Finish"
        Me.grpHourly.Controls.Add(Me.lblEndTime)
        Me.lblPercent.Location = New System.Drawing.Point(12, 160)
        Me.lblPercent.Size = New System.Drawing.Size(90, 20)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Text = "Percent Done"
        Me.Controls.Add(Me.lblPercent)
        Me.lblAssign1.Location = New System.Drawing.Point(12, 190)
        Me.lblAssign1.Size = New System.Drawing.Size(90, 20)
        Me.lblAssign1.Name = "lblAssign1"
        Me.lblAssign1.Text = "Assignment 1"
        Me.Controls.Add(Me.lblAssign1)
        Me.txtAssign1.Location = New System.Drawing.Point(110, 187)
        Me.txtAssign1.Size = New System.Drawing.Size(330, 20)
        Me.txtAssign1.Name = "txtAssign1"
        Me.Controls.Add(Me.txtAssign1)
        Me.lblAssign2.Location = New System.Drawing.Point(12, 215)
        Me.lblAssign2.Size = New System.Drawing.Size(90, 20)
        Me.lblAssign2.Name = "lblAssign2"
        Me.lblAssign2.Text = "Assignment 2"
        Me.Controls.Add(Me.lblAssign2)
        Me.txtAssign2.Location = New System.Drawing.Point(110, 212)
        Me.txtAssign2.Size = New System.Drawing.Size(330, 20)
        Me.txtAssign2.Name = "txtAssign2"
        Me.Controls.Add(Me.txtAssign2)
        Me.lblAssign3.Location = New System.Drawing.Point(12, 240)
        Me.lblAssign3.Size = New System.Drawing.Size(90, 20)
        Me.lblAssign3.Name = "lblAssign3"
        Me.lblAssign3.Text = "Assignment 3"
        Me.Controls.Add(Me.lblAssign3)
        Me.txtAssign3.Location = New System.Drawing.Point(110, 237)
        Me.txtAssign3.Size = New System.Drawing.Size(330, 20)
        Me.txtAssign3.Name = "txtAssign3"
        Me.Controls.Add(Me.txtAssign3)
        Me.lblNotes1.Location = New System.Drawing.Point(12, 268)
        Me.lblNotes1.Size = New System.Drawing.Size(90, 20)
        Me.lblNotes1.Name = "lblNotes1"
        Me.lblNotes1.Text = "Task Notes"
        Me.Controls.Add(Me.lblNotes1)
        Me.txtNotes1.Location = New System.Drawing.Point(110, 265)
        Me.txtNotes1.Size = New System.Drawing.Size(330, 45)
        Me.txtNotes1.Name = "txtNotes1"
        Me.Controls.Add(Me.txtNotes1)
        Me.lblNotes2.Location = New System.Drawing.Point(12, 318)
        Me.lblNotes2.Size = New System.Drawing.Size(95, 20)
        Me.lblNotes2.Name = "lblNotes2"
        Me.lblNotes2.Text = "Completion Notes"
        Me.Controls.Add(Me.lblNotes2)
        Me.txtNotes2.Location = New System.Drawing.Point(110, 315)
        Me.txtNotes2.Size = New System.Drawing.Size(330, 45)
        Me.txtNotes2.Name = "txtNotes2"
        Me.Controls.Add(Me.txtNotes2)
        Me.lblGraphic.Location = New System.Drawing.Point(12, 372)
        Me.lblGraphic.Size = New System.Drawing.Size(90, 20)
        Me.lblGraphic.Name = "lblGraphic"
        Me.lblGraphic.Text = "Symbol"
        Me.Controls.Add(Me.lblGraphic)
        Me.lblColor.Location = New System.Drawing.Point(250, 372)
        Me.lblColor.Size = New System.Drawing.Size(60, 20)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Text = "Bar Colour"
        Me.Controls.Add(Me.lblColor)
        Me.dateStart.Location = New System.Drawing.Point(70, 22)
        Me.dateStart.Size = New System.Drawing.Size(125, 20)
        Me.dateStart.Name = "dateStart"
        Me.grpDays.Controls.Add(Me.dateStart)
        Me.dateEnd.Location = New System.Drawing.Point(70, 52)
        Me.dateEnd.Size = New System.Drawing.Size(125, 20)
        Me.dateEnd.Name = "dateEnd"
        Me.grpDays.Controls.Add(Me.dateEnd)
        Me.cboStartTimes.Location = New System.Drawing.Point(70, 22)
        Me.cboStartTimes.Size = New System.Drawing.Size(125, 20)
        Me.cboStartTimes.Name = "cboStartTimes"
        Me.grpHourly.Controls.Add(Me.cboStartTimes)
        Me.cboEndTimes.Location = New System.Drawing.Point(70, 52)
        Me.cboEndTimes.Size = New System.Drawing.Size(125, 20)
        Me.cboEndTimes.Name = "cboEndTimes"
        Me.grpHourly.Controls.Add(Me.cboEndTimes)
        Me.spinPercent.Location = New System.Drawing.Point(110, 157)
        Me.spinPercent.Size = New System.Drawing.Size(70, 20)
        Me.spinPercent.Name = "spinPercent"
        Me.Controls.Add(Me.spinPercent)
        Me.cboGraphic.Location = New System.Drawing.Point(110, 369)
        Me.cboGraphic.Size = New System.Drawing.Size(130, 20)
        Me.cboGraphic.Name = "cboGraphic"
        Me.Controls.Add(Me.cboGraphic)
        Me.btnColor.Location = New System.Drawing.Point(320, 367)
        Me.btnColor.Size = New System.Drawing.Size(120, 24)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Text = ""
        Me.Controls.Add(Me.btnColor)
        Me.btnAccept.Location = New System.Drawing.Point(110, 405)
        Me.btnAccept.Size = New System.Drawing.Size(95, 30)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Text = "Accept"
        Me.Controls.Add(Me.btnAccept)
        Me.btnCancel.Location = New System.Drawing.Point(345, 405)
        Me.btnCancel.Size = New System.Drawing.Size(95, 30)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "Cancel"
        Me.Controls.Add(Me.btnCancel)
        Me.dateStart.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.cboStartTimes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEndTimes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGraphic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStartTimes.Items.AddRange(New Object() {"12:00 AM", "12:30 AM", " 1:00 AM", " 1:30 AM", " 2:00 AM", " 2:30 AM", " 3:00 AM", " 3:30 AM", " 4:00 AM", " 4:30 AM", " 5:00 AM", " 5:30 AM", " 6:00 AM", " 6:30 AM", " 7:00 AM", " 7:30 AM", " 8:00 AM", " 8:30 AM", " 9:00 AM", " 9:30 AM", "10:00 AM", "10:30 AM", "11:00 AM", "11:30 AM", "12:00 PM", "12:30 PM", " 1:00 PM", " 1:30 PM", " 2:00 PM", " 2:30 PM", " 3:00 PM", " 3:30 PM", " 4:00 PM", " 4:30 PM", " 5:00 PM", " 5:30 PM", " 6:00 PM", " 6:30 PM", " 7:00 PM", " 7:30 PM", " 8:00 PM", " 8:30 PM", " 9:00 PM", " 9:30 PM", "10:00 PM", "10:30 PM", "11:00 PM", "11:30 PM"})
        Me.cboEndTimes.Items.AddRange(New Object() {"12:00 AM", "12:30 AM", " 1:00 AM", " 1:30 AM", " 2:00 AM", " 2:30 AM", " 3:00 AM", " 3:30 AM", " 4:00 AM", " 4:30 AM", " 5:00 AM", " 5:30 AM", " 6:00 AM", " 6:30 AM", " 7:00 AM", " 7:30 AM", " 8:00 AM", " 8:30 AM", " 9:00 AM", " 9:30 AM", "10:00 AM", "10:30 AM", "11:00 AM", "11:30 AM", "12:00 PM", "12:30 PM", " 1:00 PM", " 1:30 PM", " 2:00 PM", " 2:30 PM", " 3:00 PM", " 3:30 PM", " 4:00 PM", " 4:30 PM", " 5:00 PM", " 5:30 PM", " 6:00 PM", " 6:30 PM", " 7:00 PM", " 7:30 PM", " 8:00 PM", " 8:30 PM", " 9:00 PM", " 9:30 PM", "10:00 PM", "10:30 PM", "11:00 PM", "11:30 PM"})
        Me.spinPercent.Maximum = New Decimal(100)
        Me.txtNotes1.Multiline = True
        Me.txtNotes2.Multiline = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'TaskEdit
        '
        Me.AcceptButton = Me.btnAccept
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(455, 450)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TaskEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Task"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents grpDays As System.Windows.Forms.GroupBox
    Friend WithEvents grpHourly As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents lblStartTime As System.Windows.Forms.Label
    Friend WithEvents lblEndTime As System.Windows.Forms.Label
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents lblAssign1 As System.Windows.Forms.Label
    Friend WithEvents txtAssign1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAssign2 As System.Windows.Forms.Label
    Friend WithEvents txtAssign2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAssign3 As System.Windows.Forms.Label
    Friend WithEvents txtAssign3 As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes1 As System.Windows.Forms.Label
    Friend WithEvents txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes2 As System.Windows.Forms.Label
    Friend WithEvents txtNotes2 As System.Windows.Forms.TextBox
    Friend WithEvents lblGraphic As System.Windows.Forms.Label
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents dateStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboStartTimes As System.Windows.Forms.ComboBox
    Friend WithEvents cboEndTimes As System.Windows.Forms.ComboBox
    Friend WithEvents spinPercent As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboGraphic As System.Windows.Forms.ComboBox
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
