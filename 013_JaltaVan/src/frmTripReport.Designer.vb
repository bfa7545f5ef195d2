<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTripReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTripReport))
        Me.grpAsset = New DevExpress.XtraEditors.GroupControl()
        Me.btnUseAllAssets = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAsset = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAssetName = New DevExpress.XtraEditors.TextEdit()
        Me.grpEmployee = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllEmployees = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectEmployee = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.grpDates = New DevExpress.XtraEditors.GroupControl()
        Me.ckAllDates = New DevExpress.XtraEditors.CheckEdit()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.lblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.grpDesignation = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllDesignations = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectDesignation = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDesignation = New DevExpress.XtraEditors.TextEdit()
        Me.grpProjects = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllProjects = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectProject = New DevExpress.XtraEditors.SimpleButton()
        Me.txtProject = New DevExpress.XtraEditors.TextEdit()
        Me.grpPurpose = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllPurpose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectPurpose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPurpose = New DevExpress.XtraEditors.TextEdit()
        CType(Me.grpAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAsset.SuspendLayout()
        CType(Me.txtAssetName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEmployee.SuspendLayout()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDates.SuspendLayout()
        CType(Me.ckAllDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDesignation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDesignation.SuspendLayout()
        CType(Me.txtDesignation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProjects.SuspendLayout()
        CType(Me.txtProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPurpose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPurpose.SuspendLayout()
        CType(Me.txtPurpose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpAsset
        '
        Me.grpAsset.Controls.Add(Me.btnUseAllAssets)
        Me.grpAsset.Controls.Add(Me.btnSelectAsset)
        Me.grpAsset.Controls.Add(Me.txtAssetName)
        Me.grpAsset.Location = New System.Drawing.Point(15, 15)
        Me.grpAsset.Name = "grpAsset"
        Me.grpAsset.Size = New System.Drawing.Size(334, 98)
        Me.grpAsset.TabIndex = 0
        Me.grpAsset.Text = "Asset Assignment"
        '
        'btnUseAllAssets
        '
        Me.btnUseAllAssets.Location = New System.Drawing.Point(18, 68)
        Me.btnUseAllAssets.Name = "btnUseAllAssets"
        Me.btnUseAllAssets.Size = New System.Drawing.Size(79, 18)
        Me.btnUseAllAssets.TabIndex = 2
        Me.btnUseAllAssets.Text = "Use All"
        '
        'btnSelectAsset
        '
        Me.btnSelectAsset.Location = New System.Drawing.Point(258, 41)
        Me.btnSelectAsset.Name = "btnSelectAsset"
        Me.btnSelectAsset.Size = New System.Drawing.Size(65, 16)
        Me.btnSelectAsset.TabIndex = 1
        Me.btnSelectAsset.Text = "Select"
        '
        'txtAssetName
        '
        Me.txtAssetName.EditValue = "Use All"
        Me.txtAssetName.Location = New System.Drawing.Point(18, 37)
        Me.txtAssetName.Name = "txtAssetName"
        Me.txtAssetName.Properties.ReadOnly = True
        Me.txtAssetName.Size = New System.Drawing.Size(216, 20)
        Me.txtAssetName.TabIndex = 0
        '
        'grpEmployee
        '
        Me.grpEmployee.Controls.Add(Me.btnAllEmployees)
        Me.grpEmployee.Controls.Add(Me.btnSelectEmployee)
        Me.grpEmployee.Controls.Add(Me.txtEmployee)
        Me.grpEmployee.Location = New System.Drawing.Point(17, 119)
        Me.grpEmployee.Name = "grpEmployee"
        Me.grpEmployee.Size = New System.Drawing.Size(332, 98)
        Me.grpEmployee.TabIndex = 1
        Me.grpEmployee.Text = "Employee Assignment"
        '
        'btnAllEmployees
        '
        Me.btnAllEmployees.Location = New System.Drawing.Point(16, 68)
        Me.btnAllEmployees.Name = "btnAllEmployees"
        Me.btnAllEmployees.Size = New System.Drawing.Size(79, 18)
        Me.btnAllEmployees.TabIndex = 5
        Me.btnAllEmployees.Text = "Use All"
        '
        'btnSelectEmployee
        '
        Me.btnSelectEmployee.Location = New System.Drawing.Point(256, 41)
        Me.btnSelectEmployee.Name = "btnSelectEmployee"
        Me.btnSelectEmployee.Size = New System.Drawing.Size(65, 16)
        Me.btnSelectEmployee.TabIndex = 4
        Me.btnSelectEmployee.Text = "Select"
        '
        'txtEmployee
        '
        Me.txtEmployee.EditValue = "Use All"
        Me.txtEmployee.Location = New System.Drawing.Point(16, 37)
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Properties.ReadOnly = True
        Me.txtEmployee.Size = New System.Drawing.Size(216, 20)
        Me.txtEmployee.TabIndex = 3
        '
        'grpDates
        '
        Me.grpDates.Controls.Add(Me.ckAllDates)
        Me.grpDates.Controls.Add(Me.dateEnd)
        Me.grpDates.Controls.Add(Me.lblEndDate)
        Me.grpDates.Controls.Add(Me.dateStart)
        Me.grpDates.Controls.Add(Me.lblStartDate)
        Me.grpDates.Location = New System.Drawing.Point(362, 223)
        Me.grpDates.Name = "grpDates"
        Me.grpDates.Size = New System.Drawing.Size(332, 98)
        Me.grpDates.TabIndex = 2
        Me.grpDates.Text = "Trips Date Ranges"
        '
        'ckAllDates
        '
        Me.ckAllDates.Location = New System.Drawing.Point(16, 66)
        Me.ckAllDates.Name = "ckAllDates"
        Me.ckAllDates.Properties.Caption = "Use All Dates"
        Me.ckAllDates.Size = New System.Drawing.Size(110, 19)
        Me.ckAllDates.TabIndex = 4
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(238, 34)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.dateEnd.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.dateEnd.Size = New System.Drawing.Size(83, 20)
        Me.dateEnd.TabIndex = 3
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(182, 37)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(50, 13)
        Me.lblEndDate.TabIndex = 2
        Me.lblEndDate.Text = "End Date"
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(93, 34)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.dateStart.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.dateStart.Size = New System.Drawing.Size(83, 20)
        Me.dateStart.TabIndex = 1
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(16, 35)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(50, 13)
        Me.lblStartDate.TabIndex = 0
        Me.lblStartDate.Text = "Start Date"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Work_Sort_Same_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(504, 338)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 39)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(107, 338)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(90, 39)
        Me.btnAccept.TabIndex = 6
        Me.btnAccept.Text = "Accept"
        '
        'grpDesignation
        '
        Me.grpDesignation.Controls.Add(Me.btnAllDesignations)
        Me.grpDesignation.Controls.Add(Me.btnSelectDesignation)
        Me.grpDesignation.Controls.Add(Me.txtDesignation)
        Me.grpDesignation.Location = New System.Drawing.Point(17, 223)
        Me.grpDesignation.Name = "grpDesignation"
        Me.grpDesignation.Size = New System.Drawing.Size(332, 98)
        Me.grpDesignation.TabIndex = 8
        Me.grpDesignation.Text = "Designation"
        '
        'btnAllDesignations
        '
        Me.btnAllDesignations.Location = New System.Drawing.Point(16, 68)
        Me.btnAllDesignations.Name = "btnAllDesignations"
        Me.btnAllDesignations.Size = New System.Drawing.Size(79, 18)
        Me.btnAllDesignations.TabIndex = 5
        Me.btnAllDesignations.Text = "Use All"
        '
        'btnSelectDesignation
        '
        Me.btnSelectDesignation.Location = New System.Drawing.Point(256, 41)
        Me.btnSelectDesignation.Name = "btnSelectDesignation"
        Me.btnSelectDesignation.Size = New System.Drawing.Size(65, 16)
        Me.btnSelectDesignation.TabIndex = 4
        Me.btnSelectDesignation.Text = "Select"
        '
        'txtDesignation
        '
        Me.txtDesignation.EditValue = "Use All"
        Me.txtDesignation.Location = New System.Drawing.Point(16, 37)
        Me.txtDesignation.Name = "txtDesignation"
        Me.txtDesignation.Properties.ReadOnly = True
        Me.txtDesignation.Size = New System.Drawing.Size(216, 20)
        Me.txtDesignation.TabIndex = 3
        '
        'grpProjects
        '
        Me.grpProjects.Controls.Add(Me.btnAllProjects)
        Me.grpProjects.Controls.Add(Me.btnSelectProject)
        Me.grpProjects.Controls.Add(Me.txtProject)
        Me.grpProjects.Location = New System.Drawing.Point(362, 15)
        Me.grpProjects.Name = "grpProjects"
        Me.grpProjects.Size = New System.Drawing.Size(332, 98)
        Me.grpProjects.TabIndex = 9
        Me.grpProjects.Text = "Project"
        '
        'btnAllProjects
        '
        Me.btnAllProjects.Location = New System.Drawing.Point(16, 68)
        Me.btnAllProjects.Name = "btnAllProjects"
        Me.btnAllProjects.Size = New System.Drawing.Size(79, 18)
        Me.btnAllProjects.TabIndex = 5
        Me.btnAllProjects.Text = "Use All"
        '
        'btnSelectProject
        '
        Me.btnSelectProject.Location = New System.Drawing.Point(256, 41)
        Me.btnSelectProject.Name = "btnSelectProject"
        Me.btnSelectProject.Size = New System.Drawing.Size(65, 16)
        Me.btnSelectProject.TabIndex = 4
        Me.btnSelectProject.Text = "Select"
        '
        'txtProject
        '
        Me.txtProject.EditValue = "Use All"
        Me.txtProject.Location = New System.Drawing.Point(16, 37)
        Me.txtProject.Name = "txtProject"
        Me.txtProject.Properties.ReadOnly = True
        Me.txtProject.Size = New System.Drawing.Size(216, 20)
        Me.txtProject.TabIndex = 3
        '
        'grpPurpose
        '
        Me.grpPurpose.Controls.Add(Me.btnAllPurpose)
        Me.grpPurpose.Controls.Add(Me.btnSelectPurpose)
        Me.grpPurpose.Controls.Add(Me.txtPurpose)
        Me.grpPurpose.Location = New System.Drawing.Point(362, 119)
        Me.grpPurpose.Name = "grpPurpose"
        Me.grpPurpose.Size = New System.Drawing.Size(332, 98)
        Me.grpPurpose.TabIndex = 10
        Me.grpPurpose.Text = "Trip Purpose"
        '
        'btnAllPurpose
        '
        Me.btnAllPurpose.Location = New System.Drawing.Point(16, 68)
        Me.btnAllPurpose.Name = "btnAllPurpose"
        Me.btnAllPurpose.Size = New System.Drawing.Size(79, 18)
        Me.btnAllPurpose.TabIndex = 5
        Me.btnAllPurpose.Text = "Use All"
        '
        'btnSelectPurpose
        '
        Me.btnSelectPurpose.Location = New System.Drawing.Point(256, 41)
        Me.btnSelectPurpose.Name = "btnSelectPurpose"
        Me.btnSelectPurpose.Size = New System.Drawing.Size(65, 16)
        Me.btnSelectPurpose.TabIndex = 4
        Me.btnSelectPurpose.Text = "Select"
        '
        'txtPurpose
        '
        Me.txtPurpose.EditValue = "Use All"
        Me.txtPurpose.Location = New System.Drawing.Point(16, 37)
        Me.txtPurpose.Name = "txtPurpose"
        Me.txtPurpose.Properties.ReadOnly = True
        Me.txtPurpose.Size = New System.Drawing.Size(216, 20)
        Me.txtPurpose.TabIndex = 3
        '
        'frmTripReport
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(706, 389)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpPurpose)
        Me.Controls.Add(Me.grpProjects)
        Me.Controls.Add(Me.grpDesignation)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.grpDates)
        Me.Controls.Add(Me.grpEmployee)
        Me.Controls.Add(Me.grpAsset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmTripReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trips Report"
        CType(Me.grpAsset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAsset.ResumeLayout(False)
        CType(Me.txtAssetName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEmployee.ResumeLayout(False)
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDates.ResumeLayout(False)
        Me.grpDates.PerformLayout()
        CType(Me.ckAllDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDesignation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDesignation.ResumeLayout(False)
        CType(Me.txtDesignation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpProjects, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProjects.ResumeLayout(False)
        CType(Me.txtProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPurpose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPurpose.ResumeLayout(False)
        CType(Me.txtPurpose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAsset As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelectAsset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAssetName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUseAllAssets As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpEmployee As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllEmployees As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectEmployee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpDates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckAllDates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpDesignation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllDesignations As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectDesignation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDesignation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpProjects As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllProjects As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectProject As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtProject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpPurpose As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllPurpose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectPurpose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPurpose As DevExpress.XtraEditors.TextEdit
End Class
