<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIssueWizSort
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIssueWizSort))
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
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabAssignments = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ckOpenOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.btnAllAssets = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetAsset = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAsset = New DevExpress.XtraEditors.TextEdit()
        Me.lblAsset = New DevExpress.XtraEditors.LabelControl()
        Me.btnAllLine = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetLine = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLine = New DevExpress.XtraEditors.TextEdit()
        Me.lblLine = New DevExpress.XtraEditors.LabelControl()
        Me.btnAllClasses = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetClasses = New DevExpress.XtraEditors.SimpleButton()
        Me.txtClasses = New DevExpress.XtraEditors.TextEdit()
        Me.lblClass = New DevExpress.XtraEditors.LabelControl()
        Me.tabDates = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ckUseAllDates = New DevExpress.XtraEditors.CheckEdit()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.tabSortBy = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cboSorts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.lblReportName = New System.Windows.Forms.Label()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabAssignments.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ckOpenOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClasses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDates.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSortBy.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cboSorts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(18, 55)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabAssignments
        Me.TabControl.Size = New System.Drawing.Size(442, 234)
        Me.TabControl.TabIndex = 35
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabAssignments, Me.tabDates, Me.tabSortBy})
        '
        'tabAssignments
        '
        Me.tabAssignments.Controls.Add(Me.PanelControl1)
        Me.tabAssignments.Name = "tabAssignments"
        Me.tabAssignments.Size = New System.Drawing.Size(436, 206)
        Me.tabAssignments.Text = "Assignments"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ckOpenOnly)
        Me.PanelControl1.Controls.Add(Me.btnAllAssets)
        Me.PanelControl1.Controls.Add(Me.btnGetAsset)
        Me.PanelControl1.Controls.Add(Me.txtAsset)
        Me.PanelControl1.Controls.Add(Me.lblAsset)
        Me.PanelControl1.Controls.Add(Me.btnAllLine)
        Me.PanelControl1.Controls.Add(Me.btnGetLine)
        Me.PanelControl1.Controls.Add(Me.txtLine)
        Me.PanelControl1.Controls.Add(Me.lblLine)
        Me.PanelControl1.Controls.Add(Me.btnAllClasses)
        Me.PanelControl1.Controls.Add(Me.btnGetClasses)
        Me.PanelControl1.Controls.Add(Me.txtClasses)
        Me.PanelControl1.Controls.Add(Me.lblClass)
        Me.PanelControl1.Location = New System.Drawing.Point(15, 19)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(400, 173)
        Me.PanelControl1.TabIndex = 0
        '
        'ckOpenOnly
        '
        Me.ckOpenOnly.Location = New System.Drawing.Point(121, 137)
        Me.ckOpenOnly.Name = "ckOpenOnly"
        Me.ckOpenOnly.Properties.Caption = "Include Open Issues Only"
        Me.ckOpenOnly.Size = New System.Drawing.Size(144, 15)
        Me.ckOpenOnly.TabIndex = 29
        '
        'btnAllAssets
        '
        Me.btnAllAssets.Location = New System.Drawing.Point(326, 103)
        Me.btnAllAssets.Name = "btnAllAssets"
        Me.btnAllAssets.Size = New System.Drawing.Size(47, 18)
        Me.btnAllAssets.TabIndex = 28
        Me.btnAllAssets.Text = "Use All"
        '
        'btnGetAsset
        '
        Me.btnGetAsset.Location = New System.Drawing.Point(273, 103)
        Me.btnGetAsset.Name = "btnGetAsset"
        Me.btnGetAsset.Size = New System.Drawing.Size(47, 18)
        Me.btnGetAsset.TabIndex = 27
        Me.btnGetAsset.Text = "Select"
        '
        'txtAsset
        '
        Me.txtAsset.EditValue = "Use All"
        Me.txtAsset.Location = New System.Drawing.Point(109, 101)
        Me.txtAsset.Name = "txtAsset"
        Me.txtAsset.Properties.ReadOnly = True
        Me.txtAsset.Size = New System.Drawing.Size(158, 20)
        Me.txtAsset.TabIndex = 26
        '
        'lblAsset
        '
        Me.lblAsset.Location = New System.Drawing.Point(27, 104)
        Me.lblAsset.Name = "lblAsset"
        Me.lblAsset.Size = New System.Drawing.Size(31, 13)
        Me.lblAsset.TabIndex = 25
        Me.lblAsset.Text = "Asset:"
        '
        'btnAllLine
        '
        Me.btnAllLine.Location = New System.Drawing.Point(326, 28)
        Me.btnAllLine.Name = "btnAllLine"
        Me.btnAllLine.Size = New System.Drawing.Size(47, 18)
        Me.btnAllLine.TabIndex = 24
        Me.btnAllLine.Text = "Use All"
        '
        'btnGetLine
        '
        Me.btnGetLine.Location = New System.Drawing.Point(273, 27)
        Me.btnGetLine.Name = "btnGetLine"
        Me.btnGetLine.Size = New System.Drawing.Size(47, 18)
        Me.btnGetLine.TabIndex = 23
        Me.btnGetLine.Text = "Select"
        '
        'txtLine
        '
        Me.txtLine.EditValue = "Use All"
        Me.txtLine.Location = New System.Drawing.Point(109, 25)
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Properties.ReadOnly = True
        Me.txtLine.Size = New System.Drawing.Size(158, 20)
        Me.txtLine.TabIndex = 22
        '
        'lblLine
        '
        Me.lblLine.Location = New System.Drawing.Point(27, 28)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(23, 13)
        Me.lblLine.TabIndex = 21
        Me.lblLine.Text = "Line:"
        '
        'btnAllClasses
        '
        Me.btnAllClasses.Location = New System.Drawing.Point(326, 63)
        Me.btnAllClasses.Name = "btnAllClasses"
        Me.btnAllClasses.Size = New System.Drawing.Size(47, 18)
        Me.btnAllClasses.TabIndex = 20
        Me.btnAllClasses.Text = "Use All"
        '
        'btnGetClasses
        '
        Me.btnGetClasses.Location = New System.Drawing.Point(273, 63)
        Me.btnGetClasses.Name = "btnGetClasses"
        Me.btnGetClasses.Size = New System.Drawing.Size(47, 18)
        Me.btnGetClasses.TabIndex = 19
        Me.btnGetClasses.Text = "Select"
        '
        'txtClasses
        '
        Me.txtClasses.EditValue = "Use All"
        Me.txtClasses.Location = New System.Drawing.Point(109, 61)
        Me.txtClasses.Name = "txtClasses"
        Me.txtClasses.Properties.ReadOnly = True
        Me.txtClasses.Size = New System.Drawing.Size(158, 20)
        Me.txtClasses.TabIndex = 18
        '
        'lblClass
        '
        Me.lblClass.Location = New System.Drawing.Point(27, 65)
        Me.lblClass.Name = "lblClass"
        Me.lblClass.Size = New System.Drawing.Size(71, 13)
        Me.lblClass.TabIndex = 17
        Me.lblClass.Text = "Classifications:"
        '
        'tabDates
        '
        Me.tabDates.Controls.Add(Me.PanelControl2)
        Me.tabDates.Name = "tabDates"
        Me.tabDates.Size = New System.Drawing.Size(436, 206)
        Me.tabDates.Text = "Dates"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ckUseAllDates)
        Me.PanelControl2.Controls.Add(Me.dateEnd)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.dateStart)
        Me.PanelControl2.Controls.Add(Me.lblStartDate)
        Me.PanelControl2.Location = New System.Drawing.Point(35, 37)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(357, 131)
        Me.PanelControl2.TabIndex = 0
        '
        'ckUseAllDates
        '
        Me.ckUseAllDates.Location = New System.Drawing.Point(124, 96)
        Me.ckUseAllDates.Name = "ckUseAllDates"
        Me.ckUseAllDates.Properties.Caption = "Include All Dates"
        Me.ckUseAllDates.Size = New System.Drawing.Size(176, 15)
        Me.ckUseAllDates.TabIndex = 9
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(178, 59)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEnd.Size = New System.Drawing.Size(100, 20)
        Me.dateEnd.TabIndex = 8
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(72, 62)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "End Date:"
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(178, 15)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateStart.Size = New System.Drawing.Size(100, 20)
        Me.dateStart.TabIndex = 6
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(72, 18)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(54, 13)
        Me.lblStartDate.TabIndex = 5
        Me.lblStartDate.Text = "Start Date:"
        '
        'tabSortBy
        '
        Me.tabSortBy.Controls.Add(Me.GroupControl3)
        Me.tabSortBy.Name = "tabSortBy"
        Me.tabSortBy.Size = New System.Drawing.Size(436, 206)
        Me.tabSortBy.Text = "Sort By"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cboSorts)
        Me.GroupControl3.Location = New System.Drawing.Point(94, 60)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(252, 72)
        Me.GroupControl3.TabIndex = 35
        Me.GroupControl3.Text = "Sort By"
        '
        'cboSorts
        '
        Me.cboSorts.EditValue = "Dates"
        Me.cboSorts.Location = New System.Drawing.Point(35, 37)
        Me.cboSorts.Name = "cboSorts"
        Me.cboSorts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSorts.Properties.Items.AddRange(New Object() {"Dates", "Assets", "Lines", "Classifications", "Issues - Problems", "References"})
        Me.cboSorts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSorts.Size = New System.Drawing.Size(174, 20)
        Me.cboSorts.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(368, 307)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 40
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
        Me.btnAccept.Location = New System.Drawing.Point(211, 307)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 39
        Me.btnAccept.Text = "Accept"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(114, 307)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(84, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 38
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(20, 307)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 37
        Me.btnPrevious.Text = "Previous"
        '
        'lblReportName
        '
        Me.lblReportName.AutoSize = True
        Me.lblReportName.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReportName.ImageIndex = 4
        Me.lblReportName.ImageList = Me.LargeImages
        Me.lblReportName.Location = New System.Drawing.Point(15, 9)
        Me.lblReportName.Name = "lblReportName"
        Me.lblReportName.Size = New System.Drawing.Size(216, 29)
        Me.lblReportName.TabIndex = 36
        Me.lblReportName.Text = "     Issues Wizard"
        '
        'frmIssueWizSort
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(476, 355)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIssueWizSort"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Issues Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabAssignments.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.ckOpenOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClasses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDates.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSortBy.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cboSorts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabAssignments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ckOpenOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnAllAssets As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetAsset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAsset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAsset As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAllLine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetLine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAllClasses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetClasses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtClasses As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblClass As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabDates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ckUseAllDates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabSortBy As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSorts As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblReportName As System.Windows.Forms.Label
End Class
