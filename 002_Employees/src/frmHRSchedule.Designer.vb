<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHRSchedule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHRSchedule))
        Me.lblType = New System.Windows.Forms.Label
        Me.largeImages = New System.Windows.Forms.ImageList
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl
        Me.txtEmployee = New DevExpress.XtraEditors.TextEdit
        Me.btnSelectEmployee = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dateStart = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cboStartTime = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboEndTime = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.cboActivityType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtComments = New DevExpress.XtraEditors.MemoEdit
        Me.bsHRActivities = New System.Windows.Forms.BindingSource
        Me.MCMainDataSet = New Employees.MCMainDataSet
        Me.taHRActivities = New Employees.MCMainDataSetTableAdapters.HRActivitiesTableAdapter
        Me.btnSelectComments = New DevExpress.XtraEditors.SimpleButton
        Me.lblEmployGuid = New DevExpress.XtraEditors.LabelControl
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboActivityType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHRActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblType.ImageIndex = 2
        Me.lblType.ImageList = Me.largeImages
        Me.lblType.Location = New System.Drawing.Point(23, 9)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(294, 29)
        Me.lblType.TabIndex = 23
        Me.lblType.Text = "       Employee Schedule"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.largeImages.Images.SetKeyName(2, "appointment_32h.png")
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.largeImages
        Me.btnOK.Location = New System.Drawing.Point(28, 274)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(78, 31)
        Me.btnOK.TabIndex = 24
        Me.btnOK.Text = "Accept "
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.largeImages
        Me.btnCancel.Location = New System.Drawing.Point(338, 274)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 31)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        '
        'lblEmployee
        '
        Me.lblEmployee.Location = New System.Drawing.Point(28, 62)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(46, 13)
        Me.lblEmployee.TabIndex = 26
        Me.lblEmployee.Text = "Employee"
        '
        'txtEmployee
        '
        Me.txtEmployee.Location = New System.Drawing.Point(116, 59)
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Properties.ReadOnly = True
        Me.txtEmployee.Size = New System.Drawing.Size(192, 20)
        Me.txtEmployee.TabIndex = 27
        '
        'btnSelectEmployee
        '
        Me.btnSelectEmployee.Location = New System.Drawing.Point(325, 56)
        Me.btnSelectEmployee.Name = "btnSelectEmployee"
        Me.btnSelectEmployee.Size = New System.Drawing.Size(91, 23)
        Me.btnSelectEmployee.TabIndex = 28
        Me.btnSelectEmployee.Text = "Select"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(28, 94)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "Start Date"
        '
        'dateStart
        '
        Me.dateStart.EditValue = New Date(CType(0, Long))
        Me.dateStart.Location = New System.Drawing.Point(116, 91)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateStart.Size = New System.Drawing.Size(100, 20)
        Me.dateStart.TabIndex = 30
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(249, 94)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl2.TabIndex = 31
        Me.LabelControl2.Text = "Start Time"
        '
        'cboStartTime
        '
        Me.cboStartTime.Location = New System.Drawing.Point(325, 91)
        Me.cboStartTime.Name = "cboStartTime"
        Me.cboStartTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStartTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStartTime.Size = New System.Drawing.Size(91, 20)
        Me.cboStartTime.TabIndex = 32
        '
        'cboEndTime
        '
        Me.cboEndTime.Location = New System.Drawing.Point(325, 124)
        Me.cboEndTime.Name = "cboEndTime"
        Me.cboEndTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboEndTime.Size = New System.Drawing.Size(91, 20)
        Me.cboEndTime.TabIndex = 36
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(249, 127)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "End Time"
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = New Date(CType(0, Long))
        Me.dateEnd.Location = New System.Drawing.Point(116, 124)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateEnd.Size = New System.Drawing.Size(100, 20)
        Me.dateEnd.TabIndex = 34
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(28, 127)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl4.TabIndex = 33
        Me.LabelControl4.Text = "End Date"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(28, 159)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl5.TabIndex = 37
        Me.LabelControl5.Text = "Activity Type"
        '
        'cboActivityType
        '
        Me.cboActivityType.EditValue = "General"
        Me.cboActivityType.Location = New System.Drawing.Point(116, 156)
        Me.cboActivityType.Name = "cboActivityType"
        Me.cboActivityType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboActivityType.Properties.Items.AddRange(New Object() {"Training", "General", "Renewal", "Vacation", "Leave"})
        Me.cboActivityType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboActivityType.Size = New System.Drawing.Size(100, 20)
        Me.cboActivityType.TabIndex = 38
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(28, 194)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl6.TabIndex = 39
        Me.LabelControl6.Text = "Comments"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(116, 192)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(243, 55)
        Me.txtComments.TabIndex = 40
        Me.txtComments.UseOptimizedRendering = True
        '
        'bsHRActivities
        '
        Me.bsHRActivities.DataMember = "HRActivities"
        Me.bsHRActivities.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taHRActivities
        '
        Me.taHRActivities.ClearBeforeFill = True
        '
        'btnSelectComments
        '
        Me.btnSelectComments.Location = New System.Drawing.Point(365, 194)
        Me.btnSelectComments.Name = "btnSelectComments"
        Me.btnSelectComments.Size = New System.Drawing.Size(51, 23)
        Me.btnSelectComments.TabIndex = 41
        Me.btnSelectComments.Text = "Select"
        '
        'lblEmployGuid
        '
        Me.lblEmployGuid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsHRActivities, "EmployID", True))
        Me.lblEmployGuid.Location = New System.Drawing.Point(150, 354)
        Me.lblEmployGuid.Name = "lblEmployGuid"
        Me.lblEmployGuid.Size = New System.Drawing.Size(65, 13)
        Me.lblEmployGuid.TabIndex = 42
        Me.lblEmployGuid.Text = "lblEmployGuid"
        '
        'frmHRSchedule
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(449, 316)
        Me.Controls.Add(Me.lblEmployGuid)
        Me.Controls.Add(Me.btnSelectComments)
        Me.Controls.Add(Me.txtComments)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cboActivityType)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cboEndTime)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.dateEnd)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboStartTime)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dateStart)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnSelectEmployee)
        Me.Controls.Add(Me.txtEmployee)
        Me.Controls.Add(Me.lblEmployee)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHRSchedule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Employee Scheduler"
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboActivityType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHRActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEmployee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelectEmployee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStartTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboActivityType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents bsHRActivities As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Employees.MCMainDataSet
    Friend WithEvents taHRActivities As Employees.MCMainDataSetTableAdapters.HRActivitiesTableAdapter
    Friend WithEvents btnSelectComments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEmployGuid As DevExpress.XtraEditors.LabelControl
End Class
