<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHRTraining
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHRTraining))
        Me.lblType = New System.Windows.Forms.Label()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectEmployee = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl()
        Me.btnDescription = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dateDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnCertificate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCertificate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnInsititution = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInsititution = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dateRenewal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmployGuid = New DevExpress.XtraEditors.LabelControl()
        Me.btnSchedule = New DevExpress.XtraEditors.SimpleButton()
        Me.bsHRActivities = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New Employees.MCMainDataSet()
        Me.taHRActivities = New Employees.MCMainDataSetTableAdapters.HRActivitiesTableAdapter()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertificate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInsititution.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateRenewal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateRenewal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblType.Location = New System.Drawing.Point(12, 9)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(284, 29)
        Me.lblType.TabIndex = 26
        Me.lblType.Text = "       Employee Training"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.largeImages.Images.SetKeyName(2, "virtual_course_32h.png")
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.largeImages
        Me.btnOK.Location = New System.Drawing.Point(56, 300)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(78, 31)
        Me.btnOK.TabIndex = 27
        Me.btnOK.Text = "Accept "
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.largeImages
        Me.btnCancel.Location = New System.Drawing.Point(283, 300)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 31)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        '
        'btnSelectEmployee
        '
        Me.btnSelectEmployee.Location = New System.Drawing.Point(313, 62)
        Me.btnSelectEmployee.Name = "btnSelectEmployee"
        Me.btnSelectEmployee.Size = New System.Drawing.Size(91, 23)
        Me.btnSelectEmployee.TabIndex = 31
        Me.btnSelectEmployee.Text = "Select"
        '
        'txtEmployee
        '
        Me.txtEmployee.Location = New System.Drawing.Point(104, 65)
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Properties.ReadOnly = True
        Me.txtEmployee.Size = New System.Drawing.Size(192, 20)
        Me.txtEmployee.TabIndex = 30
        '
        'lblEmployee
        '
        Me.lblEmployee.Location = New System.Drawing.Point(16, 68)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(46, 13)
        Me.lblEmployee.TabIndex = 29
        Me.lblEmployee.Text = "Employee"
        '
        'btnDescription
        '
        Me.btnDescription.Location = New System.Drawing.Point(313, 97)
        Me.btnDescription.Name = "btnDescription"
        Me.btnDescription.Size = New System.Drawing.Size(91, 23)
        Me.btnDescription.TabIndex = 34
        Me.btnDescription.Text = "Select"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(104, 100)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.MaxLength = 30
        Me.txtDescription.Size = New System.Drawing.Size(192, 20)
        Me.txtDescription.TabIndex = 33
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 103)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl1.TabIndex = 32
        Me.LabelControl1.Text = "Description"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 135)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl2.TabIndex = 35
        Me.LabelControl2.Text = "Date"
        '
        'dateDate
        '
        Me.dateDate.EditValue = Nothing
        Me.dateDate.Location = New System.Drawing.Point(104, 135)
        Me.dateDate.Name = "dateDate"
        Me.dateDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateDate.Size = New System.Drawing.Size(100, 20)
        Me.dateDate.TabIndex = 36
        '
        'btnCertificate
        '
        Me.btnCertificate.Location = New System.Drawing.Point(313, 169)
        Me.btnCertificate.Name = "btnCertificate"
        Me.btnCertificate.Size = New System.Drawing.Size(91, 23)
        Me.btnCertificate.TabIndex = 39
        Me.btnCertificate.Text = "Select"
        '
        'txtCertificate
        '
        Me.txtCertificate.Location = New System.Drawing.Point(104, 172)
        Me.txtCertificate.Name = "txtCertificate"
        Me.txtCertificate.Properties.MaxLength = 30
        Me.txtCertificate.Size = New System.Drawing.Size(192, 20)
        Me.txtCertificate.TabIndex = 38
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(17, 175)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl3.TabIndex = 37
        Me.LabelControl3.Text = "Certificate"
        '
        'btnInsititution
        '
        Me.btnInsititution.Location = New System.Drawing.Point(313, 205)
        Me.btnInsititution.Name = "btnInsititution"
        Me.btnInsititution.Size = New System.Drawing.Size(91, 23)
        Me.btnInsititution.TabIndex = 42
        Me.btnInsititution.Text = "Select"
        '
        'txtInsititution
        '
        Me.txtInsititution.Location = New System.Drawing.Point(104, 208)
        Me.txtInsititution.Name = "txtInsititution"
        Me.txtInsititution.Properties.MaxLength = 30
        Me.txtInsititution.Size = New System.Drawing.Size(192, 20)
        Me.txtInsititution.TabIndex = 41
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(16, 211)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl4.TabIndex = 40
        Me.LabelControl4.Text = "Insititution"
        '
        'dateRenewal
        '
        Me.dateRenewal.EditValue = Nothing
        Me.dateRenewal.Location = New System.Drawing.Point(104, 245)
        Me.dateRenewal.Name = "dateRenewal"
        Me.dateRenewal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateRenewal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateRenewal.Size = New System.Drawing.Size(100, 20)
        Me.dateRenewal.TabIndex = 44
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(17, 245)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 43
        Me.LabelControl5.Text = "Renewal Date"
        '
        'lblEmployGuid
        '
        Me.lblEmployGuid.Location = New System.Drawing.Point(137, 408)
        Me.lblEmployGuid.Name = "lblEmployGuid"
        Me.lblEmployGuid.Size = New System.Drawing.Size(65, 13)
        Me.lblEmployGuid.TabIndex = 45
        Me.lblEmployGuid.Text = "lblEmployGuid"
        '
        'btnSchedule
        '
        Me.btnSchedule.Location = New System.Drawing.Point(313, 242)
        Me.btnSchedule.Name = "btnSchedule"
        Me.btnSchedule.Size = New System.Drawing.Size(91, 23)
        Me.btnSchedule.TabIndex = 46
        Me.btnSchedule.Text = "Schedule"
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
        'frmHRTraining
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(421, 345)
        Me.Controls.Add(Me.btnSchedule)
        Me.Controls.Add(Me.lblEmployGuid)
        Me.Controls.Add(Me.dateRenewal)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.btnInsititution)
        Me.Controls.Add(Me.txtInsititution)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.btnCertificate)
        Me.Controls.Add(Me.txtCertificate)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.dateDate)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnDescription)
        Me.Controls.Add(Me.txtDescription)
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
        Me.Name = "frmHRTraining"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Training Record"
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertificate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInsititution.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateRenewal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateRenewal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHRActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnSelectEmployee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmployee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDescription As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnCertificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCertificate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnInsititution As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInsititution As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateRenewal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmployGuid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSchedule As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsHRActivities As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Employees.MCMainDataSet
    Friend WithEvents taHRActivities As Employees.MCMainDataSetTableAdapters.HRActivitiesTableAdapter
End Class
