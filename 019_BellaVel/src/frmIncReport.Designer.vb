<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncReport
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncReport))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.lblReportName = New System.Windows.Forms.Label()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabCriteria = New DevExpress.XtraTab.XtraTabPage()
        Me.groupStatus = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.groupTreatment = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllTreatment = New DevExpress.XtraEditors.SimpleButton()
        Me.cboTreatment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.groupTypes = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.cboIncidentTypes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tabDates = New DevExpress.XtraTab.XtraTabPage()
        Me.groupDates = New DevExpress.XtraEditors.GroupControl()
        Me.ckUseAllDates = New DevExpress.XtraEditors.CheckEdit()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.tabSorts = New DevExpress.XtraTab.XtraTabPage()
        Me.groupSort = New DevExpress.XtraEditors.GroupControl()
        Me.cboSorts = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabCriteria.SuspendLayout()
        CType(Me.groupStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStatus.SuspendLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupTreatment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupTreatment.SuspendLayout()
        CType(Me.cboTreatment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupTypes.SuspendLayout()
        CType(Me.cboIncidentTypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDates.SuspendLayout()
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDates.SuspendLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSorts.SuspendLayout()
        CType(Me.groupSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSort.SuspendLayout()
        CType(Me.cboSorts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(365, 307)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 45
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "nav_left_green32h.png")
        Me.LargeImages.Images.SetKeyName(1, "nav_right_green32h.png")
        Me.LargeImages.Images.SetKeyName(2, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(3, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(4, "wizard_32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(208, 307)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 44
        Me.btnAccept.Text = "Accept"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(111, 307)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(84, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 43
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(17, 307)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 42
        Me.btnPrevious.Text = "Previous"
        '
        'lblReportName
        '
        Me.lblReportName.AutoSize = True
        Me.lblReportName.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReportName.ImageIndex = 4
        Me.lblReportName.ImageList = Me.LargeImages
        Me.lblReportName.Location = New System.Drawing.Point(12, 9)
        Me.lblReportName.Name = "lblReportName"
        Me.lblReportName.Size = New System.Drawing.Size(240, 29)
        Me.lblReportName.TabIndex = 41
        Me.lblReportName.Text = "     Incident Wizard"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(17, 55)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabCriteria
        Me.TabControl.Size = New System.Drawing.Size(436, 235)
        Me.TabControl.TabIndex = 46
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCriteria, Me.tabDates, Me.tabSorts})
        '
        'tabCriteria
        '
        Me.tabCriteria.Controls.Add(Me.groupStatus)
        Me.tabCriteria.Controls.Add(Me.groupTreatment)
        Me.tabCriteria.Controls.Add(Me.groupTypes)
        Me.tabCriteria.Name = "tabCriteria"
        Me.tabCriteria.Size = New System.Drawing.Size(430, 207)
        Me.tabCriteria.Text = "Criteria"
        '
        'groupStatus
        '
        Me.groupStatus.Controls.Add(Me.btnAllStatus)
        Me.groupStatus.Controls.Add(Me.cboStatus)
        Me.groupStatus.Location = New System.Drawing.Point(32, 139)
        Me.groupStatus.Name = "groupStatus"
        Me.groupStatus.Size = New System.Drawing.Size(368, 58)
        Me.groupStatus.TabIndex = 2
        Me.groupStatus.Text = "Work Status"
        '
        'btnAllStatus
        '
        Me.btnAllStatus.Location = New System.Drawing.Point(255, 29)
        Me.btnAllStatus.Name = "btnAllStatus"
        Me.btnAllStatus.Size = New System.Drawing.Size(75, 17)
        Me.btnAllStatus.TabIndex = 1
        Me.btnAllStatus.Text = "Use All"
        '
        'cboStatus
        '
        Me.cboStatus.EditValue = "View All"
        Me.cboStatus.Location = New System.Drawing.Point(47, 26)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"View All", "Returned", "Did Not Return"})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(161, 20)
        Me.cboStatus.TabIndex = 0
        '
        'groupTreatment
        '
        Me.groupTreatment.Controls.Add(Me.btnAllTreatment)
        Me.groupTreatment.Controls.Add(Me.cboTreatment)
        Me.groupTreatment.Location = New System.Drawing.Point(32, 77)
        Me.groupTreatment.Name = "groupTreatment"
        Me.groupTreatment.Size = New System.Drawing.Size(368, 58)
        Me.groupTreatment.TabIndex = 1
        Me.groupTreatment.Text = "Treatment Provided"
        '
        'btnAllTreatment
        '
        Me.btnAllTreatment.Location = New System.Drawing.Point(255, 29)
        Me.btnAllTreatment.Name = "btnAllTreatment"
        Me.btnAllTreatment.Size = New System.Drawing.Size(75, 17)
        Me.btnAllTreatment.TabIndex = 1
        Me.btnAllTreatment.Text = "Use All"
        '
        'cboTreatment
        '
        Me.cboTreatment.EditValue = "View All"
        Me.cboTreatment.Location = New System.Drawing.Point(47, 26)
        Me.cboTreatment.Name = "cboTreatment"
        Me.cboTreatment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTreatment.Properties.Items.AddRange(New Object() {"View All", "None", "In-House", "Hosiptal/Clinic"})
        Me.cboTreatment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTreatment.Size = New System.Drawing.Size(161, 20)
        Me.cboTreatment.TabIndex = 0
        '
        'groupTypes
        '
        Me.groupTypes.Controls.Add(Me.btnAllTypes)
        Me.groupTypes.Controls.Add(Me.cboIncidentTypes)
        Me.groupTypes.Location = New System.Drawing.Point(32, 15)
        Me.groupTypes.Name = "groupTypes"
        Me.groupTypes.Size = New System.Drawing.Size(368, 58)
        Me.groupTypes.TabIndex = 0
        Me.groupTypes.Text = "Incident Types"
        '
        'btnAllTypes
        '
        Me.btnAllTypes.Location = New System.Drawing.Point(255, 29)
        Me.btnAllTypes.Name = "btnAllTypes"
        Me.btnAllTypes.Size = New System.Drawing.Size(75, 17)
        Me.btnAllTypes.TabIndex = 1
        Me.btnAllTypes.Text = "Use All"
        '
        'cboIncidentTypes
        '
        Me.cboIncidentTypes.EditValue = "View All"
        Me.cboIncidentTypes.Location = New System.Drawing.Point(47, 26)
        Me.cboIncidentTypes.Name = "cboIncidentTypes"
        Me.cboIncidentTypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIncidentTypes.Properties.Items.AddRange(New Object() {"View All", "First Aid", "Lost Time", "Near Miss", "Medical Treatment", "Restricted Work", "Property Damage", "Hazard ID", "Other"})
        Me.cboIncidentTypes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIncidentTypes.Size = New System.Drawing.Size(161, 20)
        Me.cboIncidentTypes.TabIndex = 0
        '
        'tabDates
        '
        Me.tabDates.Controls.Add(Me.groupDates)
        Me.tabDates.Name = "tabDates"
        Me.tabDates.Size = New System.Drawing.Size(430, 207)
        Me.tabDates.Text = "Dates"
        '
        'groupDates
        '
        Me.groupDates.Controls.Add(Me.ckUseAllDates)
        Me.groupDates.Controls.Add(Me.dateEnd)
        Me.groupDates.Controls.Add(Me.LabelControl3)
        Me.groupDates.Controls.Add(Me.dateStart)
        Me.groupDates.Controls.Add(Me.lblStartDate)
        Me.groupDates.Location = New System.Drawing.Point(38, 24)
        Me.groupDates.Name = "groupDates"
        Me.groupDates.Size = New System.Drawing.Size(349, 158)
        Me.groupDates.TabIndex = 0
        Me.groupDates.Text = "Date Selection"
        '
        'ckUseAllDates
        '
        Me.ckUseAllDates.Location = New System.Drawing.Point(118, 117)
        Me.ckUseAllDates.Name = "ckUseAllDates"
        Me.ckUseAllDates.Properties.Caption = "Include All Dates"
        Me.ckUseAllDates.Size = New System.Drawing.Size(176, 15)
        Me.ckUseAllDates.TabIndex = 14
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(172, 80)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEnd.Size = New System.Drawing.Size(100, 20)
        Me.dateEnd.TabIndex = 13
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(66, 83)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 12
        Me.LabelControl3.Text = "End Date:"
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(172, 36)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateStart.Size = New System.Drawing.Size(100, 20)
        Me.dateStart.TabIndex = 11
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(66, 39)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(54, 13)
        Me.lblStartDate.TabIndex = 10
        Me.lblStartDate.Text = "Start Date:"
        '
        'tabSorts
        '
        Me.tabSorts.Controls.Add(Me.groupSort)
        Me.tabSorts.Name = "tabSorts"
        Me.tabSorts.Size = New System.Drawing.Size(430, 207)
        Me.tabSorts.Text = "Sort"
        '
        'groupSort
        '
        Me.groupSort.Controls.Add(Me.cboSorts)
        Me.groupSort.Location = New System.Drawing.Point(79, 56)
        Me.groupSort.Name = "groupSort"
        Me.groupSort.Size = New System.Drawing.Size(256, 100)
        Me.groupSort.TabIndex = 0
        Me.groupSort.Text = "Sort By"
        '
        'cboSorts
        '
        Me.cboSorts.EditValue = "Dates"
        Me.cboSorts.Location = New System.Drawing.Point(51, 44)
        Me.cboSorts.Name = "cboSorts"
        Me.cboSorts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSorts.Properties.Items.AddRange(New Object() {"Dates", "Incident Types", "Work Status", "Treatment"})
        Me.cboSorts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSorts.Size = New System.Drawing.Size(148, 20)
        Me.cboSorts.TabIndex = 0
        '
        'frmIncReport
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(470, 353)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIncReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Incident Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabCriteria.ResumeLayout(False)
        CType(Me.groupStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStatus.ResumeLayout(False)
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupTreatment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupTreatment.ResumeLayout(False)
        CType(Me.cboTreatment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupTypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupTypes.ResumeLayout(False)
        CType(Me.cboIncidentTypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDates.ResumeLayout(False)
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDates.ResumeLayout(False)
        Me.groupDates.PerformLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSorts.ResumeLayout(False)
        CType(Me.groupSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSort.ResumeLayout(False)
        CType(Me.cboSorts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblReportName As System.Windows.Forms.Label
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabCriteria As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupStatus As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents groupTreatment As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllTreatment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboTreatment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents groupTypes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboIncidentTypes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tabDates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupDates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckUseAllDates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabSorts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupSort As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSorts As DevExpress.XtraEditors.ComboBoxEdit
End Class
