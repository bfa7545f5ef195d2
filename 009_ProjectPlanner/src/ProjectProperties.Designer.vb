<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectProperties
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectProperties))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txTitle = New DevExpress.XtraEditors.TextEdit()
        Me.grpProjectType = New DevExpress.XtraEditors.GroupControl()
        Me.cboProjectType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.grpHourly = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboEndTimes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboStartTimes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.grpDays = New DevExpress.XtraEditors.GroupControl()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.grpProjectNotes = New DevExpress.XtraEditors.GroupControl()
        Me.txNotes = New System.Windows.Forms.TextBox()
        CType(Me.txTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpProjectType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProjectType.SuspendLayout()
        CType(Me.cboProjectType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpHourly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHourly.SuspendLayout()
        CType(Me.cboEndTimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartTimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDays.SuspendLayout()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpProjectNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProjectNotes.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(21, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Project Title:"
        '
        'txTitle
        '
        Me.txTitle.Location = New System.Drawing.Point(112, 22)
        Me.txTitle.Name = "txTitle"
        Me.txTitle.Size = New System.Drawing.Size(259, 20)
        Me.txTitle.TabIndex = 1
        '
        'grpProjectType
        '
        Me.grpProjectType.Controls.Add(Me.cboProjectType)
        Me.grpProjectType.Controls.Add(Me.LabelControl2)
        Me.grpProjectType.Location = New System.Drawing.Point(12, 61)
        Me.grpProjectType.Name = "grpProjectType"
        Me.grpProjectType.Size = New System.Drawing.Size(383, 79)
        Me.grpProjectType.TabIndex = 2
        Me.grpProjectType.Text = "Project Type"
        '
        'cboProjectType
        '
        Me.cboProjectType.EditValue = "Multiple Days Project"
        Me.cboProjectType.Location = New System.Drawing.Point(134, 37)
        Me.cboProjectType.Name = "cboProjectType"
        Me.cboProjectType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProjectType.Properties.Items.AddRange(New Object() {"Single Day (Timed Project)", "Multiple Days Project", "Multiple Days (Hide Weekends)"})
        Me.cboProjectType.Size = New System.Drawing.Size(184, 20)
        Me.cboProjectType.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(38, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Project Type:"
        '
        'grpHourly
        '
        Me.grpHourly.Controls.Add(Me.LabelControl4)
        Me.grpHourly.Controls.Add(Me.cboEndTimes)
        Me.grpHourly.Controls.Add(Me.LabelControl3)
        Me.grpHourly.Controls.Add(Me.cboStartTimes)
        Me.grpHourly.Enabled = False
        Me.grpHourly.Location = New System.Drawing.Point(14, 146)
        Me.grpHourly.Name = "grpHourly"
        Me.grpHourly.Size = New System.Drawing.Size(383, 73)
        Me.grpHourly.TabIndex = 3
        Me.grpHourly.Text = "Single Day - Time Span Settings"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(201, 35)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "End Time:"
        '
        'cboEndTimes
        '
        Me.cboEndTimes.EditValue = " 5:30 PM"
        Me.cboEndTimes.Location = New System.Drawing.Point(277, 32)
        Me.cboEndTimes.Name = "cboEndTimes"
        Me.cboEndTimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndTimes.Properties.Items.AddRange(New Object() {"12:00 AM", "12:30 AM", " 1:00 AM", " 1:30 AM", " 2:00 AM", " 2:30 AM", " 3:00 AM", " 3:30 AM", " 4:00 AM", " 4:30 AM", " 5:00 AM", " 5:30 AM", " 6:00 AM", " 6:30 AM", " 7:00 AM", " 7:30 AM", " 8:00 AM", " 8:30 AM", " 9:00 AM", " 9:30 AM", "10:00 AM", "10:30 AM", "11:00 AM", "11:30 AM", "12:00 PM", "12:30 PM", " 1:00 PM", " 1:30 PM", " 2:00 PM", " 2:30 PM", " 3:00 PM", " 3:30 PM", " 4:00 PM", " 4:30 PM", " 5:00 PM", " 5:30 PM", " 6:00 PM", " 6:30 PM", " 7:00 PM", " 7:30 PM", " 8:00 PM", " 8:30 PM", " 9:00 PM", " 9:30 PM", "10:00 PM", "10:30 PM", "11:00 PM", "11:30 PM"})
        Me.cboEndTimes.Size = New System.Drawing.Size(90, 20)
        Me.cboEndTimes.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 35)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Start Time:"
        '
        'cboStartTimes
        '
        Me.cboStartTimes.EditValue = " 6:00 AM"
        Me.cboStartTimes.Location = New System.Drawing.Point(85, 32)
        Me.cboStartTimes.Name = "cboStartTimes"
        Me.cboStartTimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStartTimes.Properties.Items.AddRange(New Object() {"12:00 AM", "12:30 AM", " 1:00 AM", " 1:30 AM", " 2:00 AM", " 2:30 AM", " 3:00 AM", " 3:30 AM", " 4:00 AM", " 4:30 AM", " 5:00 AM", " 5:30 AM", " 6:00 AM", " 6:30 AM", " 7:00 AM", " 7:30 AM", " 8:00 AM", " 8:30 AM", " 9:00 AM", " 9:30 AM", "10:00 AM", "10:30 AM", "11:00 AM", "11:30 AM", "12:00 PM", "12:30 PM", " 1:00 PM", " 1:30 PM", " 2:00 PM", " 2:30 PM", " 3:00 PM", " 3:30 PM", " 4:00 PM", " 4:30 PM", " 5:00 PM", " 5:30 PM", " 6:00 PM", " 6:30 PM", " 7:00 PM", " 7:30 PM", " 8:00 PM", " 8:30 PM", " 9:00 PM", " 9:30 PM", "10:00 PM", "10:30 PM", "11:00 PM", "11:30 PM"})
        Me.cboStartTimes.Size = New System.Drawing.Size(90, 20)
        Me.cboStartTimes.TabIndex = 0
        '
        'grpDays
        '
        Me.grpDays.Controls.Add(Me.dateEnd)
        Me.grpDays.Controls.Add(Me.LabelControl6)
        Me.grpDays.Controls.Add(Me.dateStart)
        Me.grpDays.Controls.Add(Me.LabelControl5)
        Me.grpDays.Location = New System.Drawing.Point(14, 225)
        Me.grpDays.Name = "grpDays"
        Me.grpDays.Size = New System.Drawing.Size(383, 77)
        Me.grpDays.TabIndex = 4
        Me.grpDays.Text = "Multiple Days - Day Span Settings"
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(276, 35)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEnd.Size = New System.Drawing.Size(91, 20)
        Me.dateEnd.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(201, 38)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "End Date:"
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(84, 35)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateStart.Size = New System.Drawing.Size(91, 20)
        Me.dateStart.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(15, 38)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Start Date:"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.largeImages
        Me.btnAccept.Location = New System.Drawing.Point(60, 419)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(89, 38)
        Me.btnAccept.TabIndex = 5
        Me.btnAccept.Text = "Accept"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(1, "BO_Validation_32x32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.largeImages
        Me.btnCancel.Location = New System.Drawing.Point(254, 419)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(89, 38)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'grpProjectNotes
        '
        Me.grpProjectNotes.Controls.Add(Me.txNotes)
        Me.grpProjectNotes.Location = New System.Drawing.Point(14, 318)
        Me.grpProjectNotes.Name = "grpProjectNotes"
        Me.grpProjectNotes.Size = New System.Drawing.Size(381, 83)
        Me.grpProjectNotes.TabIndex = 7
        Me.grpProjectNotes.Text = "Project Notes"
        '
        'txNotes
        '
        Me.txNotes.Location = New System.Drawing.Point(15, 26)
        Me.txNotes.MaxLength = 200
        Me.txNotes.Multiline = True
        Me.txNotes.Name = "txNotes"
        Me.txNotes.Size = New System.Drawing.Size(351, 41)
        Me.txNotes.TabIndex = 0
        '
        'ProjectProperties
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(409, 469)
        Me.Controls.Add(Me.grpProjectNotes)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.grpDays)
        Me.Controls.Add(Me.grpHourly)
        Me.Controls.Add(Me.grpProjectType)
        Me.Controls.Add(Me.txTitle)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ProjectProperties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project Properties"
        CType(Me.txTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpProjectType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProjectType.ResumeLayout(False)
        Me.grpProjectType.PerformLayout()
        CType(Me.cboProjectType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpHourly, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHourly.ResumeLayout(False)
        Me.grpHourly.PerformLayout()
        CType(Me.cboEndTimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartTimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDays.ResumeLayout(False)
        Me.grpDays.PerformLayout()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpProjectNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProjectNotes.ResumeLayout(False)
        Me.grpProjectNotes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpProjectType As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpHourly As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboProjectType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpDays As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboStartTimes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEndTimes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpProjectNotes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txNotes As System.Windows.Forms.TextBox
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
End Class
