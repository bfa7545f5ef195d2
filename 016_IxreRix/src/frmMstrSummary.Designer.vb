<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMstrSummary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMstrSummary))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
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
        Me.hugeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabElements = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.ckProductCounts = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPartsUsed = New DevExpress.XtraEditors.CheckEdit()
        Me.ckResolvedIssues = New DevExpress.XtraEditors.CheckEdit()
        Me.ckProdIssues = New DevExpress.XtraEditors.CheckEdit()
        Me.ckMaintIssues = New DevExpress.XtraEditors.CheckEdit()
        Me.ckScheduledWO = New DevExpress.XtraEditors.CheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabDates = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabSorts = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cboSorts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabElements.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ckProductCounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPartsUsed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckResolvedIssues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckProdIssues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckMaintIssues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckScheduledWO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDates.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.dateEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSorts.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cboSorts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(415, 335)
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
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(4, "brilliant_general_wizard_32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(220, 335)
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
        Me.btnNext.Location = New System.Drawing.Point(121, 335)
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
        Me.btnPrevious.Location = New System.Drawing.Point(27, 335)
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
        Me.lblReportName.Size = New System.Drawing.Size(338, 29)
        Me.lblReportName.TabIndex = 41
        Me.lblReportName.Text = "     Master Summary Report"
        '
        'hugeImages
        '
        Me.hugeImages.ImageStream = CType(resources.GetObject("hugeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.hugeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.hugeImages.Images.SetKeyName(0, "Report_Dates_128.png")
        Me.hugeImages.Images.SetKeyName(1, "Report_Elements_128.png")
        Me.hugeImages.Images.SetKeyName(2, "Report_Sort_128.png")
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(17, 63)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabElements
        Me.TabControl.Size = New System.Drawing.Size(503, 256)
        Me.TabControl.TabIndex = 46
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabElements, Me.tabDates, Me.tabSorts})
        '
        'tabElements
        '
        Me.tabElements.Controls.Add(Me.PanelControl1)
        Me.tabElements.Controls.Add(Me.Label1)
        Me.tabElements.Name = "tabElements"
        Me.tabElements.Size = New System.Drawing.Size(498, 230)
        Me.tabElements.Text = "Report Elements"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSelectAll)
        Me.PanelControl1.Controls.Add(Me.ckProductCounts)
        Me.PanelControl1.Controls.Add(Me.ckPartsUsed)
        Me.PanelControl1.Controls.Add(Me.ckResolvedIssues)
        Me.PanelControl1.Controls.Add(Me.ckProdIssues)
        Me.PanelControl1.Controls.Add(Me.ckMaintIssues)
        Me.PanelControl1.Controls.Add(Me.ckScheduledWO)
        Me.PanelControl1.Location = New System.Drawing.Point(219, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(255, 193)
        Me.PanelControl1.TabIndex = 4
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(171, 165)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(68, 23)
        Me.btnSelectAll.TabIndex = 6
        Me.btnSelectAll.Text = "Select All"
        '
        'ckProductCounts
        '
        Me.ckProductCounts.Location = New System.Drawing.Point(26, 141)
        Me.ckProductCounts.Name = "ckProductCounts"
        Me.ckProductCounts.Properties.Caption = "Production Numbers"
        Me.ckProductCounts.Size = New System.Drawing.Size(158, 19)
        Me.ckProductCounts.TabIndex = 5
        '
        'ckPartsUsed
        '
        Me.ckPartsUsed.Location = New System.Drawing.Point(26, 117)
        Me.ckPartsUsed.Name = "ckPartsUsed"
        Me.ckPartsUsed.Properties.Caption = "Replacement Parts"
        Me.ckPartsUsed.Size = New System.Drawing.Size(158, 19)
        Me.ckPartsUsed.TabIndex = 4
        '
        'ckResolvedIssues
        '
        Me.ckResolvedIssues.Location = New System.Drawing.Point(26, 93)
        Me.ckResolvedIssues.Name = "ckResolvedIssues"
        Me.ckResolvedIssues.Properties.Caption = "Resolved Issues"
        Me.ckResolvedIssues.Size = New System.Drawing.Size(158, 19)
        Me.ckResolvedIssues.TabIndex = 3
        '
        'ckProdIssues
        '
        Me.ckProdIssues.Location = New System.Drawing.Point(26, 69)
        Me.ckProdIssues.Name = "ckProdIssues"
        Me.ckProdIssues.Properties.Caption = "General Issues"
        Me.ckProdIssues.Size = New System.Drawing.Size(158, 19)
        Me.ckProdIssues.TabIndex = 2
        '
        'ckMaintIssues
        '
        Me.ckMaintIssues.Location = New System.Drawing.Point(26, 45)
        Me.ckMaintIssues.Name = "ckMaintIssues"
        Me.ckMaintIssues.Properties.Caption = "Maintenance Issues"
        Me.ckMaintIssues.Size = New System.Drawing.Size(158, 19)
        Me.ckMaintIssues.TabIndex = 1
        '
        'ckScheduledWO
        '
        Me.ckScheduledWO.Location = New System.Drawing.Point(26, 21)
        Me.ckScheduledWO.Name = "ckScheduledWO"
        Me.ckScheduledWO.Properties.Caption = "Scheduled Maintenance"
        Me.ckScheduledWO.Size = New System.Drawing.Size(158, 19)
        Me.ckScheduledWO.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.ImageIndex = 1
        Me.Label1.ImageList = Me.hugeImages
        Me.Label1.Location = New System.Drawing.Point(15, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 179)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Elements to Include"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabDates
        '
        Me.tabDates.Controls.Add(Me.PanelControl2)
        Me.tabDates.Controls.Add(Me.Label2)
        Me.tabDates.Name = "tabDates"
        Me.tabDates.Size = New System.Drawing.Size(498, 230)
        Me.tabDates.Text = "Dates"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.dateEnd)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.dateStart)
        Me.PanelControl2.Controls.Add(Me.lblStartDate)
        Me.PanelControl2.Location = New System.Drawing.Point(215, 55)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(257, 103)
        Me.PanelControl2.TabIndex = 5
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(130, 59)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEnd.Size = New System.Drawing.Size(100, 20)
        Me.dateEnd.TabIndex = 8
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(24, 62)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "End Date:"
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(130, 15)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateStart.Size = New System.Drawing.Size(100, 20)
        Me.dateStart.TabIndex = 6
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(24, 18)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(54, 13)
        Me.lblStartDate.TabIndex = 5
        Me.lblStartDate.Text = "Start Date:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.ImageIndex = 0
        Me.Label2.ImageList = Me.hugeImages
        Me.Label2.Location = New System.Drawing.Point(15, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 179)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Elements to Include"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabSorts
        '
        Me.tabSorts.Controls.Add(Me.GroupControl3)
        Me.tabSorts.Controls.Add(Me.Label3)
        Me.tabSorts.Name = "tabSorts"
        Me.tabSorts.Size = New System.Drawing.Size(498, 230)
        Me.tabSorts.Text = "Sort By"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cboSorts)
        Me.GroupControl3.Location = New System.Drawing.Point(256, 69)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(189, 72)
        Me.GroupControl3.TabIndex = 36
        Me.GroupControl3.Text = "Sort By"
        '
        'cboSorts
        '
        Me.cboSorts.EditValue = "Dates"
        Me.cboSorts.Location = New System.Drawing.Point(28, 37)
        Me.cboSorts.Name = "cboSorts"
        Me.cboSorts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSorts.Properties.Items.AddRange(New Object() {"Dates", "Assets", "Lines", "Classifications", "Issues - Problems", "References"})
        Me.cboSorts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSorts.Size = New System.Drawing.Size(137, 20)
        Me.cboSorts.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.ImageIndex = 2
        Me.Label3.ImageList = Me.hugeImages
        Me.Label3.Location = New System.Drawing.Point(15, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 179)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Elements to Include"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'frmMstrSummary
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(532, 388)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMstrSummary"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Master Summary Report"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabElements.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ckProductCounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPartsUsed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckResolvedIssues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckProdIssues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckMaintIssues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckScheduledWO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDates.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.dateEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSorts.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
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
    Friend WithEvents hugeImages As System.Windows.Forms.ImageList
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabElements As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ckProductCounts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPartsUsed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckResolvedIssues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckProdIssues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckMaintIssues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckScheduledWO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabSorts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSorts As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
End Class
