<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInspectRpt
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInspectRpt))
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
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.lblReportName = New System.Windows.Forms.Label()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabCriteria = New DevExpress.XtraTab.XtraTabPage()
        Me.groupLocation = New DevExpress.XtraEditors.GroupControl()
        Me.btnSelLocation = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.btnLocationUseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.groupClassification = New DevExpress.XtraEditors.GroupControl()
        Me.btnSelClassification = New DevExpress.XtraEditors.SimpleButton()
        Me.txtClassification = New System.Windows.Forms.TextBox()
        Me.btnClassUseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.groupStatus = New DevExpress.XtraEditors.GroupControl()
        Me.btnStatusUseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tabDates = New DevExpress.XtraTab.XtraTabPage()
        Me.groupDates = New DevExpress.XtraEditors.GroupControl()
        Me.ckUseAllDates = New DevExpress.XtraEditors.CheckEdit()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.tabSort = New DevExpress.XtraTab.XtraTabPage()
        Me.groupSort = New DevExpress.XtraEditors.GroupControl()
        Me.cboSorts = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabCriteria.SuspendLayout()
        CType(Me.groupLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupLocation.SuspendLayout()
        CType(Me.groupClassification, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupClassification.SuspendLayout()
        CType(Me.groupStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStatus.SuspendLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDates.SuspendLayout()
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDates.SuspendLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSort.SuspendLayout()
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
        Me.btnCancel.TabIndex = 50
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
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.btnAccept.TabIndex = 49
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
        Me.btnNext.TabIndex = 48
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
        Me.btnPrevious.TabIndex = 47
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
        Me.lblReportName.Size = New System.Drawing.Size(279, 29)
        Me.lblReportName.TabIndex = 46
        Me.lblReportName.Text = "     Inspections Wizard"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(16, 56)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabCriteria
        Me.TabControl.Size = New System.Drawing.Size(436, 240)
        Me.TabControl.TabIndex = 51
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCriteria, Me.tabDates, Me.tabSort})
        '
        'tabCriteria
        '
        Me.tabCriteria.Controls.Add(Me.groupLocation)
        Me.tabCriteria.Controls.Add(Me.groupClassification)
        Me.tabCriteria.Controls.Add(Me.groupStatus)
        Me.tabCriteria.Name = "tabCriteria"
        Me.tabCriteria.Size = New System.Drawing.Size(430, 212)
        Me.tabCriteria.Text = "Criteria"
        '
        'groupLocation
        '
        Me.groupLocation.Controls.Add(Me.btnSelLocation)
        Me.groupLocation.Controls.Add(Me.txtLocation)
        Me.groupLocation.Controls.Add(Me.btnLocationUseAll)
        Me.groupLocation.Location = New System.Drawing.Point(25, 145)
        Me.groupLocation.Name = "groupLocation"
        Me.groupLocation.Size = New System.Drawing.Size(384, 62)
        Me.groupLocation.TabIndex = 2
        Me.groupLocation.Text = "Location"
        '
        'btnSelLocation
        '
        Me.btnSelLocation.Location = New System.Drawing.Point(236, 30)
        Me.btnSelLocation.Name = "btnSelLocation"
        Me.btnSelLocation.Size = New System.Drawing.Size(59, 23)
        Me.btnSelLocation.TabIndex = 4
        Me.btnSelLocation.Text = "Select"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(28, 30)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(170, 21)
        Me.txtLocation.TabIndex = 2
        Me.txtLocation.Text = "View All"
        '
        'btnLocationUseAll
        '
        Me.btnLocationUseAll.Location = New System.Drawing.Point(310, 30)
        Me.btnLocationUseAll.Name = "btnLocationUseAll"
        Me.btnLocationUseAll.Size = New System.Drawing.Size(59, 23)
        Me.btnLocationUseAll.TabIndex = 1
        Me.btnLocationUseAll.Text = "Use All"
        '
        'groupClassification
        '
        Me.groupClassification.Controls.Add(Me.btnSelClassification)
        Me.groupClassification.Controls.Add(Me.txtClassification)
        Me.groupClassification.Controls.Add(Me.btnClassUseAll)
        Me.groupClassification.Location = New System.Drawing.Point(25, 77)
        Me.groupClassification.Name = "groupClassification"
        Me.groupClassification.Size = New System.Drawing.Size(384, 62)
        Me.groupClassification.TabIndex = 1
        Me.groupClassification.Text = "Classification"
        '
        'btnSelClassification
        '
        Me.btnSelClassification.Location = New System.Drawing.Point(236, 30)
        Me.btnSelClassification.Name = "btnSelClassification"
        Me.btnSelClassification.Size = New System.Drawing.Size(59, 23)
        Me.btnSelClassification.TabIndex = 3
        Me.btnSelClassification.Text = "Select"
        '
        'txtClassification
        '
        Me.txtClassification.Location = New System.Drawing.Point(28, 30)
        Me.txtClassification.Name = "txtClassification"
        Me.txtClassification.ReadOnly = True
        Me.txtClassification.Size = New System.Drawing.Size(170, 21)
        Me.txtClassification.TabIndex = 2
        Me.txtClassification.Text = "View All"
        '
        'btnClassUseAll
        '
        Me.btnClassUseAll.Location = New System.Drawing.Point(310, 30)
        Me.btnClassUseAll.Name = "btnClassUseAll"
        Me.btnClassUseAll.Size = New System.Drawing.Size(59, 23)
        Me.btnClassUseAll.TabIndex = 1
        Me.btnClassUseAll.Text = "Use All"
        '
        'groupStatus
        '
        Me.groupStatus.Controls.Add(Me.btnStatusUseAll)
        Me.groupStatus.Controls.Add(Me.cboStatus)
        Me.groupStatus.Location = New System.Drawing.Point(25, 10)
        Me.groupStatus.Name = "groupStatus"
        Me.groupStatus.Size = New System.Drawing.Size(384, 61)
        Me.groupStatus.TabIndex = 0
        Me.groupStatus.Text = "Status"
        '
        'btnStatusUseAll
        '
        Me.btnStatusUseAll.Location = New System.Drawing.Point(310, 28)
        Me.btnStatusUseAll.Name = "btnStatusUseAll"
        Me.btnStatusUseAll.Size = New System.Drawing.Size(59, 23)
        Me.btnStatusUseAll.TabIndex = 1
        Me.btnStatusUseAll.Text = "Use All"
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(28, 31)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(170, 20)
        Me.cboStatus.TabIndex = 0
        '
        'tabDates
        '
        Me.tabDates.Controls.Add(Me.groupDates)
        Me.tabDates.Name = "tabDates"
        Me.tabDates.Size = New System.Drawing.Size(430, 212)
        Me.tabDates.Text = "Dates"
        '
        'groupDates
        '
        Me.groupDates.Controls.Add(Me.ckUseAllDates)
        Me.groupDates.Controls.Add(Me.dateEnd)
        Me.groupDates.Controls.Add(Me.LabelControl3)
        Me.groupDates.Controls.Add(Me.dateStart)
        Me.groupDates.Controls.Add(Me.lblStartDate)
        Me.groupDates.Location = New System.Drawing.Point(41, 28)
        Me.groupDates.Name = "groupDates"
        Me.groupDates.Size = New System.Drawing.Size(349, 158)
        Me.groupDates.TabIndex = 1
        Me.groupDates.Text = "Date Selection"
        '
        'ckUseAllDates
        '
        Me.ckUseAllDates.Location = New System.Drawing.Point(118, 117)
        Me.ckUseAllDates.Name = "ckUseAllDates"
        Me.ckUseAllDates.Properties.Caption = "Include All Dates"
        Me.ckUseAllDates.Size = New System.Drawing.Size(176, 19)
        Me.ckUseAllDates.TabIndex = 14
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(172, 80)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        Me.dateStart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        'tabSort
        '
        Me.tabSort.Controls.Add(Me.groupSort)
        Me.tabSort.Name = "tabSort"
        Me.tabSort.Size = New System.Drawing.Size(430, 212)
        Me.tabSort.Text = "Sort"
        '
        'groupSort
        '
        Me.groupSort.Controls.Add(Me.cboSorts)
        Me.groupSort.Location = New System.Drawing.Point(94, 49)
        Me.groupSort.Name = "groupSort"
        Me.groupSort.Size = New System.Drawing.Size(256, 100)
        Me.groupSort.TabIndex = 1
        Me.groupSort.Text = "Sort By"
        '
        'cboSorts
        '
        Me.cboSorts.EditValue = "Scheduled Dates"
        Me.cboSorts.Location = New System.Drawing.Point(51, 44)
        Me.cboSorts.Name = "cboSorts"
        Me.cboSorts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSorts.Properties.Items.AddRange(New Object() {"Scheduled Dates", "Inspected Dates", "Reference"})
        Me.cboSorts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSorts.Size = New System.Drawing.Size(148, 20)
        Me.cboSorts.TabIndex = 0
        '
        'frmInspectRpt
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(473, 358)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInspectRpt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inspections Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabCriteria.ResumeLayout(False)
        CType(Me.groupLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupLocation.ResumeLayout(False)
        Me.groupLocation.PerformLayout()
        CType(Me.groupClassification, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupClassification.ResumeLayout(False)
        Me.groupClassification.PerformLayout()
        CType(Me.groupStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStatus.ResumeLayout(False)
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDates.ResumeLayout(False)
        CType(Me.groupDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDates.ResumeLayout(False)
        Me.groupDates.PerformLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSort.ResumeLayout(False)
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
    Friend WithEvents tabDates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupStatus As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tabSort As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnStatusUseAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents groupLocation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelLocation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnLocationUseAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupClassification As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelClassification As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtClassification As System.Windows.Forms.TextBox
    Friend WithEvents btnClassUseAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupDates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckUseAllDates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupSort As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSorts As DevExpress.XtraEditors.ComboBoxEdit
End Class
