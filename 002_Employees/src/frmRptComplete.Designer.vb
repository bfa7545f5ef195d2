<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptComplete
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptComplete))
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblReportTitle = New DevExpress.XtraEditors.LabelControl()
        Me.txtReportTitle = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.ckTraining = New DevExpress.XtraEditors.CheckEdit()
        Me.ckDependants = New DevExpress.XtraEditors.CheckEdit()
        Me.ckInsurance = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFinancial = New DevExpress.XtraEditors.CheckEdit()
        Me.ckSercurity = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPayroll = New DevExpress.XtraEditors.CheckEdit()
        Me.ckUserFields = New DevExpress.XtraEditors.CheckEdit()
        Me.ckEmergency = New DevExpress.XtraEditors.CheckEdit()
        Me.ckAddress = New DevExpress.XtraEditors.CheckEdit()
        Me.ckTelephone = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.txtReportTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ckTraining.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckDependants.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckInsurance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFinancial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckSercurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPayroll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUserFields.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckEmergency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(56, 416)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 30
        Me.btnAccept.Text = "Accept"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Comprehensive32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(363, 29)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "      Comprehensive Employee"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(250, 416)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(25, 58)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(56, 13)
        Me.lblReportTitle.TabIndex = 32
        Me.lblReportTitle.Text = "Report Title"
        '
        'txtReportTitle
        '
        Me.txtReportTitle.EditValue = "Comprehensive Employee"
        Me.txtReportTitle.Location = New System.Drawing.Point(119, 50)
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(255, 20)
        Me.txtReportTitle.TabIndex = 33
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnSelectAll)
        Me.GroupControl1.Controls.Add(Me.ckTraining)
        Me.GroupControl1.Controls.Add(Me.ckDependants)
        Me.GroupControl1.Controls.Add(Me.ckInsurance)
        Me.GroupControl1.Controls.Add(Me.ckFinancial)
        Me.GroupControl1.Controls.Add(Me.ckSercurity)
        Me.GroupControl1.Controls.Add(Me.ckPayroll)
        Me.GroupControl1.Controls.Add(Me.ckUserFields)
        Me.GroupControl1.Controls.Add(Me.ckEmergency)
        Me.GroupControl1.Controls.Add(Me.ckAddress)
        Me.GroupControl1.Controls.Add(Me.ckTelephone)
        Me.GroupControl1.Location = New System.Drawing.Point(27, 88)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(347, 313)
        Me.GroupControl1.TabIndex = 34
        Me.GroupControl1.Text = "Report Elements to Include"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(117, 280)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(95, 20)
        Me.btnSelectAll.TabIndex = 10
        Me.btnSelectAll.Text = "Select All"
        '
        'ckTraining
        '
        Me.ckTraining.Location = New System.Drawing.Point(54, 256)
        Me.ckTraining.Name = "ckTraining"
        Me.ckTraining.Properties.Caption = "Training Information"
        Me.ckTraining.Size = New System.Drawing.Size(195, 15)
        Me.ckTraining.TabIndex = 9
        '
        'ckDependants
        '
        Me.ckDependants.Location = New System.Drawing.Point(54, 232)
        Me.ckDependants.Name = "ckDependants"
        Me.ckDependants.Properties.Caption = "Dependants Information"
        Me.ckDependants.Size = New System.Drawing.Size(195, 15)
        Me.ckDependants.TabIndex = 8
        '
        'ckInsurance
        '
        Me.ckInsurance.Location = New System.Drawing.Point(54, 208)
        Me.ckInsurance.Name = "ckInsurance"
        Me.ckInsurance.Properties.Caption = "Insurance Options"
        Me.ckInsurance.Size = New System.Drawing.Size(195, 15)
        Me.ckInsurance.TabIndex = 7
        '
        'ckFinancial
        '
        Me.ckFinancial.Location = New System.Drawing.Point(54, 184)
        Me.ckFinancial.Name = "ckFinancial"
        Me.ckFinancial.Properties.Caption = "Financial Options"
        Me.ckFinancial.Size = New System.Drawing.Size(195, 15)
        Me.ckFinancial.TabIndex = 6
        '
        'ckSercurity
        '
        Me.ckSercurity.Location = New System.Drawing.Point(54, 160)
        Me.ckSercurity.Name = "ckSercurity"
        Me.ckSercurity.Properties.Caption = "Security Information"
        Me.ckSercurity.Size = New System.Drawing.Size(195, 15)
        Me.ckSercurity.TabIndex = 5
        '
        'ckPayroll
        '
        Me.ckPayroll.Location = New System.Drawing.Point(54, 136)
        Me.ckPayroll.Name = "ckPayroll"
        Me.ckPayroll.Properties.Caption = "Payroll Information"
        Me.ckPayroll.Size = New System.Drawing.Size(195, 15)
        Me.ckPayroll.TabIndex = 4
        '
        'ckUserFields
        '
        Me.ckUserFields.Location = New System.Drawing.Point(54, 112)
        Me.ckUserFields.Name = "ckUserFields"
        Me.ckUserFields.Properties.Caption = "User Defined Fields"
        Me.ckUserFields.Size = New System.Drawing.Size(195, 15)
        Me.ckUserFields.TabIndex = 3
        '
        'ckEmergency
        '
        Me.ckEmergency.Location = New System.Drawing.Point(54, 88)
        Me.ckEmergency.Name = "ckEmergency"
        Me.ckEmergency.Properties.Caption = "Emergency Contact Information"
        Me.ckEmergency.Size = New System.Drawing.Size(195, 15)
        Me.ckEmergency.TabIndex = 2
        '
        'ckAddress
        '
        Me.ckAddress.Location = New System.Drawing.Point(54, 64)
        Me.ckAddress.Name = "ckAddress"
        Me.ckAddress.Properties.Caption = "Address Information"
        Me.ckAddress.Size = New System.Drawing.Size(195, 15)
        Me.ckAddress.TabIndex = 1
        '
        'ckTelephone
        '
        Me.ckTelephone.Location = New System.Drawing.Point(54, 40)
        Me.ckTelephone.Name = "ckTelephone"
        Me.ckTelephone.Properties.Caption = "Telphone Information"
        Me.ckTelephone.Size = New System.Drawing.Size(195, 15)
        Me.ckTelephone.TabIndex = 0
        '
        'frmRptComplete
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(407, 472)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptComplete"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comprehensive Employee Report"
        CType(Me.txtReportTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ckTraining.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckDependants.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckInsurance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFinancial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSercurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPayroll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUserFields.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckEmergency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblReportTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckTraining As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckDependants As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckInsurance As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckFinancial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckSercurity As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPayroll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckUserFields As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckEmergency As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckAddress As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckTelephone As DevExpress.XtraEditors.CheckEdit
End Class
