<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptIssueStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptIssueStatus))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.groupDates = New DevExpress.XtraEditors.GroupControl()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.lblDateEnd = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblDateStart = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGroupBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblGroupBy = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboIssueTypes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblIssuesType = New DevExpress.XtraEditors.LabelControl()
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDates.SuspendLayout()
        CType(Me.dateEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboGroupBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboIssueTypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 2
        Me.Label2.ImageList = Me.LargeImages
        Me.Label2.Location = New System.Drawing.Point(11, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(303, 29)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "      Issues Status Report"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Completed_Issue_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(243, 357)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(43, 357)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "OK"
        '
        'groupDates
        '
        Me.groupDates.Controls.Add(Me.dateEnd)
        Me.groupDates.Controls.Add(Me.lblDateEnd)
        Me.groupDates.Controls.Add(Me.dateStart)
        Me.groupDates.Controls.Add(Me.lblDateStart)
        Me.groupDates.Location = New System.Drawing.Point(16, 53)
        Me.groupDates.Name = "groupDates"
        Me.groupDates.Size = New System.Drawing.Size(344, 100)
        Me.groupDates.TabIndex = 17
        Me.groupDates.Text = "Date Range"
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(203, 58)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEnd.Size = New System.Drawing.Size(114, 20)
        Me.dateEnd.TabIndex = 3
        '
        'lblDateEnd
        '
        Me.lblDateEnd.Location = New System.Drawing.Point(203, 39)
        Me.lblDateEnd.Name = "lblDateEnd"
        Me.lblDateEnd.Size = New System.Drawing.Size(54, 13)
        Me.lblDateEnd.TabIndex = 2
        Me.lblDateEnd.Text = "End Date:"
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(27, 58)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateStart.Size = New System.Drawing.Size(114, 20)
        Me.dateStart.TabIndex = 1
        '
        'lblDateStart
        '
        Me.lblDateStart.Location = New System.Drawing.Point(27, 38)
        Me.lblDateStart.Name = "lblDateStart"
        Me.lblDateStart.Size = New System.Drawing.Size(54, 13)
        Me.lblDateStart.TabIndex = 0
        Me.lblDateStart.Text = "Start Date:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cboGroupBy)
        Me.GroupControl1.Controls.Add(Me.cboStatus)
        Me.GroupControl1.Controls.Add(Me.lblGroupBy)
        Me.GroupControl1.Controls.Add(Me.lblStatus)
        Me.GroupControl1.Location = New System.Drawing.Point(16, 159)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(344, 100)
        Me.GroupControl1.TabIndex = 18
        Me.GroupControl1.Text = "Status and Grouping"
        '
        'cboGroupBy
        '
        Me.cboGroupBy.EditValue = "No Grouping"
        Me.cboGroupBy.Location = New System.Drawing.Point(193, 57)
        Me.cboGroupBy.Name = "cboGroupBy"
        Me.cboGroupBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGroupBy.Properties.Items.AddRange(New Object() {"No Grouping", "Lines", "Managers", "Assets", "Assignments"})
        Me.cboGroupBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGroupBy.Size = New System.Drawing.Size(124, 20)
        Me.cboGroupBy.TabIndex = 6
        '
        'cboStatus
        '
        Me.cboStatus.EditValue = "View All Issues"
        Me.cboStatus.Location = New System.Drawing.Point(27, 57)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"View All Issues", "Open Issues", "Closed Issues"})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(121, 20)
        Me.cboStatus.TabIndex = 5
        '
        'lblGroupBy
        '
        Me.lblGroupBy.Location = New System.Drawing.Point(193, 38)
        Me.lblGroupBy.Name = "lblGroupBy"
        Me.lblGroupBy.Size = New System.Drawing.Size(44, 13)
        Me.lblGroupBy.TabIndex = 4
        Me.lblGroupBy.Text = "Group By"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(27, 38)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(77, 13)
        Me.lblStatus.TabIndex = 3
        Me.lblStatus.Text = "Status Indicator"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboIssueTypes)
        Me.GroupControl2.Controls.Add(Me.lblIssuesType)
        Me.GroupControl2.Location = New System.Drawing.Point(16, 266)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(344, 76)
        Me.GroupControl2.TabIndex = 19
        Me.GroupControl2.Text = "Issues Types"
        '
        'cboIssueTypes
        '
        Me.cboIssueTypes.EditValue = "Maintenance Only"
        Me.cboIssueTypes.Location = New System.Drawing.Point(152, 35)
        Me.cboIssueTypes.Name = "cboIssueTypes"
        Me.cboIssueTypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIssueTypes.Properties.Items.AddRange(New Object() {"Maintenance Only", "Production Only", "Show All Issues"})
        Me.cboIssueTypes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIssueTypes.Size = New System.Drawing.Size(165, 20)
        Me.cboIssueTypes.TabIndex = 7
        '
        'lblIssuesType
        '
        Me.lblIssuesType.Location = New System.Drawing.Point(27, 38)
        Me.lblIssuesType.Name = "lblIssuesType"
        Me.lblIssuesType.Size = New System.Drawing.Size(82, 13)
        Me.lblIssuesType.TabIndex = 4
        Me.lblIssuesType.Text = "Issues to Include"
        '
        'frmRptIssueStatus
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(374, 403)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.groupDates)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptIssueStatus"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Status Report"
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDates.ResumeLayout(False)
        Me.groupDates.PerformLayout()
        CType(Me.dateEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboGroupBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.cboIssueTypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupDates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDateEnd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDateStart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblGroupBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGroupBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboIssueTypes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblIssuesType As DevExpress.XtraEditors.LabelControl
End Class
